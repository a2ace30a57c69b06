Imports System.IO

''' <summary>
''' The services the program calls over the network, each answered by its stand-in on this machine
''' (run.sh starts them): the fiscal service, the digital-invoicing gateway, the SMS gateway, the FTP
''' server, the backup agent and the online booking database.
''' </summary>
Public Class ServicesTests
    Private Const D As String = "D:\pellaBex.Software\"

    ''' <summary>One pending bill line of the logged-in user, as the sale screen keeps it.</summary>
    Private Shared Sub PendingLine(product As String, total As Double)
        Sql("Delete from [Temp_Bill] where User_Name=@u", "@u", AdminUser)
        Sql("Insert into [Temp_Bill]([Code],[Product],[PCTCode],[GSTP],[GST],[S_price],[Disc_Rate],[R_price],[sTotal],[Discount],[Qty],[Q_W],[Fur_Tax],[Sale_Type],[SRO_ScheduleNo],[SRO_SerialNo],[User],[User_Name]) " &
            "Values('SV1',@p,'0101.1000',17,0,@t,@t,@t,@t,0,1,'Numbers, pieces, units',0,'Goods at standard rate (default)','','',@u,@u)", "@p", product, "@t", total, "@u", AdminUser)
    End Sub

    ''' <summary>The value the report shown in form gives parameter name.</summary>
    Private Shared Function Param(form As Form, name As String) As String
        Dim list = CType(form.Controls.Find("Parameters", True)(0), ListView)
        Return list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = name).SubItems(1).Text
    End Function

    ''' <summary>
    ''' A restaurant sale (FF_POS) by a user whose FBR flag is on, with bills shown: the line added from the search
    ''' box goes to the fiscal service, whose number shows on the receipt and is saved with the bill; the bill's
    ''' reprint through Frm_dupbill lists its line.
    ''' </summary>
    <Fact>
    Public Sub RestaurantSaleWithTheUsersFbrFlagGetsItsFiscalNumber()
        Sql("Update [User] Set [FBR]=1 where User_Name=@u", "@u", AdminUser)
        Sql("Update [POS_Setting] Set [Bill_View]=1 where user_Name=@u", "@u", AdminUser)
        Sql("Delete from [Temp_Bill] where [User]=@u", "@u", AdminUser)
        Sql("Delete from [Product] where BCode='SVF1'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[R_Price],[Qty]) Values('SVF1','SVF Tea','SVF',80,10)")
        Dim fbr As String = Nothing
        Try
            LogIn()
            Ui(Sub()
                   F.Frmmain.Hide()
                   ' A fresh sale screen, as when it is opened: its Load numbers the bill. One left open by
                   ' another test keeps that test's bill number (which Bill_rec saves) and is not loaded again.
                   F.FF_POS.Dispose()
                   F.FF_POS.Show()
                   F.FF_POS.txtsearch.Text = "SVF Tea"
                   GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F.FF_POS.txtsearch, {New KeyPressEventArgs(Chr(13))})
                   Dim bno = F.FF_POS.ToolStripTextBox1.Text
                   F.FF_POS.txtpaid.Text = "100"
                   F.FF_POS.Button1.PerformClick()
                   ' The invoice's date and time, then the digits of the bill number (USIN).
                   fbr = F.FF_POS.ToolStripfbr.Text
                   Assert.Matches("^\d{12}" & System.Text.RegularExpressions.Regex.Replace(bno, "\D", "") & "$", fbr)
                   Assert.Equal("FBR Inv#: " & fbr, Param(F.frmPOSReceipt, "fbrno"))
                   Assert.Equal(fbr, CStr(Sql("Select TOP 1 FB_No from [Sales_rec] where B_No=@b Order by SN desc", "@b", bno)))
                   F.frmPOSReceipt.Hide()
                   F.Frm_dupbill.Show()
                   F.Frm_dupbill.DateTimePicker1.Value = Today
                   F.Frm_dupbill.DataGridView1.CurrentCell = F.Frm_dupbill.DataGridView1.Rows.Cast(Of DataGridViewRow).Last(Function(r) r.Cells(0).Value.ToString = bno).Cells(0)
                   F.Frm_dupbill.Button1.PerformClick()
                   Dim lines = CType(F.frmPOSReceipt.Controls.Find("DataSet1", True)(0), DataGridView)
                   Assert.Contains("SVF Tea", lines.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Product").Value.ToString))
               End Sub)
        Finally
            Ui(Sub()
                   F.Frm_dupbill.Close()
                   F.frmPOSReceipt.Hide()
                   F.FF_POS.Close()
               End Sub)
            Sql("Update [User] Set [FBR]=0 where User_Name=@u", "@u", AdminUser)
            Sql("Update [POS_Setting] Set [Bill_View]=0 where user_Name=@u", "@u", AdminUser)
            Sql("Delete from [Product] where BCode='SVF1'")
            Sql("Delete from [Sales_rec] where FB_No=@f", "@f", fbr & "")
            Sql("Delete from [Sales_Detail] where FB_No=@f", "@f", fbr & "")
        End Try
    End Sub

    <Fact>
    Public Sub DigitalInvoicePostsAndGetsItsInvoiceNumber()
        LogIn()
        ' A registered seller: NTN and province of the business.
        Sql("Update [company_info] Set [NTN]='1234567', [Ref]='Punjab'")
        PendingLine("SV Soap", 150)
        ' The seller's token for the gateway is a setting the log-in of the first commit does not read.
        token_key = "pos-token"
        Try
            Ui(Sub()
                   F.Frmmain.Load_info()
                   F.FrmPOS.Show()
                   Messages.Clear()
                   F.FrmPOS.Digital_invoice_data()
                   Assert.Matches("^1234567DI\d{16}$", F.FrmPOS.ToolStripfbr.Text)
               End Sub)
            Assert.Empty(Messages)
        Finally
            ' Closed also on a failure: the sale screen left open would be the next test's.
            Ui(Sub() F.FrmPOS.Close())
            token_key = Nothing
            Sql("Update [company_info] Set [NTN]='', [Ref]=''")
            Sql("Delete from [Temp_Bill] where User_Name=@u", "@u", AdminUser)
        End Try
    End Sub

    ''' <summary>
    ''' CreateObject finds the program's classes by ProgId in the folder of the program it runs in,
    ''' which for these tests is the test runner's: so the bill's SMS goes out from a second
    ''' application domain based in the program's folder, with its own default form instances.
    ''' </summary>
    <Fact>
    Public Sub SmsIsSentToTheGatewayWithTheBillsTotal()
        Dim sent = Path.Combine(RunFolder, "sms.txt")
        Dim before = If(File.Exists(sent), File.ReadAllLines(sent).Length, 0)
        Dim program = AppDomain.CreateDomain("program", Nothing, New AppDomainSetup With {.ApplicationBase = Path.GetDirectoryName(GetType(Global.pellaBex.Net.FrmPOS).Assembly.Location)})
        Dim sms As New Threading.Thread(Sub() program.DoCallBack(AddressOf SendBillSms))
        sms.IsBackground = True
        sms.Start()
        ' A failure shows a message box that nobody in that domain answers.
        Assert.True(sms.Join(30000), "FrmPOS.SMS did not return")
        Dim lines = File.ReadAllLines(sent)
        Assert.Equal(before + 1, lines.Length)
        Assert.Contains(vbTab & "03001234567" & vbTab & "Mr.Ali Total Bill:1250 ", lines.Last())
    End Sub

    Private Shared Sub SendBillSms()
        F.FrmPOS.Read_txtfile()
        F.FrmPOS.lblCName.Text = "Ali"
        F.FrmPOS.lblcmob.Text = "03001234567"
        F.FrmPOS.lbltotal.Text = "1250"
        F.FrmPOS.SMS()
    End Sub

    <Fact>
    Public Sub ReportPdfIsUploadedToTheFtpServer()
        LogIn()
        Sql("Delete from [FTP_Settings]")
        Sql("Insert into [FTP_Settings]([FTP_Server],[FTP_User],[FTP_Password]) Values('pos-server','pos','pos123')")
        Directory.CreateDirectory(D & "Online_rpt")
        Dim pdf = System.Text.Encoding.ASCII.GetBytes("%PDF-1.4 report " & Now.Ticks)
        File.WriteAllBytes(D & "Online_rpt\srpt.pdf", pdf)
        Try
            Ui(Sub()
                   F.FrmReports.Show()
                   F.FrmReports.Button3.PerformClick()
                   Assert.Equal("Uploaded Success", F.FrmReports.lblstatus.Text)
                   F.FrmReports.Close()
               End Sub)
            Assert.Equal(pdf, File.ReadAllBytes(Path.Combine(RunFolder, "ftp", "srpt.pdf")))
        Finally
            Sql("Delete from [FTP_Settings]")
        End Try
    End Sub

    ''' <summary>Runs xdotool on the tests' display; returns what it prints.</summary>
    Private Shared Function X(args As String) As String
        Using tool = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return text.Trim()
        End Using
    End Function

    ''' <summary>The id of the shown window whose title is title, waiting for it up to 30 s.</summary>
    Private Shared Function Window(title As String) As String
        For i = 1 To 60
            Dim id = X("search --onlyvisible --name ""^" & title.Replace(".", "\.") & "$""")
            If id <> "" Then Return id.Split(CChar(vbLf))(0)
            Threading.Thread.Sleep(500)
        Next
        Throw New TimeoutException("No window " & title)
    End Function

    ''' <summary>
    ''' The agent is a program beside the program (Application.StartupPath), so this runs the program
    ''' itself and works its windows as a user does: log in, close the licence notice, press Agent.
    ''' </summary>
    <Fact>
    Public Sub Button4StartsTheAgentWhoseBackupWritesAFile()
        Dim backup = D & "dbbkup\bkup" & Format(Date.Now, "yyyy-M-d HH")
        If Directory.Exists(backup) Then Directory.Delete(backup, True)
        ' Where Button4 "Agent" is in the main window, laid out as here.
        Dim agent As Point
        LogIn()
        Ui(Sub()
               agent = F.Frmmain.Button4.Location + New Size(F.Frmmain.Button4.Width \ 2, F.Frmmain.Button4.Height \ 2)
               F.Frmmain.Hide()
           End Sub)
        ' The program as run.sh builds it, with the agent beside it.
        Dim exe = Path.Combine(RunFolder, "..", "src", "bin", "Debug", "net48", "pellaBexNet.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .WorkingDirectory = RunFolder})
            Try
                X("windowfocus --sync " & Window("Login") & " type " & AdminUser)
                X("key Tab type " & AdminPassword)
                X("key Return")
                X("windowfocus --sync " & Window("pellaBexNet") & " key Return")
                X("mousemove --window " & Window("pellaBex.Net") & " " & agent.X & " " & agent.Y & " click 1")
                Dim file = backup & "\posdbase-" & Format(Date.Now, "yyyy-M-d HH.Bak")
                For i = 1 To 100
                    If IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0 Then Exit For
                    Threading.Thread.Sleep(200)
                Next
                Assert.True(New FileInfo(file).Length > 0)
            Finally
                ' The agent runs on until it is ended: end the one the program started, then the program.
                For Each stat In Directory.GetDirectories("/proc").Where(Function(x) IsNumeric(Path.GetFileName(x)))
                    Try
                        If IO.File.ReadAllText(stat & "/stat").Split(")"c).Last().Split(" "c)(2) = program.Id.ToString() AndAlso IO.File.ReadAllText(stat & "/cmdline").Contains("Agent.exe") Then
                            Process.GetProcessById(CInt(Path.GetFileName(stat))).Kill()
                        End If
                    Catch ex As IOException
                    End Try
                Next
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The online booking database entered in SMS > Cloud Settings (Serverid.txt) is reached from the next
    ''' log-in on, through the second connection at w1.sqlhost.example, once the program sees it is online
    ''' (www.google.com answers): a booking of today shows in the bookers' chart and in the sale screen's
    ''' Online Booking window, whose Select hands it to the bill: its client's balance then takes the credit bill.
    ''' </summary>
    <Fact>
    Public Sub CloudSettingsBringTheOnlineBookingsFromTheLogIn()
        File.Delete(D & "Serverid.txt")
        Sql("Delete from [User] where User_Name='svbooker'")
        Sql("Delete from [Online_Booking] where Booker='svbooker'")
        Sql("Insert into [User]([User_Name],[Name],[Counter],[Level]) Values('svbooker','SV Booker','Mobile','User')")
        Sql("Insert into [Online_Booking]([client],[Booker],[Status],[Book_Date],[total]) Values('SV Client','svbooker','Booked',@d,700)", "@d", Today)
        Sql("Delete from [Customer_Data] where Business='SV Client'")
        Sql("Delete from [Customer_acc] where Business='SV Client'")
        Sql("Insert into [Customer_Data]([ID],[Business],[Client],[Area],[Current_Bal]) Values('SV9','SV Client','SV Ali','North',100)")
        Try
            LogIn()
            Ui(Sub()
                   F.Frmmain.CloudSettingsToolStripMenuItem.PerformClick()
                   F.frm_online.TextBox1.Text = "pos-server"
                   F.frm_online.TextBox2.Text = "posdbase"
                   F.frm_online.TextBox3.Text = "sa"
                   F.frm_online.TextBox4.Text = "DB_PASSWORD_PLACEHOLDER"
                   F.frm_online.Button1.PerformClick()
               End Sub)
            LogIn()
            PendingLine("SV Soap", 700)
            Ui(Sub()
                   Assert.StartsWith("Server=w1.sqlhost.example;Initial Catalog=posdbase;", scn.ConnectionString)
                   Assert.Equal(700.0, F.Frmmain.Chart3.Series(0).Points.Single(Function(p) p.AxisLabel = "SV Booker").YValues(0))
                   F.Frmmain.Hide()
                   F.FrmPOS.Show()
                   F.FrmPOS.Button8.PerformClick()
                   Dim grid = F.frm_online_booking.DataGridView1
                   grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("Booker").Value.ToString = "svbooker").Cells(0)
                   F.frm_online_booking.Button1.PerformClick()
                   Assert.Equal("SV Client", F.FrmPOS.TextBox5.Text)
                   Assert.Equal("svbooker", gplist.Single().gatepass_item)
                   Assert.Equal("SV9", F.FrmPOS.lblid.Text)
                   Assert.Equal(100.0, Val(F.FrmPOS.lblcbal.Text))
                   ' 200 paid of 700: a credit bill, saved by Print_bill as Paid does on a registered machine.
                   F.FrmPOS.TextBox2.Text = "200"
                   F.FrmPOS.Print_bill()
               End Sub)
            Assert.Equal(500.0, CDbl(Sql("Select Credit from [Customer_acc] where ID='SV9' and Business='SV Client'")))
            Assert.Equal(600.0, CDbl(Sql("Select Current_Bal from [Customer_Data] where Business='SV Client'")))
        Finally
            Ui(Sub() F.FrmPOS.Close())
            File.Delete(D & "Serverid.txt")
            server_online = Nothing : server_host = Nothing : onlinedb = Nothing : onlineuser = Nothing : onlinepwd = Nothing
            scn.ConnectionString = ""
            gplist.Clear()
            Sql("Delete from [User] where User_Name='svbooker'")
            Sql("Delete from [Online_Booking] where Booker='svbooker'")
            Sql("Delete from [Customer_Data] where Business='SV Client'")
            Sql("Delete from [Customer_acc] where Business='SV Client'")
            Sql("Delete from [Temp_Bill] where User_Name=@u", "@u", AdminUser)
        End Try
    End Sub
End Class
