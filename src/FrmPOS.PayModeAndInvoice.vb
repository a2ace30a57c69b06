' Drives payment-mode selection, split cash and online payment, reloading a saved bill for
' editing, and sale-type lookup on the point-of-sale form. The database handlers share the
' form-level sqlstr, cmd or adp, dr and connection cn: each builds a query, calls Connection(),
' reads the result and then closes cn, and on an exception it either closes cn or does nothing.
' Pressing Enter in txtsearch runs a chain of permission and date checks before Load_invoice fills
' DataGridView1 from Sales_Detail for that bill number and recomputes the total labels. The
' balance in TextBox3 is computed from the lbltotal that Load_invoice sets and from the cash and
' online amounts typed afterwards.
Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    Private Sub cmbpaymode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbpaymode.SelectedIndexChanged
        Try
            ' cmbrefund has two uses: it lists account numbers for the two online modes and refund
            ' reasons for Refund. It is re-enabled and cleared on each change, and only the
            ' unmatched modes disable it again.
            cmbrefund.Enabled = True
            cmbrefund.Items.Clear()
            If cmbpaymode.Text = "Bank Transfer" Then
                lblsb_status.Text = "Select Account"

                ' The two online modes split Bank_Deposit by the Bank column. Bank Transfer takes
                ' every bank except the one the next branch selects.
                sqlstr = "Select * from [Bank_Deposit] where Bank <>'EasyPaisa'"
            ElseIf cmbpaymode.Text = "Easypaisa" Then
                lblsb_status.Text = "Select Account"

                sqlstr = "Select * from [Bank_Deposit] where Bank ='EasyPaisa'"
            ElseIf cmbpaymode.Text = "Refund" Then
                cmbrefund.Items.Add("Normal")
                cmbrefund.Items.Add("Damage")
                cmbrefund.Items.Add("Expire")
                cmbrefund.SelectedIndex = 0
                ' Refund returns before any query runs, so the connection is never opened here and
                ' txtonline keeps its previous enabled state.
                Return
            Else
                cmbrefund.Enabled = False
                Return
            End If
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            While dr.Read
                Me.cmbrefund.Items.Add(dr("Account_No").ToString)
            End While
            ' If no account rows come back, setting index 0 throws. The catch then closes cn,
            ' which skips the txtonline handling below.
            Me.cmbrefund.SelectedIndex = 0

            cmd.Dispose()

            If cmbpaymode.Text = "Bank Transfer" Or cmbpaymode.Text = "Easypaisa" Then
                txtonline.Enabled = True
                ' Only the online modes reach this point, so focus moves to the online amount box.
                txtonline.Select()
            Else
                txtonline.Enabled = False
                TextBox2.Select()
            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Sub txtonline_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtonline.TextChanged
        Try
            ' Balance = (bill total + carriage) − (cash + online). Val treats blank boxes as 0.
            ' For example, total 1000, carriage 50, cash 700 and online 350 gives 0.
            TextBox3.Text = (Val(lbltotal.Text) + Val(lblcarige.Text)) - (Val(TextBox2.Text) + Val(txtonline.Text))
            ' The string is compared with the number 0 after implicit conversion. A fully covered
            ' bill sends focus back to the cash box.
            If TextBox3.Text = 0 Then
                TextBox2.Select()
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtonline_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtonline.KeyPress
        Try
            ' The Enter key arrives as character code 13, which equals Keys.Enter.
            If Asc(e.KeyChar.ToString) = Keys.Enter Then

                TextBox2.Select()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Chooses one of many column layouts for the bill lines from the form flags, binds them to
    ''' DataGridView1, then reads summed totals into the labels. Whether it succeeds or fails, it
    ''' leaves a blank row selected at the bottom of the grid for the next entry.
    ''' </summary>
    Public Sub Load_invoice()

        Dim AdapterTbl As DataTable = New DataTable
        Try
            ' The first matching branch wins, so the order of these conditions matters. Within LR,
            ' every layout except the final Else includes the [PR] column, and no layout outside
            ' LR does.
            If LR Then
                ' Comparison binds tighter than And, so this reads gst And schem And (pro_sno =
                ' False).
                If gst And schem And pro_sno = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Schem],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[PR],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
                ElseIf schem = False And gst = True And pro_sno = False Then

                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Discount],[Disc_Rate],[GST],[GSTP],[W_Price],[PR],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"

                ElseIf gst = False And schem = True And pro_sno = False Then

                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Schem],[Discount],([DiscP])/100,[W_Price],[PR],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
                ElseIf pro_sno And ufbr Then
                    sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[PR],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
                Else


                    ' This Else catches the LR cases left over: pro_sno set without ufbr, or
                    ' neither gst nor schem set with pro_sno off.
                    sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
                End If
            ElseIf ph_bill = False And gst = True And schem = True And pro_sno = False And Autos = False Then

                sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Schem],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            ElseIf ph_bill = False And schem = False And gst = True And pro_sno = True And ufbr = False Then

                sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            ElseIf ph_bill = False And gst = False And schem = True And pro_sno = False Then

                sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Schem],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            ElseIf ph_bill = False And gst = True And pro_sno = True And ufbr = True Then
                sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"

            ElseIf ph_bill = False And gst = False And pro_sno = True And ufbr = False Then

                sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            ElseIf ph_bill = True And gst = False Then


                sqlstr = "Select [Code],[Qty],[Product],[Category],[R_Price],[Schem],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            ElseIf ph_bill = True And gst = True Then

                sqlstr = "Select [Code],[Qty],[Product],[Category],[R_Price],[Discount],[Disc_Rate],[GST],[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            ElseIf ph_bill = False And gst = True And ufbr And pro_sno = False And Autos = False Then

                ' This branch and the next one select the same columns, so ufbr does not change
                ' the grid layout here.
                sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            ElseIf ph_bill = False And gst = True And ufbr = False And Autos = False Then
                sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            ElseIf Autos = True And gst = False Then
                ' Product and Description are joined into a single grid column for the Autos
                ' layouts.
                sqlstr = "Select [Code],[Qty],[Product]+[Description],[Ol_Wr],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"

            ElseIf Autos = True And gst = True Then
                sqlstr = "Select [Code],[Qty],[Product]+[Description],[Ol_Wr],[R_Price],[Discount],[Disc_Rate],[GST],[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"
            Else

                sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Sales_Detail] where B_No =@B_No Order by SN"

            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            ' Both the grid query and the totals query are filtered on the bill number typed in
            ' txtsearch.
            adp.SelectCommand.Parameters.AddWithValue("@B_No", txtsearch.Text)
            Connection()
            adp.Fill(AdapterTbl)
            DataGridView1.DataSource = AdapterTbl.DefaultView
            adp.Dispose()
            If chkurdu.CheckState = CheckState.Checked Then

                ' Every layout puts the product text at column index 2, so the Urdu option always
                ' restyles that column.
                DataGridView1.Columns(2).DefaultCellStyle.Font = New Font("Jameel Noori Nastaleeq", 14, FontStyle.Bold)
                DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells

            End If

            ' The totals are read by position below: 0 total, 1 tax, 2 discount, 3 quantity, 4
            ' line count, 5 pTotal sum, 6 commission. Any new query must keep that order.
            If schem And gst Then

                ' When both scheme and GST are active, the schm_GST and schem amounts are added
                ' into the total, tax and quantity sums.
                sqlstr = "Select Sum(sTotal + schm_GST),Sum(GST + Schm_GST),sum([Discount]) As SumDiscount,Sum(Qty + schem),count(Code),sum([pTotal]) As SumpTotal,sum([Commission]) As SumCommission from [Sales_Detail] where B_No=@B_No"
            ElseIf gst Then

                sqlstr = "Select Sum([sTotal]) As SumsTotal,Sum([GST]) As SumGST,sum([Discount]) As SumDiscount,Sum([Qty]) AS SumQty,count([Code]),sum([pTotal]) As SumpTotal,sum([Commission]) AS SumCommission from [Sales_Detail] where B_No =@B_No"

            Else

                sqlstr = "Select Sum([sTotal]) As SumsTotal,Count([Schem]),sum([Discount]) AS SumDiscount,Sum([Qty]) AS SumQty,count([Code]),sum([pTotal]) AS SumpTotal,sum([Commission]) As SumCommission from [Sales_Detail] where B_No=@B_No"
            End If

            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@B_No", txtsearch.Text)
            Connection()
            dr = cmd.ExecuteReader
            ' An aggregate with no GROUP BY always returns exactly one row, so Read succeeds even
            ' for an unknown bill.
            dr.Read()
            If gst Then

                Me.lbltotal.Text = Format(IIf(IsDBNull(dr(0)) = True, 0, dr(0)), "0")

                If ufbr = True And refund = False Then
                    ' With Option Strict off, the label text is converted to a number, so "1000"
                    ' becomes 1001.
                    lbltotal.Text = lbltotal.Text + 1
                End If
                Me.lblgst.Text = Format(IIf(IsDBNull(dr(1)) = True, 0, dr(1)), "0")
                ' Advance tax is a percentage of the total after the extra unit is added. For
                ' example, 1001 at 2 gives 20.02, and the total becomes 1021.02.
                lbladvtax.Text = lbltotal.Text * txtadvtax.Text / 100
                lbltotal.Text = CDbl(lbltotal.Text) + CDbl(lbladvtax.Text)
            Else

                Me.lbltotal.Text = Format(IIf(IsDBNull(dr(0)) = True, 0, dr(0)), "0")
                Me.lblgst.Text = "0"
            End If
            Me.lbldisc.Text = Format(IIf(IsDBNull(dr(2)) = True, 0, dr(2)), "0")
            ' A bill with no rows gives null sums here too. These are shown as 0.
            Me.lbltqty.Text = IIf(IsDBNull(dr(3)) = True, 0, dr(3))
            ' dr(4) is a COUNT, which gives 0 rather than null, so it needs no null check.
            Me.lblnqty.Text = dr(4)
            ToolStripTCA.Text = IIf(IsDBNull(dr(5)) = True, 0, dr(5))

            ' ToolStripTCA and ToolStripCA are shown only while the main form's status label reads
            ' "None".
            If Frmmain.ToolStripStatusLabel2.Text <> "None" Then
                ToolStripTCA.Visible = False
            Else
                ToolStripTCA.Visible = True
            End If

            If Frmmain.ToolStripStatusLabel2.Text <> "None" Then
                ToolStripCA.Visible = False
            Else
                ToolStripCA.Visible = True
            End If

            TextBox3.Text = Format(Val(TextBox3.Text), "0")
            If Val(lbltotal.Text) = 0 Then
                ToolStripCA.Text = 0
            End If
            ToolStripcommission.Text = IIf(IsDBNull(dr(6)) = True, 0, dr(6))
            dr.Close()
            cmd.Dispose()
            cn.Close()
            ' CInt rounds the total to a whole number before it is turned into words.
            lblword.Text = NumberToText(CInt(Val(lbltotal.Text))) + " Only"
            HighlightDup()

            ' AddNew appends an empty row to the bound view, and the grid then scrolls to it and
            ' selects its first cell.
            Dim drv As DataRowView = DataGridView1.DataSource.AddNew
            DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True

        Catch ex As Exception
            ' The same empty row is added when loading fails, so the grid still ends in an
            ' editable blank line.
            Dim drv As DataRowView = DataGridView1.DataSource.AddNew
            DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True
            cn.Close()
        End Try
    End Sub


    Private Sub txtsearch_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtsearch.KeyPress
        Try
            Dim str As String
            If Asc(e.KeyChar.ToString) = Keys.Enter Then

                ' An empty bill number just moves the cursor to the cash box.
                If txtsearch.Text = String.Empty Then
                    TextBox2.Select()
                    Return
                End If

                ' Unless counter is "None", editing needs both the code stored in settings and the
                ' Edit_bill permission, checked in that order.
                If counter.ToString <> "None" Then
                    str = InputBox("Enter Bill Edit Code", "Edit Bill Security Code")
                    If str.ToString <> My.MySettings.Default.EditBillCode Then
                        MsgBox("Incorrect edit bill code", MsgBoxStyle.Critical)
                        Return
                    End If
                End If

                If counter.ToString <> "None" Then
                    If Edit_bill = False Then
                        MsgBox("You cann't Edit Bill", MsgBoxStyle.Critical)
                        Return
                    End If
                End If

                ' Short date strings are compared, so only the calendar day matters. The picker
                ' must show today for a bill to be reopened.
                If Today.Date.ToShortDateString <> Me.DateTimePicker1.Value.ToShortDateString Then
                    MsgBox("Set your system Date", MsgBoxStyle.Exclamation)
                    Return
                End If

                DataGridView2.Visible = False
                Load_invoice()
                ' update_bill is set only after the load, marking the grid contents as an existing
                ' bill being edited.
                update_bill = True
                Button9.Enabled = True
                DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True

                DataGridView1.Focus()
                Return
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmPOS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Frm_Product_Search.Close()
        MyBase.Dispose()
    End Sub

    Private Sub chkurdu_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkurdu.CheckedChanged
        If chkurdu.CheckState = CheckState.Checked Then
            chkurdu.BackColor = Color.DarkGreen
        Else

            chkurdu.BackColor = Color.Silver
        End If
        ' urpk mirrors the check state of the Urdu option.
        If chkurdu.CheckState = CheckState.Checked Then
            urpk = True
        Else
            urpk = False
        End If

    End Sub
    Private Sub btntitle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btntitle.Click
        Frm_title.Show()
    End Sub
    Private Sub chkPrate_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkPrate.CheckedChanged
        If chkPrate.Checked = True Then
            chkPrate.BackColor = Color.Aquamarine
            pre_rate = True
        ElseIf chkPrate.Checked = False Then
            chkPrate.BackColor = Color.Silver
            pre_rate = False
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
    End Sub
    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripComboBox1.TextChanged

        Try
            ' In POS mode the sale type is matched on Description and the label shows Trans_Code.
            ' In the other mode both the match and the label use stype.
            If fbrtype = "POS" Then
                sqlstr = "Select * from [SaleType] where Description =@SaleType"
            Else
                sqlstr = "Select * from [SaleType] where stype =@SaleType"
            End If
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@SaleType", Me.ToolStripComboBox1.Text)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            ' HasRows is checked after Read, and only the first matching row is used. If nothing
            ' matches, lblsaletype and Saletype keep their old values.
            If dr.HasRows Then
                If fbrtype = "POS" Then
                    lblsaletype.Text = dr("Trans_Code").ToString
                Else

                    lblsaletype.Text = dr("stype").ToString
                End If
                Saletype = lblsaletype.Text

            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub


End Class
