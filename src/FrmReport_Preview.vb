Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
''' <summary>
''' Preview of the report its caller names by a flag set before Show (read once, in Load): the rows come from the
''' table the caller's screen works on, filtered by that screen's dates and choices, and go to the report as DataSet1.
''' With no flag it previews the daily sales FrmReports.Load_daily_Sales wrote to [Print]; save_rpt also saves
''' that report as the PDF FrmReports' upload sends.
''' </summary>
Public Class FrmReport_Preview
    Public cw_rp, daily_log, dlog_all, ds_rpt, emp_list, stock_rpt, stocklist, shm_rpt, save_rpt, anual_gst, cate_rpt, dispatch As Boolean
    ''' <summary>cnt_no: the counter of the counter-wise report ("All" for every counter); coupen_amount: the
    ''' scheme amount limit FrmReports.Client_Sales_schem asked for.</summary>
    Public cnt_no, coupen_amount As String
    Private Sub FrmReport_Preview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim d1 As Date = FrmReports.DateTimePicker1.Value.Date
        Dim d2 As Date = FrmReports.DateTimePicker2.Value.Date
        If cw_rp Then
            Fill_report("Counter_Sales", cnt_no, "Select [B_No],[Client_Name],[Payment_Mode],[Discount],[sGST],[sTotal],[Paid],[Counter],[User_name] from [Sales_rec] where Sale_Date =@date and (@cnt ='All' or Counter =@cnt) Order by Counter, SN",
                        "@date", Today.Date, "@cnt", cnt_no)
        ElseIf daily_log Then
            ' One day for "All"; with dlog_all the FrmReports date range, and its category unless "All".
            If dlog_all Then
                Fill_report("Log_Book", d1 & " - " & d2, "Select [Category],[Description],[Credit],[Debit],[Remarks],[Date],[Counter],[Name] from [Cash_Trans] where Date Between @d1 and @d2 and (@cat ='All' or Category =@cat) Order by Date",
                            "@d1", d1, "@d2", d2, "@cat", FrmReports.ComboBox2.Text)
            Else
                Fill_report("Log_Book", d1, "Select [Category],[Description],[Credit],[Debit],[Remarks],[Date],[Counter],[Name] from [Cash_Trans] where Date =@d1 Order by Category", "@d1", d1)
            End If
        ElseIf ds_rpt Then
            Fill_report("Bill_Wise", Today.Date.ToShortDateString, "Select [B_No],[Code],[Product],[Qty],[R_Price],[Discount],[sTotal],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date =@date Order by B_No, SN",
                        "@date", Today.Date)
        ElseIf emp_list Then
            Fill_report("Employee_List", "Employees", "Select [Name],[FName],[CNIC],[Contact],[Address],[Designation_op],[Basic_Pay],[Level],[Counter] from [User] Order by Name")
        ElseIf stock_rpt Then
            ' Stock Report lists every product's stock (Qty); Damage Report the damaged (Qty4) and Expiry Report the
            ' expired (Qty5) ones, as FrmReports.Stock_report does.
            Dim q As String = If(FrmReports.ComboBox1.Text = "Damage Report", "Qty4", If(FrmReports.ComboBox1.Text = "Expiry Report", "Qty5", "Qty"))
            Fill_report("Stock_Report", FrmReports.ComboBox1.Text, "Select [BCode],[Product],[Category],[Supplier],[" & q & "] As Qty,[S_Price],[R_Price],[Exp_Date] from [Product] where (@q ='Qty' or [" & q & "] >0) Order by Category, Product",
                        "@q", q)
        ElseIf stocklist Then
            Fill_report("Stock_List", "Stock List", "Select [BCode],[Product],[Category],[Qty],[R_Price],[S_Price] from [Product] Order by Product")
        ElseIf ratelist Then
            Fill_report("Rate_List", "Rate List", "Select [BCode],[Product],[Category],[S_Price],[w_Price],[R_Price] from [Product] Order by Product")
        ElseIf shm_rpt Then
            Fill_report("Client_Scheme", "Scheme Amount: " & coupen_amount, "Select * from [Print]")
        ElseIf anual_gst Then
            Fill_report("GST_Sales", d1 & " - " & d2, "Select [Client_Name],[Status],[B_No],[sTotal]-[sGST] As Amount,[Adv_Tax],[sGST],[sTotal],[Sale_Date] from [Sales_rec] where Sale_Date Between @d1 and @d2 and sGST >0 Order by Client_Name, SN",
                        "@d1", d1, "@d2", d2)
        ElseIf cate_rpt Then
            Fill_report("Category_Sales", d1 & " - " & d2, "Select [Category],[B_No],[Code],[Product],[Qty],[Discount],[R_Price],[GST],[sTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @d1 and @d2 and (@cat ='' or Category =@cat) Order by Category, SN",
                        "@d1", d1, "@d2", d2, "@cat", FrmReports.ComboBox3.Text)
        ElseIf dispatch Then
            Fill_report("Dispatch", FrmPOS.TextBox5.Text, "Select [Code],[Product],[Description],[Qty],[R_price],[sTotal] from [Temp_Bill] where User_name =@uname Order by SN", "@uname", If(uname, ""))
        Else
            Fill_report("Daily_Sales", d1 & " - " & d2, "Select * from [Print]")
            If save_rpt Then SavePDF(ReportViewer1, "D:\pellaBex.Software\Online_rpt\srpt.pdf")
        End If
    End Sub
    ''' <summary>Loads report rpt with the business name and subj as parameters and the rows of sql (its
    ''' parameters given as name, value pairs) as DataSet1.</summary>
    Sub Fill_report(ByVal rpt As String, ByVal subj As String, ByVal sql As String, ParamArray values() As Object)
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\" & rpt & ".rdlc"
            ReportViewer1.LocalReport.SetParameters(New ReportParameter("BName", Frmmain.lblbusiness.Text))
            ReportViewer1.LocalReport.SetParameters(New ReportParameter("subj", subj))
            Dim ds As New DataSet
            adp = New SqlDataAdapter(sql, cn)
            For i As Integer = 0 To values.Length - 1 Step 2
                adp.SelectCommand.Parameters.AddWithValue(values(i), values(i + 1))
            Next
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
