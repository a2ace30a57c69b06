' Builds three summary reports for the chosen sale-date range by totalling Sales_Detail rows,
' staging the results in the shared Print table, and showing them in DataGridView1 with totals in
' txtqty, txtnopro and txtamount. Each method first empties Print, calls Connection() and
' Add_date_params for its date-bounded queries, and closes cn at the end. Client_Sales_schem works
' out coupon counts per client from an amount limit the user types in and adds its grid rows by
' hand. The other two methods collect distinct products, insert one totalled Print row per
' product, then bind the grid to Print. All three share the class-level cmd, dr, adp, sqlstr and
' lists.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    Public Sub Client_Sales_schem()
        ' Any failing step is skipped silently and the next line runs, so a failed query simply
        ' leaves rows out; the other two reports use Try/Catch and show the message instead.
        On Error Resume Next
        sqlstr = "Delete from [Print]"
            ' Print is emptied first so that rows left by an earlier report are not mixed into
            ' this one.
            cmd = New SqlClient.SqlCommand(sqlstr, cn) : Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Dim coupenamt As Double
        Dim str As String
        ' Val turns empty or non-numeric input into 0. The typed text is kept in str and is
        ' written unchanged to the grid's last column and to Print.R_Price.
        str = InputBox("Enter Amount Limit", "Scheme Amount", 0)
        FrmReport_Preview.coupen_amount = str
        coupenamt = Val(str)
        Me.Cursor = Cursors.WaitCursor
        ' The list is cleared so that only this run's clients are written to Print below.
        condb.gplist.Clear()
        Dim sname As String
        ' One totalling query runs per client listed in ComboBox2, always filtered by the single
        ' category shown in ComboBox3.
        For rows As Integer = 0 To ComboBox2.Items.Count - 1
            sname = ComboBox2.Items(rows).ToString
            ' Between includes both end dates. The dates are sent as date values.
            sqlstr = "Select Sum([Qty]) as SumQty,Sum([sTotal]) As SumsTotal From [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Client_Name =@cname and Category =@cate"
                cmd = New SqlClient.SqlCommand(sqlstr, cn) : Add_date_params(cmd)
                cmd.Parameters.AddWithValue("@cname", sname) : cmd.Parameters.AddWithValue("@cate", ComboBox3.Text)
                dr = cmd.ExecuteReader
                While dr.Read
                    ' SUM returns NULL when no sales match, so a client with no sales in the range
                    ' and category gets no row; the next check also drops totals of zero or less.
                    If Not IsDBNull(dr(1)) Then
                        Dim sQty As Integer = dr(0)
                        Dim sAmount As Double = dr(1)
                        If sAmount > 0 Then
                            Dim ncoupen As Double
                            ncoupen = sAmount / coupenamt
                            ' Format rounds to one decimal and returns text, which is converted
                            ' back to Double. For example, a limit of 500 and sales of 1300 give
                            ' 2.6 coupons.
                            ncoupen = Format(ncoupen, "0.0")
                            Dim gp As New gatepass
                            gp.gatepass_name = sname
                            gp.gatepass_cate = ComboBox3.Text
                            gp.gatepass_coupen = ncoupen
                            gp.gatepass_qty = sQty
                            gp.gatepass_amount = sAmount
                            gp.gatepass_limit = coupenamt
                            gplist.Add(gp)
                            DataGridView1.Rows.Add(sname, ComboBox3.Text, ncoupen, sQty, sAmount, str)
                        End If
                    End If
                End While
                dr.Close() : cmd.Dispose()
                ' After each client the current last grid row is tinted, so the row most recently
                ' added is highlighted even if this client added none.
                If Not DataGridView1.Rows.Count = 0 Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.LightYellow
                End If
        Next
            dr.Close() : cmd.Dispose()
            ' Each collected client becomes one Print row, with Schem holding the coupon count and
            ' R_Price holding the limit as typed.
            For Each crlist As gatepass In gplist
                sqlstr = "Insert Into[Print] ([Client_Name],[Category],[Schem],[Qty],[Total],[R_Price])Values(@cname,@cate,@schem,@qty,@total,@rprice)"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@cname", crlist.gatepass_name) : cmd.Parameters.AddWithValue("@cate", crlist.gatepass_cate)
                cmd.Parameters.AddWithValue("@schem", crlist.gatepass_coupen) : cmd.Parameters.AddWithValue("@qty", crlist.gatepass_qty)
                cmd.Parameters.AddWithValue("@total", crlist.gatepass_amount) : cmd.Parameters.AddWithValue("@rprice", str)
                cmd.ExecuteNonQuery() : cmd.Dispose()
            Next : cmd.Dispose()
            DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.Automatic
            Me.Cursor = Cursors.Default

            ' Column 2 holds the coupon count, so the "0.0" format keeps one decimal on screen.
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.Yellow
                DataGridView1.Columns(2).DefaultCellStyle.Format = "0.0"
            End If
            dr.Close() : cn.Close()
        ' Totals are read back from the grid's formatted cells, skipping empty cells. Column 3
        ' gives quantity, the count of non-empty column 2 cells gives the number of clients, and
        ' column 4 gives the amount.
        txtqty.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(3).FormattedValue.ToString <> String.Empty)).Select(Function(row) CDbl(row.Cells(3).FormattedValue)).Sum
        txtnopro.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(2).FormattedValue.ToString <> String.Empty)).Select(Function(row) Convert.ToString(row.Cells(2).FormattedValue)).Count
        txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(4).FormattedValue.ToString <> String.Empty)).Select(Function(row) CDbl(row.Cells(4).FormattedValue)).Sum
        lblno.Text = "Number of Coupen"
        lblqty.Text = "Coupen Qty"
        lblamount.Text = "Total Amount"
    End Sub
    Public Sub Sales_summary_report()
        Dim DataT As New DataTable
        Try
            sqlstr = "Delete from [Print]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn) : Connection()
                cmd.ExecuteNonQuery() : cmd.Dispose()
            ' Clearing the columns removes any hand-built columns from the coupon report before
            ' the grid is bound to a new DataTable.
            If DataGridView1.Rows.Count > 0 Then DataGridView1.Columns.Clear()
            Me.Cursor = Cursors.WaitCursor
            ' Raw-Product lines are left out here; Raw_Material_Summary reports only on them.
            sqlstr = "Select Distinct [Product] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Category <>'Raw-Product'"
                cmd = New SqlClient.SqlCommand(sqlstr, cn) : Add_date_params(cmd) : dr = cmd.ExecuteReader
                srlist.Clear()
                While dr.Read
                    addata = New ssreport
                    addata.proname = dr("Product").ToString
                    srlist.Add(addata)
                End While
                dr.Close() : cmd.Dispose()

                ' Here dr is the ssreport loop variable, not the shared data reader.
                For Each dr As ssreport In srlist
                    ' INSERT…SELECT does the totalling in the database. The WHERE clause filters
                    ' by product name and date only, so all of a product's rows in the range are
                    ' summed.
                    sqlstr = "Insert into[Print] ([Product],[Schem],[Qty],[Discount],[GST],[Total])" & "Select @pname,sum([Schem]),sum([Qty]),sum([Discount]),sum([GST]),sum([sTotal]) from [Sales_Detail] where Product =@pname and Sale_Date Between @FromDate and @ToDate"

                    cmd = New SqlClient.SqlCommand(sqlstr, cn) : Add_date_params(cmd) : cmd.Parameters.AddWithValue("@pname", dr.proname) : cmd.ExecuteNonQuery() : cmd.Dispose()
                Next

                sqlstr = "Select [Product],[Schem],[Qty],[Discount],[GST],[Total] from [Print]"

                ' The grid columns follow this SELECT order: 0 Product, 1 Schem, 2 Qty, 3
                ' Discount, 4 GST, 5 Total. The indexes used below depend on that order.
                adp = New SqlClient.SqlDataAdapter(sqlstr, cn) : DataT.Clear() : adp.Fill(DataT) : DataGridView1.DataSource = DataT.DefaultView
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.LightYellow
                DataGridView1.Columns(2).HeaderText = qformat
                DataGridView1.DefaultCellStyle.Format = numformat
                DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                txtqty.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(2).FormattedValue.ToString <> String.Empty)).Select(Function(row) Convert.ToDouble(row.Cells(2).FormattedValue)).Sum().ToString()
                ' The count of non-empty Schem cells gives the number of products listed.
                txtnopro.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(1).FormattedValue.ToString <> String.Empty)).Select(Function(row) Convert.ToDouble(row.Cells(1).FormattedValue)).Count().ToString()
                txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(5).FormattedValue.ToString <> String.Empty)).Select(Function(row) Convert.ToDouble(row.Cells(5).FormattedValue)).Sum().ToString()

                ' ",##0" adds thousands separators and drops decimals, so 12345.6 shows as 12,346.
                txtqty.Text = Format(Val(txtqty.Text), ",##0")
                txtnopro.Text = Format(Val(txtnopro.Text), ",##0")
                txtamount.Text = Format(Val(txtamount.Text), ",##0")

                Me.Cursor = Me.DefaultCursor
                adp.Dispose() : cn.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            ' The connection is closed even after an error, so the next report starts from a
            ' closed cn.
            condb.cn.Close()
        End Try
    End Sub
    Public Sub Raw_Material_Summary()
        Dim DataT As New DataTable
        Try
            sqlstr = "Delete from [Print]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn) : Connection()
                cmd.ExecuteNonQuery() : cmd.Dispose()
            If DataGridView1.Rows.Count > 0 Then DataGridView1.Columns.Clear()
            Me.Cursor = Cursors.WaitCursor
            ' Distinct applies to the Product and Code pair. A product with two codes gives two
            ' rows, and each receives the same product-wide totals because the insert filters by
            ' Product alone.
            sqlstr = "Select Distinct[Product],[Code] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Category ='Raw-Product'"
                cmd = New SqlClient.SqlCommand(sqlstr, cn) : Add_date_params(cmd) : dr = cmd.ExecuteReader
                srlist.Clear()
                While dr.Read
                    addata = New ssreport
                    addata.billno = dr("Code").ToString
                    addata.proname = dr("Product").ToString
                    srlist.Add(addata)
                End While
                dr.Close() : cmd.Dispose()

                For Each dr As ssreport In srlist
                    ' Code is stored in BCode, and Qty and Total are summed per product name
                    ' within the date range.
                    sqlstr = "Insert into[Print] ([BCode],[Product],[Qty],[Total])" & "Select @bcode,@pname,sum([Qty]),sum([sTotal]) from [Sales_Detail] where Product =@pname and Sale_Date Between @FromDate and @ToDate"

                    cmd = New SqlClient.SqlCommand(sqlstr, cn) : Add_date_params(cmd) : cmd.Parameters.AddWithValue("@bcode", dr.billno) : cmd.Parameters.AddWithValue("@pname", dr.proname) : cmd.ExecuteNonQuery() : cmd.Dispose()
                Next

                sqlstr = "Select [BCode],[Product],[Qty],[Total] from [Print]"

                ' The grid columns here are 0 BCode, 1 Product, 2 Qty, 3 Total.
                adp = New SqlClient.SqlDataAdapter(sqlstr, cn) : DataT.Clear() : adp.Fill(DataT) : DataGridView1.DataSource = DataT.DefaultView
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.LightYellow
                DataGridView1.Columns(2).HeaderText = qformat
                ' The Total column is shown under the heading "Emp/Section".
                DataGridView1.Columns(3).HeaderText = "Emp/Section"
                DataGridView1.DefaultCellStyle.Format = numformat
                DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                txtqty.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(2).FormattedValue.ToString <> String.Empty)).Select(Function(row) Convert.ToDouble(row.Cells(2).FormattedValue)).Sum().ToString()
                ' The count of non-empty Qty cells gives the number of rows listed.
                txtnopro.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(2).FormattedValue.ToString <> String.Empty)).Select(Function(row) Convert.ToDouble(row.Cells(2).FormattedValue)).Count().ToString()
                txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) (row.Cells(3).FormattedValue.ToString <> String.Empty)).Select(Function(row) Convert.ToDouble(row.Cells(3).FormattedValue)).Sum().ToString()

                txtqty.Text = Format(Val(txtqty.Text), ",##0")
                txtnopro.Text = Format(Val(txtnopro.Text), ",##0")
                txtamount.Text = Format(Val(txtamount.Text), ",##0")

                Me.Cursor = Me.DefaultCursor
                adp.Dispose() : cn.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            condb.cn.Close()
        End Try
    End Sub

End Class
