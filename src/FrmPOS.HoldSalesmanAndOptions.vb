' Manages held bills, salesman commission, the daily bill summary and several option and
' navigation controls of the sales form. Held bills sit in [Bill_Hold] under a key in its
' User_name column. The code lists these keys, copies a held bill back into [Temp_Bill] under the
' current user, opens it for viewing, or deletes it. Choosing a salesman rewrites per-line
' commission in [Temp_Bill] and shows that salesman's amount. Every database method reuses the
' form's shared sqlstr and cmd fields, calls Connection() and closes the connection before
' returning, so these methods run one after another and never inside each other.
Imports System.Data.SqlClient
Imports System.Media
Imports System.Drawing.Printing
Imports MessagingToolkit.Barcode
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.IO.Ports
Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills ListBox1 with each distinct hold key in [Bill_Hold]. An error is swallowed after the
    ''' list has been cleared, which leaves it empty or partly filled.
    ''' </summary>
    Sub Load_hold()
        Try
            sqlstr = "Select Distinct [User_name] from [Bill_Hold]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            ListBox1.Items.Clear()
            Do While dr.Read()
                ListBox1.Items.Add(dr("User_name").ToString)
            Loop
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills ComboBox2 with user names. With the counter label "None" it lists every user;
    ''' otherwise it lists users whose Counter is the counter value or 'Mobile'.
    ''' </summary>
    Public Sub Load_sman()
        ComboBox2.Items.Clear()
        Try
            If ToolStripcounter.Text = "None" Then
                sqlstr = "Select [Name] from [User]"
            Else
                sqlstr = "Select [Name] from [User] where Counter In(@counter,'Mobile')"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            ' The parameter is added in both branches, and a Nothing counter becomes an empty
            ' string.
            cmd.Parameters.AddWithValue("@counter", If(counter, ""))
            Connection()
            dr = cmd.ExecuteReader
            While dr.Read
                ComboBox2.Items.Add(dr("Name").ToString)
            End While
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the hold panel with today's date and pre-fills the hold key with the current
    ''' customer's business name, so a restore or hold uses that name unless the user picks another.
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        GroupBox4.Visible = True
        DateTimePicker1.Value = Today.Date.ToShortDateString
        ComboBox2.Text = TextBox5.Text
        Load_hold()
        Me.TopMost = False
    End Sub

    ''' <summary>
    ''' Restores a held bill. Its lines are copied into [Temp_Bill] under the logged-in user, the
    ''' customer whose Business equals the hold key is loaded, and the held rows are deleted, all in
    ''' one transaction.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            ' Columns are renamed on the way: BCode goes to Code, Invoice to Disc_Rate and HS_Code
            ' to PCTCode. User_name is replaced by the current user so the lines join that user's
            ' open bill.
            sqlstr = "Insert INTO [Temp_Bill] ([Code],[Product],[Description],[Category],[QTY],[Q_W],[Ol_Wr],[Schem],[Schm_GST],[S_Price],[R_Price],[Disc_Rate],[Discount],[DiscP],[GST],[GSTP],[W_Price],[sTotal],[pTotal],[User_name],[PCTCode],[Sale_Type])Select [BCode],[Product],[Description],[Category],[QTY],[Q_W],[Ol_Wr],[Schem],[Schm_GST],[S_Price],[R_Price],[Invoice],[Discount],[DiscP],[GST],[GSTP],[W_Price],[sTotal],[pTotal],@user,[HS_Code],[sale_type] from [Bill_Hold] where User_name =@holduser"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
            cmd.Parameters.AddWithValue("@holduser", ComboBox2.Text)
            Connection()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            cmd.Transaction = tr
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            sqlstr = "Select * from [Customer_Data] where Business =@business"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@business", ComboBox2.Text)
            cmd.Transaction = tr
            dr = cmd.ExecuteReader
            ' If no customer matches the hold key, the customer labels and clt_name keep their
            ' previous values.
            dr.Read()
            If dr.HasRows Then
                lblid.Text = dr("ID").ToString
                TextBox5.Text = dr("Business").ToString
                clt_name = dr("Business").ToString
                lblCName.Text = dr("Client").ToString
                lblcmob.Text = dr("Contact").ToString
                lblarea.Text = dr("Area").ToString
                lblcadd.Text = dr("Address").ToString
                lblcntn.Text = dr("NTN").ToString
                lblcbal.Text = dr("Current_Bal").ToString
            End If
            cmd.Dispose()
            dr.Close()
            sqlstr = "Delete  from [Bill_Hold] where User_name =@holduser"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@holduser", ComboBox2.Text)
            cmd.Transaction = tr
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' The delete only takes effect with this commit. An earlier exception closes the
            ' connection with the transaction uncommitted, so it is rolled back and the hold stays
            ' intact.
            tr.Commit()
            cn.Close()
            ' Removing by text drops the matching entry, the same key that was just deleted, from
            ' the visible list before Load_bill redraws the bill.
            ListBox1.Items.Remove(ComboBox2.Text)
            Load_bill()

            GroupBox4.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        GroupBox4.Visible = False
    End Sub

    ''' <summary>
    ''' The hold form is shown before its label is set, so it gets the key only after it has
    ''' appeared.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        frmhold.Show()
        frmhold.lbluser.Text = ComboBox2.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Frmprinter.Show()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmcust_search.ShowDialog()
    End Sub

    ''' <summary>
    ''' When a counter is set, a discount needs the udisc permission. With counter "None" the
    ''' discount is always allowed.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If counter.ToString <> "None" Then

            If udisc = False Then
                MsgBox("You cann't apply Discount", vbCritical)
            Else
                Disc_total_per()
            End If
        Else
            Disc_total_per()
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Frm_Product_Search.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the salesman and commission on the current user's bill lines. For each product code
    ''' that has a rate for this salesman, every matching line gets Commission = QTY × Comm_Rs. For
    ''' example, QTY 3 at rate 5 gives 15. Lines with no rate keep their earlier salesman and
    ''' commission.
    ''' </summary>
    Sub Load_commission(ByVal sman As String)
        Try
            sqlstr = "Select * from [Commssion_Salesman] where Name =@salesman"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@salesman", sman)
            Connection()
            dr = cmd.ExecuteReader
            ' The rates are read first: the updates below run on the same connection, which takes
            ' no command while a reader is open.
            Dim rates As New DataTable
            rates.Load(dr)
            For Each rate As DataRow In rates.Rows
                sqlstr = "Update [Temp_Bill] Set[Salesman]=@salesman,[Commission]=[QTY] * @comm where Code =@code and User_name =@user"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@salesman", sman)
                cmd.Parameters.AddWithValue("@comm", rate("Comm_Rs"))
                cmd.Parameters.AddWithValue("@code", rate("Code").ToString)
                cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            dr.Close()

            ' Sums the commission over all of the user's lines. When no lines exist the sum is
            ' NULL, and 0 is shown instead.
            sqlstr = "Select Sum(Commission) from [Temp_Bill] where User_name =@user"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
            dr = cmd.ExecuteReader
            dr.Read()
            ToolStripcommission.Text = IIf(IsDBNull(dr(0)), 0, dr(0))
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    Private Sub ComboBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Shows the salesman's Amount from [Salesman_Detail]. If no row is found, the label keeps its
    ''' last value.
    ''' </summary>
    Sub Load_sm_amount()
        Try
            sqlstr = "Select [Amount] from [Salesman_Detail] where Sales_man =@salesman"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@salesman", ComboBox1.Text)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then
                lblsm_amount.Text = dr("Amount")
            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Each load opens and closes its own connection, so they must run in sequence. Commission is
    ''' written before the amount is shown.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Load_commission(ComboBox1.Text)
        Load_sm_amount()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        FrmClosing.Show()
    End Sub


    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        FrmSwitchAccount.Show()
    End Sub

    ''' <summary>
    ''' Mirrors the total into TextBox3 and writes it in words. Val followed by CInt rounds, so
    ''' "1250.75" becomes 1251 before conversion. This also overwrites any carriage-inclusive amount
    ''' that the grid key handler put in TextBox3.
    ''' </summary>
    Private Sub lbltotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbltotal.TextChanged
        TextBox3.Text = lbltotal.Text
        lblword.Text = NumberToText(CInt(Val(lbltotal.Text))) + " Only"
    End Sub

    ''' <summary>
    ''' Clearing stext and hiding the search grid here means the next key press in the grid counts
    ''' as "no search text".
    ''' </summary>
    Private Sub DataGridView1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick
        stext = ""
        DataGridView2.Visible = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        frmqoutation.Show()
    End Sub
    Sub Del_prt()
        Try
            sqlstr = "Delete from [Print]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Builds the day's summary. It empties [Print] and then adds one row per matching [Sales_rec]
    ''' bill for every customer whose Bill_Date is today.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Del_prt()
        frmPOSReceipt.Close()
        '''''''''''''''''''''''''''''' Generate Invoice ''''''''''''''''''''''''''''''''''
        Try
            sqlstr = "Select * from [Customer_Data] where Bill_Date =@date"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@date", Today.Date)
            Connection()
            dr = cmd.ExecuteReader
            cmd.Dispose()
            ' The customers are read first: the inserts below run on the same connection, which
            ' takes no command while a reader is open.
            Dim businesses As New List(Of Object)
            Do While dr.Read
                businesses.Add(dr("Business"))
            Loop
            dr.Close()
            For Each business In businesses

                ' With no salesman selected, bills from all salesmen are included. Otherwise only
                ' that salesman's bills are. The @salesman parameter is added in both cases.
                If ComboBox1.SelectedIndex = -1 Then
                    ' Total is sTotal plus Pre_Bal, so 500 plus 200 gives 700. Client_Name joins
                    ' Client and Sub_Area, and S_price and Sale_Date take the customer's Debit and
                    ' Paid_Date.
                    sqlstr = "Insert Into[Print] ([B_No],[R_price],[C_Bal],[Total],[Client_Name],[S_price],[Sale_Date]) Select [B_No],[sTotal],[Pre_bal],[sTotal]+[Pre_Bal],(Select [Client] + [Sub_Area] from [Customer_Data] where Business =@business),(Select [Debit] from [Customer_Data] where Business =@business),(Select [Paid_Date] from [Customer_Data] where Business =@business) from [Sales_rec] where Sale_Date =@date and Counter =@counter and Client_Name =@business"
                Else
                    sqlstr = "Insert Into[Print] ([B_No],[R_price],[C_Bal],[Total],[Client_Name],[S_price],[Sale_Date]) Select [B_No],[sTotal],[Pre_bal],[sTotal]+[Pre_Bal],(Select [Client] + [Sub_Area] from [Customer_Data] where Business =@business),(Select [Debit] from [Customer_Data] where Business =@business),(Select [Paid_Date] from [Customer_Data] where Business =@business) from [Sales_rec] where Sale_Date =@date and Counter =@counter and Client_Name =@business and Salesman =@salesman"
                End If
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@business", business)
                cmd.Parameters.AddWithValue("@date", Today.Date)
                cmd.Parameters.AddWithValue("@counter", ToolStripcounter.Text)
                cmd.Parameters.AddWithValue("@salesman", ComboBox1.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            dr.Close()
            cn.Close()
            ' The receipt form was closed at the start and is reopened only after [Print] has been
            ' refilled, with b_summary telling it to show the summary layout.
            frmPOSReceipt.b_summary = True
            frmPOSReceipt.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Each option checkbox calls Update_control on mouse-up. Setting Checked in code raises no
    ''' MouseUp, so it does not reach Update_control.
    ''' </summary>
    Private Sub chkprint_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkprint.MouseUp
        Update_control()
    End Sub

    Private Sub chkview_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkview.MouseUp
        Update_control()
    End Sub

    Private Sub chkA4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkA4.MouseUp
        Update_control()
    End Sub

    Private Sub chkgst_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkgst.MouseUp
        Update_control()
    End Sub

    Private Sub chkrp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkrp.MouseUp
        Update_control()
    End Sub

    Private Sub chkdisc_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkdisc.MouseUp
        Update_control()
    End Sub

    Private Sub chkPrate_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkPrate.MouseUp
        Update_control()
    End Sub

    Private Sub chk80mm_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chk80mm.MouseUp
        Update_control()
    End Sub

    Private Sub chkwp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkwp.MouseUp
        Update_control()
    End Sub

    Private Sub chkschm_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkschm.MouseUp
        Update_control()
    End Sub

    ''' <summary>
    ''' On an empty grid a click adds a blank row through the data source's AddNew, so the data
    ''' source must support that late-bound call.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        If DataGridView1.Rows.Count = 0 Then
            Dim drv As DataRowView = DataGridView1.DataSource.AddNew
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        On Error Resume Next
    End Sub
    ''' <summary>
    ''' Colours the toggle and mirrors its state into the whatsapp_open flag that other code reads.
    ''' </summary>
    Private Sub Chkwa_CheckedChanged(sender As Object, e As EventArgs) Handles chkwa.CheckedChanged
        If chkwa.Checked = True Then
            chkwa.BackColor = Color.GreenYellow
            whatsapp_open = True
        ElseIf chkwa.Checked = False Then
            chkwa.BackColor = Color.Silver
            whatsapp_open = False
        End If

    End Sub
    ''' <summary>
    ''' Copies the selected hold key into ComboBox2. When the selection is cleared, SelectedItem is
    ''' Nothing and the error is swallowed.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ComboBox2.Text = ListBox1.SelectedItem.ToString
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Enter in the hold key box acts as a click on Button7.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox2.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Button7.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' In VB an empty string compares equal to Nothing, so the empty stext left by a grid mouse
    ''' click also enters this branch. A key that went into a cell's edit is left to the cell.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        If DataGridView1.IsCurrentCellInEditMode Then Exit Sub
        If stext = Nothing Then
            ' When carriage or rider charges apply, the user is asked for an amount. A numeric
            ' value gives TextBox3 = total + charge, so 1000 plus 150 gives 1150, and the vehicle
            ' number is appended to s_no. A non-numeric entry sets the charge to 0 and skips the
            ' vehicle prompt.
            If (carrage = True) Or (rd_charges = True) Then
                lblcarige.Text = InputBox("Enter Carriage / Rider Charges", "pellaBex.Net", "0")
                If IsNumeric(lblcarige.Text) Then
                    TextBox3.Text = Val(lbltotal.Text) + Val(lblcarige.Text)
                    lblword.Text = NumberToText(Val(lbltotal.Text) + Val(lblcarige.Text)) + " Only"
                    s_no = s_no & InputBox("Enter Vehicle No", "Carriage Vehicle")
                Else
                    lblcarige.Text = 0
                End If
            End If
            ' For phone bills, A4 receipts or bill view, focus goes to the salesman box. Otherwise
            ' it goes to TextBox2.
            If (ph_bill = True) Or (A4_rcp = True) Or (bview = True) Then
                ComboBox1.Select()
            Else
                TextBox2.Select()
            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' Read_txtfile runs each time the box becomes checked. Unchecking only changes the colour.
    ''' </summary>
    Private Sub chksms_CheckedChanged(sender As Object, e As EventArgs) Handles chksms.CheckedChanged
        If chksms.Checked = True Then
            chksms.BackColor = Color.GreenYellow
            Read_txtfile()
        ElseIf chksms.Checked = False Then
            chksms.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Draws the 1-based row number in the row header. The header is widened to the text width plus
    ''' 30 when that is larger. For example, a 21-pixel "100" needs 51, and the header never shrinks
    ''' here.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim strRowNumber As String = (e.RowIndex + 1).ToString()
        Dim o As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
        Dim textSize As Size = TextRenderer.MeasureText(strRowNumber, sender.Font)
        If sender.RowHeadersWidth < textSize.Width + 30 Then
            sender.RowHeadersWidth = textSize.Width + 30
        End If
        Dim rec As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, sender.RowHeadersWidth, e.RowBounds.Height)
        e.Graphics.DrawString(strRowNumber, sender.Font, SystemBrushes.ControlText, rec, o)
    End Sub

    ''' <summary>
    ''' Enter in the salesman box moves focus to TextBox2.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                TextBox2.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the selected hold for the picked date. With nothing selected, SelectedItem is Nothing
    ''' and the error is swallowed.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Try
            frm_Hold.load_bill(ListBox1.SelectedItem, DateTimePicker1.Value.ToShortDateString)
            frm_Hold.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes a hold after confirmation. Its lines are first read into the shared gplist, which is
    ''' cleared beforehand, and the connection is closed before Qtyplus runs for each line with its
    ''' quantity, scheme and code.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Try
            If MsgBox("Do you want to delete hold bill ?", vbCritical + vbQuestion + vbYesNo) = MsgBoxResult.Yes Then
                sqlstr = "Select * from [Bill_Hold] where User_Name =@user"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@user", ListBox1.SelectedItem.ToString)
                Connection()
                dr = cmd.ExecuteReader
                gplist.Clear()
                Do While dr.Read
                    Dim gp__Info As gatepass
                    gp__Info = New gatepass
                    gp__Info.gatepass_code = dr("BCode").ToString
                    gp__Info.gatepass_qty = dr("Qty")
                    gp__Info.gatepass_schem = dr("Schem")
                    gplist.Add(gp__Info)
                Loop
                dr.Close()
                cmd.Dispose()
                cn.Close()
                For Each item In gplist
                    Qtyplus(item.gatepass_qty, item.gatepass_schem, item.gatepass_code)
                Next
                ' The delete runs on a new connection and outside any transaction, after every
                ' Qtyplus call has finished.
                sqlstr = "Delete  from [Bill_Hold] where User_name =@user"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@user", ListBox1.SelectedItem.ToString)
                Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                ' Removes the entry by its index, which still points at the deleted key because
                ' the selection has not changed.
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    Private Sub chktrd_CheckedChanged(sender As Object, e As EventArgs) Handles chktrd.CheckedChanged
        If chktrd.Checked = True Then
            chktrd.BackColor = Color.GreenYellow
        ElseIf chktrd.Checked = False Then
            chktrd.BackColor = Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' The dispatch preview opens only while the trade toggle is checked, and the dispatch flag is
    ''' set first.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If chktrd.Checked = False Then
            MsgBox("Please checked Trade Button", vbExclamation)
        Else
            FrmReport_Preview.dispatch = True
            FrmReport_Preview.Show()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking column 3 opens the serial form when pro_sno is on. Cells 0 and 2 of the
    ''' current row fill its labels, and the edit is committed first.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        Try
            If e.ColumnIndex = 3 Then
                If pro_sno = True Then
                    frm_Sr_MNo.lblcode.Text = DataGridView1.CurrentRow.Cells(0).Value
                    frm_Sr_MNo.lblpro.Text = DataGridView1.CurrentRow.Cells(2).Value
                    DataGridView1.EndEdit()
                    frm_Sr_MNo.Show()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Search_image runs on every row repaint of the search grid, and its errors are swallowed.
    ''' </summary>
    Private Sub DataGridView2_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView2.RowPostPaint
        Try
            Search_image()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With a counter set, a date before today is refused. Resetting the value to today raises this
    ''' event again, and that second pass computes the bill number.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        If counter.ToString <> "None" Then
            If Date.Compare(DateTimePicker2.Value, Today.Date) < 0 Then
                MsgBox("Back Date not Allow", vbCritical)
                DateTimePicker2.Value = Today.Date
                Exit Sub
            End If
        End If
        ' The bill number prefix is the date as two-digit year, month and day, and Bill_No() then
        ' builds the number from it.
        bno = Format(DateTimePicker2.Value, "yyMMdd")
        Bill_No()
    End Sub
End Class
