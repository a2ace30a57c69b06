' Wires the main form's buttons and menu items to the program's other windows and to its report
' screen. Most report menu items follow one sequence on the default FrmReports instance: show the
' form, write a report name into ComboBox1 (and sometimes a category into ComboBox2), then call
' Button1.PerformClick so the report runs as if the user had clicked. A checkbox toggles the
' dashboard charts and loads their data only when the host is not "pos-server". Shared values such
' as ffpos, server_host and counter decide which path a handler takes.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class Frmmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ffpos picks which of the two point-of-sale forms opens; nothing else differs between the
    ''' branches.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' On Error Resume Next
        If ffpos = True Then
            FF_POS.Show()
        Else
            FrmPOS.Show()
        End If

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The data-collection form opens only when the database file exists at this fixed path;
        ' otherwise the click does nothing.
        If File.Exists("D:\pellaBex.Software\Data\posdbase.mdf") = True Then
            frm_Colecting_Data.Show()
        End If
    End Sub


    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        frm_checker.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.CheckState = CheckState.Checked Then
            Chart1.Visible = True
            Chart2.Visible = True
            ' On the "pos-server" host the charts become visible but no data is loaded into them.
            If server_host <> "pos-server" Then

                Call Load_chart()
                Call Load_chart_counterwise()

            End If
        Else
            ' Unchecking only clears the points of each chart's first series; the charts
            ' themselves stay visible.
            Chart1.Series(0).Points.Clear()
            Chart2.Series(0).Points.Clear()

        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The agent executable is looked up in the application's startup folder.
        Process.Start(Application.StartupPath & "\pellaBex.Net Agent.exe")
    End Sub

    Private Sub AddSROToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddSROToolStripMenuItem.Click
        frm_SRO.Show()
    End Sub

    Private Sub SalesReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReportToolStripMenuItem.Click
        FrmReports.Show()
    End Sub

    Private Sub StockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockReportToolStripMenuItem.Click
        ' Button1 runs whichever report ComboBox1 names, so this text must match one of that
        ' list's entries exactly.
        FrmReports.Show()
        FrmReports.ComboBox1.Text = "Stock Report"
        FrmReports.Button1.PerformClick()

    End Sub

    Private Sub PurchaseReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReportToolStripMenuItem.Click
        FrmReports.Show()
        FrmReports.ComboBox1.Text = "Purchase Report"
        FrmReports.Button1.PerformClick()
    End Sub

    Private Sub RawMaterialReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RawMaterialReportToolStripMenuItem.Click
        FrmReports.Show()
        ' Raw-material figures come from the sales report filtered by the "Raw-Material" category
        ' in ComboBox2.
        FrmReports.ComboBox1.Text = "Sales Report"
        FrmReports.ComboBox2.Text = "Raw-Material"
        FrmReports.Button1.PerformClick()

    End Sub

    ''' <summary>
    ''' Going by the text set here, this item opens the stock return report.
    ''' </summary>
    Private Sub TransactionReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionReportToolStripMenuItem.Click
        FrmReports.Show()
        FrmReports.ComboBox1.Text = "Stock Return Report"
        FrmReports.Button1.PerformClick()
    End Sub

    Private Sub TransactionReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TransactionReportToolStripMenuItem1.Click
        FrmReports.Show()
        FrmReports.ComboBox1.Text = "Damage Report"
        FrmReports.Button1.PerformClick()

    End Sub

    Private Sub TranscationReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TranscationReportToolStripMenuItem.Click
        FrmReports.Show()
        FrmReports.ComboBox1.Text = "Expiry Report"
        FrmReports.Button1.PerformClick()
    End Sub

    Private Sub DailyRawMaterialIssueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DailyRawMaterialIssueToolStripMenuItem.Click
        FrmReports.Show()
        ' Only the category is preset and Button1 is not clicked, so the user picks and runs the
        ' report.
        FrmReports.ComboBox2.Text = "Raw-Material"
    End Sub

    Private Sub RawMeterialSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RawMeterialSummaryToolStripMenuItem.Click
        FrmReports.Show()
        FrmReports.ComboBox1.Text = "Raw-Material Summary"
        FrmReports.Button1.PerformClick()
    End Sub

    Private Sub SummaryReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SummaryReportToolStripMenuItem.Click
        ' When counter holds anything other than "None", this item does nothing.
        If counter = "None" Then
            ' The form is shown first, so its Load's daily report does not replace the admin report.
            FrmReports.Show()
            FrmReports.Admin_report()
        End If

    End Sub

    Private Sub RecipeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecipeToolStripMenuItem.Click
        frm_Pro_Cost.Show()
    End Sub

    Private Sub ManufacturingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManufacturingToolStripMenuItem.Click
        frm_menufacture.Show()
    End Sub

    Private Sub StockIssueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockIssueToolStripMenuItem.Click
        frm_Stock_issue.Show()

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        frmSrNo.Show()
    End Sub

    Private Sub Frmmain_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Me.Close()
    End Sub

End Class
