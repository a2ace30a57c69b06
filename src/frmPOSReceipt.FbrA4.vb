' Fills an A4 invoice layout on ReportViewer1 from text shown on other open forms, from the shared
' condb settings and from a SQL query, then either previews or prints it. Bill_A4FBR builds the
' bill for the current sale from FrmPOS and Frmmain and binds the Temp_Bill rows stored under the
' current user name. FbrA4_DI_Dup rebuilds an earlier bill: it takes its header from one Sales_rec
' row, its other fields from Frm_dupbill, and binds the matching Sales_Detail rows. Both methods
' share condb's connection, adapter and reader, and both check condb.bview before condb.bprint; if
' neither is set, the report is loaded but neither shown nor printed. Any exception is shown in a
' message box, and the connection is closed.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses a layout, sets every report parameter, binds the user's Temp_Bill rows as DataSet1,
    ''' and then previews or prints according to the condb flags.
    ''' </summary>
    Sub Bill_A4FBR()
        Try
            ' The layout is chosen first because SetParameters checks names against the loaded
            ' definition. The chosen RDLC must declare every parameter set below, or the call
            ' throws and the bill ends in the catch. pro_sno wins over jeweller_bill when both are
            ' set.
            If condb.pro_sno Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report\fbrA4_Static.rdlc"
            ElseIf condb.jeweller_bill Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report\fbrA4_Jeweller.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report\fbrA4.rdlc"
            End If
            Dim ReportParameters As ReportParameter() = New ReportParameter(0) {}
            ' Images are passed as file paths, and LocalReport renders them only when
            ' EnableExternalImages is true.
            ReportParameters(0) = New ReportParameter("imgqr", "File:\D:\pellaBex.Software\qrc.png", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameters(0)})

            Dim ReportParameters1 As ReportParameter() = New ReportParameter(0) {}
            ReportParameters1(0) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameters1(0)})

            If condb.pro_sno Then
                ' Only the pro_sno layout gets rvpo, so only that layout needs to declare it.
                Dim reportParam_0 As New ReportParameter("rvpo", condb.s_no)
                ReportViewer1.LocalReport.SetParameters(reportParam_0)
            End If

            Dim reportParam As New ReportParameter("param1", FrmPOS.lblBNo.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam)

            ' The date is always today's date, not a stored sale date, and it is shown as
            ' two-digit day, abbreviated month and four-digit year after the "Date:" prefix.
            Dim reportParam1 As New ReportParameter("param2", "Date:" & Format(Today.Date, "dd/MMM/yyyy"))
            ReportViewer1.LocalReport.SetParameters(reportParam1)

            Dim reportParam2 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam2)

            Dim reportParam3 As New ReportParameter("param4", FrmPOS.TextBox5.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam3)

            ' With pro_sno, param5 shows the ship-to text; otherwise it shows the counter.
            If condb.pro_sno Then
                Dim reportParam4 As New ReportParameter("param5", "Ship To: " & condb.ship)
                ReportViewer1.LocalReport.SetParameters(reportParam4)
            Else
                Dim reportParam4 As New ReportParameter("param5", condb.counter)
                ReportViewer1.LocalReport.SetParameters(reportParam4)
            End If

            ' With pro_sno, param6 is left unset, and the layout's own default value is used.
            If condb.pro_sno Then
            Else
                ' SelectedIndex -1 means no salesman is chosen, so the printing user's name is
                ' shown instead.
                If FrmPOS.ComboBox1.SelectedIndex = -1 Then
                    Dim reportParam5 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
                    ReportViewer1.LocalReport.SetParameters(reportParam5)
                Else
                    Dim reportParam5 As New ReportParameter("param6", "Salesman:" & FrmPOS.ComboBox1.Text)
                    ReportViewer1.LocalReport.SetParameters(reportParam5)
                End If
            End If
            Dim reportParam6 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam6)

            Dim reportParam7 As New ReportParameter("param8", Frmmain.lblNTN.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam7)

            ' Val reads the leading number in each label, and text that is empty or not numeric
            ' counts as 0. For example, a total of "1500" with carriage "200" gives 1700,
            ' formatted with condb.numformat.
            Dim reportParam8 As New ReportParameter("param11", Format(Val(FrmPOS.lbltotal.Text) + Val(FrmPOS.lblcarige.Text), condb.numformat))
            ReportViewer1.LocalReport.SetParameters(reportParam8)
            Dim reportParam9 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam9)

            Dim reportParam10 As New ReportParameter("words", FrmPOS.lblword.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam10)

            Dim reportParam11 As New ReportParameter("pm", "Mode: " & FrmPOS.cmbpaymode.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam11)

            Dim reportParam25 As New ReportParameter("param25", FrmPOS.TextBox2.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam25)

            Dim reportParam12 As New ReportParameter("param14", Format(FrmPOS.TextBox3.Text, condb.numformat))
            ReportViewer1.LocalReport.SetParameters(reportParam12)
            ' param18 repeats the same NTN text already sent as param8. param19 to param21 carry
            ' the customer's address, mobile and NTN labels.
            Dim reportParam15 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim reportParam16 As New ReportParameter("param18", Frmmain.lblNTN.Text)
            Dim reportParam171 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
            Dim reportParam181 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
            Dim reportParam191 As New ReportParameter("param21", FrmPOS.lblcntn.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam15)
            ReportViewer1.LocalReport.SetParameters(reportParam16)
            ReportViewer1.LocalReport.SetParameters(reportParam171)
            ReportViewer1.LocalReport.SetParameters(reportParam181)
            ReportViewer1.LocalReport.SetParameters(reportParam191)

            Dim reportParam2112 As New ReportParameter("param22", Format(Val(FrmPOS.lblcbal.Text), condb.numformat))
            ReportViewer1.LocalReport.SetParameters(reportParam2112)

            Dim reportParamAdv As New ReportParameter("advtax", Format(Val(FrmPOS.lbladvtax.Text), condb.numformat))
            ReportViewer1.LocalReport.SetParameters(reportParamAdv)

            ' When ufbr is off, the layout still needs a value for fbrno, so "-" is passed.
            If condb.ufbr Then
                Dim reportParam17 As New ReportParameter("fbrno", "FBR Inv.No: " & FrmPOS.ToolStripfbr.Text)
                ReportViewer1.LocalReport.SetParameters(reportParam17)
            Else
                Dim reportParam17 As New ReportParameter("fbrno", "-")
                ReportViewer1.LocalReport.SetParameters(reportParam17)
            End If

            Dim amount As Int64
            ' If TextBox3 is empty or not numeric, Val gives 0 and the bill goes on.
            amount = Val(FrmPOS.TextBox3.Text)

            ' VB string comparison treats Nothing as equal to String.Empty, so comments that are
            ' Nothing also print as "-".
            If condb.comments = String.Empty Then
                Dim reportParam19 As New ReportParameter("Comment", "-")
                ReportViewer1.LocalReport.SetParameters(reportParam19)
            Else
                Dim reportParam19 As New ReportParameter("Comment", condb.comments)
                ReportViewer1.LocalReport.SetParameters(reportParam19)
            End If

            ' Builds the tax-rate caption from the rate text box. For example, "5" becomes "W.H.T
            ' (236 H) 5%:".
            Dim reportParam20 As New ReportParameter("advrate", "W.H.T (236 H) " & FrmPOS.txtadvtax.Text & "%:")
            ReportViewer1.LocalReport.SetParameters(reportParam20)

            If condb.pro_sno Then
            Else
                ' The amount in TextBox3 is added to the balance, or subtracted from it for a
                ' refund. With lblcbal 1000 and TextBox3 250, the result is 1250, or 750 for a
                ' refund. A zero, negative or non-numeric amount leaves the balance at 1000. This
                ' step is skipped for pro_sno.
                If (Val(FrmPOS.TextBox3.Text) > 0) Then
                    If condb.refund = False Then
                        Dim reportParam23 As New ReportParameter("param23", Format(Val(FrmPOS.lblcbal.Text) + Val(FrmPOS.TextBox3.Text), condb.numformat))
                        ReportViewer1.LocalReport.SetParameters(reportParam23)
                    Else
                        Dim reportParam23 As New ReportParameter("param23", Format(Val(FrmPOS.lblcbal.Text) - Val(FrmPOS.TextBox3.Text), condb.numformat))
                        ReportViewer1.LocalReport.SetParameters(reportParam23)
                    End If
                Else
                    Dim reportParam23 As New ReportParameter("param23", Format(Val(FrmPOS.lblcbal.Text), condb.numformat))
                    ReportViewer1.LocalReport.SetParameters(reportParam23)
                End If
            End If

            Dim ds As New DataSet
            Dim ReportViewer3 As New LocalReport
            ' Bill lines are read from Temp_Bill for the current user only. A user name that is
            ' Nothing is sent as an empty string, so the parameter always has a value.
            sqlstr = "Select * from [Temp_Bill] where User_name = @uname"
            condb.adp = New SqlClient.SqlDataAdapter(sqlstr, condb.cn)
            condb.adp.SelectCommand.Parameters.AddWithValue("@uname", If(CStr(condb.uname), String.Empty))
            condb.Connection()
            condb.adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ' The name "DataSet1" must match the dataset name in the RDLC, and only the first
            ' table returned by the query is bound.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))

            ' Preview renders into this form and shows it. Print sends the report out, clears the
            ' viewer and closes the form. In both cases the shared adapter is disposed and the
            ' connection closed.
            If condb.bview Then
                ReportViewer1.RefreshReport()

                Me.Show()
                condb.adp.Dispose()
                condb.cn.Close()
            ElseIf condb.bprint Then
                ReportViewer1.LocalReport.Print()
                ReportViewer1.Clear()
                condb.cn.Close()
                condb.adp.Dispose()
                Me.Close()
            End If
        Catch ex As Exception
            ' Any failure above, including a parameter the layout lacks or a failed query, ends
            ' here with only a message shown.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            condb.cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds an earlier bill for bill number db_no on counter duser. Either argument that is
    ''' Nothing is sent as an empty string, so it matches no row unless such a row exists.
    ''' </summary>
    Sub FbrA4_DI_Dup(ByVal db_no As String, ByVal duser As String)
        Try
            ' One fixed layout is used here, unlike the three-way choice in Bill_A4FBR.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\Report\fbrDIA4.rdlc"

            Dim ReportParameters As ReportParameter() = New ReportParameter(0) {}
            ReportParameters(0) = New ReportParameter("imgqr", "File:\D:\pellaBex.Software\qrc.png", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameters(0)})

            Dim ReportParameters1 As ReportParameter() = New ReportParameter(0) {}
            ReportParameters1(0) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameters1(0)})

            Dim adv, adv_h, fut As Double
            Dim sd As Date

            ' The reader opened here on the shared connection stays open until after Serial_No is
            ' read for param5.
            sqlstr = "Select * from [Sales_rec] where B_No = @bno and Counter = @counter"
            condb.cmd = New SqlClient.SqlCommand(sqlstr, condb.cn)
            condb.cmd.Parameters.AddWithValue("@bno", If(db_no, String.Empty))
            condb.cmd.Parameters.AddWithValue("@counter", If(duser, String.Empty))
            condb.Connection()
            condb.dr = condb.cmd.ExecuteReader
            ' The result of Read is not checked. With no matching row, the field reads below
            ' throw, and the catch shows the message and ends the method.
            condb.dr.Read()
            Dim rvfbr, rvst, rvpm As String
            rvfbr = condb.dr("FB_No").ToString
            ' Adv_Tax, AdvH_Tax, Fur_Tax and Sale_Date convert implicitly, so a NULL in any of
            ' them throws an InvalidCastException and the bill ends in the catch.
            adv = condb.dr("Adv_Tax")
            adv_h = condb.dr("AdvH_Tax")
            fut = condb.dr("Fur_Tax")
            sd = condb.dr("Sale_Date")
            rvst = condb.dr("Status").ToString
            rvpm = condb.dr("Payment_Mode").ToString

            Dim reportParam As New ReportParameter("param1", Frm_dupbill.lblbno.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam)

            ' CStr renders the stored date in the current culture's format, not the fixed pattern
            ' used by Bill_A4FBR.
            Dim reportParam1 As New ReportParameter("param2", "Date: " & CStr(sd))
            ReportViewer1.LocalReport.SetParameters(reportParam1)

            Dim reportParam2 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam2)

            Dim reportParam3 As New ReportParameter("param4", Frm_dupbill.lblCName.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam3)

            ' This read needs the reader still open on the same row, so it must stay before the
            ' reader is closed.
            Dim reportParam4 As New ReportParameter("param5", condb.dr("Serial_No").ToString)
            ReportViewer1.LocalReport.SetParameters(reportParam4)

            Dim reportParam5 As New ReportParameter("param6", "Print:" & Frm_dupbill.lbluser.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam5)

            Dim reportParam6 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam6)

            ' The format "0" rounds to a whole number, so a total of 1234.6 prints as 1235,
            ' whatever condb.numformat says.
            Dim reportParam8 As New ReportParameter("param11", Format(Val(Frm_dupbill.lbltotal.Text), "0"))
            ReportViewer1.LocalReport.SetParameters(reportParam8)
            Dim reportParam9 As New ReportParameter("param12", "No of Items:" & Frm_dupbill.lblnqty.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam9)

            Dim reportParam10 As New ReportParameter("words", Frm_dupbill.lblword.Text)
            ReportViewer1.LocalReport.SetParameters(reportParam10)

            Dim reportParam15 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            ' Here param8 carries the stored status, whereas Bill_A4FBR puts the NTN in param8.
            Dim reportParam14 As New ReportParameter("param8", rvst)
            ReportViewer1.LocalReport.SetParameters(reportParam14)

            Dim reportParam12 As New ReportParameter("fbrno", rvfbr)
            ReportViewer1.LocalReport.SetParameters(reportParam12)

            ' Without gst, param18 and param21 are not set, and the layout's defaults appear.
            If condb.gst = True Then
                Dim reportParam16 As New ReportParameter("param18", Frmmain.lblNTN.Text)
                ReportViewer1.LocalReport.SetParameters(reportParam16)
                Dim reportParam191 As New ReportParameter("param21", Frm_dupbill.lblcntn.Text)
                ReportViewer1.LocalReport.SetParameters(reportParam191)

            End If

            Dim reportParam171 As New ReportParameter("param19", Frm_dupbill.lblcadd.Text)
            Dim reportParam181 As New ReportParameter("param20", Frm_dupbill.lblcmob.Text)


            ReportViewer1.LocalReport.SetParameters(reportParam15)

            ReportViewer1.LocalReport.SetParameters(reportParam171)
            ReportViewer1.LocalReport.SetParameters(reportParam181)


            ' The three tax amounts come from the stored row, not from the screen, and are
            ' formatted with condb.numformat.
            Dim reportparam11 As New ReportParameter("advtax", Format(Val(adv), condb.numformat))
            ReportViewer1.LocalReport.SetParameters(reportparam11)

            Dim reportParamAdvH As New ReportParameter("advtaxh", Format(Val(adv_h), condb.numformat))
            ReportViewer1.LocalReport.SetParameters(reportParamAdvH)

            Dim reportparam18 As New ReportParameter("furtax", Format(Val(fut), condb.numformat))
            ReportViewer1.LocalReport.SetParameters(reportparam18)

            Dim reportParam27 As New ReportParameter("pm", "Type: " & rvpm)
            ReportViewer1.LocalReport.SetParameters(reportParam27)

            Dim ch As Int64
            ' A non-numeric change label throws here, and the bill is dropped after the message
            ' is shown.
            ch = Convert.ToDecimal(Frm_dupbill.lblchange.Text)

            If condb.comments = String.Empty Then
                Dim reportParam19 As New ReportParameter("Comment", "-")
                ReportViewer1.LocalReport.SetParameters(reportParam19)
            Else
                Dim reportParam19 As New ReportParameter("Comment", condb.comments)
                ReportViewer1.LocalReport.SetParameters(reportParam19)
            End If

            ' The reader must be closed before the adapter below runs on the same connection,
            ' because that connection can have only one open reader unless multiple active result
            ' sets are enabled.
            condb.dr.Close()
            condb.cmd.Dispose()

            Dim ds As New DataSet
            Dim ReportViewer2 As New LocalReport
            ' The detail lines use the same bill number and counter as the header query, so they
            ' belong to the same bill.
            sqlstr = "Select * from [Sales_Detail] where B_No = @bno and Counter = @counter"
            condb.adp = New SqlClient.SqlDataAdapter(sqlstr, condb.cn)
            condb.adp.SelectCommand.Parameters.AddWithValue("@bno", If(db_no, String.Empty))
            condb.adp.SelectCommand.Parameters.AddWithValue("@counter", If(duser, String.Empty))
            condb.Connection()
            condb.adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))

            ' Ends the same way as Bill_A4FBR: preview and show, or print, clear and close.
            If condb.bview Then
                ReportViewer1.RefreshReport()
                Me.Show()
                condb.adp.Dispose()
                condb.cn.Close()
            ElseIf condb.bprint Then
                ReportViewer1.LocalReport.Print()
                ReportViewer1.Clear()
                condb.cn.Close()
                condb.adp.Dispose()
                Me.Close()
            End If

        Catch ex As Exception
            ' Failures such as a missing Sales_rec row, a NULL tax field or a non-numeric change
            ' label all end here with only a message shown.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            condb.cn.Close()

        End Try
    End Sub

End Class
