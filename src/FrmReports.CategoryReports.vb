Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports Microsoft.Reporting.WinForms
Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form


#Region "CATEGORY REPORT"

    ''' <summary>
    ''' Builds one of twelve queries from three switches: admin or not, chkgst, and Autos, each with
    ''' or without a category filter. Admin queries return pTotal as column 8 and sTotal as column
    ''' 9. The others leave pTotal out, so sTotal becomes column 8 and the computed column becomes
    ''' column 9.
    ''' </summary>
    Sub Category_reports()
        Dim GST1 As Double = "1.036"
        Dim dt As New DataTable
        Try
            ' Columns are cleared so the grid regenerates them from the new query, because admin
            ' and non-admin results differ in column count (15 against 14).
            DataGridView1.Columns.Clear()
            ' The wait cursor is restored on both the success path and in the Catch.
            Me.Cursor = Cursors.WaitCursor
            ' The role test is an exact match with "admin", and the tests used for the "Save"
            ' header and the totals below must agree with it.
            If uuser = "admin" Then
                ' Unchecked, the computed column is sTotal minus pTotal. Checked, sTotal is scaled
                ' first: with Autos, 1000 * .9089 = 908.9, otherwise 1235 / 1.235 = 1000, and
                ' pTotal is then subtracted.
                If chkgst.CheckState = CheckState.Unchecked Then
                    ' SelectedIndex -1 means no category was picked from the list; a category
                    ' typed but not picked is also -1, so the query runs unfiltered.
                    If ComboBox3.SelectedIndex = -1 Then
                        sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],([sTotal])-([pTotal]),[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                      " where Sale_Date Between @d1 and @d2"
                    Else
                        sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],([sTotal])-([pTotal]),[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                     " where Sale_Date Between @d1 and @d2" &
                     " and Category =@cat"
                    End If

                Else

                    If Autos = True Then
                        If ComboBox3.SelectedIndex = -1 Then
                            sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]*.9089-[pTotal],[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                      " where Sale_Date Between @d1 and @d2"
                        Else
                            sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]*.9089-[pTotal],[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                     " where Sale_Date Between @d1 and @d2" &
                     " and Category =@cat"
                        End If
                    Else
                        If ComboBox3.SelectedIndex = -1 Then
                            sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]/1.235-[pTotal],[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                      " where Sale_Date Between @d1 and @d2"
                        Else
                            sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],[sTotal]/1.235-[pTotal],[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                     " where Sale_Date Between @d1 and @d2" &
                     " and Category =@cat"
                        End If
                    End If

                End If

            Else
                If chkgst.CheckState = CheckState.Unchecked Then
                    If ComboBox3.SelectedIndex = -1 Then
                        sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[sTotal],([sTotal])-([pTotal]),[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                      " where Sale_Date Between @d1 and @d2"
                    Else
                        sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[sTotal],([sTotal])-([pTotal]),[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                     " where Sale_Date Between @d1 and @d2" &
                     " and Category =@cat"
                    End If

                Else

                    If Autos = True Then
                        If ComboBox3.SelectedIndex = -1 Then
                            sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]*.9089-[pTotal],[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                      " where Sale_Date Between @d1 and @d2"
                        Else
                            sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]*.9089-[pTotal],[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                     " where Sale_Date Between @d1 and @d2" &
                     " and Category =@cat"
                        End If
                    Else
                        If ComboBox3.SelectedIndex = -1 Then
                            sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]/1.235-[pTotal],[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                      " where Sale_Date Between @d1 and @d2"
                        Else
                            sqlstr = "Select [Category],[B_No],[code],[Product],[Qty],[Discount],[R_Price],[GST],[sTotal],[sTotal]/1.235-[pTotal],[Sale_Date],[Client_Name],[Ac_Status],[Counter] from [Sales_Detail]" &
                     " where Sale_Date Between @d1 and @d2" &
                     " and Category =@cat"
                        End If
                    End If


                End If
            End If
            ' Only sqlstr differs between the twelve branches; the parameters and grid setup below
            ' are shared by all of them.
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.Add("@d1", System.Data.SqlDbType.DateTime2).Value = DateTimePicker1.Value.Date
            ' The end bound is the last tick of the chosen end day, so a 5th–7th range runs from
            ' the 5th at 00:00 to the 7th at 23:59:59.9999999 and includes sales timed on the last
            ' day. DateTime2 keeps that precision, whereas SQL datetime would round it up to the
            ' next midnight.
            adp.SelectCommand.Parameters.Add("@d2", System.Data.SqlDbType.DateTime2).Value = DateTimePicker2.Value.Date.AddDays(1).AddTicks(-1)
            ' @cat is added on every path, so the queries without a category filter simply leave
            ' it unreferenced.
            adp.SelectCommand.Parameters.AddWithValue("@cat", ComboBox3.Text)

            dt.Clear()
            adp.Fill(dt)
            ' Binding to the view regenerates the grid's columns from the query's columns after
            ' the Clear above.
            DataGridView1.DataSource = dt.DefaultView
            adp.Dispose()
            DataGridView1.Columns(0).HeaderText = "Category"

            ' Column 4 is Qty in both layouts, so its header can be set by position; Sale_Date is
            ' looked up by name, which works whatever its position.
            DataGridView1.Columns(4).HeaderText = qformat
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns("Sale_Date").DefaultCellStyle.Format = "dd MMM yyyy"

            ' The computed column is column 10 for admin and column 9 for everyone else.
            DataGridView1.Columns(If(uuser = "admin", 10, 9)).HeaderText = "Save"

            HighlightDup_Cate()
            DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.PaleTurquoise

            ' Fill opens and closes cn itself when it is closed, so this Close matters only if cn
            ' was already open.
            cn.Close()

            Me.Cursor = Cursors.Default
            ' Sums the displayed text of column 4 (as formatted by numformat), skipping cells
            ' whose text is empty, such as null quantities.
            txtqty.Text = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(row) row.Cells(4).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(4).FormattedValue)).Sum().ToString()
            ' This counts rows that have a quantity, not distinct products.
            txtnopro.Text = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(row) row.Cells(4).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(4).FormattedValue)).Count().ToString()
            ' For admin, column 8 is pTotal (cost) and column 9 is sTotal. For other users, column
            ' 8 is sTotal and txtcost is not recalculated.
            If uuser = "admin" Then
                txtcost.Text = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(row) row.Cells(8).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(8).FormattedValue)).Sum().ToString()
                txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(row) row.Cells(9).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(9).FormattedValue)).Sum().ToString()
            Else
                txtamount.Text = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(row) row.Cells(8).FormattedValue.ToString() <> String.Empty).[Select](Function(row) Convert.ToDouble(row.Cells(8).FormattedValue)).Sum().ToString()
            End If
            ' Rounds to a whole number with thousands separators, so 12345.6 is shown as "12,346".
            txtqty.Text = Format(Val(txtqty.Text), "#,0")
            txtnopro.Text = Format(Val(txtnopro.Text), "#,0")
            txtcost.Text = Format(Val(txtcost.Text), "#,0")
            txtamount.Text = Format(Val(txtamount.Text), "#,0")
        Catch ex As Exception
            ' Clearing the four totals leaves no figures from a previous run beside a failed
            ' report.
            Me.Cursor = Cursors.Default
            txtqty.Clear()
            txtnopro.Clear()
            txtcost.Clear()
            txtamount.Clear()
            MessageBox.Show(ex.Message)
            cn.Close()
        End Try


    End Sub
#End Region

End Class
