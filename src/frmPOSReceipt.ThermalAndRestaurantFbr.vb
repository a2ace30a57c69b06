' Builds receipts and a daily sales report on the form's ReportViewer from RDLC files in the
' application's Report folder. Each routine points LocalReport at a report file and sets the named
' parameters from labels and text boxes on the POS screens and the main form. It then fills a
' DataSet through the shared adapter and connection and binds its first table as "DataSet1".
' Shared flags choose the path: gst picks the tax layout, thrml_rcp adds balance lines, and bview
' or bprint decides whether the form is shown or the report is printed and the form closed. Images
' come from fixed absolute paths as external File: values.
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar
Imports System.Drawing.Printing
Imports System.Security
Imports Microsoft.Reporting.WinForms
Imports System.IO

Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Renders the counter receipt from FrmPOS. The report path is set first because LocalReport
    ''' checks each SetParameters call against the parameters declared in the loaded definition, so
    ''' every later step depends on gst having chosen the right file.
    ''' </summary>
    Sub Bill_previewThrml()

        If gst = True Then
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\" + "Report\fbrReceipt.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\" + "Report\POSReceipt.rdlc"
        End If


        ' Both image parameters and the optional note image are set before the Try, so an error
        ' here, such as a name the chosen report does not declare, reaches the caller instead of
        ' the message box.
        Dim rptParaQr(), rpara2() As ReportParameter
        ReDim rptParaQr(0)
        ReDim rpara2(0)
        ' The third constructor argument marks each parameter as visible; imgqr and imglogo point
        ' at fixed files rather than paths under the startup folder.
        rptParaQr(0) = New ReportParameter("imgqr", "File:\" + "D:\pellaBex.Software" + "\" + "qrc.png", True)
        rpara2(0) = New ReportParameter("imglogo", "File:\" + "D:\pellaBex.Software" + "\logo\" + "logo.jpg", True)

        ' Without EnableExternalImages the viewer will not load the File: paths passed as image
        ' parameters.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ReportViewer1.LocalReport.SetParameters(rptParaQr)
        ReportViewer1.LocalReport.SetParameters(rpara2)

        If gst = False Then

            ' The note image is only passed when the file exists on disk, so the plain invoice
            ' layout gets imgcomment only on machines that have that file.
            If File.Exists("D:\pellaBex.Software\logo\tNote.jpg") Then

                'salesInvoice
                Dim rpara3() As ReportParameter
                ReDim rpara3(0)
                rpara3(0) = New ReportParameter("imgcomment", "File:\" + "D:\pellaBex.Software\logo" + "\tNote.jpg", True)
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters(rpara3)
            End If

        End If

        ' Several parameters are built here but set only after the gst branch. Numeric results
        ' such as param11 are turned into strings when the ReportParameter is constructed.
        Try
            Dim rptpara2 As New ReportParameter("param2", "Date/Time: " & Now)
            Dim rptpara4 As New ReportParameter("param4", "M/S: " & FrmPOS.TextBox5.Text)
            Dim rptpara5 As New ReportParameter("param5", FrmPOS.ToolStripcounter.Text)
            ' With no salesman chosen in ComboBox1 (index -1), the logged-in user is printed as
            ' "Print:". Otherwise the selected salesman's name appears.
            If FrmPOS.ComboBox1.SelectedIndex = -1 Then
                Dim rptpara6 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
                ReportViewer1.LocalReport.SetParameters(rptpara6)
            Else
                Dim rptpara6 As New ReportParameter("param6", "Salesman:" & FrmPOS.ComboBox1.Text)
                ReportViewer1.LocalReport.SetParameters(rptpara6)
            End If
            Dim rptpara7 As New ReportParameter("param7", Frmmain.lbladdress.Text & ", " & Frmmain.lblcontact.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara7)
            Dim rptpara8 As New ReportParameter("param8", Frmmain.lblNTN.Text)
            Dim rptpara9 As New ReportParameter("param9", FrmPOS.lbldisc.Text)
            ' Val reads each label's leading number and gives 0 for blank text, so a total of 1200
            ' and carriage of 50 produce 1250, and an empty carriage label leaves 1200.
            Dim rptpara11 As New ReportParameter("param11", Val(FrmPOS.lbltotal.Text) + Val(FrmPOS.lblcarige.Text))
            Dim rptpara12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            Dim words As New ReportParameter("words", FrmPOS.lblword.Text)
            Dim tdisc As New ReportParameter("tdisc", FrmPOS.lbltdisc.Text)
            ReportViewer1.LocalReport.SetParameters(tdisc)
            Dim rptpara13 As New ReportParameter("param13", FrmPOS.TextBox2.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara13)
            Dim rptpara14 As New ReportParameter("param14", FrmPOS.TextBox3.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara14)
            ' The tax layout gets the tax amount formatted with numformat, the fbrno invoice
            ' number and the "Sales Tax Invoice" heading. The plain layout instead gets the serial
            ' s_no, the comment line and the "Sales Invoice" heading.
            If gst Then
                Dim rptpara10 As New ReportParameter("param10", Format(Val(FrmPOS.lblgst.Text), numformat))
                ReportViewer1.LocalReport.SetParameters(rptpara10)
                Dim fbrno As New ReportParameter("fbrno", "FBR Inv#: " & FrmPOS.ToolStripfbr.Text)
                ReportViewer1.LocalReport.SetParameters(fbrno)
                Dim rptdup As New ReportParameter("dupbill", "Sales Tax Invoice")
                ReportViewer1.LocalReport.SetParameters(rptdup)
            Else
                'salesinvoice
                Dim Serial As New ReportParameter("Serial", "Sr#:" & s_no)
                ReportViewer1.LocalReport.SetParameters(Serial)
                ' An empty comment is replaced with "-" so the comment box on the invoice never
                ' prints blank.
                If comments = String.Empty Then

                    Dim Comment As New ReportParameter("Comment", "-")
                    ReportViewer1.LocalReport.SetParameters(Comment)

                Else

                    Dim Comment As New ReportParameter("Comment", comments)
                    ReportViewer1.LocalReport.SetParameters(Comment)

                End If
                If gst Then
                    Dim advtax As New ReportParameter("advtax", Format(Val(FrmPOS.lbladvtax.Text), numformat))
                    ReportViewer1.LocalReport.SetParameters(advtax)
                End If
                Dim rptdup As New ReportParameter("dupbill", "Sales Invoice")
                ReportViewer1.LocalReport.SetParameters(rptdup)
            End If
            ' The parameters built earlier are set here, once the branch-specific ones are in
            ' place, and both layouts receive them.
            Dim rptpara1 As New ReportParameter("param1", "Bill#:" & FrmPOS.ToolStripStatusLabel8.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara1)
            ReportViewer1.LocalReport.SetParameters(rptpara2)
            ReportViewer1.LocalReport.SetParameters(rptpara4)
            ReportViewer1.LocalReport.SetParameters(rptpara5)
            ReportViewer1.LocalReport.SetParameters(rptpara8)
            ReportViewer1.LocalReport.SetParameters(rptpara9)
            ReportViewer1.LocalReport.SetParameters(rptpara11)
            ReportViewer1.LocalReport.SetParameters(rptpara12)
            ReportViewer1.LocalReport.SetParameters(words)
            If gst = False Then
                ' Val reads blank or non-numeric text in TextBox3 as 0. Convert.ToInt64 rounds
                ' half to even, so 0.5 becomes 0 and counts as nothing received.
                Dim rc = Convert.ToInt64(Val(FrmPOS.TextBox3.Text))
                ' Only the thermal, non-tax receipt shows the customer balance: param22 carries
                ' the label balance and param23 the balance after this payment.
                If thrml_rcp Then

                    Dim rptpara22 As New ReportParameter("param22", Val(FrmPOS.lblcbal.Text))
                    If rc > 0 Then
                        ' A payment adds to the balance and a refund subtracts from it. With a
                        ' balance of 500 and 200 in TextBox3, param23 is 700, or 300 for a refund.
                        ' When the rounded amount is 0 or less, param23 is the text "0".
                        If refund = False Then
                            Dim rptpara23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) + Val(FrmPOS.TextBox3.Text))
                            ReportViewer1.LocalReport.SetParameters(rptpara23)
                        Else
                            Dim rptpara23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) - Val(FrmPOS.TextBox3.Text))
                            ReportViewer1.LocalReport.SetParameters(rptpara23)
                        End If
                    Else
                        Dim rptpara23 As New ReportParameter("param23", "0")
                        ReportViewer1.LocalReport.SetParameters(rptpara23)
                    End If
                    ReportViewer1.LocalReport.SetParameters(rptpara22)
                End If
            End If

            ' Rows come from Temp_Bill for the user shown on FrmPOS, ordered by SN so lines print
            ' in entry order. The adapter and query text are held in the shared adp and sqlstr
            ' fields.
            Dim ds As New DataSet
            sqlstr = "Select * from [Temp_Bill] where User_Name = @user Order by SN"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", FrmPOS.ToolStripuser.Text)
            Connection()
            adp.Fill(ds)
            ' Clearing first keeps exactly one "DataSet1" source, so a table left from an earlier
            ' report on this viewer is not reused.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))
            ' Viewing refreshes and shows this form and leaves it open. Printing sends the report
            ' straight to the printer, clears the viewer and closes the form. When neither flag is
            ' set, the routine ends without showing or printing.
            If bview Then
                ReportViewer1.RefreshReport()
                Show()
                adp.Dispose()
                cn.Close()
                Exit Sub
            ElseIf bprint Then
                ReportViewer1.LocalReport.Print()
                ReportViewer1.Clear()
                adp.Dispose()
                cn.Close()
                Me.Close()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Builds the daily sale report for today from Sales_rec and hands the viewer to SavePDF with a
    ''' fixed file under the Online_rpt folder; it never shows the form. Any error is swallowed
    ''' after closing the connection, so a failed run gives no message.
    ''' </summary>
    Sub Bnline_daily_sale()
        Try

            ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\" + "Report\Daily_sale.rdlc"
            ' The dd-MMM-yyyy format prints a two-digit day, an abbreviated month name and a
            ' four-digit year after "Sale Date:".
            Dim rptpara1 As New ReportParameter("date", "Sale Date:" & Format(Today.Date, "dd-MMM-yyyy"))
            ReportViewer1.LocalReport.SetParameters(rptpara1)


            Dim ds As New DataSet
            ' Only the columns the layout uses are selected, and only rows whose Sale_Date equals
            ' today's date.
            sqlstr = "Select [B_No],[Discount],[sGST],[pTotal],[sTotal],[Client_Name],[Counter] from [Sales_rec]" & _
                        " where Sale_Date = @saledate"
            adp = New SqlDataAdapter(sqlstr, cn)
            ' The date goes in as a date value.
            adp.SelectCommand.Parameters.AddWithValue("@saledate", Today.Date)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))

            ' The report is refreshed with the new data before SavePDF receives the viewer.
            ReportViewer1.RefreshReport()
            SavePDF(ReportViewer1, "D:\pellaBex.Software\Online_rpt\salesrpt.pdf")
            cn.Close()

        Catch ex As Exception
            cn.Close()

        End Try



    End Sub


    ''' <summary>
    ''' Renders the tax receipt for FF_POS with the fixed fbrReceipt_FF layout. It follows the same
    ''' parameter, data and view-or-print steps as Bill_previewThrml, but has no gst, thermal or
    ''' refund branches.
    ''' </summary>
    Sub Fbrreceipt_FF()


        ReportViewer1.LocalReport.ReportPath = Application.StartupPath + "\" + "Report\fbrReceipt_FF.rdlc"

        Dim rptParaQr(), rpara2() As ReportParameter
        ReDim rptParaQr(0)
        ReDim rpara2(0)
        rptParaQr(0) = New ReportParameter("imgqr", "File:\" + "D:\pellaBex.Software" + "\" + "qrc.png", True)
        rpara2(0) = New ReportParameter("imglogo", "File:\" + "D:\pellaBex.Software" + "\logo\" + "logo.jpg", True)

        ReportViewer1.LocalReport.EnableExternalImages = True
        ReportViewer1.LocalReport.SetParameters(rptParaQr)
        ReportViewer1.LocalReport.SetParameters(rpara2)

        Try
            Dim rptpara2 As New ReportParameter("param2", "Date/Time: " & Now)
            Dim rptpara4 As New ReportParameter("param4", "M/S: " & FF_POS.txtcustomer.Text)
            Dim rptpara5 As New ReportParameter("param5", FF_POS.ToolStripcounter.Text)
            ' The printing user is read from FrmPOS, while the data query below filters on uuser,
            ' so the printed name and the bill rows come from different sources.
            Dim rptpara6 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara6)

            Dim rptpara7 As New ReportParameter("param7", "Add:" & Frmmain.lbladdress.Text & ", Tel:" & Frmmain.lblcontact.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara7)
            Dim rptpara8 As New ReportParameter("param8", Frmmain.lblNTN.Text)
            Dim rptpara9 As New ReportParameter("param9", FF_POS.txtdisc.Text)
            ' param11 receives the grand total as a number through Val, while param13 receives the
            ' same text unchanged.
            Dim rptpara11 As New ReportParameter("param11", Val(FF_POS.txtgtotal.Text))
            Dim words As New ReportParameter("words", FF_POS.lblword.Text)

            ' The tax rate text is wrapped into a label, so a rate of 17 prints as "Sales
            ' Tax@17%:".
            Dim rptpara12 As New ReportParameter("gstp", "Sales Tax@" & FF_POS.txtgstp.Text & "%:")
            ReportViewer1.LocalReport.SetParameters(rptpara12)
            Dim rptpara13 As New ReportParameter("param13", FF_POS.txtgtotal.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara13)
            Dim rptpara14 As New ReportParameter("param14", FF_POS.txtserivce.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara14)
            Dim rptpara10 As New ReportParameter("param10", FF_POS.txtgst.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara10)
            Dim fbrno As New ReportParameter("fbrno", "FBR Inv#: " & FF_POS.ToolStripfbr.Text)
            ReportViewer1.LocalReport.SetParameters(fbrno)
            Dim rptdup As New ReportParameter("dupbill", "Sales Tax Invoice")
            ReportViewer1.LocalReport.SetParameters(rptdup)
            Dim rptpara1 As New ReportParameter("param1", "Bill#:" & FF_POS.ToolStripStatusLabel8.Text)
            ReportViewer1.LocalReport.SetParameters(rptpara1)

            ReportViewer1.LocalReport.SetParameters(rptpara2)
            ReportViewer1.LocalReport.SetParameters(rptpara4)
            ReportViewer1.LocalReport.SetParameters(rptpara5)
            ReportViewer1.LocalReport.SetParameters(rptpara8)
            ReportViewer1.LocalReport.SetParameters(rptpara9)
            ReportViewer1.LocalReport.SetParameters(rptpara11)
            ReportViewer1.LocalReport.SetParameters(words)

            Dim ds As New DataSet
            ' Temp_Bill rows are filtered on uuser rather than on a POS label, and ordered by SN.
            sqlstr = "Select * from [Temp_Bill] where User_name = @user Order by SN"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", uuser)
            Connection()
            adp.Fill(ds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))
            ' The ending matches the counter receipt: viewing keeps the form open, printing closes
            ' it, and with neither flag set the report is neither shown nor printed.
            If bview Then
                ReportViewer1.RefreshReport()
                Show()
                adp.Dispose()
                cn.Close()
                Exit Sub
            ElseIf bprint Then
                ReportViewer1.LocalReport.Print()
                ReportViewer1.Clear()
                adp.Dispose()
                cn.Close()
                Me.Close()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try

    End Sub

End Class
