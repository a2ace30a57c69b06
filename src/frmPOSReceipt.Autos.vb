' Builds Autos-style quotations and A4 bills in ReportViewer1's local report, either for the sale
' in progress or as reprints of a saved bill. Every method follows the same order: it sets the
' report path, then the external logo and QR image parameters, then header parameters from Frmmain
' labels and sale parameters. Last, it fills a DataSet and binds its first table as "DataSet1".
' The reprint (_dup) methods read item lines from Sales_Detail by bill number and counter; the
' live ones read Temp_Bill rows for a user name. All four reuse the shared cn, cmd, dr, adp and
' sqlstr fields, and on any error they show a message box and close cn.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.IO


Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

#Region "COMMON"
    ''' <summary>
    ''' Reprints a saved quotation. The client name comes from Sales_rec and the item lines from
    ''' Sales_Detail, both matched on bill number and counter. Any error is shown and closes cn.
    ''' </summary>
    Sub Quotation_Autos_dup(ByVal db_no As String, ByVal duser As String)
        Try
            ' The report path is set before any SetParameters call, because parameters are checked
            ' against the report definition that is loaded.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Quotation_Autos.rdlc"

            Dim parameter(0) As ReportParameter
            parameter(0) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ' External images render only while EnableExternalImages is True, so the file-based
            ' logo value would otherwise come out blank.
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parameter(0)})

            sqlstr = "Select * from [Sales_rec] where B_No = @B_No and Counter = @Counter"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@B_No", db_no)
            cmd.Parameters.AddWithValue("@Counter", duser)
            Connection()
            dr = cmd.ExecuteReader
            ' The result of Read is not checked. When no Sales_rec row matches, reading
            ' Client_Name below throws, and the Catch shows the message.
            dr.Read()


            Dim param1 As New ReportParameter("param1", Frmmain.lblbusiness.Text)
            Dim param2 As New ReportParameter("param2", "Add:" & Frmmain.lbladdress.Text)
            Dim param3 As New ReportParameter("param3", "Ph#:" & Frmmain.lblcontact.Text)
            Dim param4 As New ReportParameter("param4", Frmmain.lblNTN.Text)
            Dim param5 As New ReportParameter("param5", "M/S: " & dr("Client_Name").ToString)
            Dim paramp7 As New ReportParameter("param7", "Print by " & FrmPOS.ToolStripuser.Text)


            ReportViewer1.LocalReport.SetParameters(param1)
            ReportViewer1.LocalReport.SetParameters(param2)
            ReportViewer1.LocalReport.SetParameters(param3)
            ReportViewer1.LocalReport.SetParameters(param4)
            ReportViewer1.LocalReport.SetParameters(param5)
            ReportViewer1.LocalReport.SetParameters(paramp7)

            cmd.Dispose()
            ' The reader must be closed before adp.Fill runs on the same cn, because a
            ' SqlConnection without MARS allows only one open reader.
            dr.Close()
            Dim ds As New DataSet
            sqlstr = "Select * from [Sales_Detail] where B_No = @B_No and Counter = @Counter"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@B_No", db_no)
            adp.SelectCommand.Parameters.AddWithValue("@Counter", duser)
            ' Fill leaves an already open connection open, which is why cn is closed explicitly
            ' afterwards.
            adp.Fill(ds)
            ' Clearing drops any source left by an earlier report in this viewer. The name
            ' "DataSet1" must match the dataset that the .rdlc expects.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ' RefreshReport renders into the viewer, but this method never calls Show, so the form
            ' is displayed elsewhere.
            ReportViewer1.RefreshReport()
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reprints a saved bill in the layout chosen by gst, taking most header values from
    ''' Frm_dupbill labels, Serial_No from Sales_rec and item lines from Sales_Detail, then previews
    ''' or prints it according to bview and bprint.
    ''' </summary>
    Sub Bill_A4FBR_Autos_dup(ByVal db_no As String, ByVal duser As String)
        Try
            ' gst picks between the two layouts. It also decides below whether param18 and param21
            ' are set.
            If gst Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\fbrA4_Autos.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_Autos.rdlc"
            End If
            Dim parameter(0) As ReportParameter
            ' The QR and logo images go through separate one-element SetParameters calls, which
            ' has the same effect as one call with both.
            parameter(0) = New ReportParameter("imgqr", "File:\D:\pellaBex.Software\qrc.png", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parameter(0)})


            Dim parameter1(0) As ReportParameter
            parameter1(0) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parameter1(0)})

            sqlstr = "Select * from [Sales_rec] where B_No = @B_No and Counter = @Counter"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@B_No", db_no)
            cmd.Parameters.AddWithValue("@Counter", duser)
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()

            ' The printed bill number comes from Frm_dupbill.lblbno, not from db_no, so the two
            ' should agree.
            Dim param1 As New ReportParameter("param1", Frm_dupbill.lblbno.Text)
            ReportViewer1.LocalReport.SetParameters(param1)

            Dim param3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            ReportViewer1.LocalReport.SetParameters(param3)
            Dim paramc As New ReportParameter("param4", Frm_dupbill.lblCName.Text)
            ReportViewer1.LocalReport.SetParameters(paramc)
            ' Serial_No is the only value this method takes from the Sales_rec row.
            Dim params As New ReportParameter("param5", dr("Serial_No").ToString)
            ReportViewer1.LocalReport.SetParameters(params)
            Dim paramp6 As New ReportParameter("param6", "Print:" & Frm_dupbill.lbluser.Text)
            ReportViewer1.LocalReport.SetParameters(paramp6)
            Dim paraml7 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(paraml7)

            ' param11 gets the unrounded Val result, while param25 below rounds it. For a total of
            ' "1250.75", param11 receives 1250.75 and param25 receives "1251".
            Dim paramp11 As New ReportParameter("param11", Val(Frm_dupbill.lbltotal.Text))
            ReportViewer1.LocalReport.SetParameters(paramp11)
            Dim paramp12 As New ReportParameter("param12", "No of Items:" & Frm_dupbill.lblnqty.Text)
            ReportViewer1.LocalReport.SetParameters(paramp12)
            Dim paramword As New ReportParameter("words", Frm_dupbill.lblword.Text)
            ReportViewer1.LocalReport.SetParameters(paramword)
            Dim param25 As New ReportParameter("param25", Format(Val(Frm_dupbill.lbltotal.Text), "0"))
            ReportViewer1.LocalReport.SetParameters(param25)
            Dim param14 As New ReportParameter("param14", Frm_dupbill.lblchange.Text)
            ReportViewer1.LocalReport.SetParameters(param14)

            Dim param17 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            ' param17 is built here but set after the If. Only the gst layout receives param18 and
            ' param21.
            If gst Then
                Dim param18 As New ReportParameter("param18", Frmmain.lblNTN.Text)
                ReportViewer1.LocalReport.SetParameters(param18)
                Dim param21 As New ReportParameter("param21", Frm_dupbill.lblcntn.Text)
                ReportViewer1.LocalReport.SetParameters(param21)
            End If
            Dim param19 As New ReportParameter("param19", Frm_dupbill.lblcadd.Text)
            Dim param20 As New ReportParameter("param20", Frm_dupbill.lblcmob.Text)
            ReportViewer1.LocalReport.SetParameters(param17)
            ReportViewer1.LocalReport.SetParameters(param19)
            ReportViewer1.LocalReport.SetParameters(param20)

            ' Val stops at the first non-numeric character and Format "0" rounds. A balance of
            ' "340.6" gives "341", and a blank label gives "0".
            Dim param22 As New ReportParameter("param22", Format(Val(Frm_dupbill.lblcbal.Text), "0"))
            ReportViewer1.LocalReport.SetParameters(param22)
            ' Unlike Val, Convert.ToDecimal throws on a blank or non-numeric lblchange, so the
            ' Catch runs before the item lines are bound. Convert.ToInt64 then rounds 12.7 to 13.
            Dim Papercash As Int64 = Convert.ToInt64(Convert.ToDecimal(Frm_dupbill.lblchange.Text))

            ' In VB, a Nothing string also equals String.Empty here, so an unset comments prints
            ' as "-".
            If comments = String.Empty Then
                Dim paramcomm As New ReportParameter("Comment", "-")
                ReportViewer1.LocalReport.SetParameters(paramcomm)
            Else
                Dim paramcomm As New ReportParameter("Comment", comments)
                ReportViewer1.LocalReport.SetParameters(paramcomm)
            End If
            ' Closed before the adapter query for the same one-reader-per-connection reason as in
            ' the quotation reprint.
            dr.Close()
            cmd.Dispose()

            Dim ds As New DataSet
            Dim localReport As LocalReport = New LocalReport

            sqlstr = "Select * from [Sales_Detail] where B_No = @B_No and Counter = @Counter"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@B_No", db_no)
            adp.SelectCommand.Parameters.AddWithValue("@Counter", duser)
            Connection()
            adp.Fill(ds)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ' bview takes precedence over bprint. If neither is set, the data is bound but the
            ' report is neither shown nor printed.
            If bview Then
                ReportViewer1.RefreshReport()
                Show()
                adp.Dispose()
                cn.Close()
            ElseIf bprint Then
                ' Printing goes straight to the printer from LocalReport. The viewer is then
                ' cleared and this form closed, so nothing is left on screen.
                ReportViewer1.LocalReport.Print()
                ReportViewer1.Clear()
                cn.Close()
                adp.Dispose()
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            cn.Close()
        End Try
    End Sub
#End Region

#Region "Quotation"
    ''' <summary>
    ''' Previews a quotation for the sale in progress. The client name comes from FrmPOS.TextBox5
    ''' and the item lines from Temp_Bill rows for uname. Like the reprint, it refreshes the viewer
    ''' without calling Show.
    ''' </summary>
    Sub Quotation_Autos()
        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Quotation_Autos.rdlc"
            Dim parameter(0) As ReportParameter
            parameter(0) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parameter(0)})

            Dim param1 As New ReportParameter("param1", Frmmain.lblbusiness.Text)
            Dim param2 As New ReportParameter("param2", "Add:" & Frmmain.lbladdress.Text)
            Dim param3 As New ReportParameter("param3", "Ph#:" & Frmmain.lblcontact.Text)
            Dim param4 As New ReportParameter("param4", Frmmain.lblNTN.Text)
            Dim param5 As New ReportParameter("param5", "M/S: " & FrmPOS.TextBox5.Text)
            Dim paramter6 As New ReportParameter("param7", "Print by " & FrmPOS.ToolStripuser.Text)

            ReportViewer1.LocalReport.SetParameters(param1)
            ReportViewer1.LocalReport.SetParameters(param2)
            ReportViewer1.LocalReport.SetParameters(param3)
            ReportViewer1.LocalReport.SetParameters(param4)
            ReportViewer1.LocalReport.SetParameters(param5)
            ReportViewer1.LocalReport.SetParameters(paramter6)

            Dim ds As New DataSet

            ' The rows are filtered by uname here, whereas Bill_A4FBR_Autos filters by
            ' FrmPOS.ToolStripuser.Text. If the two differ, the quotation and the bill list
            ' different rows.
            sqlstr = "Select * from [Temp_Bill] where User_name = @User_name"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@User_name", uname)
            Connection()
            adp.Fill(ds)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ReportViewer1.RefreshReport()
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            cn.Close()
        End Try
    End Sub
