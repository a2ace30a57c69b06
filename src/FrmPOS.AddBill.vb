' Adds a scanned or typed product code to the open bill: the per-user Temp_Bill draft, or, when
' condb.update_bill is set, the saved Sales_Detail lines of the bill number in txtsearch. Add_bill
' first resolves the code against Product and then looks for a bill line with the same code. If a
' line exists, it is re-priced from the grid's current row and then updated, or inserted again
' when condb.dup_item is set. If none exists, the item is priced from the product, with optional
' prompts for amount, quantity, scheme and discount, and inserted. Tax, discount, rate and cost
' are worked out per unit and multiplied by the quantity only at the end, after which Invoice mode
' adjusts stock through condb.Qtydeduction or Qtyplus. Form fields such as plqty, org_rate and
' scomm feed the calculation, and plqty, chk_qty, scomm, sroschno and srosno are cleared after
' each write.
Imports System.Data.SqlClient

Partial Public Class FrmPOS
    Inherits Form

    ''' <summary>
    ''' Takes the code, a scheme quantity, a quantity and a price; a price of 0 means the rate comes
    ''' from Product. Every refusal shows a message, closes the reader and connection and exits
    ''' without writing. Any exception is reported by the Catch as "Record not found".
    ''' </summary>
    Sub Add_bill(ByVal pbcode As String, ByVal schm As Integer, ByVal sqty As Decimal, ByVal price As Double, ByVal bsman As String)
        Dim sgst As Double
        Dim sname As String = String.Empty
        Dim rgst As Double = 0
        Dim txt_tax As Double
        Dim rprice As Double
        Dim schmgst As Double = 0
        Dim lo_wr As Integer
        Dim rgs_comm As Double = 0
        Dim disc_percent As Double
        Dim gst_per As Double
        Dim sdiscount As Double
        Dim pgst As Decimal
        Dim wol_total As Double
        Dim bcnt As Integer
        Dim box_count As Integer
        Dim rem_qty As Integer
        Dim wr_rcal As Integer
        Dim pqty As Decimal
        Dim rate_int As Double = 0
        Dim cost_A_P As String = String.Empty
        Dim wr_pqty As Decimal
        Dim newrate As Double
        Dim plcount As Integer
        Dim wob_total As Double
        Dim radd As Boolean
        Dim salesman As String = String.Empty
        Dim recipe_desc As String = String.Empty
        Try
            ' stext is a form field, not a local. It ends up holding the code that is looked up in
            ' Product, written to the bill and passed to the stock routines.
            stext = pbcode
            ' Bill Generating Mode forces a normal sale before anything is priced, because
            ' condb.refund later flips the signs of the rate and the cost.
            If lblbup.Text = "Bill Generating Mode" Then
                condb.refund = False
                cmbrefund.SelectedIndex = -1
                cmbrefund.Enabled = False
            End If
            If condb.scale_code Then
                ' A weighing-scale code is recognised by its prefix. Everything except the last 11
                ' characters must parse as an integer equal to s_code. A code of 11 characters or
                ' fewer, or one with a non-numeric prefix, leaves plcount 0 and is billed as an
                ' ordinary code.
                If stext.Length > 11 Then Integer.TryParse(stext.Remove(stext.Length - 11), plcount)
                ' Worked example with an s_code of 21 and the code 2100042012507: the prefix is
                ' 21, the last character is dropped, the five characters 01250 become scale_qty,
                ' and 2100042 remains as the product code.
                If plcount = condb.s_code Then
                    stext = stext.Remove(stext.Length - 1)
                    condb.scale_qty = stext.Substring(stext.Length - 5)
                    stext = stext.Remove(stext.Length - 5)
                End If
            End If
            If pre_rate Then Last_sale_pro()
            ' scomm is cleared before S_commission runs, so an earlier item's value cannot leak
            ' in. Whatever scomm holds when the line is written is treated as a per-unit amount
            ' and multiplied by the quantity.
            scomm = 0
            S_commission(stext)

            sqlstr = "Select * from [Product] where BCode =@bcode"
            condb.cmd = New SqlCommand(sqlstr, condb.cn)
            condb.cmd.Parameters.AddWithValue("@bcode", If(stext, ""))
            condb.Connection()
            condb.dr = condb.cmd.ExecuteReader
            condb.dr.Read()
            ' An unknown code ends here unless auto_add is on. With auto_add off, the method
            ' finishes with nothing written and no message.
            If Not condb.dr.HasRows Then
                condb.cmd.Dispose()
                condb.dr.Close()
                If condb.auto_add = True Then
                    ' The cashier types quantity, name and rate. Text that cannot convert to a
                    ' number throws and is reported by the Catch. price_ carries the product name,
                    ' not a price.
                    sqty = InputBox("Enter Product Quantity", "Add Quantity", "1")
                    Dim price_ As String = InputBox("Enter Product Name", "Add Product", "")
                    price = InputBox("Enter Product Sale Rate", "Add Sale Rate", "0")
                    ' The line total is rate times quantity. GST, discount and discounted rate are
                    ' written as the zero defaults of their variables.
                    wol_total = price * CDbl(sqty)
                    If condb.update_bill = True Then
                        sqlstr = "Insert INTO [Sales_Detail]([B_No],[Code],[Product],[Category],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Qty],[Q_W],[Schem],[schm_GST],[User_name],[Salesman],[Commission])Values(@bno,@code,@pname,'" & "Default" & "'," & lrp & "," & 0 & "," & rgst & "," & sdiscount & "," & disc_percent & "," & 0 & "," & price & "," & rate_int & "," & price & "," & wol_total & "," & 0 & ",'" & sqty & "','Quantity'," & 0 & "," & 0 & ",@user,@salesman," & 0 & ")"
                    Else
                        sqlstr = "Insert INTO [Temp_Bill]([Code],[Product],[Category],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Qty],[Q_W],[Schem],[schm_GST],[User_name],[Salesman],[Commission])Values(@code,@pname,'" & "Default" & "'," & lrp & "," & 0 & "," & rgst & "," & sdiscount & "," & disc_percent & "," & 0 & "," & price & "," & rate_int & "," & price & "," & wol_total & "," & 0 & ",'" & sqty & "','Quantity'," & 0 & "," & 0 & ",@user,@salesman," & 0 & ")"
                    End If
                    condb.cmd = New SqlCommand(sqlstr, condb.cn)
                    condb.cmd.Parameters.AddWithValue("@bno", txtsearch.Text)
                    condb.cmd.Parameters.AddWithValue("@code", If(stext, ""))
                    condb.cmd.Parameters.AddWithValue("@pname", price_)
                    condb.cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
                    condb.cmd.Parameters.AddWithValue("@salesman", ComboBox1.Text)
                    condb.cmd.ExecuteNonQuery()
                    condb.cmd.Dispose()
                    ' A Product row is created with the same code, name and rate as R_Price, with
                    ' zero stock, zero cost and category Default, so the next scan of this code
                    ' takes the found path.
                    sqlstr = "INSERT INTO [Product]([Bcode],[Product],[Category],[Reorder],[Date],[Exp_date],[Qty],[Ol_Wr],[W_Qty],[Schem],[Pur_Gst],[S_Price],[Pur_Disc],[R_Price],[w_price],[Sale_Gst],[Discount],[Q_W],[pTotal],[sTotal],[Invoice],[Supplier])Values(@code,@pname,'" & "Default" & "'," & 0 & ",@date,@date,'" & "0" & "','" & "Outlet" & "','" & "0" & "'," & 0 & "," & 0 & "," & 0 & "," & 0 & "," & price & "," & 0 & "," & 0 & "," & 0 & ",'" & "Nos" & "'," & 0 & "," & 0 & ",'" & "0" & "','" & "None" & "')"
                    condb.cmd = New SqlCommand(sqlstr, condb.cn)
                    condb.cmd.Parameters.AddWithValue("@code", If(stext, ""))
                    condb.cmd.Parameters.AddWithValue("@pname", price_)
                    condb.cmd.Parameters.AddWithValue("@date", Today.Date)
                    condb.cmd.ExecuteNonQuery()
                    condb.cmd.Dispose()
                    Load_bill()
                End If
            Else
                sname = condb.dr("Product").ToString
                ' pgst starts as the product's Sale_GST percentage, and only under GST billing. It
                ' is still a percentage here and becomes a fraction further down.
                pgst = IIf(condb.gst And Not IsDBNull(condb.dr("Sale_GST")), condb.dr("Sale_GST"), 0)
                ' rprice holds S_Price. Later checks compare the selling rate against it and
                ' refuse a lower rate unless condb.ucost is set.
                rprice = condb.dr("S_Price")
                ' A zero price leaves pricing to the product: R_Price when condb.rprice is set,
                ' otherwise w_Price, with a null read as 0. org_rate remembers this rate for the
                ' fixed-discount check on existing lines; when a price is passed in, org_rate
                ' keeps its earlier value.
                If price = 0 Then
                    price = IIf(condb.rprice, IIf(IsDBNull(condb.dr("R_Price")), 0, condb.dr("R_Price")), IIf(IsDBNull(condb.dr("w_Price")), 0, condb.dr("w_Price")))
                    org_rate = price
                End If
                ' wr_pqty and its copy chk_qty hold the stock on hand. wr_pqty may be overwritten
                ' for an existing line, so chk_qty keeps the original.
                wr_pqty = condb.dr("Qty")
                chk_qty = wr_pqty
                disc_percent = IIf(condb.sDisc, condb.dr("Discount"), 0)
                ToolStripCA.Text = rprice
                ' For a scale code, the weight replaces the quantity: 01250 divided by 1000 gives
                ' 1.25. For a Box item, Description is read as a whole number into bcnt, which
                ' later splits the quantity. A non-numeric Description throws into the Catch.
                If condb.scale_code And plcount = condb.s_code Then
                    condb.scale_qty = condb.scale_qty / 1000
                    sqty = condb.scale_qty
                ElseIf condb.dr("Q_W").ToString = "Box" Then
                    bcnt = condb.dr("Description").ToString()
                End If

                ' gst_per comes from Comp_No when that is numeric. Later checks compare it with
                ' discount amounts and with prompted prices; it is never used as a tax rate.
                gst_per = IIf(IsNumeric(condb.dr("Comp_No")), condb.dr("Comp_No"), 0)
                ' sgst keeps Sale_GST whether or not GST billing is on. The new-line path uses it
                ' to strip tax out of a tax-inclusive price.
                sgst = IIf(IsDBNull(condb.dr("Sale_GST")), 0, condb.dr("Sale_GST"))
                disc_percent = IIf(condb.sDisc, condb.dr("Discount"), 0)
                ' The product reader and connection are closed before Search_SRO. The bill-line
                ' query reopens through condb.Connection.
                condb.cmd.Dispose()
                condb.dr.Close()
                condb.cn.Close()
                If condb.gst And condb.fbrtype = "DIGITAL INVOICE" Then Search_SRO(sname)
                If condb.update_bill Then
                    sqlstr = "Select * from [Sales_Detail] where Code =@bcode and B_No =@bno"
                Else
                    sqlstr = "Select * from [Temp_Bill] where Code =@bcode and User_name =@user"
                End If
                ' Matched on pbcode as passed in, while the Product lookup and the writes use
                ' stext; the two differ only for a recognised scale code. Both @bno and @user are
                ' bound, and each query uses one of them.
                condb.cmd = New SqlCommand(sqlstr, condb.cn)
                condb.cmd.Parameters.AddWithValue("@bcode", If(pbcode, ""))
                condb.cmd.Parameters.AddWithValue("@bno", txtsearch.Text)
                condb.cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
                condb.Connection()
                condb.dr = condb.cmd.ExecuteReader
                condb.dr.Read()
                ' An existing line means the item is being scanned again or edited in the grid.
                ' Its stored rate, cost, quantity, discount and tax become the starting values.
                If condb.dr.HasRows Then
                    price = condb.dr("R_Price")
                    rprice = condb.dr("S_Price")
                    ' pqty is the quantity already on the bill. It is the baseline for the stock
                    ' check and for the stock movement at the end.
                    pqty = IIf(IsDBNull(condb.dr("Qty")), 0, condb.dr("Qty"))
                    disc_percent = IIf(IsDBNull(condb.dr("DiscP")), 0, condb.dr("DiscP"))
                    ' Per unit, as everywhere below: the stored Discount is the line's total.
                    sdiscount = price * disc_percent / 100
                    cost_A_P = condb.dr("Description").ToString()
                    If price <> 0 Then
                        rate_int = condb.dr("Disc_Rate")
                    End If
                    rgs_comm = condb.dr("w_price")
                    rgst = IIf(IsDBNull(condb.dr("GST")), 0, condb.dr("GST"))
                    ' The grid's current row may carry an edited rate and description. The rate is
                    ' read from cell 4 under pro_sno, ph_bill and Autos and from cell 3 otherwise;
                    ' under pro_sno, cell 3 also gives the description. A null rate cell keeps the
                    ' stored values.
                    If condb.pro_sno = True Then
                        If Not IsDBNull(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value) Then
                            If condb.dr("R_Price") <> DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value Then
                                price = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value
                            End If
                            If cost_A_P <> DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(3).Value Then
                                cost_A_P = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(3).Value
                            End If
                        End If
                    ElseIf condb.ph_bill Then
                        If Not IsDBNull(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value) Then
                            If condb.dr("R_Price") <> DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value Then
                                price = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value
                            End If
                        End If
                    ElseIf condb.Autos Then
                        If Not IsDBNull(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value) Then
                            If condb.dr("R_Price") <> DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value Then
                                price = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(4).Value
                            End If
                        End If
                    Else
                        If Not IsDBNull(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(3).Value) Then
                            If condb.dr("R_Price") <> DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(3).Value Then
                                price = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(3).Value
                            End If
                        End If
                    End If
                    ' Further tax is a percentage of the rate taken from txtfurtax. Val reads the
                    ' leading number, so empty text gives 0. Example: a rate of 200 with 3 in the
                    ' box gives 6 per unit.
                    txt_tax = price * Val(txtfurtax.Text) / 100
                    ' Passing this check decides what happens to the line. With dup_item set, radd
                    ' stays False and the item is inserted as another line; otherwise radd is True
                    ' and the matched line is updated.
                    If condb.ucost = False And price <= rprice Then
                        MsgBox("You have not authorized to set low rate", MsgBoxStyle.Critical)
                        condb.cmd.Dispose()
                        condb.dr.Close()
                        condb.cn.Close()
                        Exit Sub
                    Else
                        If condb.dup_item Then
                            radd = False
                        Else
                            radd = True
                        End If
                    End If
                    ' A null quantity cell means the item was scanned again rather than edited.
                    ' One is added to the stored quantity, and the stored discounted rate is kept.
                    If IsDBNull(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(1).Value) Then
                        sqty = condb.dr("Qty") + 1
                        rate_int = IIf(IsDBNull(condb.dr("Disc_Rate")), 0, condb.dr("Disc_Rate"))
                    Else
                        If condb.scale_code And plcount = condb.s_code Then
                            sqty = condb.scale_qty
                        Else
                            sqty = DataGridView1.Rows(CInt(DataGridView1.CurrentRow.Index.ToString)).Cells(1).Value
                            If condb.auto_Stock = True And condb.refund = False Then
                                ' The allowed quantity is stock on hand plus what the line already
                                ' holds. Example: stock 8 with 2 already billed allows up to 10,
                                ' so 12 is refused. Refunds skip this check.
                                wr_pqty = chk_qty + pqty
                                If sqty > wr_pqty Then
                                    MsgBox("Stoct is insufficient, Item qty must be less than given value", MsgBoxStyle.Critical)
                                    condb.dr.Close()
                                    condb.cn.Close()
                                    Exit Sub
                                End If
                            End If
                        End If

                        ' A rate that differs from the stored R_Price is a rate edit: the discount
                        ' is recomputed at the stored percentage and the discounted rate follows
                        ' it. Example: 200 at 10 percent gives a discount of 20 and rate_int 180.
                        ' Under GST, the line's stored GSTp replaces the product's percentage.
                        If condb.dr("R_Price") <> price Then
                            If condb.gst = True Then
                                pgst = IIf(condb.gst And Not IsDBNull(condb.dr("GSTp")), condb.dr("GSTp"), 0)
                                ' The tax multiplier: a GSTp of 5 gives 1.05 and 7.5 gives 1.075.
                                newrate = 1 + pgst / 100
                            End If
                            sdiscount = price * disc_percent / 100
                            rate_int = price - sdiscount
                        Else
                            ' With the rate unchanged, only the per-unit discount is refreshed;
                            ' rate_int keeps the stored Disc_Rate.
                            sdiscount = price * disc_percent / 100
                        End If
                    End If

                    ' forgdi is how far the discounted rate falls below org_rate. Example:
                    ' org_rate 500 and rate_int 450 give 50. With a gst_per of 40, that is refused
                    ' when GST billing and ucost are both off.
                    Dim forgdi As Double = org_rate - rate_int

                    If condb.gst = True Then
                        ' The percentage becomes a fraction: 5 becomes 0.05 and 17 becomes 0.17.
                        ' From here on pgst holds the fraction, not the percentage, and newrate is
                        ' rebuilt from it.
                        pgst = pgst / 100
                        newrate = CDbl(1 + pgst)
                        ' Under pro_sno with ufbr, tax is charged on the undiscounted rate;
                        ' otherwise it is charged on the discounted rate. Example: rate_int 100 at
                        ' 17 percent gives rgst 17 and rgs_comm 117.
                        If condb.pro_sno = True And condb.ufbr = True Then
                            rgst = price * pgst
                            rgs_comm = price * newrate
                        Else
                            rgst = rate_int * pgst
                            rgs_comm = rate_int * newrate
                        End If

                    ElseIf condb.gst = False Then
                        rgs_comm = rate_int

                    End If
                    If gst_per > 0 Then
                        If condb.ucost = False And forgdi > gst_per And condb.gst = False Then
                            MsgBox("You cann't more discount against fixed discount.", MsgBoxStyle.Critical)
                            condb.cmd.Dispose()
                            condb.dr.Close()
                            condb.cn.Close()
                            Exit Sub
                        End If
                    End If

                    ' This check uses the discounted rate, so a discount can also push the line to
                    ' or below cost and be refused.
                    If condb.ucost = False And rate_int <= rprice Then
                        MsgBox("You cann't set rate less than product cost", MsgBoxStyle.Critical)
                        condb.cmd.Dispose()
                        condb.dr.Close()
                        condb.cn.Close()
                        Exit Sub
                    End If
                ElseIf Not condb.dr.HasRows Then
                    radd = False
                    ' And binds tighter than Or, so the condition reads as self mode, or a zero
                    ' price outside Recipe mode. In self mode the amount is asked for even for
                    ' recipes.
                    If condb.self Or price = 0 And cmbstatus.Text <> "Recipe" Then
                        price = InputBox("Enter Amount Product of " & sname, "Amount", 0)
                        If gst_per > 0 Then
                            ' Here gst_per acts as a minimum. Without GST billing, an entered
                            ' amount below it is refused whether or not ucost is set.
                            If price < gst_per And condb.gst = False Then
                                MsgBox("You have not authorized to set low rate", MsgBoxStyle.Critical)
                                condb.cmd.Dispose()
                                condb.dr.Close()
                                condb.cn.Close()
                                Exit Sub
                            End If
                        End If
                    End If

                    ' Under GST the price is treated as tax-inclusive and reduced to the net rate.
                    ' Example: 117 with a Sale_GST of 17 gives newrate 1.17 and a net price of
                    ' 100. The further tax is recomputed on the net price, so only the second
                    ' txt_tax counts.
                    If condb.gst = True Then
                        txt_tax = price * Val(txtfurtax.Text) / 100
                        pgst = IIf(condb.gst, sgst, 0)
                        newrate = 1 + pgst / 100
                        price = price / newrate
                        txt_tax = price * Val(txtfurtax.Text) / 100
                    End If

                    sdiscount = price * disc_percent / 100
                    ' The quantity is asked for only outside online orders and recipes. The stock
                    ' check compares against product stock alone, since the line holds nothing
                    ' yet.
                    If condb.setqty = True And condb.online_order = False And cmbstatus.Text <> "Recipe" Then
                        sqty = InputBox("Enter Qty of " & sname, "Quantity", 1)
                        If condb.auto_Stock = True And condb.refund = False Then
                            If sqty > wr_pqty Then
                                MsgBox("Stoct is insufficient, Item qty must be less than given value", MsgBoxStyle.Critical)
                                condb.dr.Close()
                                condb.cn.Close()
                                Exit Sub
                            End If
                        End If
                    Else
                        ' Otherwise a plqty above 1 overrides the passed quantity.
                        sqty = IIf(plqty > 1, plqty, sqty)
                        If condb.auto_Stock = True And condb.refund = False Then
                            If sqty > wr_pqty Then
                                MsgBox("Stock is not availble", MsgBoxStyle.Critical)
                                condb.dr.Close()
                                condb.cn.Close()
                                Exit Sub
                            End If
                        End If
                    End If
                    If condb.schem And condb.online_order = False And cmbstatus.Text <> "Recipe" Then schm = InputBox("Enter Schem Qty of " & sname, "Customer Schem", 0)
                    ' The discount modes are tried in order: the product percentage (sDisc), a
                    ' prompted percentage (Disc_P), then a prompted amount (Disc_R). Example for
                    ' sDisc: a price of 100 at 10 percent gives sdiscount 10 and rate_int 90.
                    If condb.sDisc = True Then
                        sdiscount = disc_percent * price / 100
                        rate_int = price - sdiscount

                    ElseIf condb.Disc_P = True Or condb.Disc_R = True Then
                        Dim fix_desc As Double
                        If condb.Disc_P = True Then
                            fix_desc = InputBox("Enter Discount Percentage % of " & sname, "pellaBex.Net", 0)
                        Else
                            fix_desc = InputBox("Enter Discount in Rupees", "Discount Rs.", 0)
                        End If
                        ' Both prompts end as a per-unit amount plus a matching percentage.
                        ' Example: Disc_R 15 on a price of 150 gives disc_percent 10. With a price
                        ' of 0, the Double division yields NaN or infinity rather than an error.
                        fix_desc = IIf(condb.Disc_P, price * fix_desc / 100, fix_desc)

                        sdiscount = fix_desc
                        disc_percent = (fix_desc / price) * 100
                        rate_int = price - sdiscount

                        ' gst_per caps the per-unit discount amount for non-recipe items unless
                        ' ucost is set. Unlike the existing-line check, this cap applies under GST
                        ' too.
                        If gst_per > 0 Then
                            If condb.ucost = False And cmbstatus.Text <> "Recipe" Then
                                If sdiscount > gst_per Then
                                    MsgBox("You cann't give discount against fixed discount", MsgBoxStyle.Critical)
                                    condb.cmd.Dispose()
                                    condb.dr.Close()
                                    condb.cn.Close()
                                    Exit Sub
                                End If
                            End If
                        End If

                        ' For new lines only a rate strictly below cost is refused, so a rate
                        ' equal to cost passes.
                        If condb.ucost = False And rate_int < rprice And cmbstatus.Text <> "Recipe" Then
                            MsgBox("You cann't set rate less than product cost", MsgBoxStyle.Critical)
                            condb.cmd.Dispose()
                            condb.dr.Close()
                            condb.cn.Close()
                            Exit Sub
                        End If
                    Else
                        rate_int = price
                        If condb.ucost = False And rate_int < rprice And cmbstatus.Text <> "Recipe" Then
                            MsgBox("You cann't set rate less than product cost", MsgBoxStyle.Critical)
                            condb.cmd.Dispose()
                            condb.dr.Close()
                            condb.cn.Close()
                            Exit Sub
                        End If
                    End If

                    ' For a scale code the weight goes into plqty, which drives the quantity at
                    ' the end. Otherwise, when the grid has more than one row, a non-zero plqty
                    ' replaces sqty.
                    If condb.scale_code And plcount = condb.s_code Then
                        plqty = condb.scale_qty
                    Else
                        If DataGridView1.Rows.Count > 1 Then
                            sqty = IIf(plqty = 0, sqty, plqty)
                        Else
                            sqty = sqty
                        End If
                    End If


                    ' Per-unit tax and taxed rate for a new line. Example: rate_int 90 with a
                    ' Sale_GST of 17 gives pgst 0.17, rgst 15.3 and rgs_comm 105.3. Under pro_sno
                    ' with ufbr, a price of 100 with a discount of 10 gives rgs_comm 117 - 10 =
                    ' 107.
                    If condb.gst = True Then
                        If condb.sDisc = False And condb.Disc_P = False And condb.Disc_R = False Then
                            rate_int = price
                        End If
                        pgst = pgst / 100


                        If condb.pro_sno = True And condb.ufbr = True Then
                            rgst = price * pgst
                            rgs_comm = price * newrate - sdiscount

                        ElseIf condb.gst = True Then
                            rgst = rate_int * pgst
                            rgs_comm = rate_int * newrate
                        End If
                        ' Scheme tax is the per-unit tax times the scheme quantity, taken before
                        ' rgst is scaled by the sold quantity. Example: rgst 15.3 with schm 2
                        ' gives 30.6.
                        schmgst = rgst * schm
                    End If

                End If

                condb.dr.Close()
                condb.cmd.Dispose()
                ' wr_rcal is the stock movement: the gap between the new quantity and the quantity
                ' already billed, or plqty when that is set. Example: 2 billed, now 5, gives 3.
                ' For a new line pqty is 0, so the whole quantity moves.
                If sqty > pqty Then
                    wr_rcal = IIf(plqty = 0, sqty - pqty, plqty)
                    sqty = IIf(plqty > 0, plqty, sqty)
                Else
                    wr_rcal = IIf(plqty = 0, pqty - sqty, plqty)
                    sqty = IIf(plqty > 0, plqty, sqty)
                End If

                If condb.gst = False Then rgs_comm = rate_int
                ' Refunds negate the per-unit selling amount and the cost, so the line totals come
                ' out negative. Example: a rate of 90 for 2 units writes -180.
                If condb.refund Then
                    rgs_comm = -rgs_comm
                    rprice = -rprice
                End If
                ' Box items split the quantity by bcnt into lo_wr. Traced: 25 with a bcnt of 10
                ' leaves 15, then 5, after two boxes, so lo_wr = 2 + 5 = 7. A quantity of 20 exits
                ' the loop with lo_wr still 0, as does any quantity up to bcnt. CInt rounds halves
                ' to even.
                If bcnt > 0 Then
                    rem_qty = CInt(sqty)
                    Do While rem_qty > bcnt
                        rem_qty = rem_qty - bcnt
                        box_count = box_count + 1
                        If rem_qty < bcnt Then
                            lo_wr = box_count + rem_qty
                            Exit Do
                        End If
                    Loop
                End If
                ' Every per-unit figure becomes a line figure here. This must come after schmgst,
                ' which needs the per-unit tax. Example: rgs_comm 105.3 for 3 units gives an
                ' sTotal of 315.9.
                rgst = rgst * sqty
                txt_tax = txt_tax * sqty
                sdiscount = sdiscount * sqty
                wol_total = rgs_comm * sqty
                wob_total = rprice * sqty
                scomm = scomm * sqty
                If radd = False Then
                    ' The salesman is the ComboBox1 text, or condb.uname when that is empty.
                    Dim suname As String = IIf(ComboBox1.Text = String.Empty, "Nil", ComboBox1.Text)
                    salesman = "" & IIf(ComboBox1.Text <> "", suname, condb.uname)
                    ' The Sales_Detail insert is an INSERT ... SELECT from the Product row.
                    ' Descriptive columns such as PCTCode, Category, Batch_No, Sale_GST, S_Price,
                    ' Q_W, Location and Supplier are copied from Product. The computed figures are
                    ' concatenated into the statement text, and customer, payment and date details
                    ' come from parameters.
                    If condb.update_bill = True Then
                        If chkurdu.CheckState = CheckState.Unchecked Then

                            If condb.Autos Then

                                sqlstr = "Insert INTO [Sales_Detail]([FB_No],[B_No],[PCTCode],[Code],[Product],[Description],[Category],[Batch_No],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Paid],[Change],[Qty],[Q_W],[Ol_Wr],[Schem],[schm_GST],[Location],[User_name],[Counter],[Salesman],[Commission],[Supplier],[Client_ID],[Client_Name],[C_Address],[C_Category],[AC_Status],[Sale_Date],[Fur_Tax],[Fur_Tax_per])Select '000000000000000',@bno,[PCTCode],@code,[Product],[Description],[Category],[Batch_No]," & lrp & ",[Sale_GST]," & rgst & "," & sdiscount & "," & disc_percent & ",[S_Price]," & price & "," & rate_int & "," & rgs_comm & "," & wol_total & "," & wob_total & ",@paid," & 0 & "," & sqty & ",[Q_W]," & lo_wr & "," & schm & "," & schmgst & ",[Location],@cuser,@counter,@salesman," & scomm & ",[Supplier],@cid,@cname,@cadd,@carea,@paymode,@sdate," & txt_tax & ",@furper from [Product] where BCode=@code"
                            Else
                                sqlstr = "Insert INTO [Sales_Detail]([FB_No],[B_No],[PCTCode],[Code],[Product],[Description],[Category],[Batch_No],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Paid],[Change],[Qty],[Q_W],[Ol_Wr],[Schem],[schm_GST],[Location],[User_name],[Counter],[Salesman],[Commission],[Supplier],[Client_ID],[Client_Name],[C_Address],[C_Category],[AC_Status],[Sale_Date],[Fur_Tax],[Fur_Tax_per])Select '000000000000000',@bno,[PCTCode],@code,[Product],[Description],[Category],[Batch_No]," & lrp & ",[Sale_GST]," & rgst & "," & sdiscount & "," & disc_percent & ",[S_Price]," & price & "," & rate_int & "," & rgs_comm & "," & wol_total & "," & wob_total & ",@paid," & 0 & "," & sqty & ",[Q_W]," & lo_wr & "," & schm & "," & schmgst & ",[Location],@cuser,@counter,@salesman," & scomm & ",[Supplier],@cid,@cname,@cadd,@carea,@paymode,@sdate," & txt_tax & ",@furper from [Product] where BCode=@code"
                            End If
                        Else
                            sqlstr = "Insert INTO [Sales_Detail]([FB_No],[B_No],[PCTCode],[Code],[Product],[Description],[Category],[Batch_No],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Paid],[Change],[Qty],[Q_W],[Ol_Wr],[Schem],[schm_GST],[Location],[User_name],[Counter],[Salesman],[Commission],[Supplier],[Client_ID],[Client_Name],[C_Address],[C_Category],[AC_Status],[Sale_Date],[Fur_Tax],[Fur_Tax_per])Select '000000000000000',@bno,[PCTCode],@code,[Product],[Description],[Category],[Batch_No]," & lrp & ",[Sale_GST]," & rgst & "," & sdiscount & "," & disc_percent & ",[S_Price]," & price & "," & rate_int & "," & rgs_comm & "," & wol_total & "," & wob_total & ",@paid," & 0 & "," & sqty & ",[Q_W]," & lo_wr & "," & schm & "," & schmgst & ",[Location],@cuser,@counter,@salesman," & scomm & ",[Supplier],@cid,@cname,@cadd,@carea,@paymode,@sdate," & txt_tax & ",@furper from [Product] where BCode=@code"

                        End If
                    Else
                        ' Draft lines are written with condb.uname as User_name and condb.counter
                        ' as User_Type, while the existing-line lookup matched User_name against
                        ' ToolStripuser.Text. With chkurdu checked, the name comes from uProduct.
                        If chkurdu.CheckState = CheckState.Unchecked Then
                            If condb.Autos Then
                                ' Under Autos, Ol_Wr is copied from Product instead of taking the
                                ' box split in lo_wr.
                                sqlstr = "Insert INTO [Temp_Bill]([PCTCode],[Code],[Product],[Description],[Category],[Batch_No],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Qty],[Q_W],[Ol_Wr],[Schem],[schm_GST],[Location],[User_name],[User_Type],[Salesman],[Commission],[Supplier],[Fur_Tax],[Fur_Tax_per],[Sale_Type],[SRO_ScheduleNo],[SRO_SerialNo])Select [PCTCode],[Bcode],[Product],[Description],[Category],[Batch_No]," & lrp & ",[Sale_GST]," & rgst & "," & sdiscount & "," & disc_percent & ",[S_Price]," & price & "," & rate_int & "," & rgs_comm & "," & wol_total & "," & wob_total & "," & sqty & ",[Q_W],[Ol_Wr]," & schm & "," & schmgst & ",[Location],@uname,@ucounter,@salesman," & scomm & ",[Supplier]," & txt_tax & ",@furper,[Sale_Type],@sroschno,@srosno from [Product] where BCode=@code"
                            Else
                                ' Recipe lines take their Description from cell 1 of the current
                                ' row of DataGridView2 and store the literal Recipe as Batch_No.
                                If cmbstatus.Text = "Recipe" Then
                                    recipe_desc = "" & DataGridView2.CurrentRow.Cells(1).Value
                                    sqlstr = "Insert INTO [Temp_Bill]([PCTCode],[Code],[Product],[Description],[Category],[Batch_No],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Qty],[Q_W],[Ol_Wr],[Schem],[schm_GST],[Location],[User_name],[User_Type],[Salesman],[Commission],[Supplier],[Fur_Tax],[Fur_Tax_per],[Sale_Type],[SRO_ScheduleNo],[SRO_SerialNo])Select [PCTCode],[Bcode],[Product],@recipe,[Category],'" & "Recipe" & "'," & lrp & ",[Sale_Gst]," & rgst & "," & sdiscount & "," & disc_percent & ",[S_Price]," & price & "," & rate_int & "," & rgs_comm & "," & wol_total & "," & wob_total & "," & sqty & ",[Q_W]," & lo_wr & "," & schm & "," & schmgst & ",[Location],@uname,@ucounter,@salesman," & scomm & ",[Supplier]," & txt_tax & ",@furper,[Sale_Type],@sroschno,@srosno from [Product] where BCode=@code"
                                Else
                                    sqlstr = "Insert INTO [Temp_Bill]([PCTCode],[Code],[Product],[Description],[Category],[Batch_No],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Qty],[Q_W],[Ol_Wr],[Schem],[schm_GST],[Location],[User_name],[User_Type],[Salesman],[Commission],[Supplier],[Fur_Tax],[Fur_Tax_per],[Sale_Type],[SRO_ScheduleNo],[SRO_SerialNo])Select [PCTCode],[Bcode],[Product],[Description],[Category],[Batch_No]," & lrp & ",[Sale_Gst]," & rgst & "," & sdiscount & "," & disc_percent & ",[S_Price]," & price & "," & rate_int & "," & rgs_comm & "," & wol_total & "," & wob_total & "," & sqty & ",[Q_W]," & lo_wr & "," & schm & "," & schmgst & ",[Location],@uname,@ucounter,@salesman," & scomm & ",[Supplier]," & txt_tax & ",@furper,[Sale_Type],@sroschno,@srosno from [Product] where BCode=@code"
                                End If
                            End If
                        Else
                            sqlstr = "Insert INTO [Temp_Bill]([PCTCode],[Code],[Product],[Description],[Category],[Batch_No],[PR],[GSTP],[GST],[Discount],[DiscP],[S_Price],[R_Price],[Disc_Rate],[W_price],[sTotal],[pTotal],[Qty],[Q_W],[Ol_Wr],[Schem],[schm_GST],[Location],[User_name],[User_Type],[Salesman],[Commission],[Supplier],[Fur_Tax],[Fur_Tax_per],[Sale_Type],[SRO_ScheduleNo],[SRO_SerialNo])Select [PCTCode],[Bcode],[uProduct],[Description],[Category],[Batch_No]," & lrp & ",[Sale_Gst]," & rgst & "," & sdiscount & "," & disc_percent & ",[S_Price]," & price & "," & rate_int & "," & rgs_comm & "," & wol_total & "," & wob_total & "," & sqty & ",[Q_W]," & lo_wr & "," & schm & "," & schmgst & ",[Location],@uname,@ucounter,@salesman," & scomm & ",[Supplier]," & txt_tax & ",@furper,[Sale_Type],@sroschno,@srosno from [Product] where BCode=@code"

                        End If

                    End If
                Else
                    ' The update overwrites the matched line's computed fields and sets its
                    ' description to cost_A_P. Under Autos, Ol_Wr is left untouched. The WHERE
                    ' clause matches on stext.
                    If condb.update_bill = True Then
                        If condb.Autos = True Then
                            sqlstr = "Update [Sales_Detail] set [Description]=@desc,[Qty]= " & sqty & ",[GST]=" & rgst & ",[R_price]=" & price & ",[Disc_Rate]=" & rate_int & ",[W_price]=" & rgs_comm & " ,[Discount]=" & sdiscount & ",[DiscP]=" & disc_percent & ",[sTotal]=" & wol_total & ",[pTotal]=" & wob_total & ",[Commission]=" & scomm & ",[Fur_Tax]=" & txt_tax & " where Code =@code and B_No =@bno"
                        Else
                            sqlstr = "Update [Sales_Detail] set [Description]=@desc,[Qty]= " & sqty & ",[Ol_Wr]='" & lo_wr & "',[GST]=" & rgst & ",[R_price]=" & price & ",[Disc_Rate]=" & rate_int & ",[W_price]=" & rgs_comm & " ,[Discount]=" & sdiscount & ",[DiscP]=" & disc_percent & ",[sTotal]=" & wol_total & ",[pTotal]=" & wob_total & ",[Commission]=" & scomm & ",[Fur_Tax]=" & txt_tax & " where Code =@code and B_No =@bno"
                        End If
                    Else
                        If condb.Autos = True Then
                            sqlstr = "Update [Temp_Bill] set [Description]=@desc,[Qty]= " & sqty & ",[GST]=" & rgst & ",[R_price]=" & price & ",[Disc_Rate]=" & rate_int & ",[W_price]=" & rgs_comm & " ,[Discount]=" & sdiscount & ",[DiscP]=" & disc_percent & ",[sTotal]=" & wol_total & ",[pTotal]=" & wob_total & ",[Commission]=" & scomm & ",[Fur_Tax]=" & txt_tax & " where Code =@code and User_name =@user"
                        Else
                            sqlstr = "Update [Temp_Bill] set [Description]=@desc,[Qty]= " & sqty & ",[Ol_Wr]='" & lo_wr & "',[GST]=" & rgst & ",[R_price]=" & price & ",[Disc_Rate]=" & rate_int & ",[W_price]=" & rgs_comm & " ,[Discount]=" & sdiscount & ",[DiscP]=" & disc_percent & ",[sTotal]=" & wol_total & ",[pTotal]=" & wob_total & ",[Commission]=" & scomm & ",[Fur_Tax]=" & txt_tax & " where Code =@code and User_name =@user"

                        End If
                    End If
                End If
                ' Every parameter is bound, whichever statement was chosen; a statement that does
                ' not name a parameter leaves it unused.
                condb.cmd = New SqlCommand(sqlstr, condb.cn)
                condb.cmd.Parameters.AddWithValue("@code", If(stext, ""))
                condb.cmd.Parameters.AddWithValue("@bno", txtsearch.Text)
                condb.cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
                condb.cmd.Parameters.AddWithValue("@desc", If(cost_A_P, ""))
                condb.cmd.Parameters.AddWithValue("@recipe", recipe_desc)
                condb.cmd.Parameters.AddWithValue("@salesman", salesman)
                condb.cmd.Parameters.AddWithValue("@paid", TextBox3.Text)
                condb.cmd.Parameters.AddWithValue("@cuser", lblcuser.Text)
                condb.cmd.Parameters.AddWithValue("@counter", lblcounter.Text)
                condb.cmd.Parameters.AddWithValue("@cid", lblid.Text)
                condb.cmd.Parameters.AddWithValue("@cname", TextBox5.Text)
                condb.cmd.Parameters.AddWithValue("@cadd", lblcadd.Text)
                condb.cmd.Parameters.AddWithValue("@carea", lblarea.Text)
                condb.cmd.Parameters.AddWithValue("@paymode", cmbpaymode.Text)
                condb.cmd.Parameters.AddWithValue("@sdate", Today.Date)
                condb.cmd.Parameters.AddWithValue("@furper", txtfurtax.Text)
                condb.cmd.Parameters.AddWithValue("@uname", "" & condb.uname)
                condb.cmd.Parameters.AddWithValue("@ucounter", "" & condb.counter)
                condb.cmd.Parameters.AddWithValue("@sroschno", "" & sroschno)
                condb.cmd.Parameters.AddWithValue("@srosno", "" & srosno)
                condb.Connection()
                condb.cmd.ExecuteNonQuery()
                condb.cmd.Dispose()
                condb.dr.Close()
                ' plqty, chk_qty, scomm, sroschno and srosno are form fields, so clearing them
                ' keeps the next item from inheriting their values.
                wol_total = 0
                wob_total = 0
                scomm = 0
                sdiscount = 0
                price = 0
                rprice = 0
                plqty = 0
                wr_pqty = 0
                chk_qty = 0
                sroschno = ""
                srosno = ""
                condb.cn.Close()
                Ref_code()
                ' Stock moves only in Invoice mode, and by wr_rcal. For a sale, a raised quantity
                ' deducts stock, a lowered one adds it back, and an unchanged one moves nothing.
                ' Refunds reverse this: a lower quantity deducts and anything else adds, so a new
                ' refund line of 1 returns one unit.
                If cmbstatus.Text = "Invoice" Then
                    If condb.refund Then
                        If sqty < pqty Then
                            condb.Qtydeduction(wr_rcal, schm, stext)
                        Else
                            condb.Qtyplus(wr_rcal, schm, stext)
                        End If
                    Else
                        If pqty > sqty Then
                            condb.Qtyplus(wr_rcal, schm, stext)
                        ElseIf sqty > pqty Then
                            condb.Qtydeduction(wr_rcal, schm, stext)
                        End If
                    End If
                End If
                wr_rcal = 0
                sqty = 1
                schm = 0
            End If
        Catch ex As Exception
            ' Any exception lands here, including failed conversions of prompted text or grid
            ' cells. The connection is closed, a blank row is added to the grid's data source, and
            ' the grid scrolls to the last row and selects its first cell.
            MsgBox("Record not found", MsgBoxStyle.Critical)
            condb.cn.Close()
            Dim viewlast As DataRowView = DataGridView1.DataSource.AddNew
            DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True
        End Try
    End Sub
End Class
