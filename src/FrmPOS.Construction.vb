Imports MessagingToolkit.Barcode
Imports System.Drawing.Imaging

Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    Dim stype As String = String.Empty
    Dim ist As New List(Of InvoiceItems)
    Dim dglist As New List(Of digitalinvoice_item)
    Dim objItem As New InvoiceItems
    Dim dig_objItem As New digitalinvoice_item

#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
    Public stext As String = String.Empty
    Public chk_qty As Decimal = 0
    Dim plqty As Decimal = 0
    Dim scomm As Double = 0
    Dim lrp As Double = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form release its resources even when disposing the components
        ' throws.
        Try
            ' Managed components are only touched when disposing is True, not from the finalizer;
            ' components stays Nothing unless something created it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
