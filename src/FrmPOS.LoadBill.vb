' Fills the point-of-sale form from the database: the current user's pending bill lines in
' Temp_Bill and their totals, the next bill number, the salesman and sale-type lists, and the
' chosen customer's details. Each method builds its SQL on the shared connection cn, calls
' Connection() before executing, and closes cn at the end or in its Catch block. The methods share
' the form-level fields sqlstr, cmd, dr and adp. The flags LR, gst, schem, pro_sno, ufbr, ph_bill
' and Autos decide which columns are shown and how the totals are worked out.
Imports System.Data.SqlClient
Imports MessagingToolkit.Barcode
Imports AForge.Video
Imports AForge.Video.DirectShow
Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the grid first, then runs a second, aggregate query over the same user's rows to fill
    ''' the total labels, and last appends a blank entry row to the grid.
    ''' </summary>
    Public Sub Load_bill()
        Dim dt As New DataTable
        Try
            ' Within each branch the first matching condition wins. For example, with LR set, gst
            ' true, schem false, pro_sno true and ufbr false, no earlier test matches, so the Else
            ' query is used, which has Description and DiscP/100 but no PR column.
            If LR = True Then
                If gst = True And schem = True And pro_sno = False Then
                    ' The GSTP/100 expression comes back as an unnamed computed column holding the
                    ' rate as a fraction.
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Schem],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[PR],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf schem = False And gst = True And pro_sno = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Discount],[Disc_Rate],[GST],[GSTP],[W_Price],[PR],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf gst = False And schem = True And pro_sno = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Schem],[Discount],([DiscP])/100,[W_Price],[PR],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf pro_sno = True And ufbr = True Then
                    sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[PR],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                Else
                    sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                End If
            Else

                ' The order of these tests matters because they overlap. For example, with ph_bill
                ' false, gst true, schem true, pro_sno false and Autos true, every test before the
                ' Autos-and-gst one fails, so Product+Description and Ol_Wr are shown.
                If ph_bill = False And gst = True And schem = True And pro_sno = False And Autos = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Schem],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf ph_bill = False And schem = False And gst = True And pro_sno = True And ufbr = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf ph_bill = False And gst = False And schem = True And pro_sno = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Schem],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Temp_Bill] where User_name =@user Order by SN"
                ElseIf ph_bill = False And gst = True And pro_sno = True And ufbr = True Then
                    sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf ph_bill = False And gst = False And pro_sno = True And ufbr = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf ph_bill = True And gst = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[Category],[R_Price],[Schem],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf ph_bill = True And gst = True Then
                    sqlstr = "Select [Code],[Qty],[Product],[Category],[R_Price],[Discount],[Disc_Rate],[GST],[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf ph_bill = False And gst = True And ufbr = True And pro_sno = False And Autos = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf ph_bill = False And gst = True And ufbr = False And Autos = False Then
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Discount],[Disc_Rate],[GST],([GSTP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf Autos = True And gst = False Then
                    sqlstr = "Select [Code],[Qty],[Product]+[Description],[Ol_Wr],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf Autos = True And gst = True Then
                    sqlstr = "Select [Code],[Qty],[Product]+[Description],[Ol_Wr],[R_Price],[Discount],[Disc_Rate],[GST],[GSTP],[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                ElseIf pro_sno = True Then
                    sqlstr = "Select [Code],[Qty],[Product],[Description],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                Else
                    sqlstr = "Select [Code],[Qty],[Product],[R_Price],[Discount],([DiscP])/100,[W_Price],[sTotal] from [Temp_Bill] where user_Name =@user Order by SN"
                End If

            End If

            ' Rows are filtered by the user name shown in ToolStripuser and ordered by SN, so each
            ' user sees only their own pending lines, in entry order.
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", ToolStripuser.Text)
            Connection()
            adp.Fill(dt)
            ' The grid is bound to the DataView so that AddNew can later append a row through it.
            ' Grid column positions follow whichever column list was picked above.
            DataGridView1.DataSource = dt.DefaultView
            adp.Dispose()
            ' Column 2 is Product, or Product+Description in the Autos queries, in every column
            ' list, so the Urdu font always lands on the product text.
            If chkurdu.CheckState = Windows.Forms.CheckState.Checked Then
                DataGridView1.Columns(2).DefaultCellStyle.Font = New Font("Jameel Noori Nastaleeq", 14, System.Drawing.FontStyle.Bold)
                DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
            End If
            ' The reader below is read by position, so the column order in these queries matters.
            ' With schem and gst set, the total adds schm_GST to sTotal and the quantity adds the
            ' scheme quantity. Only the GST variants return Fur_Tax as column 7, and column 7 is
            ' read only in the GST branch.
            If schem = True And gst = True Then
                sqlstr = "Select Sum(sTotal + schm_GST),Sum(GST + Schm_GST),sum([Discount]) As SumDiscount,Sum(Qty + schem),count(Code),sum([pTotal]) As SumpTotal,sum([Commission]) As SumCommission,Sum([Fur_Tax]) As SumFur_Tax from [Temp_Bill] where user_Name=@user"
            ElseIf gst = True Then
                sqlstr = "Select Sum([sTotal]) As SumsTotal,Sum([GST]) As SumGST,sum([Discount]) As SumDiscount,Sum([Qty]) AS SumQty,count([Code]),sum([pTotal]) As SumpTotal,sum([Commission]) AS SumCommission,Sum([Fur_Tax]) As SumFur_Tax from [Temp_Bill] where user_Name =@user"
            Else
                sqlstr = "Select Sum([sTotal]) As SumsTotal,Count([Schem]),sum([Discount]) AS SumDiscount,Sum([Qty]) AS SumQty,count([Code]),sum([pTotal]) AS SumpTotal,sum([Commission]) As SumCommission from [Temp_Bill] where user_Name=@user"
            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If gst = True Then
                ' A null sum, which happens when the user has no rows, becomes 0, and the "0"
                ' format rounds the total to a whole number.
                lbltotal.Text = Format(IIf(IsDBNull(dr(0)), 0, (dr(0))), "0")
                If ufbr = True And refund = False Then
                    If fbrtype = "POS" Then
                        ' This is numeric addition on the label text: a total of "250" becomes
                        ' 251. It applies only to non-refund bills when ufbr is set and fbrtype is
                        ' "POS".
                        lbltotal.Text += 1

                    End If
                End If
                lblgst.Text = Format(IIf(IsDBNull(dr(1)), 0, (dr(1))), "0")
                ' Both advance taxes are percentages of the total, which already includes the
                ' added 1. For example, a total of 1000 with 2 in txtadvtax gives 20.
                lbladvtax.Text = Val(lbltotal.Text) * Val(txtadvtax.Text) / 100
                lbladvhtax.Text = Val(lbltotal.Text) * Val(txtadvhtax.Text) / 100
                Dim lbltotal_nogst = Val(lbltotal.Text) - Val(lblgst.Text)
                Dim furtax As Decimal = CDec(IIf(IsDBNull(dr(7)), 0, (dr(7))))
                Me.lblfurtax.Text = Format(furtax, "0.0")
                ' Adds the advance taxes and further tax to the total numerically. For example,
                ' 1000 + 20 + 10 + 5.0 gives 1035, which is then formatted with numformat.
                lbltotal.Text += Val(lbladvtax.Text) + Val(lbladvhtax.Text) + Val(lblfurtax.Text)
                lbltotal.Text = Format(Val(lbltotal.Text), numformat)
            Else
                lbltotal.Text = Format(IIf(IsDBNull(dr(0)), 0, (dr(0))), "0")
                ' Without GST the total is rounded and formatted, and the GST label is forced to
                ' 0. In this case column 1 holds a count of Schem and is not used.
                lbltotal.Text = Format(Val(lbltotal.Text), numformat)
                lblgst.Text = "0"
            End If

            ' Columns 2 to 5 are discount, quantity, line count and pTotal. Val of a null column's
            ' text gives 0.
            lbldisc.Text = Format(IIf(IsDBNull(dr(2)), 0, (dr(2))), "0")
            lbltqty.Text = Val(dr(3).ToString)
            lblnqty.Text = Val(dr(4).ToString)
            ToolStripTCA.Text = Val(dr(5).ToString)
            ' The TCA and CA labels are shown only when the main form's second status label reads
            ' "None".
            If Frmmain.ToolStripStatusLabel2.Text <> "None" Then
                ToolStripTCA.Visible = False
            Else : ToolStripTCA.Visible = True
            End If

            If Frmmain.ToolStripStatusLabel2.Text <> "None" Then
                ToolStripCA.Visible = False
            Else : ToolStripCA.Visible = True
            End If

            TextBox3.Text = Format(Val(TextBox3.Text), "0")
            ' CA is reset to 0 whenever the bill total is zero.
            If Val(lbltotal.Text) = 0 Then ToolStripCA.Text = 0
            ToolStripcommission.Text = IIf(IsDBNull(dr(6)), 0, (dr(6)))
            ' The reader is closed before cn is closed, and the rest of the method does not use
            ' it.
            dr.Close()
            cmd.Dispose()
            cn.Close()

            ' The amount in words is taken from the final total, including taxes.
            lblword.Text = NumberToText(Val(lbltotal.Text)) + " Only"
            HighlightDup()
            ' Appending a blank row, scrolling to it and selecting its first cell places the
            ' cursor on a fresh entry line after every reload.
            Dim drv As DataRowView = DataGridView1.DataSource.AddNew()
            DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1

            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True


        Catch ex As Exception
            ' The blank entry row is added here too when the grid is bound, so the grid keeps an
            ' input line even when the totals step fails.
            If DataGridView1.DataSource IsNot Nothing Then
                Dim drv As DataRowView = DataGridView1.DataSource.AddNew()
                DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
                ' row index to be displayed first when we begin 
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True
            End If
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Forms the bill number from a counter prefix, "G" for GST bills, bno, and a four-digit
    ''' sequence equal to the count of this counter's bills for the picked date and method, plus
    ''' one.
    ''' </summary>
    Public Sub Bill_No()
        Dim Dtb As New DataTable

        Try
            Dim fcounter As String
            ' "None" gives the prefix "N". Any other counter contributes its first three
            ' characters. A name shorter than three characters contributes the whole name.
            If ToolStripcounter.Text = "None" Then
                fcounter = ToolStripcounter.Text.Substring(0, 1)
            Else
                ' For example, counter "Main" gives "Mai".
                fcounter = ToolStripcounter.Text.Substring(0, Math.Min(3, ToolStripcounter.Text.Length))
            End If
            ' GST and NGST bills are counted separately, so each method keeps its own sequence for
            ' the day.
            If gst = True Then
                cmd = New SqlCommand("Select count(B_NO) from [Sales_rec] where Counter =@counter and Sale_Date =@saledate and Method ='GST'", cn)
            Else
                cmd = New SqlCommand("Select count(B_NO) from [Sales_rec] where Counter =@counter and Sale_Date =@saledate and Method ='NGST'", cn)
            End If
            cmd.Parameters.AddWithValue("@counter", ToolStripcounter.Text)
            ' Sale_Date is matched against the picker's date, sent as a date value.
            cmd.Parameters.AddWithValue("@saledate", DateTimePicker2.Value.Date)
            Connection()
            rcount = CInt(cmd.ExecuteScalar())

            If gst = True Then
                ' For example, counter "Main" with 5 GST bills already that day gives "MaiG", then
                ' bno, then "0006". A count above 9999 gives five digits, because "0000" only
                ' pads.
                ToolStripStatusLabel8.Text = fcounter & "G" & bno & Format(rcount + 1, "0000")
            Else
                ToolStripStatusLabel8.Text = fcounter & bno & Format(rcount + 1, "0000")
            End If
            ' The same number is shown both in the status bar and in lblBNo.
            lblBNo.Text = ToolStripStatusLabel8.Text
            cmd.Dispose()
            cn.Close()

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Names are appended to whatever ComboBox1 already holds, because the list is not cleared
    ''' first.
    ''' </summary>
    Public Sub Load_salesman()
        Try
            If counter = "None" Then
                sqlstr = "Select [Name] from [User]"
            Else
                ' With a named counter, the list holds that counter's users plus every user whose
                ' Counter is 'Mobile'.
                sqlstr = "Select [Name] from [User] where Counter In(@counter,'Mobile')"
            End If

            cmd = New SqlCommand(sqlstr, cn)
            ' The parameter is added only for the query that uses it.
            If counter <> "None" Then
                cmd.Parameters.AddWithValue("@counter", counter)
            End If
            Connection()
            dr = cmd.ExecuteReader
            Do While dr.Read
                ComboBox1.Items.Add(dr("Name").ToString)
            Loop
            dr.Close()
            cmd.Dispose()
            cn.Close()

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Focus goes to the grid when the search box is empty, otherwise the search text is selected
    ''' so typing replaces it.
    ''' </summary>
    Private Sub FrmPOS_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If txtsearch.Text = "" Then
            DataGridView1.Select()
        Else
            txtsearch.SelectAll()
        End If
        ' With ufbr set, the date picker is locked, so Bill_No always counts against the date it
        ' already shows.
        If ufbr = True Then
            DateTimePicker2.Enabled = False
        End If
    End Sub

    Public Sub Load_client_info()
        Try
            sqlstr = "Select * from [Customer_Data] where Business =@business"
            cmd = New SqlCommand(sqlstr, cn)
            ' A Nothing name is sent as an empty string, so the parameter always carries a value.
            cmd.Parameters.AddWithValue("@business", If(clt_name, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            ' Only the first matching customer is shown. With no match the labels are cleared,
            ' so an earlier customer's ID and balance do not stay on this bill.
            If dr.Read() Then
                ' ID is assigned without ToString, so it relies on implicit conversion of the
                ' column value.
                lblid.Text = dr("ID")
                lblCName.Text = dr("Client").ToString
                lblcadd.Text = dr("Address").ToString
                lblarea.Text = dr("Area").ToString
                lblcmob.Text = dr("Contact").ToString
                lblcntn.Text = dr("NTN").ToString
                lblcbal.Text = dr("Current_Bal").ToString
            Else
                lblid.Text = "-"
                lblCName.Text = "-"
                lblcadd.Text = "-"
                lblarea.Text = "-"
                lblcmob.Text = "-"
                lblcntn.Text = "-"
                lblcbal.Text = "0"
            End If
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the sale-type list from scratch each time, then restores the chosen entry from
    ''' desc_saletype.
    ''' </summary>
    Public Sub Sale_type()
        Try
            ToolStripComboBox1.Items.Clear()
            sqlstr = "Select * from [SaleType]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' In "POS" mode the list shows non-blank Description values. Otherwise it shows
                ' sType for rows whose scenarioid is not "0".
                If fbrtype = "POS" Then
                    If dr("Description").ToString <> "" Then
                        ToolStripComboBox1.Items.Add(dr("Description").ToString)
                    End If
                Else
                    If dr("scenarioid").ToString <> "0" Then
                        ToolStripComboBox1.Items.Add(dr("sType").ToString)

                    End If
                End If
            Loop
            cmd.Dispose()
            dr.Close()
            cn.Close()
            ' An empty desc_saletype leaves nothing selected. Otherwise the combo text is set to
            ' it.
            If desc_saletype = String.Empty Then
                ToolStripComboBox1.SelectedIndex = -1
            Else
                ToolStripComboBox1.Text = desc_saletype
            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            ' Every failure shows this same message, including errors other than a missing table.
            MsgBox("SaleType Table not Found", MsgBoxStyle.Exclamation)
            cn.Close()
        End Try
    End Sub
End Class
