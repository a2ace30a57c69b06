' Declares the main form's controls (labels, buttons, two charts and report menu items) and a few
' class-level fields, in a designer-generated partial class that compiles together with the form's
' other partial declarations.
Imports Newtonsoft.Json
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frmmain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' These chart controls come from the System.Windows.Forms.DataVisualization library.
    ''' </summary>
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lbllogo As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents AddSROToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RawMaterialReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TranscationReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DailyRawMaterialIssueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RawMeterialSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A class-level Dim is private to the form.
    ''' </summary>
    Dim sqlstr As String
    ''' <summary>
    ''' Public, so code outside the form can read or set this flag on an instance.
    ''' </summary>
    Public cw_rpt As Boolean
    ''' <summary>
    ''' One As clause gives all four names the String type.
    ''' </summary>
    Public cname, cadd, cnum, cntn_num As String
    Public prov As String
End Class
