' Runs the billing side of the point-of-sale form: it checks that a bill may be generated,
' collects serial or vehicle details, posts bank or wallet payments and picks a receipt path
' before printing. Check boxes on the form set shared flags such as bprint, bview, A4_rcp,
' thrml_rcp, rprice, wprice, gst, schem and sDisc, which Button1_Click and the hold routine read
' to choose a path. The product search grid feeds codes into the bill through Add_bill, then
' reloads the grid with Load_invoice or Load_bill depending on update_bill. To edit a saved bill,
' Del_old_bill must run before Update_bill_rec, so the customer balance is first reduced by the
' old amount and then rewritten. Holding a bill copies the user's temp_Bill lines into Bill_Hold
' and then deletes them.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms
Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a chain of guards, each of which stops the bill with a message. The order is
    ''' registration, an empty TextBox2, a commission without a salesman, and a grid with nothing to
    ''' bill. Only after all of them pass does it collect optional details and print.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If reg_s Then
            MsgBox("Software is not registered, Contact your Administrator", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If TextBox2.Text = "" Then MsgBox("Please Enter Value", MsgBoxStyle.Information) : Exit Sub
        ' Any positive value in the commission label stops billing here, so a commission can only
        ' go onto a bill by another route.
        If Val(ToolStripcommission.Text) > 0 Then
            MsgBox("Must be Select Salesman", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' A grid holding a single row counts as empty, so at least two rows are needed before a
        ' bill is made.
        If DataGridView1.Rows.Count = 1 Then
            MsgBox("Bill could not be generated", MsgBoxStyle.Critical, "Bill Generating Error...")
            DataGridView1.Focus()
            Exit Sub
        End If
        ' The ElseIf branches are tested in order, and only the first match asks for details. For
        ' example, with pro_sno, ufbr and ph_bill all set, none of the first three match, so the
        ' vehicle prompts run only if Autos is set.
        If pro_sno And Not ufbr And Not ph_bill And Not carrage Then
            s_no = InputBox("Enter Serial No", "Serial of (Bill/Item or any other purpose")
        ElseIf pro_sno And carrage Then
            ' Keeps the charges line from the Control key and replaces a serial from an earlier click.
            s_no = Split(s_no, vbNewLine & " Billty/Serial No:")(0) & vbNewLine & " Billty/Serial No:" & InputBox("Enter Billty/Serial No", "pellaBex")
        ElseIf pro_sno And ufbr And Not ph_bill And Not carrage Then
            ' For branch bills, the ship-to name goes into ship, and s_no becomes two lines: the
            ' R.V number, then the P.O number.
            ship = InputBox("Ship To ", "Branch name")
            s_no = "R.V No." & InputBox("Enter R.V No", "pellaBex.Net") 'Request Voucher 
            s_no = s_no & vbNewLine & "P.O No." & InputBox("Enter P.O No", "pellaBex.Net") ' Purchase Order
        ElseIf Autos Then
            ' The vehicle number is kept in ship and also becomes the first line of s_no. Meter,
            ' make and model, chassis and engine number each add one more line.
            ship = InputBox("Vehicle No ", "Vehicle Registration No")
            s_no = "Veh_No    : " & ship
            s_no = s_no & vbNewLine & "Meter     : " & InputBox("Enter Meter", "Current Vehicle Meter No")
            s_no = s_no & vbNewLine & "Made/Model: " & InputBox("Enter Vehicle Made and Model", "Vehicle Info", "Toyota Corolla")
            s_no = s_no & vbNewLine & "Chassis No: " & InputBox("Enter Vehicle Chassis No", "Chassis No", "XXXX")
            s_no = s_no & vbNewLine & "Engine No: " & InputBox("Enter Vehicle Engine No", "Engine No", "XXXX")
        End If
        ' When both ph_bill and gst are set, this handler prints nothing. It only drops down
        ' ComboBox1 and gives it focus.
        If ph_bill = True And gst = True Then
            ComboBox1.DroppedDown = True
            ComboBox1.Select()
        Else

            If TextBox5.Text <> String.Empty Then
                ' Answering No when asked to confirm the client name cancels the whole bill, with
                ' nothing posted or printed.
                If MsgBox("Do you want to Print invoice against client name: " & Me.TextBox5.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            ' Credit bills need a client. If none is set, the customer search opens, this form is
            ' disabled and the handler exits. Credit bills never reach Post_online_payment.
            If cmbpaymode.Text = "Credit" Then

                If TextBox5.Text = Nothing Then
                    frmcust_search.TextBox2.Focus()
                    Me.Enabled = False
                    frmcust_search.Show()
                    Exit Sub
                End If

                refund = False
                Print_bill()
                Me.Show()
                DataGridView1.Select()
            ElseIf A4_rcp Or Not thrml_rcp Then
                If MsgBox("Do you want to select client name?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                    frmcust_search.TextBox2.Focus()
                    Me.Enabled = False
                    frmcust_search.Show()
                    Exit Sub
                End If
                ' If the online amount is not a number, the bill stops here, before refund is
                ' reset or anything prints.
                If Not Post_online_payment() Then Exit Sub
                refund = False
                Print_bill()
                Me.Show()
                DataGridView1.Select()
            Else
                If Not Post_online_payment() Then Exit Sub
                refund = False
                Print_bill()
                Me.Show()
                DataGridView1.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Records a bank or wallet payment just before printing; returns False when the online
    ''' amount is not a number.
    ''' </summary>
    Private Function Post_online_payment() As Boolean
        ' Payment modes other than these two skip the database work entirely, and the function
        ' returns True.
        If cmbpaymode.Text = "Bank Transfer" Or cmbpaymode.Text = "Easypaisa" Then
            Dim rp As Double
            If Not Double.TryParse(txtonline.Text, rp) Then
                MsgBox("Please Enter Value", MsgBoxStyle.Information)
                Return False
            End If

            ' First adds the amount to the running balance of the account named in cmbrefund. Then
            ' it logs a Bank_Detail row whose Deposite and Balance columns both hold that same
            ' amount.
            Dim bsql As String = "Update [Bank_Deposit] Set" & _
                     "[Balance] =[Balance] + @dep where Account_No =@acc"
            cmd = New SqlCommand(bsql, cn)
            cmd.Parameters.AddWithValue("@dep", rp)
            cmd.Parameters.AddWithValue("@acc", cmbrefund.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            bsql = "Insert into [Bank_Detail] ([Account_No],[Deposite],[Balance],[Date],[Cash_Status],[Remarks])Values(@acc,@dep,@dep,@date,'Bill',@remarks)"
            cmd = New SqlCommand(bsql, cn)
            cmd.Parameters.AddWithValue("@dep", rp)
            cmd.Parameters.AddWithValue("@acc", cmbrefund.Text)
            cmd.Parameters.AddWithValue("@date", Today.Date)
            ' The counter name is saved as the row's remark, with Cash_Status fixed to 'Bill'.
            cmd.Parameters.AddWithValue("@remarks", ToolStripcounter.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        End If
        Return True
    End Function
    ''' <summary>
    ''' The print and view boxes exclude each other, so checking print clears view and its flag
    ''' first. bprint then follows the box state, and the box turns green when checked and silver
    ''' when cleared.
    ''' </summary>
    Private Sub chkprint_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkprint.CheckedChanged
        chkview.CheckState = CheckState.Unchecked
        bview = False
        ' These lines give the box the state it already has. CheckedChanged fires only on a real
        ' change, so this does not raise the event again.
        If chkprint.Checked = True Then
            chkprint.CheckState = CheckState.Checked
        Else
            chkprint.CheckState = CheckState.Unchecked

        End If
        If chkprint.CheckState = CheckState.Checked Then
            chkprint.BackColor = Color.GreenYellow
        Else
            chkprint.BackColor = Color.Silver
        End If
        If chkprint.CheckState = CheckState.Checked Then
            bprint = True
        Else
            bprint = False
        End If
    End Sub
    ''' <summary>
    ''' This is the mirror of chkprint_CheckedChanged: view clears print and bprint, and bview
    ''' follows the box.
    ''' </summary>
    Private Sub chkview_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkview.CheckedChanged
        chkprint.CheckState = CheckState.Unchecked
        bprint = False
        If chkview.Checked = True Then
            chkview.CheckState = CheckState.Checked

        Else
            chkview.CheckState = CheckState.Unchecked

        End If
        If chkview.CheckState = CheckState.Checked Then
            chkview.BackColor = Color.GreenYellow
        Else
            chkview.BackColor = Color.Silver
        End If
        If chkview.CheckState = CheckState.Checked Then
            bview = True
        Else
            bview = False
        End If
    End Sub
    ''' <summary>
    ''' Settings are loaded for the current user before the control form opens as a modal dialog.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        frmcontrol.Load_settings(uuser)
        frmcontrol.ShowDialog()
    End Sub
    ''' <summary>
    ''' A4 and 80mm exclude each other, but both may be off at once. A5_rcp is not touched here.
    ''' </summary>
    Private Sub chkA4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkA4.CheckedChanged
        chk80mm.CheckState = CheckState.Unchecked
        thrml_rcp = False
        If chkA4.Checked Then
            chkA4.BackColor = Color.GreenYellow
            A4_rcp = True
        Else
            chkA4.BackColor = Color.Silver
            A4_rcp = False
        End If

    End Sub
    Private Sub chk80mm_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk80mm.CheckedChanged
        chkA4.CheckState = CheckState.Unchecked
        A4_rcp = False
        If chk80mm.Checked Then
            chk80mm.BackColor = Color.GreenYellow
            thrml_rcp = True
        Else
            chk80mm.BackColor = Color.Silver
            thrml_rcp = False
        End If

    End Sub
    ''' <summary>
    ''' Retail and wholesale pricing exclude each other. Checking either one returns focus to the
    ''' bill grid so scanning can go on.
    ''' </summary>
    Private Sub chkrp_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkrp.CheckedChanged
        chkwp.CheckState = CheckState.Unchecked
        wprice = False
        If chkrp.Checked Then
            chkrp.BackColor = Color.GreenYellow
            rprice = True
            DataGridView1.Select()
        ElseIf chkrp.Checked = False Then
            chkrp.BackColor = Color.Silver
            rprice = False
        End If
    End Sub
    Private Sub chkwp_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkwp.CheckedChanged
        chkrp.CheckState = CheckState.Unchecked
        rprice = False
        If chkwp.Checked Then

            chkwp.BackColor = Color.GreenYellow
            wprice = True
            DataGridView1.Select()
        ElseIf chkrp.Checked = False Then
            chkwp.BackColor = Color.Silver
            wprice = False
        End If
    End Sub
    ''' <summary>
    ''' These three boxes are independent toggles. Each sets its own flag and colour and does not
    ''' affect the others.
    ''' </summary>
    Private Sub chkgst_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkgst.CheckedChanged
        If chkgst.Checked Then
            gst = True
            chkgst.BackColor = Color.GreenYellow
        ElseIf chkgst.Checked = False Then
            gst = False
            chkgst.BackColor = Color.Silver
        End If

    End Sub
    Private Sub chkschm_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkschm.CheckedChanged
        If chkschm.Checked Then
            chkschm.BackColor = Color.GreenYellow
            schem = True
        ElseIf chkschm.Checked = False Then
            chkschm.BackColor = Color.Silver
            schem = False

        End If

    End Sub
    Private Sub chkdisc_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkdisc.CheckedChanged
        If chkdisc.Checked Then
            chkdisc.BackColor = Color.GreenYellow
            sDisc = True
        ElseIf chkdisc.Checked = False Then
            chkdisc.BackColor = Color.Silver
            sDisc = False

        End If

    End Sub
    ''' <summary>
    ''' Handling DataError with an empty body stops the grid from showing its default error dialog
    ''' for bad cell values.
    ''' </summary>
    Private Sub DataGridView2_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError
    End Sub
    ''' <summary>
    ''' Enter takes the code from column 0 of the selected search row and hides the search grid. It
    ''' then warns if the product is at its reorder level and adds either the recipe's items or one
    ''' line through Add_bill.
    ''' </summary>
    Private Sub Dgv_keyhander(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.Enter Then
            stext = DataGridView2.CurrentRow.Cells(0).Value.ToString
            DataGridView2.Visible = False
            ' Reorder_level reads DataGridView2.CurrentRow, so it has to run while that row is
            ' still the one the user picked.
            Reorder_level()
            If cmbstatus.Text = "Recipe" Then
                Add_recipe_items()
            Else
                Add_bill(stext, 0, 1D, 0, "")
            End If

            ' In bill-edit mode the invoice is reloaded; otherwise the working bill is reloaded.
            If update_bill = True Then
                Load_invoice()
            Else
                Load_bill()
            End If
            DataGridView1.Focus()
            stext = ""
            ' Scrolls to the last row and selects its first cell, so the newest line shows at the
            ' bottom of the bill.
            DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True
            ' plqty is cleared after the item is added, so a quantity typed through F12 is not
            ' reused for the next pick.
            plqty = Nothing
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape reloads the bill only when a search is in progress, that is, when stext is
            ' not empty. Otherwise the key does nothing here.
            If stext <> "" Then
                Load_bill()
                DataGridView1.Select()
                DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True

                DataGridView2.Visible = False
                stext = ""

            End If
        End If

        If e.KeyCode = Keys.Insert Then
            ' Insert opens the product editor for the selected search row, but only when the
            ' counter label reads "None".
            If ToolStripcounter.Text = "None" Then
                frm_edit.TextBox1.Text = DataGridView2.CurrentRow.Cells(0).Value
                frm_edit.Show()

            End If
        End If


    End Sub
    ''' <summary>
    ''' Looks up the product by the selected search code and warns when stock has fallen to the
    ''' reorder point. For example, Reorder 5 with Qty 5 warns, Qty 6 does not, and Reorder 0 turns
    ''' the check off.
    ''' </summary>
    Sub Reorder_level()
        Try
            sqlstr = "Select * from [Product] where Bcode =@bcode"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bcode", "" & DataGridView2.CurrentRow.Cells(0).Value)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            ' Read is called before HasRows is checked, so when no product matches, the field
            ' reads are skipped. Any exception only closes the connection, with no message.
            If dr.HasRows Then
                If dr("Reorder") > 0 Then
                    If Val(dr("Qty")) <= Val(dr("Reorder")) Then MsgBox("Re-order this product", MsgBoxStyle.Exclamation)
                End If
            End If
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Shows a product picture from a PNG named after the selected code, or clears the picture if
    ''' there is no such file.
    ''' </summary>
    Sub Search_image()
        Try
            Dim oldImg As Image = pb1.Image
            If System.IO.File.Exists("D:\pellaBex.Software\img\" & DataGridView2.CurrentRow.Cells(0).Value & ".png") Then
                Using img As Image = Image.FromFile("D:\pellaBex.Software\img\" & DataGridView2.CurrentRow.Cells(0).Value & ".png")
                    ' The image is copied into a new Bitmap so the file is released when the Using
                    ' block disposes the original. Image.FromFile keeps its file locked until it
                    ' is disposed.
                    pb1.Image = New Bitmap(img)
                End Using
            Else
                pb1.Image = Nothing
            End If
            ' The old image is disposed only after the picture box holds its replacement, which
            ' frees its memory without leaving the box showing a disposed image.
            If oldImg IsNot Nothing Then oldImg.Dispose()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub search_keyhandler(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' The Down arrow moves focus into the search results, but only while they are showing.
        If e.KeyCode = Keys.Down Then
            If DataGridView2.Visible = True Then
                DataGridView2.Select()
            End If
        End If

        ' F12 asks for a quantity, with 1 as the default, and adds the code of the current bill
        ' row again. Unlike the Enter path, it leaves plqty set afterwards.
        If e.KeyCode = Keys.F12 Then
            plqty = InputBox("Enter Qty", "pellaBex.Net", 1)
            If plqty = Nothing Then Exit Sub
            stext = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(0).Value
            Add_bill(stext, 0, 1D, 0, "")
            If update_bill = True Then
                Load_invoice()
            Else
                Load_bill()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Subtracts a fixed amount from the shown total. For example, a total of 1000 with 50 entered
    ''' gives 950, and lbltdisc shows 50. Cancel or text that is not a number throws, and the catch
    ''' leaves both labels unchanged.
    ''' </summary>
    Sub Disc_total()
        Try
            Dim dp As Double = InputBox("Enter Discount Value on Total Amount", "Discount Total", 0)
            ' Each call subtracts from the total as it stands now. Two discounts of 50 take 1000
            ' down to 900, but lbltdisc shows only the last 50.
            lbltotal.Text = CDbl(lbltotal.Text) - dp
            lbltdisc.Text = dp
        Catch ex As Exception

        End Try
    End Sub
    Sub Disc_total_per()
        Try
            ' Both the percentage and the computed amount are held in an Integer, so they are
            ' rounded. For example, 10% of 1234 is 123.4, stored as 123, so the total becomes
            ' 1111.
            Dim rdisc As Integer = InputBox("Enter Discount % on Total Amount", "Discount Percentage", 0)
            rdisc = Val(lbltotal.Text) * rdisc / 100
            lbltotal.Text = Val(lbltotal.Text) - rdisc
            lbltdisc.Text = rdisc
        Catch ex As Exception
        End Try

    End Sub
    Sub Cancelbill()
        ' The bill is deleted and the grid reloaded only after the user confirms with Yes.
        If MsgBox("Do you want to cancel bill", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.Critical, "Confirm Cancel") = MsgBoxResult.Yes Then
            Del_Bill()
            Load_bill()
            DataGridView1.Focus()
        End If
    End Sub
    Private Sub ToolStripButton6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton6.Click
        Cancelbill()
        DataGridView1.Focus()
    End Sub
    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        ' The discount permission udisc is checked only when a counter is set. With the counter
        ' "None", any user may discount.
        If ToolStripcounter.Text <> "None" Then
            If udisc = False Then
                MsgBox("You cann't apply Discount", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If

        Disc_total()
    End Sub


    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Online booking opens for users who have uoption or the Administrator level.
        If uoption = True Or level = "Administrator" Then
            frm_online_booking.Show()
        Else
            MsgBox("You have not permission to use this function", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        ' dup_bill is set before the modal form opens, and any error raised here is ignored.
        On Error Resume Next
        dup_bill = True
        Frm_dupbill.ShowDialog()

    End Sub
    ''' <summary>
    ''' Reverses the saved bill's effect by taking the amount in lblcbal off the Current_Bal of the
    ''' customer whose Business matches TextBox5. If lblcbal is not a number, Convert.ToDecimal
    ''' throws and the message is shown.
    ''' </summary>
    Sub Del_old_bill()
        Try

            sqlstr = "Update [Customer_Data] Set" & _
                    "[Current_Bal]=([Current_Bal]) - " & Convert.ToDecimal(lblcbal.Text) & " where Business =@business"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@business", TextBox5.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub
    ''' <summary>
    ''' Saving an edited bill depends on this order. Del_old_bill first removes the old amount, then
    ''' Update_bill_rec writes the new balances. Update_bill_rec handles its own errors, so the
    ''' reset to generating mode below runs either way.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Try
            Del_old_bill()
            Update_bill_rec()
            update_bill = False
            lblbup.Text = "Bill Generating Mode"
            Button9.Enabled = False
            TextBox2.Enabled = True
            Load_bill()
            lblcuser.Text = ""
            lblcounter.Text = ""
            ComboBox1.Text = ""

        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub
    Sub Update_bill_rec()
        Try
            Dim rb As Double
            If TextBox3.Text > 0 Then rb = -(TextBox3.Text > 0)
            Dim th As String = txtsearch.Text
            Connection()
            ' This runs only when the client name is neither empty nor "-".
            If Me.TextBox5.Text <> String.Empty AndAlso Me.TextBox5.Text <> "-" Then
                Dim rn As String = cmbpaymode.Text
                Dim bl As Double = IIf(cmbpaymode.Text = "Refund", Val(lblcbal.Text) - Val(TextBox3.Text), Val(TextBox3.Text) + Val(lblcbal.Text))

                ' The same balance is written twice: to the bill's row in Customer_acc, found by
                ' the number in txtsearch, and to Customer_Data, matched on both ID and client
                ' name.
                sqlstr = "Update [Customer_acc] Set" & _
                        "[Credit]=@credit,[Balance]=" & bl & " where B_No =@bno"

                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@credit", TextBox3.Text)
                cmd.Parameters.AddWithValue("@bno", txtsearch.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                sqlstr = "Update [Customer_Data] Set" & _
                        "[Current_Bal]=" & bl & ",[Credit]=@credit,[Balance]=" & bl & " where ID =@id and Client =@client"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@credit", TextBox3.Text)
                cmd.Parameters.AddWithValue("@id", lblid.Text)
                cmd.Parameters.AddWithValue("@client", TextBox5.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()

            End If
            ' Branch bills printed on A4 ask again for ship-to, R.V and P.O, so these values are
            ' set before the fields are cleared below.
            If pro_sno And ufbr And A4_rcp Then
                ship = InputBox("Ship To ", "Branch name")
                s_no = "R.V No." & InputBox("Enter R.V No", "pellaBex.Net") 'Request Voucher 
                s_no = s_no & vbNewLine & "P.O No." & InputBox("Enter P.O No", "pellaBex.Net") ' Purchase Order
            End If
            ' The bill's totals, GST, discount and credit are taken from the labels as they stand.
            ' They must be read before the reset that follows clears those labels.
            sqlstr = "Update [Sales_rec] Set" & _
                     "[sTotal]=@stotal,[pTotal] =@ptotal,[C_Bal] = @cbal,[sGST]=@sgst,[Discount]=@disc where B_No =@bno "
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@stotal", lbltotal.Text)
            cmd.Parameters.AddWithValue("@ptotal", ToolStripTCA.Text)
            cmd.Parameters.AddWithValue("@cbal", TextBox3.Text)
            cmd.Parameters.AddWithValue("@sgst", lblgst.Text)
            cmd.Parameters.AddWithValue("@disc", lbldisc.Text)
            cmd.Parameters.AddWithValue("@bno", txtsearch.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            ' After saving, the form's fields and client details go back to their blank defaults,
            ' ready for a new bill.
            Clear_items()
            refund = False
            lblbup.Text = "Bill Generating Mode"
            lblbillstatus.Text = "BNo-" & lblBNo.Text & " has been Updated successfully"
            Bill_No()
            clt_name = ""
            cmbpaymode.SelectedIndex = 0
            Edit_bill = False
            TextBox5.Text = String.Empty
            TextBox2.Text = "0"
            TextBox3.Text = "0"
            lbltotal.Text = "0"
            lblgst.Text = "0"
            lbldisc.Text = "0"
            lbltqty.Text = "0"
            lblnqty.Text = "0"
            lblid.Text = "-"
            lblCName.Text = "-"
            lblcmob.Text = "-"
            lblcntn.Text = "-"
            lblcadd.Text = "-"
            lblarea.Text = "-"
            lblcbal.Text = "0"
            lblcarige.Text = "0"
            s_no = ""
            ' The sales report is uploaded only when Sales_rpt is set, and only after the update
            ' has succeeded.
            If Sales_rpt Then
                Upload_rpt()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Puts the current bill on hold. It copies every temp_Bill line of the user into Bill_Hold
    ''' under the name typed in ComboBox2, and records the counter, the picker's date, a
    ''' Revise_Outlet of '0' and the line quantity as Revise_whouse.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Try
            sqlstr = "Insert INTO [Bill_Hold] " & _
                     "([BCode],[Product],[Description],[Category],[QTY],[Schem],[Schm_GST],[S_Price]" & _
                     ",[R_Price],[Invoice],[Discount],[DiscP],[GST],[GSTP],[W_Price],[sTotal],[pTotal],[Q_W],[Ol_Wr]" & _
                     ",[Comp_No],[User_name],[Date],[Revise_Outlet],[Revise_whouse],[Supplier],[HS_Code],[sale_type])" & _
                     "Select [Code],[Product],[Description],[Category],[QTY],[Schem],[Schm_GST],[S_Price]" & _
                     ",[R_Price],[Disc_Rate],[Discount],[DiscP],[GST],[GSTP],[W_Price],[sTotal],[pTotal],[Q_W],[Ol_Wr]" & _
                     ",@comp,@hold,@date,'0',[Qty],[Supplier],[PCTCode],[Sale_Type]" & _
                     " from [temp_Bill] where User_name =@user"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@comp", ToolStripcounter.Text)
            cmd.Parameters.AddWithValue("@hold", ComboBox2.Text)
            cmd.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' The hold name goes into ListBox1 so that clicking it later can refill ComboBox2.
            ListBox1.Items.Add(ComboBox2.Text)
            ComboBox2.Text = String.Empty
            GroupBox4.Visible = False
            refund = False
            frmPOSReceipt.b_mode = True
            ' With print or view checked, only an A4 bill that is not a ph_bill prints; with
            ' neither checked, the ph A4, thermal or A5 layout is chosen instead.
            If chkprint.Checked = True Or chkview.Checked = True Then
                If A4_rcp And Not ph_bill Then

                    ' For GST bills the FBR layout prints, and the GoTo jumps past Bill_A4, so
                    ' only one A4 receipt comes out.
                    If gst Then
                        frmPOSReceipt.Bill_A4FBR()
                        GoTo vb
                    End If
                    frmPOSReceipt.Bill_A4()
                End If
            Else
                If ph_bill And A4_rcp Then
                    frmPOSReceipt.Ph_A4Bill()
                ElseIf thrml_rcp Then
                    frmPOSReceipt.Bill_previewThrml()
                ElseIf A5_rcp Then
                    frmPOSReceipt.Bill_A5()
                End If
            End If
vb:
            ' Once held, the user's temporary lines are deleted and the client labels are reset,
            ' so a new bill starts empty.
            sqlstr = "Delete  from [Temp_Bill] where User_name =@uname"
            Connection()
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@uname", "" & uname)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            TextBox5.Clear()
            lblCName.Text = "-"
            lblcadd.Text = "-"
            lblcntn.Text = "-"
            lblcmob.Text = "-"
            Label8.Text = "-"
            lblcbal.Text = 0
            Load_bill()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Clicking the list where there is no selection makes SelectedItem Nothing. The resulting
    ''' exception is caught, and ComboBox2 keeps its text.
    ''' </summary>
    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click
        Try
            ComboBox2.Text = ListBox1.SelectedItem.ToString
        Catch ex As Exception

        End Try

    End Sub

End Class
