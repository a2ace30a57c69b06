' Windows Forms window whose constructor builds its designer controls and whose Dispose releases
' the component container before the base form cleans up.
Partial Public Class FF_POS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private stype As String = String.Empty
    Private ist As New List(Of InvoiceItems)()
    Private objItem As New InvoiceItems()
    Public stext As String = String.Empty
    Private url As String = String.Empty
    Private temp_qty As Integer = 1
    Private scomm As Double = 0
    Private lrp As Double = 0
    Dim sqlstr As String
    Dim bno As String
    Dim rcount As Integer
    Dim deal As Boolean
    Dim temp_total As Double
    Dim tempgstp As Integer
    Dim cust_ID, cust_name, cust_add, cust_no As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not from the finalizer, and
            ' skipped when no container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form still cleans up even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
