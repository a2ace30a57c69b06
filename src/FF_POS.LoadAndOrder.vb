' Keeps each user's open bill in the Temp_Bill table and shows it on screen, then numbers it and
' posts it to Sales_Detail. Clicking a category in DataGridView1 lists its products in
' DataGridView2. Clicking a product calls ADD_ITEM, which inserts or increments a Temp_Bill row
' and then calls Load_bill to rebind DataGridView3 and refill the totals. Writing txttotal fires
' Apply_gst, which recomputes the grand total. Every query uses the shared form-level cn, cmd, dr
' and sqlstr, opens through Connection() and closes cn afterwards. Most queries also depend on the
' uuser, gst, deal and counter values.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FF_POS
    Inherits Form

    ''' <summary>
    ''' Rebinds DataGridView3 to the current user's Temp_Bill rows in SN order, then reads one
    ''' aggregate row to fill the total, discount and commission fields. Columns are cleared first
    ''' so that columns from an earlier load do not remain beside the new binding.
    ''' </summary>
    Sub Load_bill()
        Dim str As String
        Dim dh As New DataTable

        Try
            DataGridView3.Columns.Clear()
            str = "Select [Qty],[Product],[R_Price],[sTotal] from [Temp_Bill] where [User] =@User Order by SN"

            adp = New SqlDataAdapter(str, cn)
            adp.SelectCommand.Parameters.AddWithValue("@User", uuser)
            Call Connection()
            adp.Fill(dh)
            DataGridView3.DataSource = dh.DefaultView
            adp.Dispose()
            Add_btn()
            ' Headers and fill weights are set by position, so they rely on the select returning
            ' Qty, Product, R_Price, sTotal in that order.
            DataGridView3.Columns(1).HeaderText = "Items"
            DataGridView3.Columns(2).HeaderText = "Rate"
            DataGridView3.Columns(3).HeaderText = "Total"
            DataGridView3.Columns(0).FillWeight = 45
            DataGridView3.Columns(1).FillWeight = 145
            DataGridView3.Columns(2).FillWeight = 60
            DataGridView3.Columns(3).FillWeight = 70
            ' Only ordinals 0 (sTotal sum), 1 (discount sum) and 5 (commission sum) are read
            ' below. With no rows every SUM is DBNull, hence the IsDBNull checks. For example,
            ' rows with sTotal 250 and 400 give txttotal "650".
            str = "Select Sum([sTotal]) As SumsTotal,sum([Discount]) AS SumDiscount,Sum([Qty]) AS SumQty,count([Code]),sum([pTotal]) AS SumpTotal,sum([Commission]) As SumCommission from [Temp_Bill] where [User]=@User"
            cmd = New SqlCommand(str, cn)
            cmd.Parameters.AddWithValue("@User", uuser)
            dr = cmd.ExecuteReader
            dr.Read()
            ' Assigning txttotal raises its TextChanged handler, which runs Apply_gst, so
            ' txtgtotal is current before lblword is built below. Format "0" rounds to a whole
            ' number, so 649.6 shows as "650".
            txttotal.Text = Format(IIf(IsDBNull(dr(0)), 0, dr(0)), "0")
            txtdisc.Text = Format(IIf(IsDBNull(dr(1)), 0, dr(1)), "0")

            ' Val over ToString turns a DBNull sum into 0 instead of throwing.
            ToolStripTCA.Text = Val(dr(5).ToString)
            ' The commission labels are shown only when the counter is "None".
            If counter.ToString <> "None" Then
                ToolStripTCA.Visible = False
            Else
                ToolStripTCA.Visible = True
            End If
            If counter.ToString <> "None" Then
                ToolStripCA.Visible = False
            Else
                ToolStripCA.Visible = True
            End If
            txtgst.Text = Format(Val(txtgst.Text), "0")

            If Val(txttotal.Text) = 0 Then ToolStripCA.Text = 0
            ToolStripcommission.Text = IIf(IsDBNull(dr(5)), 0, dr(5))
            cmd.Dispose()
            cn.Close()

            ' Reads txtgtotal after Apply_gst has run, so the amount in words matches the new
            ' grand total.
            lblword.Text = NumberToText(Val(txtgtotal.Text)) & " Only"
            ' Scrolls to and selects the last row so the newest item stays visible. On an empty
            ' bill the index is -1 and throws, the catch only closes cn, and HighlightDup is
            ' skipped.
            DataGridView3.FirstDisplayedScrollingRowIndex = DataGridView3.Rows.Count - 1
            DataGridView3.Rows(DataGridView3.Rows.Count - 1).Cells(0).Selected = True

            HighlightDup()

        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Colours the first bill row that names the same product as DataGridView2's current row and
    ''' has Qty above 1, then stops. Under On Error Resume Next a failing comparison, such as no
    ''' current row, leaves isDup False for that row.
    ''' </summary>
    Private Sub HighlightDup()
        Dim row_max As Integer = DataGridView3.Rows.Count
        For Each row As DataGridViewRow In DataGridView3.Rows
            On Error Resume Next
            Dim isDup As Boolean = False
            ' Cells(1) is Product and Cells(0) is Qty. A product-grid row "Tea" with a bill row of
            ' Qty 2 Tea is highlighted; Qty 1 is not.
            isDup = row.Cells(1).Value.ToString = DataGridView2.CurrentRow.Cells(1).Value And row.Cells(0).Value > 1
            If isDup Then
                row.DefaultCellStyle.BackColor = Color.Crimson
                row.DefaultCellStyle.ForeColor = Color.Yellow
                Exit For
            End If

        Next
    End Sub
    ''' <summary>
    ''' Fills ListBox1 with one entry per distinct Comp_No in Bill_Hold, clearing it first so
    ''' repeated calls do not duplicate entries.
    ''' </summary>
    Sub Load_hold()
        Try
            Dim str As String
            str = "Select Distinct(Comp_No) from [Bill_Hold]"
            cmd = New SqlCommand(str, cn)
            Call Connection()
            dr = cmd.ExecuteReader
            ListBox1.Items.Clear()
            Do While dr.Read = True
                ListBox1.Items.Add(dr.Item("Comp_No").ToString)
            Loop
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Adds each line of a text file as a ComboBox1 item. A missing file leaves the list unchanged,
    ''' and items are appended rather than replaced.
    ''' </summary>
    Sub Load_waiter()
        Try
            If File.Exists("D:\pellaBex.Software\WName.txt") Then
                Dim MyFile() As String = File.ReadAllLines("D:\pellaBex.Software\WName.txt")
                For Each line As String In MyFile
                    ComboBox1.Items.Add(line)
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists the 'Deal' category products in DataGridView1, the grid that otherwise holds
    ''' categories, and empties the product grid. DataGridView1_CellMouseClick then reads the
    ''' clicked value as a deal product when deal is True.
    ''' </summary>
    Sub Add_deal()
        Dim dt As New DataTable
        Try
            DataGridView1.Columns.Clear()
            DataGridView2.Columns.Clear()
            sqlstr = "Select [Product] from [Product] where Category ='Deal'"
            cmd = New SqlCommand(sqlstr, cn)
            Call Connection()
            dt.Load(cmd.ExecuteReader)
            DataGridView1.DataSource = dt.DefaultView
            cmd.Dispose()
            cn.Close()
            DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Order matters: counter settings load first, then bno (a six-digit yyMMdd day stamp) and the
    ''' status labels are set. Bill_No reads ToolStripcounter.Text, so that label must be filled
    ''' before it runs. User settings are applied after the bill loads.
    ''' </summary>
    Private Sub FF_POS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MenuStrip1.Cursor = Cursors.Hand
        Load_cate()
        Load_Pro()

        Load_waiter()
        Me.Text = "pellaBex.Net(" & Frmmain.lblbusiness.Text & ")"
        POS_Settings("Select * from [POS_Setting] where Counter ='" & counter & "'")

        bno = Format(Now, "yyMMdd")
        ToolStripcounter.Text = counter
        ToolStripuser.Text = uname
        ToolStriplevel.Text = level
        Bill_No()

        Load_bill()
        POS_Settings("Select * from [POS_Setting] where User_name ='" & uuser.Replace("'", "''") & "'")
        ' With GST on, each loop keeps only the last line of its tax file. Tax-file lines are
        ' converted to Integer by the loop variable type, and the POS fee is fixed at 1.
        If gst = True Then
            For Each line As String In System.IO.File.ReadLines("D:\pellaBex.Software\AdvTax.txt")
                txtadvp.Text = line
            Next
            For Each line As Integer In System.IO.File.ReadLines("D:\pellaBex.Software\PTax.txt")
                tempgstp = line
                txtgstp.Text = line
            Next
            txtposfee.Text = 1

        End If
    End Sub
    ''' <summary>
    ''' Builds the bill number from a counter prefix, the yyMMdd day stamp in bno and today's count
    ''' of posted bills plus one. "None" gives the prefix "N". Any other counter takes its first
    ''' three characters; a counter name shorter than three characters gives the whole name.
    ''' </summary>
    Sub Bill_No()
        Dim DT As New DataTable
        Try
            Dim cat1 As String
            If ToolStripcounter.Text = "None" Then
                cat1 = ToolStripcounter.Text.Substring(0, 1)
            Else
                cat1 = ToolStripcounter.Text.Substring(0, Math.Min(3, ToolStripcounter.Text.Length))
            End If

            ' The count of today's bills for this counter and method becomes the sequence number.
            ' With a prefix of "Mai" and rcount 12, GST gives "MaiFG" & bno & "0013" and non-GST
            ' gives "FMai" & bno & "0013". The query filters on counter while the prefix comes
            ' from the label that Load sets from it.
            If gst = True Then
                cmd = New SqlCommand("Select count(B_NO) from [Sales_rec] where Counter =@Counter and Sale_Date =@Sale_Date and Method ='GST'", cn)
            Else
                cmd = New SqlCommand("Select count(B_NO) from [Sales_rec] where Counter =@Counter and Sale_Date =@Sale_Date and Method ='NGST'", cn)
            End If
            cmd.Parameters.AddWithValue("@Counter", counter)
            cmd.Parameters.AddWithValue("@Sale_Date", DateTime.Today)

            Call Connection()
            rcount = cmd.ExecuteScalar
            If gst = True Then
                ToolStripStatusLabel8.Text = cat1 & "FG" & bno & Format(rcount + 1, "0000")
            Else
                ToolStripStatusLabel8.Text = "F" & cat1 & bno & Format(rcount + 1, "0000")
            End If
            ToolStripTextBox1.Text = ToolStripStatusLabel8.Text
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Outside deal mode the clicked value is a category, and its products (Bcode, Product,
    ''' R_Price) fill DataGridView2. In deal mode the deal's sub-items fill DataGridView2 instead,
    ''' and one unit of the deal itself is added to the bill.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            Dim dt As New DataTable
            If deal = False Then
                sqlstr = "Select [Bcode],[Product],[R_Price] from [Product] where Category =@Category"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@Category", DataGridView1.CurrentRow.Cells(0).Value)
                Call Connection()
                dt.Load(cmd.ExecuteReader)
                DataGridView2.DataSource = dt.DefaultView
                cmd.Dispose()
            Else
                sqlstr = "Select [Bcode],[Product],[R_Price] from [Product_Sub] where Category =@Category"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@Category", DataGridView1.CurrentRow.Cells(0).Value)
                Call Connection()
                dt.Load(cmd.ExecuteReader)
                DataGridView2.DataSource = dt.DefaultView
                cmd.Dispose()

                Dim TT, Temp_q As Double
                Temp_q = 1
                sqlstr = "Select * from [Product] where Product =@Product"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@Product", DataGridView1.CurrentRow.Cells(0).Value)
                Call Connection()
                dr = cmd.ExecuteReader
                dr.Read()
                cmd.Dispose()
                ' Per-unit GST is price times txtgstp over 100, so 500 at 16 gives 80. It is read
                ' before dr is closed.
                TT = Val(dr.Item("R_Price")) * Val(txtgstp.Text) / 100
                dr.Close()

                ' INSERT…SELECT copies code, name and price from Product with Qty 1, so sTotal
                ' starts equal to R_Price. No existing row is checked, so each click adds a new
                ' row.
                sqlstr = "Insert into [Temp_Bill] ([Code],[Product],[Qty],[R_Price],[GSTP],[GST],[sTotal],[User],[User_Name]) Select [Bcode],[Product],@Qty,[R_Price],@GSTP,@GST,[R_Price],@User,@User from [Product] where Product =@Product"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@Qty", Temp_q)
                cmd.Parameters.AddWithValue("@GSTP", Val(txtgstp.Text))
                cmd.Parameters.AddWithValue("@GST", TT)
                cmd.Parameters.AddWithValue("@User", uuser)
                cmd.Parameters.AddWithValue("@Product", DataGridView1.CurrentRow.Cells(0).Value)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                dr.Close()
                cn.Close()
                Call Load_bill()

            End If

            ' Runs for both branches. Column 0 (Bcode) gets a narrow weight.
            DataGridView2.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            cn.Close()
            DataGridView2.Columns(0).FillWeight = 25
            DataGridView2.Columns(1).HeaderText = "Items"
            DataGridView2.Columns(2).HeaderText = "Rate"
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ToolStripStatusLabel10.Text = DateTime.Now
    End Sub
    ''' <summary>
    ''' If the user already has a Temp_Bill row with this code, Qty goes up by one and sTotal and
    ''' GST are recomputed for the new quantity. Otherwise a row is inserted from Product or
    ''' Product_Sub, chosen by the deal flag. Load_bill then refreshes the grid.
    ''' </summary>
    Sub ADD_ITEM(temp_code As String)
        Try
            Dim TT As Double
            sqlstr = "Select * from [Temp_Bill] where Code =@Code and [User] =@User"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@Code", temp_code)
            cmd.Parameters.AddWithValue("@User", uuser)
            Call Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            cmd.Dispose()
            ' GST is taken from the price in DataGridView2's current row, so the caller's code
            ' must belong to that row.
            TT = Val(DataGridView2.CurrentRow.Cells(2).Value) * Val(txtgstp.Text) / 100
            If dr.HasRows Then
                temp_qty = dr.Item("Qty").ToString
                temp_qty += 1
                ' The reader is closed before the next command: a connection runs one command at a time.
                dr.Close()
                ' Price 200 at 10% gives TT 20. With an existing Qty 2, temp_qty becomes 3, GST 60
                ' and sTotal 200 × 3 = 600.
                TT = TT * temp_qty
                ' Qty is incremented in SQL while sTotal uses @Qty from the same read, so both
                ' land on the same new quantity.
                sqlstr = "Update [Temp_Bill] Set [Qty]=[Qty]+1,[sTotal]=[R_Price] * @Qty,[GST]=@GST where Code =@Code and [User] =@User"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@Qty", temp_qty)
                cmd.Parameters.AddWithValue("@GST", TT)
                cmd.Parameters.AddWithValue("@Code", temp_code)
                cmd.Parameters.AddWithValue("@User", uuser)
                cmd.ExecuteNonQuery()
            Else
                dr.Close()
                If deal = False Then
                    ' The insert branches use temp_qty, which this method sets back to 1 at the
                    ' end of each successful call.
                    sqlstr = "Insert into [Temp_Bill] ([Code],[Product],[Qty],[R_Price],[GSTP],[GST],[sTotal],[User],[User_Name]) Select [Bcode],[Product],@Qty,[R_Price],@GSTP,@GST,[R_Price],@User,@User from [Product] where Bcode =@Code"
                    cmd = New SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@Qty", temp_qty)
                    cmd.Parameters.AddWithValue("@GSTP", Val(txtgstp.Text))
                    cmd.Parameters.AddWithValue("@GST", TT)
                    cmd.Parameters.AddWithValue("@User", uuser)
                    cmd.Parameters.AddWithValue("@Code", temp_code)
                    cmd.ExecuteNonQuery()
                Else
                    sqlstr = "Insert into [Temp_Bill] ([Code],[Product],[Qty],[R_Price],[GSTP],[GST],[sTotal],[User],[User_Name]) Select [Bcode],[Product],@Qty,[R_Price],@GSTP,@GST,[R_Price],@User,@User from [Product_Sub] where Bcode =@Code"
                    cmd = New SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@Qty", temp_qty)
                    cmd.Parameters.AddWithValue("@GSTP", Val(txtgstp.Text))
                    cmd.Parameters.AddWithValue("@GST", TT)
                    cmd.Parameters.AddWithValue("@User", uuser)
                    cmd.Parameters.AddWithValue("@Code", temp_code)
                    cmd.ExecuteNonQuery()
                End If

            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()
            temp_qty = 1
            Call Load_bill()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    Private Sub DataGridView2_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick

        ' Column 0 of the product grid is Bcode, which ADD_ITEM matches against Temp_Bill Code.
        Call ADD_ITEM(DataGridView2.CurrentRow.Cells(0).Value)
    End Sub
    ''' <summary>
    ''' With GST on, the tax is total × gstp / 100 and the advance tax is taken on total plus tax.
    ''' Total 1000, gstp 16 and advp 2 give tax 160, advance 23.2 and, with fee 1 and no service or
    ''' discount, a grand total of 1184.2. With GST off, txtgst and txtadv keep their values. Errors
    ''' are swallowed.
    ''' </summary>
    Sub Apply_gst()
        Try

            If gst = True Then
                txtgst.Text = (Val(txttotal.Text)) * Val(txtgstp.Text) / 100
                temp_total = Val(txtgst.Text) + txttotal.Text
                txtadv.Text = Val(temp_total) * Val(txtadvp.Text) / 100
            End If
            txtgtotal.Text = Val(txttotal.Text) + Val(txtgst.Text) + Val(txtadv.Text) + Val(txtserivce.Text) + Val(txtposfee.Text) - Val(txtdisc.Text)

        Catch ex As Exception
        End Try
    End Sub
    Private Sub txttotal_TextChanged(sender As Object, e As EventArgs) Handles txttotal.TextChanged
        Call Apply_gst()
    End Sub
    Private Sub DataGridView3_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView3.CellMouseClick
        Try
            ' Column 4 follows the four bound data columns. The delete matches on product name, so
            ' every row of that product for this user is removed.
            If e.ColumnIndex = 4 Then
                sqlstr = "Delete from [Temp_Bill] where Product =@Product and [User] =@User"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@Product", DataGridView3.CurrentRow.Cells(1).Value)
                cmd.Parameters.AddWithValue("@User", uuser)
                Call Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                DataGridView3.Rows.RemoveAt(DataGridView3.CurrentRow.Index)
                Call Load_bill()
            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Draws the 1-based row number centred in the row header. The header is widened to the text
    ''' width plus 35 when it is narrower.
    ''' </summary>
    Private Sub DataGridView3_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView3.RowPostPaint
        Dim row_no As String = (e.RowIndex + 1).ToString
        Dim centerFormat = New StringFormat() With {
            .Alignment = StringAlignment.Center,
            .LineAlignment = StringAlignment.Center
        }
        Dim headerBounds As Size = TextRenderer.MeasureText(row_no, sender.Font)
        If sender.RowHeadersWidth < (headerBounds.Width + 35) Then
            sender.RowHeadersWidth = headerBounds.Width + 35
        End If
        Dim rectangle = New Rectangle(e.RowBounds.Left, e.RowBounds.Top, sender.RowHeadersWidth, e.RowBounds.Height)
        e.Graphics.DrawString(row_no, sender.Font, SystemBrushes.ControlText, rectangle, centerFormat)
    End Sub

    ''' <summary>
    ''' Removes all of this user's open bill rows after confirmation. It matches on
    ''' ToolStripuser.Text, which Load sets from uname, whereas the other queries here use uuser.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Try
            If MsgBox("Do you want to delete cancel bill", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                sqlstr = "Delete from [Temp_Bill] where [User] =@User"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@User", ToolStripuser.Text)
                Call Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                Call Load_bill()

            End If
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        Try
            ' A cancelled InputBox returns an empty string, which Val reads as 0. The grand total
            ' uses the same formula as Apply_gst.
            txtserivce.Text = InputBox("Enter Service Charges", "Charges", 0)
            txtgtotal.Text = Val(txttotal.Text) + Val(txtgst.Text) + Val(txtadv.Text) + Val(txtserivce.Text) + Val(txtposfee.Text) - Val(txtdisc.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        frmcontrol.Load_settings(uuser)
        frmcontrol.Show()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        Try
            ' Same pattern as the service charge: a fixed rupee discount is subtracted in the
            ' grand total.
            txtdisc.Text = InputBox("Enter Discount in rupees", "Discount", 0)
            txtgtotal.Text = Val(txttotal.Text) + Val(txtgst.Text) + Val(txtadv.Text) + Val(txtserivce.Text) + Val(txtposfee.Text) - Val(txtdisc.Text)

        Catch ex As Exception
        End Try

    End Sub
    Sub Post_bill()

        Dim str As String
        Dim str_fbr_no As String
        Dim strb_no As String
        Try
            strb_no = ToolStripTextBox1.Text
            str_fbr_no = ToolStripfbr.Text
            str = "Insert into [Sales_Detail]([PCTCode],[Code],[Product],[Description],[Category],[QTY],[Discount],[GST],[GSTP],[S_Price],[R_Price],[Disc_Rate],[W_Price],[PR],[pTotal],[sTotal],[FB_No],[B_No],[Sale_Date],[Counter],[User],[User_Type],[Q_W],[Batch_No],[Time],[Ac_Status],[Schem],[Client_ID],[Client_Name],[C_Address],[C_Category],[Salesman],[Commission],[Supplier])" & _
                    "Select [PCTCode],[Code],[Product],[Description],[Category],IIF(([sTotal])<0,-([Qty]),[Qty]),[Discount],[GST],[GSTP],[S_Price],[R_Price],[Disc_Rate],[W_Price],[PR],[pTotal],[sTotal]" & _
                    ",@FB_No,@B_No,@Sale_Date,@Counter,@User" & _
                    ",@User_Type,[Q_W],[Batch_No],@Time,@Ac_Status,[Schem],@Client_ID,@Client_Name,@C_Address,@C_Category,@User,[Commission],[Supplier] from [Temp_Bill] where [User] =@User"
            cmd = New SqlCommand(str, cn)
            cmd.Parameters.AddWithValue("@FB_No", str_fbr_no)
            cmd.Parameters.AddWithValue("@B_No", strb_no)
            cmd.Parameters.AddWithValue("@Sale_Date", Today.Date)
            cmd.Parameters.AddWithValue("@Counter", ToolStripcounter.Text)
            cmd.Parameters.AddWithValue("@User", uuser)
            cmd.Parameters.AddWithValue("@User_Type", ToolStriplevel.Text)
            cmd.Parameters.AddWithValue("@Time", TimeOfDay.ToShortTimeString)
            cmd.Parameters.AddWithValue("@Ac_Status", cmbpaymode.Text)
            ' Customer values that are Nothing are sent as empty strings.
            cmd.Parameters.AddWithValue("@Client_ID", If(cust_ID, ""))
            cmd.Parameters.AddWithValue("@Client_Name", If(cust_name, ""))
            cmd.Parameters.AddWithValue("@C_Address", If(cust_add, ""))
            cmd.Parameters.AddWithValue("@C_Category", If(cust_no, ""))
            Call Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            If ufbr = True Then
                frmPOSReceipt.Fbrreceipt_FF()
            Else
                frmPOSReceipt.POSReceipt_FF()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

End Class
