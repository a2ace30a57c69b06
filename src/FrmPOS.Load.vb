' Partial form class that runs a point-of-sale billing screen. On load it reads tax values from a
' text file and copies the session's user, counter and level into the status strip. It then loads
' the bill, salesmen and any preset client, and picks header text, fill weights and formats for
' the item grid from a cascade of feature flags. A timer keeps the clock, status-combo lock and
' blinking mode label current. Finishing an edit in a row's first cell either opens the search
' grid or adds the typed code to the bill and reloads it. Recipe lines can also be added, scaled
' by a production quantity.
Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the setup steps in a fixed order. Tax values and the sale type are in place before
    ''' privileges and bill data load, and the bill is loaded before the grid headers are set. The
    ''' QR step runs last.
    ''' </summary>
    Private Sub FrmPOS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any exception, such as a column index past the grid's last column, skips every later
        ' step and shows its message. That includes the heading setup and Qrcode.
        Try
            ' The login form is only hidden, not closed, once the sales screen takes over.
            frmlogin.Hide()
            cmbstatus.SelectedIndex = 0

            DateTimePicker2.Value = Today.Date
            ' The "0" pattern shows the total with no decimal places.
            lbltotal.Text = Format(lbltotal.Text, "0")
            ToolStrip1.ForeColor = Color.Black
            ToolStrip1.Cursor = Cursors.Hand
            sdate = Today.Date
            ' Fills the three tax boxes and desc_saletype from files before anything else reads
            ' them.
            Read_advtax()
            If gst And ufbr Then
                Sale_type()
                ' SelectedIndex = 0 needs at least one item in the combo. An empty list throws
                ' here, and the Catch then skips the rest of the setup.
                ToolStripComboBox1.SelectedIndex = 0
            End If
            User_privilege()
            lblname.Text = Frmmain.lblbusiness.Text
            ' Builds a six-digit year-month-day string and stores it in bno before Bill_No runs
            ' further down.
            bno = Format(Now, "yyMMdd")
            ToolStripcounter.Text = counter
            ToolStripuser.Text = uname
            ToolStriplevel.Text = level
            Load_sman()
            ToolStripStatusLabel10.Text = Date.Now
            cmbpaymode.SelectedIndex = 0
            TextBox2.Text = 0
            TextBox2.ReadOnly = False
            POS_Control()
            Timer1.Start()
            ' Mirrors the urpk flag onto the checkbox, so the box starts checked exactly when urpk
            ' is set.
            If urpk Then chkurdu.CheckState = CheckState.Checked Else chkurdu.CheckState = CheckState.Unchecked
            Bill_No()
            Load_bill()
            Load_salesman()
            ' VB string comparison treats Nothing and an empty string as equal, so either value
            ' skips the client lookup.
            If clt_name <> vbNullString Then
                TextBox5.Text = clt_name
                Load_client_info()
            End If
            ' The quantity column takes its heading from qformat. The two Autos branches below
            ' overwrite it with "Qty".
            DataGridView1.Columns(1).HeaderText = qformat
            ' With update_bill False, a code entered in the grid reloads through Load_bill rather
            ' than Load_invoice.
            update_bill = False
            ' Both grids share numformat as the default. Per-column formats set in the branches
            ' below ("0 %", "#0.0") override it for those columns only.
            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView2.DefaultCellStyle.Format = numformat
            ' Fill weights are relative proportions. With 80, 40 and 180 on the first three
            ' columns, the item-name column gets four and a half times the width share of column
            ' 1.
            DataGridView1.Columns(0).FillWeight = 80
            DataGridView1.Columns(1).FillWeight = 40
            DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(2).FillWeight = 180
            ' And binds tighter than Or, so this reads (gst And pro_sno) Or Autos. Autos alone is
            ' enough to widen column 3 to 80.
            If gst And pro_sno Or Autos Then
                DataGridView1.Columns(3).FillWeight = 80
            Else
                DataGridView1.Columns(3).FillWeight = 50
            End If
            DataGridView1.Columns(4).FillWeight = 50
            DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(5).FillWeight = 50
            DataGridView1.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(6).FillWeight = 50
            DataGridView1.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Only the first matching branch runs, so their order decides the layout. Each branch
            ' assumes its own column count, and under LR indexes reach 10 or 11. The grid must
            ' have that many columns, or the setup ends in the Catch.
            If ph_bill = False And gst And pro_sno And Autos = False Then
                DataGridView1.Columns(0).HeaderText = "Item Code"
                DataGridView1.Columns(2).HeaderText = "Item Name"
                DataGridView1.Columns(3).HeaderText = "Sr#/IME#"
                DataGridView1.Columns(4).HeaderText = "Rate"
                DataGridView1.Columns(5).HeaderText = "Disc"
                DataGridView1.Columns(6).HeaderText = "Sale Rate"
                DataGridView1.Columns(7).HeaderText = "Total GST"
                DataGridView1.Columns(8).HeaderText = "GST"
                DataGridView1.Columns(8).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(9).HeaderText = "Inc GST (Rate)"
                DataGridView1.Columns(10).HeaderText = "Inc GST (Total)"
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(8).FillWeight = 50
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(9).FillWeight = 60
                DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(10).FillWeight = 60
                DataGridView1.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' LR adds one more column after the GST totals, and here it only gets a weight and
                ' an alignment.
                If LR Then
                    DataGridView1.Columns(11).FillWeight = 60
                    DataGridView1.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If

            ElseIf ph_bill = False And gst And schem And pro_sno = False And Autos = False Then
                ' GST with a scheme column and no serial numbers. Column 4 becomes the scheme,
                ' which pushes discount and sale rate to 5 and 6.
                DataGridView1.Columns(0).HeaderText = "Item Code"
                DataGridView1.Columns(2).HeaderText = "Item Name"
                DataGridView1.Columns(3).HeaderText = "Rate"
                DataGridView1.Columns(4).HeaderText = "Schem"
                DataGridView1.Columns(5).HeaderText = "Disc"
                DataGridView1.Columns(6).HeaderText = "Sale Rate"
                DataGridView1.Columns(7).HeaderText = "Total GST"
                DataGridView1.Columns(8).HeaderText = "GST"
                DataGridView1.Columns(8).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(9).HeaderText = "Inc GST (Rate)"
                DataGridView1.Columns(10).HeaderText = "Inc GST (Total)"
                DataGridView1.Columns(7).FillWeight = 40
                DataGridView1.Columns(8).FillWeight = 40
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(9).FillWeight = 50
                DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(10).FillWeight = 60
                DataGridView1.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(11).FillWeight = 60
                    DataGridView1.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            ElseIf ph_bill = False And gst And Not schem And pro_sno = False And Autos = False Then
                ' This layout keeps the designer headings for columns 0 to 2 and starts
                ' relabelling at column 3. Every heading sits one position left of the
                ' serial-number layout.
                DataGridView1.Columns(3).HeaderText = "Rate"
                DataGridView1.Columns(4).HeaderText = "Disc"
                DataGridView1.Columns(5).HeaderText = "Sale Rate"
                DataGridView1.Columns(6).HeaderText = "Total GST"
                DataGridView1.Columns(7).HeaderText = "GST"
                DataGridView1.Columns(7).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(8).HeaderText = "Inc GST (Rate)"
                If LR Then
                    ' With LR a "PR" column takes position 9, and the GST-inclusive total moves to
                    ' 10.
                    DataGridView1.Columns(9).HeaderText = "PR"
                    DataGridView1.Columns(10).HeaderText = "Inc GST (Total)"
                Else
                    DataGridView1.Columns(9).HeaderText = "Inc GST (Total)"
                End If

                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(8).FillWeight = 50
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(9).FillWeight = 60
                DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(10).FillWeight = 60
                    DataGridView1.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If


            ElseIf ph_bill = False And schem And gst = False And pro_sno = False And ufbr = False Then
                ' Scheme pricing without GST is matched only when ufbr is also off. Any other
                ' scheme case falls to the later scheme-only branch.
                DataGridView1.Columns(3).HeaderText = "Rate"
                DataGridView1.Columns(4).HeaderText = "Schm"
                DataGridView1.Columns(5).HeaderText = "Disc"
                DataGridView1.Columns(6).HeaderText = "Disc%"
                DataGridView1.Columns(6).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(7).HeaderText = "Sale Rate"
                If LR Then
                    DataGridView1.Columns(8).HeaderText = "PR"
                    DataGridView1.Columns(9).HeaderText = "Total Amount"
                Else
                    DataGridView1.Columns(8).HeaderText = "Total Amount"
                End If
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(8).FillWeight = 60
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    ' Under LR, column 8 gets weight 50 in place of the 60 set just above, and
                    ' column 9 takes 60 as the total column.
                    DataGridView1.Columns(8).FillWeight = 50
                    DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(9).FillWeight = 60
                    DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            ElseIf ph_bill = False And schem = False And gst = False And pro_sno And Autos = False Then
                ' IIf evaluates both strings and returns the second when carrage is set. The
                ' serial column then reads "Weight/Size" instead.
                DataGridView1.Columns(3).HeaderText = IIf(carrage = False, "Sr# / IME#", "Weight/Size")
                DataGridView1.Columns(4).HeaderText = "Rate"
                DataGridView1.Columns(5).HeaderText = "Disc"
                DataGridView1.Columns(6).HeaderText = "Disc%"
                DataGridView1.Columns(6).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(7).HeaderText = "Sale Rate"
                DataGridView1.Columns(8).HeaderText = "Total Amount"
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(8).FillWeight = 60
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(8).FillWeight = 50
                    DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(9).FillWeight = 60
                    DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                End If

            ElseIf ph_bill And gst = False Then
                ' Pharmacy billing without GST adds a formulation column at 3, so rate, scheme and
                ' discount shift one place right.
                DataGridView1.Columns(3).HeaderText = "Formulation"
                DataGridView1.Columns(4).HeaderText = "Rate"
                DataGridView1.Columns(5).HeaderText = "Schm"
                DataGridView1.Columns(6).HeaderText = "Disc"
                DataGridView1.Columns(7).HeaderText = "Disc%"
                DataGridView1.Columns(7).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(8).HeaderText = "T.P Rate"
                DataGridView1.Columns(9).HeaderText = "Total Amount"
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(8).FillWeight = 50
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(9).FillWeight = 60
                DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(9).FillWeight = 50
                    DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(10).FillWeight = 60
                    DataGridView1.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            ElseIf ph_bill And gst Then
                ' Pharmacy billing with GST has no percentage format here, so columns 7 to 9 keep
                ' numformat.
                DataGridView1.Columns(3).HeaderText = "Formulation"
                DataGridView1.Columns(4).HeaderText = "Rate"
                DataGridView1.Columns(5).HeaderText = "Disc"
                DataGridView1.Columns(6).HeaderText = "Sale Rate"
                DataGridView1.Columns(7).HeaderText = "Total GST"
                DataGridView1.Columns(8).HeaderText = "Inc GST (Rate)"
                DataGridView1.Columns(9).HeaderText = "Inc GST (Total)"
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                DataGridView1.Columns(8).FillWeight = 50
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(9).FillWeight = 60
                DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(9).FillWeight = 50
                    DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(10).FillWeight = 60
                    DataGridView1.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            ElseIf LR And Autos = False Then
                ' Reached only when none of the earlier conditions matched. Because LR is already
                ' true here, the nested If always runs and re-weights columns 8 and 9.
                DataGridView1.Columns(3).HeaderText = "Rate"
                DataGridView1.Columns(4).HeaderText = "Disc"
                DataGridView1.Columns(5).HeaderText = "Disc%"
                DataGridView1.Columns(5).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(6).HeaderText = "Sale Rate"
                DataGridView1.Columns(7).HeaderText = "PR"
                DataGridView1.Columns(8).HeaderText = "Total Amount"
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(8).FillWeight = 60
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(8).FillWeight = 50
                    DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(9).FillWeight = 60
                    DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            ElseIf ph_bill = False And Autos And gst = False Then
                ' The auto-parts layout replaces the qformat heading with "Qty" and uses column 3
                ' for the part number.
                DataGridView1.Columns(1).HeaderText = "Qty"
                DataGridView1.Columns(2).HeaderText = "Item Name and Make Type"
                DataGridView1.Columns(3).HeaderText = "Part No"
                DataGridView1.Columns(4).HeaderText = "Rate"
                DataGridView1.Columns(5).HeaderText = "Disc"
                DataGridView1.Columns(6).HeaderText = "Disc%"
                DataGridView1.Columns(6).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(7).HeaderText = "Sale Rate"
                DataGridView1.Columns(8).HeaderText = "Total Amount"
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(8).FillWeight = 60
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(8).FillWeight = 60
                    DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(9).FillWeight = 60
                    DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            ElseIf ph_bill = False And Autos And gst Then
                DataGridView1.Columns(1).HeaderText = "Qty"
                DataGridView1.Columns(2).HeaderText = "Item Name and Make Type"
                DataGridView1.Columns(3).HeaderText = "Part No"
                DataGridView1.Columns(4).HeaderText = "TP Rate"
                DataGridView1.Columns(5).HeaderText = "Disc"
                DataGridView1.Columns(6).HeaderText = "Ex.GST Value"
                DataGridView1.Columns(7).HeaderText = "Total GST"
                DataGridView1.Columns(8).HeaderText = " GST "
                DataGridView1.Columns(8).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(9).HeaderText = "Inc GST (Value)"
                ' "#0.0" shows the GST-inclusive value with one decimal, so 12.34 displays as 12.3
                ' whatever numformat says.
                DataGridView1.Columns(9).DefaultCellStyle.Format = "#0.0"
                DataGridView1.Columns(10).HeaderText = "Inc GST (Total)"
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(8).FillWeight = 50
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(9).FillWeight = 60
                DataGridView1.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                DataGridView1.Columns(10).FillWeight = 60
                DataGridView1.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    ' Under LR, column 10 drops from 60 to 50, and column 11 becomes the wide
                    ' final column.
                    DataGridView1.Columns(10).FillWeight = 50
                    DataGridView1.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(11).FillWeight = 60
                    DataGridView1.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            ElseIf schem Then
                ' Scheme layout for any remaining case with schem set. Columns 7 and 8 are
                ' weighted the same with or without LR.
                DataGridView1.Columns(3).HeaderText = "Rate"
                DataGridView1.Columns(4).HeaderText = "Schm"
                DataGridView1.Columns(5).HeaderText = "Disc"
                DataGridView1.Columns(6).HeaderText = "Disc%"
                DataGridView1.Columns(6).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(7).HeaderText = "Sale Rate"
                DataGridView1.Columns(7).FillWeight = 50
                DataGridView1.Columns(8).HeaderText = "Total Amount"
                DataGridView1.Columns(8).FillWeight = 60
                DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(7).FillWeight = 50
                    DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(8).FillWeight = 60
                    DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            Else
                ' Plain layout with seven data columns. With LR, column 7 narrows to 50 and column
                ' 8 is weighted 60.
                DataGridView1.Columns(3).HeaderText = "Rate"
                DataGridView1.Columns(4).HeaderText = "Disc"
                DataGridView1.Columns(5).HeaderText = "Disc%"
                DataGridView1.Columns(5).DefaultCellStyle.Format = "0 %"
                DataGridView1.Columns(6).HeaderText = "Sale Rate"
                DataGridView1.Columns(7).HeaderText = "Total Amount"
                DataGridView1.Columns(7).FillWeight = 60
                DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                If LR Then
                    DataGridView1.Columns(7).FillWeight = 50
                    DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView1.Columns(8).FillWeight = 60
                    DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            End If

            ' Runs only when every step above succeeded, since any exception jumps straight to the
            ' Catch.
            Qrcode()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub Read_advtax()
        Try
            For Each line As String In System.IO.File.ReadLines("D:\pellaBex.Software\AdvTax.txt")
                ' The text is compared as a number, so "0.00" also counts as empty. Text that is
                ' not a number throws, and the empty Catch ends the method.
                If txtadvtax.Text = 0 Then
                    txtadvtax.Text = line
                ElseIf txtadvhtax.Text = 0 Then
                    txtadvhtax.Text = line
                ElseIf txtfurtax.Text = 0 Then
                    txtfurtax.Text = line
                End If

            Next

            ' Each line overwrites desc_saletype, so the last line of the file wins. An empty file
            ' leaves the earlier value in place.
            For Each line As String In System.IO.File.ReadLines("D:\pellaBex.Software\Trans_Code.txt")
                desc_saletype = line
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' On Error Resume Next lets one failing statement skip ahead without stopping the later
        ' label updates.
        On Error Resume Next
        lbltime.Text = TimeOfDay
        ' While the grid holds more than one row, the bill status cannot be changed. Clearing the
        ' grid unlocks it on the next tick.
        If DataGridView1.Rows.Count > 1 Then
            cmbstatus.Enabled = False
        Else
            cmbstatus.Enabled = True
        End If
        ToolStripStatusLabel10.Text = Today.Date
        ' Toggling Visible on every tick makes the mode label blink for as long as its text names
        ' a mode.
        If lblbup.Text = "Bill Updating Mode" Then
            lblbup.Visible = Not lblbup.Visible
        End If
        If lblbup.Text = "Bill Refund Mode" Then
            lblbup.Visible = Not lblbup.Visible
        End If
        ' When reg_s is set the label text is replaced. If the label showed a mode, it toggles
        ' twice in that tick, and from the next tick only this branch blinks it.
        If reg_s Then
            lblbup.Text = "Software is not registered, Contact your administrator"
            lblbup.Visible = Not lblbup.Visible
        End If
    End Sub

    ''' <summary>
    ''' Looks at the first cell of the edited row. A code starting with a letter opens the search
    ''' grid, and one starting with a digit adds that item straight to the bill.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Try
            stext = String.Empty
            If e.RowIndex < 0 Then Exit Sub
            ' An empty cell holding Nothing throws on ToString, and the silent Catch treats it
            ' like a blank code.
            If DataGridView1.CurrentRow.Cells(0).Value.ToString = vbNullString Then Exit Sub
            stext = DataGridView1.CurrentRow.Cells(0).Value.ToString
            ' The string is narrowed to its first character. "A12" goes to the search, "123" is
            ' added directly, and any other leading character only clears stext.
            If Char.IsLetter(stext) Then
                DataGridView2.Visible = True
                Search()
                DataGridView2.Focus()
                Exit Sub
            ElseIf Char.IsDigit(stext) Then
                DataGridView2.Visible = False
                ' The code is passed with the fixed arguments 0, 1, 0 and "", the same pattern
                ' used elsewhere for a single scanned item.
                Add_bill(stext, 0, 1, 0, "")
                ' Which loader refreshes the grid depends on whether an existing bill is being
                ' updated.
                If update_bill = True Then Load_invoice() Else Load_bill()
                ' An empty bill leaves no current cell, which Mono's EndEdit still reads after this handler.
                If DataGridView1.CurrentCell Is Nothing Then DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                DataGridView1.Select()
            End If
            ' Resets stext so the next edit starts from an empty search text.
            stext = ""
        Catch ex As Exception


        End Try

    End Sub
    ''' <summary>
    ''' Adds every line of the recipe selected in the search grid to the bill, scaling each line's
    ''' quantity by a production quantity the user enters.
    ''' </summary>
    Sub Add_recipe_items()
        Try
            sqlstr = "Select * from [Recipe] where Recipe_Name = @Recipe_Name"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            ' Appending "" turns a Nothing cell into an empty string, so the parameter is never
            ' null.
            cmd.Parameters.AddWithValue("@Recipe_Name", DataGridView2.CurrentRow.Cells(1).Value & "")
            ' The command is built on cn before Connection() is called, and ExecuteReader then
            ' uses whatever state that leaves cn in.
            Connection()
            dr = cmd.ExecuteReader
            ' gplist is shared and cleared first, so only this recipe's rows are added.
            gplist.Clear()
            Dim gpl As gatepass
            Do While dr.Read
                gpl = New gatepass
                gpl.gatepass_code = dr("bcode").ToString
                gpl.gatepass_qty = dr("Qty")
                gpl.gatepass_amount = dr("Total")
                gplist.Add(gpl)
            Loop
            ' The reader is closed before the prompt and the Add_bill calls.
            dr.Close()
            cmd.Dispose()
            ' The reply is converted with CDec. Cancelling or typing a non-number throws, the
            ' Catch closes cn, and nothing is added.
            Dim grno As Decimal = CDec(InputBox("Enter Production order qty", "pellaBex.Net", 1))
            If gplist.Count > 0 Then
                For Each gp As gatepass In gplist
                    ' Quantity is the recipe quantity times the order quantity, so lines of 2 and
                    ' 0.5 with an order of 3 add 6 and 1.5. The total is passed unscaled.
                    Add_bill(gp.gatepass_code, 0, gp.gatepass_qty * grno, gp.gatepass_amount, "")
                Next
            End If
        Catch ex As Exception
            cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs Scroll_sale_pro every time any cell in the bill grid gains focus, including cells
    ''' reached by the keyboard.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Scroll_sale_pro()

    End Sub

    ''' <summary>
    ''' Both mouse handlers force full-row selection, so a click anywhere in a row selects the whole
    ''' line.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub

    Private Sub DataGridView1_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDown
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub

End Class
