' Fills this form's ReportViewer with one of two local RDLC reports, chosen at load time by the
' porder flag on FrmCreate_Order. Each builder method sets the report path and enables external
' images for the logo parameter. It then sets header parameters from the default instances of
' Frmmain and FrmCreate_Order, queries through the shared Net.condb adapter and connection, and
' binds the first table. The shared connection is closed on both the success and the error path.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Public Class FrmOrder_Preview
    Dim sqlstr As String
    ''' <summary>
    ''' Builds the reorder-level listing from every row of Report_Print, sorted by product; its only
    ''' parameters are the logo and the business name.
    ''' </summary>
    Sub Reorder_level()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Reorder_level.rdlc"
            Dim para As New ReportParameter("logo", "File:" & "\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Dim paras(0) As Microsoft.Reporting.WinForms.ReportParameter
            paras(0) = New ReportParameter("logo", "File:" & "\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Dim rLocalReport As Microsoft.Reporting.WinForms.LocalReport
            rLocalReport = Me.ReportViewer1.LocalReport
            ' The logo is passed as a file URI, which LocalReport renders only when external
            ' images are enabled.
            rLocalReport.EnableExternalImages = True
            rLocalReport.SetParameters(paras)
            Dim param1 As New ReportParameter("BName", Frmmain.lblbusiness.Text)
            ReportViewer1.LocalReport.SetParameters(param1)
            Dim ds As New DataSet()
            sqlstr = "Select * from [Report_Print] Order by Product"

            Net.condb.adp = New SqlDataAdapter(sqlstr, condb.cn)
            Net.condb.adp.Fill(ds)
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            ' The name DataSet1 must match the dataset declared inside the RDLC, and only the
            ' first filled table is bound to it.
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent
            Net.condb.cn.Close()
        Catch ex As Exception
            Net.condb.cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the purchase order printout for the order number shown on FrmCreate_Order. Business
    ''' details come from Frmmain and order details from FrmCreate_Order, and the names param1 to
    ''' param9 must match those declared in Pur_Order.rdlc.
    ''' </summary>
    Sub Order()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Pur_Order.rdlc"

            Dim paras(0) As Microsoft.Reporting.WinForms.ReportParameter
            paras(0) = New ReportParameter("blogo", "File:" & "\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Dim rLocalReport As Microsoft.Reporting.WinForms.LocalReport
            rLocalReport = Me.ReportViewer1.LocalReport
            rLocalReport.EnableExternalImages = True
            rLocalReport.SetParameters(paras)
            Dim param1 As New ReportParameter("param1", Frmmain.lblbusiness.Text)
            ReportViewer1.LocalReport.SetParameters(param1)
            Dim param2 As New ReportParameter("param2", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(param2)
            Dim param3 As New ReportParameter("param3", Frmmain.lblcontact.Text)
            ReportViewer1.LocalReport.SetParameters(param3)
            Dim param4 As New ReportParameter("param4", Frmmain.lblNTN.Text)
            ReportViewer1.LocalReport.SetParameters(param4)
            Dim param5 As New ReportParameter("param5", "Order No: " & FrmCreate_Order.lblorder_num.Text)
            ReportViewer1.LocalReport.SetParameters(param5)
            ' Gives the day as two digits, then the abbreviated month name and a four-digit year,
            ' after the text "Date: ".
            Dim param6 As New ReportParameter("param6", "Date: " & Format(Today.Date, "dd-MMM-yyyy"))
            ReportViewer1.LocalReport.SetParameters(param6)
            Dim param7 As New ReportParameter("param7", FrmCreate_Order.ComboBox2.Text)
            ReportViewer1.LocalReport.SetParameters(param7)
            Dim param8 As New ReportParameter("param8", "Mr." & FrmCreate_Order.lblname.Text)
            ReportViewer1.LocalReport.SetParameters(param8)
            Dim param9 As New ReportParameter("param9", FrmCreate_Order.lblarea.Text)
            ReportViewer1.LocalReport.SetParameters(param9)

            Dim ds As New DataSet()
            sqlstr = "Select [Bcode],[Product],[Pur_Qty] from [Pur_Order] where Order_No = @Order_No Order by Product"

            Net.condb.adp = New SqlDataAdapter(sqlstr, condb.cn)
            ' This is the same label text printed in param5, so the header and the lines refer to
            ' one order. Passing it as a parameter keeps the label text out of the SQL string.
            Net.condb.adp.SelectCommand.Parameters.AddWithValue("@Order_No", FrmCreate_Order.lblorder_num.Text)
            Net.condb.Connection()
            Net.condb.adp.Fill(ds)
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent
            Net.condb.cn.Close()
        Catch ex As Exception
            Net.condb.cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When porder is True, the purchase order is previewed; any other value shows the
    ''' reorder-level report.
    ''' </summary>
    Private Sub FrmOrder_Preview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If FrmCreate_Order.porder = True Then
            Order()
        Else
            Reorder_level()
        End If
        ReportViewer1.RefreshReport()
    End Sub
End Class
