' Fills one ReportViewer with a local RDLC report about customers or suppliers, chosen when the
' form loads. Each report method points LocalReport at a definition in the Report folder beside
' the executable and sets its logo, business name and subject parameters. It then runs one or more
' SQL queries through the shared cn connection and binds the results as named data sources before
' refreshing the viewer. The Load handler picks a method from this form's public Boolean flags and
' from the print flags of frmClient_Legder and FrmSupplier_legder. Most methods read their filters
' straight from controls on those forms or on FrmReports, so those forms must hold the wanted
' selection before this one loads. Each method closes cn at its end and in its Catch, where any
' failure is shown in a message box and not rethrown.
Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms
Public Class FrmClient_Supplier_Print
    ''' <summary>
    ''' Holds the text of the query being built; it is a form field, so each report method assigns
    ''' it before creating its adapter.
    ''' </summary>
    Dim sqlstr As String
    ''' <summary>
    ''' Filled by Cleint_ledger with one import per ledger row read; it is cleared at the start of
    ''' each pass so rows from an earlier ledger do not pile up.
    ''' </summary>
    Dim implist As New List(Of [import])
    ''' <summary>
    ''' The import being filled in Cleint_ledger's read loop; a new instance is made for each row
    ''' before it is added, so the list entries are distinct objects.
    ''' </summary>
    Dim impdata As [import]
    ''' <summary>
    ''' Selection flags that callers set before the form loads. Load reads css, summary, c_list,
    ''' s_list and receipt_supplier to pick a report, and Cleint_ledger reads ledger_option to
    ''' choose between two ledger layouts.
    ''' </summary>
    Public c_list, s_list, receipt_prt, s_ledger, receipt_supplier, css, summary, ledger_option, sa_client_rpt As Boolean
    ''' <summary>
    ''' Summary report with no filter: every row of the Summary table is bound as DataSet1, and a
    ''' print-date parameter is added.
    ''' </summary>
    Public Sub Summary_rpt()
        Try
            ' ReportPath is set before any parameter because SetParameters checks names against
            ' the parameters the loaded definition declares; an unknown name throws and lands in
            ' the Catch.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Summary.rdlc"
            Dim rparam1(0) As ReportParameter
            ' The third argument makes the parameter visible. The value is a path to an image
            ' file, which the report can only show once external images are enabled on the next
            ' line.
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            ' BName is copied from Frmmain's label, so the header shows whatever business name
            ' that form currently displays.
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            ' The text is "Print Date:" followed, with no space, by today's date as a two-digit
            ' day, an abbreviated month name and a four-digit year.
            Dim rparameterdate As ReportParameter = New ReportParameter("date", String.Concat("Print Date:", Format(Today.Date, "dd MMM yyyy")))
            Me.ReportViewer1.LocalReport.SetParameters(rparameterdate)
            Dim ds As New DataSet
            sqlstr = "Select [Counter],[Total_No],[Cash_Sale],[Credit_Sale],[Net_Cash],[Recovery_Amount],[Bank_Deposit],[Profit],[Expenses],[Paid_To_Supplier] from [Summary]"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ' The name DataSet1 has to match the dataset name inside the RDLC, or the report's
            ' tables find no data.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message())
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Customer list for one billing day. Both bounds of the filter are tdate, so only customers
    ''' whose Bill_Date equals tdate are listed, in Sub_Area order.
    ''' </summary>
    Public Sub Sale_status_rpt(ByVal tdate As Date)
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Client_List.rdlc"
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            Dim ds As New DataSet
            sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                    " from [Customer_Data] where Bill_Date >= @tdate and Bill_Date <= @tdate Order by Sub_Area"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            ' The date goes to the server as a date value.
            adp.SelectCommand.Parameters.AddWithValue("@tdate", tdate)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            cn.Close()
        Catch ex As Exception
            ' The Catch shows the error and closes cn.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Prints one customer receipt, chosen by business name and by the Num value passed as rbno.
    ''' thrml_rcp picks the thermal layout and A4_rcp the A4 one; thrml_rcp is checked first when
    ''' both are set.
    ''' </summary>
    Public Sub Receipt(ByVal bname As String, ByVal rbno As String, ByVal rpdate As Date)
        Try
            ' Only the A4 layout receives the blogo image parameter. With neither flag set,
            ' ReportPath keeps whatever definition the viewer held before.
            If thrml_rcp = True Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Receipt_thrml.rdlc"
            ElseIf A4_rcp = True Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Receipt.rdlc"
                Dim rparam1(0) As ReportParameter
                rparam1(0) = New ReportParameter("blogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
                Me.ReportViewer1.LocalReport.EnableExternalImages = True
                Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            End If
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            Dim rparameter_ba As ReportParameter = New ReportParameter("param1", Frmmain.lbladdress.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_ba)
            ' ToShortDateString formats by the current culture, so the printed date follows the
            ' machine's regional settings.
            Dim rparameter_rdate As ReportParameter = New ReportParameter("rdate", rpdate.ToShortDateString())
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_rdate)
            Dim ds As New DataSet
            sqlstr = "Select [Business],[Client],[Pre_Bal],[Debit],[Balance],[Date],[Cash_Status],[B_No]" & _
                     " from [Customer_acc] where Business =@bname and Num =@rbno"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            ' If(..., "") turns a Nothing argument into an empty string. The parameter then still
            ' carries a value, and the query looks for an empty Business or Num and does not fail.
            adp.SelectCommand.Parameters.AddWithValue("@bname", If(bname, ""))
            adp.SelectCommand.Parameters.AddWithValue("@rbno", If(rbno, ""))
            Connection()
            ' Clearing the sources before the fill means that a failed fill leaves the viewer
            ' without a DataSet1 from an earlier report.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            Me.ReportViewer1.RefreshReport()
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Customer ledger for the row selected in frmClient_Legder's grid, between its two date
    ''' pickers. A reader pass first collects the matching Customer_acc rows into implist. Adapters
    ''' then bind the ledger rows to the report, and in the detailed layout also the sales lines.
    ''' </summary>
    Public Sub Cleint_ledger()
        Try
            ' ledger_option True selects the detailed layout, which gets a second data source of
            ' sales lines; False selects the plain layout with the ledger rows only.
            If ledger_option = True Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Client_Ledger_Report.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Client_Ledger_Rpt.rdlc"
            End If
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))

            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)

            ' Cells(1) is the customer name that is also sent as @client below; Cells(2) is shown
            ' in parentheses. With no current row CurrentRow is Nothing, the call throws, and the
            ' Catch shows the error and closes cn.
            Dim rparameter_ba As ReportParameter = New ReportParameter("subj", frmClient_Legder.DataGridView1.CurrentRow.Cells(1).Value.ToString & "(" & frmClient_Legder.DataGridView1.CurrentRow.Cells(2).Value.ToString & ")")
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_ba)

            Dim ds As New DataSet
            Dim ds1 As New DataSet
            ' This query fetches every column so the loop below can read B_No, Cash_Status, Num
            ' and Date. It uses the same date and customer filter as the adapters further down.
            sqlstr = "Select * from [Customer_acc] where Date Between @d1 and @d2 and Business =@client"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            ' Only the date part is sent, as a date value. Between includes both end dates.
            cmd.Parameters.AddWithValue("@d1", frmClient_Legder.DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", frmClient_Legder.DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@client", frmClient_Legder.DataGridView1.CurrentRow.Cells(1).Value.ToString)
            Connection()
            dr = cmd.ExecuteReader
            implist.Clear()
            ' Each row becomes one import: B_No and Cash_Status as text, Num and Date as stored,
            ' and the customer name taken from the grid's current row, not from the data row.
            While dr.Read
                impdata = New [import]
                impdata.Bno = dr.Item("B_No").ToString
                impdata.cname = frmClient_Legder.DataGridView1.CurrentRow.Cells(1).Value
                impdata.status = dr.Item("Cash_Status").ToString
                impdata.num = dr.Item("Num")
                impdata.sale_date = dr.Item("Date")
                implist.Add(Me.impdata)
            End While
            ' The reader is closed before the adapters run because a SqlConnection allows only one
            ' open reader at a time unless multiple active result sets are enabled.
            dr.Close()
            cmd.Dispose()
            ' Both branches bind the same ledger query, ordered by Num, as DataSet1. The detailed
            ' branch adds DataSet2 from Sales_Detail, matched on Client_Name with Sale_Date in the
            ' same range and ordered by SN.
            If ledger_option = True Then
                sqlstr = "Select [Cash_Status],[Pre_Bal],[Credit],[Debit],[Balance],[Date],[B_No]" & _
                         " from [Customer_acc] where Date Between @d1 and @d2 and Business =@client Order by Num"
                adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                adp.SelectCommand.Parameters.AddWithValue("@d1", frmClient_Legder.DateTimePicker1.Value.Date)
                adp.SelectCommand.Parameters.AddWithValue("@d2", frmClient_Legder.DateTimePicker2.Value.Date)
                adp.SelectCommand.Parameters.AddWithValue("@client", frmClient_Legder.DataGridView1.CurrentRow.Cells(1).Value.ToString)
                adp.Fill(ds)
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
                sqlstr = "Select [Code],[Product],[Qty],[R_Price],[sTotal],[B_No]" & _
                         " from [Sales_Detail] where Sale_Date Between @d1 and @d2 and Client_Name =@client Order by SN"
                adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                adp.SelectCommand.Parameters.AddWithValue("@d1", frmClient_Legder.DateTimePicker1.Value.Date)
                adp.SelectCommand.Parameters.AddWithValue("@d2", frmClient_Legder.DateTimePicker2.Value.Date)
                adp.SelectCommand.Parameters.AddWithValue("@client", frmClient_Legder.DataGridView1.CurrentRow.Cells(1).Value.ToString)
                adp.Fill(ds1)
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", ds1.Tables(0)))
            Else
                sqlstr = "Select [Cash_Status],[Pre_Bal],[Credit],[Debit],[Balance],[Date],[B_No]" & _
                   " from [Customer_acc] where Date Between @d1 and @d2 and Business =@client Order by Num"
                adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                adp.SelectCommand.Parameters.AddWithValue("@d1", frmClient_Legder.DateTimePicker1.Value.Date)
                adp.SelectCommand.Parameters.AddWithValue("@d2", frmClient_Legder.DateTimePicker2.Value.Date)
                adp.SelectCommand.Parameters.AddWithValue("@client", frmClient_Legder.DataGridView1.CurrentRow.Cells(1).Value.ToString)
                Connection()
                adp.Fill(ds)
                ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            End If
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            adp.Dispose()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Dormant customer list from FrmReports: customers whose Bill_Date is before the date in
    ''' DateTimePicker1. It covers all areas when ComboBox3 reads "All", and otherwise only the area
    ''' named there.
    ''' </summary>
    Public Sub Slient_active_client_rpt()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Client_List.rdlc"
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            ' The subject is "Customers's List: " followed by ComboBox2's text, so when the
            ' dormant branch below runs it ends in "Dormant Client Report".
            Dim rparameter_sub As ReportParameter = New ReportParameter("subj", String.Concat("Customers's List: ", FrmReports.ComboBox2.Text))
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_sub)
            Dim ds As New DataSet
            If FrmReports.ComboBox2.Text = "Dormant Client Report" Then
                If FrmReports.ComboBox3.Text = "All" Then
                    ' The "All" form orders by Bill_Date then Area, so the oldest bills come first
                    ' across all areas; the single-area form orders by Bill_Date only.
                    sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Credit_Limit],[Paid_Date],[Last_Paid] from [Customer_Data] where Bill_Date < @d1 Order by Bill_Date, Area"
                Else
                    sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Credit_Limit],[Paid_Date],[Last_Paid] from [Customer_Data] where Bill_Date < @d1 and Area =@area Order by Bill_Date"
                End If
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@d1", FrmReports.DateTimePicker1.Value.Date)
            ' @area is added in both cases. The "All" query does not name it, and the server
            ' ignores a declared parameter that the statement never uses.
            adp.SelectCommand.Parameters.AddWithValue("@area", FrmReports.ComboBox3.Text)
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
    ''' <summary>
    ''' Customer list driven by frmClient_Legder. Its check boxes and radio buttons pick the layout
    ''' and the query, ComboBox1 and ComboBox2 narrow the rows by category or area and by client
    ''' status, and both date pickers bound the date range where a query uses them.
    ''' </summary>
    Public Sub Client_list()
        Try
            ' Layout: RadioButton4 or CheckBox1 gives the bill list, RadioButton5 or CheckBox2 the
            ' recovery list, and anything else the plain client list.
            If frmClient_Legder.RadioButton4.Checked = True Or frmClient_Legder.CheckBox1.CheckState = CheckState.Checked Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Client_Bill_List.rdlc"
            ElseIf frmClient_Legder.RadioButton5.Checked = True Or frmClient_Legder.CheckBox2.CheckState = CheckState.Checked Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Client_Recovery_List.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Client_List.rdlc"
            End If
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            Dim rparameter_sub As ReportParameter = New ReportParameter("subj", String.Concat("Customers's List: ", frmClient_Legder.ComboBox1.Text, "-", frmClient_Legder.ComboBox2.Text))
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_sub)
            Dim ds As New DataSet
            ' Branches are tried in a fixed order: CheckBox1, CheckBox2, then RadioButton1 to
            ' RadioButton6, so a checked box wins over any radio button. Inside a branch, no
            ' selection in either combo lists everything; otherwise ComboBox2 (status) is tested
            ' before ComboBox1, so with both selected only the status filter applies. For example,
            ' ComboBox1 at index 2 and ComboBox2 at index 0 give the Client_Status query, and the
            ' category text is bound but not used.
            If frmClient_Legder.CheckBox1.CheckState = CheckState.Checked Then
                If frmClient_Legder.ComboBox1.SelectedIndex = -1 And frmClient_Legder.ComboBox2.SelectedIndex = -1 Then
                    ' Credit > 0 keeps only entries that carry a Credit amount, ordered by
                    ' Business.
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Credit],[Balance],[B_No],[Client_Status]" & _
                            " from [Customer_Acc] where Date Between @d1 and @d2 and Credit >0 Order by Business"
                ElseIf frmClient_Legder.ComboBox2.SelectedIndex > -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Credit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Client_Status =@status and Credit >0 Order by Business"
                ElseIf frmClient_Legder.ComboBox1.SelectedIndex > -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Credit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Category =@cat and Credit >0 Order by Business"
                End If
            ElseIf frmClient_Legder.CheckBox2.CheckState = CheckState.Checked Then
                If frmClient_Legder.ComboBox1.SelectedIndex = -1 And frmClient_Legder.ComboBox2.SelectedIndex = -1 Then
                    ' Debit > 0 keeps only entries that carry a Debit amount, listed in Num order.
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Debit],[Balance],[B_No],[Client_Status]" & _
                            " from [Customer_Acc] where Date Between @d1 and @d2 and Debit >0 Order by Num"
                ElseIf frmClient_Legder.ComboBox2.SelectedIndex > -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Debit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Client_Status =@status and Debit >0 Order by Num"
                ElseIf frmClient_Legder.ComboBox1.SelectedIndex > -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Debit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Category =@cat and Debit >0 Order by num"
                End If
            ElseIf frmClient_Legder.RadioButton1.Checked Then
                ' RadioButton1 lists customers with a Current_Bal above zero. Here ComboBox1's
                ' text is matched against Area, not Category, and no date filter applies.
                If frmClient_Legder.ComboBox1.SelectedIndex = -1 Then
                    sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Credit_Limit],[Paid_Date],[Last_Paid]" & _
                            " from [Customer_Data] where Current_Bal >0 Order by Sub_Area, Business"
                Else
                    sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Credit_Limit],[Paid_Date],[Last_Paid]" & _
                             " from [Customer_Data] where Area =@cat and Current_Bal >0 Order by Sub_Area, Business"
                End If
            ElseIf frmClient_Legder.RadioButton2.Checked Then
                ' RadioButton2 filters Customer_Data by Bill_Date in the picker range;
                ' RadioButton3 below does the same on Paid_Date.
                If frmClient_Legder.ComboBox1.SelectedIndex = -1 Then
                    sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                            " from [Customer_Data] where Bill_Date Between @d1 and @d2 Order by Sub_Area, Business"
                Else
                    sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                             " from [Customer_Data] where Bill_Date Between @d1 and @d2 and Area =@cat Order by Sub_Area, Business"
                End If
            ElseIf frmClient_Legder.RadioButton3.Checked Then
                If frmClient_Legder.ComboBox1.SelectedIndex = -1 Then
                    sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                           " from [Customer_Data] where Paid_Date Between @d1 and @d2 Order by Sub_Area, Business"
                Else
                    sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                             " from [Customer_Data] where Area =@cat and Paid_Date Between @d1 and @d2 Order by Sub_Area, Business"
                End If
            ElseIf frmClient_Legder.RadioButton4.Checked = True Then
                If frmClient_Legder.ComboBox1.SelectedIndex = -1 And frmClient_Legder.ComboBox2.SelectedIndex = -1 Then
                    ' RadioButton4 keeps entries whose Cash_Status is the literal 'Credit' and
                    ' does not test Credit > 0. Rows are ordered by Category, then Business.
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Credit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Cash_Status ='Credit' Order by Category, Business"
                ElseIf frmClient_Legder.ComboBox2.SelectedIndex > -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Credit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Cash_Status ='Credit' and Client_Status =@status Order by Category, Business"
                ElseIf frmClient_Legder.ComboBox1.SelectedIndex > -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Credit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Category =@cat and Cash_Status ='Credit' Order by Category, Business"
                End If
            ElseIf frmClient_Legder.RadioButton5.Checked = True Then
                ' RadioButton5 builds the same three queries as the CheckBox2 branch, so both give
                ' identical data in the recovery layout.
                If frmClient_Legder.ComboBox1.SelectedIndex = -1 And frmClient_Legder.ComboBox2.SelectedIndex = -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Debit],[Balance],[B_No],[Client_Status]" & _
                            " from [Customer_Acc] where Date Between @d1 and @d2 and Debit >0 Order by Num"
                ElseIf frmClient_Legder.ComboBox2.SelectedIndex > -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Debit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Client_Status =@status and Debit >0 Order by Num"
                ElseIf frmClient_Legder.ComboBox1.SelectedIndex > -1 Then
                    sqlstr = "Select [Business],[Category],[Pre_Bal],[Debit],[Balance],[B_No],[Client_Status]" & _
                             " from [Customer_Acc] where Date Between @d1 and @d2 and Category =@cat and Debit >0 Order by num"
                End If
            ElseIf frmClient_Legder.RadioButton6.Checked Then
                ' RadioButton6 lists customers with a balance whose Paid_Date is before
                ' DateTimePicker1. When counter is "None" all such customers are listed; otherwise
                ' only rows whose Last_BNo is 'Combine' or equals uuser.
                If counter = "None" Then
                    If frmClient_Legder.ComboBox1.SelectedIndex = -1 Then
                        sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                                 " from [Customer_Data] where Paid_Date < @d1 and Current_Bal >0 Order by Area, Paid_Date"
                    Else
                        sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                                 " from [Customer_Data] where Paid_Date < @d1 and Area =@cat and Current_Bal >0 Order by Business"
                    End If
                Else
                    If frmClient_Legder.ComboBox1.SelectedIndex = -1 Then
                        sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                                 " from [Customer_Data] where Paid_Date < @d1 and Last_BNo IN('Combine',@user) and Current_Bal >0 Order by Area, Paid_Date"
                    Else
                        sqlstr = "Select [Business],[Sub_Area],[Contact],[Bill_Date],[Credit],[Current_Bal],[Paid_Date],[Last_Paid]" & _
                                 " from [Customer_Data] where Paid_Date < @d1 and Area =@cat and Last_BNo IN ('Combine',@user) and Current_Bal >0 Order by Business, Paid_Date"
                    End If
                End If
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            ' All five parameters are bound for every branch. Each query uses only the ones it
            ' names, and the server ignores the rest.
            adp.SelectCommand.Parameters.AddWithValue("@d1", frmClient_Legder.DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@d2", frmClient_Legder.DateTimePicker2.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@status", frmClient_Legder.ComboBox2.Text)
            adp.SelectCommand.Parameters.AddWithValue("@cat", frmClient_Legder.ComboBox1.Text)
            ' If(uuser, "") supplies an empty string when uuser is Nothing, so @user still has a
            ' value for the IN list.
            adp.SelectCommand.Parameters.AddWithValue("@user", If(uuser, ""))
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
    ''' <summary>
    ''' Day book of customer entries in the picker range, ordered by Business then Num. A ComboBox2
    ''' SelectedIndex of -1 means no status filter; any selection narrows the rows to that
    ''' Client_Status.
    ''' </summary>
    Public Sub Client_Daily_Report()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Client_Daily_List.rdlc"
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            ' Same subject as Client_list: "Customers's List: ", then ComboBox1's text, a dash and
            ' ComboBox2's text. An empty combo leaves its part blank, e.g. "Customers's List:
            ' -Active".
            Dim rparameter_sub As ReportParameter = New ReportParameter("subj", String.Concat("Customers's List: ", frmClient_Legder.ComboBox1.Text, "-", frmClient_Legder.ComboBox2.Text))
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_sub)
            Dim ds As New DataSet
            If frmClient_Legder.ComboBox2.SelectedIndex = -1 Then
                sqlstr = "Select [Business],[Category],[Pre_Bal],[Credit],[Balance],[Cash_Status],[Debit],[Client_Status]" & _
                        " from [Customer_Acc] where Date Between @d1 and @d2 Order by Business,Num"
            Else
                sqlstr = "Select [Business],[Category],[Pre_Bal],[Credit],[Balance],[Cash_Status],[Debit],[Client_Status]" & _
                       " from [Customer_Acc] where Date Between @d1 and @d2 and Client_Status =@status Order by Business,Num"
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@d1", frmClient_Legder.DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@d2", frmClient_Legder.DateTimePicker2.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@status", frmClient_Legder.ComboBox2.Text)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Supplier rows whose Date falls in FrmSupplier_legder's picker range, ordered by Company and
    ''' shown with the Supplier_List layout.
    ''' </summary>
    Public Sub Supplier_daily_rpt()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Supplier_List.rdlc"
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            Dim ds As New DataSet
            sqlstr = "Select * from [Supplier] where Date Between @d1 and @d2 Order by Company"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@d1", FrmSupplier_legder.DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@d2", FrmSupplier_legder.DateTimePicker2.Value.Date)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Every row of Supplier in Company order, on the same layout that Supplier_daily_rpt uses.
    ''' </summary>
    Public Sub Supplier_list()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Supplier_List.rdlc"
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            Dim ds As New DataSet
            sqlstr = "Select * from [Supplier] Order by Company"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Customers whose Last_BNo equals sman_name. cyes True lists all of them, and False only those
    ''' with a Current_Bal above zero. Unlike the other report methods, this one shows the form
    ''' itself once the data is bound.
    ''' </summary>
    Public Sub Salesman_wise_client_rpt(ByVal cyes As Boolean, ByVal sman_name As String)
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\salesman_wise_client.rdlc"
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            ' The subject joins FrmReports' ComboBox2 text with ComboBox3's text in parentheses;
            ' e.g. "Report A" and "North" give "Report A (North's Clients)".
            Dim rparameter_sub As ReportParameter = New ReportParameter("subj", String.Concat(FrmReports.ComboBox2.Text, " (", FrmReports.ComboBox3.Text, "'s Clients)"))
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_sub)
            Dim ds As New DataSet
            If cyes Then
                sqlstr = "Select * from [Customer_Data] where Last_BNo =@sman Order by Business"
            Else
                sqlstr = "Select * from [Customer_Data] where Last_BNo =@sman and Current_Bal >0 Order by Business"
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@sman", If(sman_name, ""))
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            cn.Close()
            ' Me.Show runs only after a successful fill. On an error the Catch shows the message,
            ' and this method does not show the form.
            Me.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Public Sub Supplier_ledger()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Supplier_Ledger_Report.rdlc"
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("logo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))

            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)

            Dim rparameter_ba As ReportParameter = New ReportParameter("subj", FrmSupplier_legder.DataGridView1.CurrentRow.Cells(1).Value.ToString & "(" & FrmSupplier_legder.DataGridView1.CurrentRow.Cells(2).Value.ToString & ")")
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_ba)

            Dim ds As New DataSet
            sqlstr = "Select [Invoice],[Pre_Bal],[Credit],[Debit],[Balance],[Cash_Status],[Date] from [Supplier_acc] where Date Between @d1 and @d2 and Supplier=@supplier Order by Num"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@d1", FrmSupplier_legder.DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@d2", FrmSupplier_legder.DateTimePicker2.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@supplier", FrmSupplier_legder.DataGridView1.CurrentRow.Cells(1).Value.ToString)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Receipt for one supplier entry. The supplier comes from DataGridView1's current row,
    ''' Cells(1), and the entry's Num from DataGridView2's current row, Cells(8), sent as text. Like
    ''' the A4 customer receipt, it fills blogo and param1 with the logo and the address.
    ''' </summary>
    Public Sub Supplier_receipt()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Supplier_Receipt.rdlc"
            Dim rparam1(0) As ReportParameter
            rparam1(0) = New ReportParameter("blogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rparam1(0))
            Dim rparameter_bn As ReportParameter = New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_bn)
            Dim rparameter_ba As ReportParameter = New ReportParameter("param1", Frmmain.lbladdress.Text)
            Me.ReportViewer1.LocalReport.SetParameters(rparameter_ba)
            Dim ds As New DataSet
            sqlstr = "Select * from [Supplier_acc] where Supplier =@supplier and Num =@num"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@supplier", FrmSupplier_legder.DataGridView1.CurrentRow.Cells(1).Value.ToString)
            ' Cells(8) of the second grid is taken as the entry's Num, so if that grid's column
            ' order changes, this index must change with it.
            adp.SelectCommand.Parameters.AddWithValue("@num", FrmSupplier_legder.DataGridView2.CurrentRow.Cells(8).Value.ToString)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            ReportViewer1.ZoomMode = ZoomMode.PageWidth
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Load picks one report by flags in this order: css, summary, then the client path when
    ''' frmClient_Legder.Client_prt is set, then the supplier path when
    ''' FrmSupplier_legder.supplier_prt is set. The flags must be set before the form is first
    ''' shown; with none set, no data is loaded. Load then clears Client_prt and supplier_prt.
    ''' </summary>
    Private Sub FrmClient_Supplier_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Refreshes the viewer before any report is chosen; each report method below refreshes
        ' again once its data is bound.
        Me.ReportViewer1.RefreshReport()
        If css Then
            ' The picker's date is passed as its short date text, which VB converts back to a Date
            ' for tdate; the time of day is dropped.
            Sale_status_rpt(FrmReports.DateTimePicker1.Value.ToShortDateString)
        ElseIf summary Then
            Summary_rpt()
        Else
            If frmClient_Legder.Client_prt Then
                If c_list Then
                    Client_list()
                Else
                    Cleint_ledger()
                End If
            Else
                ' In the supplier path s_list wins over receipt_supplier, and with neither set the
                ' ledger is printed.
                If FrmSupplier_legder.supplier_prt Then
                    If s_list Then
                        Supplier_list()
                    ElseIf receipt_supplier Then
                        Supplier_receipt()
                    Else
                        Supplier_ledger()
                    End If
                End If
            End If
        End If
        ' css and summary are not reset here, so a later load still prefers them until a caller
        ' clears them.
        frmClient_Legder.Client_prt = False
        FrmSupplier_legder.supplier_prt = False
    End Sub

End Class
