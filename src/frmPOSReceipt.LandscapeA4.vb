' Builds a landscape A4 bill in ReportViewer1 and then either displays it or prints it. The values
' come from what is already shown on FrmPOS and Frmmain, plus the shared fields s_no, comments,
' refund, bview and bprint. Each method sets the report file, passes two image paths and a long
' run of text parameters, and computes two amounts with Val. It then loads the current user's
' Temp_Bill rows into the "DataSet1" source and shows or prints according to bview and bprint.
' Bill_A4lsp_FBR uses A4_GST_landscape.rdlc and also passes "advtax", while Bill_A4Lsp uses
' A4_landscape.rdlc; otherwise they run the same steps, and any exception ends in a message box
' and a closed cn.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class frmPOSReceipt
    Inherits Form

    ''' <summary>
    ''' Fills and outputs the GST landscape bill. Every parameter name passed here must be declared
    ''' in A4_GST_landscape.rdlc, because an undeclared name makes SetParameters throw, which skips
    ''' all later steps and lands in the Catch. The FrmPOS labels must already hold the bill's
    ''' values, since only param11 and param23 are computed here, and bview or bprint must be set
    ''' before the call.
    ''' </summary>
    Public Sub Bill_A4lsp_FBR()
        Try
            ' The path is rooted at the executable's folder, so the Report subfolder must sit
            ' beside it. ReportPath is set before any SetParameters call so that each parameter
            ' can be checked against this definition.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_GST_landscape.rdlc"


            Dim reportPrams(0) As ReportParameter
            ' The third argument marks the parameter visible. The value is a file path to an image
            ' on disk, which the report can load only because EnableExternalImages is switched on.
            reportPrams(0) = New ReportParameter("imgqr", "File:\" & "D:\pellaBex.Software\qrc.png", True)
            ' Without this flag the local report refuses images from outside paths, and the imgqr
            ' and imglogo images fail to render.
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(reportPrams)

            Dim reportPrams1(0) As ReportParameter
            reportPrams1(0) = New ReportParameter("imglogo", "File:\" & "D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(reportPrams1)


            ' Each parameter is sent with its own SetParameters call. A later call for the same
            ' name replaces the earlier value, so only the last value per name reaches the report.
            Dim param1 As New ReportParameter("param1", "Bill#:" & FrmPOS.lblBNo.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param1)

            ' Date.Now is concatenated as text, so its format follows the current culture's date
            ' and time settings.
            Dim param2 As New ReportParameter("param2", "Date/Time:" & (Date.Now()))
            CType(ReportViewer1.LocalReport, Report).SetParameters(param2)

            Dim param3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param3)

            Dim param4 As New ReportParameter("param4", "M/S: " & FrmPOS.TextBox5.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param4)

            Dim param5 As New ReportParameter("param5", FrmPOS.ToolStripcounter.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param5)

            ' SelectedIndex -1 means no entry is chosen in ComboBox1. In that case the line falls
            ' back to the ToolStripuser text with a "Print:" label; otherwise the chosen entry's
            ' text is shown after "Salesman:".
            If FrmPOS.ComboBox1.SelectedIndex = -1 Then
                Dim param6 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
                CType(ReportViewer1.LocalReport, Report).SetParameters(param6)
            Else
                Dim param6 As New ReportParameter("param6", "Salesman:" & FrmPOS.ComboBox1.Text)
                CType(ReportViewer1.LocalReport, Report).SetParameters(param6)
            End If

            Dim param7 As New ReportParameter("param7", "Add:" & Frmmain.lbladdress.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param7)

            Dim param8 As New ReportParameter("param8", Frmmain.lblNTN.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param8)

            Dim param9 As New ReportParameter("param9", FrmPOS.lbldisc.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param9)

            Dim param10 As New ReportParameter("tqty", FrmPOS.lbltqty.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param10)

            ' Val reads only the leading numeric part of each text and yields 0 for empty or
            ' non-numeric text, so this sum does not throw on bad input. For example, lbltotal
            ' "1500" and lblcarige "200" give 1700, while lblcarige "" gives 1500; the Double
            ' result is converted to text for the parameter.
            Dim param11 As New ReportParameter("param11", Val(FrmPOS.lbltotal.Text) + Val(FrmPOS.lblcarige.Text))
            CType(ReportViewer1.LocalReport, Report).SetParameters(param11)

            Dim param12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param12)

            Dim words As New ReportParameter("words", FrmPOS.lblword.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(words)

            Dim pm As New ReportParameter("pm", "Mode: " & FrmPOS.cmbpaymode.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(pm)

            Dim param13 As New ReportParameter("param13", FrmPOS.TextBox2.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param13)

            Dim param14 As New ReportParameter("param14", FrmPOS.TextBox3.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param14)

            Dim param17 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim param18 As New ReportParameter("param18", Frmmain.lblNTN.Text)
            Dim param19 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
            Dim param20 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
            Dim param21 As New ReportParameter("param21", FrmPOS.lblcntn.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param17)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param18)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param19)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param20)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param21)


            ' param22 carries the lblcbal balance as a number through Val. It is set again after
            ' param23 further down, with the same value.
            Dim param22 As New ReportParameter("param22", Val(FrmPOS.lblcbal.Text))
            CType(ReportViewer1.LocalReport, Report).SetParameters(param22)

            ' Only this GST bill passes "advtax"; the plain landscape report does not receive it.
            Dim param33 As New ReportParameter("advtax", FrmPOS.lbladvtax.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param33)

            Dim param2201 As Int64 = Convert.ToInt64(Val(FrmPOS.TextBox3.Text))
            ' s_no is a shared field filled outside this method, and it is printed as is after
            ' "Sr#:".
            Dim Serial As New ReportParameter("Serial", "Sr#:" & s_no)
            CType(ReportViewer1.LocalReport, Report).SetParameters(Serial)

            ' In Visual Basic a Nothing string compares equal to String.Empty, so both an unset
            ' and an empty comments field print "-" rather than a blank.
            If comments = String.Empty Then
                Dim Comment As New ReportParameter("Comment", "-")
                CType(ReportViewer1.LocalReport, Report).SetParameters(Comment)
            Else
                Dim Comment As New ReportParameter("Comment", comments)
                CType(ReportViewer1.LocalReport, Report).SetParameters(Comment)
            End If

            ' param23 is the balance after this bill. A positive TextBox3 amount is added to
            ' lblcbal for a sale and subtracted for a refund: lblcbal "500" and TextBox3 "300"
            ' give 800, or 200 when refund is True. A zero, negative, empty or non-numeric
            ' TextBox3 leaves the balance at 500.
            If Val(FrmPOS.TextBox3.Text) > 0 Then
                If Not refund Then
                    Dim param23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) + Val(FrmPOS.TextBox3.Text))
                    CType(ReportViewer1.LocalReport, Report).SetParameters(param23)
                Else
                    Dim param23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) - Val(FrmPOS.TextBox3.Text))
                    CType(ReportViewer1.LocalReport, Report).SetParameters(param23)
                End If
            Else
                Dim param23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text))
                CType(ReportViewer1.LocalReport, Report).SetParameters(param23)
            End If
            CType(ReportViewer1.LocalReport, Report).SetParameters(param22)

            Dim dts2 As New DataSet()
            Dim rptVWR2 As New LocalReport

            ' The query is parameterised on the ToolStripuser text, so only that user's Temp_Bill
            ' rows appear on the bill. sqlstr, adp and cn are fields shared by both methods.
            sqlstr = "Select * from [Temp_Bill] where User_name = @user"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", FrmPOS.ToolStripuser.Text)

            ' Connection() runs before Fill. SqlDataAdapter.Fill opens cn itself if it is closed
            ' and closes it afterwards, but leaves an already-open connection open.
            Connection()
            adp.Fill(dts2)
            ' Clearing first stops a data source from an earlier run from stacking up with the new
            ' one. The name "DataSet1" must match the dataset declared in the .rdlc. If no rows
            ' match, Tables(0) is still created empty and the bill shows no item lines.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dts2.Tables(0)))
            ' bview takes precedence over bprint. With both False the report is prepared but
            ' neither shown nor printed, and adp and cn are left as they are.
            If bview Then
                ReportViewer1.RefreshReport()
                Me.Width = 1100
                ReportViewer1.Width = 1100
                Me.CenterToScreen()
                Me.Show()
                adp.Dispose()
                cn.Close()
            ElseIf bprint Then
                ' The print path closes the form once printing is done, so no preview window stays
                ' open.
                ReportViewer1.LocalReport.Print()
                Me.Width = 1100
                ReportViewer1.Width = 1100
                Me.CenterToScreen()
                cn.Close()
                adp.Dispose()
                Me.Close()
            End If

        Catch ex As Exception
            ' An error only shows its message, and the form stays in whatever state it reached. cn
            ' is closed so that a later attempt starts from a closed connection.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Runs the same steps as Bill_A4lsp_FBR against A4_landscape.rdlc, without "advtax". Any
    ''' change to the shared parameter list has to be made in both methods and in both report files.
    ''' </summary>
    Public Sub Bill_A4Lsp()
        Try
            ' This report file's parameter list must match the names set below, or SetParameters
            ' throws into the Catch.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_landscape.rdlc"


            Dim reportPrams(0) As ReportParameter
            ' EnableExternalImages is set here as well, so the images load whether or not the GST
            ' bill ran earlier on the same viewer.
            reportPrams(0) = New ReportParameter("imgqr", "File:\" & "D:\pellaBex.Software\qrc.png", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(reportPrams)

            Dim reportPrams1(0) As ReportParameter
            reportPrams1(0) = New ReportParameter("imglogo", "File:\" & "D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(reportPrams1)


            Dim param1 As New ReportParameter("param1", "Bill#:" & FrmPOS.lblBNo.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param1)

            Dim param2 As New ReportParameter("param2", "Date/Time:" & (Date.Now()))
            CType(ReportViewer1.LocalReport, Report).SetParameters(param2)

            Dim param3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param3)

            Dim param4 As New ReportParameter("param4", "M/S: " & FrmPOS.TextBox5.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param4)

            Dim param5 As New ReportParameter("param5", FrmPOS.ToolStripcounter.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param5)

            ' Uses the same salesman fallback as the GST bill: with no ComboBox1 selection, the
            ' ToolStripuser text is shown after "Print:".
            If FrmPOS.ComboBox1.SelectedIndex = -1 Then
                Dim param6 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
                CType(ReportViewer1.LocalReport, Report).SetParameters(param6)
            Else
                Dim param6 As New ReportParameter("param6", "Salesman:" & FrmPOS.ComboBox1.Text)
                CType(ReportViewer1.LocalReport, Report).SetParameters(param6)
            End If

            Dim param7 As New ReportParameter("param7", "Add:" & Frmmain.lbladdress.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param7)

            Dim param8 As New ReportParameter("param8", Frmmain.lblNTN.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param8)

            Dim param9 As New ReportParameter("param9", FrmPOS.lbldisc.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param9)

            Dim param10 As New ReportParameter("tqty", FrmPOS.lbltqty.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param10)

            ' Computes the same Val-based total, so "1500" plus "200" gives 1700 and unreadable
            ' text counts as 0.
            Dim param11 As New ReportParameter("param11", Val(FrmPOS.lbltotal.Text) + Val(FrmPOS.lblcarige.Text))
            CType(ReportViewer1.LocalReport, Report).SetParameters(param11)

            Dim param12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param12)

            Dim words As New ReportParameter("words", FrmPOS.lblword.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(words)

            Dim pm As New ReportParameter("pm", "Mode: " & FrmPOS.cmbpaymode.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(pm)

            Dim param13 As New ReportParameter("param13", FrmPOS.TextBox2.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param13)

            Dim param14 As New ReportParameter("param14", FrmPOS.TextBox3.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param14)

            Dim param17 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim param18 As New ReportParameter("param18", Frmmain.lblNTN.Text)
            Dim param19 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
            Dim param20 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
            Dim param21 As New ReportParameter("param21", FrmPOS.lblcntn.Text)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param17)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param18)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param19)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param20)
            CType(ReportViewer1.LocalReport, Report).SetParameters(param21)

            Dim param22 As New ReportParameter("param22", Val(FrmPOS.lblcbal.Text))
            CType(ReportViewer1.LocalReport, Report).SetParameters(param22)

            Dim param2201 As Int64 = Convert.ToInt64(Val(FrmPOS.TextBox3.Text))
            Dim Serial As New ReportParameter("Serial", "Sr#:" & s_no)
            CType(ReportViewer1.LocalReport, Report).SetParameters(Serial)

            If comments = String.Empty Then
                Dim Comment As New ReportParameter("Comment", "-")
                CType(ReportViewer1.LocalReport, Report).SetParameters(Comment)
            Else
                Dim Comment As New ReportParameter("Comment", comments)
                CType(ReportViewer1.LocalReport, Report).SetParameters(Comment)
            End If

            ' Applies the same balance rule: a positive TextBox3 moves lblcbal up for a sale or
            ' down for a refund, and any other value leaves it unchanged.
            If Val(FrmPOS.TextBox3.Text) > 0 Then
                If Not refund Then
                    Dim param23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) + Val(FrmPOS.TextBox3.Text))
                    CType(ReportViewer1.LocalReport, Report).SetParameters(param23)
                Else
                    Dim param23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text) - Val(FrmPOS.TextBox3.Text))
                    CType(ReportViewer1.LocalReport, Report).SetParameters(param23)
                End If
            Else
                Dim param23 As New ReportParameter("param23", Val(FrmPOS.lblcbal.Text))
                CType(ReportViewer1.LocalReport, Report).SetParameters(param23)
            End If
            CType(ReportViewer1.LocalReport, Report).SetParameters(param22)

            Dim dts2 As New DataSet()
            Dim rptVWR2 As New LocalReport

            ' Loads only the current user's Temp_Bill rows, as the GST bill does.
            sqlstr = "Select * from [Temp_Bill] where User_name = @user"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", FrmPOS.ToolStripuser.Text)

            Connection()
            adp.Fill(dts2)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dts2.Tables(0)))
            ' Makes the same view-or-print choice, so only bview and bprint decide the outcome,
            ' with bview checked first.
            If bview Then
                ReportViewer1.RefreshReport()
                Me.Width = 1100
                ReportViewer1.Width = 1100
                Me.CenterToScreen()
                Me.Show()
                adp.Dispose()
                cn.Close()
            ElseIf bprint Then
                ReportViewer1.LocalReport.Print()
                Me.Width = 1100
                ReportViewer1.Width = 1100
                Me.CenterToScreen()
                cn.Close()
                adp.Dispose()
                Me.Close()
            End If

        Catch ex As Exception
            ' Handles errors the same way: the message is shown and cn is closed, with no retry.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

End Class
