' Rebuilds a duplicate copy of a saved sale bill in ReportViewer1, either as an A4 invoice or as a
' thermal receipt. Each method picks an .rdlc layout from the gst and pro_sno flags and reads the
' bill header row from Sales_rec by bill number and counter. It pushes that row's values, together
' with labels from Frmmain, Frm_dupbill and FrmPOS, into report parameters. It then closes that
' reader, fills a DataSet with the matching Sales_Detail rows as DataSet1 and refreshes the
' viewer. Both methods share the form-level cn, cmd, dr, adp and sqlstr, so calls must not
' overlap, and any exception is shown in a message box before cn is closed.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Reporting.WinForms

Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the A4 layout for bill dpbno at counter dpcounter, with null arguments sent as empty
    ''' strings. Frm_dupbill must already show the same bill, because the date, totals, words, item
    ''' count, mode and customer fields are read from its labels, and param5 may come from its
    ''' grid's current row.
    ''' </summary>
    Public Sub Dpbill_A4(ByVal dpbno As String, ByVal dpcounter As String)
        Try
            ' Four layouts are possible: gst with pro_sno gives fbrA4_Static, gst without it gives
            ' fbrA4, non-gst with pro_sno gives A4_SNo, and otherwise A4. The path is set before
            ' any SetParameters call because parameter names are resolved against the loaded
            ' definition.
            If gst = True Then
                If pro_sno = False Then
                    ReportViewer1.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\Report\fbrA4.rdlc"
                Else
                    ReportViewer1.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\Report\fbrA4_Static.rdlc"
                End If
            Else
                If pro_sno = True Then
                    ReportViewer1.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\Report\A4_SNo.rdlc"
                Else
                    ReportViewer1.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\Report\A4.rdlc"
                End If
            End If
            sqlstr = "Select * from [Sales_rec] where B_No =@bno and Counter =@counter"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bno", If(dpbno, String.Empty))
            cmd.Parameters.AddWithValue("@counter", If(dpcounter, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            ' Only the first matching row is used. If none matches, Read returns False and the
            ' first dr.Item call throws, so control goes to the catch, which shows the message and
            ' closes cn.
            dr.Read()
            Dim serialno As String = dr.Item("Serial_No").ToString()
            Dim ptype As String = dr.Item("User_Type").ToString()
            Dim rp2(0) As ReportParameter
            ' Images are passed as "File:" paths with the visibility argument True, and
            ' EnableExternalImages must be True for the viewer to load a file from outside the
            ' report.
            Dim strimg As String = "File:\D:\pellaBex.Software\qrc.png"
            Dim img As ReportParameter = New ReportParameter("imgqr", strimg, True)
            rp2(0) = img
            ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rp2)
            Dim rp3(0) As ReportParameter
            Dim strlogo As String = "File:\D:\pellaBex.Software\logo\logoA4.jpg"
            Dim logo As ReportParameter = New ReportParameter("imglogo", strlogo, True)
            rp3(0) = logo
            ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rp3)
            Dim rp As ReportParameter = New ReportParameter("param2", "Date/Time: " & Frm_dupbill.lbldt.Text)
            Dim bn As ReportParameter = New ReportParameter("param3", Frmmain.lblbusiness.Text)
            Dim cname As ReportParameter = New ReportParameter("param4", dr.Item("Client_Name").ToString())
            ' param5 shows "Ship To: " plus the User_Type column only when ufbr and pro_sno are
            ' both True; otherwise it takes column index 6 of Frm_dupbill's current grid row, and
            ' if no row is current the access throws into the catch.
            If ufbr = True And pro_sno = True Then
                Dim pt As ReportParameter = New ReportParameter("param5", "Ship To: " & ptype)
                Me.ReportViewer1.LocalReport.SetParameters(pt)
            Else
                Dim cust As ReportParameter = New ReportParameter("param5", Frm_dupbill.DataGridView1.CurrentRow.Cells(6).Value.ToString())
                Me.ReportViewer1.LocalReport.SetParameters(cust)
            End If
            ' With pro_sno False param6 carries the Salesman column; with pro_sno True and gst
            ' False it carries the FrmPOS user label; with both True param6 is not set here.
            If pro_sno = False Then
                Dim sm As ReportParameter = New ReportParameter("param6", "S.man/Booker:" & dr.Item("Salesman").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(sm)
            ElseIf pro_sno = True And gst = False Then
                Dim user As ReportParameter = New ReportParameter("param6", FrmPOS.ToolStripuser.Text)
                Me.ReportViewer1.LocalReport.SetParameters(user)
            End If
            Dim pad As ReportParameter = New ReportParameter("param7", Frmmain.lbladdress.Text)
            Me.ReportViewer1.LocalReport.SetParameters(pad)
            If pro_sno = False And ufbr = False Then
                Dim rvcarriage As ReportParameter = New ReportParameter("param25", "Carriage")
                Me.ReportViewer1.LocalReport.SetParameters(rvcarriage)
            End If
            If gst = False Then
                ' Non-gst layouts always receive param13 as 0.
                Dim sno As ReportParameter = New ReportParameter("param13", 0)
                Me.ReportViewer1.LocalReport.SetParameters(sno)
            End If
            Dim tel As ReportParameter = New ReportParameter("param8", Frmmain.lblNTN.Text)
            ' Format(Val(text), "0") prints a whole number, so a total label of "1250.75" is
            ' printed as "1251".
            Dim carriage As ReportParameter = New ReportParameter("param11", Format(Val(Frm_dupbill.lbltotal.Text), "0"))
            Dim nq As ReportParameter = New ReportParameter("param12", "No of Items:" & Frm_dupbill.lblnqty.Text)
            Dim words As ReportParameter = New ReportParameter("words", Frm_dupbill.lblword.Text)
            ' Paid is converted to Int64, which rounds any fraction away, while C_Bal stays
            ' Decimal and is printed with format "0".
            Dim paid As Int64 = dr.Item("Paid")
            Dim cbal As Decimal = dr.Item("C_Bal")
            Dim rvpo As ReportParameter = New ReportParameter("param25", paid)
            Dim uprice As ReportParameter = New ReportParameter("param14", Format(cbal, "0"))
            Me.ReportViewer1.LocalReport.SetParameters(rp)
            Me.ReportViewer1.LocalReport.SetParameters(bn)
            Me.ReportViewer1.LocalReport.SetParameters(cname)
            Me.ReportViewer1.LocalReport.SetParameters(tel)
            Me.ReportViewer1.LocalReport.SetParameters(carriage)
            Me.ReportViewer1.LocalReport.SetParameters(nq)
            Me.ReportViewer1.LocalReport.SetParameters(words)
            Me.ReportViewer1.LocalReport.SetParameters(rvpo)
            Me.ReportViewer1.LocalReport.SetParameters(uprice)
            ' The Comment parameter is never blank: an empty comments value is printed as "-".
            If comments = String.Empty Then
                Dim comgrs As ReportParameter = New ReportParameter("Comment", "-")
                Me.ReportViewer1.LocalReport.SetParameters(comgrs)
            Else
                Dim comgrs As ReportParameter = New ReportParameter("Comment", comments)
                Me.ReportViewer1.LocalReport.SetParameters(comgrs)
            End If
            ' Pre_Bal and C_Bal go through ToString and then Double; a null column yields an empty
            ' string, which cannot convert and lands in the catch.
            Dim balfc As Double = dr.Item("Pre_Bal").ToString()
            Dim fcbal As Double = dr.Item("C_Bal").ToString()
            If gst = False Then
                Dim serial As ReportParameter = New ReportParameter("Serial", "Sr#:" & serialno)
                Me.ReportViewer1.LocalReport.SetParameters(serial)
                Dim bnum As ReportParameter = New ReportParameter("param1", dr.Item("B_No").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(bnum)
                ' param23 is C_Bal plus Pre_Bal: Pre_Bal 1500 and C_Bal 250.4 give 1750.4, printed
                ' "1750". The gst branch below prints the same sum with numformat instead, and
                ' only when pro_sno is False.
                Dim pre As ReportParameter = New ReportParameter("param23", Format(Val(fcbal + balfc), "0"))
                Me.ReportViewer1.LocalReport.SetParameters(pre)
            End If
            Dim pm As ReportParameter = New ReportParameter("pm", Frm_dupbill.lblmode.Text)
            Me.ReportViewer1.LocalReport.SetParameters(pm)
            If gst = True Then
                ' The label is built from the FrmPOS tax textbox, so a value of "5" gives "W.H.T
                ' (236 H) 5%:"; the advtax amount itself comes from Frm_dupbill.
                Dim advt As ReportParameter = New ReportParameter("advrate", "W.H.T (236 H) " & FrmPOS.txtadvtax.Text & "%:")
                Me.ReportViewer1.LocalReport.SetParameters(advt)
                If pro_sno = True Then
                    ' Only the static gst layout gets rvpo, which carries the Serial_No column.
                    Dim rvsno As ReportParameter = New ReportParameter("rvpo", serialno)
                    Me.ReportViewer1.LocalReport.SetParameters(rvsno)
                End If
                ' param1 carries the bill number in both branches, so every layout receives it.
                Dim bn2 As ReportParameter = New ReportParameter("param1", dr.Item("B_No").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(bn2)
                Dim fbrnumber As ReportParameter = New ReportParameter("fbrno", "FBR Inv.No.:" & dr.Item("FB_No").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(fbrnumber)
                Dim advfbtax As ReportParameter = New ReportParameter("advtax", Format(Val(Frm_dupbill.lbladvtax.Text), numformat))
                Me.ReportViewer1.LocalReport.SetParameters(advfbtax)
                If pro_sno = False Then
                    Dim pre As ReportParameter = New ReportParameter("param23", Format(Val(fcbal + balfc), numformat))
                    Me.ReportViewer1.LocalReport.SetParameters(pre)
                End If
            Else
                Dim bnum As ReportParameter = New ReportParameter("param1", dr.Item("B_No").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(bnum)
            End If
            Dim i_no As ReportParameter = New ReportParameter("param17", Frmmain.lblcontact.Text)
            Dim dbill As ReportParameter = New ReportParameter("param18", Frmmain.lblNTN.Text)
            Dim cur_add As ReportParameter = New ReportParameter("param19", Frm_dupbill.lblcadd.Text)
            Dim cur_mob As ReportParameter = New ReportParameter("param20", Frm_dupbill.lblcmob.Text)
            Dim cur_ntn As ReportParameter = New ReportParameter("param21", Frm_dupbill.lblcntn.Text)
            ' param22 is the customer balance label rounded to a whole number, unlike the C_Bal
            ' column used for param14.
            Dim cbal2 As ReportParameter = New ReportParameter("param22", Format(Val(Frm_dupbill.lblcbal.Text), "0"))
            Me.ReportViewer1.LocalReport.SetParameters(cbal2)
            Me.ReportViewer1.LocalReport.SetParameters(i_no)
            Me.ReportViewer1.LocalReport.SetParameters(dbill)
            Me.ReportViewer1.LocalReport.SetParameters(cur_add)
            Me.ReportViewer1.LocalReport.SetParameters(cur_mob)
            Me.ReportViewer1.LocalReport.SetParameters(cur_ntn)
            ' The header command and reader are released here, before the detail query runs on the
            ' same cn.
            cmd.Dispose()
            dr.Close()
            Dim ds As DataSet = New DataSet
            ' The admin user drops the counter filter, so detail rows of that bill number and date
            ' from any counter appear; @counter is still added but that query text does not use
            ' it.
            If uuser = "admin" Then
                sqlstr = "Select * from [Sales_Detail] where B_No =@bno and Sale_Date =@sdate"
            Else
                sqlstr = "Select * from [Sales_Detail] where B_No =@bno and Counter =@counter and Sale_Date =@sdate"
            End If

            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@bno", If(dpbno, String.Empty))
            adp.SelectCommand.Parameters.AddWithValue("@counter", If(dpcounter, String.Empty))
            ' The date is sent as a date value.
            adp.SelectCommand.Parameters.AddWithValue("@sdate", Frm_dupbill.DateTimePicker1.Value.Date)
            Connection()
            adp.Fill(ds)
            ' Clearing first leaves exactly one source, and its name DataSet1 must match the
            ' dataset name inside the .rdlc for the table to bind.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            ' Only the first table of the filled DataSet is handed to the report.
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))
            Me.ReportViewer1.RefreshReport()
            cmd.Dispose()
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            ' Any failure, from a missing row to a bad parameter name, is only shown to the user;
            ' cn is closed here as well, so the next call starts from a closed connection.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the thermal receipt layout for the same bill key as Dpbill_A4. Most values are passed
    ''' as raw column strings rather than rounded numbers, and the copy is marked with a dupbill
    ''' parameter.
    ''' </summary>
    Public Sub Dupbill_thermal(ByVal dpbno As String, ByVal dpcounter As String)
        Try
            ' Disposes the viewer's local report and releases its sandbox app domain before a new
            ' definition is loaded into it.
            ReportViewer1.LocalReport.Dispose()
            ReportViewer1.LocalReport.ReleaseSandboxAppDomain()
            sqlstr = "Select * from [Sales_rec] where B_No =@bno and Counter =@counter"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@bno", If(dpbno, String.Empty))
            cmd.Parameters.AddWithValue("@counter", If(dpcounter, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            ' As in the A4 method, a bill with no matching header row makes the first dr.Item call
            ' throw into the catch.
            dr.Read()
            ' gst selects fbrReceipt; every other case selects POSReceipt.
            If gst = True Then
                ReportViewer1.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\Report\fbrReceipt.rdlc"
            Else
                ReportViewer1.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath & "\Report\POSReceipt.rdlc"
            End If
            Dim rp2(0) As ReportParameter
            Dim strimg As String = "File:\D:\pellaBex.Software\qrc.png"
            Dim img As ReportParameter = New ReportParameter("imgqr", strimg, True)
            rp2(0) = img
            ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rp2)
            Dim rp3(0) As ReportParameter
            ' The thermal layout uses logo.jpg rather than the A4 logo file.
            Dim strlogo As String = "File:\D:\pellaBex.Software\logo\logo.jpg"
            Dim logo As ReportParameter = New ReportParameter("imglogo", strlogo, True)
            rp3(0) = logo
            ReportViewer1.LocalReport.EnableExternalImages = True
            Me.ReportViewer1.LocalReport.SetParameters(rp3)
            ' The note image is sent only for non-gst receipts and only when the file exists on
            ' disk; rp5 has three slots, but only the third is filled and it is sent alone.
            If gst = False Then
                If IO.File.Exists("D:\pellaBex.Software\logo\tNote.jpg") Then
                    Dim rp5(2) As ReportParameter
                    Dim strcomment As String = "File:\D:\pellaBex.Software\logo\tNote.jpg"
                    Dim img1 As ReportParameter = New ReportParameter("imgcomment", strcomment, True)
                    rp5(2) = img1
                    ReportViewer1.LocalReport.EnableExternalImages = True
                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rp5(2)})
                End If
            End If
            Dim rp As ReportParameter = New ReportParameter("param2", "Date/Time: " & Frm_dupbill.lbldt.Text)
            ' A null Client_Name prints as "Nil". IIf evaluates both branches, but ToString on a
            ' DBNull value returns an empty string, so no exception arises.
            Dim custname As String = IIf(IsDBNull(dr.Item("Client_Name")), "Nil", dr.Item("Client_Name").ToString)
            Dim cname As ReportParameter = New ReportParameter("param4", custname)
            Dim cpa As ReportParameter = New ReportParameter("param5", Frm_dupbill.DataGridView1.CurrentRow.Cells(6).Value.ToString())
            ' param6 here comes from the User_name column, not Salesman as on the A4 layout.
            Dim sman As String = IIf(IsDBNull(dr.Item("User_name")), "Nil", dr.Item("User_name").ToString)
            Dim sm As ReportParameter = New ReportParameter("param6", sman)
            Me.ReportViewer1.LocalReport.SetParameters(sm)
            ' Address and contact are joined into one line, as address followed by ", Tel:" and
            ' the contact label.
            Dim pad As ReportParameter = New ReportParameter("param7", Frmmain.lbladdress.Text & ", Tel:" & Frmmain.lblcontact.Text)
            Me.ReportViewer1.LocalReport.SetParameters(pad)
            Dim tel As ReportParameter = New ReportParameter("param8", Frmmain.lblNTN.Text)
            ' param11 takes the sTotal column as stored, whereas the A4 method rounds the
            ' Frm_dupbill total label.
            Dim carriage As ReportParameter = New ReportParameter("param11", dr.Item("sTotal").ToString)
            Dim nq As ReportParameter = New ReportParameter("param12", "No of Items:" & Frm_dupbill.lblnqty.Text)
            Dim words As ReportParameter = New ReportParameter("words", Frm_dupbill.lblword.Text)

            Dim uprice As ReportParameter = New ReportParameter("param14", dr.Item("C_Bal").ToString)
            Dim paid As ReportParameter = New ReportParameter("param13", dr.Item("Paid").ToString)

            Me.ReportViewer1.LocalReport.SetParameters(paid)
            Me.ReportViewer1.LocalReport.SetParameters(rp)
            Me.ReportViewer1.LocalReport.SetParameters(cname)
            Me.ReportViewer1.LocalReport.SetParameters(cpa)

            Me.ReportViewer1.LocalReport.SetParameters(tel)

            Me.ReportViewer1.LocalReport.SetParameters(carriage)
            Me.ReportViewer1.LocalReport.SetParameters(nq)
            Me.ReportViewer1.LocalReport.SetParameters(words)
            Me.ReportViewer1.LocalReport.SetParameters(uprice)
            ' The dupbill parameter always carries the text "Duplicate".
            Dim dupbill As ReportParameter = New ReportParameter("dupbill", "Duplicate")
            Me.ReportViewer1.LocalReport.SetParameters(dupbill)
            If gst = True Then
                ' Unlike the A4 method, the tax invoice number comes from Frm_dupbill.lblfbr, and
                ' param10 carries the sGST column.
                Dim fbrno As ReportParameter = New ReportParameter("fbrno", "FBR Inv#: " & Frm_dupbill.lblfbr.Text)
                Me.ReportViewer1.LocalReport.SetParameters(fbrno)
                Dim tnote As ReportParameter = New ReportParameter("param10", dr.Item("sGST").ToString)
                Me.ReportViewer1.LocalReport.SetParameters(tnote)
            End If
            ' The bill number is prefixed with "Inv#: " here, while A4 passes it bare.
            Dim bnum As ReportParameter = New ReportParameter("param1", "Inv#: " & dr.Item("B_No").ToString())
            Me.ReportViewer1.LocalReport.SetParameters(bnum)
            Dim dis As ReportParameter = New ReportParameter("param9", dr.Item("Discount").ToString)
            Me.ReportViewer1.LocalReport.SetParameters(dis)
            If gst = False Then
                Dim serial As ReportParameter = New ReportParameter("Serial", "Sr#:" & dr.Item("Serial_No").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(serial)
                If comments = String.Empty Then
                    Dim comgrs As ReportParameter = New ReportParameter("Comment", "-")
                    Me.ReportViewer1.LocalReport.SetParameters(comgrs)
                Else
                    Dim comgrs As ReportParameter = New ReportParameter("Comment", comments)
                    Me.ReportViewer1.LocalReport.SetParameters(comgrs)
                End If
                ' param22 is the balance label text as shown, with no rounding.
                Dim cbal2 As ReportParameter = New ReportParameter("param22", Frm_dupbill.lblcbal.Text)
                Me.ReportViewer1.LocalReport.SetParameters(cbal2)
                Dim pre As Double = dr.Item("Pre_Bal").ToString()
                Dim fcbal As Double = dr.Item("C_Bal").ToString()
                ' The balance sum is passed as an unformatted Double: Pre_Bal 1500 plus C_Bal
                ' 250.4 gives 1750.4.
                Dim presentbal As ReportParameter = New ReportParameter("param23", fcbal + pre)
                Me.ReportViewer1.LocalReport.SetParameters(presentbal)
            End If
            ' The header reader is released before the detail rows are filled through cn.
            cmd.Dispose()
            dr.Close()
            Dim ds As DataSet = New DataSet
            ' As in the A4 query, rows must match this bill number, the date picked in
            ' Frm_dupbill, and the counter for non-admin users.
            If uuser = "admin" Then
                sqlstr = "Select * from [Sales_Detail] where B_No =@bno and Sale_Date =@sdate"
            Else
                sqlstr = "Select * from [Sales_Detail] where B_No =@bno and Counter =@counter and Sale_Date =@sdate"
            End If
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@bno", If(dpbno, String.Empty))
            adp.SelectCommand.Parameters.AddWithValue("@counter", If(dpcounter, String.Empty))
            adp.SelectCommand.Parameters.AddWithValue("@sdate", Frm_dupbill.DateTimePicker1.Value.Date)
            adp.Fill(ds)
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            ' The detail rows bind under the same DataSet1 name used by the A4 layout.
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables(0)))
            Me.ReportViewer1.RefreshReport()
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            ' As in the A4 method, the error is shown and cn closed, so a failed call leaves the
            ' viewer without a refreshed report.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

End Class
