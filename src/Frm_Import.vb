' Copies records from a file the user picks, either an older database read through cnn or an Excel
' workbook, into the SQL Server database that the SqlCommand statements write to. Button1_Click
' stores the chosen path and extension and counts Product and Customer_Data rows for the progress
' total. Button2_Click then empties the target tables and copies them table by table, or, for
' products only, copies from the old Product table or hands a workbook to Excel_data. Every insert
' binds its values through AddValues as @p0, @p1 and so on in argument order, and Txt turns nulls
' into empty text. Form-level fields such as sqlstr, i, total, dcn_path, fext and the Excel
' objects carry state between these steps, so Button2_Click relies on what Button1_Click left in
' them.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel

Public Class Frm_Import
    Dim sqlstr, dcn_path As String
    ''' <summary>
    ''' Progress denominator. Button1_Click sets it to the Product count plus the Customer_Data
    ''' count, and the products-only branch of Button2_Click resets it to the Product count alone.
    ''' </summary>
    Dim total, pro_item As Long
    Dim client_rec, supp_rec As Integer
    ''' <summary>
    ''' Running row counter for the progress text in Button2_Click. It is not reset between loops,
    ''' so the product and customer loops count on from one another.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' The workbook branch of Button2_Click replaces this instance with a new one before opening
    ''' the file, and Excel_data quits it when the copy finishes.
    ''' </summary>
    Dim xpp As New Excel.Application
    Dim xwordbook As Excel.Workbook
    Dim xworksheet As Excel.Worksheet
    Dim xrange As Excel.Range

    Dim xlrow As Integer

    Dim fod As New OpenFileDialog
    ''' <summary>
    ''' Extension of the chosen file including its dot, for example ".xlsx". Button2_Click compares
    ''' it with ".xlsx" and ".xls" to choose the workbook path.
    ''' </summary>
    Dim fext As String
    Dim xcn As New OleDbConnection

    ''' <summary>
    ''' Lets the user pick a .db or .xlsx file, remembers its path and extension, passes the path to
    ''' Dbs_old and reads two counts through cnn to size the progress display. Cancel leaves every
    ''' field as it was. For example, 120 counted products and 30 counted clients give total 150 and
    ''' client_rec 30. Count(Client) counts only rows whose Client is not null. Any exception just
    ''' closes cnn, so a failed count leaves total at whatever value it had reached.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            fod.Filter = "Database File|*.db|Excel File|*.xlsx"

            If fod.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

            Else
                TextBox1.Text = fod.FileName
                dcn_path = fod.FileName
                fext = Path.GetExtension(fod.FileName)

                Dbs_old(dcn_path)

                'product
                sqlstr = "Select Count(Product) from [Product]"
                cmdd = New OleDbCommand(sqlstr, cnn)
                ' Connection_old is called after the command is built and before ExecuteReader.
                ' The second query below reuses cnn without calling it again.
                Connection_old()
                drr = cmdd.ExecuteReader
                drr.Read()
                total = drr.Item(0)
                drr.Close()
                cmdd.Dispose()

                'client
                sqlstr = "Select Count(Client) from [Customer_Data]"
                cmdd = New OleDbCommand(sqlstr, cnn)
                drr = cmdd.ExecuteReader
                drr.Read()
                client_rec = drr.Item(0)
                ' The count is added rather than assigned, so total keeps the product count and
                ' grows by the client count.
                total += drr.Item(0)
                drr.Close()
                cmdd.Dispose()
                cnn.Close()
            End If
        Catch ex As Exception
            cnn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies product rows from xrange, which the caller must already have set to the worksheet's
    ''' used range, into Product. Row 1 is skipped, so the sheet's first row is treated as headings,
    ''' and a row whose column 2 is empty is skipped as well. Columns 1 to 13 map in order to Bcode,
    ''' Product, Description, Category, Batch_No, Qty, Pur_Disc, Pur_GST, Discount, Sale_GST,
    ''' S_Price, R_Price and Supplier. The remaining target columns get the fixed values written in
    ''' the statement.
    ''' </summary>
    Sub Excel_data()
        Try
            Connection()

            pb.Value = 0
            ' This local i hides the form-level i, so the counter Button2_Click uses for its
            ' progress text is left unchanged.
            Dim i As Integer
            ' With a heading row and 200 data rows, cnt is 201 and the loop visits rows 2 to 201.
            Dim cnt As Integer = xrange.Rows.Count
            For i = 2 To cnt

                ' .Text is the cell's displayed text, so numbers arrive as they are formatted in
                ' the sheet.
                If xrange.Cells(i, 2).Text <> String.Empty Then
                    ' A row is inserted only when this lookup finds no Product row with the same
                    ' name in the database being filled (an .xlsx source has no old database).
                    sqlstr = "Select * from [Product] where Product = @Product"
                    cmd = New SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@Product", xrange.Cells(i, 2).Text)
                    dr = cmd.ExecuteReader
                    dr.Read()
                    cmd.Dispose()
                    ' HasRows is read before the reader is closed. It is true when the lookup
                    ' returned at least one row.
                    Dim found As Boolean = dr.HasRows : dr.Close()
                    If found = False Then

                        ' @p13 fills both Date and Exp_Date, so each new product gets today as
                        ' both dates.
                        sqlstr = "Insert Into[Product] ([Bcode],[Product],[Description],[Category],[Batch_No],[Qty],[Pur_Disc],[Pur_GST],[Discount],[Sale_GST],[S_Price],[R_Price],[Supplier],[Date],[Exp_Date],[sTotal],[pTotal],[Reorder],[User_name],[Location],[Q_W],[W_Qty],[Schem],[Revise_outlet],[Revise_whouse],[uproduct])Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p13,0,0,0,'admin','0','Nos','0',0,'0','0','-')"
                        cmd = New SqlCommand(sqlstr, cn)
                        ' Columns 1 to 6 and column 13 pass through Txt, which turns a missing
                        ' value into empty text. Columns 7 to 12 go in as the raw .Text value.
                        AddValues(cmd, Txt(xrange.Cells(i, 1).Text), Txt(xrange.Cells(i, 2).Text), Txt(xrange.Cells(i, 3).Text), Txt(xrange.Cells(i, 4).Text), Txt(xrange.Cells(i, 5).Text), Txt(xrange.Cells(i, 6).Text),
                                  xrange.Cells(i, 7).Text, xrange.Cells(i, 8).Text, xrange.Cells(i, 9).Text, xrange.Cells(i, 10).Text, xrange.Cells(i, 11).Text, xrange.Cells(i, 12).Text,
                                  Txt(xrange.Cells(i, 13).Text), Today.Date)
                        cmd.ExecuteNonQuery()
                        cmd.Dispose()
                        ' Progress moves only on inserted rows. Row 51 of a 201-row range gives 51
                        ' / 201 * 100, about 25.4.
                        pb.Value = (i / xrange.Rows.Count) * 100
                    End If
                End If

            Next
            ' These steps run only when the loop finishes without an exception. An exception goes
            ' straight to the message box.
            Me.UseWaitCursor = False
            cn.Close()

            xwordbook.Close()
            xpp.Quit()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces target tables with data from the chosen file. Answering No empties ten tables and
    ''' then copies nine, in the order Product, Product_Cate, Customer_Data, Customer_Acc, Supplier,
    ''' Supplier_Acc, Sales_Detail, Sales_rec and Cash_trans. Answering Yes empties only Product,
    ''' Product_rec and Product_Cate, copies products from the workbook or from the old Product
    ''' table, rebuilds the categories and returns. Each copy reads one source row through drr and
    ''' inserts it with a new SqlCommand before it reads the next.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' A statement that raises an error is skipped and the next one runs, so one bad row does
        ' not end the import. A Read that raises one in a loop's test would go on into the loop's
        ' body for ever, so each loop over the old database first asks that cnn is open. The full
        ' import ends with the last such error in place of its success message.
        On Error Resume Next
        If MsgBox("Do you want to import product item only in database'Yes', to import all data 'No'", MsgBoxStyle.Information + MsgBoxStyle.YesNo Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Me.Cursor = Cursors.WaitCursor
            ' The deletes run before any copy, so the inserts below start from empty tables.
            ' Product_rec is emptied here but not refilled by this method.
            sqlstr = "Delete  from [Product]"
            cmd = New SqlCommand(sqlstr, cn)
            ' Connection() is called once, after the first command is built, and the remaining
            ' deletes reuse cn.
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Product_rec]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Product_Cate]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Customer_Data]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Customer_Acc]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Supplier]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Supplier_acc]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Sales_Detail]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Sales_rec]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Cash_trans]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Else
            ' This is the products-only branch, and only the three product tables are emptied.
            sqlstr = "Delete  from [Product]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Product_rec]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Delete  from [Product_Cate]"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            'item's record
            sqlstr = "Select Count(Product) from [Product]"
            cmdd = New OleDbCommand(sqlstr, cnn)
            Connection_old()
            drr = cmdd.ExecuteReader
            drr.Read()
            ' total now holds the product count alone, replacing the product-plus-client figure
            ' from Button1_Click.
            total = 0
            total = drr.Item(0)
            drr.Close()

            lblitem.Text = "Product Record is being transfer...."

            ' The workbook path expects a sheet named Sheet1 and passes its used range to
            ' Excel_data through xrange. Excel_data calls Connection() and closes cn itself.
            If fext = ".xlsx" Or fext = ".xls" Then
                xpp = New Excel.Application
                xwordbook = xpp.Workbooks.Open(dcn_path)
                xworksheet = xwordbook.Worksheets("Sheet1")
                xrange = xworksheet.UsedRange
                Excel_data()

            Else
                lblitem.Text = "Item's list is being transfer...."

                'product
                sqlstr = "Select * from [Product]"
                cmdd = New OleDbCommand(sqlstr, cnn)
                Connection_old()
                drr = cmdd.ExecuteReader
                Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
                    i += 1
                    lbltotal.Text = "Total Record:" & i & "/" & total
                    ' Percent done is i / total * 100. With total 150 and i at 30, pro_item is 20.
                    pro_item = (i / total) * 100
                    pb.Value = pro_item

                    ' Date and Exp_Date both take @p15, which is today's date. Sale_Gst, Pur_Gst
                    ' and Pur_Disc are set to 0.0 and Location to 'Nil' instead of being copied.
                    sqlstr = "Insert into[Product] ([BCode],[Product],[Description],[Category],[Supplier],[Date],[Exp_Date],[Sale_Gst],[Pur_Gst],[Pur_Disc],[S_Price],[W_Price],[R_Price],[pTotal],[sTotal],[Discount],[Qty],[W_Qty],[Ol_Wr],[Reorder],[User_name],[User_Type],[Batch_No],[Location],[Q_W],[Schem],[uproduct],[PCTCode])Values(@p0,@p1,@p2,@p3,@p4,@p15,@p15,0.0,0.0,0.0,@p5,@p6,@p7,0,0,@p8,@p9,@p10,0,@p11,'admin','Administrator',@p12,'Nil',@p13,0,'-',@p14)"

                    cmd = New SqlCommand(sqlstr, cn)
                    ' Numeric columns such as S_Price and Qty are passed as read, so a null in the
                    ' source stays null. Text columns use ToString, which turns a null into empty
                    ' text.
                    AddValues(cmd, drr.Item("Bcode").ToString, drr.Item("Product").ToString, drr.Item("Description").ToString, drr.Item("Category").ToString, drr.Item("Supplier").ToString,
                              drr.Item("S_Price"), drr.Item("W_Price"), drr.Item("R_price"), drr.Item("Discount"), drr.Item("Qty"), drr.Item("W_Qty"), drr.Item("Reorder"),
                              drr.Item("Batch_No").ToString, drr.Item("Q_W").ToString, drr.Item("PCTCode").ToString, Today.Date)
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()

                Loop
                cmdd.Dispose()
                drr.Close()
            End If

            lblitem.Text = "Item's category is being transfer...."
            ' Category codes are renumbered 1, 2, 3 in read order from the distinct names in
            ' the Product rows just copied. A null category gives one row with empty text.
            sqlstr = "Select Distinct(Category) from [Product]"
            Dim cates As New DataTable
            ' The categories are read back from the target Product table, so they reflect
            ' whichever source filled it just above.
            adp = New SqlDataAdapter(sqlstr, cn)
            Connection()
            adp.Fill(cates)
            Dim cnt As Integer
            For Each cate As DataRow In cates.Rows
                cnt += 1


                ' cnt is an Integer, so its text is joined into the statement, while the category
                ' name goes in as @p0.
                sqlstr = "Insert into[Product_Cate] ([Code],[Category])Values('" & cnt & "',@p0)"

                cmd = New SqlCommand(sqlstr, cn)
                AddValues(cmd, cate("Category").ToString)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next

            cmd.Dispose()
            drr.Close()
            cnn.Close()
            Exit Sub
        End If

        'transfer item record
        lblitem.Text = "Product Record is being transfer...."

        'product
        sqlstr = "Select * from [Product]"
        ' The full import continues here after the ten deletes. The Product copy uses the same
        ' column mapping and fixed values as the products-only branch.
        cmdd = New OleDbCommand(sqlstr, cnn)
        Connection_old()
        drr = cmdd.ExecuteReader
        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
            ' i and total carry on from Button1_Click, whose total counted products plus clients.
            ' The progress text therefore runs across this loop and the customer loop: with 120
            ' products and 30 clients, the products end at 120/150.
            i += 1
            lbltotal.Text = "Total Record:" & i & "/" & total
            pro_item = (i / total) * 100
            pb.Value = pro_item

            sqlstr = "Insert into[Product] ([BCode],[Product],[Description],[Category],[Supplier],[Date],[Exp_Date],[Sale_Gst],[Pur_Gst],[Pur_Disc],[S_Price],[W_Price],[R_Price],[pTotal],[sTotal],[Discount],[Qty],[W_Qty],[Ol_Wr],[Reorder],[User_name],[User_Type],[Batch_No],[Location],[Q_W],[Schem],[uproduct],[PCTCode])Values(@p0,@p1,@p2,@p3,@p4,@p15,@p15,0.0,0.0,0.0,@p5,@p6,@p7,0,0,@p8,@p9,@p10,0,@p11,'admin','Administrator',@p12,'Nil',@p13,0,'-',@p14)"

            cmd = New SqlCommand(sqlstr, cn)
            AddValues(cmd, drr.Item("Bcode").ToString, drr.Item("Product").ToString, drr.Item("Description").ToString, drr.Item("Category").ToString, drr.Item("Supplier").ToString,
                      drr.Item("S_Price"), drr.Item("W_Price"), drr.Item("R_price"), drr.Item("Discount"), drr.Item("Qty"), drr.Item("W_Qty"), drr.Item("Reorder"),
                      drr.Item("Batch_No").ToString, drr.Item("Q_W").ToString, drr.Item("PCTCode").ToString, Today.Date)
            ' Here Connection() is called before every insert. The other copy loops rely on it
            ' having been called earlier.
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()

        Loop
        cmdd.Dispose()
        drr.Close()
        ' cnn is closed after each table group, and Connection_old is called again before the next
        ' group's reader.
        cnn.Close()

        'category
        lblitem.Text = "Item's category is being transfer...."
        sqlstr = "Select * from [Product_Cate]"
        cmdd = New OleDbCommand(sqlstr, cnn)
        Connection_old()
        drr = cmdd.ExecuteReader
        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True

            sqlstr = "Insert into[Product_Cate] ([Code],[Category])Values(@p0,@p1)"

            cmd = New SqlCommand(sqlstr, cn)
            ' Code and Category both pass through Txt, so null values are stored as empty strings.
            AddValues(cmd, Txt(drr.Item("Code")), Txt(drr.Item("Category")))
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Loop
        cmdd.Dispose()
        drr.Close()
        cnn.Close()

        'transfer client
        lblitem.Text = "Customer's record is being transfer...."

        'customer
        sqlstr = "Select * from [Customer_Data] Order by SN"
        ' Rows are read and inserted in SN order. SN itself is not among the copied columns.
        cmdd = New OleDbCommand(sqlstr, cnn)
        Connection_old()
        drr = cmdd.ExecuteReader
        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
            i += 1
            lbltotal.Text = "Total Record:" & i & "/" & total
            ' This loop shares its counter with the product loop, so the last customer brings i up
            ' to total when both counts still hold.
            pro_item = (i / total) * 100
            pb.Value = pro_item
            sqlstr = "Insert Into[Customer_data] ([ID],[Business],[Client],[Contact],[NIC],[Sub_Area],[Area],[Address],[NTN],[Non_Filer],[Whatsapp],[Remarks],[Current_Bal],[Credit_limit],[Bill_Date],[Credit],[Paid_Date],[Last_Paid],[Last_BNo],[Date])Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19)"

            cmd = New SqlCommand(sqlstr, cn)
            ' NIC, NTN, Non_Filer and Whatsapp go through Txt, while Current_Bal, Credit_limit,
            ' Credit and Last_Paid are passed as read. Date is set to today instead of being
            ' copied.
            AddValues(cmd, drr.Item("ID").ToString, drr.Item("Business").ToString, drr.Item("Client").ToString, drr.Item("Contact").ToString, Txt(drr.Item("NIC")),
                      drr.Item("Sub_Area").ToString, drr.Item("Area").ToString, drr.Item("Address").ToString, Txt(drr.Item("NTN")), Txt(drr.Item("Non_Filer")),
                      Txt(drr.Item("Whatsapp")), drr.Item("Remarks").ToString, drr.Item("Current_Bal"), drr.Item("Credit_limit"), drr.Item("Bill_Date").ToString,
                      drr.Item("Credit"), drr.Item("Paid_Date").ToString, drr.Item("Last_Paid"), drr.Item("Last_BNo").ToString, Today.Date)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Loop
        cmdd.Dispose()
        drr.Close()

        sqlstr = "Select * from [Customer_Acc] Order by Num"
        ' Customer_Acc is read on cnn in Num order right after the customer reader closes, without
        ' another Connection_old call.
        cmdd = New OleDbCommand(sqlstr, cnn)
        drr = cmdd.ExecuteReader
        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
            sqlstr = "Insert Into[Customer_acc] ([ID],[Business],[Client],[Category],[Pre_Bal],[Credit],[Debit],[Balance],[Description],[Date],[Remarks],[Cash_Status],[B_No],[FBR_No],[Client_Status],[Counter])Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15)"

            cmd = New SqlCommand(sqlstr, cn)
            ' The source Date goes through Txt, so it is stored from its text form and a null date
            ' becomes empty text.
            AddValues(cmd, drr.Item("ID").ToString, drr.Item("Business").ToString, drr.Item("Client").ToString, drr.Item("Category").ToString,
                      drr.Item("Pre_Bal"), drr.Item("Credit"), drr.Item("Debit"), drr.Item("Balance"), drr.Item("Description").ToString, Txt(drr.Item("Date")),
                      drr.Item("Remarks").ToString, drr.Item("Cash_Status").ToString, drr.Item("B_No").ToString, drr.Item("FBR_No").ToString,
                      drr.Item("Client_Status").ToString, drr.Item("Counter").ToString)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Loop
        cmdd.Dispose()
        drr.Close()
        cnn.Close()

        'supplier
        lblitem.Text = "Supplier's record is being transfer...."
        sqlstr = "Select * from [Supplier]"
        cmdd = New OleDbCommand(sqlstr, cnn)
        Connection_old()
        drr = cmdd.ExecuteReader
        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
            sqlstr = "Insert Into[Supplier] ([ID],[Company],[Supplier_Name],[Region],[Area],[Address],[Fax_No],[Mob],[Tel_No],[Email],[NTN],[Current_Bal],[Last_Paid],[Date])Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13)"
            cmd = New SqlCommand(sqlstr, cn)
            ' Only Area goes through Txt. The other text columns use ToString, and Current_Bal and
            ' Last_Paid are passed as read.
            AddValues(cmd, drr.Item("ID").ToString, drr.Item("Company").ToString, drr.Item("Supplier_Name").ToString, drr.Item("Region").ToString, Txt(drr.Item("Area")),
                      drr.Item("Address").ToString, drr.Item("Fax_No").ToString, drr.Item("Mob").ToString, drr.Item("Tel_No").ToString, drr.Item("Email").ToString,
                      drr.Item("NTN").ToString, drr.Item("Current_Bal"), drr.Item("Last_Paid"), drr.Item("Date").ToString)
            cmd.ExecuteNonQuery()
            cmd.Dispose()

        Loop

        lblitem.Text = "All data have been transferred successfully"
        cmdd.Dispose()
        drr.Close()

        cmd = New SqlCommand(sqlstr, cn)

        sqlstr = "Select * from [Supplier_Acc]"
        cmdd = New OleDbCommand(sqlstr, cnn)
        drr = cmdd.ExecuteReader
        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
            sqlstr = "Insert Into[Supplier_Acc] ([ID],[Company],[Supplier],[Pre_Bal],[Credit],[Debit],[Balance],[Date],[User_Name],[Invoice],[Cash_Status],[Remarks],[Counter])Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12)"
            cmd = New SqlCommand(sqlstr, cn)
            ' The source column User fills User_Name and invoice fills Invoice. Values reach
            ' target columns only by their position in the Values list.
            AddValues(cmd, drr.Item("ID").ToString, drr.Item("Company").ToString, drr.Item("Supplier").ToString, drr.Item("Pre_Bal"), drr.Item("credit"),
                      drr.Item("Debit"), drr.Item("Balance"), Txt(drr.Item("Date")), drr.Item("User").ToString, drr.Item("invoice").ToString,
                      drr.Item("Cash_Status").ToString, drr.Item("Remarks").ToString, drr.Item("Counter").ToString)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Loop

        lblitem.Text = "Suppliers Data have been transferred successfully"
        cmdd.Dispose()

        cmd.Dispose()

        lblitem.Text = "Suppliers Data have been transferred successfully"
        cmdd.Dispose()
        drr.Close()
        cnn.Close()

        'sales detail
        lblitem.Text = "Sale's record is being transfer...."
        sqlstr = "Select * from [Sales_Detail] Order by SN"
        cmdd = New OleDbCommand(sqlstr, cnn)
        Connection_old()
        drr = cmdd.ExecuteReader

        ' Pre_Bal and Schm_GST are the only Sales_Detail columns whose nulls are replaced by 0.
        ' The other numeric columns keep their nulls.
        Dim prebal3, schm As New Double

        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
            ' IIf evaluates both arms, so drr.Item is read even when the value is null. A null
            ' Pre_Bal gives 0.
            prebal3 = IIf(IsDBNull(drr.Item("Pre_Bal")), 0, drr.Item("Pre_Bal"))
            schm = IIf(IsDBNull(drr.Item("Schm_GST")), 0, drr.Item("Schm_GST"))
            ' The column list and the AddValues arguments must stay in step, because @pN is the
            ' Nth argument counted from zero.
            sqlstr = "Insert into[Sales_Detail] ([FB_No],[Code],[Product],[Description],[Category],[Qty],[Discount],[DiscP],[GST],[GSTP],[S_Price],[R_Price],[Disc_Rate],[W_Price],[pTotal],[Sale_Date],[sTotal],[Paid],[Change],[User_name],[Counter],[B_No],[User_Type],[Currency],[Client_ID],[Client_Name],[C_Category],[C_Bal],[Q_W],[Batch_No],[Location],[time],[AC_Status],[Schem],[Schm_GST],[Supplier],[Uproduct],[Salesman],[Pre_Bal],[C_Address],[Commission],[PR],[PCTCode])Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29,@p30,@p31,@p32,@p33,@p34,@p35,@p36,@p37,@p38,@p39,@p40,@p41,@p42)"

            cmd = New SqlCommand(sqlstr, cn)
            AddValues(cmd, drr.Item("FB_No").ToString, drr.Item("Code").ToString, drr.Item("Product").ToString, drr.Item("Description").ToString, drr.Item("Category").ToString,
                      drr.Item("Qty"), drr.Item("Discount"), drr.Item("DiscP"), drr.Item("GST"), drr.Item("GSTP"), drr.Item("S_Price"), drr.Item("R_Price"),
                      drr.Item("Disc_Rate"), drr.Item("W_price"), drr.Item("pTotal"), Txt(drr.Item("Sale_Date")), drr.Item("sTotal"), drr.Item("Paid"), drr.Item("Change"),
                      drr.Item("User").ToString, drr.Item("Counter").ToString, drr.Item("B_No").ToString, drr.Item("User_Type").ToString, drr.Item("Currency").ToString,
                      drr.Item("Client_ID").ToString, drr.Item("Client_Name").ToString, drr.Item("C_Category").ToString, drr.Item("C_Bal"), drr.Item("Q_W").ToString,
                      drr.Item("Batch_No").ToString, drr.Item("Location").ToString, Txt(drr.Item("time")), drr.Item("AC_Status").ToString, drr.Item("Schem"), schm,
                      drr.Item("Supplier").ToString, drr.Item("uproduct").ToString, drr.Item("Salesman").ToString, prebal3, drr.Item("C_Address").ToString,
                      drr.Item("Commission"), drr.Item("PR"), drr.Item("PCTCode").ToString)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Loop
        cmdd.Dispose()
        drr.Close()

        sqlstr = "Select * from [Sales_rec] Order by SN"
        cmdd = New OleDbCommand(sqlstr, cnn)
        Connection_old()
        drr = cmdd.ExecuteReader

        Dim schm1, refund, onl As Double
        Dim gstp As Integer
        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
            schm1 = IIf(IsDBNull(drr.Item("Schm_GST")), 0, drr.Item("Schm_GST"))
            refund = IIf(IsDBNull(drr.Item("Re_Amount")), 0, drr.Item("Re_Amount"))
            onl = IIf(IsDBNull(drr.Item("Online")), 0, drr.Item("Online"))
            ' gstp is an Integer, so a fractional GSTP is rounded half to even: 16.5 becomes 16
            ' and 17.5 becomes 18.
            gstp = IIf(IsDBNull(drr.Item("GSTP")), 0, drr.Item("GSTP"))
            sqlstr = "Insert into[Sales_rec] ([FB_No],[B_No],[Discount],[DiscP],[sGST],[GSTP],[pTotal],[sTotal],[Paid],[Change],[Save],[User_Name],[Counter],[User_Type],[Currency],[Client_ID],[Client_Name],[C_Category],[Pre_Bal],[C_Bal],[Sale_Date],[Q_W],[Date],[Status],[Method],[AC_Status],[Time],[Schem],[Schm_GST],[Supplier],[Commission],[Serial_No],[Adv_Tax],[Online],[Payment_Mode],[Salesman])Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29,@p30,@p31,@p32,@p33,@p34,@p35)"

            cmd = New SqlCommand(sqlstr, cn)
            ' Sale_Date, Date, Time and Payment_Mode pass through Txt. onl and schm1 supply Online
            ' and Schm_GST with nulls already turned into 0.
            AddValues(cmd, drr.Item("FB_No").ToString, drr.Item("B_No").ToString, drr.Item("Discount"), drr.Item("DiscP"), drr.Item("sGST"), gstp,
                      drr.Item("pTotal"), drr.Item("sTotal"), drr.Item("Paid"), drr.Item("Change"), drr.Item("Save"), drr.Item("User").ToString,
                      drr.Item("Counter").ToString, drr.Item("User_Type").ToString, drr.Item("Currency").ToString, drr.Item("Client_ID").ToString,
                      drr.Item("Client_Name").ToString, drr.Item("C_Category").ToString, drr.Item("Pre_Bal"), drr.Item("C_Bal"), Txt(drr.Item("Sale_Date")),
                      drr.Item("Q_W").ToString, Txt(drr.Item("Date")), drr.Item("Status").ToString, drr.Item("Method").ToString, drr.Item("AC_Status").ToString,
                      Txt(drr.Item("Time")), drr.Item("Schem"), schm1, drr.Item("Supplier").ToString, drr.Item("Commission"), drr.Item("Serial_No").ToString,
                      drr.Item("Adv_Tax"), onl, Txt(drr.Item("Payment_Mode")), drr.Item("Salesman").ToString)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Loop
        cmdd.Dispose()
        drr.Close()
        cnn.Close()

        'cash trans
        sqlstr = "Select * from [Cash_trans]"
        cmdd = New OleDbCommand(sqlstr, cnn)
        Connection_old()
        drr = cmdd.ExecuteReader
        Do While cnn.State = ConnectionState.Open AndAlso drr.Read = True
            sqlstr = "Insert Into[Cash_trans] ([Category],[Name],[Cash],[Description],[Credit],[Debit],[Date],[Cash_Status],[Remarks],[Counter])Values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9)"

            cmd = New SqlCommand(sqlstr, cn)
            ' Cash_trans is copied without any ordering, and its Date goes through Txt as in the
            ' account tables.
            AddValues(cmd, drr.Item("Category").ToString, drr.Item("Name").ToString, drr.Item("Cash"), drr.Item("Description").ToString, drr.Item("Credit"),
                      drr.Item("Debit"), Txt(drr.Item("Date")), drr.Item("Cash_Status").ToString, drr.Item("Remarks").ToString, drr.Item("Counter").ToString)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Loop
        cmdd.Dispose()
        drr.Close()
        lblitem.Text = "All data have been transferred successfully"
        ' Both connections are closed and the cursor is restored before the result message.
        cn.Close()
        cnn.Close()
        Me.Cursor = Cursors.Default
        If Err.Number = 0 Then
            MsgBox("Action has been successed", MsgBoxStyle.Information)
        Else
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End If
    End Sub
    Private Sub Frm_Import_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Shared Sub AddValues(command As SqlCommand, ParamArray values() As Object)
        For n As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("@p" & n, If(values(n), DBNull.Value))
        Next
    End Sub

    ''' <summary>
    ''' Turns Nothing or DBNull into empty text and any other value into its CStr text. A null
    ''' source column is therefore stored as an empty string instead of null, and a date becomes its
    ''' text form.
    ''' </summary>
    Private Shared Function Txt(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return CStr(value)
    End Function

End Class
