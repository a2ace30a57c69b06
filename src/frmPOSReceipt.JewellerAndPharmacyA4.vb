' Builds an A4 bill on the form's ReportViewer from a local RDLC report, in either a jeweller
' layout or a pharmacy layout. Each method picks the report file, then sets the image and text
' parameters from controls on FrmPOS and Frmmain. It then loads the bill lines for the current
' user from Temp_Bill and binds them as DataSet1. The form-level flags bview and bprint decide
' whether the bill is shown in this form or printed and the form closed. Both methods reuse the
' shared sqlstr, adp and cn members, and read the flags gst, ufbr, refund and comments, which are
' set outside these methods.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Produces the jeweller bill. ReportPath must be assigned before any SetParameters call,
    ''' because LocalReport checks each parameter name against the loaded report definition and
    ''' throws for names the report does not declare.
    ''' </summary>
    Public Sub A4_Jeweller()
        'BILL
        Try
            ' The gst flag selects between two report definitions, and the branch below sets
            ' matching image parameters.
            If gst = True Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\fbrA4_Jeweller.rdlc" ' rdlc
            Else
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_Jeweller.rdlc" ' rdlc
            End If

            ' Image parameters pass file paths, so EnableExternalImages has to be True before
            ' rendering or the report will not load them. With gst set, both imgqr and wa are
            ' supplied; otherwise only wa is supplied.
            If gst = True Then
                Dim fname As ReportParameter() = New ReportParameter(0) {New ReportParameter("imgqr", "File:\" & "D:\pellaBex.Software\qrc.png", True)}
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {fname(0)})

                Dim whatapplogo As ReportParameter() = New ReportParameter(0) {New ReportParameter("wa", "File:\" & "D:\pellaBex.Software\wa_qr.jpg", True)}
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {whatapplogo(0)})
            Else

                Dim whatapplogo As ReportParameter() = New ReportParameter(0) {New ReportParameter("wa", "File:\" & "D:\pellaBex.Software\wa_qr.jpg", True)}
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {whatapplogo(0)})
            End If

            ' The logo image is supplied in both layouts whatever gst is.
            Dim ReportParameters As ReportParameter() = New ReportParameter(0) {New ReportParameter("imglogo", "File:\" & "D:\pellaBex.Software\logo\logoA4.jpg", True)}
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameters(0)})

            '> Parameters
            Dim printparam2 As New ReportParameter("param1", FrmPOS.lblBNo.Text) 'fbr
            ReportViewer1.LocalReport.SetParameters(printparam2)

            ' The date is formatted explicitly here, so it does not depend on the machine's
            ' culture the way the pharmacy bill's date does.
            Dim printparam1 As New ReportParameter("param2", "Date:" & Format(Date.Now, "dd MMM yyyy / h:mm:ss tt"))
            ReportViewer1.LocalReport.SetParameters(printparam1)

            Dim printparam3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            ReportViewer1.LocalReport.SetParameters(printparam3)

            Dim printparam4 As New ReportParameter("param4", FrmPOS.TextBox5.Text) 'bill#
            ReportViewer1.LocalReport.SetParameters(printparam4)

            Dim printparam7 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(printparam7)

            Dim printparam8 As New ReportParameter("param8", Frmmain.lblNTN.Text)
            ReportViewer1.LocalReport.SetParameters(printparam8)

            ''> Footer Total items Bill Amount
            Dim printparam11 As New ReportParameter("param11", Format(Val(FrmPOS.lbltotal.Text), "0")) ' total bill amount
            ' The total was formatted with "0", which rounds to a whole number, so a lbltotal of
            ' "1234.56" prints as "1235". Val reads a blank or non-numeric label as 0.
            ReportViewer1.LocalReport.SetParameters(printparam11)
            Dim printparam12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            ReportViewer1.LocalReport.SetParameters(printparam12)
            Dim prntword As New ReportParameter("words", FrmPOS.lblword.Text) ' total bill amount in words
            ReportViewer1.LocalReport.SetParameters(prntword)
            Dim prntpayment As New ReportParameter("pm", "Type: " & FrmPOS.cmbpaymode.Text)
            ReportViewer1.LocalReport.SetParameters(prntpayment)
            Dim printparam17 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim printparam18 As New ReportParameter("param18", Frmmain.lblNTN.Text)
            Dim printparam19 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
            Dim printparam20 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
            Dim printparam21 As New ReportParameter("param21", FrmPOS.lblcntn.Text)

            ' The contact and customer parameters are applied together here, and the customer
            ' fields are passed exactly as they stand, even when empty.
            ReportViewer1.LocalReport.SetParameters(printparam17)
            ReportViewer1.LocalReport.SetParameters(printparam18)
            ReportViewer1.LocalReport.SetParameters(printparam19)
            ReportViewer1.LocalReport.SetParameters(printparam20)
            ReportViewer1.LocalReport.SetParameters(printparam21)

            ''Footer
            If ufbr = True Then
                ' When ufbr is set, fbrno takes the tool-strip value; otherwise it falls back to
                ' the same bill number already used for param1.
                Dim printparam22 As New ReportParameter("fbrno", FrmPOS.ToolStripfbr.Text)
                ReportViewer1.LocalReport.SetParameters(printparam22)
            Else
                Dim printparam22 As New ReportParameter("fbrno", FrmPOS.lblBNo.Text)
                ReportViewer1.LocalReport.SetParameters(printparam22)
            End If

            ' An empty comment is replaced with "-", so the report always receives a non-empty
            ' Comment value.
            If comments = String.Empty Then
                Dim lblcomment As New ReportParameter("Comment", "-")
                ReportViewer1.LocalReport.SetParameters(lblcomment)
            Else
                Dim lblcomment As New ReportParameter("Comment", comments)
                ReportViewer1.LocalReport.SetParameters(lblcomment)
            End If

            Dim ds2 As New DataSet
            Dim rptdata As New LocalReport
            ' Only Temp_Bill rows whose User_name matches the current user are read. There is no
            ' ORDER BY, so the line order is whatever the server returns.
            sqlstr = "Select * from [Temp_Bill] where User_name = @uname"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            ' A Nothing uname becomes an empty string, so the parameter always has a value, and
            ' then only rows with an empty User_name match.
            adp.SelectCommand.Parameters.AddWithValue("@uname", If(uname, String.Empty))
            Connection()
            ' Fill opens a closed connection itself and closes it again, but leaves an already
            ' open connection open, which is why cn is closed explicitly afterwards.
            adp.Fill(ds2)

            'SET REPORT VIEWER
            ReportViewer1.LocalReport.DataSources.Clear()
            ' Clearing first stops a repeated call from leaving an older source bound. The name
            ' DataSet1 must match the dataset name inside the RDLC files.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds2.Tables(0)))
            ' bview takes priority over bprint. When neither is set, the report is bound but
            ' neither shown nor printed.
            If bview = True Then
                ReportViewer1.RefreshReport()
                Show()
                adp.Dispose()
                cn.Close()
            Else
                If bprint = True Then
                    ' After handing the report to LocalReportExtensions.Print, the viewer is
                    ' cleared and the form closed, so a print-only run never shows this form.
                    LocalReportExtensions.Print(ReportViewer1.LocalReport)
                    ReportViewer1.Clear()
                    cn.Close()
                    adp.Dispose()
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Any failure in building, loading or printing ends here, and the form is left as it
            ' was.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Produces the pharmacy bill with the same steps as the jeweller bill. It also adds the
    ''' counter, the salesman or user, the discount, carriage and balance figures, and placeholders
    ''' for empty customer fields.
    ''' </summary>
    Public Sub Ph_A4Bill()
        'BILL
        Try
            ' This layout has a single report file and no gst branch, so imgqr is always supplied.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_Ph.rdlc" ' rdlc
            Dim fname As ReportParameter() = New ReportParameter(0) {New ReportParameter("imgqr", "File:\" & "D:\pellaBex.Software\qrc.png", True)}
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {fname(0)})

            Dim ReportParameters As ReportParameter() = New ReportParameter(0) {New ReportParameter("imglogo", "File:\" & "D:\pellaBex.Software\logo\logoA4.jpg", True)}
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameters(0)})

            ' The note image is set only when its file exists; otherwise imgnote is left unset by
            ' this method.
            If System.IO.File.Exists("D:\pellaBex.Software\logo\Note.jpg") = True Then
                Dim imgnote As ReportParameter() = New ReportParameter(0) {New ReportParameter("imgnote", "File:\" & "D:\pellaBex.Software\logo\Note.jpg", True)}
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {imgnote(0)})
            End If

            '> Parameters
            Dim printparam2 As New ReportParameter("param1", "Invoice#:" & FrmPOS.lblBNo.Text)
            ReportViewer1.LocalReport.SetParameters(printparam2)

            ' Concatenating Date.Now uses the current culture's default date and time format.
            Dim printparam1 As New ReportParameter("param2", "Date/Time:" & Date.Now)
            ReportViewer1.LocalReport.SetParameters(printparam1)

            Dim printparam3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            ReportViewer1.LocalReport.SetParameters(printparam3)

            '> Second
            Dim printparam4 As New ReportParameter("param4", FrmPOS.TextBox5.Text)
            ReportViewer1.LocalReport.SetParameters(printparam4)

            Dim printparam5 As New ReportParameter("param5", FrmPOS.ToolStripcounter.Text)
            ReportViewer1.LocalReport.SetParameters(printparam5)

            ' SelectedIndex is -1 when no list item is chosen, even if text was typed. In that
            ' case the printing user is shown instead of a salesman.
            If FrmPOS.ComboBox1.SelectedIndex = -1 Then
                Dim printparam6 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
                ReportViewer1.LocalReport.SetParameters(printparam6)
            Else
                Dim printparam6 As New ReportParameter("param6", "Salesman:" & FrmPOS.ComboBox1.Text)
                ReportViewer1.LocalReport.SetParameters(printparam6)
            End If

            Dim printparam7 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(printparam7)

            Dim printparam8 As New ReportParameter("param8", Frmmain.lblNTN.Text)
            ReportViewer1.LocalReport.SetParameters(printparam8)

            ''> Footer Total items Bill Amount
            Dim printdisc As New ReportParameter("disc", FrmPOS.lbltdisc.Text)
            ' The discount label text is passed unchanged.
            ReportViewer1.LocalReport.SetParameters(printdisc)

            ' Carriage is added to the total before rounding, so a total of "1500" with carriage
            ' of "200" gives "1700".
            Dim printparam11 As New ReportParameter("param11", Format(Val(FrmPOS.lbltotal.Text) + Val(FrmPOS.lblcarige.Text), "0")) ' total bill amout
            ReportViewer1.LocalReport.SetParameters(printparam11)
            Dim printparam12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            ReportViewer1.LocalReport.SetParameters(printparam12)

            Dim prntword As New ReportParameter("words", FrmPOS.lblword.Text) ' total bill amount in words
            ReportViewer1.LocalReport.SetParameters(prntword)
            Dim prntpayment As New ReportParameter("pm", "Mode: " & FrmPOS.cmbpaymode.Text)
            ReportViewer1.LocalReport.SetParameters(prntpayment)

            Dim printparam25 As New ReportParameter("param25", FrmPOS.TextBox2.Text)
            ReportViewer1.LocalReport.SetParameters(printparam25)
            Dim printparam14 As New ReportParameter("param14", FrmPOS.TextBox3.Text)
            ReportViewer1.LocalReport.SetParameters(printparam14)

            Dim printparam17 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim printparam18 As New ReportParameter("param18", Frmmain.lblNTN.Text)
            ' Each empty customer field is sent as "-", unlike the jeweller bill, which passes
            ' these fields through as they are.
            If FrmPOS.lblcadd.Text = String.Empty Then
                Dim printparam19 As New ReportParameter("param19", "-")
                ReportViewer1.LocalReport.SetParameters(printparam19)
            Else
                Dim printparam19 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
                ReportViewer1.LocalReport.SetParameters(printparam19)
            End If

            If FrmPOS.lblcmob.Text = String.Empty Then
                Dim printparam20 As New ReportParameter("param20", "-")
                ReportViewer1.LocalReport.SetParameters(printparam20)
            Else
                Dim printparam20 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
                ReportViewer1.LocalReport.SetParameters(printparam20)
            End If

            If FrmPOS.lblcntn.Text = String.Empty Then
                Dim printparam21 As New ReportParameter("param21", "-")
                ReportViewer1.LocalReport.SetParameters(printparam21)
            Else
                ' A non-empty customer number is sent with the "License'" prefix in front of it.
                Dim printparam21 As New ReportParameter("param21", "License'" & FrmPOS.lblcntn.Text)
                ReportViewer1.LocalReport.SetParameters(printparam21)
            End If

            ReportViewer1.LocalReport.SetParameters(printparam17)
            ReportViewer1.LocalReport.SetParameters(printparam18)

            ' Val returns a Double, which is implicitly turned into the parameter's string value,
            ' so a label of "500" is sent as "500" and a blank one as "0".
            Dim printparam22 As New ReportParameter("param22", Val(FrmPOS.lblcbal.Text))
            ReportViewer1.LocalReport.SetParameters(printparam22)

            ' Val reads an empty or non-numeric TextBox3 as zero, so the bill lines are still
            ' loaded.
            Dim nowPh As Int64 = Convert.ToInt64(Val(FrmPOS.TextBox3.Text))

            If comments = String.Empty Then
                Dim lblcomment As New ReportParameter("Comment", "-")
                ReportViewer1.LocalReport.SetParameters(lblcomment)
            Else
                Dim lblcomment As New ReportParameter("Comment", comments)
                ReportViewer1.LocalReport.SetParameters(lblcomment)
            End If

            ' param23 is the balance after this bill. With lblcbal at 500 and TextBox3 at 200, a
            ' sale gives 700 and a refund gives 300. A TextBox3 of 0, negative, or blank leaves it
            ' at 500.
            If Val(FrmPOS.TextBox3.Text) > 0 Then
                If refund = False Then 'false sale pass
                    Dim printparam23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) + Val(FrmPOS.TextBox3.Text))
                    ReportViewer1.LocalReport.SetParameters(printparam23)
                Else
                    Dim printparam23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) - Val(FrmPOS.TextBox3.Text))
                    ReportViewer1.LocalReport.SetParameters(printparam23)
                End If
            Else
                Dim printparam23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text))
                ReportViewer1.LocalReport.SetParameters(printparam23)
            End If

            Dim ds2 As New DataSet
            Dim rptdata As New LocalReport
            ' Unlike the jeweller query, this one orders the lines by SN, so they print in SN
            ' sequence.
            sqlstr = "Select * from [Temp_Bill] where User_name = @uname Order by SN"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@uname", If(uname, String.Empty))
            Connection()
            adp.Fill(ds2)

            'SET REPORT VIEWER
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds2.Tables(0)))
            ' The show and print handling is the same as in the jeweller bill.
            If bview = True Then
                ReportViewer1.RefreshReport()
                Show()
                adp.Dispose()
                cn.Close()
            Else
                If bprint = True Then
                    LocalReportExtensions.Print(ReportViewer1.LocalReport)
                    ReportViewer1.Clear()
                    cn.Close()
                    adp.Dispose()
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' As in the jeweller layout, failures here are shown to the user before the
            ' connection is closed.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
