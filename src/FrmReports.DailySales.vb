' Builds a sales report for the dates in DateTimePicker1 and DateTimePicker2, filling
' DataGridView1 and rebuilding the [Print] table with matching rows. Load_daily_Sales runs seven
' sections in a fixed order: cash, credit, bank transfer, Easypaisa, client refund and refund
' bills from Sales_rec, then cash and mobile recoveries from Customer_acc. Each section reads its
' rows into the shared srlist and the grid, closes the reader, copies srlist into [Print], then
' runs a sum query for its total row. The serial srow and several section sums carry across
' sections into grand totals added at the end.
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class FrmReports
    Inherits Form

    ''' <summary>
    ''' Takes no arguments and reads everything from form state: the two date pickers, chkgst,
    ''' counter, uname, numformat and the shared cn, cmd, dr, sqlstr, srlist and addata. When
    ''' counter is "None" the queries cover all users and counters. Any other value filters
    ''' Sales_rec by User_name = uname and Customer_acc by Counter = counter. The grid and [Print]
    ''' are both emptied first, so each call replaces the previous report instead of adding to it.
    ''' </summary>
    Public Sub Load_daily_Sales()
        ' srow is the serial shown in grid column 0. It keeps counting through all seven sections,
        ' so serials never restart at a section header. prow recomputes the same numbers for the
        ' [Print] rows after the reader has been consumed.
        Dim srow, prow As Integer
        Dim TotN As Double
        Dim dst As New DataGridViewCellStyle()
        ' TotN, TotCr, TotNK, TotNR and TotRCash feed the grand totals. TotR, TotK, TotA and TotC
        ' hold only the current section's print totals.
        Dim TotCr, TotNR, TotRC, GtotN, GtotK, TotNK, TotR, TotK, TotC, TotA, TotRCash As Double
        ' Every step runs inside this one Try. A failure anywhere, such as a NULL amount column or
        ' a failed insert, stops the remaining sections, and rows already added to the grid and
        ' inserted into [Print] stay as they are.
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Removes all rows from [Print] so the table holds only this run's report. The inserts
            ' below then rebuild it top to bottom in the same order as the grid, with section
            ' headers, detail rows and totals interleaved.
            sqlstr = "Delete from [Print]"
            cmd = New SqlCommand(sqlstr, cn)
            ' Connection is called after cmd is built and before its first execution. Every later
            ' command in this method runs on the same cn.
            Call Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' Clearing the grid at the same time as [Print] keeps the serials in column 0 in step
            ' with the numbers written to [Print].
            If DataGridView1.Rows.Count > 0 Then DataGridView1.Rows.Clear()
            '1================Cash Opening
            If counter = "None" Then
                ' Every Sales_rec section selects these same ten columns, and the grid columns
                ' follow their order: serial, B_No, Discount, sGST, pTotal, sTotal, Sale_Date,
                ' Client_Name, Commission, User_Name. Salesman is selected but never read.
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Cash'"
            Else
                ' The filtered form adds User_name = @uname, so only that user's bills are listed.
                ' The sum query further down repeats the same filter, so the total row covers
                ' exactly the listed bills.
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Cash' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            ' Dates are sent as date values. The time of day is dropped. With Between, bills stamped
            ' after midnight on the end date fall outside the range.
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            ' @uname is added in both branches. If(uname, "") substitutes an empty string when
            ' uname is Nothing, so the parameter always carries a string value.
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            ' The header row fills only cell 0. Rows.Count - 1 then addresses the row just added
            ' for its colour and bold font.
            DataGridView1.Rows.Add("Cash Bills")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            cmd.Dispose()
            ' srlist is shared by every section and cleared at the start of each one, so after the
            ' loop it holds only this section's bills. The [Print] loop depends on that for both
            ' its rows and prow's starting value.
            srlist.Clear()
            While dr.Read
                'counter created
                srow = srow + 1
                addata = New ssreport()
                addata.billno = dr("B_No").ToString
                ' CDbl and CDate throw on a NULL column value. Such a row ends the report in the
                ' Catch, with the earlier sections already written.
                addata.discount = CDbl(dr("Discount"))
                addata.gst = CDbl(dr("sGST"))
                addata.ctotal = CDbl(dr("pTotal"))
                addata.stotal = CDbl(dr("sTotal"))
                addata.sdate = CDate(dr("Sale_Date"))
                addata.client = dr("Client_Name").ToString
                addata.scom = CDbl(dr("Commission"))
                addata.username = dr("User_Name").ToString
                srlist.Add(addata)
                ' The grid row takes the raw reader values, while [Print] later gets the converted
                ' copies kept in addata. srlist is what keeps the two sets of rows in step.
                DataGridView1.Rows.Add(srow, dr("B_No"), dr("Discount"), dr("sGST"), dr("pTotal"), dr("sTotal"), dr("Sale_Date"), dr("Client_Name"), dr("Commission"), dr("User_Name").ToString)
            End While
            cmd.Dispose()
            ' The reader is closed before the [Print] inserts because a SqlConnection serves only
            ' one open reader at a time unless multiple active result sets are enabled. This is
            ' why bills are buffered in srlist instead of being inserted while reading.
            dr.Close()
            ' The section header row in [Print] sets only Description, matching the grid's
            ' one-cell header row.
            sqlstr = "Insert Into[Print] ([Description])Values('Cash Bills')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' srow has already counted this section's bills, so subtracting srlist.Count rewinds
            ' to the serial before the section. Example: cash had 3 bills (srow 3), then credit
            ' reads 2, so srow is 5 and prow starts at 5 - 2 = 3. The loop numbers the rows 4 and
            ' 5, the same serials the grid shows.
            prow = srow - srlist.Count
            For Each rec As ssreport In srlist
                prow = prow + 1
                ' Grid-to-[Print] mapping: the serial goes into Description, Discount into
                ' Discount, sGST into R_Price, pTotal into S_Price, sTotal into Total, Commission
                ' into C_bal and User_Name into User. Numbers are written with the invariant
                ' culture so the decimal point stays a dot under any regional setting. Text values
                ' go through parameters.
                sqlstr = "Insert Into[Print] ([Description],[B_No],[Discount],[R_Price],[S_Price],[Total],[Sale_Date],[Client_Name],[C_bal],[User])Values('" & prow & "',@billno," & rec.discount.ToString(CultureInfo.InvariantCulture) & "," & rec.gst.ToString(CultureInfo.InvariantCulture) & "," & rec.ctotal.ToString(CultureInfo.InvariantCulture) & "," & rec.stotal.ToString(CultureInfo.InvariantCulture) & ",@sdate,@client," & rec.scom.ToString(CultureInfo.InvariantCulture) & ",@user)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@billno", rec.billno)
                cmd.Parameters.AddWithValue("@sdate", rec.sdate)
                cmd.Parameters.AddWithValue("@client", rec.client)
                cmd.Parameters.AddWithValue("@user", rec.username)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            If counter = "None" Then
                ' The sum query repeats the detail filter. Each Sum is wrapped in IIF(... IS Null,
                ' 0, ...) because Sum over no rows yields NULL. With the wrapper an empty section
                ' gives zeros, and the Double assignments below still succeed.
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Cash'"
            Else
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Cash' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            ' An aggregate without GROUP BY returns exactly one row, so a single unchecked Read is
            ' enough. By index the columns are 0 Discount, 1 sGST, 2 pTotal and 3 sTotal.
            dr.Read()
            ' TotN keeps the cash sTotal sum for the grand totals. TotR, TotK, TotA and TotC take
            ' the four sums for this section's [Print] total row and are overwritten by the next
            ' section.
            TotN = dr(3)
            TotR = dr(0)
            TotK = dr(1)
            TotA = dr(2)
            TotC = dr(3)
            ' Total row layout: label in column 1, Discount and sGST sums, the pTotal sum only
            ' when counter is "None" (else 0), the sTotal sum, "-" under the date, and a text in
            ' column 7. With counter "None", sTotal 1000 and pTotal 800, an unchecked chkgst gives
            ' "Total Save:200". A checked one gives 1000 * 0.9089 - 800, about "Save With
            ' GST:108.9". With a counter filter column 7 holds 0. IIf evaluates every argument, so
            ' all four values are read either way.
            DataGridView1.Rows.Add("", "Total Cash", dr(0), dr(1), IIf(counter = "None", dr(2), 0), dr(3), "-", IIf(counter = "None", IIf(chkgst.CheckState = CheckState.Checked, "Save With GST:" & (Val(dr(3) * 0.9089) - Val(dr(2))), "Total Save:" & (Val(dr(3)) - Val(dr(2)))), 0))
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Brown
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightBlue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Navy
            ' These set grid-wide styles, not the new row's, so repeating them in later sections
            ' changes nothing after the first time. Formats apply only to formattable values, so
            ' text cells such as "-" or labels are shown unchanged.
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns(6).DefaultCellStyle.Format = "dd MMM yyyy"
            cmd.Dispose()
            dr.Close()
            ' The [Print] total row has its label in B_No and the four sums in Discount, R_Price,
            ' S_Price and Total, mirroring the detail mapping. Here the Doubles are concatenated
            ' inside quotes with VB's default conversion, leaving the server to convert the text.
            ' The two refund sections write invariant-culture numbers without quotes instead.
            sqlstr = "Insert Into[Print] ([B_No],[Discount],[R_Price],[S_Price],[Total])Values('Total Cash','" & TotR & "','" & TotK & "','" & TotA & "','" & TotC & "')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            '2=========================Credit Sales Normal
            If counter = "None" Then
                ' The credit section repeats the cash section step for step with Payment_Mode
                ' 'Credit'. Only the labels and the variable that keeps the sTotal sum, TotCr,
                ' differ.
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Credit'"
            Else
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Credit' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            DataGridView1.Rows.Add("Credit Bills")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            cmd.Dispose()
            srlist.Clear()
            While dr.Read
                'counter created
                srow = srow + 1
                addata = New ssreport()
                addata.billno = dr("B_No").ToString
                addata.discount = CDbl(dr("Discount"))
                addata.gst = CDbl(dr("sGST"))
                addata.ctotal = CDbl(dr("pTotal"))
                addata.stotal = CDbl(dr("sTotal"))
                addata.sdate = CDate(dr("Sale_Date"))
                addata.client = dr("Client_Name").ToString
                addata.scom = CDbl(dr("Commission"))
                addata.username = dr("User_Name").ToString
                srlist.Add(addata)
                DataGridView1.Rows.Add(srow, dr("B_No"), dr("Discount"), dr("sGST"), dr("pTotal"), dr("sTotal"), dr("Sale_Date"), dr("Client_Name"), dr("Commission"), dr("User_Name").ToString)
            End While
            cmd.Dispose()
            dr.Close()
            sqlstr = "Insert Into[Print] ([Description])Values('Credit Bills')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' The same rewind as in the cash section: srow minus this section's bill count gives
            ' the serial just before the credit header.
            prow = srow - srlist.Count
            For Each rec As ssreport In srlist
                prow = prow + 1
                sqlstr = "Insert Into[Print] ([Description],[B_No],[Discount],[R_Price],[S_Price],[Total],[Sale_Date],[Client_Name],[C_bal],[User])Values('" & prow & "',@billno," & rec.discount.ToString(CultureInfo.InvariantCulture) & "," & rec.gst.ToString(CultureInfo.InvariantCulture) & "," & rec.ctotal.ToString(CultureInfo.InvariantCulture) & "," & rec.stotal.ToString(CultureInfo.InvariantCulture) & ",@sdate,@client," & rec.scom.ToString(CultureInfo.InvariantCulture) & ",@user)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@billno", rec.billno)
                cmd.Parameters.AddWithValue("@sdate", rec.sdate)
                cmd.Parameters.AddWithValue("@client", rec.client)
                cmd.Parameters.AddWithValue("@user", rec.username)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            If counter = "None" Then
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Credit'"
            Else
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Credit' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            dr.Read()
            ' TotCr is used only in Grand Total Sale, not in Grand Total Cash.
            TotCr = dr(3)
            TotR = dr(0)
            TotK = dr(1)
            TotA = dr(2)
            TotC = dr(3)
            DataGridView1.Rows.Add("", "Total Credit", dr(0), dr(1), IIf(counter = "None", dr(2), 0), dr(3), "-", IIf(counter = "None", IIf(chkgst.CheckState = CheckState.Checked, "Save With GST:" & (Val(dr(3) * 0.9089) - Val(dr(2))), "Total Save:" & (Val(dr(3)) - Val(dr(2)))), 0))
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Brown
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightBlue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Navy
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns(6).DefaultCellStyle.Format = "dd MMM yyyy"
            cmd.Dispose()
            dr.Close()
            sqlstr = "Insert Into[Print] ([B_No],[Discount],[R_Price],[S_Price],[Total])Values('Total Credit','" & TotR & "','" & TotK & "','" & TotA & "','" & TotC & "')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            '3=============================Bank Payment
            TotC = 0
            If counter = "None" Then
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Bank Transfer'"
            Else
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Bank Transfer' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            DataGridView1.Rows.Add("Bank Payment")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            srlist.Clear()
            ' Only this section checks HasRows before reading. Read returns False on an empty
            ' result anyway, so both forms add no detail rows when no bills match.
            If dr.HasRows = True Then
                While dr.Read
                    'counter created
                    srow = srow + 1
                    addata = New ssreport()
                    addata.billno = dr("B_No").ToString
                    addata.discount = CDbl(dr("Discount"))
                    addata.gst = CDbl(dr("sGST"))
                    addata.ctotal = CDbl(dr("pTotal"))
                    addata.stotal = CDbl(dr("sTotal"))
                    addata.sdate = CDate(dr("Sale_Date"))
                    addata.client = dr("Client_Name").ToString
                    addata.scom = CDbl(dr("Commission"))
                    addata.username = dr("User_Name").ToString
                    srlist.Add(addata)
                    DataGridView1.Rows.Add(srow, dr("B_No"), dr("Discount"), dr("sGST"), dr("pTotal"), dr("sTotal"), dr("Sale_Date"), dr("Client_Name"), dr("Commission"), dr("User_Name").ToString)
                End While
            End If
            ' Here the reader is closed before the command is disposed, the reverse of the other
            ' sections. Either way the reader is closed before the next command runs on cn.
            dr.Close()
            cmd.Dispose()
            'addata print
            sqlstr = "Insert Into[Print] ([Description])Values('Bank Payment')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            prow = srow - srlist.Count
            For Each rec As ssreport In srlist
                prow = prow + 1
                sqlstr = "Insert Into[Print] ([Description],[B_No],[Discount],[R_Price],[S_Price],[Total],[Sale_Date],[Client_Name],[C_bal],[User])Values('" & prow & "',@billno," & rec.discount.ToString(CultureInfo.InvariantCulture) & "," & rec.gst.ToString(CultureInfo.InvariantCulture) & "," & rec.ctotal.ToString(CultureInfo.InvariantCulture) & "," & rec.stotal.ToString(CultureInfo.InvariantCulture) & ",@sdate,@client," & rec.scom.ToString(CultureInfo.InvariantCulture) & ",@user)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@billno", rec.billno)
                cmd.Parameters.AddWithValue("@sdate", rec.sdate)
                cmd.Parameters.AddWithValue("@client", rec.client)
                cmd.Parameters.AddWithValue("@user", rec.username)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            If counter = "None" Then
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Bank Transfer'"
            Else
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Bank Transfer' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            dr.Read()
            ' TotNK starts with the bank-transfer sTotal sum. The Easypaisa section adds its own
            ' sum, and the result is shown as Grand Total Online.
            TotNK = dr(3)
            TotR = dr(0)
            TotK = dr(1)
            TotA = dr(2)
            TotC = dr(3)
            DataGridView1.Rows.Add("", "Total Bank Payment", dr(0), dr(1), IIf(counter = "None", dr(2), 0), dr(3), "-", IIf(counter = "None", IIf(chkgst.CheckState = CheckState.Checked, "Save With GST:" & (Val(dr(3) * 0.9089) - Val(dr(2))), "Total Save:" & (Val(dr(3)) - Val(dr(2)))), 0))
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Brown
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightBlue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Navy
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns(6).DefaultCellStyle.Format = "dd MMM yyyy"
            cmd.Dispose()
            dr.Close()
            ' The [Print] total row is labelled 'Total Online', while the grid row says 'Total
            ' Bank Payment'. Anything reading [Print] sees the first label.
            sqlstr = "Insert Into[Print] ([B_No],[Discount],[R_Price],[S_Price],[Total])Values('Total Online','" & TotR & "','" & TotK & "','" & TotA & "','" & TotC & "')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            '3.5===========================Easypaisa Easypaisa
            TotC = 0
            If counter = "None" Then
                ' Easypaisa is the second payment mode that counts toward TotNK. Its listing,
                ' numbering and total row follow the same pattern as the sections before.
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Easypaisa'"
            Else
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Easypaisa' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            DataGridView1.Rows.Add("Easypaisa")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            cmd.Dispose()
            srlist.Clear()
            While dr.Read
                'counter created
                srow = srow + 1
                addata = New ssreport()
                addata.billno = dr("B_No").ToString
                addata.discount = CDbl(dr("Discount"))
                addata.gst = CDbl(dr("sGST"))
                addata.ctotal = CDbl(dr("pTotal"))
                addata.stotal = CDbl(dr("sTotal"))
                addata.sdate = CDate(dr("Sale_Date"))
                addata.client = dr("Client_Name").ToString
                addata.scom = CDbl(dr("Commission"))
                ' Reader columns are looked up by name with a case-sensitive match first and a
                ' case-insensitive one after, so "User_name" still finds the User_Name column.
                addata.username = dr("User_name").ToString
                srlist.Add(addata)
                DataGridView1.Rows.Add(srow, dr("B_No"), dr("Discount"), dr("sGST"), dr("pTotal"), dr("sTotal"), dr("Sale_Date"), dr("Client_Name"), dr("Commission"), dr("User_name").ToString)
            End While
            cmd.Dispose()
            dr.Close()
            sqlstr = "Insert Into[Print] ([Description])Values('Easypaisa')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            prow = srow - srlist.Count
            For Each rec As ssreport In srlist
                prow = prow + 1
                sqlstr = "Insert Into[Print] ([Description],[B_No],[Discount],[R_Price],[S_Price],[Total],[Sale_Date],[Client_Name],[C_bal],[User])Values('" & prow & "',@billno," & rec.discount.ToString(CultureInfo.InvariantCulture) & "," & rec.gst.ToString(CultureInfo.InvariantCulture) & "," & rec.ctotal.ToString(CultureInfo.InvariantCulture) & "," & rec.stotal.ToString(CultureInfo.InvariantCulture) & ",@sdate,@client," & rec.scom.ToString(CultureInfo.InvariantCulture) & ",@user)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@billno", rec.billno)
                cmd.Parameters.AddWithValue("@sdate", rec.sdate)
                cmd.Parameters.AddWithValue("@client", rec.client)
                cmd.Parameters.AddWithValue("@user", rec.username)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            If counter = "None" Then
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Easypaisa'"
            Else
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Easypaisa' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            dr.Read()
            ' This adds to TotNK instead of assigning it. With bank transfer 300 and Easypaisa
            ' 200, TotNK becomes 500. dr(3) is an Object, so the addition is resolved at run time,
            ' and the IIF in the query keeps it from being NULL.
            TotNK = TotNK + dr(3)
            TotR = dr(0)
            TotK = dr(1)
            TotA = dr(2)
            TotC = dr(3)
            DataGridView1.Rows.Add("", "Total Easypaisa", dr(0), dr(1), IIf(counter = "None", dr(2), 0), dr(3), "-", IIf(counter = "None", IIf(chkgst.CheckState = CheckState.Checked, "Save With GST:" & (Val(dr(3) * 0.9089) - Val(dr(2))), "Total Save:" & (Val(dr(3)) - Val(dr(2)))), 0))
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Brown
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightBlue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Navy
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns(6).DefaultCellStyle.Format = "dd MMM yyyy"
            cmd.Dispose()
            dr.Close()
            sqlstr = "Insert Into[Print] ([B_No],[Discount],[R_Price],[S_Price],[Total])Values('Total Easypaisa','" & TotR & "','" & TotK & "','" & TotA & "','" & TotC & "')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()


            '4=================================Client Refund
            TotC = 0
            If counter = "None" Then
                ' Client refunds are bills with Payment_Mode 'CRefund'. They are listed like
                ' sales, and their sTotal sum starts TotNR.
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='CRefund'"
            Else
                sqlstr = "Select  [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='CRefund' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            DataGridView1.Rows.Add("Client Refund")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            cmd.Dispose()
            srlist.Clear()
            While dr.Read
                'counter created
                srow = srow + 1
                addata = New ssreport()
                addata.billno = dr("B_No").ToString
                addata.discount = CDbl(dr("Discount"))
                addata.gst = CDbl(dr("sGST"))
                addata.ctotal = CDbl(dr("pTotal"))
                addata.stotal = CDbl(dr("sTotal"))
                addata.sdate = CDate(dr("Sale_Date"))
                addata.client = dr("Client_Name").ToString
                addata.scom = CDbl(dr("Commission"))
                addata.username = dr("User_name").ToString
                srlist.Add(addata)
                DataGridView1.Rows.Add(srow, dr("B_No"), dr("Discount"), dr("sGST"), dr("pTotal"), dr("sTotal"), dr("Sale_Date"), dr("Client_Name"), dr("Commission"), dr("User_name").ToString)
            End While
            cmd.Dispose()
            dr.Close()
            sqlstr = "Insert Into[Print] ([Description])Values('Client Refund')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            prow = srow - srlist.Count
            For Each rec As ssreport In srlist
                prow = prow + 1
                sqlstr = "Insert Into[Print] ([Description],[B_No],[Discount],[R_Price],[S_Price],[Total],[Sale_Date],[Client_Name],[C_bal],[User])Values('" & prow & "',@billno," & rec.discount.ToString(CultureInfo.InvariantCulture) & "," & rec.gst.ToString(CultureInfo.InvariantCulture) & "," & rec.ctotal.ToString(CultureInfo.InvariantCulture) & "," & rec.stotal.ToString(CultureInfo.InvariantCulture) & ",@sdate,@client," & rec.scom.ToString(CultureInfo.InvariantCulture) & ",@user)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@billno", rec.billno)
                cmd.Parameters.AddWithValue("@sdate", rec.sdate)
                cmd.Parameters.AddWithValue("@client", rec.client)
                cmd.Parameters.AddWithValue("@user", rec.username)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            If counter = "None" Then
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='CRefund'"
            Else
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='CRefund' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            dr.Read()
            ' TotNR is assigned here and added to in the refund section. It feeds both grand
            ' totals and is also shown on its own as Grand Total Refund.
            TotNR = dr(3)
            TotR = dr(0)
            TotK = dr(1)
            TotA = dr(2)
            TotC = dr(3)
            DataGridView1.Rows.Add("", "Total Client Refund", dr(0), dr(1), IIf(counter = "None", dr(2), 0), dr(3), "-", IIf(counter = "None", IIf(chkgst.CheckState = CheckState.Checked, "Save With GST:" & (Val(dr(3) * 0.9089) - Val(dr(2))), "Total Save:" & (Val(dr(3)) - Val(dr(2)))), 0))
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Brown
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightBlue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Navy
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns(6).DefaultCellStyle.Format = "dd MMM yyyy"
            cmd.Dispose()
            dr.Close()
            ' Invariant-culture text without quotes, so the sums reach SQL as numeric literals. A
            ' comma decimal separator from regional settings would otherwise split one value into
            ' two.
            sqlstr = "Insert Into[Print] ([B_No],[Discount],[R_Price],[S_Price],[Total])Values('Total Client Refund'," & TotR.ToString(CultureInfo.InvariantCulture) & "," & TotK.ToString(CultureInfo.InvariantCulture) & "," & TotA.ToString(CultureInfo.InvariantCulture) & "," & TotC.ToString(CultureInfo.InvariantCulture) & ")"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()


            '5=================================Cash Refund
            TotC = 0
            If counter = "None" Then
                ' Payment_Mode 'Refund' is a separate mode from 'CRefund'. The grid header for
                ' this section reads "Refund", and the [Print] header reads "Cash Refund".
                sqlstr = "Select [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Refund'"
            Else
                sqlstr = "Select [B_No],[Discount],[sGST],[pTotal],[sTotal],[Sale_Date],[Client_Name],[Commission],[Salesman],[User_Name] from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Refund' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            ' Connection is called a second time here, just before this section's reader opens.
            Call Connection()
            dr = cmd.ExecuteReader
            DataGridView1.Rows.Add("Refund")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            srlist.Clear()
            While dr.Read
                'counter created
                srow = srow + 1
                addata = New ssreport()
                addata.billno = dr("B_No").ToString
                addata.discount = CDbl(dr("Discount"))
                addata.gst = CDbl(dr("sGST"))
                addata.ctotal = CDbl(dr("pTotal"))
                addata.stotal = CDbl(dr("sTotal"))
                addata.sdate = CDate(dr("Sale_Date"))
                addata.client = dr("Client_Name").ToString
                addata.scom = CDbl(dr("Commission"))
                addata.username = dr("User_name").ToString
                srlist.Add(addata)
                DataGridView1.Rows.Add(srow, dr("B_No"), dr("Discount"), dr("sGST"), dr("pTotal"), dr("sTotal"), dr("Sale_Date"), dr("Client_Name"), dr("Commission"), dr("User_name").ToString)
            End While
            cmd.Dispose()
            dr.Close()
            ' The [Print] header text differs from the grid header added above. The detail rows
            ' that follow still use the continuing serial from srow.
            sqlstr = "Insert Into[Print] ([Description])Values('Cash Refund')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            prow = srow - srlist.Count
            For Each rec As ssreport In srlist
                prow = prow + 1
                sqlstr = "Insert Into[Print] ([Description],[B_No],[Discount],[R_Price],[S_Price],[Total],[Sale_Date],[Client_Name],[C_bal],[User])Values('" & prow & "',@billno," & rec.discount.ToString(CultureInfo.InvariantCulture) & "," & rec.gst.ToString(CultureInfo.InvariantCulture) & "," & rec.ctotal.ToString(CultureInfo.InvariantCulture) & "," & rec.stotal.ToString(CultureInfo.InvariantCulture) & ",@sdate,@client," & rec.scom.ToString(CultureInfo.InvariantCulture) & ",@user)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@billno", rec.billno)
                cmd.Parameters.AddWithValue("@sdate", rec.sdate)
                cmd.Parameters.AddWithValue("@client", rec.client)
                cmd.Parameters.AddWithValue("@user", rec.username)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            If counter = "None" Then
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Refund'"
            Else
                sqlstr = "Select  IIf(Sum([Discount]) IS Null,0,Sum([Discount])) As SumDiscount,IIF(Sum([sGST]) IS Null,0,Sum([sGST])) AS SumsGST,IIF(Sum([pTotal]) IS Null,0,Sum([pTotal])) As SumpTotal,IIF(Sum([sTotal]) IS Null,0,Sum([sTotal])) As SumsTotal from [Sales_rec] where Sale_Date Between @d1 and @d2 and Payment_Mode ='Refund' and User_name =@uname"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@uname", If(uname, ""))
            dr = cmd.ExecuteReader
            dr.Read()
            ' Example: client refunds of 120 and refunds of 80 give TotNR = 200. That is the
            ' figure added into both grand totals and shown as Grand Total Refund.
            TotNR = TotNR + dr(3)
            TotR = dr(0)
            TotK = dr(1)
            TotA = dr(2)
            TotC = dr(3)
            DataGridView1.Rows.Add("", "Total Cash Refund", dr(0), dr(1), IIf(counter = "None", dr(2), 0), dr(3), "-", IIf(counter = "None", IIf(chkgst.CheckState = CheckState.Checked, "Save With GST:" & (Val(dr(3) * 0.9089) - Val(dr(2))), "Total Save:" & (Val(dr(3)) - Val(dr(2)))), 0))
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            cmd.Dispose()
            dr.Close()
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Brown
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightBlue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Navy
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns(6).DefaultCellStyle.Format = "dd MMM yyyy"
            sqlstr = "Insert Into[Print] ([B_No],[Discount],[R_Price],[S_Price],[Total])Values('Total Refund'," & TotR.ToString(CultureInfo.InvariantCulture) & "," & TotK.ToString(CultureInfo.InvariantCulture) & "," & TotA.ToString(CultureInfo.InvariantCulture) & "," & TotC.ToString(CultureInfo.InvariantCulture) & ")"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()


            '6=================================Cash Recovery Cash
            TotC = 0
            If counter = "None" Then
                ' Recovery rows come from Customer_acc, not Sales_rec, and Debit > 0 keeps only
                ' rows with a positive Debit. The loop reads by name, so the table must have
                ' Cash_Status, Debit, Date, Client, B_No, Client_Status and Counter columns.
                sqlstr = "Select * from [Customer_acc] where Date Between @d1 and @d2 and Debit >0"
            Else
                ' The filtered form matches Customer_acc's Counter column against counter, not
                ' User_name against uname as in the sales sections.
                sqlstr = "Select * from [Customer_acc] where Date Between @d1 and @d2 and Counter =@counter and Debit >0"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@counter", If(counter, ""))
            dr = cmd.ExecuteReader
            DataGridView1.Rows.Add("Cash Recovery")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            srlist.Clear()
            While dr.Read
                srow = srow + 1
                addata = New ssreport()
                ' In the recovery sections the ssreport fields hold different data: billno takes
                ' Cash_Status, stotal the Debit amount, sstatus the entry's B_No, sremarks
                ' Client_Status and ucounter the Counter.
                addata.billno = dr("Cash_Status").ToString
                addata.stotal = CDbl(dr("Debit"))
                addata.sdate = CDate(dr("Date"))
                addata.client = dr("Client").ToString
                addata.sstatus = dr("B_No")
                addata.sremarks = dr("Client_Status")
                addata.ucounter = dr("Counter").ToString
                srlist.Add(addata)
                ' The recovered amount goes in column 4 (the pTotal position) and B_No in column 6
                ' (the date column, which is formatted as a date). The date goes in column 8, as text in
                ' the date column's format, and the counter in column 9.
                DataGridView1.Rows.Add(srow, addata.billno, 0, 0, addata.stotal, 0, addata.sstatus, addata.client, Format(addata.sdate, "dd MMM yyyy"), addata.ucounter)
            End While
            cmd.Dispose()
            dr.Close()
            sqlstr = "Insert Into[Print] ([Description])Values('Cash Recovery')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            prow = srow - srlist.Count
            For Each rec As ssreport In srlist
                prow = prow + 1
                ' Recovery rows in [Print] get zeros in Discount, R_Price and C_Bal, the Debit
                ' amount in Total and the counter in Counter. S_Price and User are left unset. The
                ' numbering uses the same prow rewind as the sales sections.
                sqlstr = "Insert Into[Print] ([Description],[B_No],[Discount],[R_Price],[Total],[Sale_Date],[Client_Name],[C_Bal],[Counter])Values('" & prow & "',@billno," & 0 & "," & 0 & "," & rec.stotal.ToString(CultureInfo.InvariantCulture) & ",@sdate,@client," & 0 & ",@counter)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@billno", rec.billno)
                cmd.Parameters.AddWithValue("@sdate", rec.sdate)
                cmd.Parameters.AddWithValue("@client", rec.client)
                cmd.Parameters.AddWithValue("@counter", rec.ucounter)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            If counter = "None" Then
                ' The total uses a different filter from the listing: it sums Debit for every
                ' entry whose Cash_Status is not 'Credit', with no Debit > 0 condition. Total
                ' Recovery can therefore differ from the sum of the rows listed above, for example
                ' when a listed row has Cash_Status 'Credit'.
                sqlstr = "Select IIF(Sum([Debit]) IS Null,0,Sum([Debit])) As SumDebit from [Customer_acc] where Date Between @d1 and @d2 and Cash_Status <> 'Credit'"
            Else
                sqlstr = "Select IIF(Sum([Debit]) IS Null,0,Sum([Debit])) As SumDebit from [Customer_acc] where Date Between @d1 and @d2 and Cash_Status <> 'Credit' and Counter =@counter"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@counter", If(counter, ""))
            dr = cmd.ExecuteReader
            dr.Read()
            ' TotRC takes the single sum, which the IIF makes 0 rather than NULL when nothing
            ' matches.
            TotRC = dr(0)
            cmd.Dispose()
            dr.Close()
            ' The recovery total goes in column 5, the sTotal position, while the detail rows
            ' above put the amount in column 4.
            DataGridView1.Rows.Add("", "Total Recovery", "-", "-", "-", TotRC, "-")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Brown
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightBlue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Navy
            ' In [Print] both the recovery rows and this total carry the amount in the Total
            ' column.
            sqlstr = "Insert Into[Print] ([B_No],[Total])Values('Total Recovery','" & TotRC & "')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()

            '7=================================Mobile Recovery Cash
            TotRCash = TotRC
            TotC = 0
            If counter = "None" Then
                ' Mobile recoveries are Customer_acc rows whose B_No is 'Mobile-Collection'. With
                ' counter "None" such rows also meet the cash-recovery filter when Debit > 0, so
                ' they are listed in both sections.
                sqlstr = "Select * from [Customer_acc] where Date Between @d1 and @d2 and B_No ='Mobile-Collection' and Debit >0"
            Else
                ' With a counter set, this form has no Debit > 0 condition. Mobile rows with a
                ' zero or negative Debit are then listed and summed too, while with counter "None"
                ' they are not.
                sqlstr = "Select * from [Customer_acc] where Date Between @d1 and @d2 and Counter =@counter and B_No ='Mobile-Collection'"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@counter", If(counter, ""))
            dr = cmd.ExecuteReader
            DataGridView1.Rows.Add("Mobile Recovery")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            srlist.Clear()
            While dr.Read
                srow = srow + 1
                addata = New ssreport()
                addata.billno = dr("Cash_Status").ToString
                addata.stotal = CDbl(dr("Debit"))
                addata.sdate = CDate(dr("Date"))
                addata.client = dr("Client").ToString
                addata.sstatus = dr("B_No")
                addata.sremarks = dr("Client_Status")
                addata.ucounter = dr("Counter").ToString
                srlist.Add(addata)
                ' Column 9 shows Client_Status here, where the cash-recovery section shows the
                ' counter.
                DataGridView1.Rows.Add(srow, addata.billno, 0, 0, addata.stotal, 0, addata.sstatus, addata.client, Format(addata.sdate, "dd MMM yyyy"), addata.sremarks)
            End While
            cmd.Dispose()
            dr.Close()
            sqlstr = "Insert Into[Print] ([Description])Values('Mobile Recovery')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            prow = srow - srlist.Count
            For Each rec As ssreport In srlist
                prow = prow + 1
                sqlstr = "Insert Into[Print] ([Description],[B_No],[Discount],[R_Price],[Total],[Sale_Date],[Client_Name],[C_Bal],[Counter])Values('" & prow & "',@billno," & 0 & "," & 0 & "," & rec.stotal.ToString(CultureInfo.InvariantCulture) & ",@sdate,@client," & 0 & ",@counter)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@billno", rec.billno)
                cmd.Parameters.AddWithValue("@sdate", rec.sdate)
                cmd.Parameters.AddWithValue("@client", rec.client)
                cmd.Parameters.AddWithValue("@counter", rec.ucounter)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            If counter = "None" Then
                ' Unlike the cash-recovery total, this sum uses the same conditions as this
                ' section's listing in each branch.
                sqlstr = "Select IIF(Sum([Debit]) IS Null,0,Sum([Debit])) As SumDebit from [Customer_acc] where Date Between @d1 and @d2 and B_No ='Mobile-Collection' and Debit >0"
            Else
                sqlstr = "Select IIF(Sum([Debit]) IS Null,0,Sum([Debit])) As SumDebit from [Customer_acc] where Date Between @d1 and @d2 and B_No ='Mobile-Collection' and Counter =@counter"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@counter", If(counter, ""))
            dr = cmd.ExecuteReader
            dr.Read()
            ' From here TotRC holds the mobile-recovery sum, replacing the section 6 value. Grand
            ' Total Cash below uses the section 6 value kept in TotRCash.
            TotRC = dr(0)
            cmd.Dispose()
            dr.Close()
            DataGridView1.Rows.Add("", "Total Recovery", "-", "-", "-", TotRC, "-")
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Style.Font = New Font("Arial", 10, FontStyle.Bold)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Brown
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightBlue
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.Navy
            sqlstr = "Insert Into[Print] ([B_No],[Total])Values('Total Recovery','" & TotRC & "')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            '=================================Grand totals========================

            GtotN = TotN + TotCr + TotNR
            ' GtotK uses the cash-recovery sum from section 6 in place of credit. Neither grand
            ' total includes the mobile-recovery sum or TotNK. With cash 1000, cash recovery 250
            ' and refunds 200, GtotK is 1450.
            GtotK = TotN + TotRCash + TotNR
            DataGridView1.Rows.Add("Grand Total Sale", GtotN)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Navy
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 11, FontStyle.Bold)
            ' Grand Total Online and Grand Total Refund appear only in the grid. [Print] receives
            ' only the sale and cash grand totals below.
            DataGridView1.Rows.Add("Grand Total Online", TotNK)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Navy
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 11, FontStyle.Bold)
            DataGridView1.Rows.Add("Grand Total Refund", TotNR)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Navy
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 11, FontStyle.Bold)
            DataGridView1.Rows.Add("Grand Total Cash", GtotK)
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.ForeColor = Color.Navy
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.Font = New Font("Arial", 11, FontStyle.Bold)
            ' The larger fill weights give the first two columns more of the grid width, which
            ' holds the section labels and grand-total captions.
            DataGridView1.Columns(0).FillWeight = 150
            DataGridView1.Columns(1).FillWeight = 140
            ' In [Print] each grand total uses Description for its label and Client_Name for the
            ' amount, which is concatenated as quoted text.
            sqlstr = "Insert Into[Print] ([Description],[Client_Name])Values('Grand Total Sale','" & GtotN & "')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            sqlstr = "Insert Into[Print] ([Description],[Client_Name])Values('Grand Total Cash','" & GtotK & "')"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' On success the cursor is restored and cn closed here. The Catch does the same on
            ' failure.
            Me.Cursor = Cursors.Default
            cn.Close()
        Catch ex As Exception
            ' Only the exception message is shown. The grid and [Print] keep whatever the earlier
            ' sections had already added before the failure.
            MsgBox(ex.Message)
            Me.Cursor = Cursors.Default
            cn.Close()
        End Try
    End Sub
End Class
