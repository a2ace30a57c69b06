' Loads purchase or stock-return rows from the Product_rec table into DataGridView1 and writes
' totals of the grid into the txtqty, txtnopro, txtcost and txtamount boxes. Purchase_report picks
' one of eight queries from ComboBox1's report name and from whether a supplier (ComboBox2) and a
' product (ComboBox3) are selected. It fills the grid through the form-level adp and cn, styles
' the columns, then totals them itself. Sum_Amount totals whatever the grid currently shows,
' choosing column positions by ComboBox1's text. Both methods total the cells' FormattedValue, so
' the grid must be bound and styled before totals are taken.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Data
Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

#Region "Sum Amount"
    Sub Sum_Amount()
        On Error Resume Next

        ' A Stock Report has a different column layout, so quantity, cost and amount come from
        ' columns 7, 11 and 13 instead of 4, 8 and 10; the product count uses column 1 in both
        ' layouts.
        If ComboBox1.Text = "Stock Report" Then
            txtqty.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(7).FormattedValue.ToString() <> String.Empty).Sum(Function(row) Convert.ToDouble(row.Cells(7).FormattedValue)))
            ' Counts rows whose column 1 shows non-empty text; the Select does not change the
            ' count.
            txtnopro.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(1).FormattedValue.ToString() <> String.Empty).Select(Function(row) Convert.ToString(row.Cells(1).FormattedValue)).Count())
            txtcost.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(11).FormattedValue.ToString() <> String.Empty).Sum(Function(row) Convert.ToDouble(row.Cells(11).FormattedValue)))
            txtamount.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(13).FormattedValue.ToString() <> String.Empty).Sum(Function(row) Convert.ToDouble(row.Cells(13).FormattedValue)))
        Else
            txtqty.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(4).FormattedValue.ToString() <> String.Empty).Sum(Function(row) Convert.ToDouble(row.Cells(4).FormattedValue)))
            txtnopro.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(1).FormattedValue.ToString() <> String.Empty).Select(Function(row) Convert.ToString(row.Cells(1).FormattedValue)).Count())
            txtcost.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(8).FormattedValue.ToString() <> String.Empty).Sum(Function(row) Convert.ToDouble(row.Cells(8).FormattedValue)))
            txtamount.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(10).FormattedValue.ToString() <> String.Empty).Sum(Function(row) Convert.ToDouble(row.Cells(10).FormattedValue)))
        End If

        ' Val turns each total back into a number and "#,0" rounds it to a whole number with
        ' thousands separators, e.g. a sum of 1234.6 becomes 1,235.
        txtqty.Text = Format(Val(txtqty.Text), "#,0")
        txtnopro.Text = Format(Val(txtnopro.Text), "#,0")
        txtcost.Text = Format(Val(txtcost.Text), "#,0")
        txtamount.Text = Format(Val(txtamount.Text), "#,0")

    End Sub
#End Region

#Region "Purchase_report"
    Sub Purchase_report()
        Dim ds As New DataTable
        Try
            If ComboBox1.Text = "Stock Return Report" Then
                ' ComboBox2 filters on Supplier and ComboBox3 on Product, and SelectedIndex -1
                ' means nothing is selected, so the four branches cover every combination of the
                ' two filters; return rows are those with Invoice = 'Return'.
                If ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date] from [Product_rec] where Date Between @date1 and @date2 and Invoice = 'Return'"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date] from [Product_rec] where Date Between @date1 and @date2 and Supplier = @supplier and Invoice = 'Return'"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date] from [Product_rec] where Date Between @date1 and @date2 and Supplier = @supplier and Product = @product and Invoice = 'Return'"
                ElseIf ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date] from [Product_rec] where Date Between @date1 and @date2 and Product = @product and Invoice = 'Return'"
                End If
            ElseIf ComboBox1.Text = "Purchase Report" Then

                If ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex = -1 Then
                    ' Purchase Report mirrors the return queries but keeps only rows whose Invoice
                    ' is not 'Return'.
                    sqlstr = "Select [Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date] from [Product_rec] where Date Between @date1 and @date2 and Invoice <> 'Return'"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date] from [Product_rec] where Date Between @date1 and @date2 and Supplier = @supplier and Invoice <> 'Return'"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date] from [Product_rec] where Date Between @date1 and @date2 and Supplier = @supplier and Product = @product and Invoice <> 'Return'"
                ElseIf ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date] from [Product_rec] where Date Between @date1 and @date2 and Product = @product and Invoice <> 'Return'"
                End If
            End If

            ' All four parameters are added on every call; a query without @supplier or @product
            ' leaves them unused, and the combo texts reach SQL only as parameter values.
            adp = New SqlDataAdapter(sqlstr, cn)
            ' Value.Date drops the time, and BETWEEN includes both end dates.
            adp.SelectCommand.Parameters.AddWithValue("@date1", DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@date2", DateTimePicker2.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@supplier", ComboBox2.Text)
            adp.SelectCommand.Parameters.AddWithValue("@product", ComboBox3.Text)
            ' Connection() runs just before Fill; cn is closed again once the grid is styled.
            Connection()
            adp.Fill(ds)

            ' Columns arrive in SELECT order (0 Invoice, 1 Supplier, 3 Product, 5 Qty, 9 pTotal,
            ' 10 Exp_Date, 11 Date), and the numeric indices below rely on that order.
            DataGridView1.DataSource = ds.DefaultView
            ' This column style takes precedence over the grid-wide numformat set below, so pTotal
            ' shows one decimal and the cost total adds these rounded texts: 12.34 and 7.48
            ' display as 12.3 and 7.5 and total 19.8.
            DataGridView1.Columns(9).DefaultCellStyle.Format = "0.0"
            ' The remaining styling is applied only when the query returned rows.
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.Wheat
                DataGridView1.Columns(5).HeaderText = qformat
                DataGridView1.DefaultCellStyle.Format = numformat
                DataGridView1.Columns("Exp_Date").DefaultCellStyle.Format = "dd MMM yyyy"
                DataGridView1.Columns("Date").DefaultCellStyle.Format = "dd MMM yyyy"
                DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If
            adp.Dispose()
            cn.Close()
            txtqty.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(5).FormattedValue.ToString() <> String.Empty).Sum(Function(row) Convert.ToDouble(row.Cells(5).FormattedValue)))
            ' Counts rows with a non-empty Product cell, not distinct products.
            txtnopro.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(3).FormattedValue.ToString() <> String.Empty).Select(Function(row) Convert.ToString(row.Cells(3).FormattedValue)).Count())
            txtcost.Text = CStr(DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells(9).FormattedValue.ToString() <> String.Empty).Sum(Function(row) Convert.ToDouble(row.Cells(9).FormattedValue)))

            ' ",##0" adds thousands separators and drops decimals, so a cost total of 19.8 is
            ' shown as 20.
            txtqty.Text = Format(Val(txtqty.Text), ",##0")
            txtnopro.Text = Format(Val(txtnopro.Text), ",##0")
            txtcost.Text = Format(Val(txtcost.Text), ",##0")

        Catch ex As Exception
            ' On failure the error text is shown and the connection closed; text boxes not reached
            ' keep their previous values.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
#End Region

End Class
