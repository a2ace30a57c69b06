' Finishes a sale at the POS form. Print_bill runs the steps in order: quotation branch, client
' bill, optional fiscal upload, QR code, the Sales_rec insert, posting, booking, SMS/WhatsApp and
' salesman updates, then it clears the cart and resets the form. The cart is the set of Temp_Bill
' rows for one user name. Fbrinv sums those rows into an Invoice, adds per-row items from
' InvItems, posts the JSON to a local service and keeps the returned number in ToolStripfbr. The
' methods share cn, cmd, dr, sqlstr and ist, so each closes its reader and connection before the
' next opens them.
Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Partial Public Class FrmPOS
    Inherits Form

    ''' <summary>
    ''' Turns each Temp_Bill row of the current user into an InvoiceItems, appends it to the shared
    ''' ist list and returns a copy of that list. Fbrinv clears ist just before calling this;
    ''' without that clear, items from earlier calls would repeat.
    ''' </summary>
    Friend Function InvItems() As List(Of InvoiceItems)

        ' Cash gives 1, Refund gives 3, and any other mode keeps the default 1.
        Dim v_IT_CODE As Integer = 1
        If cmbpaymode.Text = "Cash" Then
            v_IT_CODE = 1
        ElseIf cmbpaymode.Text = "Refund" Then
            v_IT_CODE = 3
        End If
        sqlstr = "Select * from [Temp_Bill] where User_name =@user"
        cmd = New SqlCommand(sqlstr, cn)
        cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
        Call Connection()
        dr = cmd.ExecuteReader
        Do While dr.Read
            objItem = New InvoiceItems

            objItem.ItemCode = dr("Code").ToString
            objItem.ItemName = dr("Product").ToString
            objItem.PCTCode = dr("PCTCode").ToString
            ' QTY is parsed as a decimal and rounded to a whole number with banker's rounding, so
            ' 2.5 becomes 2 and 3.5 becomes 4.
            objItem.Quantity = Convert.ToInt32(Convert.ToDecimal(dr("QTY").ToString))
            ' Sale value is unit price times quantity before tax and discount, for example 120 × 3
            ' = 360.
            objItem.SaleValue = Convert.ToDouble(dr("R_Price") * Val(dr("Qty")))
            objItem.TaxCharged = Convert.ToDouble(dr("GST"))
            objItem.TotalAmount = Convert.ToDouble(dr("sTotal"))
            objItem.TaxRate = CInt(dr("GSTP"))
            objItem.InvoiceType = v_IT_CODE
            ' Only credit sales carry a reference number, taken from the local bill number; every
            ' other mode sends an empty string.
            objItem.RefUSIN = CStr(IIf(cmbpaymode.Text = "Credit", lblBNo.Text, String.Empty))
            objItem.Discount = CDbl(dr("Discount"))

            ist.Add(objItem)
        Loop
        cmd.Dispose()
        dr.Close()
        cn.Close()
        Return New List(Of InvoiceItems)(ist)

    End Function
    ''' <summary>
    ''' Builds the fiscal invoice header from Temp_Bill totals and sends it with its items to the
    ''' local fiscal service. It sets fbrsc to True only when the service answers with a success
    ''' status.
    ''' </summary>
    Sub Fbrinv()

        Dim v_IT_CODE As Integer

        ' Cash and Credit send invoice type 1 with payment mode 1. Refund sends type 3 and keeps
        ' payment mode 1. Any other mode sends type 1 with payment mode 2.
        Dim v_PayMode As Integer = 1
        If cmbpaymode.Text = "Cash" Or cmbpaymode.Text = "Credit" Then
            v_IT_CODE = 1
            v_PayMode = 1
        ElseIf cmbpaymode.Text = "Refund" Then
            v_IT_CODE = 3
        Else
            v_IT_CODE = 1
            v_PayMode = 2
        End If
        Try
            Dim qstr As String
            ' This returns one row of sums. If the user has no cart rows, the sums are NULL and
            ' the conversions below throw, so control goes to the Catch message.
            qstr = "Select Sum([Qty]),Sum([R_Price] * [Qty]),Sum([GST]),Sum([Discount]) from [Temp_Bill] where User_name =@user"
            cmd = New SqlCommand(qstr, cn)
            cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
            Call Connection()
            dr = cmd.ExecuteReader
            dr.Read()

            ist.Clear()

            Dim objInvoice As New Invoice()
            objInvoice.InvoiceNumber = String.Empty
            objInvoice.POSID = POS_ID
            objInvoice.InvoiceType = v_IT_CODE
            objInvoice.USIN = ToolStripStatusLabel8.Text
            objInvoice.DateTime = DateTime.Now
            objInvoice.BuyerNTN = CStr(IIf(chkntn.Checked, lblcntn.Text, ""))
            objInvoice.BuyerName = CStr(IIf(chkms.Checked, TextBox5.Text, ""))
            objInvoice.BuyerPhoneNumber = lblcmob.Text
            ' An empty Saletype falls back to the fixed sale type code.
            objInvoice.SaleType = CStr(IIf(Saletype = "", "T1000075", Saletype))
            objInvoice.TotalQuantity = CType(dr(0), Integer)

            objInvoice.TotalsaleValue = CType(dr(1), Double)
            objInvoice.TotalTaxCharged = CType(dr(2), Double)
            ' The bill amount comes from the on-screen total, not from the summed rows, so both
            ' must agree for the invoice to balance.
            objInvoice.TotalBillAmount = Val(lbltotal.Text)
            objInvoice.FurtherTax = 0.0
            objInvoice.Discount = CType(dr(3), Double)
            objInvoice.PaymentMode = v_PayMode
            objInvoice.RefUSIN = ToolStripStatusLabel8.Text

            ' The reader and connection must be closed here because InvItems opens its own reader
            ' on the same shared cn and dr.
            cmd.Dispose()
            dr.Close()
            cn.Close()
            objInvoice.Items = InvItems()
            Using client As New HttpClient()
            Dim json = JsonConvert.SerializeObject(objInvoice)

            Dim content = New StringContent(json, Encoding.UTF8, "application/json")
            ' The request blocks the UI thread on .Result until the service answers. A transport
            ' error surfaces as an exception and is caught below.
            Using response = client.PostAsync("http://localhost:8524/api/IMSFiscal/GetInvoiceNumberByModel", content).Result
            ' On a non-success status nothing is shown and fbrsc stays as it was.
            If response.IsSuccessStatusCode Then
                fbrsc = True
                ToolStripfbr.Text = GetNumeric(response.Content.ReadAsStringAsync().Result)
                ' The last three characters of the numeric text are dropped. A result shorter than
                ' three characters makes Remove throw, which ends in the Catch message.
                ToolStripfbr.Text = ToolStripfbr.Text.Remove(ToolStripfbr.Text.Length - 3)


            End If
            End Using
            End Using

        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            cn.Close()
            MsgBox("Product data may uncomplete or system is not integrated with FBR", MsgBoxStyle.Exclamation)

        End Try
    End Sub
    ''' <summary>
    ''' Deletes the cart rows for uname. Any error is swallowed after closing the connection.
    ''' </summary>
    Sub Clear_items()
        Try
            sqlstr = "Delete from [Temp_Bill] where User_Name =@user"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@user", uname & "")
            Call Connection()
            ' ExecuteNonQuery returns the row count, which is written back into CommandText. The
            ' command is disposed right after, so that value is not used.
            cmd.CommandText = cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs only when a salesman is selected. It keeps one Salesman_Detail row per client name and
    ''' salesman pair: the row is updated if it exists, otherwise inserted.
    ''' </summary>
    Sub Salesman_rec()
        Try
            If ComboBox1.SelectedIndex > -1 Then
                Dim cnt As Boolean
                sqlstr = "Select * from [Salesman_Detail] where Client_Name =@cname and Sales_man =@salesman"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@cname", TextBox5.Text)
                cmd.Parameters.AddWithValue("@salesman", ComboBox1.Text)
                Call Connection()
                dr = cmd.ExecuteReader
                dr.Read()
                If dr.HasRows Then
                    cnt = True
                End If
                ' cn stays open after the reader closes. The second command below runs on it
                ' without calling Connection again.
                dr.Close()
                cmd.Dispose()
                If cnt Then
                    ' Adds the amount from TextBox3 to the running Amount and records the current
                    ' total as Last_Bill.
                    sqlstr = "Update [Salesman_Detail] Set[Amount]=[Amount] + @amount,[Last_Bill]=@bill  where Client_Name =@cname and Sales_man =@salesman"
                Else
                    ' A new row starts with Last_Received set to 0.
                    sqlstr = "Insert into [Salesman_Detail]([S_ID],[Sales_man],[C_ID],[Client_Name],[Amount],[Last_Received],[Last_Bill])Values(@sid,@salesman,@cid,@client,@amount," & 0 & ",@bill)"
                End If
                cmd = New SqlCommand(sqlstr, cn)
                ' Both statements get the same parameter set, and each uses only the names it
                ' references.
                cmd.Parameters.AddWithValue("@amount", TextBox3.Text)
                cmd.Parameters.AddWithValue("@bill", lbltotal.Text)
                cmd.Parameters.AddWithValue("@cname", TextBox5.Text)
                cmd.Parameters.AddWithValue("@salesman", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@sid", lblarea.Text)
                cmd.Parameters.AddWithValue("@cid", lblid.Text)
                cmd.Parameters.AddWithValue("@client", TextBox5.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Sub Update_booking()
        Try
            For Each gp As gatepass In gplist
                ' Cloud installations update bookings through cn. Otherwise the separate scn
                ' connection is used. An exception stops the loop, so later gatepass entries stay
                ' unmarked. A booking's date, kept as this machine's short date text, goes back as
                ' a date value; hold and recipe lines in gplist have no date and match nothing.
                If Server_Status = "Cloud" Then
                    sqlstr = "Update [Online_Booking] Set [Status] ='Invoice' where client =@client and Book_Date =@date and Booker =@booker"
                    cmd = New SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@client", gp.gatepass_name & "")
                    cmd.Parameters.AddWithValue("@date", If(IsDate(gp.gatepass_date), CDate(gp.gatepass_date), CObj("")))
                    cmd.Parameters.AddWithValue("@booker", gp.gatepass_item & "")
                    Call Connection()
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                    cn.Close()
                Else
                    sqlstr = "Update [Online_Booking] Set [Status] ='Invoice' where client =@client and Book_Date =@date and Booker =@booker"
                    scmd = New SqlCommand(sqlstr, scn)
                    scmd.Parameters.AddWithValue("@client", gp.gatepass_name & "")
                    scmd.Parameters.AddWithValue("@date", If(IsDate(gp.gatepass_date), CDate(gp.gatepass_date), CObj("")))
                    scmd.Parameters.AddWithValue("@booker", gp.gatepass_item & "")
                    Call Sconnection()
                    scmd.ExecuteNonQuery()
                    scmd.Dispose()
                    scn.Close()
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
            If scn IsNot Nothing Then scn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Only a numeric mobile number is used. A 10-digit number gets +92 prefixed, and an 11-digit
    ''' number starting with 0 loses the 0 before +92 is added. Any other form is sent unchanged.
    ''' </summary>
    Private Sub SendWhatsAppMessage()
        If IsNumeric(lblcmob.Text) Then
            Dim phoneNumber As String = lblcmob.Text
            If phoneNumber.Length = 10 Then
                phoneNumber = "+92" & phoneNumber
            ElseIf phoneNumber.StartsWith("0") Then
                phoneNumber = "+92" & phoneNumber.Substring(1)
            End If

            Dim preBalance As Decimal = 0
            Dim totalBill As Decimal = 0
            Dim messageContent As String
            ' lblcbal must hold a number: CDec runs outside the Try, so a non-numeric balance
            ' throws to the caller.
            preBalance = CDec(lblcbal.Text)
            ' The total in the message is previous balance plus the current bill, for example 500
            ' + 1200 = 1700.
            totalBill = preBalance + Val(lbltotal.Text)

            messageContent = "Dear Customer: " & TextBox5.Text & "! This is a confirmation message that your current bill amount @ " & lbltotal.Text & "/- Rupees, Previous Balance Amount is : " & preBalance & ", now Total Amount is :" & totalBill & "/ Rupees <<" & Frmmain.lblbusiness.Text & ">>"
            Dim encodedMessage As String = Uri.EscapeDataString(messageContent)

            Try
                ' Open WhatsApp using the WebBrowser control
                Using browser As New WebBrowser()
                ' The message text is percent-escaped so it survives as one query value in the
                ' whatsapp link.
                browser.Navigate("whatsapp://send?phone=" & phoneNumber & "&text=" & encodedMessage.Replace(" ", "+") & "")

                ' Allow some time for WhatsApp to load
                System.Threading.Thread.Sleep(3000) ' Adjust the delay if necessary



                ' Simulate pressing the Enter key to send the message
                SendKeys.SendWait("{ENTER}")
                ' After the Enter keystroke, a window titled WhatsApp is looked up and minimized
                ' if found, so the POS form returns to view.
                Dim windowHandle As IntPtr = FindWindow(Nothing, "WhatsApp")
                If windowHandle <> IntPtr.Zero Then
                    ShowWindow(windowHandle, SW_MINIMIZE)

                End If
                End Using

            Catch ex As Exception
                MessageBox.Show("Could not open WhatsApp: " & ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Saves the cart as a quotation instead of a sale. No Sales_rec row is written and no fiscal
    ''' call is made.
    ''' </summary>
    Sub Quotation()
        Try
            If TextBox5.Text = String.Empty Then
                MsgBox("Please Enter Client Name", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' Copies every cart row of uname in one INSERT…SELECT, stamping each copy with the
            ' client name and the picker's date.
            sqlstr = "Insert Into[Quotation] ([MS],[Code],[Product],[Category],[Q_W],[Date],[Qty],[R_Price],[sTotal])Select @ms,[Code],[Product],[Category],[Q_W],@date,[Qty],R_Price,[sTotal] from [Temp_Bill] where User_Name =@user"

            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@ms", TextBox5.Text)
            cmd.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@user", uname & "")
            Call Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            ' The form fields are reset only after the insert and receipt succeed. An exception
            ' skips the reset, so the cart and inputs stay for another try.
            frmPOSReceipt.Quotation()
            frmPOSReceipt.Show()
            Clear_items()
            Load_bill()
            refund = False
            cmbrefund.SelectedIndex = -1
            ' Unlike Print_bill, this reset also sets the status back to Invoice, leaving
            ' quotation mode.
            cmbstatus.Text = "Invoice"
            cmbrefund.Enabled = False
            lblbup.Text = "Bill Generating Mode"
            clt_name = ""
            cmbpaymode.SelectedIndex = 0
            Edit_bill = False
            TextBox5.Text = String.Empty
            TextBox2.Text = "0"
            TextBox3.Text = "0"
            lbltotal.Text = "0"
            txtonline.Text = "0"
            lblgst.Text = "0"
            lbldisc.Text = "0"
            lbltdisc.Text = "0"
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


        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical)
            cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Saves and prints the current bill. The order matters: the fiscal number must exist before
    ''' Bill_rec stores it and before the status line shows it, and the cart is cleared only after
    ''' every record is written.
    ''' </summary>
    Sub Print_bill()
        TopMost = True
        ' A credit sale needs a client, because Bill_rec and Salesman_rec store against the client
        ' name.
        If cmbpaymode.Text = "Credit" And TextBox5.Text = String.Empty Then
            MsgBox("Please Select Client Name", , "pellaBex.Net")
            Exit Sub
        End If

        If cmbstatus.Text = "Quotation" Then
            Quotation()
            Exit Sub
        End If
        If TextBox5.Text <> String.Empty And TextBox5.Text <> "-" Then
            Call Client_Bill()
        End If
        'call upload bill
        If gst = True And ufbr = True Then
            If fbrtype = "POS" Then
                Fbrinv()
            ElseIf fbrtype = "DIGITAL INVOICE" Then
                Digital_invoice_data()
            End If

            ' When the fiscal call did not succeed, nothing is saved and Temp_Bill is kept. The
            ' cashier can retry from the grid.
            If fbrsc = False Then
                DataGridView1.Focus()
                Exit Sub

            End If

        End If

        Qrcode()
        Save_qrcode()

        Bill_rec()
        Post_bill()
        If onlinedb <> String.Empty Then
            Call Update_booking()
        End If
        If chksms.CheckState = CheckState.Checked Then
            SMS()
        End If
        If chkwa.CheckState = CheckState.Checked Then
            Call SendWhatsAppMessage()
        End If

        Salesman_rec()

        ' With fiscal upload enabled, the status names the fiscal number, otherwise the local bill
        ' number.
        If ufbr = True Then
            lblbillstatus.Text = "BNo-" & ToolStripfbr.Text & " has been saved successfully"
        Else
            lblbillstatus.Text = "BNo-" & lblBNo.Text & " has been saved successfully"
        End If
        ' The cart is cleared before Bill_No and Load_bill run, so the reload starts from an empty
        ' Temp_Bill.
        Clear_items()

        Bill_No()
        Load_bill()

        refund = False
        cmbrefund.SelectedIndex = -1
        cmbrefund.Enabled = False
        lblbup.Text = "Bill Generating Mode"
        clt_name = ""
        cmbpaymode.SelectedIndex = 0
        Edit_bill = False
        TextBox5.Text = String.Empty
        TopMost = False
        TextBox2.Text = "0"
        TextBox3.Text = "0"
        lbltotal.Text = "0"
        txtonline.Text = "0"
        lblgst.Text = "0"
        lbldisc.Text = "0"
        lbltdisc.Text = "0"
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
        If Sales_rpt = True Then
            Upload_rpt()
        End If

    End Sub
    ''' <summary>
    ''' Writes the bill header row to Sales_rec, mostly straight from form labels.
    ''' </summary>
    Sub Bill_rec()
        Dim SB_A As Double = 0
        Dim SB_T As Double = 0
        Try
            Dim PM As String = ""

            PM = cmbpaymode.Text
            ' A refund with a named client is stored as CRefund. A walk-in refund and every other
            ' mode keep the combo text.
            If TextBox5.Text <> String.Empty Then
                If cmbpaymode.Text = "Refund" Then
                    PM = "C" & cmbpaymode.Text
                End If

            End If

            ' SB_A holds a positive TextBox3 value. SB_T is never set above 0, so Change is always
            ' stored as 0.
            If Val(TextBox3.Text) > 0 Then
                SB_A = Val(TextBox3.Text)
            Else
                SB_T = 0
            End If
            bnodup = lblBNo.Text
            sqlstr = "Select * from [Sales_rec] where B_No =@bno"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bno", lblBNo.Text)
            Call Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            ' If this bill number already exists, the hour (1–12) and minute are appended without
            ' padding. For example, bill 1045 at 2:07 PM becomes 104527. The new number is not
            ' checked again.
            If dr.HasRows Then

                bnodup = bnodup & Format(TimeOfDay, "hm")
            End If
            dr.Close()
            cmd.Dispose()

            sqlstr = "Insert into [Sales_rec]([FB_No],[B_No],[Q_W],[sGST],[Adv_Tax],[Discount],[pTotal],[sTotal],[Paid],[Change],[C_Bal],[Sale_Date],[Date],[Time],[Counter],[User_name],[User_Type],[Ac_Status],[Client_ID],[Client_Name],[C_Category],[Pre_Bal],[Status],[Payment_Mode],[Salesman],[Commission],[Carriage],[Serial_No],[Save],[Online],[Method],[AdvH_Tax],[Fur_Tax])" _
            & "Values(@FB_No,@B_No,@Q_W,@sGST,@Adv_Tax,@Discount,@pTotal,@sTotal,@Paid,@Change,@C_Bal,@Sale_Date,@Date,@Time,@Counter,@User_name,@User_Type,'OPEN',@Client_ID,@Client_Name,@C_Category,@Pre_Bal,@Status,@Payment_Mode,@Salesman,@Commission,@Carriage,@Serial_No,@Save,@Online,@Method,@AdvH_Tax,@Fur_Tax)"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@FB_No", ToolStripfbr.Text)
            cmd.Parameters.AddWithValue("@B_No", bnodup)
            cmd.Parameters.AddWithValue("@Q_W", lblnqty.Text)
            cmd.Parameters.AddWithValue("@sGST", lblgst.Text)
            cmd.Parameters.AddWithValue("@Adv_Tax", lbladvtax.Text)
            ' The stored discount is the item discount plus the total discount from the two
            ' labels.
            cmd.Parameters.AddWithValue("@Discount", Val(lbldisc.Text) + Val(lbltdisc.Text))
            cmd.Parameters.AddWithValue("@pTotal", ToolStripTCA.Text)
            cmd.Parameters.AddWithValue("@sTotal", lbltotal.Text)
            cmd.Parameters.AddWithValue("@Paid", IIf(TextBox2.Text = "", 0, TextBox2.Text))
            cmd.Parameters.AddWithValue("@Change", SB_T)
            cmd.Parameters.AddWithValue("@C_Bal", SB_A)
            ' Dates go in as date values, not as this machine's short date text.
            cmd.Parameters.AddWithValue("@Sale_Date", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@Date", Date.Today.Date)
            ' The time is stored as short time text in this machine's culture.
            cmd.Parameters.AddWithValue("@Time", TimeOfDay.ToShortTimeString)
            cmd.Parameters.AddWithValue("@Counter", ToolStripcounter.Text)
            cmd.Parameters.AddWithValue("@User_name", ToolStripuser.Text)
            ' A non-empty ship value replaces the user level.
            cmd.Parameters.AddWithValue("@User_Type", IIf(ship = "", ToolStriplevel.Text, ship))
            cmd.Parameters.AddWithValue("@Client_ID", lblid.Text)
            cmd.Parameters.AddWithValue("@Client_Name", TextBox5.Text)
            ' C_Category is filled from lblcmob and Status from lblcntn.
            cmd.Parameters.AddWithValue("@C_Category", lblcmob.Text)
            cmd.Parameters.AddWithValue("@Pre_Bal", lblcbal.Text)
            cmd.Parameters.AddWithValue("@Status", lblcntn.Text)
            cmd.Parameters.AddWithValue("@Payment_Mode", PM)
            ' With no salesman selected, the logged-in user is recorded as the salesman.
            cmd.Parameters.AddWithValue("@Salesman", IIf(ComboBox1.SelectedIndex = -1, ToolStripuser.Text, ComboBox1.Text))
            cmd.Parameters.AddWithValue("@Commission", ToolStripcommission.Text)
            cmd.Parameters.AddWithValue("@Carriage", lblcarige.Text)
            cmd.Parameters.AddWithValue("@Serial_No", s_no & "")
            ' Save is 1 and Method is GST when gst is set; otherwise Save is 0 and Method is NGST.
            cmd.Parameters.AddWithValue("@Save", IIf(gst = False, 0, 1))
            cmd.Parameters.AddWithValue("@Online", txtonline.Text)
            cmd.Parameters.AddWithValue("@Method", IIf(gst = True, "GST", "NGST"))
            cmd.Parameters.AddWithValue("@AdvH_Tax", lbladvhtax.Text)
            cmd.Parameters.AddWithValue("@Fur_Tax", lblfurtax.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub


End Class
