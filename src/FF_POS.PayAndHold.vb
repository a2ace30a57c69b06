Imports System.Data.SqlClient

Partial Public Class FF_POS
    Inherits Form

    ''' <summary>
    ''' Pays the order: FBR number and QR code, the bill's Sales_rec row, its Sales_Detail lines and
    ''' receipt (Post_bill), stock deduction, then the user's Temp_Bill is cleared for the next bill.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only an empty box stops payment here; "0", which the reset at the end of this handler
        ' writes back, passes this check.
        If txtpaid.Text = "" Then MsgBox("Please Enter Value", MsgBoxStyle.Information) : Exit Sub
        ' The grid shows what Load_bill last loaded, so zero rows stops the handler before any FBR
        ' call, QR code or Sales_rec row is made.
        If DataGridView3.Rows.Count = 0 Then
            MsgBox("Bill could not be generated", MsgBoxStyle.Critical, "Bill Generating Error...")
            Exit Sub
        End If
        ' The order matters: Bill_rec, Post_bill and Stock_deduction read the form's totals and
        ' the user's Temp_Bill lines, and Clear_items deletes those lines, so it must run after
        ' them or no stock would be deducted.
        If ufbr = True Then Fbrinv()
        Qrcode()
        Save_qrcode()
        Bill_rec()
        Post_bill()
        Stock_deduction()
        Clear_items()
        ' Bill_No runs after Bill_rec has stored today's row, so it yields the next number;
        ' Load_bill then shows the now empty order.
        Bill_No()
        Load_bill()
        ' Setting txtpaid raises txtpaid_TextChanged, which recomputes txtbal. Setting
        ' SelectedIndex to 0 raises cmbpaymode_SelectedIndexChanged only if the index changes, and
        ' that handler may rewrite txtpaid.
        txtpaid.Text = "0"
        txtserivce.Text = "0"
        txtcustomer.Text = "M/S:"
        cmbpaymode.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Stores one header row for the bill from the form's boxes. Each amount goes through Val, so
    ''' an empty or non-numeric box is stored as 0; for example, Val("12abc") gives 12. Ac_Status is
    ''' always written as 'OPEN'.
    ''' </summary>
    Sub Bill_rec()
        Try
            sqlstr = "Insert into [Sales_rec]([FB_No],[B_No],[sGST],[Adv_Tax],[Discount],[pTotal],[sTotal],[Paid],[Change],[Sale_Date],[Date],[Time],[Counter],[User_name],[User_Type],[Ac_Status],[Client_Name],[Payment_Mode],[Commission],[Save],[Method])" _
            & "Values(@FB_No,@B_No,@sGST,@Adv_Tax,@Discount,@pTotal,@sTotal,@Paid,@Change,@Sale_Date,@Date,@Time,@Counter,@User_name,@User_Type,'OPEN',@Client_Name,@Payment_Mode,@Commission,@Save,@Method)"
            ' sqlstr, cmd and cn are not local, so every method here reuses them in turn.
            ' Parameters are bound before Connection() is called, and cn is closed again after the
            ' command runs.
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@FB_No", ToolStripfbr.Text)
            cmd.Parameters.AddWithValue("@B_No", ToolStripTextBox1.Text)
            cmd.Parameters.AddWithValue("@sGST", Val(txtgst.Text))
            cmd.Parameters.AddWithValue("@Adv_Tax", Val(txtadv.Text))
            cmd.Parameters.AddWithValue("@Discount", Val(txtdisc.Text))
            cmd.Parameters.AddWithValue("@pTotal", Val(ToolStripTCA.Text))
            cmd.Parameters.AddWithValue("@sTotal", Val(txtgtotal.Text))
            cmd.Parameters.AddWithValue("@Paid", Val(txtpaid.Text))
            cmd.Parameters.AddWithValue("@Change", Val(txtbal.Text))
            ' Bill_No counts today's bills by Sale_Date, so it is stored as today's date.
            cmd.Parameters.AddWithValue("@Sale_Date", Today.Date)
            cmd.Parameters.AddWithValue("@Date", Today.Date)
            ' The time is stored as short-time text, not as a date value.
            cmd.Parameters.AddWithValue("@Time", TimeOfDay.ToShortTimeString)
            cmd.Parameters.AddWithValue("@Counter", ToolStripcounter.Text)
            ' Concatenating with "" turns a Nothing user into an empty string, so the parameter is
            ' never given Nothing.
            cmd.Parameters.AddWithValue("@User_name", uuser & "")
            cmd.Parameters.AddWithValue("@User_Type", ToolStriplevel.Text)
            cmd.Parameters.AddWithValue("@Client_Name", txtcustomer.Text)
            cmd.Parameters.AddWithValue("@Payment_Mode", cmbpaymode.Text)
            cmd.Parameters.AddWithValue("@Commission", Val(ToolStripcommission.Text))
            ' The gst flag sets both columns together: True gives Save 1 and Method "GST", and
            ' False gives 0 and "NGST".
            cmd.Parameters.AddWithValue("@Save", IIf(gst = False, 0, 1))
            cmd.Parameters.AddWithValue("@Method", IIf(gst = True, "GST", "NGST"))
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' FF_POS adds lines without touching stock, so the sold quantities leave stock when the bill is
    ''' paid.
    ''' </summary>
    Sub Stock_deduction()
        Dim dt As New DataTable
        Try
            ' Reads the user's lines before Clear_items deletes them. Only Code and Qty are needed
            ' for the deduction.
            sqlstr = "Select [Code],[Qty] from [Temp_Bill] where [User] =@User"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@User", uuser & "")
            Connection()
            adp.Fill(dt)
            adp.Dispose()
            cn.Close()
            ' Each Temp_Bill line makes its own Qtydeduction call, so two lines with the same code
            ' deduct twice. For example, Qty "3" and Code "101" give Qtydeduction(3, 0, "101").
            For Each row As DataRow In dt.Rows
                Qtydeduction(Val(row("Qty").ToString), 0, row("Code").ToString)
            Next
        Catch ex As Exception
            ' Errors are dropped without a message, and any lines left over are not deducted.
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes only this user's Temp_Bill rows, so orders open under other users stay. Both paying
    ''' and holding an order call it.
    ''' </summary>
    Sub Clear_items()
        Try
            sqlstr = "Delete from [Temp_Bill] where [User] =@User"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@User", uuser & "")
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Sub txtpaid_KeyDown(sender As Object, e As KeyEventArgs) Handles txtpaid.KeyDown
        If e.KeyCode = Keys.Enter Then Button1.PerformClick()
    End Sub
    Private Sub txtpaid_TextChanged(sender As Object, e As EventArgs) Handles txtpaid.TextChanged
        ' Change is paid minus grand total. For example, 1000 paid on 850 gives 150. It stays
        ' negative while the bill is underpaid.
        txtbal.Text = Val(txtpaid.Text) - Val(txtgtotal.Text)
    End Sub
    Private Sub txtgtotal_TextChanged(sender As Object, e As EventArgs) Handles txtgtotal.TextChanged
        ' Both text-changed handlers recompute the balance, because either box can change first.
        lblword.Text = NumberToText(Val(txtgtotal.Text)) & " Only"
        txtbal.Text = Val(txtpaid.Text) - Val(txtgtotal.Text)
    End Sub
    ''' <summary>
    ''' A card pays the bill exactly; cash waits for the amount tendered.
    ''' </summary>
    Private Sub cmbpaymode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbpaymode.SelectedIndexChanged
        ' The match is exact on the text "Card". Writing txtpaid raises its TextChanged handler,
        ' so a card bill shows a balance of 0.
        If cmbpaymode.Text = "Card" Then
            txtpaid.Text = txtgtotal.Text
        Else
            txtpaid.Text = "0"
        End If
        ' Focus returns to the paid box, so pressing Enter there runs Button1 through
        ' txtpaid_KeyDown.
        txtpaid.Select()
    End Sub

    Private Sub txtsearch_TextChanged(sender As Object, e As EventArgs) Handles txtsearch.TextChanged
        ' The search runs again on every keystroke. The typed text is placed inside the LIKE
        ' pattern, so a typed % or _ still acts as a wildcard, and an empty box lists every
        ' product.
        Try
            Dim dt As New DataTable
            sqlstr = "Select [Bcode],[Product],[R_Price] from [Product] where Product like '%' + @Product + '%' Order by Product"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@Product", txtsearch.Text)
            Connection()
            dt.Load(cmd.ExecuteReader)
            DataGridView2.DataSource = dt.DefaultView
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Enter adds the first item found.
    ''' </summary>
    Private Sub txtsearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtsearch.KeyPress
        ' Chr(13) is Enter. Cell 0 holds Bcode, so ADD_ITEM receives the barcode of the first row
        ' listed.
        If e.KeyChar = Chr(13) And DataGridView2.Rows.Count > 0 Then
            ' Marks the key as handled so Enter does not reach the text box.
            e.Handled = True
            DataGridView2.CurrentCell = DataGridView2.Rows(0).Cells(0)
            ADD_ITEM(DataGridView2.CurrentRow.Cells(0).Value.ToString)
        End If
    End Sub
    ''' <summary>
    ''' A quantity typed into the order grid replaces the line's quantity, total and tax.
    ''' </summary>
    Private Sub DataGridView3_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellEndEdit
        Try
            ' Only edits in column 0 (Qty) are written back. The row is matched by product name
            ' and user, so every line of that product is updated. For example, price 200, Qty 3
            ' and GSTP 16 give sTotal 600 and GST 96.
            If e.ColumnIndex = 0 Then
                sqlstr = "Update [Temp_Bill] Set [Qty]=@Qty,[sTotal]=[R_Price] * @Qty,[GST]=[R_Price] * @Qty * [GSTP] / 100 where Product =@Product and [User] =@User"
                cmd = New SqlCommand(sqlstr, cn)
                ' Val turns a non-numeric quantity into 0, which zeroes the line rather than
                ' removing it.
                cmd.Parameters.AddWithValue("@Qty", Val(DataGridView3.Rows(e.RowIndex).Cells(0).Value.ToString))
                cmd.Parameters.AddWithValue("@Product", DataGridView3.Rows(e.RowIndex).Cells(1).Value.ToString)
                cmd.Parameters.AddWithValue("@User", uuser & "")
                Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                ' The grid is rebuilt after the edit ends, not inside its own event.
                BeginInvoke(New MethodInvoker(AddressOf Load_bill))
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Sub BackMenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackMenuToolStripMenuItem.Click
        ' Leaves deal mode, then reloads the category and product lists.
        deal = False
        Load_cate()
        Load_Pro()
    End Sub
    Private Sub ShowDealToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowDealToolStripMenuItem.Click
        Add_deal()
    End Sub
    ''' <summary>
    ''' In deal mode a click on a deal adds it to the order and lists its items.
    ''' </summary>
    Private Sub AddDealItemsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddDealItemsToolStripMenuItem.Click
        deal = True
        Add_deal()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Opens the hold panel with today's date and an empty name, and refreshes the list of held
        ' orders.
        GroupBox4.Visible = True
        GroupBox4.BringToFront()
        DateTimePicker1.Value = Today.Date
        ComboBox2.Text = String.Empty
        Load_hold()
    End Sub
    ''' <summary>
    ''' Holds the order under the name or table in ComboBox2 (Bill_Hold.Comp_No, which Load_hold
    ''' lists) and empties the user's order.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            ' One INSERT…SELECT copies every Temp_Bill line of the user, tagged with the ComboBox2
            ' name, the user and the picker's date. Holding under a name that is already used adds
            ' these lines to that hold.
            sqlstr = "Insert INTO [Bill_Hold] ([BCode],[Product],[QTY],[R_Price],[GSTP],[GST],[sTotal],[Comp_No],[User_name],[Date]) Select [Code],[Product],[Qty],[R_Price],[GSTP],[GST],[sTotal],@comp,@User,@date from [Temp_Bill] where [User] =@User"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@comp", ComboBox2.Text)
            cmd.Parameters.AddWithValue("@User", uuser & "")
            cmd.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            ' Clear_items runs only after the copy succeeded; if the insert throws, the catch
            ' skips it and the order stays in Temp_Bill.
            Clear_items()
            Load_hold()
            ComboBox2.Text = String.Empty
            GroupBox4.Visible = False
            Load_bill()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Brings the held order named in ComboBox2 back into the user's order.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Try
            ' Held lines are added to the user's current order rather than replacing it, with both
            ' User and User_Name set to uuser. The hold is matched by name only, whoever created
            ' it.
            sqlstr = "Insert INTO [Temp_Bill] ([Code],[Product],[Qty],[R_Price],[GSTP],[GST],[sTotal],[User],[User_Name]) Select [BCode],[Product],[QTY],[R_Price],[GSTP],[GST],[sTotal],@User,@User from [Bill_Hold] where Comp_No =@comp"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@User", uuser & "")
            cmd.Parameters.AddWithValue("@comp", ComboBox2.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' The delete reuses the connection opened for the insert, so Connection() is called
            ' only once.
            sqlstr = "Delete from [Bill_Hold] where Comp_No =@comp"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@comp", ComboBox2.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            ' The name is removed from ListBox1 directly instead of reloading the list through
            ' Load_hold.
            ListBox1.Items.Remove(ComboBox2.Text)
            GroupBox4.Visible = False
            Load_bill()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        GroupBox4.Visible = False
    End Sub
    ''' <summary>
    ''' Shows the held order's lines in the order grid; Load_bill brings back the current order.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Try
            Dim dt As New DataTable
            ' Clearing the columns lets the grid rebuild them from the held order's four columns.
            DataGridView3.Columns.Clear()
            sqlstr = "Select [Qty],[Product],[R_Price],[sTotal] from [Bill_Hold] where Comp_No =@comp Order by SN"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@comp", ComboBox2.Text)
            Connection()
            dt.Load(cmd.ExecuteReader)
            DataGridView3.DataSource = dt.DefaultView
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    Private Sub ListBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListBox1.MouseDoubleClick
        ' Nothing is selected, so there is nothing to recall. Otherwise the selected name goes
        ' into ComboBox2 and Button10's handler recalls it.
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ComboBox2.Text = ListBox1.SelectedItem.ToString
        Button10_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Delete removes the selected held order (Label12).
    ''' </summary>
    Private Sub ListBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListBox1.KeyDown
        Try
            ' Deletes every Bill_Hold row under the selected name, then reloads the list.
            If e.KeyCode = Keys.Delete And ListBox1.SelectedIndex > -1 Then
                sqlstr = "Delete from [Bill_Hold] where Comp_No =@comp"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@comp", ListBox1.SelectedItem.ToString)
                Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                Load_hold()
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Kitchen token of the current order, labelled with the bill number and the table or
    ''' takeaway chosen in ComboBox2.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Passes the user, the current bill number and the ComboBox2 text to the token printout.
        frmPOSReceipt.Token(uuser, ToolStripTextBox1.Text, ComboBox2.Text)
    End Sub
    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        Button2_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Checked stops POSReceipt_FF from printing the bill.
    ''' </summary>
    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        ' The check state is flipped here on each click.
        ToolStripButton10.Checked = Not ToolStripButton10.Checked
    End Sub
    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        Try
            ' Applies a percentage to txttotal. For example, a total of 1000 at 10 gives a
            ' discount of 100. Cancel returns an empty string, which Val turns into a discount of
            ' 0.
            txtdisc.Text = Val(txttotal.Text) * Val(InputBox("Enter Discount in percent", "Discount %", 0)) / 100
            ' The grand total is total + GST + advance tax + service + POS fee − discount. Any
            ' error is ignored.
            txtgtotal.Text = Val(txttotal.Text) + Val(txtgst.Text) + Val(txtadv.Text) + Val(txtserivce.Text) + Val(txtposfee.Text) - Val(txtdisc.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        FrmClosing.Show()
    End Sub
    ''' <summary>
    ''' Reprints a saved bill: its Sales_rec header goes on Frm_dupbill, which POSReceipt_FF_Dup
    ''' reads, and its lines come from Sales_Detail.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Dim dpno As String = InputBox("Enter Bill No", "Duplicate Bill")
        ' Cancel and an empty entry both return an empty string, so nothing is reprinted.
        If dpno = String.Empty Then Exit Sub
        Try
            ' Starts as the current user and is replaced by the bill's own User_name when the bill
            ' is found. If no row matches, the labels keep their earlier text and the receipt is
            ' still called.
            Dim dpuser As String = uuser & ""
            sqlstr = "Select * from [Sales_rec] where B_No =@bno"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bno", dpno)
            Connection()
            dr = cmd.ExecuteReader
            If dr.Read() Then
                Frm_dupbill.lblbno.Text = dpno
                Frm_dupbill.lblCName.Text = dr("Client_Name").ToString
                Frm_dupbill.lbluser.Text = dr("User_name").ToString
                Frm_dupbill.lbltotal.Text = dr("sTotal").ToString
                Frm_dupbill.lblpaid.Text = dr("Paid").ToString
                Frm_dupbill.lblbal.Text = dr("Change").ToString
                Frm_dupbill.lbldisc.Text = dr("Discount").ToString
                Frm_dupbill.lblword.Text = NumberToText(Val(dr("sTotal").ToString)) & " Only"
                dpuser = dr("User_name").ToString
            End If
            dr.Close()
            cmd.Dispose()
            cn.Close()
            ' Called only after the reader and the connection are closed.
            frmPOSReceipt.POSReceipt_FF_Dup(dpno, dpuser)
            frmPOSReceipt.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
