' Declares a report form with its controls, a few public and private state fields, a constructor
' and a disposal override. The list and the single ssreport instance are created with each form,
' while the three public Boolean flags start as False and can be set from outside.
Imports Microsoft.Reporting.WinForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents lblname As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents lblstatus As Label
    Friend WithEvents txtqty As TextBox
    Friend WithEvents txtnopro As TextBox
    Friend WithEvents txtcost As TextBox
    Friend WithEvents txtamount As TextBox
    Friend WithEvents lblqty As Label
    Friend WithEvents lblno As Label
    Friend WithEvents lblcost As Label
    Friend WithEvents lblamount As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button4 As Button
    Friend WithEvents chkgst As CheckBox
    Friend WithEvents lblclient As Label

    Dim sqlstr As String
    Public css As Boolean
    Public gst_client As Boolean
    Public cyes As Boolean
    ''' <summary>
    ''' Each form instance gets its own new, empty list, so entries never carry over between
    ''' separate openings of the form.
    ''' </summary>
    Dim srlist As New List(Of ssreport)
    Dim addata As New ssreport

    ''' <summary>
    ''' The WithEvents control fields are assigned inside InitializeComponent, so any Handles-bound
    ''' event handlers are only attached once this call has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is released only during an explicit Dispose, not
            ' finalization, and only when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form's cleanup still runs even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
