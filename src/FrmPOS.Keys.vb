' Keyboard shortcuts and button handlers that drive the point-of-sale bill. KeyDown routes
' function and numpad keys to search, hold, discount, cancel and quantity actions. The payment
' box's KeyPress collects extra bill details on Enter and calls Print_bill, while its TextChanged
' handler recomputes the balance and picks a payment mode. Button2 enters refund mode after a code
' check; a second press reads the user's Temp_Bill rows into gplist, runs Qtydeduction on each,
' and then optionally deletes them. The handlers share form-level state such as refund, plqty,
' s_no and the cmd field, so each database step builds its command, calls Connection() and closes
' again. Upload_rpt sends a local PDF to the FTP server named in FTP_Settings.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net
Imports Microsoft.Reporting.WinForms
Imports MessagingToolkit.Barcode

Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Keys with a code below 107 (Keys.Add) are ignored unless they are one of the listed
    ''' exceptions. For example, "A" (65) returns at once, while F5 (114), Subtract (109), Escape
    ''' (27) and ControlKey (17) go on to the handlers below.
    ''' </summary>
    Private Sub keycode_handler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode < 107 And e.KeyCode <> Keys.ControlKey And e.KeyCode <> Keys.Back And e.KeyCode <> Keys.Escape _
            And e.KeyCode <> Keys.Left And e.KeyCode <> Keys.Right And e.KeyCode <> Keys.Pause And e.KeyCode <> Keys.Delete Then
            Exit Sub
        End If

        ' Any key that gets this far while DataGridView2 is shown only hides that grid, so the
        ' user must press a shortcut such as F5 again to run it.
        If DataGridView2.Visible = True Then
            DataGridView2.Visible = False
            Exit Sub
        End If
        ' Escape offers to close the window only outside refund mode; in refund mode it does
        ' nothing here.
        If e.KeyCode = Keys.Escape And DataGridView2.Visible = False And refund = False Then
            If MsgBox("Do you want to exit POS window ?", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If

        If e.KeyCode = Keys.F1 Then Frm_Product_Search.Show()

        ' Pause flips the print check box, then sets its colour and bprint from the new state so
        ' all three stay in step; bview is cleared on every toggle.
        If e.KeyCode = Keys.Pause Then
            If chkprint.CheckState = CheckState.Checked Then
                chkprint.CheckState = CheckState.Unchecked
            Else
                chkprint.CheckState = CheckState.Checked
            End If
            bview = False
            If chkprint.CheckState = CheckState.Checked Then
                chkprint.BackColor = Color.Aquamarine
            Else
                chkprint.BackColor = Color.Silver
            End If
            If chkprint.CheckState = CheckState.Checked Then
                bprint = True
            Else
                bprint = False
            End If
        End If
        ' plqty changes by one even when the grid has a single row and nothing is written back.
        ' With more rows, the new value goes into column 1 of the current row.
        If e.KeyCode = Keys.Add Then
            e.SuppressKeyPress = True
            plqty += 1
            If DataGridView1.Rows.Count > 1 Then
                DataGridView1.CurrentRow.Cells(1).Value = plqty
            Else
                Exit Sub
            End If
        End If
        If e.KeyCode = Keys.Subtract Then
            e.SuppressKeyPress = True
            plqty -= 1
            If DataGridView1.Rows.Count > 1 Then
                DataGridView1.CurrentRow.Cells(1).Value = plqty
            Else
                Exit Sub
            End If
        End If
        If e.KeyCode = Keys.F7 Or e.KeyCode = Keys.Delete Then Del_item()
        ' F2 opens the hold panel dated today, carries the current client name from TextBox5 into
        ' ComboBox2, and then calls Load_hold.
        If e.KeyCode = Keys.F2 Then
            GroupBox4.Visible = True
            DateTimePicker1.Value = Today.Date.ToShortDateString
            ComboBox2.Text = TextBox5.Text
            Load_hold()
        End If
        If e.KeyCode = Keys.F3 Then Frm_dupbill.ShowDialog()
        If e.KeyCode = Keys.F4 Then frmcust_search.ShowDialog()
        If e.KeyCode = Keys.F5 Then
            ' The udisc permission is checked only when ToolStripcounter shows something other
            ' than "None"; otherwise the discount always proceeds.
            If ToolStripcounter.Text <> "None" Then
                If udisc = False Then
                    MsgBox("You cann't apply Discount", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
            Disc_total()
        End If

        If e.KeyCode = Keys.F6 Then Cancelbill()
        If e.KeyCode = Keys.F8 Then FrmClosing.Show()
        If e.KeyCode = Keys.F9 Then FrmSwitchAccount.Show()
        If e.KeyCode = Keys.F10 Then
            ' Uses the same permission rule as F5, but applies Disc_total_per instead of
            ' Disc_total.
            If ToolStripcounter.Text <> "None" Then
                If udisc = False Then
                    MsgBox("You cann't apply Discount", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
            Disc_total_per()
        End If

        If e.KeyCode = Keys.Left Then DataGridView1.SelectionMode = DataGridViewSelectionMode.CellSelect
        If e.KeyCode = Keys.Right Then DataGridView1.SelectionMode = DataGridViewSelectionMode.CellSelect


        If e.KeyCode = Keys.ControlKey Then
            ' The charge is added to the bill total and rounded to a whole number. For example, a
            ' total of 950 with a charge of 50 puts 1000 in TextBox3 and the words for 1000 in
            ' lblword. s_no is rebuilt from the charge and vehicle number, replacing any earlier
            ' value.
            If carrage = True Or rd_charges = True Then
                lblcarige.Text = InputBox("Enter Carriage or  Rider Charges", "pellaBex.Net", "0")
                TextBox3.Text = Format(Val(lbltotal.Text) + Val(lblcarige.Text), "#0")
                lblword.Text = NumberToText(Val(lbltotal.Text) + Val(lblcarige.Text)) + " Only"
                s_no = "Charges Amount:" & lblcarige.Text & vbCrLf
                s_no = s_no + InputBox("Enter Vehicle No", "Carriage Vehicle", "")

            End If
            e.SuppressKeyPress = True
            If DataGridView2.Visible = True Then
                DataGridView2.Focus()
            Else
                TextBox2.Focus()
                TextBox2.Text = ""
            End If


            ' The suppression set above is undone before leaving, so the Control key press itself
            ' is not suppressed.
            e.SuppressKeyPress = False
            Exit Sub
        End If
        ' Asks for a quantity for each grid row in turn. An empty or non-numeric answer skips
        ' that row. The loop stops before the last row, so the final row
        ' is never prompted.
        If e.KeyCode = Keys.F11 Then
            If s1 = True Then
                Dim ira As Integer
                DataGridView1.Rows(0).Selected = True
                For Each rw As DataGridViewRow In DataGridView1.Rows
                    Dim qtyText As String = InputBox("Enter Qty", "pellaBex.Net", 1)
                    If qtyText = "" Or Not IsNumeric(qtyText) Then
                    Else
                        plqty = CDec(qtyText)
                        ' The row is addressed through ira, not rw, and its column 0 value is
                        ' passed to Add_bill with plqty taken from the typed quantity. The bill is
                        ' then reloaded through Load_invoice or Load_bill depending on
                        ' update_bill.
                        stext = DataGridView1.Rows(ira).Cells(0).Value
                        Add_bill(stext, 0, 1, 0, "")
                        If update_bill = True Then
                            Load_invoice()
                        Else
                            Load_bill()
                        End If
                    End If
                    ira = ira + 1
                    If ira < DataGridView1.Rows.Count Then DataGridView1.Rows(ira).Selected = True
                    ' With three rows, ira becomes 1 after the first prompt and the loop
                    ' continues; it becomes 2 after the second prompt and 2 <= 2 ends the loop, so
                    ' only rows 0 and 1 are asked for.
                    If DataGridView1.Rows.Count - 1 <= ira Then
                        Exit For
                    Else
                        Continue For
                    End If

                Next
                Exit Sub
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' The toolbar button does the same as F7 or Delete, then returns focus to the bill grid.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Del_item()
        DataGridView1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim gate As gatepass
        ' The typed code must match the RefundCode setting exactly before either mode change below
        ' can happen.
        If My.MySettings.Default.RefundCode <> InputBox("Entter Refund Code", "pellaBex.Net") Then
            MsgBox("Enter correct refund code", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' First press: refund mode lists the three return reasons, selects "Normal", and sets
        ' payment mode index 4, which TextChanged keeps forcing while refund is True.
        If refund = False Then      'refund bill
            refund = True
            lblsb_status.Text = "Stock Return Status"
            cmbrefund.Items.Clear()
            lblbup.Text = "Bill Refund Mode"
            cmbrefund.Enabled = True
            cmbrefund.Items.Add("Normal")
            cmbrefund.Items.Add("Damage")
            cmbrefund.Items.Add("Expire")
            cmbrefund.SelectedIndex = 0
            cmbpaymode.SelectedIndex = 4
            Exit Sub
        End If

        lblbup.Text = "Bill Generating Mode"

        ' Second press: the user's Temp_Bill rows are buffered into gplist and the reader is
        ' closed before Qtydeduction runs for each row.
        sqlstr = "Select * from [Temp_Bill] where User_Name = @uname"
        cmd = New SqlCommand(sqlstr, cn)
        cmd.Parameters.AddWithValue("@uname", uname)
        Connection()
        dr = cmd.ExecuteReader
        gplist.Clear()
        While dr.Read
            gate = New gatepass
            gate.gatepass_code = dr.Item("Code").ToString
            gate.gatepass_qty = dr.Item("Qty")
            gate.gatepass_schem = dr.Item("Schem")
            gplist.Add(gate)
        End While
        dr.Close()
        cmd.Dispose()
        For Each p As gatepass In gplist
            Qtydeduction(p.gatepass_qty, p.gatepass_schem, p.gatepass_code)
        Next
        ' The connection stays open through all the deductions and is closed only after the last
        ' one.
        cn.Close()

        ' Deleting the temp bill is optional, but refund mode ends and the pay mode resets to
        ' index 0 either way.
        If MsgBox("Do you want to delete bill", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then Tempbill_del()
        refund = False

        cmbrefund.SelectedIndex = -1
        cmbrefund.Enabled = False
        cmbrefund.SelectedIndex = -1
        cmbrefund.Enabled = False
        cmbpaymode.SelectedIndex = 0

        DataGridView1.Focus()
    End Sub
    ''' <summary>
    ''' Called from Button2 only after the user confirms deletion.
    ''' </summary>
    Sub Tempbill_del()
        Try
            ' Only this user's Temp_Bill rows are removed and the grid is then
            ' reloaded. Errors are shown after the connection is closed.
            sqlstr = "Delete from [Temp_Bill] where User_Name = @uname"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@uname", uname)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            Load_bill()
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub TextBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Enter
        ' A placeholder "0" is cleared on entry. With auto total on, the tendered amount starts as
        ' the full bill total, and refund mode forces the pay mode text to "Refund".
        If TextBox2.Text = "0" Then TextBox2.Clear()

        If chkautototal.Checked = True Then TextBox2.Text = lbltotal.Text
        If refund = True Then cmbpaymode.Text = "Refund"
    End Sub
    Private Sub TextBox3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.Enter
        If TextBox3.Text = "0" Then TextBox3.Clear()
    End Sub
    Private Sub TextBox3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.Leave
        ' Leave restores "0" so the box never stays empty once focus moves on.
        If TextBox3.Text = String.Empty Then TextBox3.Text = "0"
    End Sub
    Private Sub TextBox2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Leave
        If TextBox2.Text = String.Empty Then TextBox2.Text = "0"
    End Sub

    Private Sub Num_val(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

        ' Once the box holds more than seven characters, every key press shows this error and no
        ' other check runs.
        If TextBox2.TextLength > 7 Then
            MsgBox("Bill amount is not correct", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Enter on an empty amount sends the user back to the grid instead of saving.
        If Asc(e.KeyChar.ToString) = 13 Then
            If TextBox2.Text = String.Empty Then
                DataGridView1.Select()
                Exit Sub
            End If
        End If
        ' Non-digit keys other than Backspace are blocked from being typed, but processing
        ' continues, so Enter (13) still reaches the save logic below. Backspace copies the total
        ' into TextBox3 and stops.
        If Not (Asc(e.KeyChar) = 8) Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
            End If
        ElseIf Asc(e.KeyChar) = 8 Then
            TextBox3.Text = lbltotal.Text
            Exit Sub
        End If
        ' Any key that gets here stops with this warning while ToolStripcounter's value is above
        ' zero.
        If Val(ToolStripcounter.Text) > 0 Then
            MsgBox("Must be select Salesman", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' In update mode any key reaching this point triggers Button9 and switches back to
        ' generating mode; only in other modes does Enter save.
        If lblbup.Text = "Bill Updating Mode" Then
            Button9.PerformClick()
            lblbup.Text = "Bill Generating Mode"
            Button9.Enabled = False
        Else
            If Asc(e.KeyChar) = 13 Then

                If reg_s = True Then
                    MsgBox("Software is not registered, Contact your Administrator", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                'save bill here
                If DataGridView1.Rows.Count = 1 Then
                    MsgBox("Bill could not be generated", MsgBoxStyle.Critical, "Bill Generating Error...")
                    DataGridView1.Focus()
                    Exit Sub
                End If

                ' The flags decide what goes into s_no, and the first matching branch wins. In the
                ' carriage branch, Split keeps only the text before any earlier " Billty/Serial
                ' No:" marker, so pressing Enter again replaces the serial instead of appending a
                ' second one.
                If pro_sno = True And ufbr = False And ph_bill = False And carrage = False Then
                    s_no = InputBox("Enter Serial No", "Serial of (Bill/Item or any other purpose", "")
                ElseIf pro_sno = True And carrage = True Then
                    s_no = Split(s_no, vbCrLf & " Billty/Serial No:")(0) + vbCrLf & " Billty/Serial No:" & InputBox("Enter Billty/Serial No", "pellaBex", "")
                ElseIf pro_sno = True And ufbr = True And ph_bill = False And carrage = False Then
                    ship = InputBox("Ship To ", "Branch name", "")
                    s_no = "R.V No." & InputBox("Enter R.V No", "pellaBex.Net", "")
                    s_no = s_no + vbCrLf + "P.O No." & InputBox("Enter P.O No", "pellaBex.Net", "")
                ElseIf Autos = True Then
                    ship = InputBox("Vehicle No ", "Vehicle Registration No", "")
                    s_no = "Veh_No    : " & ship & vbCrLf
                    s_no = s_no & "Meter     : " & InputBox("Enter Meter", "Current Vehicle Meter No", "")
                    s_no = s_no & vbCrLf & "Made/Model: " & InputBox("Enter Vehicle Made and Model", "Vehicle Info", "Toyota Corolla")
                    s_no = s_no & vbCrLf & "Chassis No: " & InputBox("Enter Vehicle Chassis No", "Chassis No", "XXXX")
                    s_no = s_no & vbCrLf & "Engine No: " & InputBox("Enter Vehicle Engine No", "Engine No", "XXXX")
                End If
                ' When a client name is present, answering No abandons the save without printing.
                If TextBox5.Text <> String.Empty Then
                    If MsgBox("Do you want to Print invoice against client name: " & TextBox5.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then Exit Sub
                End If
                ' With both ph_bill and ufbr set, saving stops here and the ComboBox1 list is
                ' opened for a choice.
                If ph_bill = True And ufbr = True Then
                    ComboBox1.DroppedDown = True
                    ComboBox1.Select()
                    Exit Sub
                End If

                If cmbpaymode.Text = "Credit" Then
                    ' A credit bill without a client disables this form and opens the customer
                    ' search instead of printing.
                    If TextBox5.Text = Nothing Then
                        frmcust_search.TextBox2.Focus()
                        Me.Enabled = False
                        frmcust_search.Show()
                    Else
                        refund = False
                        Print_bill()
                        Me.Show()
                        DataGridView1.Select()
                    End If
                Else
                    If A4_rcp = True Or thrml_rcp = False Then
                        If MsgBox("Do you want to select client name?", MsgBoxStyle.YesNo + vbInformation) = vbYes Then
                            frmcust_search.TextBox2.Focus()
                            Me.Enabled = False
                            frmcust_search.Show()
                        Else
                            ' Printing happens only when Post_online_payment returns True.
                            If Not Post_online_payment() Then Exit Sub
                            refund = False
                            Print_bill()
                            Me.Show()
                            DataGridView1.Select()
                        End If
                    Else
                        If Not Post_online_payment() Then Exit Sub
                        refund = False
                        Print_bill()
                        Me.Show()
                        DataGridView1.Select()
                    End If
                End If
                DataGridView1.Select()

            End If
        End If

    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

        Try

            ' The second assignment below replaces this one, so the balance uses lbltotal minus
            ' txtonline without the carriage charge. For example, a total of 1000, 200 paid online
            ' and 500 tendered leave 300 in TextBox3.
            payable = Val(lbltotal.Text) + Val(lblcarige.Text)
            If TextBox3.Text = 0 And cmbpaymode.Text <> "Refund" Then
                TextBox2.Text = 0
                Exit Sub
            Else
                payable = Val(lbltotal.Text) - Val(txtonline.Text)
                TextBox3.Text = Format(Val(payable), "0") - Val(TextBox2.Text)
            End If

            If refund = True Then
                cmbpaymode.SelectedIndex = 4
            Else
                ' Pay mode indices 1 and 2 are kept as chosen. Otherwise a zero or short amount
                ' selects index 3; for a 1000 total, 600 tendered gives index 3 and 1000 gives
                ' index 0.
                If cmbpaymode.SelectedIndex = 1 Or cmbpaymode.SelectedIndex = 2 Then Exit Sub
                If Val(TextBox2.Text) = 0 Or Val(TextBox2.Text) < Val(lbltotal.Text) Then
                    cmbpaymode.SelectedIndex = 3
                Else
                    cmbpaymode.SelectedIndex = 0
                End If
                ' With nothing tendered, the balance shows the whole total. Any conversion error
                ' in this handler is ignored.
                If Val(TextBox2.Text) = 0 Then TextBox3.Text = Format(Val(lbltotal.Text), "0")
            End If


        Catch ex As Exception

        End Try
    End Sub

    Public Sub Upload_rpt()
        Try
            sqlstr = "Select * from [FTP_Settings]"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()

            ' HasRows reflects the whole query, and only the first settings row is used. The file
            ' is read fully into memory and sent under a fixed remote name. All errors are
            ' swallowed, which also skips the cursor reset; the reader and connection are closed.
            If dr.HasRows = True Then
                Dim ftpServerIP As String = dr.Item("FTP_Server")
                Dim ftpUserID As String = dr.Item("FTP_User")
                Dim ftpPassword As String = dr.Item("FTP_Password")
                Dim Nfile As String
                Nfile = "salesrpt.pdf"

                ' The local file path is fixed, so a missing file makes ReadAllBytes throw and the
                ' upload ends in the Catch.
                Dim UploadDir As String = "D:\pellaBex.Software\Online_rpt\salesrpt.pdf"
                Dim reqFTP As FtpWebRequest
                ' Create FtpWebRequest object 
                reqFTP = DirectCast(WebRequest.Create("ftp://" + ftpServerIP + "/" + Nfile), FtpWebRequest)
                ' Provide the WebPermission Credintials 
                reqFTP.Credentials = New NetworkCredential(ftpUserID, ftpPassword)
                ' Specify the command to be executed. 
                reqFTP.Method = WebRequestMethods.Ftp.UploadFile
                ' reading file into Byte Array. 
                Dim b As Byte() = File.ReadAllBytes(UploadDir)
                ' Get the FtpWebRequest object's Stream object 
                Dim s As Stream = reqFTP.GetRequestStream
                ' Writing Data to the Stream 
                s.Write(b, 0, b.Length)

                ' Closing the request stream completes the upload; the FTP response is never
                ' fetched.
                s.Close()
                s.Dispose()
            End If
            Me.Cursor = Cursors.Default
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            cn.Close()
        End Try
    End Sub
End Class
