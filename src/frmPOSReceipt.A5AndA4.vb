' Builds and outputs a sale receipt in one of two sizes: Bill_A5 fills the A5 report, and Bill_A4
' fills either the A4 or the A4_SNo report. Both read their values from the live controls of the
' FrmPOS and Frmmain default form instances and pass them to ReportViewer1 as named report
' parameters. Both then load the current user's Temp_Bill rows as "DataSet1". The shared flags
' bview and bprint decide whether the receipt is shown on screen or printed. Both methods reuse
' the shared connection cn, adapter adp and query string sqlstr, so these must be set up by the
' surrounding class before either method is called. Both methods also rely on the shared values
' uname, refund, comments and s_no.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Reporting.WinForms
Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the A5 receipt. Every report parameter is set before the data source is bound, and any
    ''' exception lands in the single Catch block.
    ''' </summary>
    Sub Bill_A5()
        Try

            ' The report file is resolved relative to the running executable's folder, so the
            ' Report folder must ship beside it.
            Me.ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A5.rdlc"
            ' Define Parameter imgPath string
            Dim imgPath As New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)

            ' External images must be enabled before a file-based image parameter is set;
            ' otherwise the report cannot load the logo from disk.
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            ' Set Parameter Report
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {imgPath})

            ' Each SetParameters call sets one named parameter. These names must match the
            ' parameters declared in the .rdlc file, or the report call throws and the Catch shows
            ' the message.
            Dim param1 As New ReportParameter("param1", FrmPOS.lblBNo.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param1)
            ' Only the date is printed here. Bill_A4 adds the time of day.
            Dim param2 As New ReportParameter("param2", "Date:" & (Today.Date.ToShortDateString))
            Me.ReportViewer1.LocalReport.SetParameters(param2)
            Dim param3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param3)
            Dim param4 As New ReportParameter("param4", FrmPOS.TextBox5.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param4)
            Dim param5 As New ReportParameter("param5", FrmPOS.ToolStripcounter.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param5)

            ' SelectedIndex -1 means no salesman was picked, so the receipt shows the logged-in
            ' user's name from the POS tool strip instead.
            If FrmPOS.ComboBox1.SelectedIndex = -1 Then
                Dim param6 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
                Me.ReportViewer1.LocalReport.SetParameters(param6)
            Else
                Dim param6 As New ReportParameter("param6", "Salesman:" & FrmPOS.ComboBox1.Text)
                Me.ReportViewer1.LocalReport.SetParameters(param6)
            End If

            Dim param7 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param7)
            Dim param8 As New ReportParameter("param8", "NTN:" & Frmmain.lblNTN.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param8)

            ' The grand total is the bill total plus carriage, with both read through Val and
            ' rounded to a whole number. For example, "1250.4" plus "50" gives 1300.4, which is
            ' formatted as "1300".
            Dim param11 As New ReportParameter("param11", Format(Val(FrmPOS.lbltotal.Text) + Val(FrmPOS.lblcarige.Text), "0"))
            Me.ReportViewer1.LocalReport.SetParameters(param11)
            Dim param12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param12)
            Dim str As New ReportParameter("words", FrmPOS.lblword.Text)
            Me.ReportViewer1.LocalReport.SetParameters(str)
            Dim param13 As New ReportParameter("param13", FrmPOS.lblcarige.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param13)
            Dim cm1 As New ReportParameter("pm", "Mode: " & FrmPOS.cmbpaymode.Text)
            Me.ReportViewer1.LocalReport.SetParameters(cm1)
            Dim param25 As New ReportParameter("param25", FrmPOS.TextBox2.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param25)
            Dim param14 As New ReportParameter("param14", FrmPOS.TextBox3.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param14)

            ' param17 and param18 are created here but only passed to the report after the three
            ' customer fields below.
            Dim param17 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim param18 As New ReportParameter("param18", Frmmain.lblNTN.Text)
            ' Each empty customer field (address, mobile, NTN) is replaced by "-" so the receipt
            ' never prints a blank slot.
            If FrmPOS.lblcadd.Text = String.Empty Then
                Dim param19 As New ReportParameter("param19", "-")
                Me.ReportViewer1.LocalReport.SetParameters(param19)
            Else
                Dim param19 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
                Me.ReportViewer1.LocalReport.SetParameters(param19)
            End If

            If FrmPOS.lblcmob.Text = String.Empty Then
                Dim param20 As New ReportParameter("param20", "-")
                Me.ReportViewer1.LocalReport.SetParameters(param20)
            Else
                Dim param20 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
                Me.ReportViewer1.LocalReport.SetParameters(param20)
            End If
            If FrmPOS.lblcntn.Text = String.Empty Then
                Dim param21 As New ReportParameter("param21", "-")
                Me.ReportViewer1.LocalReport.SetParameters(param21)
            Else
                Dim param21 As New ReportParameter("param21", FrmPOS.lblcntn.Text)

                Me.ReportViewer1.LocalReport.SetParameters(param21)
            End If
            Me.ReportViewer1.LocalReport.SetParameters(param17)
            Me.ReportViewer1.LocalReport.SetParameters(param18)
            ' This is the customer's previous balance, read through Val and rounded to whole
            ' units.
            Dim param19a As New ReportParameter("param22", Format(Val(FrmPOS.lblcbal.Text), "0"))
            Me.ReportViewer1.LocalReport.SetParameters(param19a)
            ' This conversion reads TextBox3 with Val, so blank or non-numeric text counts as 0.
            Dim aB As Int64 = Convert.ToInt64(Val(FrmPOS.TextBox3.Text))
            Dim sn As New ReportParameter("Serial", "Remarks:" & s_no)
            Me.ReportViewer1.LocalReport.SetParameters(sn)
            ' An empty comment string is printed as "-", matching the customer fields.
            If comments = String.Empty Then
                Dim cm As New ReportParameter("Comment", "-")
                Me.ReportViewer1.LocalReport.SetParameters(cm)
            Else
                Dim cm As New ReportParameter("Comment", comments)
                Me.ReportViewer1.LocalReport.SetParameters(cm)
            End If
            ' param23 is the balance after this bill. With balance "500" and TextBox3 "200", a
            ' normal sale gives 700 and a refund gives 300. If TextBox3 is zero, blank or
            ' negative, the balance is passed unchanged.
            If Val(FrmPOS.TextBox3.Text) > 0 Then
                If refund = False Then
                    ' Val returns a Double, so the sum reaches the report unformatted, unlike the
                    ' rounded param22.
                    Dim param19b As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) + Val(FrmPOS.TextBox3.Text))
                    Me.ReportViewer1.LocalReport.SetParameters(param19b)
                Else
                    Dim param19b As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) - Val(FrmPOS.TextBox3.Text))
                    Me.ReportViewer1.LocalReport.SetParameters(param19b)
                End If
            Else
                Dim param19b As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text))
                Me.ReportViewer1.LocalReport.SetParameters(param19b)
            End If

            Dim ds As New DataSet
            Dim rpt As New LocalReport

            ' Only the bill lines staged for the current user are selected, ordered by SN, so
            ' receipts started by other users on the same table are left out.
            sqlstr = "Select * from [Temp_Bill] where User_name = @uname Order by SN"

            adp = New SqlDataAdapter(sqlstr, cn)
            ' A Nothing user name becomes an empty string, because a null value would not bind as
            ' a usable query parameter.
            adp.SelectCommand.Parameters.AddWithValue("@uname", If(uname, String.Empty))
            Call Connection()
            adp.Fill(ds)

            ' The existing data sources are cleared first so that repeated calls on the same
            ' viewer do not leave a stale "DataSet1" behind.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ' If bview is set, the report is refreshed and the form is shown. Otherwise, if bprint
            ' is set, the report is printed and the form closes itself. If neither flag is set,
            ' the report is configured but never displayed.
            If bview = True Then
                Me.ReportViewer1.RefreshReport()
                Me.Show()
                adp.Dispose()
                cn.Close()

            ElseIf bprint = True Then
                Me.ReportViewer1.LocalReport.Print()
                ' The viewer is cleared after printing, before the connection is closed and the
                ' form is disposed of by Close.
                Me.ReportViewer1.Clear()
                cn.Close()
                adp.Dispose()
                Me.Close()

            End If

        Catch ex As Exception
            ' Any failure shows the message and closes the shared connection.
            MsgBox(ex.Message)
            ' Closing the connection here keeps a failed attempt from holding it open for the next
            ' receipt.
            cn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Fills the A4 receipt. It follows the same steps as Bill_A5, and adds a QR image, a discount
    ''' value, a hold payment mode and a choice between two report layouts.
    ''' </summary>
    Sub Bill_A4()
        Try
            Dim paym As String = String.Empty
            ' When b_mode is set, the bill is being held rather than paid, so the payment-mode
            ' line reads "Hold" instead of the combo box text.
            If b_mode = True Then
                paym = "Hold"
            Else
                paym = FrmPOS.cmbpaymode.Text
            End If
            ' pro_sno chooses the A4_SNo layout instead of the plain A4 layout. The parameters set
            ' below are the same for both, so both layouts must declare them.
            If pro_sno = True Then
                Me.ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_SNo.rdlc"
            Else
                Me.ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4.rdlc"
            End If
            ' Define Parameter imgPath string
            Dim imgqr As New ReportParameter("imgqr", "File:\D:\pellaBex.Software\qrc.png", True)
            ' Setting this flag once before the first image parameter is enough, because it stays
            ' set for the QR code and the logo that follows.
            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            ' Set Parameter Report
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {imgqr})


            Dim imgPath As New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)

            Me.ReportViewer1.LocalReport.EnableExternalImages = True
            ' Set Parameter Report
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {imgPath})

            Dim param1 As New ReportParameter("param1", FrmPOS.lblBNo.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param1)
            ' The A4 layout adds the time of day to the date, unlike Bill_A5.
            Dim param2 As New ReportParameter("param2", "Date/Time:" & (Today.Date.ToShortDateString & " " & TimeOfDay.ToShortTimeString))
            Me.ReportViewer1.LocalReport.SetParameters(param2)
            Dim param3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param3)
            Dim param4 As New ReportParameter("param4", FrmPOS.TextBox5.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param4)
            Dim param5 As New ReportParameter("param5", FrmPOS.ToolStripcounter.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param5)

            If FrmPOS.ComboBox1.SelectedIndex = -1 Then
                ' With no salesman selected, this layout shows the shared uname, whereas Bill_A5
                ' shows the tool strip's user text.
                Dim param6 As New ReportParameter("param6", "Print:" & uname)
                Me.ReportViewer1.LocalReport.SetParameters(param6)
            Else
                ' CDbl throws on blank or non-numeric text, so a salesman with an empty amount
                ' label sends control to the Catch block and no receipt is produced.
                sm_amount = CDbl(FrmPOS.lblsm_amount.Text)
                ' The shared sm_amount is overwritten here, so any other code reading it
                ' afterwards sees this salesman's amount.
                Dim param6 As New ReportParameter("param6", "SM/OB:" & FrmPOS.ComboBox1.Text & " P.A:" & sm_amount)
                Me.ReportViewer1.LocalReport.SetParameters(param6)
            End If


            Dim param7 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param7)
            Dim param8 As New ReportParameter("param8", "NTN:" & Frmmain.lblNTN.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param8)

            ' This discount parameter exists only in the A4 layouts. Bill_A5 never sets it.
            Dim param9 As New ReportParameter("disc", FrmPOS.lbltdisc.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param9)
            ' This is the same whole-number grand total as in Bill_A5: Val of the total plus Val
            ' of the carriage, formatted with "0".
            Dim param11 As New ReportParameter("param11", Format(Val(FrmPOS.lbltotal.Text) + Val(FrmPOS.lblcarige.Text), "0"))
            Me.ReportViewer1.LocalReport.SetParameters(param11)
            Dim param12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param12)
            Dim str As New ReportParameter("words", FrmPOS.lblword.Text)
            Me.ReportViewer1.LocalReport.SetParameters(str)
            Dim param13 As New ReportParameter("param13", FrmPOS.lblcarige.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param13)
            ' paym was chosen at the start of the method, so held bills print "Mode: Hold".
            Dim cm1 As New ReportParameter("pm", "Mode: " & paym)
            Me.ReportViewer1.LocalReport.SetParameters(cm1)
            Dim param25 As New ReportParameter("param25", FrmPOS.TextBox2.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param25)
            Dim param14 As New ReportParameter("param14", FrmPOS.TextBox3.Text)
            Me.ReportViewer1.LocalReport.SetParameters(param14)

            Dim param17 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim param18 As New ReportParameter("param18", Frmmain.lblNTN.Text)
            ' Empty customer fields are again printed as "-".
            If FrmPOS.lblcadd.Text = String.Empty Then
                Dim param19 As New ReportParameter("param19", "-")
                Me.ReportViewer1.LocalReport.SetParameters(param19)
            Else
                Dim param19 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
                Me.ReportViewer1.LocalReport.SetParameters(param19)
            End If

            If FrmPOS.lblcmob.Text = String.Empty Then
                Dim param20 As New ReportParameter("param20", "-")
                Me.ReportViewer1.LocalReport.SetParameters(param20)
            Else
                Dim param20 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
                Me.ReportViewer1.LocalReport.SetParameters(param20)
            End If
            If FrmPOS.lblcntn.Text = String.Empty Then
                Dim param21 As New ReportParameter("param21", "-")
                Me.ReportViewer1.LocalReport.SetParameters(param21)
            Else
                Dim param21 As New ReportParameter("param21", FrmPOS.lblcntn.Text)
                Me.ReportViewer1.LocalReport.SetParameters(param21)
            End If
            Me.ReportViewer1.LocalReport.SetParameters(param17)
            Me.ReportViewer1.LocalReport.SetParameters(param18)
            Dim param19a As New ReportParameter("param22", Format(Val(FrmPOS.lblcbal.Text), "0"))
            Me.ReportViewer1.LocalReport.SetParameters(param19a)
            ' Blank or non-numeric TextBox3 counts as 0, exactly as in Bill_A5.
            Dim aB As Int64 = Convert.ToInt64(Val(FrmPOS.TextBox3.Text))
            Dim sn As New ReportParameter("Serial", "Remarks:" & s_no)
            Me.ReportViewer1.LocalReport.SetParameters(sn)
            If comments = String.Empty Then
                Dim cm As New ReportParameter("Comment", "-")
                Me.ReportViewer1.LocalReport.SetParameters(cm)
            Else
                Dim cm As New ReportParameter("Comment", comments)
                Me.ReportViewer1.LocalReport.SetParameters(cm)
            End If
            ' This uses the same balance rule as Bill_A5: add TextBox3 for a sale, subtract it for
            ' a refund, or leave the balance unchanged when TextBox3 is not positive.
            If Val(FrmPOS.TextBox3.Text) > 0 Then
                If refund = False Then
                    Dim param19b As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) + Val(FrmPOS.TextBox3.Text))
                    Me.ReportViewer1.LocalReport.SetParameters(param19b)
                Else
                    Dim param19b As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) - Val(FrmPOS.TextBox3.Text))
                    Me.ReportViewer1.LocalReport.SetParameters(param19b)
                End If
            Else
                Dim param19b As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text))
                Me.ReportViewer1.LocalReport.SetParameters(param19b)
            End If

            Dim ds As New DataSet
            Dim rpt As New LocalReport

            ' This is the same per-user query, and it replaces the shared sqlstr and adp that
            ' Bill_A5 also uses.
            sqlstr = "Select * from [Temp_Bill] where User_name = @uname Order by SN"

            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@uname", If(uname, String.Empty))
            Call Connection()
            adp.Fill(ds)

            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ' The output branch is the same as in Bill_A5: bview takes priority over bprint, and
            ' the print path closes this form.
            If bview = True Then
                Me.ReportViewer1.RefreshReport()
                Me.Show()
                adp.Dispose()
                cn.Close()

            ElseIf bprint = True Then
                Me.ReportViewer1.LocalReport.Print()
                Me.ReportViewer1.Clear()
                cn.Close()
                adp.Dispose()
                Me.Close()

            End If

        Catch ex As Exception
            ' Any failure, including a failed CDbl conversion or a mismatched report parameter, is
            ' reported in a message box, after which the shared connection is closed.
            MsgBox(ex.Message)
            cn.Close()
        End Try


    End Sub


End Class
