' Builds two client reports for this form by filling DataGridView1 from SQL Server queries over
' the shared connection cn and the shared fields sqlstr, adp, cmd and dr. Client_report lists
' sales detail lines in the chosen date range, for one client or for all named clients, then sums
' grid columns into the total text boxes. Client_act_silent_repot reads every business from
' Customer_Data and checks Sales_rec for each one to decide whether it is dormant or active,
' adding each match to one table. Both call Add_date_params for @FromDate and @ToDate, and call
' Connection() before reading.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    Sub Client_report()
        'Accounts: CLient account data analysis
        Dim dt As New DataTable
        Try
            ' Non-admin queries leave out pTotal, so the total columns shift: for admin, cell 8 is
            ' pTotal and cell 9 is sTotal; for anyone else, cell 8 is sTotal.
            If uuser = "admin" Then
                If ComboBox3.SelectedIndex = -1 Then
                    ' With no client selected, rows whose Client_Name is '-' are left out, so only
                    ' named clients appear.
                    sqlstr = "Select [Client_Name],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[Sale_Date],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Client_Name <>'-'"
                Else
                    sqlstr = "Select [Client_Name],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[Sale_Date],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Client_Name = @client"
                End If
            Else
                If ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [Client_Name],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[Sale_Date],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Client_Name <>'-'"
                Else
                    sqlstr = "Select [Client_Name],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[Sale_Date],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Client_Name = @client"
                End If
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            Add_date_params(adp.SelectCommand)
            ' @client is added in every case, though the unfiltered statements never use it.
            adp.SelectCommand.Parameters.AddWithValue("@client", ComboBox3.Text)
            Connection()
            dt.Clear()
            adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            ' Column 4 is Qty in both column lists, so its header takes the text in qformat.
            DataGridView1.Columns(4).HeaderText = qformat
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns("Sale_Date").DefaultCellStyle.Format = "dd MMM yyyy"
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.NavajoWhite
                DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If

            adp.Dispose()
            cn.Close()

            ' The totals read FormattedValue, so they add up what the grid shows after numformat
            ' is applied, and blank cells are skipped; for example, Qty cells 2, 3 and a blank
            ' give 5.
            txtqty.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row).Where(Function(row) row.Cells(4).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(4).FormattedValue)).Sum().ToString
            ' This counts rows with a non-empty B_No cell, which is the number of detail lines,
            ' not the number of distinct bills.
            txtnopro.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row).Where(Function(row) row.Cells(1).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToString(row.Cells(1).FormattedValue)).Count.ToString
            If uuser = "admin" Then
                txtcost.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row).Where(Function(row) row.Cells(8).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(8).FormattedValue)).Sum().ToString
                txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row).Where(Function(row) row.Cells(9).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(9).FormattedValue)).Sum().ToString
            Else
                txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row).Where(Function(row) row.Cells(8).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(8).FormattedValue)).Sum().ToString
            End If

            ' Val parses each sum back into a number, and ",##0" rounds it to whole units with
            ' thousands separators, so 1234.6 becomes "1,235"; for non-admin users, txtcost is not
            ' set above, so its existing text is reformatted.
            txtqty.Text = Format(Val(txtqty.Text), ",##0")
            txtnopro.Text = Format(Val(txtnopro.Text), ",##0")
            txtcost.Text = Format(Val(txtcost.Text), ",##0")
            txtamount.Text = Format(Val(txtamount.Text), ",##0")
        Catch ex As Exception
            ' The error is shown and cn is closed so that the next report can call Connection()
            ' again.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lists businesses that had no sales in the date range (Dormant Client Report) or that did
    ''' have sales (Active Client Report), chosen by ComboBox2 and optionally limited to the area in
    ''' ComboBox3; lblclient shows each business as it is checked.
    ''' </summary>
    Sub Client_act_silent_repot()
        Dim ssdt As New DataTable
        Dim tt As Boolean
        Dim slastdat As Date
        Try
            ' The old report's columns are cleared only when the grid has more than one row,
            ' before new data is bound.
            If DataGridView1.RowCount > 1 Then
                DataGridView1.Columns.Clear()
            End If
            Me.Cursor = Cursors.WaitCursor

            'Accounts: Client account Activity Analysis - client that haven't buy for the specified period
            If ComboBox2.Text = "Dormant Client Report" Then
                ' Every Business value is buffered into srlist and the reader is closed first,
                ' because the per-client queries below reuse the same connection.
                sqlstr = "Select * from [Customer_Data]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                srlist.Clear()
                While dr.Read
                    addata = New ssreport
                    addata.client = dr("Business").ToString
                    srlist.Add(addata)
                End While
                cmd.Dispose()
                dr.Close()
                For Each addat As ssreport In srlist
                    tt = False
                    lblclient.Text = addat.client
                    sqlstr = "Select Distinct(Client_Name) from [Sales_rec] where Sale_Date Between @FromDate and @ToDate and Client_Name = @client"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    Add_date_params(cmd)
                    cmd.Parameters.AddWithValue("@client", addat.client)
                    dr = cmd.ExecuteReader
                    dr.Read()
                    ' If the reader has no row, the business had no sale between the dates, and tt
                    ' marks it as dormant.
                    If Not dr.HasRows Then
                        tt = True
                    End If
                    dr.Close()
                    cmd.Dispose()
                    If tt = True Then
                        ' The text "All" in ComboBox3 means every area; any other text filters on
                        ' Area, and @area is added in both cases.
                        If (ComboBox3.Text = "All") Then
                            sqlstr = "Select [ID],[Business],[Client],[Area],[Current_Bal],[Bill_Date] from [Customer_Data] where Business = @client Order by Bill_Date, Area"
                        Else
                            sqlstr = "Select [ID],[Business],[Client],[Area],[Current_Bal],[Bill_Date] from [Customer_Data] where Business = @client and Area = @area Order by Bill_Date"
                        End If
                        adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                        adp.SelectCommand.Parameters.AddWithValue("@client", addat.client)
                        adp.SelectCommand.Parameters.AddWithValue("@area", ComboBox3.Text)
                        ' Fill appends each qualifying business's rows into ssdt, so the table
                        ' grows by one set per business; rebinding on each pass keeps the grid
                        ' showing the whole list so far.
                        adp.Fill(ssdt)
                        DataGridView1.DataSource = ssdt.DefaultView
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.NavajoWhite
                            DataGridView1.Columns("Bill_Date").DefaultCellStyle.Format = "dd MMM yyyy"
                        End If
                        adp.Dispose()
                    End If
                Next

            End If

            'Accounts: Client account Activity Analysis - client that hae bought but with Balance B/fwd
            If ComboBox2.Text = "Active Client Report" Then
                sqlstr = "Select * from [Customer_Data]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                srlist.Clear()
                While dr.Read
                    addata = New ssreport
                    addata.client = dr("Business").ToString
                    srlist.Add(addata)
                End While
                cmd.Dispose()
                dr.Close()
                For Each addat As ssreport In srlist
                    tt = False
                    lblclient.Text = addat.client
                    ' Sorting by Sale_Date DESC makes the first row read the latest sale in the
                    ' range, and that date is kept in slastdat.
                    sqlstr = "Select Distinct(Client_Name),[Sale_Date] from [Sales_rec] where Sale_Date Between @FromDate and @ToDate and Client_Name = @client Order by Sale_Date DESC"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    Add_date_params(cmd)
                    cmd.Parameters.AddWithValue("@client", addat.client)
                    dr = cmd.ExecuteReader
                    dr.Read()
                    If dr.HasRows Then
                        slastdat = dr("Sale_Date")
                        tt = True
                    End If
                    dr.Close()
                    cmd.Dispose()
                    If tt = True Then
                        If (ComboBox3.Text = "All") Then
                            ' Only customer rows whose Bill_Date equals that latest sale date are
                            ' returned; for example, a business whose last sale was on the 10th
                            ' but whose Bill_Date is the 8th adds no rows.
                            sqlstr = "Select [ID],[Business],[Client],[Area],[Current_Bal],[Bill_Date] from [Customer_Data] where Business = @client and Bill_Date = @bdate Order by Bill_Date, Area"
                        Else
                            sqlstr = "Select [ID],[Business],[Client],[Area],[Current_Bal],[Bill_Date] from [Customer_Data] where Business = @client and Bill_Date = @bdate and Area = @area Order by Bill_Date"
                        End If
                        adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                        adp.SelectCommand.Parameters.AddWithValue("@client", addat.client)
                        adp.SelectCommand.Parameters.AddWithValue("@bdate", slastdat)
                        adp.SelectCommand.Parameters.AddWithValue("@area", ComboBox3.Text)
                        adp.Fill(ssdt)
                        DataGridView1.DataSource = ssdt.DefaultView
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.NavajoWhite
                            DataGridView1.Columns("Bill_Date").DefaultCellStyle.Format = "dd MMM yyyy"
                        End If
                    End If
                    adp.Dispose()
                Next

            End If
            ' The cursor is restored here on success and in the Catch block on failure, so the
            ' wait cursor never stays on.
            Me.Cursor = Cursors.Default
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

End Class
