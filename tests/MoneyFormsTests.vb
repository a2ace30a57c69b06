Imports System.IO
Imports System.Reflection
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Frm_Summary, Frm_title, frmSMS, frm_Bank, frm_Bank_Ledger, frm_salesman_rpt and frmqoutation, each opened by its
''' menu item or button and worked through its own controls; then what their readers show.
''' </summary>
Public Class MoneyFormsTests
    ''' <summary>
    ''' Folder prefix of the cname.txt and cinfo.txt files that the title window writes.
    ''' </summary>
    Private Const D As String = "D:\pellaBex.Software\"

    ''' <summary>
    ''' Returns the named column's cell values as text, row by row. A cell holding Nothing throws.
    ''' </summary>
    Private Shared Function Column(grid As DataGridView, name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(name).Value.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub SummaryReportShowsTheDaysFiguresOfEachCounter()
        ' Removes every row of the test counter from the five tables the summary reads. It runs
        ' before the test and again in Finally.
        Dim clean = Sub()
                        For Each t In {"Sales_rec", "Cash_trans", "Supplier_Acc", "Customer_acc", "Summary"}
                            Sql("Delete from [" & t & "] where Counter='MT Counter'")
                        Next
                    End Sub
        clean()
        ' Three bills: cash 500, credit 200, and a bank transfer of 100 paid online. Profit is
        ' (500 − 300) + (200 − 120) + (100 − 60) = 320.
        Sql("Insert into [Sales_rec]([B_No],[Counter],[Sale_Date],[Payment_Mode],[sTotal],[pTotal],[Online]) Values('MT1','MT Counter',@d,'Cash',500,300,0),('MT2','MT Counter',@d,'Credit',200,120,0),('MT3','MT Counter',@d,'Bank Transfer',100,60,100)", "@d", Today.ToShortDateString)
        Sql("Insert into [Cash_trans]([Category],[Credit],[Date],[Counter]) Values('Food Expense',50,@d,'MT Counter')", "@d", Today.ToShortDateString)
        ' These give 100 paid to the supplier and, with the rows around them, 50 of expenses and
        ' 70 of recovery.
        Sql("Insert into [Supplier_Acc]([Company],[Debit],[Date],[Counter]) Values('MT Co',100,@d,'MT Counter')", "@d", Today.ToShortDateString)
        Sql("Insert into [Customer_acc]([Business],[Debit],[Date],[Counter],[Cash_Status]) Values('MT Shop',70,@d,'MT Counter','Cash')", "@d", Today.ToShortDateString)
        LogIn()
        Try
            Ui(Sub()
                   F.Frmmain.Summary.PerformClick()
                   F.Frm_Summary.Button1.PerformClick()
                   ' The summary is built in the viewer of FrmClient_Supplier_Print.
                   Dim report = CType(F.FrmClient_Supplier_Print.Controls.Find("ReportViewer1", True)(0), ReportViewer).LocalReport
                   Assert.EndsWith("Summary.rdlc", report.ReportPath)
                   ' Single picks the test counter's row, so other counters' figures for today do
                   ' not matter.
                   Dim row = CType(report.DataSources.First(Function(s) s.Name = "DataSet1").Value, DataTable).Rows.Cast(Of DataRow).Single(Function(r) CStr(r("Counter")) = "MT Counter")
                   ' Bills, cash and credit sales, recovery, bank, profit, expenses, paid to suppliers; net = 500 + 70 - 50 - 100.
                   Assert.Equal({3.0, 500, 200, 70, 100, 320, 50, 100, 420},
                                {"Total_No", "Cash_Sale", "Credit_Sale", "Recovery_Amount", "Bank_Deposit", "Profit", "Expenses", "Paid_To_Supplier", "Net_Cash"}.Select(Function(c) Val(row(c).ToString())))
                   ' The print window's summary flag is expected back at False once the report is
                   ' shown.
                   Assert.False(F.FrmClient_Supplier_Print.summary)
                   F.FrmClient_Supplier_Print.Close()
                   F.Frm_Summary.Close()
               End Sub)
        Finally
            clean()
        End Try
    End Sub

    <Fact>
    Public Sub TitleShowsOnTheMainWindowAtOnceAndAtTheNextStart()
        LogIn()
        ' Compares the five main-window labels with the title typed below.
        Dim shown = Sub()
                        Assert.Equal({"MT Title Mart", "12 Mall Road", "0300-1112223", "NTN-77", "Sindh"},
                                     {F.Frmmain.lblbusiness.Text, F.Frmmain.lbladdress.Text, F.Frmmain.lblcontact.Text, F.Frmmain.lblNTN.Text, F.Frmmain.lblprovince.Text})
                    End Sub
        Try
            Ui(Sub()
                   F.FrmPOS.Show()
                   ' The title window is opened from the sale screen's title button.
                   F.FrmPOS.btntitle.PerformClick()
                   F.Frm_title.TextBox1.Text = "MT Title Mart"
                   F.Frm_title.TextBox2.Text = "12 Mall Road"
                   F.Frm_title.TextBox3.Text = "0300-1112223"
                   F.Frm_title.TextBox4.Text = "NTN-77"
                   F.Frm_title.TextBox5.Text = "Sindh"
                   ' Button1 saves the title, and the labels are checked straight after it.
                   F.Frm_title.Button1.PerformClick()
                   ' Every bill takes the business name and address from these labels.
                   shown()
                   F.FrmPOS.Close()
               End Sub)
            ' A new main window, as at the next start, reads them from cname.txt and cinfo.txt.
            LogIn()
            Ui(shown)
        Finally
            ' Removing the two files keeps the test title out of later main windows.
            File.Delete(D & "cname.txt")
            File.Delete(D & "cinfo.txt")
            Ui(Sub() F.FrmPOS.Close())
        End Try
    End Sub

    ''' <summary>
    ''' The SMS goes out through CreateObject, which finds the program's classes in the program's folder: so, as for
    ''' the bill's SMS (ServicesTests), the window works in a second application domain based there.
    ''' </summary>
    <Fact>
    Public Sub BulkSmsReachesTheGatewayForTheCheckedClients()
        Sql("Delete from [Customer_Data] where Business like 'MT Sms%'")
        ' Three clients share MT Sms Area and one is elsewhere, so picking that area lists three.
        Sql("Insert into [Customer_Data]([ID],[Business],[Contact],[Area]) Values('MS1','MT Sms Shop','03005550001','MT Sms Area'),('MS2','MT Sms Mart','03005550002','MT Sms Area'),('MS3','MT Sms Store','03005550003','MT Sms Area'),('MS4','MT Sms Depot','03005550004','MT Far Area')")
        Dim sent = Path.Combine(RunFolder, "sms.txt")
        ' Lines already in sms.txt are counted and skipped, so only this run's sends are checked.
        Dim before = If(File.Exists(sent), File.ReadAllLines(sent).Length, 0)
        Try
            Dim program = AppDomain.CreateDomain("program", Nothing, New AppDomainSetup With {.ApplicationBase = Path.GetDirectoryName(GetType(Global.pellaBex.Net.FrmPOS).Assembly.Location)})
            ' The thread runs SendBulkSms inside the second domain. As a background thread, it
            ' cannot keep the test process alive if it hangs.
            Dim sms As New Threading.Thread(Sub() program.DoCallBack(AddressOf SendBulkSms))
            sms.IsBackground = True
            sms.Start()
            ' A failure shows a message box that nobody in that domain answers.
            Assert.True(sms.Join(30000), "frmSMS did not send")
            ' The result comes back through domain data set by SendBulkSms.
            Assert.Equal("3 listed, 2 SMS sent", CStr(program.GetData("result")))
            Dim lines = File.ReadAllLines(sent).Skip(before).ToArray()
            Assert.Equal(2, lines.Length)
            ' Each sent line ends with a tab, the number and the message, in the order the clients
            ' were checked.
            Assert.EndsWith(vbTab & "03005550001" & vbTab & "Eid sale: 10% off", lines(0))
            Assert.EndsWith(vbTab & "03005550003" & vbTab & "Eid sale: 10% off", lines(1))
        Finally
            Sql("Delete from [Customer_Data] where Business like 'MT Sms%'")
        End Try
    End Sub

    Private Shared Sub SendBulkSms()
        ' Static fields belong to each application domain, so Dbs is called here, inside this
        ' domain, before the menu is used.
        Dbs()
        F.Frmmain.BulkSMSToolStripMenuItem.PerformClick()
        F.frmSMS.ComboBox1.SelectedItem = "MT Sms Area"
        Dim listed = F.frmSMS.CheckedListBox1.Items.Count
        ' Shop and Store (the list is in name order: Mart, Shop, Store).
        F.frmSMS.CheckedListBox1.SetItemChecked(1, True)
        F.frmSMS.CheckedListBox1.SetItemChecked(2, True)
        F.frmSMS.TextBox1.Text = "Eid sale: 10% off"
        F.frmSMS.Button1.PerformClick()
        ' For example "3 listed, 2 SMS sent", which the test reads back.
        AppDomain.CurrentDomain.SetData("result", listed & " listed, " & F.frmSMS.lblcount.Text)
        F.frmSMS.Close()
    End Sub

    <Fact>
    Public Sub BankAccountAddedIsOfferedByTheSaleScreensBankTransfer()
        Sql("Delete from [Bank_Deposit] where Title='MT Bank'")
        LogIn()
        Try
            Ui(Sub()
                   ' ToolStripMenuItem1 opens the bank window where the new account is entered.
                   F.Frmmain.ToolStripMenuItem1.PerformClick()
                   F.frm_Bank.TextBox1.Text = "MT Bank"
                   F.frm_Bank.TextBox2.Text = "MT-0042"
                   F.frm_Bank.TextBox3.Text = "Meezan"
                   ' The opening amount becomes the account's stored balance, which is checked
                   ' after the block.
                   F.frm_Bank.TextBox4.Text = "1500"
                   F.frm_Bank.Button1.PerformClick()
                   Assert.Contains("MT-0042", Column(F.frm_Bank.DataGridView1, "Account_No"))
                   F.frm_Bank.Close()
                   F.FrmPOS.Show()
                   ' Choosing Bank Transfer fills cmbrefund with bank accounts, including the new
                   ' one. After choosing Easypaisa, the list no longer holds it.
                   F.FrmPOS.cmbpaymode.SelectedItem = "Bank Transfer"
                   Assert.Contains("MT-0042", F.FrmPOS.cmbrefund.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                   F.FrmPOS.cmbpaymode.SelectedItem = "Easypaisa"
                   Assert.DoesNotContain("MT-0042", F.FrmPOS.cmbrefund.Items.Cast(Of Object).Select(Function(i) CStr(i)))
               End Sub)
            Assert.Equal(1500.0, CDbl(Sql("Select [Balance] from [Bank_Deposit] where Account_No='MT-0042'")))
        Finally
            ' The sale screen is closed and the account removed even when an assert fails.
            Ui(Sub() F.FrmPOS.Close())
            Sql("Delete from [Bank_Deposit] where Title='MT Bank'")
        End Try
    End Sub

    <Fact>
    Public Sub BankLedgerListsTheAccountsDepositsOfTheDays()
        Sql("Delete from [Bank_Deposit] where Account_No='MT-L1'")
        Sql("Delete from [Bank_Detail] where Account_No='MT-L1'")
        Sql("Insert into [Bank_Deposit]([Title],[Account_No],[Bank],[Balance]) Values('MT Ledger','MT-L1','Meezan',1000)")
        ' As the sale screen writes a bank-transfer bill's deposit; one of them long ago.
        Sql("Insert into [Bank_Detail]([Account_No],[Deposite],[Balance],[Date],[Cash_Status],[Remarks]) Values('MT-L1',300,300,@d,'Bill','C1'),('MT-L1',400,400,@d,'Bill','C1'),('MT-L1',300,300,'01/05/2022','Bill','C1')", "@d", Today.ToShortDateString)
        LogIn()
        Try
            Ui(Sub()
                   F.Frmmain.BankLedgerToolStripMenuItem.PerformClick()
                   F.frm_Bank_Ledger.ComboBox1.SelectedItem = "MT-L1"
                   ' With the start a week back, only today's two deposits fall in range and the
                   ' old one is left out.
                   F.frm_Bank_Ledger.DateTimePicker1.Value = Today.AddDays(-7)
                   F.frm_Bank_Ledger.Button1.PerformClick()
                   ' Val followed by CStr turns a stored value such as 300.00 into 300 for the
                   ' comparison.
                   Assert.Equal({"300", "400"}, Column(F.frm_Bank_Ledger.DataGridView1, "Deposite").Select(Function(v) CStr(Val(v))))
                   Assert.Equal("Balance: 1000", F.frm_Bank_Ledger.lblbalance.Text)
                   F.frm_Bank_Ledger.Close()
               End Sub)
        Finally
            Sql("Delete from [Bank_Deposit] where Account_No='MT-L1'")
            Sql("Delete from [Bank_Detail] where Account_No='MT-L1'")
        End Try
    End Sub

    <Fact>
    Public Sub SalesmanReportListsHisClientsAndTheirTotal()
        Sql("Delete from [User] where User_Name='mtsman'")
        Sql("Delete from [Salesman_Detail] where Sales_man like 'MT Salesman%'")
        Sql("Insert into [User]([User_Name],[Name],[Counter],[Level]) Values('mtsman','MT Salesman','Mobile','User')")
        ' As FrmPOS.Salesman_rec keeps them: one row a salesman and client.
        Sql("Insert into [Salesman_Detail]([Sales_man],[Client_Name],[Amount],[Last_Received],[Last_Bill]) Values('MT Salesman','MT Shop A',1200,0,700),('MT Salesman','MT Shop B',800,0,800),('MT Salesman 2','MT Shop C',999,0,999)")
        LogIn()
        Try
            Ui(Sub()
                   F.Frmmain.SalesmanSalesStatusToolStripMenuItem.PerformClick()
                   F.frm_salesman_rpt.ComboBox1.SelectedItem = "MT Salesman"
                   ' Only the exact name matches, so the client of MT Salesman 2 is left out.
                   Assert.Equal({"MT Shop A", "MT Shop B"}, Column(F.frm_salesman_rpt.DataGridView1, "Client_Name"))
                   ' 1200 + 800 = 2000, summed from the Amount column.
                   Assert.Equal("Total: 2000", F.frm_salesman_rpt.lbltotal.Text)
                   F.frm_salesman_rpt.Close()
               End Sub)
        Finally
            Sql("Delete from [User] where User_Name='mtsman'")
            Sql("Delete from [Salesman_Detail] where Sales_man like 'MT Salesman%'")
        End Try
    End Sub

    <Fact>
    Public Sub QuotationListShowsASavedQuotationAndItsLines()
        Sql("Delete from [Quotation] where MS='MT Quote Client'")
        ' As FrmPOS.Quotation saves the bill's lines for the client.
        Sql("Insert into [Quotation]([MS],[Code],[Product],[Category],[Q_W],[Date],[Qty],[R_Price],[sTotal]) Values('MT Quote Client','Q1','MT Pen','PT','Nos',@d,2,50,100),('MT Quote Client','Q2','MT Ink','PT','Nos',@d,1,30,30)", "@d", Today.ToShortDateString)
        LogIn()
        Try
            Ui(Sub()
                   F.FrmPOS.Show()
                   F.FrmPOS.Button6.PerformClick()
                   Dim grid = F.frmqoutation.DataGridView1
                   Dim row = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("MS").Value) = "MT Quote Client")
                   ' Total is the client's quotation sum: 100 + 30 = 130.
                   Assert.Equal(130.0, Val(row.Cells("Total").Value.ToString()))
                   grid.CurrentCell = row.Cells(0)
                   ' OnCellClick is protected, so it is invoked through reflection to raise
                   ' CellClick as a mouse click would, with the current cell set first.
                   GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row.Index)})
                   ' The clicked quotation's lines appear in the second grid.
                   Assert.Equal({"MT Pen", "MT Ink"}, Column(F.frmqoutation.DataGridView2, "Product"))
                   F.frmqoutation.Close()
               End Sub)
        Finally
            Ui(Sub() F.FrmPOS.Close())
            Sql("Delete from [Quotation] where MS='MT Quote Client'")
        End Try
    End Sub
End Class
