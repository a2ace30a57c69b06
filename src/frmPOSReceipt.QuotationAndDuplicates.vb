' Fills ReportViewer1 with one of three printouts: a quotation from the current user's cart, or a
' reprint of a saved sale on the A5 or A4_Ph layout. Each method loads an .rdlc file from the
' Report folder beside the executable. It then sets report parameters from open forms (Frmmain for
' shop details, FrmPOS or Frm_dupbill for sale details) and from the database, binds a query
' result as DataSet1 and refreshes the viewer. The reprints first read the sale header from
' Sales_rec through the shared reader dr, close it, then fill the line items from Sales_Detail on
' the same shared connection cn.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the quotation from the current user's cart in Temp_Bill, with shop details from
    ''' Frmmain and customer and date from FrmPOS. Any failure closes the connection and is
    ''' shown in a message box.
    ''' </summary>
    Public Sub Quotation()

        Try
            ' The report path is set first because SetParameters checks each name against the
            ' parameters defined in the loaded .rdlc. A name the file does not define makes it
            ' throw, which lands in the catch.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Quotation.rdlc"


            Dim locimg As New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ' Without EnableExternalImages the report will not load an image from a file path, so
            ' the logo would not render.
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters({locimg})

            Dim param1 As New ReportParameter("param1", Frmmain.lblbusiness.Text)
            Dim param2 As New ReportParameter("param2", "Add:" & Frmmain.lbladdress.Text)
            Dim param3 As New ReportParameter("param3", "Tel#:" & Frmmain.lblcontact.Text)
            Dim param4 As New ReportParameter("param4", Frmmain.lblNTN.Text)

            Dim param5 As New ReportParameter("param5", "M/S: " & FrmPOS.TextBox5.Text)
            Dim param6 As New ReportParameter("param6", "Date: " & FrmPOS.DateTimePicker1.Value.ToShortDateString)
            Dim param7 As New ReportParameter("param7", "Print by " & uname)

            ReportViewer1.LocalReport.SetParameters(param1)
            ReportViewer1.LocalReport.SetParameters(param2)
            ReportViewer1.LocalReport.SetParameters(param3)
            ReportViewer1.LocalReport.SetParameters(param4)
            ReportViewer1.LocalReport.SetParameters(param5)
            ReportViewer1.LocalReport.SetParameters(param6)
            ReportViewer1.LocalReport.SetParameters(param7)

            Dim ds2 As New DataSet
            sqlstr = "Select [Code],[Product],[Qty],[R_Price],[sTotal] from [Temp_Bill] where User_Name = @uname"
            adp = New SqlDataAdapter(sqlstr, cn)
            ' If() turns a Nothing user name into an empty string so the parameter always carries
            ' a value. In that case only rows with an empty User_Name match.
            adp.SelectCommand.Parameters.AddWithValue("@uname", If(uname, String.Empty))
            ' Connection() is called before Fill, and cn is closed again after the report is bound
            ' or when an error is caught.
            Call Connection()
            adp.Fill(ds2)

            ' The viewer is shared by all three methods. Clearing first leaves only this query's
            ' rows under DataSet1 when the viewer last showed another report.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds2.Tables(0)))
            ReportViewer1.RefreshReport()

            adp.Dispose()
            cn.Close()


        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Reprints sale dpbno from counter dpcounter on the A5 layout. The header row comes from
    ''' Sales_rec and the line items come from Sales_Detail for the date picked in Frm_dupbill.
    ''' Totals, item count, amount in words, payment mode and customer contact come from
    ''' Frm_dupbill's labels. If either query fails, the message is shown and cn is left as it was.
    ''' </summary>
    Sub Dupbill_A5(ByVal dpbno As String, ByVal dpcounter As String)

        Try
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A5.rdlc"

            sqlstr = "Select * from [Sales_rec] where B_No = @bno and counter = @counter"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bno", If(dpbno, String.Empty))
            cmd.Parameters.AddWithValue("@counter", If(dpcounter, String.Empty))
            Call Connection()
            dr = cmd.ExecuteReader
            ' The result of Read is not checked. When no Sales_rec row matches, the first column
            ' read below throws, and the catch shows that message.
            dr.Read()
            Dim sno As String
            Dim UserType As String

            sno = dr("Serial_No").ToString
            UserType = dr("User_Type").ToString

            Dim locimg As New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters({locimg})


            Dim param3 As New ReportParameter("param2", "Date/Time: " & Frm_dupbill.lbldt.Text)
            Dim bname As New ReportParameter("param3", Frmmain.lblbusiness.Text)
            Dim pro As New ReportParameter("param4", dr("Client_Name").ToString)
            ' This reads cell 6 of the grid's current row in Frm_dupbill. If the grid has no
            ' current row, CurrentRow is Nothing and this line throws into the catch.
            Dim dd As New ReportParameter("param5", Frm_dupbill.DataGridView1.CurrentRow.Cells(6).Value.ToString)
            ReportViewer1.LocalReport.SetParameters(dd)
            Dim tel As New ReportParameter("param6", dr("User_Name").ToString)
            ReportViewer1.LocalReport.SetParameters(tel)
            Dim add = New ReportParameter("param7", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(add)
            ' param25 is set here to "Carriage" and set again from the Paid column below. The
            ' later call replaces the value, so the report shows Paid.
            Dim ship = New ReportParameter("param25", "Carriage")
            ReportViewer1.LocalReport.SetParameters(ship)
            Dim param10 As New ReportParameter("param13", CStr(0))
            ReportViewer1.LocalReport.SetParameters(param10)
            Dim ntn As New ReportParameter("param8", Frmmain.lblNTN.Text)
            Dim er As New ReportParameter("param11", Frm_dupbill.lbltotal.Text)
            Dim container As New ReportParameter("param12", "No of Items:" & Frm_dupbill.lblnqty.Text)
            Dim word As New ReportParameter("words", Frm_dupbill.lblword.Text)
            Dim ptype As New ReportParameter("param25", dr("Paid").ToString)
            Dim bal As New ReportParameter("param14", dr("C_Bal").ToString)

            ReportViewer1.LocalReport.SetParameters(param3)
            ReportViewer1.LocalReport.SetParameters(bname)
            ReportViewer1.LocalReport.SetParameters(pro)
            ReportViewer1.LocalReport.SetParameters(ntn)
            ReportViewer1.LocalReport.SetParameters(er)
            ReportViewer1.LocalReport.SetParameters(container)
            ReportViewer1.LocalReport.SetParameters(word)
            ReportViewer1.LocalReport.SetParameters(ptype)
            ReportViewer1.LocalReport.SetParameters(bal)

            ' In VB a Nothing string compares equal to String.Empty, so an unset Comments also
            ' prints "-".
            If Comments = String.Empty Then
                Dim com = New ReportParameter("Comment", "-")
                ReportViewer1.LocalReport.SetParameters(com)
            Else
                Dim com1 = New ReportParameter("Comment", Comments)
                ReportViewer1.LocalReport.SetParameters(com1)
            End If

            Dim pp = New ReportParameter("Serial", "Sr#:" & sno)
            ReportViewer1.LocalReport.SetParameters(pp)

            Dim param1 As New ReportParameter("param1", dr("B_No").ToString)

            ReportViewer1.LocalReport.SetParameters(param1)

            ' CDbl on the text of a NULL column gets an empty string and throws. For Pre_Bal 1500
            ' and C_Bal 250, param23 becomes "1750".
            Dim preb As Double = CDbl(dr("Pre_Bal").ToString)
            Dim cbal As Double = CDbl(dr("C_Bal").ToString)
            Dim tbal As New ReportParameter("param23", CStr(cbal + preb))
            ReportViewer1.LocalReport.SetParameters(tbal)

            Dim mode As New ReportParameter("pm", Frm_dupbill.lblmode.Text)
            ReportViewer1.LocalReport.SetParameters(mode)

            Dim cone = New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim cntn = New ReportParameter("param18", Frmmain.lblNTN.Text)
            Dim cadd = New ReportParameter("param19", Frm_dupbill.lblcadd.Text)
            Dim ccnic = New ReportParameter("param20", Frm_dupbill.lblcmob.Text)
            Dim cntn1 = New ReportParameter("param21", Frm_dupbill.lblcntn.Text)
            Dim cbala = New ReportParameter("param22", Frm_dupbill.lblcbal.Text)

            ReportViewer1.LocalReport.SetParameters(cbala)
            ReportViewer1.LocalReport.SetParameters(cone)
            ReportViewer1.LocalReport.SetParameters(cntn)
            ReportViewer1.LocalReport.SetParameters(cadd)
            ReportViewer1.LocalReport.SetParameters(ccnic)
            ReportViewer1.LocalReport.SetParameters(cntn1)

            cmd.Dispose()
            ' The reader must be closed before Fill runs on the same connection, because an open
            ' reader on cn blocks the next command.
            dr.Close()


            Dim ds11 As New DataSet
            sqlstr = "Select * from [Sales_Detail] where B_No = @bno and Counter = @counter and Sale_Date = @sdate"

            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@bno", If(dpbno, String.Empty))
            adp.SelectCommand.Parameters.AddWithValue("@counter", If(dpcounter, String.Empty))
            ' Sale_Date is matched against the picker's date, sent as a date value.
            adp.SelectCommand.Parameters.AddWithValue("@sdate", Frm_dupbill.DateTimePicker1.Value.Date)
            Call Connection()
            ' Only detail lines matching the bill number, the counter and the picker's date are
            ' bound, so a bill number reused on another day is not mixed in.
            adp.Fill(ds11)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds11.Tables(0)))
            ReportViewer1.RefreshReport()

            cmd.Dispose()
            adp.Dispose()
            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub


    ''' <summary>
    ''' Reprints sale dpbno on the A4 layout. Sales_rec is looked up by bill number and counter,
    ''' while the detail lines are filtered by counter unless the user is admin.
    ''' </summary>
    Sub Dup_phbill(ByVal dpbno As String, ByVal dpcounter As String)

        Try
            ' The QR and logo images are always passed, but imgnote is passed only when its file
            ' exists on disk.
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\A4_Ph.rdlc"

            sqlstr = "Select * from [Sales_rec] where B_No = @bno and counter = @counter"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bno", If(dpbno, String.Empty))
            cmd.Parameters.AddWithValue("@counter", If(dpcounter, String.Empty))
            Call Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            Dim sno As String
            Dim UserType As String

            sno = dr("Serial_No").ToString
            UserType = dr("User_Type").ToString

            Dim locimg1 As New ReportParameter("imgqr", "File:\D:\pellaBex.Software\qrc.png", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters({locimg1})

            Dim locimg As New ReportParameter("imglogo", "File:\D:\pellaBex.Software\logo\logoA4.jpg", True)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ReportViewer1.LocalReport.SetParameters({locimg})

            If IO.File.Exists("D:\pellaBex.Software\logo\Note.jpg") Then
                Dim locimg2 As New ReportParameter("imgnote", "File:\D:\pellaBex.Software\logo\Note.jpg", True)
                ReportViewer1.LocalReport.EnableExternalImages = True
                ReportViewer1.LocalReport.SetParameters({locimg2})
            End If

            Dim ps2 = New ReportParameter("param2", "Date/Time: " & Frm_dupbill.lbldt.Text)
            Dim ps3 = New ReportParameter("param3", Frmmain.lblbusiness.Text)
            Dim ps4 = New ReportParameter("param4", dr("Client_Name").ToString)
            Dim ps5 = New ReportParameter("param5", Frm_dupbill.DataGridView1.CurrentRow.Cells(6).Value.ToString)
            ReportViewer1.LocalReport.SetParameters(ps5)
            ' There are three cases. When pro_sno is off, param6 shows the salesman from
            ' Sales_rec. When pro_sno is on and gst is off, it shows FrmPOS's toolstrip user. When
            ' both are on, param6 is not set here and keeps whatever value the report already has.
            If Not pro_sno Then
                Dim sman = New ReportParameter("param6", "S.man/Booker:" & dr("Salesman").ToString)
                ReportViewer1.LocalReport.SetParameters(sman)
            ElseIf pro_sno And Not gst Then
                Dim sman = New ReportParameter("param6", FrmPOS.ToolStripuser.Text)
                ReportViewer1.LocalReport.SetParameters(sman)
            End If
            Dim ps6 = New ReportParameter("param7", Frmmain.lbladdress.Text)
            ReportViewer1.LocalReport.SetParameters(ps6)
            ' "Carriage" is set only when pro_sno and ufbr are both off. Either way, param25 is
            ' set again below from Paid, and that later value is the one that stays.
            If Not pro_sno And Not ufbr Then
                Dim ship = New ReportParameter("param25", "Carriage")
                ReportViewer1.LocalReport.SetParameters(ship)
            End If

            Dim ps91 = New ReportParameter("param8", Frmmain.lblNTN.Text)
            Dim ps10 = New ReportParameter("param11", Frm_dupbill.lbltotal.Text)
            Dim ps12 = New ReportParameter("param12", "No of Items:" & Frm_dupbill.lblnqty.Text)
            Dim ps13 = New ReportParameter("words", Frm_dupbill.lblword.Text)
            Dim ps14 = New ReportParameter("param25", dr("Paid").ToString)
            Dim ps15 = New ReportParameter("param14", dr("C_Bal").ToString)

            ReportViewer1.LocalReport.SetParameters(ps2)
            ReportViewer1.LocalReport.SetParameters(ps3)
            ReportViewer1.LocalReport.SetParameters(ps4)
            ReportViewer1.LocalReport.SetParameters(ps91)
            ReportViewer1.LocalReport.SetParameters(ps10)
            ReportViewer1.LocalReport.SetParameters(ps12)
            ReportViewer1.LocalReport.SetParameters(ps13)
            ReportViewer1.LocalReport.SetParameters(ps14)
            ReportViewer1.LocalReport.SetParameters(ps15)

            If Comments = String.Empty Then
                Dim com = New ReportParameter("Comment", "-")
                ReportViewer1.LocalReport.SetParameters(com)
            Else
                Dim com1 = New ReportParameter("Comment", Comments)
                ReportViewer1.LocalReport.SetParameters(com1)
            End If


            ' The combined balance param23 is set only when gst is off. For example, Pre_Bal 400
            ' plus C_Bal 100 gives "500".
            If Not gst Then
                Dim preb As Double = CDbl(dr("Pre_Bal").ToString)
                Dim cbal As Double = CDbl(dr("C_Bal").ToString)
                Dim tbal As New ReportParameter("param23", CStr(cbal + preb))
                ReportViewer1.LocalReport.SetParameters(tbal)
            End If

            Dim mode = New ReportParameter("pm", Frm_dupbill.lblmode.Text)
            ReportViewer1.LocalReport.SetParameters(mode)

            Dim param1 As New ReportParameter("param1", dr("B_No").ToString)
            ReportViewer1.LocalReport.SetParameters(param1)

            Dim cone = New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim cntn = New ReportParameter("param18", Frmmain.lblNTN.Text)
            Dim cadd = New ReportParameter("param19", Frm_dupbill.lblcadd.Text)
            Dim ccnic = New ReportParameter("param20", Frm_dupbill.lblcmob.Text)
            Dim cntn1 = New ReportParameter("param21", Frm_dupbill.lblcntn.Text)
            Dim cbala = New ReportParameter("param22", Frm_dupbill.lblcbal.Text)

            ReportViewer1.LocalReport.SetParameters(cbala)
            ReportViewer1.LocalReport.SetParameters(cone)
            ReportViewer1.LocalReport.SetParameters(cntn)
            ReportViewer1.LocalReport.SetParameters(cadd)
            ReportViewer1.LocalReport.SetParameters(ccnic)
            ReportViewer1.LocalReport.SetParameters(cntn1)

            dr.Close()
            cmd.Dispose()


            Dim ds11 As New DataSet
            ' For the admin user the Counter filter is dropped, so every line of that bill number
            ' on that date is listed whichever counter saved it.
            If uuser = "admin" Then
                sqlstr = "Select * from [Sales_Detail] where B_No = @bno and Sale_Date = @sdate"
            Else
                sqlstr = "Select * from [Sales_Detail] where B_No = @bno and Counter = @counter and Sale_Date = @sdate"
            End If
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@bno", If(dpbno, String.Empty))
            ' @counter is added in both branches. The admin query does not reference it, and
            ' SqlClient accepts an unused parameter.
            adp.SelectCommand.Parameters.AddWithValue("@counter", If(dpcounter, String.Empty))
            adp.SelectCommand.Parameters.AddWithValue("@sdate", Frm_dupbill.DateTimePicker1.Value.Date)
            Call Connection()
            adp.Fill(ds11)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds11.Tables(0)))
            ReportViewer1.RefreshReport()

            cmd.Dispose()
            adp.Dispose()
            cn.Close()

        Catch ex As Exception
            ' Closing cn here also ends a connection left open when the header read or Fill failed
            ' part way.
            cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

End Class
