' Builds two sales reports into DataGridView1 from the Sales_Detail table, both filtered by a date
' range whose @FromDate and @ToDate placeholders are filled by Add_date_params. The salesman
' summary first empties the Print table, then reads the distinct products the salesman sold. It
' inserts one aggregated Print row per product and shows Print in the grid. The supplier report
' reads detail rows straight into the grid, then totals grid columns into text boxes. Admin users
' get an extra purchase-total column, which shifts the later column indexes.
Imports System.Data.SqlClient

Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    Public Sub Salesman_summary_report()
        Dim dt As New DataTable
        Try
            ' Both the SQL filter and each Print row depend on the salesman name, so nothing runs
            ' without one.
            If ComboBox2.Text = "" Then MsgBox("Please Select Salesman ", MsgBoxStyle.Exclamation) : Exit Sub
            ' Print is emptied in full so the grid shows only the rows inserted by this run.
            sqlstr = "Delete  from [Print]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            If DataGridView1.Rows.Count > 0 Then DataGridView1.Columns.Clear()
            Cursor = Cursors.WaitCursor
            ' The ElseIf covers every index that is not -1, so one of the two queries is always
            ' chosen; a category filter applies only when ComboBox3 has a selection.
            If ComboBox3.SelectedIndex = -1 Then
                sqlstr = "Select Distinct [Product] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Salesman =@Salesman"
            ElseIf ComboBox3.SelectedIndex > -1 Then
                sqlstr = "Select Distinct [Product] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Salesman =@Salesman and Category =@Category"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            Add_date_params(cmd)
            cmd.Parameters.AddWithValue("@Salesman", ComboBox2.Text)
            If ComboBox3.SelectedIndex > -1 Then cmd.Parameters.AddWithValue("@Category", ComboBox3.Text)
            ' The reader must be closed, as it is below, before the insert loop runs further
            ' commands on the same connection.
            dr = cmd.ExecuteReader
            srlist.Clear()
            While dr.Read
                addata = New ssreport
                addata.proname = dr("Product").ToString

                srlist.Add(addata)
            End While
            cmd.Dispose()
            dr.Close()
            ' Runs one INSERT…SELECT per distinct product, so Print gets exactly one summary row
            ' per product.
            For Each item In srlist
                If chkgst.CheckState = CheckState.Checked Then
                    ' With GST checked, the margin put into Paid scales the sales total before
                    ' subtracting purchases: sTotal 1000 and pTotal 700 give 1000*0.9089-700 =
                    ' 208.9. Without GST the result is 1000-700 = 300.
                    sqlstr = "Insert into[Print] ([Product],[Schem],[Qty],[Discount],[GST],[Total],[Paid],[C_Bal],[Counter])" &
                        "Select @Product,sum([Schem]) As SumSchem,sum([Qty]),sum([Discount]) As SumDiscount,sum([GST]),sum([sTotal]) As SumsTotal,Sum([sTotal])*0.9089-Sum([pTotal]),Sum([Commission]) As SumCommission,@Counter from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Salesman =@Salesman and Product =@Product"

                Else
                    sqlstr = "Insert into[Print] ([Product],[Schem],[Qty],[Discount],[GST],[Total],[Paid],[C_Bal],[Counter])" &
                       "Select @Product,sum([Schem]) As SumSchem,sum([Qty]),sum([Discount]) As SumDiscount,sum([GST]),sum([sTotal]) As SumsTotal,Sum([sTotal])-Sum([pTotal]),Sum([Commission]) As SumCommission,@Counter from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Salesman =@Salesman and Product =@Product"

                End If
                cmd = New SqlCommand(sqlstr, cn)
                Add_date_params(cmd)
                cmd.Parameters.AddWithValue("@Product", item.proname)
                cmd.Parameters.AddWithValue("@Counter", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@Salesman", ComboBox2.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            ' The column order here fixes the grid indexes used below: Paid is index 6 and C_Bal
            ' is index 7.
            sqlstr = "Select [Product],[Schem],[Qty],[Discount],[GST],[Total],[Paid],[C_Bal] from [Print]"
            adp = New SqlDataAdapter(sqlstr, cn)
            dt.Clear()
            adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView

            DataGridView1.DefaultCellStyle.Format = "0.0"
            ' Columns are restyled only when rows exist; index 6 holds the margin and index 7 the
            ' commission sum, hence their headers.
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.LightYellow
                DataGridView1.Columns(2).HeaderText = qformat
                DataGridView1.DefaultCellStyle.Format = numformat
                DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(6).HeaderText = "Save"
                DataGridView1.Columns(7).HeaderText = "Commission"
            End If
            Cursor = Cursors.Default
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Public Sub Supplier_report()
        Dim dt As New DataTable
        Try

            ' Admin queries include pTotal at index 8, so sTotal sits at 9 and Sale_Date at 10.
            ' For other users each of these is one index lower.
            If uuser = "admin" Then
                If ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [Supplier],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[Sale_Date],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate"
                Else
                    sqlstr = "Select [Supplier],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[Sale_Date],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Supplier =@Supplier"
                End If
            Else
                If ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [Supplier],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[Sale_Date],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate"
                Else
                    sqlstr = "Select [Supplier],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[Sale_Date],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Supplier =@Supplier"
                End If
            End If


            adp = New SqlDataAdapter(sqlstr, cn)
            Add_date_params(adp.SelectCommand)
            ' The parameter is added only when a supplier is selected, matching the queries that
            ' reference @Supplier.
            If ComboBox3.SelectedIndex <> -1 Then adp.SelectCommand.Parameters.AddWithValue("@Supplier", ComboBox3.Text)
            Connection()
            dt.Clear()
            adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            ' Qty is at index 4 in both column layouts, so this header works for either user.
            DataGridView1.Columns(4).HeaderText = qformat
            DataGridView1.DefaultCellStyle.Format = numformat
            If uuser = "admin" Then
                DataGridView1.Columns(10).DefaultCellStyle.Format = "dd/MMM/yyyy"
            Else
                DataGridView1.Columns(9).DefaultCellStyle.Format = "dd/MMM/yyyy"
            End If
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.MintCream
                DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If
            adp.Dispose()
            cn.Close()
            txtqty.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(4).FormattedValue.ToString() <> String.Empty).Select(Function(row) Convert.ToDouble(row.Cells(4).FormattedValue)).Sum().ToString()
            ' Counts the rows whose B_No cell (index 1) is not empty.
            txtnopro.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(1).FormattedValue.ToString() <> String.Empty).Select(Function(row) Convert.ToString(row.Cells(4).FormattedValue)).Count().ToString()
            If uuser = "admin" Then
                ' For admin, cost comes from pTotal at index 8 and amount from sTotal at index 9.
                txtcost.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(8).FormattedValue.ToString() <> String.Empty).Select(Function(row) Convert.ToDouble(row.Cells(8).FormattedValue)).Sum().ToString()
                txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(9).FormattedValue.ToString() <> String.Empty).Select(Function(row) Convert.ToDouble(row.Cells(9).FormattedValue)).Sum().ToString()
            Else
                ' For other users sTotal is at index 8.
                txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(8).FormattedValue.ToString() <> String.Empty).Select(Function(row) Convert.ToDouble(row.Cells(8).FormattedValue)).Sum().ToString()
            End If
            ' Val parses the plain sum back into a number, and ",##0" adds thousands separators
            ' and rounds to a whole number, so 12345.6 becomes "12,346".
            txtqty.Text = Format(Val(txtqty.Text), ",##0")
            txtnopro.Text = Format(Val(txtnopro.Text), ",##0")
            txtcost.Text = Format(Val(txtcost.Text), ",##0")
            txtamount.Text = Format(Val(txtamount.Text), ",##0")
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
