' A Windows form for browsing and maintaining the Product table. It loads products into
' DataGridView1 by assigned category, chosen category, batch, name, barcode or quantity, and saves
' edited cells back by SN. It also runs bulk updates for GST, quantity, scheme, PCT code, barcodes
' and discount limits. Each loader builds the same 20-column select, binds it, then relies on
' Load_cols and Add_btn for widths, headers and the picture link column, so the rest of the code
' reads cells by fixed index (0 barcode, 12 sale price, 18 SN, 19 picture, 20 link). The shared
' cmd, dr, adp and cn objects are reused by every method, which calls Connection() before running
' a command and closes cn afterwards.
Imports System.IO
Imports System.Drawing.Imaging
Imports MessagingToolkit.Barcode

Public Class frmSearch
    ''' <summary>
    ''' Shared by Upload_image and Showpic. Showpic treats a non-empty FileName as a sign that a
    ''' picture was just chosen and keeps pb1's image in that case.
    ''' </summary>
    Dim dlg As New OpenFileDialog
    ''' <summary>
    ''' Statement text each method builds just before creating cmd or adp; every call overwrites it,
    ''' so it only holds a meaningful value right after assignment.
    ''' </summary>
    Dim sqlstr As String
    Dim bcode As String
    ''' <summary>
    ''' Set by Gencode or Gencode_cust and then written to the Product row and to grid cell 0 by
    ''' ToolStripButton2_Click. Being a Long, a typed custom code loses leading zeros, so 0123 is
    ''' stored as 123.
    ''' </summary>
    Dim gen_barcode As Long

    Dim Pro As String
    Dim Cate As String
    Dim qw As String
    Dim qt As Integer
    Dim sgt As Double
    Dim sp As Double
    Dim rp As Double
    Dim bn As String
    Dim xdt As String
    Dim scm As Integer
    Dim dsc As Double
    Dim wp As Double
    ''' <summary>
    ''' Last PCT code entered in ToolStripButton8_Click; DataGridView1_CellClick copies it into cell
    ''' 15 of the current row when a cell in column 13 is clicked.
    ''' </summary>
    Dim ref_code As String

    ''' <summary>
    ''' Loads the grid with products from the categories assigned to the current user, or with all
    ''' products when the user has none, then applies headers, language and column layout.
    ''' </summary>
    Public Sub Load_pro()
        Dim dt As New DataTable
        Dim CName As New List(Of String)
        Dim itm As Object
        itm = New Object
        Try
            ' Discarding the pending edit and clearing every column, including the "Open" link
            ' column, lets the columns regenerated from the new data start again at index 0, which
            ' all later index-based code assumes.
            DataGridView1.CancelEdit()
            DataGridView1.Columns.Clear()
            sqlstr = "Select [Category] from [Cust_Cate] where Salesman =@user"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            ' A Nothing user name is sent as an empty string, which matches only rows whose
            ' Salesman is empty.
            cmd.Parameters.AddWithValue("@user", If(uuser, String.Empty))
            Call Connection()
            dr = cmd.ExecuteReader
            While dr.Read
                itm = dr("Category").ToString
                CName.Add(itm)
            End While
            dr.Close()
            cmd.Dispose()

            If CName.Count > 0 Then

                ' Each pass fills the same dt, so rows accumulate: with assigned categories A and
                ' B the grid ends with A's products sorted by name, followed by B's. The binding
                ' and column setup are redone on every pass against the growing table.
                For Each skp As Object In CName
                    If level = "Administrator" Then
                        sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price],[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[Pic] from [Product] where Category =@cate Order by Product"
                    Else
                        ' Non-administrators get S_Price multiplied by 0, so column 11 shows zero
                        ' for every row while the column count and positions stay the same as the
                        ' administrator query.
                        sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[Pic] from [Product] where Category =@cate Order by Product"
                    End If
                    adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                    adp.SelectCommand.Parameters.AddWithValue("@cate", skp)
                    adp.Fill(dt)
                    DataGridView1.DataSource = dt.DefaultView
                    ' The cast needs the "Pic" column to be an image column;
                    ' DataGridView1_DataSourceChanged adds one when the grid did not generate it.
                    Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
                    column2.ImageLayout = DataGridViewImageCellLayout.Zoom
                    DataGridView1.RowTemplate.Height = 150
                    If chkurdu.CheckState = CheckState.Checked Then
                        ' Urdu mode switches to the second installed input language. With only one
                        ' language installed the index is out of range, and the exception ends in
                        ' the Catch with a message.
                        InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages(1)
                        DataGridView1.Columns(2).DefaultCellStyle.Font = New Font("Jameel Noori Nastaleeq", 14, FontStyle.Bold)
                        DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        DataGridView1.CurrentRow.Height = 35
                        DataGridView1.AllowUserToResizeRows = True
                        DataGridView1.Columns(0).HeaderText = "Item Code"
                        DataGridView1.Columns(1).HeaderText = "Item Name"
                        DataGridView1.Columns(2).HeaderText = "Urdu Name"
                        DataGridView1.Columns(4).HeaderText = "Batch / Cate No"
                        DataGridView1.Columns(5).HeaderText = qformat
                        ' Load_cols runs after this loop and relabels columns 9, 10 and 13 as
                        ' Disc%, GST and WP, so these header texts last only until then, while the
                        ' cell formats set here remain.
                        DataGridView1.Columns(9).HeaderText = "Sale GST"
                        ' The "0 %" format multiplies by 100 for display, so a cell holding 0.18
                        ' shows as 18 %. In Urdu mode it is applied to column 9, in the other
                        ' branch to column 10, which holds Sale_GST / 100.
                        DataGridView1.Columns(9).DefaultCellStyle.Format = "0 %"
                    Else
                        InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages(0)
                        DataGridView1.AllowUserToResizeRows = False
                        DataGridView1.Columns(0).HeaderText = "Item Code"
                        DataGridView1.Columns(1).HeaderText = "Item Name"
                        ' Autos and ph_bill pick the business-specific labels. Autos wins when
                        ' both are set, and neither set only renames column 4.
                        If Autos Then
                            DataGridView1.Columns(2).HeaderText = "Make Type"
                            DataGridView1.Columns(3).HeaderText = "Brand"
                            DataGridView1.Columns(4).HeaderText = "Part No"
                            DataGridView1.Columns(13).HeaderText = "Region"
                        ElseIf ph_bill Then
                            DataGridView1.Columns(2).HeaderText = "Generic Name"
                            DataGridView1.Columns(4).HeaderText = "Batch No"
                            DataGridView1.Columns(6).HeaderText = "Packing Qty"
                        Else
                            DataGridView1.Columns(4).HeaderText = "Cate No"
                        End If
                        DataGridView1.Columns(5).HeaderText = qformat
                        DataGridView1.Columns(10).HeaderText = "GST Rate"
                        DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"
                    End If

                    adp.Dispose()
                Next
            Else

                ' No categories are assigned to the user, so the whole Product table is loaded
                ' with the same column layout as the per-category query.
                If level = "Administrator" Then
                    sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price],[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[Pic] from [Product] Order by Product"
                Else
                    sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[Pic] from [Product] Order by Product"
                End If

                adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                adp.Fill(dt)
                DataGridView1.DataSource = dt.DefaultView
                Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
                column2.ImageLayout = DataGridViewImageCellLayout.Zoom
                DataGridView1.RowTemplate.Height = 150
                If chkurdu.CheckState = CheckState.Checked Then
                    InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages(1)
                    DataGridView1.Columns(2).DefaultCellStyle.Font = New Font("Jameel Noori Nastaleeq", 14, FontStyle.Bold)
                    DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    DataGridView1.CurrentRow.Height = 35
                    DataGridView1.AllowUserToResizeRows = True
                    DataGridView1.Columns(0).HeaderText = "Item Code"
                    DataGridView1.Columns(1).HeaderText = "Item Name"
                    DataGridView1.Columns(2).HeaderText = "Urdu Name"
                    DataGridView1.Columns(4).HeaderText = "Batch / Cate No"
                    DataGridView1.Columns(5).HeaderText = qformat
                    DataGridView1.Columns(9).HeaderText = "Sale GST"
                    DataGridView1.Columns(9).DefaultCellStyle.Format = "0 %"
                Else
                    InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages(0)
                    DataGridView1.AllowUserToResizeRows = False
                    DataGridView1.Columns(0).HeaderText = "Item Code"
                    DataGridView1.Columns(1).HeaderText = "Item Name"
                    If Autos Then
                        DataGridView1.Columns(2).HeaderText = "Make Type"
                        DataGridView1.Columns(3).HeaderText = "Brand"
                        DataGridView1.Columns(4).HeaderText = "Part No"
                        DataGridView1.Columns(13).HeaderText = "Region"
                    ElseIf ph_bill Then
                        DataGridView1.Columns(2).HeaderText = "Generic Name"
                        DataGridView1.Columns(4).HeaderText = "Batch No"
                        DataGridView1.Columns(6).HeaderText = "Packing Qty"
                    Else
                        DataGridView1.Columns(4).HeaderText = "Cate No"
                    End If
                    DataGridView1.Columns(5).HeaderText = qformat
                    DataGridView1.Columns(10).HeaderText = "GST Rate"
                    DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"
                End If

                adp.Dispose()
            End If
            cn.Close()
            ' Load_cols indexes columns 0 to 19, so it has to run after binding and only when the
            ' select produced all of them.
            Load_cols()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Fills ComboBox1 with a fixed "Raw-Product" entry followed by every Product_Cate category. A
    ''' failure leaves the list partly filled, closes cn and shows nothing.
    ''' </summary>
    Public Sub Load_cate()
        Try

            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Raw-Product")
            sqlstr = "Select [Category] from [Product_Cate]"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Call Connection()
            dr = cmd.ExecuteReader
            While dr.Read
                ComboBox1.Items.Add(dr("Category"))
            End While
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form when it closes, but only once the grid has columns, which is after a load
    ''' has bound data.
    ''' </summary>
    Private Sub frmSearch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If DataGridView1.Columns.Count > 0 Then
            MyBase.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Fills ComboBox2 with each distinct batch number. ToString turns a NULL batch into an empty
    ''' entry, and selecting an entry triggers ComboBox2_SelectedIndexChanged.
    ''' </summary>
    Public Sub Load_Batch()
        Try

            ComboBox2.Items.Clear()
            sqlstr = "Select Distinct (Batch_No) from [Product]"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Call Connection()
            dr = cmd.ExecuteReader
            While dr.Read
                ComboBox2.Items.Add(dr("Batch_No").ToString)
            End While
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Appends the "Open" link column that DataGridView1_CellClick treats as column 20 and uses to
    ''' upload a picture.
    ''' </summary>
    Public Sub Add_btn()
        Try
            ' After a load there are 20 data columns, so the first call adds the link as the 21st,
            ' and any later call sees 21 and does nothing. This is why frmSearch_Load can call it
            ' after Load_cols may already have done so.
            If DataGridView1.Columns.Count < 21 Then
                Dim link As New DataGridViewLinkColumn
                link.HeaderText = "Add Pic"
                link.Name = "Open"
                DataGridView1.Columns.Add(link)
                link.Text = "Open"
                ' With UseColumnTextForLinkValue every cell shows the column's "Open" text rather
                ' than a bound value.
                link.UseColumnTextForLinkValue = True
                link.Width = 40
                link.DefaultCellStyle.BackColor = Color.Orange
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Refresh()
        DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = Color.DimGray
        DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.Yellow
        ' The branch button is only kept visible for the "None" counter.
        If counter.ToString <> "None" Then
            ToolStripButton9.Visible = False

        End If
        ToolStrip1.Cursor = Cursors.Hand
        ' Quotes in the counter name are doubled so it stays inside the SQL literal: a value A'B
        ' becomes A''B.
        POS_Settings("Select * from [POS_Setting] where Counter ='" & counter.ToString().Replace("'", "''") & "'")
        ' POS_Settings and User_privilege run before the read-only choice and the loaders, which
        ' branch on level, counter and the format globals.
        User_privilege()
        If level = "Administrator" Then
            TextBox4.ReadOnly = False
        Else
            TextBox4.ReadOnly = True
        End If
        ' Load_pro ends with Load_cols, which may already add the link column; the guard in
        ' Add_btn keeps the second call from adding another.
        Load_pro()
        Add_btn()
        Load_cate()
        Load_Batch()
        TextBox2.Focus()
        Try
            ' numformat becomes the default format of every cell. Failures, such as a grid left
            ' without a column 5, are ignored here.
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns(5).HeaderText = qformat
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Sets relative widths and the final header texts for columns 0 to 19. FillWeight only matters
    ''' for columns in fill sizing mode: there Product (250) gets five times the width of a
    ''' 50-weight column and SN (1) almost none.
    ''' </summary>
    Sub Load_cols()
        DataGridView1.Columns(0).FillWeight = 90
        DataGridView1.Columns(1).FillWeight = 250
        DataGridView1.Columns(2).FillWeight = 100
        DataGridView1.Columns(3).FillWeight = 60
        DataGridView1.Columns(4).FillWeight = 50
        DataGridView1.Columns(5).FillWeight = 50
        DataGridView1.Columns(6).FillWeight = 50
        DataGridView1.Columns(7).FillWeight = 50
        DataGridView1.Columns(8).FillWeight = 60
        DataGridView1.Columns(9).FillWeight = 50
        DataGridView1.Columns(9).HeaderText = "Disc%"
        DataGridView1.Columns(10).HeaderText = "GST"
        DataGridView1.Columns(10).FillWeight = 50
        DataGridView1.Columns(11).HeaderText = "U.Cost"
        DataGridView1.Columns(11).FillWeight = 50
        DataGridView1.Columns(12).HeaderText = "U.Sale"
        DataGridView1.Columns(12).FillWeight = 50
        DataGridView1.Columns(13).HeaderText = "WP"
        DataGridView1.Columns(13).FillWeight = 50
        DataGridView1.Columns(14).FillWeight = 70
        DataGridView1.Columns(15).FillWeight = 70
        DataGridView1.Columns(16).FillWeight = 50
        DataGridView1.Columns(17).FillWeight = 50
        ' Qty4 and Qty5, selected as columns 16 and 17, are shown as Damage and Expire.
        DataGridView1.Columns(16).HeaderText = "Damage"
        DataGridView1.Columns(17).HeaderText = "Expire"
        DataGridView1.Columns(18).FillWeight = 1
        DataGridView1.Columns(19).FillWeight = 50

        ' The link column is added here only when the main form's status label reads "None"; other
        ' callers add it themselves through Add_btn.
        If Frmmain.ToolStripStatusLabel2.Text = "None" Then
            Add_btn()

        End If

    End Sub

    ''' <summary>
    ''' Each finished cell edit saves the whole current row at once through Update_data.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Update_data()
    End Sub


    ''' <summary>
    ''' A click prepares frmbarcode with the row's name, price and product, draws the barcode and
    ''' picture for the current row, then loads its Comp_No into TextBox4 for Button2.
    ''' </summary>
    Private Sub DataGridView1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick
        Try
            ' The colours are set on the cell's own Style, so every clicked cell stays blue on
            ' white after the selection moves on.
            DataGridView1.CurrentCell.Style.BackColor = Color.Blue
            DataGridView1.CurrentCell.Style.ForeColor = Color.White
            Dim val As String
            val = DataGridView1.CurrentRow.Cells(0).Value.ToString
            frmbarcode.lblname.Text = Frmmain.ToolStripStatusLabel7.Text
            ' Cell 12 is R_Price, which the barcode form shows as the price.
            frmbarcode.lblprice.Text = DataGridView1.CurrentRow.Cells(12).Value.ToString
            frmbarcode.lblPro.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString
            Barcode_gen()
            Showpic()
            sqlstr = "Select * from [Product] where BCode=@code"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@code", val)
            Connection()
            dr = cmd.ExecuteReader
            ' Only the first row with this barcode is read; when none exists TextBox4 keeps its
            ' previous text.
            dr.Read()
            If dr.HasRows Then
                TextBox4.Text = dr("Comp_No").ToString
            End If

            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The barcode permission check only applies when the counter is not "None"; the "None"
        ' counter always gets through.
        If counter.ToString <> "None" Then
            If ubarcode = False Then
                MsgBox("Action will not apply ", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If
        ' The current row's barcode is handed to the barcode form, which is then shown modally.
        frmbarcode.TextBox1.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
        frmbarcode.ShowDialog()

    End Sub

    ''' <summary>
    ''' Asks for a custom barcode and checks that no product already has it. The prompt asks for
    ''' four digits, but any Long is accepted, so 12345 also passes.
    ''' </summary>
    Public Sub Gencode_cust()
        Try
            ' The InputBox text is converted to Long here. Empty or non-numeric input throws, and
            ' the Catch passes the error on, so the caller does not save a barcode.
            gen_barcode = InputBox("Enter Product code in 4 digits", "Code")

            ' The code is compared as text against bcode, so 0123 typed in is looked up as "123".
            Dim sql As String = "Select [bcode] from  [Product] where bcode =@code"
            cmd = New SqlClient.SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@code", gen_barcode.ToString())
            Call Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then
                MsgBox(gen_barcode & " Code already exist", MsgBoxStyle.Exclamation)
                Exit Sub

            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            ' The exception is passed up unchanged, so ToolStripButton2_Click's Catch sees it and
            ' skips the update.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Builds a barcode from the date and clock and repeats until no product uses it, leaving the
    ''' result in gen_barcode.
    ''' </summary>
    Public Sub Gencode()
        Dim j As Integer
        Dim id As String
        Dim sql As String

        Try

            Do
                j = 100
                ' The id is "851", a two-digit year, the month and day without leading zeros, then
                ' minute and second without padding. For month 11, day 2, minute 4 and second 30
                ' the tail after the year is 112 followed by 430.
                id = "851" & Format(Today.Date, "yyMd") & TimeOfDay.Minute & TimeOfDay.Second
                sql = "Select [bcode] from  [Product] where bcode =@code"
                cmd = New SqlClient.SqlCommand(sql, cn)
                cmd.Parameters.AddWithValue("@code", id)
                Call Connection()
                dr = cmd.ExecuteReader
                dr.Read()
                ' When the id is taken, the loop builds it again. Within the same second it gets
                ' the same id, so it keeps querying until the clock moves on to a free value.
                If dr.HasRows = False Then
                    ' The digit string converts to Long. At most 13 digits are possible, which
                    ' fits.
                    gen_barcode = id
                    Exit Do
                End If
                dr.Close()
            Loop
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()

        End Try


    End Sub


    ''' <summary>
    ''' Replaces the current row's barcode with either a typed code or a generated one, in the
    ''' database and then in cell 0.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            bcode = DataGridView1.CurrentRow.Cells(0).Value.ToString
            Dim reult = MsgBox("Do you want to generate customize barcode ?", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If reult = MsgBoxResult.Yes Then
                Gencode_cust()
            Else
                Gencode()
            End If
            ' The row is found by SN (cell 18) rather than by Bcode, since Bcode is the value
            ' being replaced.
            sqlstr = "Update [Product] set [Bcode]=@code where SN =@sn"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@code", gen_barcode.ToString())
            cmd.Parameters.AddWithValue("@sn", If(DataGridView1.CurrentRow.Cells(18).Value, DBNull.Value))
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            DataGridView1.CurrentRow.Cells(0).Value = gen_barcode
        Catch ex As Exception
            cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Reloads all products with the same administrator or zero-cost choice as Load_pro, but with
    ''' fixed headers and no category or language handling.
    ''' </summary>
    Public Sub Refresh_load()
        Dim dt As New DataTable


        Try
            If DataGridView1.Columns.Count > 0 Then
                DataGridView1.Columns.Clear()

            End If

            If level = "Administrator" Then
                sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price],[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] Order by Product"
            Else
                sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] Order by Product"
            End If

            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            Call Connection()

            dt.Clear()
            adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
            column2.ImageLayout = DataGridViewImageCellLayout.Zoom
            DataGridView1.RowTemplate.Height = 150

            DataGridView1.Columns(0).HeaderText = "Item Code"
            DataGridView1.Columns(1).HeaderText = "Item Name"

            DataGridView1.Columns(4).HeaderText = "Batch / Cate No"
            DataGridView1.Columns(5).HeaderText = "Qty"
            DataGridView1.Columns(10).HeaderText = "Sale GST"


            DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"
            ' Disposing the table after binding does not remove its rows; the grid keeps showing
            ' them.
            dt.Dispose()
            adp.Dispose()
            cn.Close()
            Load_cols()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sets one Sale_GST value on every product after confirmation, then reloads the grid.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            Dim result As MsgBoxResult = MsgBox("Do you want to Add GST Percentage on all items", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Confirm Apply GST?")
            If result = MsgBoxResult.Yes Then
                Dim gst As Integer
                ' The answer converts to Integer with rounding, so "16.5" becomes 16. Cancel
                ' returns an empty string, which throws and ends in the Catch without updating.
                gst = InputBox("Enter GST Percentage", "GST", 18)

                ' The stored value is the plain percentage, such as 18; the grid shows it divided
                ' by 100 with a percent format.
                sqlstr = "Update [Product] set [Sale_GST]=@gst"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@gst", gst)
                Call Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                Load_pro()
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets QTY on every product to one typed value when the user has edit rights or the counter is
    ''' "None".
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        Try
            If counter.ToString <> "None" Then
                If edit_pro = False Then
                    MsgBox("Action will not apply", MsgBoxStyle.Critical)
                    Exit Sub

                End If
            End If
            Dim Qty_sc As Integer
            ' The quantity is asked before the confirmation, so answering No discards the typed
            ' value without any update.
            Qty_sc = InputBox("Enter product Qty", "Qty Value", 1)
            Dim result = MsgBox("Do you want to reset all Products Quantity ?", MsgBoxStyle.YesNo + MsgBoxStyle.Information)

            If result = MsgBoxResult.Yes Then

                sqlstr = "Update [Product] set [QTY]=@qty"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@qty", Qty_sc)
                Call Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                Load_pro()

            End If

        Catch ex As Exception
            cn.Close()

        End Try
    End Sub

    ''' <summary>
    ''' The Down arrow moves focus to the grid. Enter runs a name search unless the box holds its
    ''' placeholder or nothing.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        Try
            If e.KeyCode = Keys.Down Then
                DataGridView1.Focus()
            End If
            If e.KeyCode = Keys.Enter Then
                Dim dt As New DataTable
                If TextBox2.Text = "Search Product" Or TextBox2.Text = String.Empty Then
                    Exit Sub
                End If


                DataGridView1.Columns.Clear()
                If level = "Administrator" Then
                    ' The search text goes in as a parameter, but it is still a LIKE pattern: % or
                    ' _ typed by the user match any run or any single character.
                    sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price],[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[Pic] from [Product] where Product like '%' + @name + '%'"
                Else
                    sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where Product like '%' + @name + '%'"
                End If

                adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                adp.SelectCommand.Parameters.AddWithValue("@name", Trim(TextBox2.Text))
                Call Connection()
                adp.Fill(dt)
                DataGridView1.DataSource = dt.DefaultView
                Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
                column2.ImageLayout = DataGridViewImageCellLayout.Zoom
                DataGridView1.RowTemplate.Height = 150
                DataGridView1.AllowUserToResizeRows = False

                DataGridView1.Columns(0).HeaderText = "Item Code"
                DataGridView1.Columns(1).HeaderText = "Item Name"
                If Autos Then
                    DataGridView1.Columns(2).HeaderText = "Make Type"
                    DataGridView1.Columns(3).HeaderText = "Brand"
                    DataGridView1.Columns(4).HeaderText = "Part No"
                    ' Region goes on column 14 here, which Load_cols leaves alone. The category
                    ' loaders put it on column 13, which Load_cols relabels WP.
                    DataGridView1.Columns(14).HeaderText = "Region"
                ElseIf ph_bill Then
                    DataGridView1.Columns(2).HeaderText = "Generic Name"
                    DataGridView1.Columns(4).HeaderText = "Batch No"
                    DataGridView1.Columns(6).HeaderText = "Packing Qty"
                Else
                    DataGridView1.Columns(4).HeaderText = "Cate No"
                End If
                DataGridView1.Columns(5).HeaderText = "Qty"

                DataGridView1.Columns(10).HeaderText = "GST Rate"
                DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"

                adp.Dispose()
                cn.Close()
                Load_cols()
                ' Add_btn is called directly because Load_cols adds the link column only for the
                ' "None" status.
                Add_btn()
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Enter runs an exact barcode search, binding the DataTable itself rather than its
    ''' DefaultView.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Dim dt As New DataTable
        Try

            If e.KeyCode = Keys.Enter Then

                If TextBox1.Text = "Search Code" Or TextBox1.Text = String.Empty Then
                    Exit Sub
                End If
                DataGridView1.Columns.Clear()
                If level = "Administrator" Then
                    sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price],[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where BCode =@code"
                Else
                    sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where BCode =@code"
                End If
                adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
                adp.SelectCommand.Parameters.AddWithValue("@code", TextBox1.Text)
                Call Connection()
                adp.Fill(dt)
                DataGridView1.DataSource = dt

                adp.Dispose()
                cn.Close()
                Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
                column2.ImageLayout = DataGridViewImageCellLayout.Zoom
                DataGridView1.RowTemplate.Height = 150
                DataGridView1.Columns(0).HeaderText = "Item Code"
                DataGridView1.Columns(1).HeaderText = "Item Name"
                If Autos Then
                    DataGridView1.Columns(2).HeaderText = "Make Type"
                    DataGridView1.Columns(3).HeaderText = "Brand"
                    DataGridView1.Columns(4).HeaderText = "Part No"
                    DataGridView1.Columns(14).HeaderText = "Region"
                ElseIf ph_bill Then
                    DataGridView1.Columns(2).HeaderText = "Generic Name"
                    DataGridView1.Columns(4).HeaderText = "Batch No"
                    DataGridView1.Columns(6).HeaderText = "Packing Qty"
                Else
                    DataGridView1.Columns(4).HeaderText = "Cate No"
                End If
                DataGridView1.Columns(5).HeaderText = "Qty"

                DataGridView1.Columns(10).HeaderText = "GST Rate"
                DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"
                Load_cols()
                Add_btn()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The ratelist flag is set only while the modal report window is open, so the report sees it
    ''' during ShowDialog and it is cleared once the window closes.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ratelist = True
        FrmReport_Preview.ShowDialog()
        ratelist = False
    End Sub

    ''' <summary>
    ''' Loads the products of the chosen category in SN order and puts the first product's Comp_No
    ''' into TextBox4.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        Dim dt As New DataTable
        Try
            DataGridView1.Columns.Clear()
            If level = "Administrator" Then
                sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price],[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where Category =@cate Order by SN"
            Else
                sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where Category =@cate Order by SN"
            End If

            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@cate", ComboBox1.Text)
            Call Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
            column2.ImageLayout = DataGridViewImageCellLayout.Zoom
            DataGridView1.RowTemplate.Height = 150
            sqlstr = "Select * from [Product] where Category =@cate"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@cate", ComboBox1.Text)
            ' This second reader takes the first product of the category. With no products, Read
            ' returns False, the dr("Comp_No") lookup throws and the Catch shows the message.
            dr = cmd.ExecuteReader
            dr.Read()
            TextBox4.Text = dr("Comp_No").ToString
            cmd.Dispose()
            dr.Close()
            cn.Close()
            DataGridView1.Columns(0).HeaderText = "Item Code"
            DataGridView1.Columns(1).HeaderText = "Item Name"
            If Autos Then
                DataGridView1.Columns(2).HeaderText = "Make Type"
                DataGridView1.Columns(3).HeaderText = "Brand"
                DataGridView1.Columns(4).HeaderText = "Part No"
                DataGridView1.Columns(13).HeaderText = "Region"

            ElseIf ph_bill Then
                DataGridView1.Columns(2).HeaderText = "Generic Name"
                DataGridView1.Columns(4).HeaderText = "Batch No"
                DataGridView1.Columns(6).HeaderText = "Packing Qty"
            Else
                DataGridView1.Columns(4).HeaderText = "Cate No"
            End If
            DataGridView1.Columns(5).HeaderText = "Qty"

            DataGridView1.Columns(10).HeaderText = "GST Rate"
            DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"
            Load_cols()
            Add_btn()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Sets the Discount of the current row, found by SN, to a typed percentage. Input that does
    ''' not parse as a Double, such as "ten", does nothing, while "7.5" is stored as 7.5.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        Try
            Dim dis As Double = 0

            If Double.TryParse(InputBox("Enter the discount level in Percentage(%)", "Set Disc%"), dis) Then
                sqlstr = "Update [Product] set [Discount]=@disc where SN =@sn"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@disc", dis)
                cmd.Parameters.AddWithValue("@sn", If(DataGridView1.CurrentRow.Cells(18).Value, DBNull.Value))
                Call Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                Load_pro()
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Like the rate list button, but the flag is a field of the report form and is reset after the
    ''' dialog closes.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        FrmReport_Preview.stocklist = True
        FrmReport_Preview.ShowDialog()
        FrmReport_Preview.stocklist = False
    End Sub

    ''' <summary>
    ''' Sets Schem on every product to a typed value, with no confirmation step, when edit rights
    ''' allow it or the counter is "None".
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        Try
            Dim Qty_sc As Integer = 0
            If counter.ToString <> "None" Then
                If edit_pro = False Then
                    MsgBox("Action will not apply", MsgBoxStyle.Critical)
                    Exit Sub

                End If
            End If
            Qty_sc = InputBox("Enter Scheme Qty", "Scheme Value", 1)

            sqlstr = "Update [Product] set [Schem]=@qty"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@qty", Qty_sc)
            Call Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            Load_pro()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Restores the placeholder when the box is left empty; TextBox1_KeyDown ignores this
    ''' placeholder text.
    ''' </summary>
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        If TextBox1.Text = String.Empty Then
            TextBox1.Text = "Search Code"
        End If
    End Sub

    ''' <summary>
    ''' Entering the box always empties it, typed text included, so a previous search term does not
    ''' stay in it.
    ''' </summary>
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter

        TextBox1.Text = String.Empty
    End Sub

    Private Sub TextBox2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Leave
        If TextBox2.Text = String.Empty Then
            TextBox2.Text = "Search Product"
        End If
    End Sub

    Private Sub TextBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Enter
        TextBox2.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Sets PCTCode for every product of the category in ComboBox1, then reloads that category. The
    ''' typed code is also kept in ref_code for later cell clicks.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        Try
            ref_code = InputBox("Enter PCT Code", "pellaBex.et")
            Dim dt As New DataTable
            sqlstr = "Update [Product] Set[PCTCode]=@pct where Category =@cate"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@pct", ref_code)
            cmd.Parameters.AddWithValue("@cate", ComboBox1.Text)
            Call Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            DataGridView1.Columns.Clear()

            ' The full or zero-cost cost column is chosen by counter here, not by user level as in
            ' the other loaders.
            If counter = "None" Then
                sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price],[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where Category =@cate Order by Product"
            Else
                sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where Category =@cate Order by Product"
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@cate", ComboBox1.Text)
            Call Connection()
            adp.Fill(dt)

            DataGridView1.DataSource = dt

            adp.Dispose()
            cn.Close()
            Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
            column2.ImageLayout = DataGridViewImageCellLayout.Zoom
            DataGridView1.RowTemplate.Height = 150
            DataGridView1.Columns(0).HeaderText = "Item Code"
            DataGridView1.Columns(1).HeaderText = "Item Name"

            DataGridView1.Columns(4).HeaderText = "Batch / Cate No"
            DataGridView1.Columns(5).HeaderText = "Qty"
            DataGridView1.Columns(10).HeaderText = "Sale GST"


            DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"
            Load_cols()

        Catch ex As Exception
            cn.Close()

        End Try
    End Sub


    ''' <summary>
    ''' Draws the current row's barcode as Code 39 Extended into img, with the same text as its
    ''' label. Any failure, such as an empty barcode cell, leaves the previous image.
    ''' </summary>
    Sub Barcode_gen()
        Dim encoder As New BarcodeEncoder()

        Try
            encoder.BackColor = Color.Coral
            encoder.LabelFont = New Font("Arial", 20, FontStyle.Regular)
            encoder.IncludeLabel = True

            encoder.CustomLabel = DataGridView1.Rows(CInt(DataGridView1.CurrentRow.Index)).Cells(0).Value
            img.Image = New Bitmap(encoder.Encode(BarcodeFormat.Code39Extended, DataGridView1.Rows(CInt(DataGridView1.CurrentRow.Index)).Cells(0).Value))
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Routes clicks on two columns: column 13 copies ref_code into cell 15, and the link column
    ''' opens the picture upload.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If e.ColumnIndex = 13 Then
                ' Setting a cell from code does not raise CellEndEdit, so this value reaches the
                ' database only when Update_data next runs for the row.
                DataGridView1.Rows(CInt(DataGridView1.CurrentRow.Index)).Cells(15).Value = ref_code
            End If
            If e.ColumnIndex = 20 Then
                Upload_image()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Attaching a handler stops the grid's own error dialog, and the empty body drops conversion
    ''' errors, such as text typed into a numeric cell, without notice.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Numbers every grid row's barcode upward from txtcode. Starting at 1000 with three rows gives
    ''' 1000, 1001 and 1002, and txtcode then reads "1000-1003".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim code As Long
        Try

            ' Non-numeric text throws here, before any row is updated.
            code = txtcode.Text
            For Each row As DataGridViewRow In DataGridView1.Rows
                sqlstr = "Update [Product] Set [BCode]=@code where SN =@sn"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@code", code.ToString())
                ' A row whose SN cell is Nothing sends DBNull, and SN = NULL matches no row, so
                ' that row's database record is left as it is while the grid cell still gets the
                ' number.
                cmd.Parameters.AddWithValue("@sn", If(row.Cells(18).Value, DBNull.Value))
                Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                row.Cells(0).Value = code
                code = code + 1
            Next
            cn.Close()
            MsgBox("Action has been completed", MsgBoxStyle.Information)
            txtcode.Text = txtcode.Text & "-" & code

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Administrators store TextBox4's text as Comp_No for the current barcode. There is no Try
    ''' here, so a database failure is not caught in this method.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If level = "Administrator" Then
            sqlstr = "Update [Product] Set [Comp_No] =@limit where BCode =@code"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@limit", TextBox4.Text)
            cmd.Parameters.AddWithValue("@code", If(DataGridView1.CurrentRow.Cells(0).Value, DBNull.Value))
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Else
            MsgBox("You have not authorized to set discount limit", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Saves every editable cell of the current row back to Product, keyed by SN. It runs after
    ''' each cell edit and on Enter, so edits reach the database as soon as a cell is finished.
    ''' </summary>
    Public Sub Update_data()
        Try
            If counter.ToString <> "None" Then
                If edit_pro = False Then
                    MsgBox("You cann't edit record", MsgBoxStyle.Critical)
                    Exit Sub

                End If
            End If
            sqlstr = "Update [Product] Set[Product]=@p1,[Description]=@p2,[Category]=@p3,[Batch_No]=@p4,[QTY]=@p5,[Ol_Wr]=@p6,[Schem]=@p7,[Q_W]=@p8,[Discount]=@p9,[Sale_GST]=@p10,[S_Price]=@p11,[R_Price]=@p12,[w_price]=@p13,[PCTCode]=@p14,[Code]=@p15,[Qty4]=@p16,[Qty5]=@p17 where SN =@p18"
            ' A grid loaded with [S_Price]*0 (non-administrators, batch search) shows 0 for every
            ' cost in cell 11, so the stored S_Price is then left as it is.
            If DataGridView1.Columns(11).DataPropertyName <> "S_Price" Then sqlstr = sqlstr.Replace("[S_Price]=@p11,", "")
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            ' Cells 1 to 17 fill @p1 to @p17 in select order and cell 18 (SN) fills @p18 for the
            ' where clause. Nothing becomes DBNull, and cell 10, which the select divided by 100,
            ' goes through GetNumeric first.
            For col As Integer = 1 To 18
                If col = 10 Then
                    cmd.Parameters.AddWithValue("@p10", GetNumeric(DataGridView1.CurrentRow.Cells(10).Value))
                Else
                    cmd.Parameters.AddWithValue("@p" & col, If(DataGridView1.CurrentRow.Cells(col).Value, DBNull.Value))
                End If
            Next
            Call Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Keys on the grid: Enter saves the current row, Delete removes the first selected row after
    ''' confirmation and rights checks, and F2 makes the grid editable.
    ''' </summary>
    Private Sub keyhandler(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then
                Update_data()
            End If
            If e.KeyCode = Keys.Delete Then
                If counter.ToString <> "None" Then
                    ' Like the edit check, the delete right only applies when the counter is not
                    ' "None".
                    If Del_pro = False Then
                        MsgBox("You cann't delete record", MsgBoxStyle.Critical)
                        Exit Sub

                    End If
                End If
                Dim result = MsgBox("Do you want to delete selected item", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Confirm Delete?")
                If result = MsgBoxResult.Yes Then
                    ' Rows are deleted by SN. The row is taken out of the bound view only after the
                    ' delete statement ran without an exception.
                    sqlstr = "Delete from [Product] where SN =@sn"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    ' SelectedRows(0) throws when no whole row is selected; the Catch only closes
                    ' cn, so nothing is deleted.
                    cmd.Parameters.AddWithValue("@sn", If(DataGridView1.SelectedRows(0).Cells(18).Value, DBNull.Value))
                    Call Connection()
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                    cn.Close()
                    CType(DataGridView1.SelectedRows(0).DataBoundItem, DataRowView).Delete()
                End If

            End If
            If e.KeyCode = Keys.F2 Then
                DataGridView1.ReadOnly = False
            End If

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The branch form opens only when the main form's status label reads "None".
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        If Frmmain.ToolStripStatusLabel2.Text = "None" Then
            frm_Branch.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Loads the products of the chosen batch. The cost column is zeroed here for every user level.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim dt As New DataTable
        Try
            DataGridView1.Columns.Clear()


            sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where Batch_No =@batch Order by Product"


            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@batch", ComboBox2.Text)
            Call Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
            Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
            column2.ImageLayout = DataGridViewImageCellLayout.Zoom
            DataGridView1.RowTemplate.Height = 150
            DataGridView1.Columns(0).HeaderText = "Item Code"
            DataGridView1.Columns(1).HeaderText = "Item Name"

            DataGridView1.Columns(4).HeaderText = "Batch / Cate No"
            DataGridView1.Columns(5).HeaderText = "Qty"
            DataGridView1.Columns(10).HeaderText = "Sale GST"


            DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"
            Load_cols()
            Add_btn()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Passes the current row's barcode and name to the IME form, which loads entries by name
    ''' before it is shown.
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        Try
            frm_IME_No.load_name(DataGridView1.CurrentRow.Cells(0).Value, DataGridView1.CurrentRow.Cells(1).Value)
            frm_IME_No.load_ime(DataGridView1.CurrentRow.Cells(1).Value)
            frm_IME_No.Show()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Renders pb1 as it is drawn on screen into a PNG named after the current barcode in a fixed
    ''' folder, removing any earlier file of that name first. Errors, such as a missing folder, are
    ''' ignored.
    ''' </summary>
    Sub Save_pic()
        Try
            Dim bmp As New Bitmap(pb1.Width, pb1.Height)
            If IO.File.Exists("D:\pellaBex.Software\img\" & DataGridView1.CurrentRow.Cells(0).Value & ".png") Then
                Kill("D:\pellaBex.Software\img\" & DataGridView1.CurrentRow.Cells(0).Value & ".png")
            End If
            pb1.DrawToBitmap(bmp, New Rectangle(0, 0, pb1.Width, pb1.Height))
            bmp.Save("D:\pellaBex.Software\img\" & DataGridView1.CurrentRow.Cells(0).Value & ".png", ImageFormat.Png)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Lets the user pick an image, shows it in pb1 and stores its bytes in Pic for the current
    ''' barcode. A cancelled dialog changes nothing.
    ''' </summary>
    Sub Upload_image()
        Try
            Dim ms As New MemoryStream()
            dlg.Filter = "JPG Files(*.jpg)|*.jpg|PNG Files(*.png)|*.png|All Files(*.*)|*.*"
            dlg.Title = "Select Image"
            If dlg.ShowDialog() = DialogResult.OK Then
                pb1.Image = Image.FromFile(dlg.FileName)
                ' Saving with RawFormat keeps the file's own encoding, so a JPG is stored as JPG
                ' bytes and a PNG as PNG bytes.
                pb1.Image.Save(ms, pb1.Image.RawFormat)
                sqlstr = "Update [Product] Set [Pic]=@img where BCode =@code"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Call Connection()
                Dim pic As Byte() = ms.ToArray()
                cmd.Parameters.Add("img", SqlDbType.Image).Value = pic
                cmd.Parameters.AddWithValue("@code", If(DataGridView1.CurrentRow.Cells(0).Value, DBNull.Value))
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
            End If

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the current row's stored picture from cell 19 in pb1. For a row without one, pb1 is
    ''' only cleared when the dialog holds no file name. Reset then empties that name, so right
    ''' after an upload the first click on a row with no picture keeps the uploaded image and the
    ''' second clears it.
    ''' </summary>
    Sub Showpic()
        Try
            If Not IsDBNull(DataGridView1.CurrentRow.Cells(19).Value) Then
                Dim imgdata() As Byte
                imgdata = CType(DataGridView1.CurrentRow.Cells(19).Value, Byte())
                Dim mStream As New MemoryStream(imgdata)
                pb1.Image = Bitmap.FromStream(mStream)
                pb1.SizeMode = PictureBoxSizeMode.StretchImage
            Else
                If dlg.FileName.Length = 0 Then
                    pb1.Image = Nothing
                End If

                dlg.Reset()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Try

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Loads products whose Qty equals the value in TextBox3; the combo box selection only triggers
    ''' the reload. The cost column is chosen by counter, as in ToolStripButton8_Click.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim dt As New DataTable
        Dim i As String
        Try
            If DataGridView1.Columns.Count > 0 Then
                DataGridView1.Columns.Clear()
            End If
            i = ComboBox3.Text
            DataGridView1.Refresh()

            If counter = "None" Then
                sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price],[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where Qty =@qty Order by Product"
            Else
                sqlstr = "Select [Bcode],[Product],[Description],[Category],[Batch_No],[QTY],[Ol_Wr],[Schem],[Q_W],[Discount],([Sale_GST])/100,[S_Price]*0,[R_Price],IIf([w_Price] is Null,0,[w_Price]),[PCTCode],[Code],[Qty4],[Qty5],[SN],[pic] from [Product] where Qty =@qty Order by Product"
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@qty", TextBox3.Text)
            Call Connection()
            dt.Clear()
            adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            Dim column2 = CType(DataGridView1.Columns("Pic"), DataGridViewImageColumn)
            column2.ImageLayout = DataGridViewImageCellLayout.Zoom
            DataGridView1.RowTemplate.Height = 150
            ' Only the last grid row receives numformat as its row style.
            DataGridView1.Rows(DataGridView1.RowCount - 1).DefaultCellStyle.Format = numformat
            DataGridView1.Columns(0).HeaderText = "Item Code"
            DataGridView1.Columns(1).HeaderText = "Item Name"

            DataGridView1.Columns(4).HeaderText = "Batch / Cate No"
            DataGridView1.Columns(5).HeaderText = "Qty"
            DataGridView1.Columns(10).HeaderText = "Sale GST"


            DataGridView1.Columns(10).DefaultCellStyle.Format = "0 %"

            adp.Dispose()
            cn.Close()
            Load_cols()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Resets Comp_No to '0' for every product.
    ''' </summary>
    Sub fix_rate()
        Try
            sqlstr = "Update [Product] Set [Comp_No] ='0'"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Administrators set Comp_No for all products of ComboBox1's category, either to one fixed
    ''' amount (Yes) or to a percentage of each product's price (No).
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Try
            Dim j As Double
            Dim Gp As gatepass
            Dim amnt As Double
            If level = "Administrator" Then
                Dim result1 As MsgBoxResult = MsgBox("Do you want to Fix Value in Rupees 'Yes' , in Percentage Value 'No'", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
                If result1 = MsgBoxResult.Yes Then
                    j = InputBox("Enter Fixed Rate in Rupees", "Fixed Rate", 0)
                    sqlstr = "Update [Product] Set [Comp_No] =@limit where Category =@cate"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@limit", j.ToString())
                    cmd.Parameters.AddWithValue("@cate", ComboBox1.Text)
                    Call Connection()
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                    cn.Close()
                Else
                    j = InputBox("Enter Fixed Value in Percentage", "Fixed Rate", 0)

                    sqlstr = "Select * from [Product] where Category =@cate"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@cate", ComboBox1.Text)
                    Call Connection()
                    dr = cmd.ExecuteReader
                    ' gplist is shared state, so it is emptied before the category's barcodes and
                    ' prices are collected.
                    gplist.Clear()
                    While dr.Read
                        Gp = New gatepass()
                        Gp.gatepass_code = dr("BCode").ToString
                        ' rprice chooses R_Price or W_price as the base for the percentage.
                        Gp.gatepass_amount = If(rprice = True, dr("R_Price"), dr("W_price"))

                        gplist.Add(Gp)
                    End While
                    dr.Close()
                    cmd.Dispose()
                    For Each dgp In gplist
                        ' With a base of 200 and 5 entered, Comp_No becomes "10". A NULL price
                        ' makes this step throw, which ends the loop in the Catch, leaving
                        ' products already updated as they are.
                        amnt = dgp.gatepass_amount * j / 100
                        sqlstr = "Update [Product] Set [Comp_No] =@limit where BCode =@code"
                        cmd = New SqlClient.SqlCommand(sqlstr, cn)
                        cmd.Parameters.AddWithValue("@limit", amnt.ToString())
                        cmd.Parameters.AddWithValue("@code", dgp.gatepass_code)
                        Call Connection()
                        cmd.ExecuteNonQuery()
                        cmd.Dispose()
                    Next
                    cn.Close()
                End If
                MsgBox("Discount Level apply successfully", MsgBoxStyle.Information)
            Else
                MsgBox("You have not authorized to set discount limit", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Toggling Urdu mode reloads the products so the language, font and headers are applied again.
    ''' </summary>
    Private Sub chkurdu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkurdu.CheckedChanged
        Load_pro()
        Load_cols()
        Add_btn()
    End Sub

    ''' <summary>
    ''' Any click or double-click on a cell makes the grid editable, and leaving a cell makes it
    ''' read-only again, so editing lasts only for the cell that was clicked.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick, DataGridView1.CellMouseClick
        DataGridView1.ReadOnly = False
    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        DataGridView1.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Mono's grid makes no column for a Byte() field, where .NET makes an image column; the Pic
    ''' column the code reads as cell 19 is added here.
    ''' </summary>
    Private Sub DataGridView1_DataSourceChanged(sender As Object, e As EventArgs) Handles DataGridView1.DataSourceChanged
        ' The check on Columns("Pic") stops a second Pic column from being added when the grid
        ' already generated one, which keeps the loaders' lookup by that name working.
        If DataGridView1.DataSource IsNot Nothing AndAlso DataGridView1.Columns("Pic") Is Nothing Then DataGridView1.Columns.Add(New DataGridViewImageColumn With {.Name = "Pic", .DataPropertyName = "Pic"})
    End Sub

    ''' <summary>Mono's image cell cannot show a null picture: it is shown empty.</summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If IsDBNull(e.Value) AndAlso TypeOf DataGridView1.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then e.Value = Nothing : e.FormattingApplied = True
    End Sub
End Class
