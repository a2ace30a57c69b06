' Moves a finished bill from the per-user Temp_Bill rows into Sales_Detail and then picks one
' receipt layout to print. It also clears a bill, deletes single lines, and looks up commissions,
' last sale rates, barcode-to-code mappings and SRO numbers. Every method shares the form's cmd,
' dr, cn and sqlstr fields. Each one opens cn through Connection() and closes it before returning
' or in its Catch, so the next method can reuse them.
Imports System.Data.SqlClient
Imports MessagingToolkit.Barcode

Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    Public Sub Post_bill()
        Try
            Dim dreturn As Double
            If TextBox3.Text > 0 Then dreturn = TextBox3.Text > 0
            Dim sMainbranchFBR = ToolStripfbr.Text
            Dim quser, qcount As String
            ' When an existing bill is being edited, it keeps the counter and user shown on that
            ' bill. Otherwise it uses the values of the current session.
            If update_bill Then
                quser = lblcuser.Text
                qcount = lblcounter.Text
            Else
                quser = ToolStripuser.Text
                qcount = ToolStripcounter.Text
            End If
            ' One INSERT…SELECT copies every Temp_Bill row of the logged-in user (@tuser). Columns
            ' map by position, and the bill-level parameters are stamped on each line. A line's
            ' quantity takes the sign of its sTotal, so a return line with sTotal -150 and Qty 3
            ' is stored as Qty -3.
            sqlstr = "Insert into [Sales_Detail]([PCTCode],[Code],[Product],[Description],[Category],[QTY]," _
        & "[Discount],[DiscP],[GST],[GSTP],[S_Price],[R_Price],[Disc_Rate],[W_Price],[PR],[pTotal]," _
        & "[sTotal],[FB_No],[B_No],[Sale_Date],[Counter],[User_name],[User_Type],[Q_W],[Batch_No]," _
        & "[Time],[Ac_Status],[Schem],[Schm_GST],[Client_ID],[Client_Name],[C_Address],[C_Category],[Salesman],[Commission],[Supplier],[Fur_Tax],[Fur_Tax_Per]" _
        & ")" _
        & "Select [PCTCode],[Code],[Product],[Description],[Category],IIF(([sTotal])<0,-([Qty]),[Qty])," _
        & "[Discount],[DiscP],[GST],[GSTP],[S_Price],[R_Price],[Disc_Rate],[W_Price],[PR],[pTotal]," _
        & "[sTotal],@fbr,@bno,@date,@counter,@user,@level," _
        & "[Q_W],[Batch_No],@time,@paymode," _
        & "[Schem],[Schm_GST],@cid,@cname,@cadd,@cmob,@salesman,[Commission],[Supplier]" _
        & ",[Fur_Tax],[Fur_Tax_Per] from [Temp_Bill] where User_name =@tuser"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@fbr", sMainbranchFBR)
            cmd.Parameters.AddWithValue("@bno", If(bnodup, String.Empty))
            ' The date goes in as a date value, not as this machine's short date text.
            cmd.Parameters.AddWithValue("@date", DateTimePicker2.Value.Date)
            cmd.Parameters.AddWithValue("@counter", qcount)
            cmd.Parameters.AddWithValue("@user", quser)
            cmd.Parameters.AddWithValue("@level", ToolStriplevel.Text)
            ' The time is stored as this machine's short time text, so its format follows the
            ' local culture.
            cmd.Parameters.AddWithValue("@time", TimeOfDay.ToShortTimeString())
            cmd.Parameters.AddWithValue("@paymode", cmbpaymode.Text)
            cmd.Parameters.AddWithValue("@cid", lblid.Text)
            cmd.Parameters.AddWithValue("@cname", TextBox5.Text)
            cmd.Parameters.AddWithValue("@cadd", lblcadd.Text)
            cmd.Parameters.AddWithValue("@cmob", lblcmob.Text)
            ' If no salesman is typed or chosen, the sale is credited to the logged-in user.
            cmd.Parameters.AddWithValue("@salesman", IIf(ComboBox1.Text = String.Empty, ToolStripuser.Text, ComboBox1.Text))
            cmd.Parameters.AddWithValue("@tuser", ToolStripuser.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            lblBNo.Text = bnodup
            ' The layout is chosen in this order: A4 without ph_bill, then ph_bill with A4, then
            ' thermal, then A5. With A4 set, Autos and jeweller off, gst on and fbrtype "DIGITAL
            ' INVOICE", FbrA4_DI is used.
            If chkprint.Checked = True Or chkview.Checked = True Then
                If A4_rcp = True And ph_bill = False Then
                    ' For Autos, the quotation is optional, but Bill_A4FBR_Autos runs whatever the
                    ' answer is.
                    If Autos Then
                        If MsgBox("Do you want to Print Quoation for Current Invoice", vbInformation + vbYesNo) = vbYes Then
                            frmPOSReceipt.Quotation_Autos()
                            frmPOSReceipt.ShowDialog()
                        End If
                        frmPOSReceipt.Bill_A4FBR_Autos()
                    Else
                        If jeweller_bill Then
                            frmPOSReceipt.A4_Jeweller()
                        Else
                            If gst Then
                                If fbrtype = "DIGITAL INVOICE" Then
                                    frmPOSReceipt.FbrA4_DI()
                                Else
                                    frmPOSReceipt.Bill_A4FBR()
                                End If
                            Else
                                frmPOSReceipt.Bill_A4()
                            End If
                        End If
                    End If
                ElseIf ph_bill = True And A4_rcp = True Then
                    frmPOSReceipt.Ph_A4Bill()
                ElseIf thrml_rcp = True Then
                    frmPOSReceipt.Bill_previewThrml()
                ElseIf A5_rcp = True Then
                    frmPOSReceipt.Bill_A5()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Before the Temp_Bill rows are deleted, each one's quantity, scheme and code are passed to
    ''' Qtydeduction on a refund or to Qtyplus otherwise. The customer labels and totals are then
    ''' reset.
    ''' </summary>
    Public Sub Del_Bill()
        Try
            sqlstr = "Select * from [Temp_Bill] where User_Name =@uname"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@uname", If(uname, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            ' The rows are first buffered in gplist and the reader is closed. This is done because
            ' the per-item calls that follow reassign the form's shared command and reader fields.
            gplist.Clear()
            While dr.Read() = True

                Dim bco As New gatepass
                bco.gatepass_code = dr.Item("Code").ToString
                bco.gatepass_qty = dr.Item("Qty")
                bco.gatepass_schem = dr.Item("Schem")
                gplist.Add(bco)
            End While
            dr.Close()
            cmd.Dispose()
            cn.Close()
            For Each onBco In gplist
                If refund Then
                    ' Convert.ToInt32 rounds a fractional quantity to the nearest whole number,
                    ' with halves going to the even number: 2.5 becomes 2 and 3.5 becomes 4.
                    Qtydeduction(Convert.ToInt32(onBco.gatepass_qty), onBco.gatepass_schem, onBco.gatepass_code)
                Else
                    Qtyplus(Convert.ToInt32(onBco.gatepass_qty), onBco.gatepass_schem, onBco.gatepass_code)
                End If
            Next

            ' Qtyplus and Qtydeduction show their own errors and return, so the rows are deleted
            ' even when one item's stock call failed.
            sqlstr = "Delete from [Temp_Bill] where User_name =@uname"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@uname", If(uname, String.Empty))
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            TextBox5.Text = String.Empty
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
            clt_name = ""
            ' Back to Cash, the first of the pay modes the designer fills.
            cmbpaymode.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the one stored row behind the selected grid line, passes its quantity to the stock
    ''' routines, and reloads the grid.
    ''' </summary>
    Public Sub Del_item()
        Try
            If MsgBox("Do you want to delete selected items", vbInformation + vbYesNo, "Confirm Delete?") = vbYes Then
                Dim qcode = DataGridView1.CurrentRow.Cells(0).Value.ToString()
                ' When editing a saved bill, the row is found in Sales_Detail by the bill number
                ' in txtsearch. Otherwise it is found in Temp_Bill by the logged-in user.
                If update_bill Then
                    sqlstr = "Select * from [Sales_Detail] where B_No =@key and Code =@code"
                Else
                    sqlstr = "Select * from [Temp_Bill] where User_name =@key and Code =@code"
                End If
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@key", If(update_bill, txtsearch.Text, ToolStripuser.Text))
                cmd.Parameters.AddWithValue("@code", qcode)
                Connection()
                dr = cmd.ExecuteReader
                ' Only the first matching row's SN is used, so just one line goes even when the
                ' same code appears several times. If nothing matches, reading SN throws, and the
                ' Catch closes cn with no message and no deletion.
                dr.Read()
                Dim sno As Long = dr.Item("SN")
                cmd.Dispose()
                dr.Close()
                If update_bill Then
                    sqlstr = "Delete from [Sales_Detail] where B_No =@key and SN =" & sno & ""
                Else
                    sqlstr = "Delete from [Temp_Bill] where User_name =@key and SN =" & sno & ""
                End If
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@key", If(update_bill, txtsearch.Text, ToolStripuser.Text))
                ' This delete runs on the connection still open from the select above. It stays
                ' open through the barcode lookup and is closed only after it.
                cmd.CommandText = cmd.ExecuteNonQuery()
                cmd.Dispose()
                ' Turns a scanned barcode into the product code used for stock. With no product
                ' row, the grid code is kept.
                sqlstr = "Select * from [Product] where Bcode =@code"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@code", qcode)
                dr = cmd.ExecuteReader
                dr.Read()
                If dr.HasRows AndAlso IsDBNull(dr.Item("Code").ToString()) = False Then
                    qcode = dr.Item("Code").ToString()
                End If
                If qcode = String.Empty Then qcode = DataGridView1.CurrentRow.Cells(0).Value.ToString
                cmd.Dispose()
                dr.Close()
                cn.Close()
                If refund Then
                    ' A refund passes scheme 0 and the quantity as text. A sale passes the grid's
                    ' scheme cell only when schem is set.
                    Qtydeduction(DataGridView1.CurrentRow.Cells(1).Value.ToString, 0, qcode)
                Else
                    If schem Then
                        Qtyplus(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(1).Value, DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value, qcode)
                    Else
                        Qtyplus(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(1).Value, 0, qcode)
                    End If
                End If
                ' The grid row is removed first and then the whole grid is reloaded from the table
                ' that matches the mode.
                DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
                If update_bill Then
                    Call Load_invoice()
                Else
                    Call Load_bill()
                End If
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Draws the imgqr control onto a bitmap of its own size and writes it as a PNG, deleting any
    ''' earlier file first. Any failure is swallowed.
    ''' </summary>
    Public Sub Save_qrcode()
        Try
            Dim bmpH As New Bitmap(imgqr.Width, imgqr.Height)
            If System.IO.File.Exists("D:\pellaBex.Software\qrc.png") Then Kill("D:\pellaBex.Software\qrc.png")
            imgqr.DrawToBitmap(bmpH, New Rectangle(0, 0, imgqr.Width, imgqr.Height))
            bmpH.Save("D:\pellaBex.Software\qrc.png", System.Drawing.Imaging.ImageFormat.Png)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Encodes either the FBR text or the status label text, depending on ufbr, as a QR image. The
    ''' same text is printed as its label.
    ''' </summary>
    Public Sub Qrcode()
        Try
            Dim barcodeO As BarcodeEncoder = New BarcodeEncoder()
            barcodeO.BackColor = Color.White
            barcodeO.LabelFont = New Font("Arial", 7, FontStyle.Regular)
            barcodeO.IncludeLabel = True
            barcodeO.CustomLabel = IIf(ufbr, ToolStripfbr.Text, ToolStripStatusLabel8.Text)
            imgqr.Image = New Bitmap(barcodeO.Encode(BarcodeFormat.QRCode, IIf(ufbr, ToolStripfbr.Text, ToolStripStatusLabel8.Text)))
            ' Width and Height are set after Encode has returned, so the image already shown keeps
            ' the size Encode produced.
            barcodeO.Width = 70
            barcodeO.Height = 70
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets scomm to the salesman's fixed commission for product code pro. It stays 0 when no row
    ''' matches.
    ''' </summary>
    Public Sub S_commission(pro As String)
        Try
            scomm = 0
            ' Unlike Post_bill, this checks whether an item is selected rather than whether text
            ' is present, so typed but unselected text falls back to the logged-in user.
            Dim s_name = IIf(ComboBox1.SelectedIndex = -1, ToolStripuser.Text, ComboBox1.Text)
            sqlstr = "Select * from [Commssion_salesman] where Code =@code and Name =@name"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@code", If(pro, String.Empty))
            cmd.Parameters.AddWithValue("@name", s_name)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then
                scomm = dr.Item("Comm_Rs")
                ' On a refund the commission is negated, so a Comm_Rs of 20 becomes -20.
                If refund Then scomm *= -1
            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Shows the w_price at which the named customer last bought the selected product, taking the
    ''' most recent Sale_Date first.
    ''' </summary>
    Public Sub Scroll_sale_pro()
        Try
            ' Without a customer name there is nothing to look up, and the label keeps its old
            ' value.
            If TextBox5.Text = String.Empty Then
                Exit Sub
            Else
                sqlstr = "Select TOP 1 * From [Sales_Detail] where Client_Name=@cname and Code =@code Order by Sale_Date DESC"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@cname", TextBox5.Text)
            cmd.Parameters.AddWithValue("@code", CStr(DataGridView1.CurrentRow.Cells(0).Value))
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then
                ' A NULL w_price shows as "0". When no row is found, the earlier rate stays on
                ' screen.
                lbllastrate.Text = IIf(IsDBNull(dr.Item("w_price")), "0", dr.Item("w_price"))
            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Like Scroll_sale_pro, but it uses the code in stext. When no customer is named, it falls
    ''' back to the last sale of that product to anyone. It also sets lrp to that sale's Product.
    ''' </summary>
    Public Sub Last_sale_pro()
        Try
            If TextBox5.Text = String.Empty Then
                sqlstr = "Select TOP 1 * From [Sales_Detail] where Code =@code Order by Sale_Date DESC"
            Else
                sqlstr = "Select TOP 1 * From [Sales_Detail] where Client_Name=@cname and Code =@code Order by Sale_Date DESC"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            ' @cname is always added, and the query without a customer name simply ignores it.
            cmd.Parameters.AddWithValue("@cname", TextBox5.Text)
            cmd.Parameters.AddWithValue("@code", If(stext, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then
                lbllastrate.Text = IIf(IsDBNull(dr.Item("w_price")), "0", dr.Item("w_price"))
                lrp = IIf(IsDBNull(dr.Item("Product").ToString()), "0", dr.Item("Product").ToString)
            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
            ' Val turns non-numeric text into 0. For example, "12.5" with a numformat of "0.00"
            ' shows as "12.50".
            lbllastrate.Text = Format(Val(lbllastrate.Text), numformat)
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Maps a scanned barcode in stext to its product code through Product.Bcode.
    ''' </summary>
    Public Sub Ref_code()
        Try
            sqlstr = "Select * from [Product] where Bcode =@bcode"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bcode", If(stext, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then
                refcode = IIf(IsDBNull(dr.Item("Code")), "", dr.Item("Code"))
            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
            ' stext is replaced only when refcode is not empty, so a product row with a blank Code
            ' leaves the barcode as it was.
            If refcode <> String.Empty Then
                stext = refcode
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the SRO schedule and serial numbers for a product. If no row matches, sroschno and
    ''' srosno keep their previous values.
    ''' </summary>
    Public Sub Search_SRO(sroitem As String)
        Try
            sqlstr = "Select * from [SRO_items] where Product =@product"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@product", If(sroitem, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then
                sroschno = dr.Item("SRO_ScheduleNo").ToString
                srosno = dr.Item("SRO_SerialNo").ToString
            End If
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

End Class
