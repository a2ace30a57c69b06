' Shared state and helpers for a Windows Forms point-of-sale app, built on one main SQL Server
' connection (cn), a secondary one (scn) and an OLE DB one (cnn). Read_dbpath must run before Dbs,
' because Dbs builds cn's connection string from the server fields that Read_dbpath fills. After
' that, Connection opens cn on demand, and each query method replaces the shared cmd and dr, then
' closes cn. User_privilege and POS_Settings load the module-wide Boolean flags that forms read,
' and Qtydeduction and Qtyplus adjust stock by branch. Because cmd, dr and cn are shared, these
' calls must not overlap: one method replaces cmd or closes cn while another may still be using
' them.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Mail
Module condb
    ''' <summary>
    ''' Each method that queries cn assigns a new SqlCommand here, so the object a previous caller
    ''' held is no longer the one in cmd.
    ''' </summary>
    Public cmd As New SqlCommand
    Public scmd As New SqlCommand
    Public adp As New SqlDataAdapter
    Public cmdd As New OleDbCommand
    Public adpp As New OleDbDataAdapter
    ''' <summary>
    ''' dr is the single shared reader. SqlClient allows only one open reader per connection by
    ''' default, so dr must be closed before another ExecuteReader runs on cn.
    ''' </summary>
    Public dr, sdr As SqlDataReader
    Public drr As OleDbDataReader
    ''' <summary>
    ''' DecodeBase64_reg compares the registration text box with this exact string before decoding
    ''' it.
    ''' </summary>
    Public key As String = "REG_KEY_PLACEHOLDER"
    ''' <summary>
    ''' User_privilege looks up uuser and skips all flag loading when counter is "None", so both
    ''' must be set before it runs.
    ''' </summary>
    Public uname, level, counter, branch, uuser, fbrtype, Saletype, sanrioid, alter_dpath As String
    Public qformat As String = "Qty"
    Public numformat As String = "0"
    ''' <summary>
    ''' cn's ConnectionString is set by Dbs and the connection is opened lazily by Connection. Most
    ''' methods close cn again after a single operation.
    ''' </summary>
    Public cn As New SqlConnection
    Public cnn As New OleDbConnection
    ''' <summary>
    ''' scn only gets a connection string in Dbs's local branch, and only when onlinedb is filled
    ''' and the internet check passes.
    ''' </summary>
    Public scn As New SqlConnection
    Public urpk As Boolean
    ''' <summary>
    ''' Read_dbpath fills the four online fields in file-line order. Server_Status equal to "Cloud"
    ''' makes Dbs use them for cn.
    ''' </summary>
    Public server_host, server_online, onlinedb, onlineuser, onlinepwd, Server_Status, s_no, comments, clt_name As String
    Public close_POS, update_bill As Boolean
    Public ship, v_mtr As String
    Public gplist As New List(Of gatepass)
    Public srn As Integer
    Public default_printer As String
    Public titlename, titleaddress, contact, scale_qty As String
    Public s_code As Integer
    ''' <summary>
    ''' Reg and Trial_verion set reg_s to True when registration fails. Nothing in this module sets
    ''' it back to False.
    ''' </summary>
    Public reg_s As Boolean
    Public POS_ID As String
    Public ratelist, LR As Boolean
    Public token_key As String
    Public online_order, whatsapp_open As Boolean
    ''' <summary>
    ''' POS_Settings loads these shop-wide options, except for those it does not touch, such as
    ''' dup_item, which keep their prior values.
    ''' </summary>
    Public auto_Stock, auto_add, pro_sno, Autos, Disc, dup_item, thrml_rcp, A4_rcp, A5_rcp, gst, schem, auto_del, ucost, setqty, quote, sDisc, self, bprint, bview, Summary_rpt, Sales_rpt, wprice, rprice, ufbr, dup_bill, refund, scale_code, Disc_R, Disc_P, ph_bill, ffpos, carrage, rd_charges, jeweller_bill As Boolean
    ''' <summary>
    ''' User_privilege loads these per-user rights from the [User] row of the logged-in user.
    ''' </summary>
    Public ucontrol, upos, uaccount, add_pro, list_view, udisc, add_client, add_supplier, ustock, sreport, Edit_bill, ubarcode, Del_pro, edit_pro, uoption, user_setting, s_rate, urefund As Boolean
    ''' <summary>
    ''' Reports only whether some network interface is up, not whether the internet is reachable;
    ''' CheckForInternetConnection tests that.
    ''' </summary>
    Function IsNetworkAvailable() As Boolean
        Return NetworkInterface.GetIsNetworkAvailable()
    End Function
    ''' <summary>
    ''' Opens cn only when its state is exactly Closed, so calling this again while cn is open does
    ''' nothing. Errors are shown rather than rethrown, so the caller's next ExecuteReader or
    ''' ExecuteNonQuery fails on the closed connection and lands in its own Catch.
    ''' </summary>
    Public Sub Connection()
        Try
            If (cn.State = ConnectionState.Closed) Then
                cn.Open()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as Connection, but for scn. Opening fails if Dbs never gave scn a connection
    ''' string.
    ''' </summary>
    Public Sub Sconnection()
        Try
            If (scn.State = ConnectionState.Closed) Then
                scn.Open()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub
    ''' <summary>
    ''' Has no Try, so any open failure propagates to the caller.
    ''' </summary>
    Public Sub Connection_old()

        If (cnn.State = ConnectionState.Closed) Then
            cnn.Open()
        End If


    End Sub

    ''' <summary>
    ''' Loads the permission flags of the user named in uuser from the first matching row; a NULL
    ''' flag is no right. If no row matches, or counter is "None", the flags keep their previous
    ''' values. A failure is shown and leaves no right granted.
    ''' </summary>
    Public Sub User_privilege()
        Try
            Dim str As String = "Select * from [User] where User_Name = @User_Name"
            cmd = New SqlCommand(str, cn)
            cmd.Parameters.AddWithValue("@User_Name", If(uuser, ""))
            condb.Connection()
            ' The reader must be closed before cn serves another command; both exit paths below
            ' close it.
            dr = cmd.ExecuteReader

            ' The result of Read is ignored and HasRows decides instead. When a row exists, the
            ' first row is the one read.
            dr.Read()
            If dr.HasRows Then


                ' If counter is Nothing, ToString throws; the Catch shows it and takes every right away.
                If counter.ToString() <> "None" Then
                    ' Equals on the boxed column value is False for DBNull and for any value that
                    ' is not the Boolean True, such as an integer 1, so only a true bit grants the
                    ' right.
                    If dr("POS").Equals(True) Then
                        upos = True
                    Else
                        upos = False
                    End If
                    If dr("Control").Equals(True) Then
                        ucontrol = True
                    Else
                        ucontrol = False
                    End If

                    If dr("Bill_Edit").Equals(True) Then
                        Edit_bill = True
                    Else
                        Edit_bill = False
                    End If

                    If dr("Set_Rate").Equals(True) Then
                        s_rate = True
                    Else
                        s_rate = False
                    End If


                    If dr("Refund").Equals(True) Then
                        urefund = True
                    Else
                        urefund = False
                    End If

                    If dr("Discount").Equals(True) Then
                        udisc = True
                    Else
                        udisc = False
                    End If

                    If dr("Add_Pro").Equals(True) Then
                        add_pro = True
                    Else
                        add_pro = False
                    End If
                    If dr("Del_pro").Equals(True) Then
                        Del_pro = True
                    Else
                        Del_pro = False
                    End If
                    If dr("Edit_pro").Equals(True) Then
                        edit_pro = True
                    Else
                        edit_pro = False
                    End If
                    If dr("List_View").Equals(True) Then
                        list_view = True
                    Else
                        list_view = False
                    End If
                    If dr("Client").Equals(True) Then
                        add_client = True
                    Else
                        add_client = False
                    End If
                    If dr("Supplier").Equals(True) Then
                        add_supplier = True
                    Else
                        add_supplier = False
                    End If

                    If dr("Account").Equals(True) Then
                        uaccount = True
                    Else
                        uaccount = False
                    End If


                    If dr("Reports").Equals(True) Then
                        sreport = True
                    Else
                        sreport = False
                    End If

                    If dr("User_Settings").Equals(True) Then
                        user_setting = True
                    Else
                        user_setting = False
                    End If
                    If dr("Barcode").Equals(True) Then
                        ubarcode = True
                    Else
                        ubarcode = False
                    End If
                    If dr("Stock").Equals(True) Then
                        ustock = True
                    Else
                        ustock = False
                    End If
                    If dr("options").Equals(True) Then
                        uoption = True
                    Else
                        uoption = False
                    End If


                    ' Button3 is disabled here but never re-enabled, so once disabled it stays
                    ' disabled until something outside this method enables it.
                    If add_pro = False Then
                        Frmmain.Button3.Enabled = False
                    End If

                    ' Summary is disabled for every user whose row matched, whatever their flags.
                    Frmmain.Summary.Enabled = False

                    ' cmd is disposed only on this path; on the other paths it is simply replaced
                    ' by the next caller.
                    cmd.Dispose()
                End If

            End If
            ' The reader is closed before the connection, which is the order the shared dr and cn
            ' need.
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            ' Every right is cleared on failure, including rights that were granted before the
            ' exception was thrown.
            upos = False : ucontrol = False : Edit_bill = False : s_rate = False : urefund = False : udisc = False
            add_pro = False : Del_pro = False : edit_pro = False : list_view = False : add_client = False : add_supplier = False
            uaccount = False : sreport = False : user_setting = False : ubarcode = False : ustock = False : uoption = False
            MsgBox(ex.Message, vbCritical)
        End Try

    End Sub
    ''' <summary>
    ''' Fills the first empty slot of server_online, onlinedb, onlineuser and onlinepwd with each
    ''' line in turn. VB treats Nothing = "" as True, so unset fields count as empty. A blank line
    ''' writes "" into a slot, leaving it empty for the next line. Lines after the fourth filled
    ''' slot are ignored. Example: lines srv, db, u, p, x give server_online=srv, onlinedb=db,
    ''' onlineuser=u, onlinepwd=p, and x is dropped. A second call with all four fields already
    ''' filled changes nothing.
    ''' </summary>
    Public Sub Read_dbpath()
        Try

            If File.Exists("D:\pellaBex.Software\Serverid.txt") Then


                ' ReadLines streams the file lazily, and an I/O error during enumeration is caught
                ' below and shown.
                For Each line As String In System.IO.File.ReadLines("D:\pellaBex.Software\Serverid.txt")
                    If server_online = "" Then
                        server_online = line
                        server_host = server_online
                    ElseIf onlinedb = "" Then
                        onlinedb = line
                    ElseIf onlineuser = "" Then
                        onlineuser = line
                    ElseIf onlinepwd = "" Then
                        onlinepwd = line
                    End If
                Next

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Any exception during the request returns False, and the call blocks until the response
    ''' arrives or WebClient times out.
    ''' </summary>
    Public Function CheckForInternetConnection() As Boolean
        Try

            Using client = New WebClient()
                Using stream = client.OpenRead("https://www.google.com")
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function

    Public Sub Dbs()
        Try
            ' ConnectionString can only be changed while the connection is closed, so cn is closed
            ' first.
            cn.Close()

            cn.ConnectionString = Nothing
            If Server_Status = "Cloud" Then
                ' Cloud mode builds cn from the four values Read_dbpath read. Empty values produce
                ' a string that only fails later, when Connection opens cn.
                cn.ConnectionString = ("Server=" + server_online + ";Initial Catalog=" + onlinedb + ";Integrated Security=False;UId=" + onlineuser + ";Password=" + onlinepwd + "")

            Else
                ' Local mode always targets the fixed local server and catalog regardless of the
                ' file's values.
                cn.ConnectionString = ("Server=" & "pos-server" & ";Initial Catalog=" & "posdbase" & ";Integrated Security=False;UId=" & "sa" & ";Password=" & "DB_PASSWORD_PLACEHOLDER" + "")
                ' And evaluates both operands, so the web request in CheckForInternetConnection
                ' runs even when onlinedb is empty. If the check fails, scn keeps whatever
                ' connection string it had before.
                If onlinedb <> String.Empty And CheckForInternetConnection() = True Then
                    scn.ConnectionString = ("Server=" & "w1.sqlhost.example" & ";Initial Catalog=" & onlinedb & ";Integrated Security=False;UId=" & onlineuser & ";Password=" & onlinepwd + "")
                End If
            End If
        Catch ex As Exception
            ' Any failure here ends the whole application after the message is shown.
            MsgBox("Server Database Not Found", vbExclamation + vbOKOnly, "Connecting Error")
            End
        End Try

    End Sub
    ''' <summary>
    ''' Tests each character on its own and keeps it if IsNumeric accepts it. A lone "." or "$" is
    ''' not numeric, so "100.00$" yields "10000" and the decimal point is lost. A Nothing value
    ''' throws on Length.
    ''' </summary>
    Function GetNumeric(ByVal value As String) As String
        ' value = 100.00$

        Dim output As New StringBuilder
        For i As Integer = 0 To value.Length - 1

            If IsNumeric(value(i)) Then  ' check if it is number
                output.Append(value(i))
            End If

        Next

        Return output.ToString
    End Function
    Public Sub Dbs_old(ByVal dpath As String)
        Try

            cnn.Close()
            cnn.ConnectionString = Nothing
            ' Builds a Jet OLE DB string for the file at dpath. The connection is not opened here;
            ' Connection_old does that.
            cnn.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dpath & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")

        Catch ex As Exception
            MsgBox("Old Server Disconnected", vbExclamation + vbOKOnly, "Connecting Error")
            End
        End Try

    End Sub
    Public Sub Qtydeduction(ByVal less_Qty As Integer, ByVal less_schm As Integer, ByVal pcode As String)
        Try
            '***************Qty Condition for Branches and Bill Holding**********************
            Dim qry As String
            If Frmmain.lblbranch.Text = "Branch1" Then

                If schem = True Then
                    ' The Schem column is adjusted only when the schem setting is on; otherwise
                    ' less_schm is ignored.
                    qry = "Update [Product] Set [Qty1]=[Qty1] - " & less_Qty & ",[Schem]=[Schem] - " & less_schm & " where BCode = @pcode"
                Else
                    qry = "Update [Product] Set [Qty1]=[Qty1] - " & less_Qty & " where Bcode = @pcode"

                End If


            ElseIf Frmmain.lblbranch.Text = "Branch2" Then

                If schem = True Then
                    qry = "Update [Product] Set [Qty2]=[Qty2] - " & less_Qty & ",[Schem]=[Schem] - " & less_schm & " where BCode = @pcode"
                Else
                    qry = "Update [Product] Set [Qty2]=[Qty2] - " & less_Qty & " where Bcode = @pcode"
                End If
            ElseIf Frmmain.lblbranch.Text = "Branch3" Then

                If schem = True Then
                    qry = "Update [Product] Set [Qty3]=[Qty3] - " & less_Qty & ",[Schem]=[Schem] - " & less_schm & " where BCode = @pcode"
                Else
                    qry = "Update [Product] Set [Qty3]=[Qty3] - " & less_Qty & " where Bcode = @pcode"
                End If
            Else

                If FrmPOS.chktrd.Checked Then
                    qry = "Update [Bill_Hold] Set [Qty]=[Qty] - " & less_Qty & " where Bcode = @pcode"
                ElseIf FrmPOS.cmbrefund.Text = "Damage" Then
                    ' IIF turns a NULL Qty4 into 0 before subtracting. In the other branches a
                    ' NULL column stays NULL, because NULL minus a number is NULL.
                    qry = "Update [Product] Set[Qty4]=IIF([Qty4] IS Null,0,[Qty4]) - " & less_Qty & " where BCode = @pcode"
                ElseIf FrmPOS.cmbrefund.Text = "Expire" Then
                    qry = "Update [Product] Set[Qty5]=IIF([Qty5] IS Null,0,[Qty5]) - " & less_Qty & " where BCode = @pcode"
                Else

                    If schem = True Then
                        qry = "Update [Product] Set [Qty]=[Qty] - " & less_Qty & ",[Schem]=[Schem] - " & less_schm & " where BCode = @pcode"
                    Else
                        qry = "Update [Product] Set [Qty]=[Qty] - " & less_Qty & " where BCode = @pcode"
                    End If
                End If
            End If

            ' The quantities are Integers, so the SQL text only gains digits and a sign. A
            ' negative less_Qty gives "- -3", which adds 3. The product code goes in as a
            ' parameter.
            cmd = New SqlCommand(qry, cn)
            cmd.Parameters.AddWithValue("@pcode", If(pcode, ""))
            condb.Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' cn is closed after each update, so every call reopens it through Connection.
            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Mirrors Qtydeduction's branch choice with addition. With the same arguments and unchanged
    ''' form state, it reverses a Qtydeduction call.
    ''' </summary>
    Public Sub Qtyplus(ByVal plus_Qty As Integer, ByVal plus_schm As Integer, ByVal pcode As String)
        Try
            '***************Qty Condition for Branches and Bill Holding**********************
            Dim qry As String
            If Frmmain.lblbranch.Text = "Branch1" Then

                If schem = True Then
                    qry = "Update [Product] Set[Qty1]=[Qty1] + " & plus_Qty & ",[Schem]=[Schem] + " & plus_schm & " where BCode = @pcode"
                Else
                    qry = "Update [Product] Set[Qty1]=[Qty1] + " & plus_Qty & " where BCode = @pcode"
                End If
            ElseIf Frmmain.lblbranch.Text = "Branch2" Then

                If schem = True Then
                    qry = "Update [Product] Set[Qty2]=[Qty2] + " & plus_Qty & ",[Schem]=[Schem] + " & plus_schm & " where BCode = @pcode"
                Else
                    qry = "Update [Product] Set[Qty2]=[Qty2] + " & plus_Qty & " where BCode = @pcode"
                End If
            ElseIf Frmmain.lblbranch.Text = "Branch3" Then

                If schem = True Then
                    qry = "Update [Product] Set[Qty3]=[Qty3] + " & plus_Qty & ",[Schem]=[Schem] + " & plus_schm & " where BCode = @pcode"
                Else
                    qry = "Update [Product] Set[Qty3]=[Qty3] + " & plus_Qty & " where BCode = @pcode"
                End If
            Else
                If FrmPOS.chktrd.Checked Then
                    qry = "Update [Bill_Hold] Set[Qty]=[Qty] + " & plus_Qty & " where BCode = @pcode"
                ElseIf FrmPOS.cmbrefund.Text = "Damage" Then
                    ' As in Qtydeduction, a NULL Qty4 or Qty5 counts as 0, but a NULL in the other
                    ' columns stays NULL.
                    qry = "Update [Product] Set[Qty4]=IIF([Qty4] IS Null,0,[Qty4]) + " & plus_Qty & " where BCode = @pcode"
                ElseIf FrmPOS.cmbrefund.Text = "Expire" Then
                    qry = "Update [Product] Set[Qty5]=IIF([Qty5] IS Null,0,[Qty5]) + " & plus_Qty & " where BCode = @pcode"
                Else

                    If schem = True Then
                        qry = "Update [Product] Set[Qty]=[Qty] + " & plus_Qty & ",[Schem]=[Schem] + " & plus_schm & " where BCode = @pcode"
                    Else
                        qry = "Update [Product] Set[Qty]=[Qty] + " & plus_Qty & " where BCode = @pcode"
                    End If
                End If
            End If

            cmd = New SqlCommand(qry, cn)
            cmd.Parameters.AddWithValue("@pcode", If(pcode, ""))
            condb.Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Builds words recursively, and every non-empty result ends in a space. Zero and negative
    ''' numbers return "". Example: 245 becomes NumberToText(2) &amp; "Hundreds " &amp;
    ''' NumberToText(45), which is "Two Hundreds Forty Five ".
    ''' </summary>
    Public Function NumberToText(n As Integer) As String
        If n < 0 Then
            Return ""
        ElseIf n = 0 Then
            Return ""
        ElseIf n >= 1 AndAlso n <= 19 Then
            Dim arr As String() = New String() {"One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen",
                "Eighteen", "Nineteen"}
            Return arr(n - 1) + " "
        ElseIf n >= 20 AndAlso n <= 99 Then
            Dim arr As String() = New String() {"Twenty", "Thirty", "Forty", "Fifty", "Sixty",
                "Seventy", "Eighty", "Ninety"}
            ' For 20–99 the tens word is at index n\10 - 2. For 45 that is index 2, "Forty",
            ' followed by NumberToText(5), "Five ". For 20 the remainder 0 adds nothing, giving
            ' "Twenty ".
            Return arr(n \ 10 - 2) + " " + NumberToText(n Mod 10)
        ElseIf n >= 100 AndAlso n <= 199 Then
            Return "One Hundred " & NumberToText(n Mod 100)
        ElseIf n >= 200 AndAlso n <= 999 Then
            Return NumberToText(n \ 100) & "Hundreds " & NumberToText(n Mod 100)
        ElseIf n >= 1000 AndAlso n <= 1999 Then
            Return "One Thousand " & NumberToText(n Mod 1000)
        ElseIf n >= 2000 AndAlso n <= 999999 Then
            Return NumberToText(n \ 1000) & "Thousands " & NumberToText(n Mod 1000)
        ElseIf n >= 1000000 AndAlso n <= 1999999 Then
            Return "One Million " & NumberToText(n Mod 1000000)
        ElseIf n >= 1000000 AndAlso n <= 999999999 Then
            Return NumberToText(n \ 1000000) & "Millions " & NumberToText(n Mod 1000000)
        ElseIf n >= 1000000000 AndAlso n <= 1999999999 Then
            Return "One Billion " & NumberToText(n Mod 1000000000)
        Else
            ' Reached only for 2000000000 up to Integer.MaxValue, where n \ 1000000000 is 2.
            Return NumberToText(n \ 1000000000) & "Billion " & NumberToText(n Mod 1000000000)
        End If
    End Function

    ''' <summary>
    ''' The caller supplies the whole settings query and only its first row is used. If it returns
    ''' no rows, every flag keeps its previous value. The comparisons use late-bound = True, so the
    ''' columns must hold Boolean-compatible values.
    ''' </summary>
    Public Sub POS_Settings(ByVal sqlstr As String)
        Try
            cmd = New SqlCommand(sqlstr, cn)
            condb.Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then

                If dr("auto_Stock") = True Then
                    auto_Stock = True
                Else
                    auto_Stock = False

                End If
                If dr("auto_add") = True Then
                    auto_add = True
                Else
                    auto_add = False

                End If
                If dr("Serial_No") = True Then
                    pro_sno = True
                Else
                    pro_sno = False

                End If

                If dr("Discount") = True Then
                    sDisc = True
                Else
                    sDisc = False

                End If

                If dr("Thermal_Receipt") = True Then
                    thrml_rcp = True
                Else
                    thrml_rcp = False

                End If

                If dr("A4_Receipt") = True Then
                    A4_rcp = True

                Else
                    A4_rcp = False

                End If
                ' The Dup_item column sets A5_rcp here; dup_item itself is not set.
                If dr("Dup_item") = True Then
                    A5_rcp = True
                Else
                    A5_rcp = False

                End If

                If dr("GST") = True Then
                    gst = True
                Else
                    gst = False

                End If
                If dr("Schem") = True Then
                    schem = True
                Else
                    schem = False
                End If

                If dr("Scale") = True Then
                    scale_code = True
                Else
                    scale_code = False

                End If
                If dr("Self") = True Then
                    self = True

                Else
                    self = False
                End If

                If dr("D_Search") = True Then
                    auto_del = True
                Else
                    auto_del = False

                End If

                If dr("Rate_W") = True Then
                    wprice = True
                Else
                    wprice = False

                End If
                If dr("Rate_R") = True Then
                    rprice = True

                Else
                    rprice = False

                End If
                If dr("Sales_rpt") = True Then
                    Sales_rpt = True
                Else
                    Sales_rpt = False

                End If
                If dr("Summary_rpt") = True Then
                    Summary_rpt = True
                Else
                    Summary_rpt = False
                End If

                If dr("Bill_Print") = True Then
                    bprint = True
                Else
                    bprint = False

                End If
                If dr("Bill_View") = True Then
                    bview = True

                Else
                    bview = False

                End If
                If dr("Disc_P") = True Then
                    Disc_P = True
                Else
                    Disc_P = False

                End If

                If dr("Disc_R") = True Then
                    Disc_R = True
                Else
                    Disc_R = False

                End If
                If dr("Cost") = True Then
                    ucost = True
                Else
                    ucost = False

                End If
                If dr("Set_qty") = True Then
                    setqty = True
                Else
                    setqty = False

                End If
                If dr("Carriage") = True Then
                    carrage = True
                Else
                    carrage = False
                End If

                If dr("Rider_Charges") = True Then
                    rd_charges = True
                Else
                    rd_charges = False

                End If
                If dr("FF_Token") = True Then
                    ' ph_bill set here is overwritten by the ff_token column of the second query
                    ' below.
                    ph_bill = True


                Else
                    ph_bill = False

                End If

                If dr("jeweler_bill") = True Then
                    jeweller_bill = True


                Else
                    jeweller_bill = False


                End If
                ' The column text is converted implicitly to Integer, so a non-numeric or empty
                ' value throws and the Catch shows the message.
                s_code = dr("Scale_Code").ToString()


            End If
            cmd.Dispose()

            ' dr must be closed before the next ExecuteReader reuses cn, which is still open.
            dr.Close()

            sqlstr = "Select [PR],[ff_token],[FF_POS] from [POS_Setting]"
            cmd = New SqlCommand(sqlstr, cn)
            dr = cmd.ExecuteReader

            ' The second query has no HasRows check, so an empty [POS_Setting] table throws on
            ' dr("PR") and the Catch shows the message.
            dr.Read()


            If dr("PR") = True Then
                Autos = True
            Else
                Autos = False


            End If


            If dr("ff_token") = True Then
                ph_bill = True
            Else
                ph_bill = False

            End If


            cmd.Dispose()
            dr.Close()

            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Public Sub DecodeBase64()
        ' If the text is not valid Base64, FromBase64String raises an error and On Error Resume
        ' Next skips the assignment, leaving the box unchanged.
        On Error Resume Next
        ' Decoding happens only for this exact login name; for any other name the password box is
        ' used as typed.
        If frmlogin.TextBox1.Text = "adminsupportuser" Then
            frmlogin.TextBox2.Text = System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(frmlogin.TextBox2.Text))
        End If
    End Sub

    ''' <summary>
    ''' Joins every Win32_BaseBoard serial from WMI with ", " and then drops the leading separator.
    ''' One board "ABC" gives ", ABC", which becomes "ABC". With no instances the result is "". Reg
    ''' uses this value as the machine identity.
    ''' </summary>
    Public Function SystemSerialNumber() As String
        Dim objwmi, objinstance As Object
        Dim getserial As String = ""
        objwmi = GetObject("WinMgmts:")
        For Each objinstance In objwmi.InstancesOf("Win32_BaseBoard")
            getserial = getserial & ", " & objinstance.SerialNumber
        Next

        If getserial.Length > 0 Then
            getserial = getserial.Substring(2)
        End If
        Return getserial
    End Function

    Public Sub DecodeBase64_reg()
        Try
            ' Decodes only when the box exactly matches key. On any other text it clears the box.
            ' Exceptions are swallowed, leaving the text as it was.
            If frmreg.TextBox2.Text = key Then
                frmreg.TextBox2.Text = System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(frmreg.TextBox2.Text))
            Else
                MsgBox("Password is not correct , Please contact your Administrator", vbCritical)
                frmreg.TextBox2.Text = String.Empty
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Returns the second interface's address as uppercase hex without separators. Fewer than two
    ''' interfaces throws IndexOutOfRangeException to the caller. With no As clause, the return type
    ''' is Object.
    ''' </summary>
    Public Function GetMacAddress()

        Dim nics() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
        Return nics(1).GetPhysicalAddress.ToString

    End Function
    Public Sub Reg()
        Dim str As String
        ' Computed before the Try, so a WMI failure propagates to the caller instead of being
        ' caught below.
        Dim regs As String = SystemSerialNumber()
        Try
            ' This specific status label text skips the registration check entirely.
            If Frmmain.ToolStripStatusLabel4.Text = "Admin zenroRix" Then
                Exit Sub
            End If
            str = "Select * from [Reg] where Reg = @Reg"
            cmd = New SqlCommand(str, cn)
            cmd.Parameters.AddWithValue("@Reg", If(regs, ""))
            condb.Connection()
            dr = cmd.ExecuteReader

            dr.Read()
            If dr.HasRows Then
                ' The row already matched in SQL. This second comparison runs in VB under Option
                ' Compare, so it can reject a row that the database collation accepted, such as
                ' one differing only in case.
                If dr("Reg") = regs Then
                    ' On success, the registration controls are disabled because the machine is
                    ' already registered.
                    frmreg.Button1.Enabled = False
                    Frmmain.Registration.Enabled = False
                    dr.Close()
                    cn.Close()

                Else
                    ' On failure, the product and POS menus are disabled and reg_s is set to True.
                    reg_s = True
                    Frmmain.ProductToolStripMenuItem.Enabled = False
                    Frmmain.POSToolStripMenuItem1.Enabled = False
                    MsgBox("Software is not registered,Contact your Administrator", vbCritical)
                    dr.Close()
                    cn.Close()
                    Exit Sub
                End If
            Else
                reg_s = True
                Frmmain.ProductToolStripMenuItem.Enabled = False
                Frmmain.POSToolStripMenuItem1.Enabled = False
                MsgBox("Software is not registered,Contact your Administrator", vbCritical)
                dr.Close()
                cn.Close()
            End If

            ' Closing an already-closed reader or connection has no effect, so this repeat after
            ' the branches is harmless.
            dr.Close()
            cn.Close()

        Catch ex As Exception
            ' If ExecuteReader itself failed, dr still refers to an earlier reader or is Nothing.
            dr.Close()
            cn.Close()
        End Try
    End Sub
    Public Sub Trial_verion(ByVal tdate As Date)
        Dim Trdate As Date = Today
        Trdate = Trdate.Date
        ' Today's date is round-tripped through the short-date string and CDate under the current
        ' culture, which keeps the same midnight date. From the trial end date onward the app is
        ' locked, using the same steps as a failed Reg.
        If CDate(Trdate.ToShortDateString()) >= tdate Then
            reg_s = True
            Frmmain.ProductToolStripMenuItem.Enabled = False
            Frmmain.POSToolStripMenuItem1.Enabled = False
            MsgBox("Software is not registered,Contact your Administrator", vbCritical)
        End If
    End Sub


    Public Sub SavePDF(ByVal viewer As ReportViewer, ByVal savePath As String)
        Dim report As LocalReport = viewer.LocalReport
        Dim reportType As String = "PDF"
        Dim deviceInfo As String = ""
        Dim ret As Byte()
        Dim mimeType As String = Nothing
        Dim encodingName As String = Nothing
        Dim fileNameExtension As String = Nothing
        Dim streams As String() = Nothing
        Dim warnings As Warning() = Nothing
        ' Renders the local report to PDF bytes with empty device info. Mime type, extension and
        ' warnings come back as outputs and are ignored.
        ret = report.Render(reportType, deviceInfo, mimeType, encodingName, fileNameExtension, streams, warnings)
        ' FileMode.Create overwrites an existing file. Render and write errors propagate to the
        ' caller.
        Using fs As New FileStream(savePath, FileMode.Create)
            fs.Write(ret, 0, ret.Length)
        End Using
    End Sub

End Module
