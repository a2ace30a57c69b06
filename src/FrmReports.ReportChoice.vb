' Lets the user pick a report in three cascading combo boxes and opens the matching preview.
' ComboBox1's change handler fills ComboBox2 and ComboBox3 from fixed lists or lookup queries.
' ComboBox2's change handler resets DataGridView1 and refills ComboBox3. Button2 reads all three
' boxes and the two date pickers, sets flags on FrmReport_Preview or calls
' FrmClient_Supplier_Print, and shows the chosen form. Every query shares the form-level sqlstr,
' cmd, dr and adp and the connection cn, calls Connection() before executing, and closes cn when
' it finishes or when an exception is caught.
Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Branches on ComboBox1 first, and only the later tests look at ComboBox2, so the first
    ''' matching branch wins. Each flag is set before Show is called. Where a flag is cleared right
    ''' after Show, it is false again before the next click runs.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' "Running Products" opens nothing; the click returns before any ComboBox1 test, even
        ' under "Sales Report".
        If ComboBox2.Text = "Running Products" Then
            Exit Sub
        End If
        If ComboBox1.Text = "GST Clients Sales Report" Then
            FrmReport_Preview.anual_gst = True
            FrmReport_Preview.Show()
        ElseIf ComboBox1.Text = "Sales Report" And ComboBox2.Text = "Category Sales Report" Then
            FrmReport_Preview.cate_rpt = True
            FrmReport_Preview.Show()
        ElseIf ComboBox1.Text = "Log Book Report" Then
            ' DateTimePicker.Value carries the time of day, so the two values are equal only if
            ' date and time match. A single day with category "All" sets daily_log alone. Any
            ' other category, or a date range, also sets dlog_all.
            If ComboBox2.Text = "All" And DateTimePicker1.Value = DateTimePicker2.Value Then
                FrmReport_Preview.daily_log = True
                FrmReport_Preview.Show()
                FrmReport_Preview.daily_log = False
            Else
                FrmReport_Preview.dlog_all = True
                FrmReport_Preview.daily_log = True
                FrmReport_Preview.Show()
                FrmReport_Preview.daily_log = False
                FrmReport_Preview.dlog_all = False
            End If

        ElseIf ComboBox1.Text = "Stock Report" Or ComboBox1.Text = "Damage Report" Or ComboBox1.Text = "Expiry Report" Then
            FrmReport_Preview.stock_rpt = True
            FrmReport_Preview.Show()
            FrmReport_Preview.stock_rpt = False
        ElseIf ComboBox1.Text = "Client Scheme Report" Then
            FrmReport_Preview.shm_rpt = True
            FrmReport_Preview.Show()
            FrmReport_Preview.shm_rpt = False
        ElseIf ComboBox1.Text = "Active/Dormant Clients" Then
            ' The report is built by this call before its form is shown.
            FrmClient_Supplier_Print.Slient_active_client_rpt()
            FrmClient_Supplier_Print.Show()
        ElseIf ComboBox2.Text = "Salesman Wise Client Report" Then
            FrmClient_Supplier_Print.Salesman_wise_client_rpt(cyes, ComboBox3.Text)
        Else
            ' Sales_rpt is not a member of FrmReport_Preview. It is set for every remaining
            ' combination, for example "Sales Report" with "Daily Sales Report".
            Sales_rpt = True
            FrmReport_Preview.Show()
        End If
    End Sub
    ''' <summary>
    ''' Each branch first clears DataGridView1's columns and rows. Most branches then load one
    ''' lookup column from the database into ComboBox3 and relabel lblname. The list is cleared and
    ''' refilled only when the query returns rows. With no rows, ComboBox3 keeps the previous
    ''' report's items.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            ' Daily sales takes no third filter, so ComboBox3 is emptied. The grid gets ten
            ' unbound columns.
            If ComboBox2.Text = "Daily Sales Report" Then
                ComboBox3.Items.Clear()
                ComboBox3.SelectedIndex = -1
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                ' Detaches any table bound earlier, such as the one Load_Sale_GSTclient binds,
                ' before columns are added by hand.
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
                DataGridView1.RefreshEdit()
                ' The integer goes to the column-name parameter as a string, so the columns are
                ' named "0" to "9" with the given header texts.
                DataGridView1.Columns.Add(0, "Description")
                DataGridView1.Columns.Add(1, "Status")
                DataGridView1.Columns.Add(2, "Discount")
                DataGridView1.Columns.Add(3, "GST")
                DataGridView1.Columns.Add(4, "Total Cost")
                DataGridView1.Columns.Add(5, "Total Sale")
                DataGridView1.Columns.Add(6, "Date")
                DataGridView1.Columns.Add(7, "Client Name")
                DataGridView1.Columns.Add(8, "Commission")
                DataGridView1.Columns.Add(9, "PC")
                DataGridView1.Columns.Item(0).DefaultCellStyle.BackColor = Color.PaleGreen
            ElseIf ComboBox2.Text = "Category Sales Report" Or ComboBox2.Text = "Running Products" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
                sqlstr = "Select [Category] from [Product_Cate]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ' The selection is dropped before the items are replaced, so no stale index
                    ' points past the new list.
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Category"))
                    End While
                End If
                cmd.Dispose()
                cn.Close()
            ElseIf ComboBox2.Text = "Product Sales Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
                sqlstr = "Select [Product] from [Product]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Product"
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Product"))
                    End While
                End If
                cmd.Dispose()
                cn.Close()
            ElseIf ComboBox2.Text = "Salesman Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                sqlstr = "Select [Name] from [User]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Salesman"
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Name"))
                    End While
                End If
                cmd.Dispose()
                cn.Close()
            ElseIf ComboBox2.Text = "Client Sales Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                sqlstr = "Select [Business] from [Customer_Data]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Clients List"
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Business"))
                    End While
                End If
                cmd.Dispose()
                cn.Close()
            ElseIf ComboBox2.Text = "Supplier Sales Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
                sqlstr = "Select [Company] from [Supplier]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Supplier List"
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Company"))
                    End While
                End If
                cmd.Dispose()
                cn.Close()
            ElseIf ComboBox2.Text = "Sales Summary Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
            ElseIf ComboBox2.Text = "Silent Client Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
            ElseIf ComboBox2.Text = "Salesman Wise Client Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
                ' Runs its own query and replaces ComboBox3's items with user names.
                Load_salesman()
            ElseIf ComboBox2.Text = "Raw-Material" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
                ' Lists every product whose category is not 'Raw-Material'.
                sqlstr = "Select [Product] from [Product] where Category <> 'Raw-Material'"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Product"
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Product"))
                    End While
                End If
                cmd.Dispose()
                cn.Close()
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills ComboBox3 with user names for the Salesman Wise Client report. The list is cleared
    ''' before the query, so an empty result leaves ComboBox3 empty. Unlike the inline queries, this
    ''' closes dr before closing cn.
    ''' </summary>
    Sub Load_salesman()
        Try
            ComboBox3.Items.Clear()
            sqlstr = "Select [User_Name] from [User] where User_Name <> '" & String.Empty & "'"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            While dr.Read
                ComboBox3.Items.Add(dr("User_Name").ToString)
            End While
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Binds DataGridView1 to a DataTable of sales carrying GST, for all clients or for the one
    ''' picked in ComboBox2. Load_GSTclient fills ComboBox2 with those clients. The fourth selected
    ''' column is the computed sTotal minus sGST, so a 1,170 total with 170 GST shows 1,000. Headers
    ''' and formats are set by column index, so the SELECT column order must stay as it is.
    ''' </summary>
    Sub Load_Sale_GSTclient()
        Dim dt As New DataTable
        Try
            If ComboBox2.SelectedIndex = -1 Then
                ' With no client selected, every client's sales are listed. Only rows with sGST
                ' above zero are included. Value.Date drops the time and Between includes
                ' both ends, so the range runs from midnight of the first date to midnight of the
                ' last.
                sqlstr = "Select [Client_Name],[Status],[B_No],[sTotal]-[sGST],[Adv_Tax],[sGST],[sTotal],[Sale_Date] from [Sales_rec] where Sale_Date Between @FromDate and @ToDate and sGST >0"
            Else
                ' Same query with one more condition that restricts the rows to the client named
                ' in ComboBox2.
                sqlstr = "Select [Client_Name],[Status],[B_No],[sTotal]-[sGST],[Adv_Tax],[sGST],[sTotal],[Sale_Date] from [Sales_rec] where Sale_Date Between @FromDate and @ToDate and Client_Name = @client and sGST >0"
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            Add_date_params(adp.SelectCommand)
            ' Added in both cases. The all-clients query simply does not reference @client.
            adp.SelectCommand.Parameters.AddWithValue("@client", ComboBox2.Text)
            Connection()
            dt.Clear()
            adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            ' numformat is the grid-wide default. The column-level format set for column 7
            ' overrides it, so dates show as "dd MMM yyyy" rather than as numbers.
            DataGridView1.DefaultCellStyle.Format = numformat
            ' Index 1 is the [Status] column, which is shown under this header.
            DataGridView1.Columns.Item(1).HeaderText = "NTN'"
            DataGridView1.Columns.Item(3).HeaderText = "Exc.GST"
            DataGridView1.Columns.Item(7).DefaultCellStyle.Format = "dd MMM yyyy"
            ' Colouring and alignment are applied only when the query returned rows.
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns.Item(0).DefaultCellStyle.BackColor = Color.NavajoWhite
                DataGridView1.Columns.Item(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            ' The only method here that reports its error to the user instead of just closing the
            ' connection.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Replaces ComboBox2's items with the businesses whose NTN is not an empty string. Rows with a
    ''' NULL NTN also fail the &lt;&gt; test in SQL. ComboBox2's text is then blanked so no client
    ''' is picked, which makes Load_Sale_GSTclient list all clients. ComboBox3 is emptied and
    ''' disabled because this report uses no third filter.
    ''' </summary>
    Sub Load_GSTclient()
        Try
            sqlstr = "Select [Business] from [Customer_Data] where NTN <> ''"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            If dr.HasRows Then
                ComboBox2.SelectedIndex = -1
                ComboBox2.Items.Clear()
                While dr.Read()
                    ComboBox2.Items.Add(dr("Business"))
                End While
            End If
            ' Runs even when the query found no rows, so ComboBox2's text is blank either way.
            ComboBox2.Text = ""
            cmd.Dispose()
            dr.Close()
            ComboBox3.SelectedIndex = -1
            ComboBox3.Items.Clear()
            ComboBox3.Enabled = False
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds ComboBox2, and usually ComboBox3, for the report type just chosen. ComboBox2 is
    ''' cleared first, so a type with no branch of its own, such as "GST Clients Sales Report",
    ''' leaves it empty.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ComboBox2.Items.Clear()
            ComboBox2.Text = String.Empty
            If ComboBox1.Text = "Sales Report" Then
                ComboBox2.Items.Add("Daily Sales Report")
                ComboBox2.Items.Add("Category Sales Report")
                ComboBox2.Items.Add("Product Sales Report")
                ComboBox2.Items.Add("Salesman Report")
                ComboBox2.Items.Add("Client Sales Report")
                ComboBox2.Items.Add("Supplier Sales Report")
                ComboBox2.Items.Add("Sales Summary Report")
                ComboBox2.Items.Add("Running Products")
                ComboBox2.Items.Add("Salesman Wise Client Report")
                ComboBox2.Items.Add("Raw-Material")
                ' Setting Text to a listed item selects that item. That raises
                ' ComboBox2.SelectedIndexChanged, which builds the Daily Sales columns.
                ComboBox2.Text = "Daily Sales Report"
            ElseIf ComboBox1.Text = "Client Scheme Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If

                DataGridView1.Columns.Add(0, "Client Name")
                DataGridView1.Columns.Add(1, "Product")
                DataGridView1.Columns.Add(2, "Total Coupen")
                DataGridView1.Columns.Add(3, "Total Qty")
                DataGridView1.Columns.Add(4, "Total Amount")
                DataGridView1.Columns.Add(5, "Coupen Amount")
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
                sqlstr = "Select [Client] from [Customer_data] where Current_Bal >0"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader()
                ComboBox2.SelectedIndex = -1
                ComboBox2.Items.Clear()
                ' "All" is shown as text without being one of the items, so no list entry is
                ' selected.
                ComboBox2.Text = "All"
                While dr.Read
                    ComboBox2.Items.Add(dr("Client"))
                End While
                cmd.Dispose()
                ' Only one reader can be open on the connection at a time, so dr is closed before
                ' the next ExecuteReader on cn.
                dr.Close()
                sqlstr = "Select [Category] from [Product_Cate]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                dr = cmd.ExecuteReader()
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Category"
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Category"))
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                cn.Close()
            ElseIf ComboBox1.Text = "Purchase Report" Or ComboBox1.Text = "Stock Return Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()
                sqlstr = "Select [Product] from [Product]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Product"
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Product").ToString)
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                ComboBox2.SelectedIndex = -1
                ComboBox2.Items.Clear()
                ' All supplier columns are fetched, but only Company is read.
                sqlstr = "Select * from [Supplier]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                dr = cmd.ExecuteReader()
                If dr.HasRows Then
                    While dr.Read()
                        ComboBox2.Items.Add(dr("Company").ToString)
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                cn.Close()
            ElseIf ComboBox1.Text = "Stock Report" Or ComboBox1.Text = "Damage Report" Or ComboBox1.Text = "Expiry Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If

                sqlstr = "Select [Category] from [Product_Cate]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Category"
                    While dr.Read
                        ComboBox3.Items.Add(dr("Category"))
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                ComboBox2.SelectedIndex = -1
                ComboBox2.Items.Clear()
                sqlstr = "Select [Company] from [Supplier]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                dr = cmd.ExecuteReader()
                If dr.HasRows Then
                    While dr.Read()
                        ComboBox2.Items.Add(dr("Company"))
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                cn.Close()
            ElseIf ComboBox1.Text = "Log Book Report" Then

                ComboBox2.Items.Clear()
                ComboBox3.Items.Clear()
                ComboBox2.SelectedIndex = -1
                ComboBox2.Items.Add("All")
                ComboBox2.Items.Add("Utillity Bill")
                ComboBox2.Items.Add("Vehicle Expense")
                ComboBox2.Items.Add("Food Expense")
                ComboBox2.Items.Add("Maintenance")
                ComboBox2.Items.Add("Loan")
                ComboBox2.Items.Add("Committee")
                ComboBox2.Items.Add("Salary")
                ComboBox2.Items.Add("Aditional Expense")
                ComboBox2.Items.Add("Bank Statement")
                ComboBox2.Text = "All"
                ComboBox3.Items.Add("All")
                ComboBox3.Items.Add("None")
                ComboBox3.Items.Add("C-1")
                ComboBox3.Items.Add("C-2")
                ComboBox3.Items.Add("C-3")
                ComboBox3.Items.Add("C-4")
                ComboBox3.Items.Add("C-5")
                ComboBox3.Items.Add("C-6")
                ComboBox3.Items.Add("C-7")
                ComboBox3.Items.Add("C-8")
                ComboBox3.Items.Add("C-9")
                ComboBox3.Items.Add("C-10")
                ComboBox3.Text = "All"
            ElseIf ComboBox1.Text = "Active/Dormant Clients" Then

                ComboBox2.Items.Clear()
                ComboBox2.Items.Add("Dormant Client Report")
                ComboBox2.Items.Add("Active Client Report")
                ' Selecting index 0 raises ComboBox2's handler. Neither item matches a branch
                ' there, so the grid is left unchanged.
                ComboBox2.SelectedIndex = 0
                ComboBox3.SelectedIndex = -1
                ComboBox3.Items.Clear()
                ' "All" comes first, so index 0 selected below picks it ahead of the distinct
                ' areas.
                ComboBox3.Items.Add("All")
                sqlstr = "Select Distinct(Area) from [Customer_data]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                While dr.Read()
                    ComboBox3.Items.Add(dr("Area"))
                End While
                dr.Close()
                cmd.Dispose()
                ComboBox3.SelectedIndex = 0
            ElseIf ComboBox1.Text = "Salesman Summary Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                sqlstr = "Select [Name] from [User]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox2.SelectedIndex = -1
                    ComboBox2.Items.Clear()
                    While dr.Read()
                        ComboBox2.Items.Add(dr("Name"))
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                sqlstr = "Select [Category] from [Product_Cate]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Category"
                    While dr.Read()
                        ComboBox3.Items.Add(dr("Category"))
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                cn.Close()
            ElseIf ComboBox1.Text = "Expiry Report" Or ComboBox1.Text = "Damage Report" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                sqlstr = "Select [Category] from [Product_Cate]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    lblname.Text = "Category"
                    While dr.Read
                        ComboBox3.Items.Add(dr("Category"))
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                ComboBox2.SelectedIndex = -1
                ComboBox2.Items.Clear()
                sqlstr = "Select [Company] from [Supplier]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                dr = cmd.ExecuteReader()
                If dr.HasRows Then
                    While dr.Read()
                        ComboBox2.Items.Add(dr("Company"))
                    End While
                End If
                cmd.Dispose()
                dr.Close()
                cn.Close()
            ElseIf ComboBox1.Text = "Raw-Material Summary" Then
                DataGridView1.Columns.Clear()
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Clear()
                End If
                sqlstr = "Select [Category] from [Product_Cate]"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    ComboBox3.SelectedIndex = -1
                    ComboBox3.Items.Clear()
                    ComboBox2.SelectedIndex = -1
                    ComboBox2.Items.Clear()
                    lblname.Text = "Category"
                    While dr.Read
                        ComboBox2.Items.Add(dr("Category"))
                    End While
                End If
                cmd.Dispose()
                dr.Close()
            End If
            ' Closes cn once after whichever branch ran, including the Active/Dormant branch,
            ' which does not close it itself. Close on a connection that is already closed does
            ' nothing.
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
End Class
