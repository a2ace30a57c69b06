' Fills the report grid and its total boxes from SQL Server queries, choosing the query from the
' combo boxes and the date pickers. The form's Load event and Button1 first check the gst_client
' and css flags, and otherwise go to Load_menus, which maps the text in ComboBox1 and ComboBox2 to
' one report method. Each report reuses the shared sqlstr, cmd, dr, adp and cn variables, so each
' reader is closed before the next query runs on cn. Add_date_params gives every dated query its
' range. Most methods here catch exceptions and show no message.
Imports System.Data.SqlClient
Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    Private Sub Add_date_params(command As SqlCommand)
        ' Only the date part is sent, as a date value.
        command.Parameters.AddWithValue("@FromDate", DateTimePicker1.Value.Date)
        command.Parameters.AddWithValue("@ToDate", DateTimePicker2.Value.Date)
    End Sub

    ''' <summary>
    ''' Resets the three combo boxes and refills them for the customer-balance view. One connection
    ''' carries three readers in turn, so each reader must be closed before the next ExecuteReader
    ''' on cn.
    ''' </summary>
    Sub load_css_rpt()
        Try
            ComboBox1.Items.Clear()
            ComboBox2.Items.Clear()
            ComboBox3.Items.Clear()
            ComboBox1.Text = String.Empty
            ComboBox2.Text = String.Empty

            sqlstr = "Select [Business] from [Customer_Data] where Current_Bal >0"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            While dr.Read

                ' Only customers whose Current_Bal is above zero are listed here.
                ComboBox1.Items.Add(dr("Business"))
            End While
            dr.Close()
            cmd.Dispose()


            sqlstr = "Select Distinct(Area) from [Customer_Data]"
            cmd = New SqlCommand(sqlstr, cn)
            dr = cmd.ExecuteReader
            While dr.Read
                ComboBox2.Items.Add(dr("Area"))
            End While
            dr.Close()
            cmd.Dispose()

            sqlstr = "Select Distinct(Sub_Area) from [Customer_Data]"
            cmd = New SqlCommand(sqlstr, cn)
            dr = cmd.ExecuteReader
            ' The Sub_Area values are added to ComboBox2 after the Area values, so a name used for
            ' both an area and a sub-area appears twice.
            lblname.Text = "Area"
            While dr.Read
                ComboBox2.Items.Add(dr("Sub_Area"))
            End While
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes a two-column summary for the date range, one row per figure, and ends with a Net
    ''' Amount row. Each aggregate query has no GROUP BY, so it always returns one row, and the Read
    ''' call needs no check.
    ''' </summary>
    Sub Admin_report()
        Dim dt As New DataTable
        Dim sumstotal As Double = 0.0
        Dim sumpTotal As Double = 0.0
        Dim sumCredit As Double = 0.0
        Try
            DataGridView1.Columns.Clear()
            DataGridView1.Columns.Add(120, "Description")
            DataGridView1.Columns.Add(100, "Amount")
            'sales amount
            sqlstr = "Select IIF(Sum([sTotal]) IS NULL,0,Sum([sTotal])) As SumsTotal,IIF(Sum([Online]) IS Null,0,Sum([Online])) as SumOnline from [Sales_rec] where Sale_Date Between @FromDate and  @ToDate and Payment_Mode <> 'Refund'"
            cmd = New SqlCommand(sqlstr, cn)
            Add_date_params(cmd)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            ' The SQL IIF already turns null sums into 0. The "Total Sale" figure is the sale
            ' total minus its online part, for example 5000 - 1200 = 3800.
            sumstotal = IIf(Not (IsDBNull(dr(0))), dr(0) - dr(1), 0.0)

            cmd.Dispose()
            dr.Close()
            DataGridView1.Rows.Add("Total Sale", sumstotal)
            'total expense
            sqlstr = "Select Sum([Credit]) As SumCredit from [Cash_trans] where Date Between @FromDate and @ToDate and Category <>'Loan'"
            cmd = New SqlCommand(sqlstr, cn)
            Add_date_params(cmd)
            dr = cmd.ExecuteReader
            dr.Read()
            ' SUM gives NULL when no rows fall in the range, and that case becomes 0 here.
            sumCredit = IIf(Not (IsDBNull(dr(0))), dr(0), 0.0)
            cmd.Dispose()
            dr.Close()
            DataGridView1.Rows.Add("Total Expense", sumCredit)
            'supplier payment
            sqlstr = "Select Sum([Debit]) As SumDebit from [Supplier_acc] where Date Between @FromDate and @ToDate"
            cmd = New SqlCommand(sqlstr, cn)
            Add_date_params(cmd)
            dr = cmd.ExecuteReader
            dr.Read()
            Dim sumDebit As Double = IIf(Not (IsDBNull(dr(0))), dr(0), 0.0)
            cmd.Dispose()
            dr.Close()
            DataGridView1.Rows.Add("Supplier Payment", sumDebit)
            'total purchase
            sqlstr = "Select Sum([pTotal]) As SumpTotal from [Product_rec] where Date Between @FromDate and @ToDate"
            cmd = New SqlCommand(sqlstr, cn)
            Add_date_params(cmd)
            dr = cmd.ExecuteReader
            dr.Read()
            sumpTotal = IIf(Not (IsDBNull(dr(0))), dr(0), 0.0)
            cmd.Dispose()
            dr.Close()
            DataGridView1.Rows.Add("Total Purchase", sumpTotal)
            'Commission paid
            sqlstr = "Select Sum([Commission]) As SumCommission from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate"
            cmd = New SqlCommand(sqlstr, cn)
            Add_date_params(cmd)
            dr = cmd.ExecuteReader
            dr.Read()
            Dim sumComm As Double = IIf(Not (IsDBNull(dr(0))), dr(0), 0.0)
            cmd.Dispose()
            dr.Close()
            DataGridView1.Rows.Add("Total Commission", sumComm)
            sqlstr = "Select Sum([pTotal]) As SumpTotal from [Sales_rec] where Sale_Date Between @FromDate and @ToDate"
            cmd = New SqlCommand(sqlstr, cn)
            Add_date_params(cmd)
            dr = cmd.ExecuteReader
            dr.Read()
            Dim sumcost As Double = IIf(Not (IsDBNull(dr(0))), dr(0), 0.0)
            cmd.Dispose()
            dr.Close()
            cn.Close()

            ' Only sales, supplier payments and expenses are used in the net. Purchase and
            ' commission appear as rows but are not subtracted. For example, 3800 - 1000 - 500 =
            ' 2300.
            Dim total As Double = sumstotal - sumDebit - sumCredit
            DataGridView1.Rows.Add("Net Amount", total)

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Lists recipe raw-product sales lines and totals their quantity and cost. A selected
    ''' Description narrows the list to that item. With no selection (index -1), every recipe line
    ''' is shown.
    ''' </summary>
    Sub Raw_material()
        Try
            Dim dt As New DataTable

            If ComboBox3.SelectedIndex = -1 Then
                sqlstr = "Select [Description],[Product],[Category],[Qty],[R_Price],[sTotal],[Sale_Date],[User_Name],[Counter],[Client_Name] from [Sales_Detail] where Batch_No='Recipe' and Category ='Raw-Product'"
            Else
                sqlstr = "Select [Description],[Product],[Category],[Qty],[R_Price],[sTotal],[Sale_Date],[User_Name],[Counter],[Client_Name] from [Sales_Detail] where Batch_No='Recipe' and Description =@Description and Category ='Raw-Product'"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            ' The parameter is added in both branches. Only the second SQL text uses it.
            cmd.Parameters.AddWithValue("@Description", ComboBox3.Text)
            Connection()
            dt.Load(cmd.ExecuteReader)

            DataGridView1.DataSource = dt.DefaultView
            ' These column indexes follow the order of the SELECT list: 3 is Qty, 4 is R_Price, 5
            ' is sTotal, 6 is Sale_Date and 9 is Client_Name. Reordering the SELECT moves these
            ' headers and the totals below.
            DataGridView1.Columns(3).HeaderText = qformat
            DataGridView1.Columns(4).HeaderText = "Cost"
            DataGridView1.Columns(5).HeaderText = "Total Cost"
            DataGridView1.Columns(6).DefaultCellStyle.Format = "dd MMM yyyy"
            DataGridView1.Columns(6).HeaderText = "Order Date"
            DataGridView1.Columns(9).HeaderText = "Section"
            cmd.Dispose()
            cn.Close()
            txtqty.Text = DataGridView1.Rows _
                .Cast(Of Object) _
                .[Select](Function(row) DirectCast(row, DataGridViewRow)) _
                .Where(Function(row) row.Cells(3).FormattedValue.ToString() <> String.Empty) _
                .Select(Function(row) Convert.ToDouble(row.Cells(3).FormattedValue)).Sum().ToString()

            txtcost.Text = DataGridView1.Rows _
                .Cast(Of Object) _
                .[Select](Function(row) DirectCast(row, DataGridViewRow)) _
                .Where(Function(row) row.Cells(5).FormattedValue.ToString() <> String.Empty) _
                .Select(Function(row) Convert.ToDouble(row.Cells(5).FormattedValue)).Sum().ToString()

            ' Each box is rounded to a whole number with thousands separators, for example 1234.6
            ' becomes "1,235".
            txtqty.Text = Format(Val(txtqty.Text), "#,0")
            txtnopro.Text = Format(Val(txtnopro.Text), "#,0")
            txtcost.Text = Format(Val(txtcost.Text), "#,0")
            txtamount.Text = Format(Val(txtamount.Text), "#,0")




        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    Private Sub FrmReports_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both pickers start at today, so the first report covers a single day.
        DateTimePicker1.Value = Today.Date
        DateTimePicker2.Value = Today.Date
        ' ComboBox1 must already hold at least one item, or setting index 0 throws.
        ComboBox1.SelectedIndex = 0


        ' gst_client is checked first and takes priority over css.
        If gst_client = True Then
            ComboBox2.Items.Clear()
            DataGridView1.Columns.Clear()
            ComboBox1.Text = "GST Clients Sales Report"
            lblname.Text = "Category"
            Load_GSTclient()
            Load_Sale_GSTclient()
            ' The loader chosen above must have left at least one grid column. This handler has no
            ' Try, so a missing column raises an error out of Load.
            DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.AliceBlue
        Else
            If css = True Then
                load_css_rpt()
            Else
                Load_daily_Sales()
            End If
            DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.PaleGreen
        End If
    End Sub
    ''' <summary>
    ''' Picks the report from the exact text of ComboBox1, and for sales reports also from
    ''' ComboBox2. Text that matches none of these strings runs nothing.
    ''' </summary>
    Sub Load_menus()
        Try

            If ComboBox1.Text = "Sales Report" Then
                If ComboBox2.Text = "Daily Sales Report" Then
                    Load_daily_Sales()
                ElseIf ComboBox2.Text = "Category Sales Report" Then
                    Category_reports()
                ElseIf ComboBox2.Text = "Product Sales Report" Then
                    Product_report()
                ElseIf ComboBox2.Text = "Salesman Report" Then
                    Salesman_report()
                ElseIf ComboBox2.Text = "Client Sales Report" Then
                    Client_report()
                ElseIf ComboBox2.Text = "Supplier Sales Report" Then
                    Supplier_report()
                ElseIf ComboBox2.Text = "Sales Summary Report" Then
                    ' The summary report starts with ComboBox3 empty and nothing selected.
                    ComboBox3.Items.Clear()
                    ComboBox3.SelectedIndex = -1
                    Sales_summary_report()
                ElseIf ComboBox2.Text = "Running Products" Then
                    Running_pro_report()
                ElseIf ComboBox2.Text = "Salesman Wise Client Report" Then
                    Salesman_client_rpt()
                ElseIf ComboBox2.Text = "Raw-Material" Then
                    Raw_material()
                End If
            ElseIf ComboBox1.Text = "Client Scheme Report" Then
                Client_Sales_schem()
            ElseIf ComboBox1.Text = "Purchase Report" Or ComboBox1.Text = "Stock Return Report" Then
                Purchase_report()
            ElseIf ComboBox1.Text = "Stock Report" Or ComboBox1.Text = "Damage Report" Or ComboBox1.Text = "Expiry Report" Then
                Stock_report()
            ElseIf ComboBox1.Text = "Log Book Report" Then
                Log_rpt()
            ElseIf ComboBox1.Text = "Active/Dormant Clients" Then
                Client_act_silent_repot()
            ElseIf ComboBox1.Text = "Salesman Summary Report" Then
                Salesman_summary_report()
            ElseIf ComboBox1.Text = "Raw-Material Summary" Then
                Raw_Material_Summary()
            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Lists cash-transaction expenses for the range, filtered by category (ComboBox2) and counter
    ''' (ComboBox3), and totals the Credit column.
    ''' </summary>
    Sub Log_rpt()
        Dim dt As New DataTable
        Try
            If DataGridView1.Rows.Count > 1 Then
                DataGridView1.Columns.Clear()
            End If

            ' The first test compares text and the others compare index. If nothing is selected in
            ' either box and neither reads "All", the else branch filters on both typed texts.
            If ComboBox2.Text = "All" And ComboBox3.Text = "All" Then
                sqlstr = "Select [Category],[Description],[Credit],[Remarks],[Date],[Counter],[Name] from [Cash_Trans] where Date Between @FromDate and @ToDate Order by Date"
            ElseIf ComboBox2.SelectedIndex > 0 And ComboBox3.SelectedIndex = 0 Then
                sqlstr = "Select [Category],[Description],[Credit],[Remarks],[Date],[Counter],[Name] from [Cash_Trans] where Date Between @FromDate and @ToDate and Category =@Category Order by Counter"
            ElseIf ComboBox3.SelectedIndex > 0 And ComboBox2.SelectedIndex = 0 Then
                ' Counter is dropped from the columns when it is the filter.
                sqlstr = "Select [Category],[Description],[Credit],[Remarks],[Date],[Name] from [Cash_Trans] where Date Between @FromDate and @ToDate and Counter =@Counter Order by Date"
            Else
                sqlstr = "Select [Category],[Description],[Credit],[Remarks],[Date],[Name] from [Cash_Trans] where Date Between @FromDate and @ToDate and Category =@Category and Counter =@Counter"

            End If


            adp = New SqlDataAdapter(sqlstr, cn)
            Add_date_params(adp.SelectCommand)
            ' Both parameters are always added, so whichever SQL text was chosen finds the names
            ' it uses.
            adp.SelectCommand.Parameters.AddWithValue("@Category", ComboBox2.Text)
            adp.SelectCommand.Parameters.AddWithValue("@Counter", ComboBox3.Text)
            Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            ' Date and Credit are looked up by name because the counter-filtered queries drop the
            ' Counter column, which shifts the positions.
            DataGridView1.Columns("Date").DefaultCellStyle.Format = "dd MMM yyyy"
            adp.Dispose()
            cn.Close()

            txtamount.Text = DataGridView1.Rows _
                .Cast(Of Object) _
                .[Select](Function(row) DirectCast(row, DataGridViewRow)) _
            .Where(Function(row) row.Cells("Credit").FormattedValue.ToString() <> String.Empty) _
            .Select(Function(row) Convert.ToDouble(row.Cells("Credit").FormattedValue)).Sum().ToString()

            ' ",##0" gives a whole number with thousands separators, the same as "#,0".
            txtamount.Text = Format(Val(txtamount.Text), ",##0")
            lblamount.Text = "Total Amount of Expenses"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists customers billed in the date range and totals their current balances in txtamount.
    ''' </summary>
    Sub Css_rpt_preview()
        Dim dt As New DataTable
        Try

            sqlstr = "Select [Business],[Client],[Sub_Area],[Area],[Contact],[Current_Bal],[Bill_Date] from [Customer_Data] where Bill_Date Between @FromDate and @ToDate"
            adp = New SqlDataAdapter(sqlstr, cn)
            Add_date_params(adp.SelectCommand)
            Connection()
            adp.Fill(dt)
            ' The daily report's unbound columns go first, or Current_Bal is not cell 5.
            DataGridView1.Columns.Clear()
            DataGridView1.DataSource = dt.DefaultView
            adp.Dispose()
            cn.Close()

            ' Cell 5 is Current_Bal, the sixth field in the SELECT list.
            txtamount.Text = DataGridView1.Rows _
                .Cast(Of Object) _
                .[Select](Function(row) DirectCast(row, DataGridViewRow)) _
            .Where(Function(row) row.Cells(5).FormattedValue.ToString() <> String.Empty) _
            .Select(Function(row) Convert.ToDouble(row.Cells(5).FormattedValue)).Sum().ToString()

            txtamount.Text = Format(Val(txtamount.Text), ",##0")
            lblamount.Text = "Total Amount of Credit"


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Re-runs the report the form was opened for. gst_client is checked first, then css, then the
    ''' combo-box menu.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If gst_client Then
                Load_Sale_GSTclient()
            ElseIf css = True Then
                Css_rpt_preview()
            Else
                Load_menus()
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
