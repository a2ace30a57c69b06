Imports System.Data.SqlClient

''' <summary>
''' Product and stock purchase entry. A line (barcode, name, category, supplier, prices, quantity,
''' dates) is added to the user's pending list in Temp_Stock, shown in DataGridView2 with its running
''' totals. Save moves the list into Product (a new product, or stock added to the product with the
''' same barcode) and Product_rec. Print Bill prints the pending list through
''' frmPOSReceipt.Stock_Pur, headed by the invoice no (TextBox16) and supplier (ComboBox4).
''' </summary>
Public Class FrmProd
    ''' <summary>
    ''' Query text shared by the handlers; each one sets it just before building its command, and
    ''' Button2_Click sets it per pending line to either the update or the insert.
    ''' </summary>
    Dim sqlstr As String
    ''' <summary>
    ''' Category codes kept parallel to ComboBox1.Items: both are filled in the same loop in
    ''' ComboBox1_GotFocus, so index i of the combo's list matches cate_code(i), which
    ''' ComboBox1_SelectedIndexChanged relies on.
    ''' </summary>
    Dim cate_code As New List(Of String)

    Private Sub FrmProd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' uname also keys the Temp_Stock rows, so the pending list belongs to the logged-in user,
        ' and lines left from an earlier session show up again here.
        lbluser.Text = uname
        Load_stock()
    End Sub
    ''' <summary>
    ''' Fills DataGridView2 with the user's pending lines; cell 0 is SN.
    ''' </summary>
    Sub Load_stock()
        Try
            Dim dt As New DataTable
            ' Ordering by SN keeps the lines in entry order, and SN comes first so
            ' DataGridView2_KeyDown can read it as Cells(0).
            sqlstr = "Select [SN],[Bcode],[Product],[Category],[Supplier],[Qty],[Schem],[S_price],[Pur_Disc],[Pur_GST],[pTotal],[R_Price],[Exp_Date] from [Temp_Stock] where User_name =@user Order by SN"
            adp = New SqlDataAdapter(sqlstr, cn)
            ' Concatenating with "" turns a Nothing uname into an empty string, so the parameter
            ' always gets a string value.
            adp.SelectCommand.Parameters.AddWithValue("@user", uname & "")
            Connection()
            adp.Fill(dt)
            DataGridView2.DataSource = dt
            adp.Dispose()
            cn.Close()
            ' Totals come from the DataTable rather than the grid; Val gives 0 for an empty or
            ' null cell. For example, lines with Qty 5 and 3 and pTotal 500 and 300 show "Pending
            ' Stock: 2 items, Qty 8, Total 800".
            Dim tqty, ttotal As Double
            For Each row As DataRow In dt.Rows
                tqty += Val(row("Qty").ToString)
                ttotal += Val(row("pTotal").ToString)
            Next
            GroupBox2.Text = "Pending Stock: " & dt.Rows.Count & " items, Qty " & tqty & ", Total " & ttotal
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Value = quantity x purchase price; the purchase discount % comes off it and the purchase GST %
    ''' goes on the rest.
    ''' </summary>
    Sub Item_total()
        ' GST is charged after the discount. For example, qty 10 at price 50 with 5% discount and
        ' 17% GST gives value 500 and discount 25, so the total is 475 + 80.75 = 555.75.
        Dim value As Double = Val(TextBox8.Text) * Val(TextBox10.Text)
        Dim disc As Double = value * Val(TextBox11.Text) / 100
        ' The results live only in these labels; Button1_Click reads lblidisc and lblitotal back
        ' with Val, which is why it calls Item_total first.
        lblvalue.Text = value
        lblidisc.Text = disc
        lblitotal.Text = (value - disc) + (value - disc) * Val(TextBox12.Text) / 100
    End Sub
    Sub Clear_entry()
        ' Text fields are emptied, while number boxes go back to "0" so Val and the totals see
        ' numbers. TextBox16 (invoice) and ComboBox4 (bill supplier) are not reset, so they carry
        ' over to the next line of the same bill.
        For Each t As TextBox In {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox7}
            t.Clear()
        Next
        For Each t As TextBox In {TextBox6, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15}
            t.Text = "0"
        Next
        ComboBox1.Text = String.Empty
        ComboBox2.Text = String.Empty
        lblcateno.Text = "-"
        lblloc.Text = "-"
        ' Recomputes the total labels from the zeroed boxes, so they show 0.
        Item_total()
    End Sub

    ''' <summary>
    ''' A known barcode brings the product's details and its stock in hand (lblloc).
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' This runs on every keystroke, so each character typed queries Product; a partial barcode
        ' usually matches nothing and shows "New". Errors here are swallowed and only the
        ' connection is closed.
        Try
            sqlstr = "Select * from [Product] where BCode =@code"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@code", TextBox1.Text)
            Connection()
            dr = cmd.ExecuteReader
            ' Only the first matching row is used. Setting TextBox10 fires TextBox10_TextChanged,
            ' so the totals follow the loaded price, and setting TextBox2 fires
            ' TextBox2_TextChanged, which exits because TextBox1 is not empty.
            If dr.Read() Then
                TextBox2.Text = dr("Product").ToString
                TextBox3.Text = dr("Code").ToString
                TextBox4.Text = dr("Description").ToString
                ComboBox1.Text = dr("Category").ToString
                ComboBox2.Text = dr("Supplier").ToString
                TextBox10.Text = Val(dr("S_Price").ToString)
                TextBox13.Text = Val(dr("R_Price").ToString)
                TextBox14.Text = Val(dr("w_Price").ToString)
                TextBox15.Text = Val(dr("Sale_GST").ToString)
                lblloc.Text = Val(dr("Qty").ToString)
            Else
                ' "New" marks a barcode with no Product row; Button2_Click will insert such a line
                ' as a new product.
                lblloc.Text = "New"
            End If
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' With no barcode typed, a name that is already a product brings that product.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' The lookup by name runs only with an empty barcode. This guard also stops
        ' TextBox1_TextChanged's write to TextBox2 from coming back here.
        If TextBox1.Text <> String.Empty Then Exit Sub
        Try
            Dim code As String = String.Empty
            sqlstr = "Select [BCode] from [Product] where Product =@product"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@product", TextBox2.Text)
            Connection()
            dr = cmd.ExecuteReader
            If dr.Read() Then code = dr("BCode").ToString
            dr.Close()
            cmd.Dispose()
            cn.Close()
            ' Assigned only after the reader and connection are closed, because the assignment
            ' runs TextBox1_TextChanged at once, and that handler reuses the shared cmd, dr and cn
            ' to fill the other fields.
            If code <> String.Empty Then TextBox1.Text = code
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    Private Sub Next_box(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown, TextBox2.KeyDown, TextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key also cancels the KeyPress event, so the Enter character never
            ' reaches the box.
            e.SuppressKeyPress = True
            SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    ''' <summary>
    ''' A product name starts with a capital letter.
    ''' </summary>
    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Only the character typed at position 0 is uppercased, so typing "sugar" gives "Sugar";
        ' later characters are left as typed.
        If TextBox2.SelectionStart = 0 Then e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub
    Private Sub Text_key(sender As Object, e As KeyPressEventArgs) Handles TextBox4.KeyPress, TextBox5.KeyPress, TextBox7.KeyPress, ComboBox1.KeyPress, ComboBox2.KeyPress, DateTimePicker1.KeyPress, DateTimePicker2.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' The arguments move forward in tab order, tab stops only, into nested controls, and
            ' wrap after the last control.
            SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    ''' <summary>
    ''' Number boxes take digits, a point and Backspace; Enter moves on.
    ''' </summary>
    Private Sub Num_key(sender As Object, e As KeyPressEventArgs) Handles TextBox6.KeyPress, TextBox8.KeyPress, TextBox9.KeyPress, TextBox10.KeyPress, TextBox11.KeyPress, TextBox12.KeyPress, TextBox13.KeyPress, TextBox14.KeyPress, TextBox15.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SelectNextControl(sender, True, True, True, True)
        ElseIf Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or Asc(e.KeyChar) = 8) Then
            e.Handled = True
        End If
    End Sub
    Private Sub Num_enter(sender As Object, e As EventArgs) Handles TextBox8.Enter, TextBox9.Enter, TextBox10.Enter, TextBox11.Enter, TextBox12.Enter, TextBox13.Enter, TextBox14.Enter, TextBox15.Enter, TextBox3.GotFocus
        ' sender is an Object, so SelectAll is late-bound; selecting all lets typing replace the
        ' "0" default. TextBox3 is hooked through GotFocus instead of Enter.
        sender.SelectAll()
    End Sub
    Private Sub Num_leave(sender As Object, e As EventArgs) Handles TextBox6.Leave, TextBox8.Leave, TextBox9.Leave, TextBox10.Leave, TextBox11.Leave, TextBox12.Leave, TextBox13.Leave, TextBox14.Leave, TextBox15.Leave
        ' A box left empty goes back to "0", and the totals are recomputed after leaving any
        ' number box, including TextBox6 (reorder), which does not affect them.
        If sender.Text = String.Empty Then sender.Text = "0"
        Item_total()
    End Sub
    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        ' Recalculating on each change makes a price filled in by the barcode lookup update the
        ' totals immediately.
        Item_total()
    End Sub
    ''' <summary>
    ''' The item code defaults to the barcode, the description to the name.
    ''' </summary>
    Private Sub TextBox3_Leave(sender As Object, e As EventArgs) Handles TextBox3.Leave
        ' Button1_Click applies the same barcode default at insert time, in case this box was
        ' never focused.
        If TextBox3.Text = String.Empty Then TextBox3.Text = TextBox1.Text
    End Sub
    Private Sub TextBox4_Leave(sender As Object, e As EventArgs) Handles TextBox4.Leave
        If TextBox4.Text = String.Empty Then TextBox4.Text = TextBox2.Text
    End Sub
    Private Sub ComboBox1_GotFocus(sender As Object, e As EventArgs) Handles ComboBox1.GotFocus
        ' The category list is rebuilt from Product_Cate each time the combo gets focus; the text
        ' is saved in t and put back after the items are cleared.
        Try
            Dim t As String = ComboBox1.Text
            sqlstr = "Select [Code],[Category] from [Product_Cate]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            ComboBox1.Items.Clear()
            cate_code.Clear()
            Do While dr.Read
                ComboBox1.Items.Add(dr("Category").ToString)
                cate_code.Add(dr("Code").ToString)
            Loop
            dr.Close()
            cmd.Dispose()
            cn.Close()
            ComboBox1.Text = t
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' A category typed rather than picked has SelectedIndex -1 and leaves lblcateno as it was;
        ' the bound check keeps the index inside cate_code.
        If ComboBox1.SelectedIndex > -1 And ComboBox1.SelectedIndex < cate_code.Count Then lblcateno.Text = cate_code(ComboBox1.SelectedIndex)
    End Sub
    Private Sub ComboBox2_GotFocus(sender As Object, e As EventArgs) Handles ComboBox2.GotFocus
        ' Same reload-and-restore pattern as ComboBox1_GotFocus, with no codes kept.
        Try
            Dim t As String = ComboBox2.Text
            sqlstr = "Select [Company] from [Supplier]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            ComboBox2.Items.Clear()
            Do While dr.Read
                ComboBox2.Items.Add(dr("Company").ToString)
            Loop
            dr.Close()
            cmd.Dispose()
            cn.Close()
            ComboBox2.Text = t
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The bill's supplier (ComboBox4) follows the first line's supplier.
    ''' </summary>
    Private Sub ComboBox2_Leave(sender As Object, e As EventArgs) Handles ComboBox2.Leave
        ' Fills ComboBox4 only while it is empty, so the first line's supplier stays for the bill
        ' until the user changes it.
        If ComboBox4.Text = String.Empty Then ComboBox4.Text = ComboBox2.Text
    End Sub

    ''' <summary>
    ''' Adds the entered line to the pending list.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A quantity that is empty or 0 (Val gives 0) is rejected, as is a line without a name.
        If TextBox2.Text = String.Empty Or Val(TextBox8.Text) = 0 Then
            MsgBox("Enter the product name and quantity", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Recomputed so lblidisc and lblitotal match the current boxes even if no Leave event
        ' fired since the last edit.
        Item_total()
        Try
            sqlstr = "Insert into [Temp_Stock]([Code],[Bcode],[Product],[Description],[Category],[Supplier],[Date],[Exp_Date],[Sale_GST],[Pur_GST],[Pur_Disc],[S_price],[w_price],[R_Price],[Discount],[pTotal],[sTotal],[Qty],[Schem],[Reorder],[Batch_No],[Invoice],[Q_W],[User_name])" _
            & "Values(@code,@bcode,@product,@desc,@cate,@supplier,@date,@exp,@sgst,@pgst,@pdisc,@sprice,@wprice,@rprice,@disc,@ptotal,@stotal,@qty,@schem,@reorder,@batch,@invoice,@qw,@user)"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@code", IIf(TextBox3.Text = String.Empty, TextBox1.Text, TextBox3.Text))
            cmd.Parameters.AddWithValue("@bcode", TextBox1.Text)
            cmd.Parameters.AddWithValue("@product", TextBox2.Text)
            cmd.Parameters.AddWithValue("@desc", TextBox4.Text)
            cmd.Parameters.AddWithValue("@cate", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@supplier", ComboBox2.Text)
            cmd.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@exp", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@sgst", Val(TextBox15.Text))
            cmd.Parameters.AddWithValue("@pgst", Val(TextBox12.Text))
            cmd.Parameters.AddWithValue("@pdisc", Val(TextBox11.Text))
            cmd.Parameters.AddWithValue("@sprice", Val(TextBox10.Text))
            cmd.Parameters.AddWithValue("@wprice", Val(TextBox14.Text))
            cmd.Parameters.AddWithValue("@rprice", Val(TextBox13.Text))
            cmd.Parameters.AddWithValue("@disc", Val(lblidisc.Text))
            cmd.Parameters.AddWithValue("@ptotal", Val(lblitotal.Text))
            ' sTotal is quantity times retail price (TextBox13), for example 10 x 60 = 600; pTotal
            ' is the purchase total after discount and GST.
            cmd.Parameters.AddWithValue("@stotal", Val(TextBox8.Text) * Val(TextBox13.Text))
            cmd.Parameters.AddWithValue("@qty", Val(TextBox8.Text))
            cmd.Parameters.AddWithValue("@schem", Val(TextBox9.Text))
            cmd.Parameters.AddWithValue("@reorder", Val(TextBox6.Text))
            cmd.Parameters.AddWithValue("@batch", TextBox5.Text)
            cmd.Parameters.AddWithValue("@invoice", TextBox16.Text)
            cmd.Parameters.AddWithValue("@qw", TextBox7.Text)
            ' The user name ties the line to this login; Load_stock, Button2_Click and the
            ' Product_rec copy all filter on it.
            cmd.Parameters.AddWithValue("@user", uname & "")
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
            ' On failure the entered line stays on screen for another try; the reload and clearing
            ' run only after a successful insert.
            Exit Sub
        End Try
        Load_stock()
        Clear_entry()
        TextBox1.Focus()
    End Sub
    ''' <summary>
    ''' Delete removes the selected pending line.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyDown
        ' The row is deleted by its SN from cell 0. A failed delete is ignored, and the list is
        ' reloaded either way.
        If e.KeyCode <> Keys.Delete Or DataGridView2.CurrentRow Is Nothing Then Exit Sub
        Try
            sqlstr = "Delete from [Temp_Stock] where SN =@sn"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@sn", DataGridView2.CurrentRow.Cells(0).Value)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
        Load_stock()
    End Sub
    ''' <summary>
    ''' Saves the pending list: a barcode already in Product gets the quantity added and the new
    ''' prices, any other line becomes a new product; every line goes into Product_rec.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Steps run in order on one open connection: read the lines, update or insert Product per
        ' line, copy all lines to Product_rec, then empty Temp_Stock. An exception partway keeps
        ' the Product changes already made, and the pending lines stay.
        Try
            Dim dt As New DataTable
            sqlstr = "Select * from [Temp_Stock] where User_name =@user"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", uname & "")
            Connection()
            adp.Fill(dt)
            adp.Dispose()
            For Each row As DataRow In dt.Rows
                cmd = New SqlCommand("Select [SN] from [Product] where BCode =@code", cn)
                cmd.Parameters.AddWithValue("@code", row("Bcode").ToString)
                dr = cmd.ExecuteReader
                Dim found As Boolean = dr.Read()
                ' The reader is closed before the next command runs on the same connection, since
                ' SqlClient allows one open reader per connection unless multiple active result
                ' sets are enabled.
                dr.Close()
                cmd.Dispose()
                If found Then
                    ' IIF treats a null Qty or Schem as 0, so a stock of 20 plus a line of 5 gives
                    ' 25 rather than null. Prices and expiry take the line's values, and other
                    ' columns are untouched.
                    sqlstr = "Update [Product] Set [Qty]=IIF([Qty] IS Null,0,[Qty]) + @qty,[Schem]=IIF([Schem] IS Null,0,[Schem]) + @schem,[S_Price]=@sprice,[R_Price]=@rprice,[w_Price]=@wprice,[Exp_Date]=@exp where BCode =@code"
                Else
                    ' A new product is copied from its Temp_Stock row by SN, with the invoice
                    ' taken from TextBox16 at save time. A later line with the same barcode in
                    ' this save finds that row and adds to it.
                    sqlstr = "Insert into [Product]([Code],[BCode],[Product],[Description],[Category],[Supplier],[Date],[Exp_Date],[Sale_GST],[Pur_GST],[Pur_Disc],[S_Price],[w_Price],[R_Price],[pTotal],[sTotal],[Qty],[Schem],[Reorder],[Batch_No],[Invoice],[Q_W])" _
                    & " Select [Code],[Bcode],[Product],[Description],[Category],[Supplier],[Date],[Exp_Date],[Sale_GST],[Pur_GST],[Pur_Disc],[S_price],[w_price],[R_Price],[pTotal],[sTotal],[Qty],[Schem],[Reorder],[Batch_No],@invoice,[Q_W] from [Temp_Stock] where SN =@sn"
                End If
                cmd = New SqlCommand(sqlstr, cn)
                ' Both statements receive all nine parameters, and each uses only the ones it
                ' names.
                cmd.Parameters.AddWithValue("@qty", row("Qty"))
                cmd.Parameters.AddWithValue("@schem", row("Schem"))
                cmd.Parameters.AddWithValue("@sprice", row("S_price"))
                cmd.Parameters.AddWithValue("@rprice", row("R_Price"))
                cmd.Parameters.AddWithValue("@wprice", row("w_price"))
                cmd.Parameters.AddWithValue("@exp", row("Exp_Date"))
                cmd.Parameters.AddWithValue("@code", row("Bcode").ToString)
                cmd.Parameters.AddWithValue("@sn", row("SN"))
                cmd.Parameters.AddWithValue("@invoice", TextBox16.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            ' One statement copies every pending line of this user into Product_rec, mapping
            ' User_name to User and taking the invoice from TextBox16.
            sqlstr = "Insert into [Product_rec]([Code],[BCode],[Product],[Description],[Category],[Supplier],[Date],[Exp_Date],[Sale_GST],[Pur_GST],[Pur_Disc],[S_Price],[w_Price],[R_Price],[Discount],[pTotal],[sTotal],[Qty],[Schem],[Batch_No],[Invoice],[Q_W],[User])" _
            & " Select [Code],[Bcode],[Product],[Description],[Category],[Supplier],[Date],[Exp_Date],[Sale_GST],[Pur_GST],[Pur_Disc],[S_price],[w_price],[R_Price],[Discount],[pTotal],[sTotal],[Qty],[Schem],[Batch_No],@invoice,[Q_W],[User_name] from [Temp_Stock] where User_name =@user"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@user", uname & "")
            cmd.Parameters.AddWithValue("@invoice", TextBox16.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cmd = New SqlCommand("Delete from [Temp_Stock] where User_name =@user", cn)
            cmd.Parameters.AddWithValue("@user", uname & "")
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
        ' After a successful save Temp_Stock has no lines for this user, so the list shows 0
        ' items.
        Load_stock()
    End Sub
    ''' <summary>
    ''' Purchase bill of the pending list.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The flag is cleared on frmPOSReceipt before Stock_Pur builds the bill from the pending
        ' list.
        frmPOSReceipt.dp_stock_prt = False
        frmPOSReceipt.Stock_Pur()
        frmPOSReceipt.Show()
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Resets only the entry fields; the pending list in Temp_Stock is not touched.
        Clear_entry()
        TextBox1.Focus()
    End Sub
End Class