#End Region

#Region "Bill A4 Without Qty"
    ''' <summary>
    ''' Builds the A4 bill for the sale in progress, taking totals, customer details and the bill
    ''' number from FrmPOS, and item lines from Temp_Bill for the logged-in user. It then previews
    ''' or prints exactly as Bill_A4FBR_Autos_dup does.
    ''' </summary>
    Sub Bill_A4FBR_Autos()
        Try
            If gst Then
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\fbrA4_Autos.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_Autos.rdlc"
            End If
            Dim disc As Double

            Dim parameter(0) As ReportParameter
            Dim parameter1(0) As ReportParameter
            parameter(0) = New ReportParameter("imgqr", "File:\D:\pellaBex.Software\qrc.png", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parameter(0)})

            parameter1(0) = New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parameter1(0)})

            Dim param1 As New ReportParameter("param1", FrmPOS.lblBNo.Text)
            ReportViewer1.LocalReport.SetParameters(param1)

            Dim param3 As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            ReportViewer1.LocalReport.SetParameters(param3)
            Dim paramc As New ReportParameter("param4", FrmPOS.TextBox5.Text)
            ReportViewer1.LocalReport.SetParameters(paramc)
            ' The serial number is the s_no value, rather than a Sales_rec lookup as in the
            ' reprint.
            Dim params As New ReportParameter("param5", s_no)
            ReportViewer1.LocalReport.SetParameters(params)
            Dim paramp6 As New ReportParameter("param6", "Print:" & FrmPOS.ToolStripuser.Text)
            ReportViewer1.LocalReport.SetParameters(paramp6)
            Dim paraml7 As New ReportParameter("param7", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(paraml7)
            ' The two discount labels are summed. For example, "50" and "25" give 75, and a blank
            ' label counts as 0.
            disc = Val(FrmPOS.lbltdisc.Text) + Val(FrmPOS.lbldisc.Text)
            Dim paramdisc As New ReportParameter("disc", disc)
            ReportViewer1.LocalReport.SetParameters(paramdisc)

            ' Carriage is added to the total before rounding. For example, 1000.4 plus 150 gives
            ' 1150.4, printed as "1150".
            Dim paramp11 As New ReportParameter("param11", Format(Val(FrmPOS.lbltotal.Text) + Val(FrmPOS.lblcarige.Text), "0"))
            ReportViewer1.LocalReport.SetParameters(paramp11)
            Dim paramp12 As New ReportParameter("param12", "No of Items:" & FrmPOS.lblnqty.Text)
            ReportViewer1.LocalReport.SetParameters(paramp12)
            Dim paramword As New ReportParameter("words", FrmPOS.lblword.Text)
            ReportViewer1.LocalReport.SetParameters(paramword)
            ' TextBox2 and TextBox3 are passed as typed, without the rounding the reprint applies
            ' to its total and change.
            Dim param25 As New ReportParameter("param25", FrmPOS.TextBox2.Text)
            ReportViewer1.LocalReport.SetParameters(param25)
            Dim param14 As New ReportParameter("param14", FrmPOS.TextBox3.Text)
            ReportViewer1.LocalReport.SetParameters(param14)

            Dim param17 As New ReportParameter("param17", Frmmain.lblcontact.Text)
            If gst Then
                Dim param18 As New ReportParameter("param18", Frmmain.lblNTN.Text)
                ReportViewer1.LocalReport.SetParameters(param18)
                Dim param21 As New ReportParameter("param21", FrmPOS.lblcntn.Text)
                ReportViewer1.LocalReport.SetParameters(param21)
            End If

            Dim param19 As New ReportParameter("param19", FrmPOS.lblcadd.Text)
            Dim param20 As New ReportParameter("param20", FrmPOS.lblcmob.Text)
            ReportViewer1.LocalReport.SetParameters(param17)
            ReportViewer1.LocalReport.SetParameters(param19)
            ReportViewer1.LocalReport.SetParameters(param20)

            Dim param22 As New ReportParameter("param22", Format(Val(FrmPOS.lblcbal.Text), "0"))
            ReportViewer1.LocalReport.SetParameters(param22)
            ' Val reads blank or non-numeric TextBox3 as 0, so the item lines are still bound.
            Dim Papercash As Int64 = Convert.ToInt64(Val(FrmPOS.TextBox3.Text))

            If comments = String.Empty Then
                Dim paramcomm As New ReportParameter("Comment", "-")
                ReportViewer1.LocalReport.SetParameters(paramcomm)
            Else
                Dim paramcomm As New ReportParameter("Comment", comments)
                ReportViewer1.LocalReport.SetParameters(paramcomm)
            End If
            Dim ds As New DataSet
            Dim localReport As LocalReport = New LocalReport
            sqlstr = "Select * from [Temp_Bill] where User_name = @User_name"
            adp = New SqlDataAdapter(sqlstr, cn)
            ' Temp_Bill rows are selected by the name shown in FrmPOS's tool strip, so only that
            ' user's pending lines appear.
            adp.SelectCommand.Parameters.AddWithValue("@User_name", FrmPOS.ToolStripuser.Text)
            Connection()
            adp.Fill(ds)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
            ' bview takes precedence over bprint, and with neither set the report is only bound.
            If bview Then
                ReportViewer1.RefreshReport()
                Show()
                adp.Dispose()
                cn.Close()
            ElseIf bprint Then
                ReportViewer1.LocalReport.Print()
                ReportViewer1.Clear()
                cn.Close()
                adp.Dispose()
                Me.Close()
            End If
        Catch ex As Exception
            ' Like the reprint methods, this one shows the error before closing cn.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            cn.Close()
        End Try
    End Sub
#End Region

End Class
