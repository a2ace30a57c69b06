' Lists the users and lets the signed-in user edit one user's POS_Setting row of option flags
' through tick boxes. On load, Load_user fills the list and shows the signed-in user (uuser) in
' the labels, and Load_settings ticks the boxes from that user's row. Clicking a list entry shows
' that user instead. Button1 makes sure the row exists and then writes the flags in tiers by role:
' Administrator, everyone, and Power User. It then refreshes through POS_Settings and reopens the
' POS screen. Every method shares the module-level cmd, cn and dr, opening with Connection() and
' closing cn, so one reader must be closed before the next command runs.
Imports System.Data.SqlClient
Public Class frmcontrol
    ''' <summary>
    ''' Fills the option boxes from the POS_Setting row of temp_user. A Nothing name is sent as "".
    ''' A user without a row, and a NULL flag, is shown as the default row Button1 inserts (every
    ''' box unticked, Scale_Code 0), not with the states the boxes already had. A failure is shown.
    ''' </summary>
    Public Sub Load_settings(temp_user As String)
        Try
            ' When ufbr is True, chkfbr is ticked and locked. Nothing here unticks it when ufbr is
            ' False, and Button1 never saves it.
            If ufbr = True Then
                chkfbr.CheckState = CheckState.Checked
                chkfbr.Enabled = False
            End If
            Dim sSql As String = "Select * from [POS_Setting] where user_Name=@user"
            cmd = New SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@user", If(temp_user, ""))
            Connection()
            dr = cmd.ExecuteReader()
            ' The result of Read is not tested. HasRows decides every line below, so with no row
            ' each box falls to its Else branch.
            dr.Read()
            ' Each change of CheckState raises that box's CheckedChanged, so these lines also
            ' recolour boxes, set sDisc and self, and apply the exclusive pairs in line order.
            ' When both flags of a pair are 1, the later line wins: Rate_W=1 and Rate_R=1 leaves
            ' only chkRrate ticked. The same holds for Sales_rpt/Summary_rpt,
            ' Bill_Print/Bill_View, Disc_P/Disc_R and Carriage/Rider_charges.
            If dr.HasRows AndAlso dr("auto_Stock").Equals(True) Then chkstock.CheckState = CheckState.Checked Else chkstock.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Auto_Add").Equals(True) Then chkadd.CheckState = CheckState.Checked Else chkadd.CheckState = CheckState.Unchecked
            ' chksno is set before chkschem. With Serial_No and Schem both 1 and ph_bill False,
            ' chkschem's handler therefore unticks chkschem and shows its message.
            If dr.HasRows AndAlso dr("Serial_No").Equals(True) Then chksno.CheckState = CheckState.Checked Else chksno.CheckState = CheckState.Unchecked
            ' Several boxes read columns with other names: chkAutos↔PR, chkA5↔Dup_item,
            ' chkGstR↔Sales_rpt, ChkSMS↔Summary_rpt, chktoken↔FF_POS and chkphbill↔ff_token.
            ' Button1 writes back the same pairings, so change both places together.
            If dr.HasRows AndAlso dr("PR").Equals(True) Then chkAutos.CheckState = CheckState.Checked Else chkAutos.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Discount").Equals(True) Then chkdisc.CheckState = CheckState.Checked Else chkdisc.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Thermal_Receipt").Equals(True) Then chkthermal.CheckState = CheckState.Checked Else chkthermal.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("A4_Receipt").Equals(True) Then chkA4.CheckState = CheckState.Checked Else chkA4.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Dup_item").Equals(True) Then chkA5.CheckState = CheckState.Checked Else chkA5.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("GST").Equals(True) Then chkGst.CheckState = CheckState.Checked Else chkGst.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Schem").Equals(True) Then chkschem.CheckState = CheckState.Checked Else chkschem.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Self").Equals(True) Then chkself.CheckState = CheckState.Checked Else chkself.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("scale").Equals(True) Then chkscale.CheckState = CheckState.Checked Else chkscale.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Rate_W").Equals(True) Then chkWrate.CheckState = CheckState.Checked Else chkWrate.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Rate_R").Equals(True) Then chkRrate.CheckState = CheckState.Checked Else chkRrate.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Sales_rpt").Equals(True) Then chkGstR.CheckState = CheckState.Checked Else chkGstR.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Summary_rpt").Equals(True) Then ChkSMS.CheckState = CheckState.Checked Else ChkSMS.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Bill_Print").Equals(True) Then chkprint.CheckState = CheckState.Checked Else chkprint.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Bill_View").Equals(True) Then chkview.CheckState = CheckState.Checked Else chkview.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Disc_P").Equals(True) Then chkdiscp.CheckState = CheckState.Checked Else chkdiscp.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Disc_R").Equals(True) Then chkdiscr.CheckState = CheckState.Checked Else chkdiscr.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("FF_POS").Equals(True) Then chktoken.CheckState = CheckState.Checked Else chktoken.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("ff_token").Equals(True) Then chkphbill.CheckState = CheckState.Checked Else chkphbill.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Cost").Equals(True) Then chkcost.CheckState = CheckState.Checked Else chkcost.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Set_Qty").Equals(True) Then chksetqty.CheckState = CheckState.Checked Else chksetqty.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Carriage").Equals(True) Then chkcarriage.CheckState = CheckState.Checked Else chkcarriage.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("Rider_charges").Equals(True) Then chkrider.CheckState = CheckState.Checked Else chkrider.CheckState = CheckState.Unchecked
            If dr.HasRows AndAlso dr("jeweler_bill").Equals(True) Then chkjeweler.CheckState = CheckState.Checked Else chkjeweler.CheckState = CheckState.Unchecked
            ' A NULL Scale_Code gives "" here, because DBNull.ToString returns an empty string.
            ' Button1 later sends that text back as @code.
            TextBox1.Text = If(dr.HasRows, dr("scale_Code").ToString, "0")
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills ListBox1 with the user names, then shows the row for uuser in the four labels.
    ''' </summary>
    Public Sub Load_user()
        Try
            ListBox1.Items.Clear()
            ' Concatenating String.Empty yields the literal '', which leaves out users with an
            ' empty name. Under SQL comparison rules, NULL names drop out as well.
            Dim sSql As String = "Select [User_Name] from [user] where User_Name <> '" & String.Empty & "'"
            cmd = New SqlCommand(sSql, cn)
            Connection()
            dr = cmd.ExecuteReader()
            While dr.Read()
                ListBox1.Items.Add(dr("User_Name").ToString)
            End While
            ' The first reader is closed before the second ExecuteReader, because the connection
            ' holds one open reader at a time.
            cmd.Dispose()
            dr.Close()

            ' No Connection() call comes before this command; it runs on cn, which is still open
            ' from the first query.
            sSql = "Select * from [user] where User_Name =@user"
            cmd = New SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@user", If(uuser, ""))
            dr = cmd.ExecuteReader()

            ' If uuser has no row, dr("User_Name") throws. The catch below then closes cn without
            ' a message, and the labels keep their earlier text.
            dr.Read()
            lbllogin.Text = dr("User_Name").ToString
            lbluser.Text = dr("Name").ToString
            lblcounter.Text = dr("Counter").ToString
            lbllevel.Text = dr("level").ToString
            cmd.Dispose()
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    Private Sub frmcontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load_user runs first so the labels describe the signed-in user. Load_settings takes
        ' uuser directly rather than reading the labels.
        Load_user()
        Load_settings(uuser)
    End Sub

    ''' <summary>
    ''' Shows the clicked user in the labels and loads that user's flags. Clicking where there is no
    ''' item leaves SelectedItem Nothing, so ToString throws and the catch swallows the error
    ''' silently.
    ''' </summary>
    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click
        Try
            Dim sSql As String = "Select * from [user] where User_Name =@user"
            cmd = New SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@user", ListBox1.SelectedItem.ToString)
            Connection()
            dr = cmd.ExecuteReader()

            dr.Read()
            lbllogin.Text = dr("User_Name").ToString
            lbluser.Text = dr("Name").ToString
            lblcounter.Text = dr("Counter").ToString
            lbllevel.Text = dr("Level").ToString
            cmd.Dispose()
            dr.Close()
            cn.Close()
            ' cn is closed first because Load_settings opens its own connection through
            ' Connection() and closes cn when it finishes.
            Load_settings(lbllogin.Text)
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the boxes into the POS_Setting row of the user in lbllogin. It inserts a default row
    ''' if none exists, then runs up to three updates gated by the level and uname globals,
    ''' refreshes the settings, and reopens the POS screen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            FrmPOS.ToolStripcounter.Text = lblcounter.Text
            FrmPOS.ToolStripuser.Text = lbluser.Text
            FrmPOS.ToolStriplevel.Text = lbllevel.Text
            ' The existence check, the default insert and the updates below all use lbllogin, the
            ' user picked in the list; the new row takes the level and counter shown for him.
            Dim sSql As String = "Select * from [POS_Setting] where User_Name =@user"
            cmd = New SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@user", lbllogin.Text)
            Connection()
            dr = cmd.ExecuteReader()
            ' With no row, a default row is inserted. Cust_Name gets '', Manger gets 20,
            ' Scale_Code gets 0, and every other flag gets the text 'False', which SQL Server
            ' turns into bit 0. There are 42 columns and 42 values in matching order, so any
            ' column you add needs a value at the same position.
            If dr.Read() = False Then
                ' The reader must be closed before the insert can run on the same connection.
                cmd.Dispose()
                dr.Close()
                sSql = "Insert Into[POS_Setting] ([user_name]," &
                  "[Level],[Counter],[auto_add],[Serial_No],[Cust_Name],[Discount],[Thermal_Receipt]," &
                  "[A4_Receipt],[Dup_item],[GST],[Schem],[Disc_P],[Disc_R],[Rate_W],[Rate_R],[GST_R]," &
                  "[GST_P],[Bill_Print],[Bill_View],[Manger],[Cash],[SMS],[vfd],[View_Code],[Urdu_Bill]," &
                  "[Self],[FBR],[D_Search],[Scale],[Scale_Code],[Cost],[Set_Qty],[Carriage],[Rider_Charges],[Sales_rpt]," &
                  "[Summary_rpt],[ff_token],[FF_POS],[PR],[auto_Stock],[jeweler_bill])" &
                  "Values(@user,@level,@counter,'" & False & "','" & False & "','" &
                  "','" & False & "','" & False & "','" & False & "','" & False & "','" & False & "','" & False & "','" &
                   False & "','" & False & "','" & False & "','" & False & "','" & False & "','" & False & "','" & False & "','" &
                  False & "'," & 20 & ",'" & False & "','" & False & "','" & False & "','" & False & "','" & False & "','" & False & "','" &
                    False & "','" & False & "','" & False & "'," & 0 & ",'" & False & "','" & False & "','" & False & "','" &
                    False & "','" & False & "','" & False & "','" & False & "','" & False & "','" & False & "','" & False & "','" & False & "')"
                cmd = New SqlCommand(sSql, cn)
                cmd.Parameters.AddWithValue("@user", lbllogin.Text)
                cmd.Parameters.AddWithValue("@level", lbllevel.Text)
                cmd.Parameters.AddWithValue("@counter", lblcounter.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            End If
            ' On the path where the row exists, the reader is still open and is closed here. On
            ' the insert path this repeats the earlier close.
            cmd.Dispose()
            dr.Close()
            ' This tests the level global, not lbllevel. Of the six columns below, only auto_stock
            ' and Discount are unique to administrators. The next update writes the other four
            ' from the same boxes anyway.
            If level = "Administrator" Then
                ' Each flag is written as the CheckState's number, 1 or 0, which the bit column takes.
                sSql = "Update [POS_Setting] SET[auto_stock]='" & Convert.ToString(chkstock.CheckState) & "'," &
       "[auto_Add]='" & Convert.ToString(chkadd.CheckState) & "',[Serial_No]='" &
         Convert.ToString(chksno.CheckState) & "',[Discount]='" & Convert.ToString(chkdisc.CheckState) & "'," &
         "[Carriage]='" & Convert.ToString(chkcarriage.CheckState) & "',[Rider_charges]='" & Convert.ToString(chkrider.CheckState) & "' where User_name =@login"
                cmd = New SqlCommand(sSql, cn)
                cmd.Parameters.AddWithValue("@login", lbllogin.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            End If
            ' Runs for every user. It leaves out auto_stock and Discount, so a non-administrator's
            ' changes to chkstock and chkdisc are not stored. It also leaves out FF_POS, ff_token
            ' and PR. Scale_Code is passed as the text in TextBox1.
            sSql = "Update [POS_Setting] SET[auto_Add]='" & Convert.ToString(chkadd.CheckState) & "',[Serial_No]='" &
         Convert.ToString(chksno.CheckState) & "',[Thermal_Receipt]='" & Convert.ToString(chkthermal.CheckState) & "'," &
     "[A4_Receipt]='" & Convert.ToString(chkA4.CheckState) & "',[Dup_item]='" & Convert.ToString(chkA5.CheckState) & "'," &
     "[GST]='" & Convert.ToString(chkGst.CheckState) & "',[Schem]='" & Convert.ToString(chkschem.CheckState) & "'," &
     "[Disc_P]='" & Convert.ToString(chkdiscp.CheckState) & "',[Disc_R]='" & Convert.ToString(chkdiscr.CheckState) & "'," &
     "[self]='" & Convert.ToString(chkself.CheckState) & "',[scale]='" & Convert.ToString(chkscale.CheckState) & "',[Scale_Code]=@code,[Rate_W]='" & Convert.ToString(chkWrate.CheckState) & "'," &
     "[Rate_R]='" & Convert.ToString(chkRrate.CheckState) & "',[Sales_rpt]='" & Convert.ToString(chkGstR.CheckState) & "'," &
     "[Summary_rpt]='" & Convert.ToString(ChkSMS.CheckState) & "',[Bill_Print]='" & Convert.ToString(chkprint.CheckState) & "',[Bill_View]='" & Convert.ToString(chkview.CheckState) & "'," &
      "[Cost]='" & Convert.ToString(chkcost.CheckState) & "',[Set_Qty]='" & Convert.ToString(chksetqty.CheckState) & "',[Carriage]='" & Convert.ToString(chkcarriage.CheckState) & "',[Rider_charges]='" & Convert.ToString(chkrider.CheckState) & "'" &
        ",[jeweler_bill]='" & Convert.ToString(chkjeweler.CheckState) & "' where User_name =@login"
            cmd = New SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@code", TextBox1.Text)
            cmd.Parameters.AddWithValue("@login", lbllogin.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            If uname = "Power User" Then
                ' This update has no WHERE clause, so it sets these three flags on every row in
                ' POS_Setting, not only on the row for lbllogin.
                sSql = "Update [POS_Setting] Set [FF_POS]='" & Convert.ToString(chktoken.CheckState) & "',[ff_token]='" & Convert.ToString(chkphbill.CheckState) & "',[PR]='" & Convert.ToString(chkAutos.CheckState) & "'"
                cmd = New SqlCommand(sSql, cn)
                cmd.ExecuteNonQuery()

            End If
            MsgBox("User Settings update successfully", MsgBoxStyle.Information)
            cmd.Dispose()
            cn.Close()
            ' Apostrophes are doubled so the literal stays intact; a login of a'b becomes 'a''b'.
            POS_Settings("Select * from [POS_Setting] where user_Name ='" & lbllogin.Text.Replace("'", "''") & "'")
            ' This form is closed first. Then whichever POS screen ffpos selects is closed and
            ' shown again.
            Me.Close()
            If ffpos = False Then
                FrmPOS.Close()
                FrmPOS.Show()
            Else
                FF_POS.Close()
                FF_POS.Show()
            End If

        Catch ex As Exception
            ' Each insert and update has already run on its own, so the steps that finished before
            ' a failure stay written.
            MsgBox(ex.Message)
            cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Every handler below colours its box Aquamarine when ticked and Silver when unticked, whether
    ''' the change comes from a click or from Load_settings.
    ''' </summary>
    Private Sub chkstock_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkstock.CheckedChanged
        If chkstock.Checked = True Then
            chkstock.BackColor = Drawing.Color.Aquamarine
        Else
            chkstock.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Rate_W and Rate_R exclude each other. Unticking chkRrate raises its handler, which turns it
    ''' Silver.
    ''' </summary>
    Private Sub chkWrate_CheckedChanged(sender As Object, e As EventArgs) Handles chkWrate.CheckedChanged
        If chkWrate.Checked = True Then
            chkRrate.Checked = False
            chkWrate.BackColor = Drawing.Color.Aquamarine
        Else
            chkWrate.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkRrate_CheckedChanged(sender As Object, e As EventArgs) Handles chkRrate.CheckedChanged
        If chkRrate.Checked = True Then
            chkWrate.Checked = False
            chkRrate.BackColor = Drawing.Color.Aquamarine
        Else
            chkRrate.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' chkGstR (Sales_rpt) and ChkSMS (Summary_rpt) exclude each other, in the same way as the rate
    ''' pair.
    ''' </summary>
    Private Sub chkGstR_CheckedChanged(sender As Object, e As EventArgs) Handles chkGstR.CheckedChanged
        If chkGstR.Checked = True Then
            ChkSMS.Checked = False
            chkGstR.BackColor = Drawing.Color.Aquamarine
        Else
            chkGstR.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub ChkSMS_CheckedChanged(sender As Object, e As EventArgs) Handles ChkSMS.CheckedChanged
        If ChkSMS.Checked = True Then
            chkGstR.Checked = False
            ChkSMS.BackColor = Drawing.Color.Aquamarine
        Else
            ChkSMS.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' chkprint and chkview exclude each other. Whichever is ticked last stays ticked.
    ''' </summary>
    Private Sub chkprint_CheckedChanged(sender As Object, e As EventArgs) Handles chkprint.CheckedChanged
        If chkprint.Checked = True Then
            chkview.Checked = False
            chkprint.BackColor = Drawing.Color.Aquamarine
        Else
            chkprint.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkview_CheckedChanged(sender As Object, e As EventArgs) Handles chkview.CheckedChanged
        If chkview.Checked = True Then
            chkprint.Checked = False
            chkview.BackColor = Drawing.Color.Aquamarine
        Else
            chkview.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkadd_CheckedChanged(sender As Object, e As EventArgs) Handles chkadd.CheckedChanged
        If chkadd.Checked = True Then
            chkadd.BackColor = Drawing.Color.Aquamarine
        Else
            chkadd.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' chksno cannot be ticked while chkschem is ticked. The box is unticked again, and its colour
    ''' is left as it was.
    ''' </summary>
    Private Sub chksno_CheckedChanged(sender As Object, e As EventArgs) Handles chksno.CheckedChanged
        If chkschem.Checked = True Then
            MsgBox("Product serial option not allow", MsgBoxStyle.Exclamation)
            chksno.Checked = False
        Else
            If chksno.Checked = True Then
                chksno.BackColor = Drawing.Color.Aquamarine

            Else
                chksno.BackColor = Drawing.Color.Silver
            End If
        End If
    End Sub

    Private Sub chkthermal_CheckedChanged(sender As Object, e As EventArgs) Handles chkthermal.CheckedChanged
        If chkthermal.Checked = True Then
            chkthermal.BackColor = Drawing.Color.Aquamarine
        Else
            chkthermal.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkA4_CheckedChanged(sender As Object, e As EventArgs) Handles chkA4.CheckedChanged
        If chkA4.Checked = True Then
            chkA4.BackColor = Drawing.Color.Aquamarine
        Else
            chkA4.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkA5_CheckedChanged(sender As Object, e As EventArgs) Handles chkA5.CheckedChanged
        If chkA5.Checked = True Then
            chkA5.BackColor = Drawing.Color.Aquamarine
        Else
            chkA5.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkGst_CheckedChanged(sender As Object, e As EventArgs) Handles chkGst.CheckedChanged
        If chkGst.Checked = True Then
            chkGst.BackColor = Drawing.Color.Aquamarine
        Else
            chkGst.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' chkschem is refused while chksno is ticked, unless ph_bill is True. Together with chksno's
    ''' handler, this keeps both from being ticked unless ph_bill is set.
    ''' </summary>
    Private Sub chkschem_CheckedChanged(sender As Object, e As EventArgs) Handles chkschem.CheckedChanged
        If chksno.Checked = True And ph_bill = False Then
            chkschem.Checked = False
            MsgBox("Scheme option not allow", MsgBoxStyle.Exclamation)
        Else
            If chkschem.Checked = True Then
                chkschem.BackColor = Drawing.Color.Aquamarine

            Else
                chkschem.BackColor = Drawing.Color.Silver
            End If
        End If
    End Sub

    ''' <summary>
    ''' sDisc follows the box at once, before any save. Load_settings also changes sDisc whenever it
    ''' shows another user.
    ''' </summary>
    Private Sub chkdisc_CheckedChanged(sender As Object, e As EventArgs) Handles chkdisc.CheckedChanged
        If chkdisc.Checked = True Then
            chkdisc.BackColor = Drawing.Color.Aquamarine
            sDisc = True
        Else
            chkdisc.BackColor = Drawing.Color.Silver
            sDisc = False
        End If
    End Sub

    ''' <summary>
    ''' self follows the box at once, just as sDisc does above, including during Load_settings.
    ''' </summary>
    Private Sub chkself_CheckedChanged(sender As Object, e As EventArgs) Handles chkself.CheckedChanged
        If chkself.Checked = True Then
            chkself.BackColor = Drawing.Color.Aquamarine
            self = True
        Else
            chkself.BackColor = Drawing.Color.Silver
            self = False
        End If
    End Sub

    Private Sub chkscale_CheckedChanged(sender As Object, e As EventArgs) Handles chkscale.CheckedChanged
        If chkscale.Checked = True Then
            chkscale.BackColor = Drawing.Color.Aquamarine
        Else
            chkscale.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Assigning False to CheckState converts to Unchecked (0). chkdiscr's own handler would also
    ''' turn it Silver.
    ''' </summary>
    Private Sub chkdiscp_CheckedChanged(sender As Object, e As EventArgs) Handles chkdiscp.CheckedChanged
        If chkdiscp.Checked = True Then
            chkdiscp.BackColor = Drawing.Color.Aquamarine
            chkdiscr.CheckState = False
            chkdiscr.BackColor = Drawing.Color.Silver
        Else
            chkdiscp.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkdiscr_CheckedChanged(sender As Object, e As EventArgs) Handles chkdiscr.CheckedChanged
        If chkdiscr.Checked = True Then
            chkdiscr.BackColor = Drawing.Color.Aquamarine
            chkdiscp.CheckState = False
            chkdiscp.BackColor = Drawing.Color.Silver
        Else
            chkdiscr.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' The box recolours only for a Power User, the same condition under which Button1 saves
    ''' chktoken. For other users the tick changes but the colour does not.
    ''' </summary>
    Private Sub chktoken_CheckedChanged(sender As Object, e As EventArgs) Handles chktoken.CheckedChanged
        If uname = "Power User" Then
            If chktoken.Checked = True Then
                chktoken.BackColor = Drawing.Color.Aquamarine
            Else
                chktoken.BackColor = Drawing.Color.Silver
            End If
        End If
    End Sub

    Private Sub chkphbill_CheckedChanged(sender As Object, e As EventArgs) Handles chkphbill.CheckedChanged
        If chkphbill.Checked = True Then
            chkphbill.BackColor = Drawing.Color.Aquamarine
        Else
            chkphbill.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' The box recolours only when the counter global equals "None"; otherwise the colour stays
    ''' unchanged.
    ''' </summary>
    Private Sub chkcost_CheckedChanged(sender As Object, e As EventArgs) Handles chkcost.CheckedChanged
        If counter = "None" Then
            If chkcost.Checked = True Then
                chkcost.BackColor = Drawing.Color.Aquamarine
            Else
                chkcost.BackColor = Drawing.Color.Silver
            End If
        End If
    End Sub

    Private Sub chksetqty_CheckedChanged(sender As Object, e As EventArgs) Handles chksetqty.CheckedChanged
        If chksetqty.Checked = True Then
            chksetqty.BackColor = Drawing.Color.Aquamarine
        Else
            chksetqty.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' chkcarriage and chkrider exclude each other. Both tiers of Button1's update store the pair.
    ''' </summary>
    Private Sub chkcarriage_CheckedChanged(sender As Object, e As EventArgs) Handles chkcarriage.CheckedChanged
        If chkcarriage.Checked = True Then
            chkcarriage.BackColor = Drawing.Color.Aquamarine
            chkrider.BackColor = Drawing.Color.Silver
            chkrider.Checked = False
        Else
            chkcarriage.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkrider_CheckedChanged(sender As Object, e As EventArgs) Handles chkrider.CheckedChanged
        If chkrider.Checked = True Then
            chkrider.BackColor = Drawing.Color.Aquamarine
            chkcarriage.BackColor = Drawing.Color.Silver
            chkcarriage.Checked = False
        Else
            chkrider.BackColor = Drawing.Color.Silver
        End If
    End Sub

    Private Sub chkAutos_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutos.CheckedChanged
        If chkAutos.Checked = True Then
            chkAutos.BackColor = Drawing.Color.Aquamarine
        Else
            chkAutos.BackColor = Drawing.Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Reloads using lbllogin, not SelectedItem, so it loads whichever user the labels currently
    ''' show. ListBox1_Click is what moves the labels to the selected user.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Load_settings(lbllogin.Text)
    End Sub

    ''' <summary>
    ''' chkjeweler is stored as jeweler_bill by Button1's update for every user.
    ''' </summary>
    Private Sub Chkjeweler_CheckedChanged(sender As Object, e As EventArgs) Handles chkjeweler.CheckedChanged
        If chkjeweler.Checked = True Then
            chkjeweler.BackColor = Drawing.Color.Aquamarine
        Else
            chkjeweler.BackColor = Drawing.Color.Silver
        End If
    End Sub
End Class
