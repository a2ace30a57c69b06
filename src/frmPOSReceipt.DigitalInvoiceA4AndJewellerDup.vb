' Fills the form's ReportViewer with an RDLC invoice, its parameters and one data table, then
' either shows the form or prints the report and closes it. FbrA4_DI builds a new A4 bill from
' labels on the open FrmPOS and Frmmain forms and the current user's Temp_Bill rows.
' A4_Jeweller_Dup rebuilds a stored bill from its Sales_rec header and Sales_Detail lines, matched
' by bill number and counter, with labels read from Frm_dupbill. Both methods share the fields cn,
' adp and sqlstr and the condb flags. If neither bview nor bprint is true, the report is prepared
' but not shown or printed.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports MessagingToolkit.Barcode

Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses whatever FrmPOS currently shows, so it must run while that sale is still on screen.
    ''' </summary>
    Public Sub FbrA4_DI()
        Try
            ' The report definition is loaded from the executable's folder. It is set before any
            ' SetParameters call because parameters are matched by name against the loaded
            ' definition, and an unknown name throws.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\fbrDIA4.rdlc"

            Dim rp(0) As ReportParameter

            ' Image parameters pass file paths. The report only loads them when external images
            ' are enabled on the LocalReport.
            rp(0) = New ReportParameter("imgqr", "File:\D:\pellaBex.Software\qrc.png", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp(0)})

            Dim rp1(0) As ReportParameter

            rp1(0) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp1(0)})
            Dim p1 As New ReportParameter("param1", FrmPOS.lblBNo.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p1)
            Dim p2 As New ReportParameter("param2", "Date:" & Format(Date.Now, "dd MMM yyyy / h:mm:ss tt"))
            Me.ReportViewer1.LocalReport.SetParameters(p2)
            Dim p3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p3)
            Dim p4 As New ReportParameter("param4", FrmPOS.TextBox5.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p4)
            ' counter is a field shared across the class, passed as the param5 text.
            Dim p5 As New ReportParameter("param5", counter)
            Me.ReportViewer1.LocalReport.SetParameters(p5)
            ' A SelectedIndex of -1 means no salesman was chosen, so the printing user's name is
            ' shown instead.
            If FrmPOS.ComboBox1.SelectedIndex = -1 Then
                Dim p6 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
                Me.ReportViewer1.LocalReport.SetParameters(p6)
            Else
                Dim p6 As New ReportParameter("param6", "Salesman:" & FrmPOS.ComboBox1.Text)
                Me.ReportViewer1.LocalReport.SetParameters(p6)
            End If
            Dim p7 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p7)
            Dim p8 As New ReportParameter("param8", Frmmain.lblNTN.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p8)
            ' Val reads only the leading number of the label text, so text with no leading digits
            ' becomes 0. The "0" format drops decimals by rounding, so 1234.6 prints as 1235.
            Dim p11 As New ReportParameter("param11", Format(Val(FrmPOS.lbltotal.Text), "0"))
            Me.ReportViewer1.LocalReport.SetParameters(p11)
            Dim p12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p12)
            Dim p13 As New ReportParameter("words", FrmPOS.lblword.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p13)
            Dim pm As New ReportParameter("pm", "Type: " & FrmPOS.cmbpaymode.Text)
            Me.ReportViewer1.LocalReport.SetParameters(pm)
            ' param17 to param21 are built together and then set. The business NTN appears again
            ' here under param18, alongside param8.
            Dim pc As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim p9 As New ReportParameter("param18", Frmmain.lblNTN.Text)
            Dim p10 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
            Dim p14 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
            Dim p15 As New ReportParameter("param21", FrmPOS.lblcntn.Text)
            Me.ReportViewer1.LocalReport.SetParameters(pc)
            Me.ReportViewer1.LocalReport.SetParameters(p9)
            Me.ReportViewer1.LocalReport.SetParameters(p10)
            Me.ReportViewer1.LocalReport.SetParameters(p14)
            Me.ReportViewer1.LocalReport.SetParameters(p15)

            ' numformat is a shared format string applied to the three tax amounts.
            Dim a As New ReportParameter("advtax", Format(Val(FrmPOS.lbladvtax.Text), numformat))
            Me.ReportViewer1.LocalReport.SetParameters(a)

            Dim ah As New ReportParameter("advtaxh", Format(Val(FrmPOS.lbladvhtax.Text), numformat))
            Me.ReportViewer1.LocalReport.SetParameters(ah)

            Dim f As New ReportParameter("furtax", Format(Val(FrmPOS.lblfurtax.Text), numformat))
            Me.ReportViewer1.LocalReport.SetParameters(f)

            ' When ufbr is false, "-" is sent so the fbrno parameter still receives a value.
            If ufbr = True Then
                Dim fbr As New ReportParameter("fbrno", FrmPOS.ToolStripfbr.Text)
                Me.ReportViewer1.LocalReport.SetParameters(fbr)
            Else
                Dim fbr As New ReportParameter("fbrno", "-")
                Me.ReportViewer1.LocalReport.SetParameters(fbr)
            End If

            ' An empty comment setting prints as "-" instead of a blank field.
            If condb.comments = String.Empty Then
                Dim p16 As New ReportParameter("Comment", "-")
                Me.ReportViewer1.LocalReport.SetParameters(p16)
            Else
                Dim p16 As New ReportParameter("Comment", comments)
                Me.ReportViewer1.LocalReport.SetParameters(p16)
            End If

            Dim ds As New DataSet
            Dim localr As New LocalReport()

            ' Bill lines come from the Temp_Bill staging rows of the current user. If() sends a
            ' Nothing user name as an empty string, so the parameter always carries a value.
            sqlstr = "Select * from [Temp_Bill] where User_name = @uname"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@uname", If(uname, String.Empty))

            Connection()
            adp.Fill(ds)
            ' Clearing first drops any data source bound by an earlier call on this form, leaving
            ' one "DataSet1", the dataset name the report expects.
            ReportViewer1.LocalReport.DataSources.Clear()

            ' Fill creates a table even when no rows match, so Tables(0) exists and an empty bill
            ' renders with no lines.
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))
            ' In view mode the report is rendered and the form shown. In print mode the report
            ' goes straight to the printer and the form closes.
            If condb.bview = True Then
                Me.ReportViewer1.RefreshReport()
                Me.Show()
                adp.Dispose()
                cn.Close()
            ElseIf condb.bprint = True Then
                Me.ReportViewer1.LocalReport.Print()
                Me.ReportViewer1.Clear()
                cn.Close()
                adp.Dispose()
                Me.Close()
            End If
        Catch ex As Exception
            ' Any failure, including a missing report file, an unknown parameter or a query error,
            ' closes the connection and shows the message.
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reprints a saved bill. db_no and duser select both the header row and its detail lines.
    ''' </summary>
    Public Sub A4_Jeweller_Dup(ByVal db_no As String, ByVal duser As String)
        Try
            ' condb.gst picks the tax-invoice template. Only that template gets the imgqr image
            ' and the NTN parameters further down; both templates get "wa".
            If condb.gst = True Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\fbrA4_Jeweller.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_Jeweller.rdlc"
            End If

            If condb.gst = True Then
                Dim rp(0) As ReportParameter

                rp(0) = New ReportParameter("imgqr", "File:\D:\pellaBex.Software\qrc.png", True)
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp(0)})


                Dim rp3(0) As ReportParameter

                rp3(0) = New ReportParameter("wa", "File:\D:\pellaBex.Software\wa_qr.jpg", True)
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp3(0)})
            Else
                Dim rp1(0) As ReportParameter

                rp1(0) = New ReportParameter("wa", "File:\D:\pellaBex.Software\wa_qr.jpg", True)
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp1(0)})
            End If


            Dim rp2(0) As ReportParameter

            rp2(0) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp2(0)})
            ' The header values come from the first Sales_rec row matching the bill number and
            ' counter. With no matching row, reading its columns raises an exception handled by
            ' the Catch block.
            sqlstr = "Select * from [Sales_rec] where B_No = @bno and Counter = @duser"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bno", If(db_no, String.Empty))
            cmd.Parameters.AddWithValue("@duser", If(duser, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()

            Dim fb_no, status, paymode As String
            Dim advtax, advhtax, furtax As Double
            Dim wdate As Date

            fb_no = dr.Item("FB_No").ToString
            ' CDbl and CDate throw on NULL columns, which also ends in the Catch block.
            advtax = CDbl(dr.Item("Adv_Tax"))
            advhtax = CDbl(dr.Item("AdvH_Tax"))
            furtax = CDbl(dr.Item("Fur_Tax"))
            wdate = CDate(dr.Item("Sale_Date"))
            status = dr.Item("Status").ToString
            paymode = dr.Item("Payment_Mode").ToString

            Dim p1 As New ReportParameter("param1", Frm_dupbill.lblbno.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p1)
            ' Concatenating the Date uses the current culture's default date-and-time text.
            Dim p2 As New ReportParameter("param2", "Date: " & wdate)
            Me.ReportViewer1.LocalReport.SetParameters(p2)
            Dim p3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p3)

            Dim p4 As New ReportParameter("param4", Frm_dupbill.lblCName.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p4)

            Dim p7 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p7)

            Dim p11 As New ReportParameter("param11", Format(Val(Frm_dupbill.lbltotal.Text), "0"))
            Me.ReportViewer1.LocalReport.SetParameters(p11)

            Dim p12 As New ReportParameter("param12", "No of Items:" & Frm_dupbill.lblnqty.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p12)
            Dim p13 As New ReportParameter("words", Frm_dupbill.lblword.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p13)

            ' p16 is created here but only set later, together with p18 and p19.
            Dim p16 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim p21 As New ReportParameter("param8", status)
            Me.ReportViewer1.LocalReport.SetParameters(p21)

            Dim fbr As New ReportParameter("fbrno", fb_no)
            Me.ReportViewer1.LocalReport.SetParameters(fbr)

            ' The non-GST template receives neither param18 nor param21.
            If condb.gst = True Then
                Dim p17 As New ReportParameter("param18", Frmmain.lblNTN.Text)
                Me.ReportViewer1.LocalReport.SetParameters(p17)

                Dim p20 As New ReportParameter("param21", Frm_dupbill.lblcntn.Text)
                Me.ReportViewer1.LocalReport.SetParameters(p20)
            End If

            Dim p18 As New ReportParameter("param19", Frm_dupbill.lblcadd.Text)

            Dim p19 As New ReportParameter("param20", Frm_dupbill.lblcmob.Text)
            Me.ReportViewer1.LocalReport.SetParameters(p16)
            Me.ReportViewer1.LocalReport.SetParameters(p18)
            Me.ReportViewer1.LocalReport.SetParameters(p19)

            Dim pm As New ReportParameter("pm", "Type: " & paymode)
            Me.ReportViewer1.LocalReport.SetParameters(pm)

            ' The change label goes through Decimal to Int64. Convert.ToInt64 rounds halves to
            ' even, so 12.5 becomes 12 and 13.5 becomes 14. Non-numeric text throws.
            Dim chng As Int64 = Convert.ToInt64(Convert.ToDecimal(Frm_dupbill.lblchange.Text))

            ' As in FbrA4_DI, an empty comment setting is printed as "-".
            If condb.comments = String.Empty Then
                Dim p23 As New ReportParameter("Comment", "-")
                Me.ReportViewer1.LocalReport.SetParameters(p23)
            Else
                Dim p23 As New ReportParameter("Comment", comments)
                Me.ReportViewer1.LocalReport.SetParameters(p23)
            End If

            ' The reader must be closed before the adapter runs on the same connection, because an
            ' open SqlDataReader blocks other commands on that connection.
            dr.Close()
            cmd.Dispose()

            Dim ds As New DataSet
            Dim localr As New LocalReport()

            ' The detail lines use the same bill-number and counter keys as the header, so they
            ' belong to the same saved bill.
            sqlstr = "Select * from [Sales_Detail] where B_No = @bno and Counter = @duser"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@bno", If(db_no, String.Empty))
            adp.SelectCommand.Parameters.AddWithValue("@duser", If(duser, String.Empty))

            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()

            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))
            ' The view and print branches match FbrA4_DI: show the form, or print, clear the
            ' viewer and close.
            If condb.bview = True Then
                Me.ReportViewer1.RefreshReport()
                Me.Show()
                adp.Dispose()
                cn.Close()
            ElseIf condb.bprint = True Then
                Me.ReportViewer1.LocalReport.Print()
                Me.ReportViewer1.Clear()
                cn.Close()
                adp.Dispose()
                Me.Close()
            End If
        Catch ex As Exception
            ' Closing here also covers an exception thrown while the header reader was still open.
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
