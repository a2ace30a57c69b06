' Builds bill receipts and food tokens from RDLC report files in the ReportViewer's local report.
' Each routine sets the report path first, pushes parameter values read from controls on other
' forms, fills a DataSet through the shared adp and cn with a parameterized query, and binds its
' first table as "DataSet1". POSReceipt_FF reads the live bill from Temp_Bill and then previews or
' prints it. POSReceipt_FF_Dup rebuilds a saved bill from Sales_Detail. Token lists Temp_Bill rows
' on a token report. Shared flags such as bview, bprint and b_summary, set elsewhere, decide
' whether output is previewed or printed.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

    Public Sub POSReceipt_FF()
        ' The report path is set before any SetParameters call, because parameters are checked
        ' against the definition loaded from this file.
        ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\POSReceipt_FF.rdlc"
        Dim rp(1) As ReportParameter
        ' The third argument True makes the logo parameter visible; the value is a file URI, so it
        ' renders only because external images are enabled next.
        rp(1) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logo.jpg", True)

        ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp(1)})

        Try
            Dim param2 As New ReportParameter("param2", "Date/Time: " & Now())
            Dim param4 As New ReportParameter("param4", FF_POS.txtcustomer.Text)
            ' counter is passed as the value and converted to the string the constructor takes.
            Dim param5 As New ReportParameter("param5", counter)

            Dim param6 As New ReportParameter("param6", FF_POS.ToolStripuser.Text)
            ' Each parameter gets its own SetParameters call and is set by name; all must be set
            ' before the report renders.
            ReportViewer1.LocalReport.SetParameters(param6)

            Dim param7 As New ReportParameter("param7", "Add:" & Frmmain.lbladdress.Text & ", Tel:" & Frmmain.lblcontact.Text)
            ReportViewer1.LocalReport.SetParameters(param7)
            Dim param11 As New ReportParameter("param11", FF_POS.txtgtotal.Text)
            Dim param13 As New ReportParameter("param13", FF_POS.txtpaid.Text)
            Dim words As New ReportParameter("words", FF_POS.lblword.Text)
            Dim param14 As New ReportParameter("param14", FF_POS.txtbal.Text)
            ReportViewer1.LocalReport.SetParameters(param14)

            Dim dup As New ReportParameter("dupbill", "Bill")
            ReportViewer1.LocalReport.SetParameters(dup)

            Dim param1 As New ReportParameter("param1", "Bill#:" & FF_POS.ToolStripTextBox1.Text)
            ReportViewer1.LocalReport.SetParameters(param1)
            ReportViewer1.LocalReport.SetParameters(param2)
            ReportViewer1.LocalReport.SetParameters(param13)
            ReportViewer1.LocalReport.SetParameters(param4)
            ReportViewer1.LocalReport.SetParameters(param5)
            ReportViewer1.LocalReport.SetParameters(param11)
            ReportViewer1.LocalReport.SetParameters(words)

            ' Val parses the leading number and converts it back to text; for example "12.50"
            ' becomes 12.5, "1,250" becomes 1 because Val stops at the comma, and "abc" becomes 0.
            Dim param22 As New ReportParameter("param22", Val(FF_POS.txtbal.Text))
            Dim param23 As New ReportParameter("param23", "0")
            ReportViewer1.LocalReport.SetParameters(param23)
            ReportViewer1.LocalReport.SetParameters(param22)
            Dim service As New ReportParameter("service", Val(FF_POS.txtserivce.Text))
            ReportViewer1.LocalReport.SetParameters(service)

            Dim fdisc As New ReportParameter("fdisc", Val(FF_POS.txtdisc.Text))
            ReportViewer1.LocalReport.SetParameters(fdisc)

            Dim myds As DataSet = New DataSet
            ' Only the Temp_Bill rows of the user in uuser are read, in SN order, so the lines
            ' print in entry order.
            sqlstr = "Select * from [Temp_Bill] where User_name =@user Order by SN"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", uuser)
            ' Connection() is called after the adapter is built and before Fill.
            Connection()
            adp.Fill(myds)

            ReportViewer1.LocalReport.DataSources.Clear()
            ' The name "DataSet1" must match the dataset name inside the RDLC, or the report gets
            ' no rows; Tables(0) is the single result of the SELECT.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", myds.Tables(0)))


            ' bview is checked before bprint, so when both are True the receipt is only previewed;
            ' when both are False nothing is shown or printed.
            If bview = True Then
                Me.ReportViewer1.RefreshReport()
                adp.Dispose()
                cn.Close()
                Me.Show()
            ElseIf bprint = True Then
                ' When ToolStripButton10 is checked, printing is skipped, but the form still
                ' closes.
                If FF_POS.ToolStripButton10.Checked = False Then
                    ReportViewer1.LocalReport.Print()
                End If
                adp.Dispose()
                cn.Close()
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
            ' Any failure while setting parameters, filling or printing is shown in a message box,
            ' and cn is closed.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' dpno is matched against B_No and dpcount against the [User] column, so a saved bill is found
    ''' by its number and the user who made it.
    ''' </summary>
    Sub POSReceipt_FF_Dup(ByVal dpno As String, ByVal dpcount As String)
        ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\POSReceipt_FF.rdlc"
        Dim rp(1) As ReportParameter
        rp(1) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logo.jpg", True)

        ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp(1)})
        Try
            Dim param2 As New ReportParameter("param2", "Date/Time: " & Now())
            Dim param4 As New ReportParameter("param4", Frm_dupbill.lblCName.Text)
            Dim param5 As New ReportParameter("param5", counter)

            Dim param6 As New ReportParameter("param6", Frm_dupbill.lbluser.Text)
            ReportViewer1.LocalReport.SetParameters(param6)

            Dim param7 As New ReportParameter("param7", "Add:" & Frmmain.lbladdress.Text & ", Tel:" & Frmmain.lblcontact.Text)
            ReportViewer1.LocalReport.SetParameters(param7)
            Dim param11 As New ReportParameter("param11", Frm_dupbill.lbltotal.Text)
            Dim param13 As New ReportParameter("param13", Frm_dupbill.lblpaid.Text)
            Dim words As New ReportParameter("words", Frm_dupbill.lblword.Text)
            Dim param14 As New ReportParameter("param14", Frm_dupbill.lblbal.Text)
            ReportViewer1.LocalReport.SetParameters(param14)

            Dim dup As New ReportParameter("dupbill", "Bill")
            ReportViewer1.LocalReport.SetParameters(dup)

            Dim param1 As New ReportParameter("param1", "Bill#:" & Frm_dupbill.lblbno.Text)
            ReportViewer1.LocalReport.SetParameters(param1)
            ReportViewer1.LocalReport.SetParameters(param2)
            ReportViewer1.LocalReport.SetParameters(param13)
            ReportViewer1.LocalReport.SetParameters(param4)
            ReportViewer1.LocalReport.SetParameters(param5)
            ReportViewer1.LocalReport.SetParameters(param11)
            ReportViewer1.LocalReport.SetParameters(words)

            Dim param22 As New ReportParameter("param22", Val(Frm_dupbill.lblbal.Text))
            Dim param23 As New ReportParameter("param23", "0")
            ReportViewer1.LocalReport.SetParameters(param23)
            ReportViewer1.LocalReport.SetParameters(param22)
            ' The service charge on a duplicate is always 0, whatever the original bill carried.
            Dim service As New ReportParameter("service", Val(0))
            ReportViewer1.LocalReport.SetParameters(service)

            Dim fdisc As New ReportParameter("fdisc", Val(Frm_dupbill.lbldisc.Text))
            ReportViewer1.LocalReport.SetParameters(fdisc)

            Dim myds As DataSet = New DataSet
            sqlstr = "Select * from [Sales_Detail] where B_No =@bno and [User] =@user"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@bno", dpno)
            adp.SelectCommand.Parameters.AddWithValue("@user", dpcount)
            Connection()
            ' Sources are cleared before Fill here instead of after it; either order leaves only
            ' the new table bound.
            ReportViewer1.LocalReport.DataSources.Clear()
            adp.Fill(myds)
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", myds.Tables(0)))

            ' This path always previews and never prints, whatever bprint holds.
            Me.ReportViewer1.RefreshReport()
            adp.Dispose()
            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    Sub Token(ByVal tempuser As String, ByVal tempno As String, ByVal tempmod As String)
        Try
            ' Token sets its path inside the Try, so a bad report file is caught and shown like
            ' any other error.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Food_Token.rdlc"

            Dim param1 As New ReportParameter("tno", tempno)
            ' The order status is prefixed with " : ", so a tempmod of "Dine In" prints as " :
            ' Dine In".
            Dim param2 As New ReportParameter("status", " : " & tempmod)
            Dim param3 As New ReportParameter("sr", srn)
            ReportViewer1.LocalReport.SetParameters(param1)
            ReportViewer1.LocalReport.SetParameters(param2)
            ReportViewer1.LocalReport.SetParameters(param3)

            Dim myds As DataSet = New DataSet
            ' With no ORDER BY, the row order on the token is whatever the server returns.
            sqlstr = "Select * from [Temp_Bill] where User_name =@user"

            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", tempuser)
            Connection()
            adp.Fill(myds)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", myds.Tables(0)))

            ' Printing and previewing exclude each other here, but the form is shown either way.
            If bprint = True Then
                ReportViewer1.LocalReport.Print()
            Else
                Me.ReportViewer1.RefreshReport()
            End If
            Me.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    Private Sub frmPOSReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        ' When b_summary is set, Bill_summary runs on load before the viewer refreshes.
        If b_summary Then Bill_summary()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub FrmPOSReceipt_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The local report is disposed before the form closes, and FrmPOS is activated so focus
        ' returns to the POS screen.
        ReportViewer1.LocalReport.Dispose()
        FrmPOS.Activate()
    End Sub
End Class
