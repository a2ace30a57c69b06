' Shows one of three product reports (stock, damage or expiry) in a grid, filtered by the supplier
' and category combo boxes. Stock_report chooses a SQL string from the report type in ComboBox1
' and the two filter selections, and fills a fresh DataTable through the shared sqlstr, adp and
' cn. It then binds the table to DataGridView1, relabels the computed columns by position, closes
' the connection and calls Sum_Amount. The form also clears gst_client when it closes and closes
' itself when Escape is pressed.
Imports System.Net.Mail
Imports MessagingToolkit.Barcode
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    Private Sub FrmReports_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        gst_client = Nothing
    End Sub
    ''' <summary>
    ''' Handles Me.KeyDown, so it only sees keys the form receives; without KeyPreview, keys go to
    ''' the focused control instead.
    ''' </summary>
    Private Sub keyhandler(ByVal sender As System.Object, _
            ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Runs the query for the selected report and rebuilds the grid. The column positions in each
    ''' SELECT must match the indexes used for the headers below, or the labels land on the wrong
    ''' columns.
    ''' </summary>
    Sub Stock_report()
        Dim dt As New DataTable
        Try
            If ComboBox1.Text = "Stock Report" Then
                ' SelectedIndex -1 means nothing is picked, and the four branches cover each
                ' pairing of supplier and category. If ComboBox1.Text matches none of the three
                ' report names, sqlstr keeps whatever it held before.
                If ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex = -1 Then
                    ' The computed columns are index 6, Total_Qty minus Qty (for example 50 - 20 =
                    ' 30), index 11, Qty times S_Price, and index 13, Qty times R_Price. Exp_Date
                    ' sits at index 15.
                    sqlstr = "Select [BCode],[Product],[Category],[Schem],[Old_Qty],[New_Qty],[Total_Qty]-[Qty],[Qty],[Discount],[Sale_GST],[S_Price],[Qty] * [S_Price],[R_Price],[Qty] * [R_Price],[Supplier],[Exp_Date] from [Product] Order by Category"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex = -1 Then
                    ' Doubling each single quote keeps a supplier name that contains an apostrophe
                    ' inside the SQL literal.
                    sqlstr = "Select [BCode],[Product],[Category],[Schem],[Old_Qty],[New_Qty],[Total_Qty]-[Qty],[Qty],[Discount],[Sale_GST],[S_Price],[Qty] * [S_Price],[R_Price],[Qty] * [R_Price],[Supplier],[Exp_Date] from [Product] where Supplier ='" & ComboBox2.Text.Replace("'", "''") & "' Order by Supplier"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [BCode],[Product],[Category],[Schem],[Old_Qty],[New_Qty],[Total_Qty]-[Qty],[Qty],[Discount],[Sale_GST],[S_Price],[Qty] * [S_Price],[R_Price],[Qty] * [R_Price],[Supplier],[Exp_Date] from [Product] where Supplier ='" & ComboBox2.Text.Replace("'", "''") & "' and Category ='" & ComboBox3.Text.Replace("'", "''") & "' Order by Product"
                ElseIf ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [BCode],[Product],[Category],[Schem],[Old_Qty],[New_Qty],[Total_Qty]-[Qty],[Qty],[Discount],[Sale_GST],[S_Price],[Qty] * [S_Price],[R_Price],[Qty] * [R_Price],[Supplier],[Exp_Date] from [Product] where Category ='" & ComboBox3.Text.Replace("'", "''") & "' Order by Product"
                End If
            ElseIf ComboBox1.Text = "Damage Report" Then
                If ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex = -1 Then
                    ' Discount*0 gives a zero column at index 5, so the damage layout has 13
                    ' columns. Qty4 is at index 4, Qty4*S_Price at 8, Qty4*R_Price at 10 and Date
                    ' at 12. Only rows with Qty4 above zero are returned.
                    sqlstr = "Select [BCode],[Product],[Description],[Category],[Qty4],[Discount]*0,[Sale_GST],[S_Price],[Qty4] * [S_Price],[R_Price],[Qty4] * [R_Price],[Supplier],[Date] from [Product] where Qty4 >0 Order by Category"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [BCode],[Product],[Description],[Category],[Qty4],[Discount]*0,[Sale_GST],[S_Price],[Qty4] * [S_Price],[R_Price],[Qty4] * [R_Price],[Supplier],[Date] from [Product] where Supplier ='" & ComboBox2.Text.Replace("'", "''") & "' and Qty4 >0 Order by Supplier"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [BCode],[Product],[Description],[Category],[Qty4],[Discount]*0,[Sale_GST],[S_Price],[Qty4] * [S_Price],[R_Price],[Qty4] * [R_Price],[Supplier],[Date] from [Product] where Supplier ='" & ComboBox2.Text.Replace("'", "''") & "' and Category ='" & ComboBox3.Text.Replace("'", "''") & "' and Qty4 >0 Order by Product"
                ElseIf ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [BCode],[Product],[Description],[Category],[Qty4],[Discount]*0,[Sale_GST],[S_Price],[Qty4] * [S_Price],[R_Price],[Qty4] * [R_Price],[Supplier],[Date] from [Product] where Category ='" & ComboBox3.Text.Replace("'", "''") & "' and Qty4 >0 Order by Product"
                End If
            ElseIf ComboBox1.Text = "Expiry Report" Then
                If ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex = -1 Then
                    ' Uses the same 13-column layout as the damage report, with Qty5 in place of
                    ' Qty4, and keeps only rows whose Qty5 is above zero.
                    sqlstr = "Select [BCode],[Product],[Description],[Category],[Qty5],[Discount]*0,[Sale_GST],[S_Price],[Qty5] * [S_Price],[R_Price],[Qty5] * [R_Price],[Supplier],[Date] from [Product] where Qty5 >0 Order by Category"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [BCode],[Product],[Description],[Category],[Qty5],[Discount]*0,[Sale_GST],[S_Price],[Qty5] * [S_Price],[R_Price],[Qty5] * [R_Price],[Supplier],[Date] from [Product] where Supplier ='" & ComboBox2.Text.Replace("'", "''") & "' and Qty5 >0 Order by Supplier"
                ElseIf ComboBox2.SelectedIndex > -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [BCode],[Product],[Description],[Category],[Qty5],[Discount]*0,[Sale_GST],[S_Price],[Qty5] * [S_Price],[R_Price],[Qty5] * [R_Price],[Supplier],[Date] from [Product] where Supplier ='" & ComboBox2.Text.Replace("'", "''") & "' and Category ='" & ComboBox3.Text.Replace("'", "''") & "' and Qty5 >0 Order by Product"
                ElseIf ComboBox2.SelectedIndex = -1 And ComboBox3.SelectedIndex > -1 Then
                    sqlstr = "Select [BCode],[Product],[Description],[Category],[Qty5],[Discount]*0,[Sale_GST],[S_Price],[Qty5] * [S_Price],[R_Price],[Qty5] * [R_Price],[Supplier],[Date] from [Product] where Category ='" & ComboBox3.Text.Replace("'", "''") & "' and Qty5 >0 Order by Product"
                End If
            End If
            ' The adapter takes the shared connection object. Fill opens that connection if it is
            ' closed and closes it again afterwards.
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            Call Connection()
            dt.Clear()
            adp.Fill(dt)
            ' Binding the DefaultView of a new table each time replaces the previous report rather
            ' than adding to it.
            DataGridView1.DataSource = dt.DefaultView
            ' Headers and formats are set only when rows came back. An empty result keeps the raw
            ' column names, including unnamed expression columns.
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.Honeydew
                DataGridView1.Columns(1).FillWeight = 120
                ' numformat applies to every cell first; the date column then overrides it with
                ' its own day-month-year format.
                DataGridView1.DefaultCellStyle.Format = numformat
                If ComboBox1.Text = "Stock Report" Then
                    ' Indexes 4 to 7 are Old_Qty, New_Qty, the sold quantity Total_Qty-Qty and
                    ' Qty.
                    DataGridView1.Columns(4).HeaderText = "Open Stock"
                    DataGridView1.Columns(5).HeaderText = "New Stock"
                    DataGridView1.Columns(6).HeaderText = "Sale Stock"
                    DataGridView1.Columns(7).HeaderText = "Bal Stock"
                    DataGridView1.Columns(8).HeaderText = "Disc%"
                    DataGridView1.Columns(11).HeaderText = "TCA"
                    DataGridView1.Columns(13).HeaderText = "TSA"
                    DataGridView1.Columns(15).DefaultCellStyle.Format = "dd MMM yyyy"
                ElseIf ComboBox1.Text = "Damage Report" Then
                    DataGridView1.Columns(4).HeaderText = qformat
                    DataGridView1.Columns(4).HeaderText = "Damage"
                    ' Index 5 is the zero placeholder column, so its header is just a dash.
                    DataGridView1.Columns(5).HeaderText = "-"
                    DataGridView1.Columns(8).HeaderText = "TCA"
                    DataGridView1.Columns(10).HeaderText = "TSA"
                    DataGridView1.Columns(12).DefaultCellStyle.Format = "dd MMM yyyy"
                ElseIf ComboBox1.Text = "Expiry Report" Then
                    DataGridView1.Columns(4).HeaderText = qformat
                    DataGridView1.Columns(4).HeaderText = "Expiry"
                    DataGridView1.Columns(5).HeaderText = "-"
                    DataGridView1.Columns(8).HeaderText = "TCA"
                    DataGridView1.Columns(10).HeaderText = "TSA"
                    DataGridView1.Columns(12).DefaultCellStyle.Format = "dd MMM yyyy"
                End If
            End If
            ' Sum_Amount runs only after the grid holds the new rows; the Catch path skips it.
            adp.Dispose()
            cn.Close()
            Call Sum_Amount()
        Catch ex As Exception
            ' On any failure, including a SQL error, the message is shown and the connection is
            ' closed, while the grid keeps its last binding.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            cn.Close()
        End Try
    End Sub
End Class
