' Declares one part of a partial Windows Forms class that is marked designer-generated. It holds
' the form's controls as WithEvents fields, two user32 imports for finding and minimising a
' top-level window, and form-level fields that keep state between the class's handlers. The
' imported namespaces (SQL Server client, WinForms report viewer, Json.NET,
' System.Drawing.Printing and CompilerServices) are in scope for this file only.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports System.Runtime.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of the class attach to these controls' events with
    ''' Handles clauses. Friend access makes the controls reachable from other code in the same
    ''' assembly, not only from this form.
    ''' </summary>
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblgst As System.Windows.Forms.Label
    Friend WithEvents lbldisc As System.Windows.Forms.Label
    Friend WithEvents lbltqty As System.Windows.Forms.Label
    Friend WithEvents lblnqty As System.Windows.Forms.Label
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblcbal As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblcntn As System.Windows.Forms.Label
    Friend WithEvents lblcmob As System.Windows.Forms.Label
    Friend WithEvents lblcadd As System.Windows.Forms.Label
    Friend WithEvents lblCName As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbName As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can update
    ''' these labels and the grid without marshalling calls.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblBNo As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripuser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripcounter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStriplevel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents imgqr As PictureBox
    Friend WithEvents chksms As CheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Button13 As Button
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Button14 As Button
    Friend WithEvents chktrd As CheckBox
    Friend WithEvents Button15 As Button
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents chkntn As CheckBox
    Friend WithEvents chkms As CheckBox
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents pb1 As PictureBox
    Friend WithEvents lblsb_status As Label
    Friend WithEvents cmbrefund As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtonline As TextBox
    Friend WithEvents lblsaletype As Label
    Friend WithEvents txtsearch As TextBox
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents lblsm_amount As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents lbltdisc As Label
    Friend WithEvents chkurdu As CheckBox
    Friend WithEvents btntitle As Button
    Friend WithEvents lblreorder As Label
    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    Friend WithEvents lblprovince As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents lblreg As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents chkautototal As CheckBox
    Friend WithEvents txtfurtax As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents lblfurtax As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents txtadvhtax As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents lbladvhtax As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents cmbstatus As ComboBox
    Friend WithEvents chkwa As CheckBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel

    ''' <summary>
    ''' Six is the Win32 ShowWindow command that minimises a window. Pass it as nCmdShow to the
    ''' ShowWindow import below.
    ''' </summary>
    Const SW_MINIMIZE As Integer = 6

    ''' <summary>
    ''' Auto binds to the ANSI or Unicode FindWindow entry point to match the platform. The result
    ''' is IntPtr.Zero when no top-level window matches, and passing Nothing for either argument
    ''' drops that criterion from the match.
    ''' </summary>
    Private Declare Auto Function FindWindow Lib "user32.dll" _
       (ByVal lpClassName As String, ByVal lpWindowName As String) As  _
          IntPtr

    ''' <summary>
    ''' Get the handle from FindWindow first and check it against IntPtr.Zero before calling this.
    ''' The Boolean result reports whether the window was visible before the call, not whether the
    ''' call succeeded, so False is not an error.
    ''' </summary>
    Private Declare Function ShowWindow Lib "user32.dll" _
           (ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean

    ''' <summary>
    ''' At class level, Dim declares a Private field. These fields are visible in every partial part
    ''' of FrmPOS and keep their values for the life of the form instance, so a value set in one
    ''' handler is still there when another handler runs.
    ''' </summary>
    Dim sqlstr As String
    Dim fbrsc As Boolean
    ''' <summary>
    ''' Doubles start at 0.0 until assigned.
    ''' </summary>
    Dim org_rate As Double
    Dim refcode As String
    Dim ncode As String
    Dim dcstatus As String
    Dim desc_saletype As String
    Dim payable As Double
    ''' <summary>
    ''' These three fields are Public, so any code holding the FrmPOS instance can read or set them.
    ''' That includes setting them before the form is shown.
    ''' </summary>
    Public pre_rate As Boolean
    Public sroschno As String
    Public srosno As String
    ''' <summary>
    ''' A single Dim with one As clause gives both names the Boolean type, and both start False.
    ''' </summary>
    Dim s1, s2 As Boolean
    ''' <summary>
    ''' These strings start as Nothing rather than an empty string. VB's = comparison treats Nothing
    ''' as equal to "", but instance calls such as .Length or .Trim on them throw until they are
    ''' assigned.
    ''' </summary>
    Private url As String
    Private sms_user As String
    Private sms_pwd As String
    Private result As String
    Private msg As String
    Private sms_url As String
    Dim sdate As String
    ''' <summary>
    ''' The Integer fields rcount, irow and ic start at 0 and are never reset by this declaration.
    ''' Any counting or row tracking that depends on them must reset them itself between uses.
    ''' </summary>
    Dim rcount As Integer
    Dim bno As String
    Dim irow As Integer
    Dim ic As Integer
    Dim bnodup As String

End Class
