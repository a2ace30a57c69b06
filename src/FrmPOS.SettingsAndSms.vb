Imports System.Data.SqlClient
Imports System.ComponentModel
Imports MessagingToolkit.Barcode
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json
Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

    Public Sub SMS()
        On Error GoTo err1

        Dim msg As String


        Cursor = Cursors.WaitCursor

        ' The grand total is this bill's credit plus the previous balance, so a credit of 250 on a
        ' balance of 1500 sends 1750, while the bill total is shown as it stands.
        msg = "Mr." & lblCName.Text & " Total Bill:" & lbltotal.Text & " Pre_Bal:" & lblcbal.Text & " Grand Total:" &
            CStr(Val(TextBox3.Text) + Val(lblcbal.Text)) & "<<" & Frmmain.lblbusiness.Text & ">>"
        'OK so now using Rest API
        Dim requestUrl As String = "http://" & sms_url & ":8090/SendSMS" & _
        "?username=" & Uri.EscapeDataString(sms_user) & _
    "&password=" & Uri.EscapeDataString(sms_pwd) & _
    "&phone=" & Uri.EscapeDataString(lblcmob.Text) & _
    "&message=" & Uri.EscapeDataString(msg) & ""
        ' The request object is late bound through COM, and passing False to Open makes Send block
        ' until the server answers or fails.
        Dim req = CreateObject("WinHttp.WinHttpRequest.5.1")
        req.Open("POST", requestUrl, False)
        req.Send()
        Dim responseText
        responseText = req.ResponseText
        ' The cursor is reset here and again after err1, so it returns to normal whether or not
        ' sending succeeds.
        Me.Cursor = Cursors.Default
        Exit Sub
' Any error from building the message through sending it lands here and shows the error text.
err1:
        MsgBox("<<< " & Err.Description & " >>>", MsgBoxStyle.Critical)
        Me.Cursor = Cursors.Default
    End Sub
    Public Sub Read_txtfile()
        Try
            ' Lines are handed out in file order: the first goes to sms_url, the second to
            ' sms_user, and every later line overwrites sms_pwd, so the last line wins. If sms_url
            ' and sms_user are already filled, every line goes to sms_pwd.
            For Each line As String In File.ReadLines("D:\pellaBex.Software\SMS_Settings.txt")
                If sms_url = String.Empty Then
                    ' An empty line leaves sms_url empty, so the next line fills it instead.
                    sms_url = line

                ElseIf sms_user = String.Empty Then
                    sms_user = line
                Else
                    sms_pwd = line

                End If

            Next
        Catch ex As Exception

        End Try

    End Sub

    Public Sub Gencode()
        Try
            ' The current row's code sits between a fixed prefix and suffix, so a cell holding
            ' "12" gives "8511200000".
            Dim subj As String = "851" & DataGridView1.CurrentRow.Cells(0).Value & "00000"
            stext = subj


        Catch ex As Exception
            ' When no row is current, CurrentRow is Nothing and the error ends here with stext
            ' unchanged.
            cn.Close()


        End Try
    End Sub
    Public Sub Update_control()
        Try
            ' Each CheckState is stored as its enum name, such as "Checked", "Unchecked" or
            ' "Indeterminate", rather than as a number.
            sqlstr = ("Update [POS_Setting] SET" _
                                          & "[Discount]='" & Convert.ToString(chkdisc.CheckState) _
                                            & "',[Thermal_Receipt]='" & Convert.ToString(chk80mm.CheckState) _
                                            & "',[A4_Receipt]='" & Convert.ToString(chkA4.CheckState) _
                                           & "',[GST]='" & Convert.ToString(chkgst.CheckState) _
                                            & "',[Schem]='" & Convert.ToString(chkschm.CheckState) _
                                             & "',[self]='" & Convert.ToString(chkPrate.CheckState) _
                                            & "',[Rate_W]='" & Convert.ToString(chkwp.CheckState) _
                                          & "',[Rate_R]='" & Convert.ToString(chkrp.CheckState) _
                                            & "',[Bill_Print]='" & Convert.ToString(chkprint.CheckState) _
                                            & "',[Bill_View]='" & Convert.ToString(chkview.CheckState) _
                                          & "' where Counter =@Counter")
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            ' The row to update is chosen by counter, while POS_Control loads its settings by user
            ' name.
            cmd.Parameters.AddWithValue("@Counter", ToolStripcounter.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

            cn.Close()

        End Try
    End Sub
    Public Sub POS_Control()
        ' POS_Settings must run first because it fills the shared flags read below. Doubling each
        ' apostrophe keeps a name such as O'Neil inside the SQL literal.
        Call POS_Settings("Select * from [POS_Setting] where User_name ='" & uuser.Replace("'", "''") & "'")
        If gst = True Then
            chkgst.CheckState = CheckState.Checked
        Else
            chkgst.CheckState = CheckState.Unchecked
        End If
        If bprint = True Then
            chkprint.CheckState = CheckState.Checked
        Else
            chkprint.CheckState = CheckState.Unchecked
        End If
        If bview = True Then
            chkview.CheckState = CheckState.Checked
        Else
            chkview.CheckState = CheckState.Unchecked
        End If
        If sDisc = True Then
            chkdisc.CheckState = CheckState.Checked
        Else
            chkdisc.CheckState = CheckState.Unchecked
        End If
        If rprice = True Then
            chkrp.CheckState = CheckState.Checked

        Else
            chkrp.CheckState = CheckState.Unchecked
        End If
        If wprice = True Then
            chkwp.CheckState = CheckState.Checked

        Else
            chkwp.CheckState = CheckState.Unchecked
        End If
        If thrml_rcp = True Then
            chk80mm.CheckState = CheckState.Checked

        Else
            chk80mm.CheckState = CheckState.Unchecked
        End If
        If A4_rcp = True Then
            chkA4.CheckState = CheckState.Checked

        Else
            chkA4.CheckState = CheckState.Unchecked
        End If
        If schem = True Then
            chkschm.CheckState = CheckState.Checked

        Else
            chkschm.CheckState = CheckState.Unchecked
        End If
        If ufbr = True Then
            ' Checked is 1 and True converts to -1, so 1 And -1 gives Checked, and False gives 0,
            ' Unchecked. The box ends up matching gst, as the earlier block already set it.
            chkgst.CheckState = CheckState.Checked And gst
        End If
        If Summary_rpt = True Then
            chksms.CheckState = CheckState.Checked

        Else
            chksms.CheckState = CheckState.Unchecked
        End If
        If whatsapp_open = True Then
            ' No Else branch exists here, so a box that is already ticked stays ticked when
            ' whatsapp_open is False.
            chkwa.CheckState = CheckState.Checked
        End If
        ' A counter of "None" or an administrator level skips the button restrictions. Other users
        ' lose each button whose permission is False, and nothing here enables those buttons
        ' again.
        If counter = "None" Or level = "Administrator" Then
            If gst = True Then
                chkntn.Checked = True
            End If
            If A4_rcp = True Then
                chkms.Checked = True
            End If
        Else
            If ucontrol = False Then
                Button3.Enabled = False

            End If
            If Edit_bill = False Then
                Button9.Enabled = False

            End If
            If urefund = False Then
                Button2.Enabled = False
            End If

        End If
    End Sub

End Class
