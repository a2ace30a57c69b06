' Builds a sales-detail report from the Sales_Detail table for a chosen date range, shows it in
' DataGridView1, and fills the summary boxes with totals read back from the grid cells.
' Product_report picks one of several SQL texts based on the user (admin or not), the chkgst box
' together with the Autos flag, and whether a product is chosen in ComboBox3. The column layout of
' that query fixes every index used later for headers and totals. It shares sqlstr, adp and cn
' with the rest of the form. HighlightDup_Cate colours rows of whatever the grid currently holds.
Imports System.Data.SqlClient
Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

#Region "Product_Details"

    ''' <summary>
    ''' The admin queries include pTotal at position 8, so every later column sits one place to the
    ''' right of the non-admin layout: sTotal is 9 against 8, and the margin is 10 against 9. The
    ''' margin is sTotal minus pTotal. When chkgst is checked and Autos is True, sTotal is first
    ''' multiplied by 0.9089 and Raw-Product rows are no longer excluded. With chkgst checked and
    ''' Autos False, the queries match the unchecked ones.
    ''' </summary>
    Sub Product_report()
        Dim dt As New DataTable
        Try
            If uuser = "admin" Then
                If chkgst.CheckState = CheckState.Unchecked Then
                    ' SelectedIndex -1 means nothing is picked in the list, so the product filter
                    ' is left out and every product in the date range is returned.
                    If ComboBox3.SelectedIndex = -1 Then
                        sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Category <> 'Raw-Product'"
                    Else
                        sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Product = @product and Category <> 'Raw-Product'"
                    End If

                Else
                    If Autos = True Then
                        If ComboBox3.SelectedIndex = -1 Then
                            sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]*0.9089-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate"
                        Else
                            sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]*0.9089-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Product = @product"
                        End If
                    Else
                        If ComboBox3.SelectedIndex = -1 Then

                            sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Category <> 'Raw-Product'"
                        Else
                            sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Product = @product and Category <> 'Raw-Product'"
                        End If
                    End If

                End If
            Else
                If chkgst.CheckState = CheckState.Unchecked Then
                    If ComboBox3.SelectedIndex = -1 Then
                        sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Category <> 'Raw-Product'"
                    Else
                        sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Product = @product and Category <> 'Raw-Product'"
                    End If

                Else
                    If Autos = True Then
                        If ComboBox3.SelectedIndex = -1 Then
                            sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]*0.9089-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate"
                        Else
                            sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]*0.9089-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Product = @product"
                        End If
                    Else
                        If ComboBox3.SelectedIndex = -1 Then
                            sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Category <> 'Raw-Product'"
                        Else
                            sqlstr = "Select [B_No],[code],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]-[pTotal],[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @fromdate and @todate and Product = @product and Category <> 'Raw-Product'"
                        End If
                    End If

                End If
            End If


            adp = New SqlDataAdapter(sqlstr, cn)
            ' Both dates are sent as date values without the time part. Between includes
            ' both ends.
            adp.SelectCommand.Parameters.AddWithValue("@fromdate", DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@todate", DateTimePicker2.Value.Date)
            ' @product is added even when the chosen text has no product filter; those queries
            ' simply never refer to it.
            adp.SelectCommand.Parameters.AddWithValue("@product", ComboBox3.Text)
            Connection()
            dt.Clear()
            adp.Fill(dt)
            Me.DataGridView1.DataSource = dt.DefaultView
            ' The margin expression is at index 10 for admin and index 9 for everyone else.
            DataGridView1.Columns(If(uuser = "admin", 10, 9)).HeaderText = "Save"
            ' Column 4 is Qty in both layouts, and its header text comes from qformat.
            DataGridView1.Columns(4).HeaderText = qformat
            ' numformat applies to every cell, and the totals below read FormattedValue, so they
            ' parse the text this format produces rather than the raw numbers.
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns("Sale_Date").DefaultCellStyle.Format = "dd MMM yyyy"
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.Orange
            End If
            adp.Dispose()
            cn.Close()
            txtqty.Text = (From row As DataGridViewRow In Me.DataGridView1.Rows Where row.Cells(4).FormattedValue.ToString() <> String.Empty Select Convert.ToDouble(row.Cells(4).FormattedValue)).Sum.ToString
            ' Counts the rows that have a non-empty code cell; the value selected is never used,
            ' only how many rows pass the filter.
            txtnopro.Text = (From row As DataGridViewRow In Me.DataGridView1.Rows Where row.Cells(1).FormattedValue.ToString() <> String.Empty Select Convert.ToDouble(row.Cells(4).FormattedValue)).Count.ToString
            If uuser = "admin" Then
                ' For admin, column 8 is pTotal and column 9 is sTotal. For everyone else column 8
                ' is already sTotal, so only the amount is totalled.
                txtcost.Text = (From row As DataGridViewRow In Me.DataGridView1.Rows Where row.Cells(8).FormattedValue.ToString() <> String.Empty Select Convert.ToDouble(row.Cells(8).FormattedValue)).Sum.ToString
                txtamount.Text = (From row As DataGridViewRow In Me.DataGridView1.Rows Where row.Cells(9).FormattedValue.ToString() <> String.Empty Select Convert.ToDouble(row.Cells(9).FormattedValue)).Sum.ToString
            Else
                txtamount.Text = (From row As DataGridViewRow In Me.DataGridView1.Rows Where row.Cells(8).FormattedValue.ToString() <> String.Empty Select Convert.ToDouble(row.Cells(8).FormattedValue)).Sum.ToString

            End If
            ' Sum.ToString gives plain digits, which Val reads back before grouping. For example,
            ' a sum of 1234.5 becomes "1234.5", then "1,235" once rounded to a whole number.
            txtqty.Text = Format(Val(txtqty.Text), ",##0")
            txtnopro.Text = Format(Val(txtnopro.Text), ",##0")
            txtcost.Text = Format(Val(txtcost.Text), ",##0")
            txtamount.Text = Format(Val(txtamount.Text), ",##0")

        Catch ex As Exception
            ' On any failure the message is shown and the connection is closed; the grid and boxes
            ' keep whatever was set before the error.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub HighlightDup_Cate()
        ' totalrow is read once, before the loop starts.
        Dim totalrow As Integer = DataGridView1.Rows.Count
        Dim highlight As Long
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' A cell whose Value is Nothing reads as empty text. On any other error execution
            ' goes on to the next statement instead of leaving the loop.
            On Error Resume Next
            ' The cell at position 11 must equal "Refund" exactly, with the same letter case;
            ' matching rows are painted OrangeRed and counted.
            If Convert.ToString(row.Cells(11).Value) = "Refund" Then
                row.DefaultCellStyle.BackColor = Color.OrangeRed
                highlight += 1
            End If
            ' highlight rises only on Refund rows, so it can equal totalrow only once every row
            ' has matched, which first happens on the last row. With five rows that are all
            ' refunds, the loop ends after the fifth row, where it would end anyway.
            If highlight = totalrow Then Exit For
        Next
    End Sub
#End Region

End Class
