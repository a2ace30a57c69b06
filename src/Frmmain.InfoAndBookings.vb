' Loads the main form's settings and dashboard data from the database and from local text files.
' Control_menu disables menu items and buttons according to the permission flags held in condb.
' Read_txtfile fills shared fields that Load_info then uses to override the company labels it
' reads from the database, so Read_txtfile must run first for those overrides to apply. Backup_db
' writes a database backup at most once per hour. Load_online_booking and Load_chart_counterwise
' plot today's totals per user onto charts, and Frmmain_Activated refreshes them.
Imports System.Net.Mail
Imports System.IO
Imports System.Net.Sockets
Imports System.Net.Http
Imports Newtonsoft.Json
Partial Public Class Frmmain
    Inherits System.Windows.Forms.Form

    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape

    ''' <summary>
    ''' Each False flag only ever disables items and nothing re-enables them, so an item disabled by
    ''' an earlier call stays disabled.
    ''' </summary>
    Public Sub Control_menu()

        ' The "Power User" and "None" counters leave every item enabled.
        If condb.counter = "Power User" Or condb.counter = "None" Then Exit Sub

        If condb.upos = False Then
            POSToolStripMenuItem1.Enabled = False
        End If
        If condb.uaccount = False Then
            DailyLogToolStripMenuItem.Enabled = False
        End If
        If condb.ubarcode = False Then
            barcode.Enabled = False
        End If
        If condb.uoption = False Then
            SMS.Enabled = False
        End If
        If condb.ustock = False Then
            Stock.Enabled = False
        End If
        If condb.user_setting = False Then
            Password.Enabled = False
        End If

        If condb.add_pro = False Then
            ProductToolStripMenuItem.Enabled = False
            Button3.Enabled = False
        End If
        ' add_client governs both the client menu and the client ledger, and add_supplier does the
        ' same for the two supplier items.
        If condb.add_client = False Then
            ClientToolStripMenuItem.Enabled = False
        End If
        If condb.add_client = False Then
            ClientLadgerToolStripMenuItem.Enabled = False
        End If
        If condb.add_supplier = False Then
            SupplierToolStripMenuItem.Enabled = False
        End If
        If condb.add_supplier = False Then
            SupplierLadgerToolStripMenuItem.Enabled = False
        End If
        ' user_setting disables both the Password item above and the Employee item here.
        If condb.user_setting = False Then
            EmployeeToolStripMenuItem.Enabled = False
        End If
        If condb.list_view = False Then
            PreviewToolStripMenuItem.Enabled = False
        End If
        If condb.sreport = False Then
            Report.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only the first row of POS_Setting is read. If the table is empty, or anything else fails,
    ''' the catch only closes the connection, and ffpos keeps whatever value it had before.
    ''' </summary>
    Public Sub Pos_switch()
        Try
            sqlstr = "Select * from [POS_Setting]"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.Item("FF_POS") = True Then
                ffpos = True
            Else
                ffpos = False
            End If
            cmd.Dispose()
            dr.Close()
            cn.Close()

        Catch ex As Exception
            cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' The labels are filled from the first company_info row and then replaced by any values
    ''' Read_txtfile loaded.
    ''' </summary>
    Public Sub Load_info()
        Try
            sqlstr = "Select * from [company_info]"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            lblbusiness.Text = dr.Item("company").ToString
            ToolStripStatusLabel7.Text = dr.Item("company").ToString
            lbladdress.Text = dr.Item("address").ToString
            lblcontact.Text = dr.Item("contact").ToString
            lblNTN.Text = dr.Item("NTN").ToString
            lblprovince.Text = dr.Item("Ref").ToString
            dr.Close()
            cmd.Dispose()
            cn.Close()
            ' Comparing a String to Nothing in VB also matches an empty string, so an empty cname
            ' leaves the database value in place.
            If cname <> Nothing Then
                lblbusiness.Text = cname
            End If
            ' A non-empty cadd replaces all four labels, even when cnum, cntn_num or prov are
            ' still empty.
            If cadd <> Nothing Then
                lbladdress.Text = cadd
                lblcontact.Text = cnum
                lblNTN.Text = cntn_num
                lblprovince.Text = prov
            End If


        Catch ex As Exception
            dr.Close()
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The folder name carries the date and a two-digit hour, and the file name repeats them. An
    ''' existing folder for the current hour skips the backup, so repeated calls within the same
    ''' hour back up only once.
    ''' </summary>
    Public Sub Backup_db()
        'Auto Database backup
        Dim backupto As String
        Dim backupname As String = "posdbase-" & Format(Date.Now, "yyyy-M-d HH.Bak")
        Dim backup As String = "bk" & Format(Date.Now, "yyyy-M-d HH")
        Dim dst = "D:\pellaBex.Software\dbbkup\"

        Try
            ' A backup is taken only when server_online is "pos-server".
            If server_online = "pos-server" Then
                If System.IO.Directory.Exists(dst + backup) = False Then
                    dr.Close()
                    System.IO.Directory.CreateDirectory(dst + backup)
                    Dim dbbname As String = "posdbase"
                    backupto = dst + backup + "\" + backupname

                    sqlstr = "BACKUP DATABASE [" & dbbname & "] TO DISK='" & backupto & "'"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    Connection()
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()

                    cn.Close()
                End If

            ElseIf IsNetworkAvailable() Then
            End If

        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub
    ''' <summary>
    ''' The fields are filled only while they still hold their starting value, so values already set
    ''' are kept.
    ''' </summary>
    Public Sub Read_txtfile()
        Try

            'Remarks
            If System.IO.File.Exists("D:\pellaBex.Software\Remarks.txt") = True Then
                For Each line As String In File.ReadLines("D:\pellaBex.Software\Remarks.txt")
                    ' Lines are appended to whatever comments already holds, so a second call adds
                    ' the remarks again.
                    comments = (comments) & line & vbNewLine
                Next
            End If
            'company name
            If System.IO.File.Exists("D:\pellaBex.Software\cname.txt") = True Then
                For Each line As String In File.ReadLines("D:\pellaBex.Software\cname.txt")
                    ' An empty line leaves cname empty, so cname ends up holding the first
                    ' non-empty line of the file.
                    If cname = String.Empty Then cname = line
                Next

            End If
            'CompanyInfo
            If System.IO.File.Exists("D:\pellaBex.Software\cinfo.txt") = True Then
                For Each line As String In File.ReadLines("D:\pellaBex.Software\cinfo.txt")
                    ' Lines fill cadd, cnum, cntn_num and prov in that order, with each slot
                    ' waiting until a non-empty line arrives. Lines after the fourth filled slot
                    ' are ignored.
                    If cadd = String.Empty Then
                        cadd = line
                    ElseIf cnum = String.Empty Then
                        cnum = line
                    ElseIf cntn_num = String.Empty Then
                        cntn_num = line
                    ElseIf prov = String.Empty Then
                        prov = line
                    End If
                Next
            End If
            'Format_Settings
            If System.IO.File.Exists("D:\pellaBex.Software\Format_Settings.txt") = True Then
                For Each line As String In File.ReadLines("D:\pellaBex.Software\Format_Settings.txt")
                    ' qformat is replaced only while it still equals "Qty", and numformat only
                    ' while it equals "0". With the lines "#.00", "N2", the first goes to qformat
                    ' and the second to numformat. A first line of "Qty" keeps qformat at "Qty",
                    ' so the next line goes to qformat instead.
                    If qformat = "Qty" Then
                        qformat = line
                    ElseIf numformat = "0" Then
                        numformat = line
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Charts are cleared here because the loading methods only append points.
    ''' </summary>
    Private Sub Frmmain_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If counter = "None" Then
            Chart1.Series(0).Points.Clear()
            Chart2.Series(0).Points.Clear()
            If server_host = "pos-server" Then
                Load_chart()
                Load_chart_counterwise()
            End If
            CheckBox1.Visible = True
            ' VB's And evaluates both sides, so the internet check runs on every activation, even
            ' when onlinedb is empty.
            If onlinedb <> String.Empty And CheckForInternetConnection() = True Then
                'Online_Booking_part
                Load_online_booking()
            End If

        End If
    End Sub

    Private Sub Frmmain_Enter(sender As Object, e As EventArgs) Handles Me.Enter
        frmlogin.Close()

    End Sub
    ''' <summary>
    ''' Reads every user on the 'Mobile' counter, then plots today's online_booking total for each
    ''' one on Chart3, labelled with the user's Name.
    ''' </summary>
    Public Sub Load_online_booking()
        Try
            Dim ds As New DataSet
            Dim cid As Double = 0
            Dim reglist As New List(Of ssreport)
            Dim reg_item As ssreport
            ' dr must already hold a reader from an earlier query. If it is Nothing, this call
            ' throws and the catch ends the method before Chart3 is cleared.
            dr.Close()
            sqlstr = "Select * from [User] where Counter ='Mobile'"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            reglist.Clear()

            While dr.Read = True
                reg_item = New ssreport
                reg_item.clientname = dr.Item("User_Name").ToString
                reg_item.client = dr.Item("Name").ToString
                reglist.Add(reg_item)

            End While

            dr.Close()
            cmd.Dispose()
            Chart3.Series(0).Points.Clear()
            For Each repts As ssreport In reglist
                Dim totalprice As Double
                ' A "Cloud" status runs the query over cn, and any other status uses the second
                ' connection, scn.
                If Server_Status = "Cloud" Then
                    sqlstr = "Select Sum([total]) as Sumtotal from [online_booking] where Book_Date =@bookdate and Booker =@booker"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    ' The date is sent as a date value.
                    cmd.Parameters.AddWithValue("@bookdate", Today.Date)
                    cmd.Parameters.AddWithValue("@booker", repts.clientname)
                    Connection()
                    dr = cmd.ExecuteReader
                    dr.Read()
                    ' SUM returns NULL when the booker has no rows for today, and that NULL is
                    ' plotted as 0.
                    totalprice = IIf(IsDBNull(dr.Item(0)), 0, dr.Item(0))
                    Chart3.Series(0).Points.AddXY(repts.client, totalprice)
                    dr.Close()
                    cmd.Dispose()
                Else
                    sqlstr = "Select Sum([total]) as Sumtotal from [online_booking] where Book_Date =@bookdate and Booker =@booker"
                    scmd = New SqlClient.SqlCommand(sqlstr, scn)
                    scmd.Parameters.AddWithValue("@bookdate", Today.Date)
                    scmd.Parameters.AddWithValue("@booker", repts.clientname)
                    Sconnection()
                    sdr = scmd.ExecuteReader
                    sdr.Read()
                    totalprice = IIf(IsDBNull(sdr.Item(0)), 0, sdr.Item(0))
                    Chart3.Series(0).Points.AddXY(repts.client, totalprice)
                    sdr.Close()
                    scmd.Dispose()
                End If
            Next

            cn.Close()
            scn.Close()
        Catch ex As Exception
            If sdr IsNot Nothing Then sdr.Close()
            scn.Close()
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Load_online_booking, this method never clears Chart2, so its caller must clear it
    ''' first to avoid duplicate points.
    ''' </summary>
    Public Sub Load_chart_counterwise()
        Try
            Dim ds As New DataSet
            Dim cid As Double = 0
            Dim reglist As New List(Of ssreport)
            Dim reg_item As ssreport
            dr.Close()
            sqlstr = "Select * from [User] where User_Name <>'" & String.Empty & "'"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader
            reglist.Clear()
            While dr.Read = True
                reg_item = New ssreport
                reg_item.clientname = dr.Item("User_Name").ToString
                ' The user's Counter is stored in the client field. Two users on the same counter
                ' produce two points with the same label and the same totals.
                reg_item.client = dr.Item("Counter").ToString
                reglist.Add(reg_item)
            End While

            dr.Close()

            cmd.Dispose()
            For Each repts As ssreport In reglist
                Dim refvar As Double
                ' Refund rows are summed on their own, because the query below totals every row
                ' for the counter, refunds included.
                sqlstr = "Select Sum([sTotal]) as SumsTotal from [Sales_rec] where Sale_Date =@saledate" &
                    " and Payment_Mode ='Refund' and counter =@counter"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@saledate", Today.Date)
                cmd.Parameters.AddWithValue("@counter", repts.client)
                Connection()
                dr = cmd.ExecuteReader
                dr.Read()
                refvar = IIf(IsDBNull(dr.Item(0)), 0, dr.Item(0))
                dr.Close()
                cmd.Dispose()
                Dim sumtotal As Double
                sqlstr = "Select Sum([sTotal]) as SumsTotal from [Sales_rec] where Sale_Date =@saledate" &
                    " and Counter =@counter"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@saledate", Today.Date)
                cmd.Parameters.AddWithValue("@counter", repts.client)
                Connection()
                dr = cmd.ExecuteReader
                dr.Read()
                sumtotal = IIf(IsDBNull(dr.Item(0)), 0, dr.Item(0))
                ' If all of today's rows for a counter sum to 1500 and its Refund rows sum to 200,
                ' the plotted value is 1300.
                sumtotal = sumtotal - refvar

                ' A value is plotted only when the logged-in counter is "None". Otherwise a zero
                ' point is still added.
                Chart2.Series(0).Points.AddXY("Sale of " & repts.client, IIf(counter = "None", sumtotal, 0))
                cmd.Dispose()
                dr.Close()
            Next


            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
End Class
