Imports Microsoft.Reporting.WinForms

''' <summary>
''' The jobs Frm_dupbill, frmClient_Legder, FrmSupplier_legder, FrmClosing, FrmReport_Preview and FrmCreate_Order
''' join: each run through the forms' own controls, read back from the report the program's viewer shows.
''' </summary>
Public Class ReprintLedgerTests
    Private Shared ReadOnly Day As String = Today.ToShortDateString

    Private Shared Function Viewer(form As Form) As ReportViewer
        Return CType(form.Controls.Find("ReportViewer1", True)(0), ReportViewer)
    End Function

    ''' <summary>The value the shown report gives parameter name.</summary>
    Private Shared Function Param(form As Form, name As String) As String
        Dim list = CType(Viewer(form).Controls.Find("Parameters", True)(0), ListView)
        Return list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = name).SubItems(1).Text
    End Function

    ''' <summary>The shown report's name and the column col of its DataSet1 rows.</summary>
    Private Shared Function Shown(form As Form, col As String) As String
        Dim table = CType(Viewer(form).LocalReport.DataSources.First(Function(s) s.Name = "DataSet1").Value, DataTable)
        Return Viewer(form).LocalReport.ReportPath.Split("\"c).Last() & ":" & String.Join(",", table.Rows.Cast(Of DataRow).Select(Function(r) r(col).ToString))
    End Function

    Private Shared Sub Pick(grid As DataGridView, col As Integer, value As String)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(col).Value.ToString = value).Cells(0)
    End Sub

    <Fact>
    Public Sub ReprintsASavedBillInTheThermalLayout()
        LogIn()
        Sql("Delete from [Sales_rec] where B_No='R901'")
        Sql("Delete from [Sales_Detail] where B_No='R901'")
        Sql("Insert into [Sales_rec]([B_No],[Sale_Date],[Time],[Client_Name],[sTotal],[Paid],[Change],[C_Bal],[Pre_Bal],[Discount],[Adv_Tax],[Payment_Mode],[Counter],[User_name],[Q_W]) Values('R901',@d,'10:00','Walk In',1500,2000,500,0,0,0,0,'Cash','C9','admin','2')", "@d", Day)
        For Each p In {"Pen", "Ink"}
            Sql("Insert into [Sales_Detail]([B_No],[Counter],[Sale_Date],[Code],[Product],[Qty],[R_price],[sTotal]) Values('R901','C9',@d,'P1',@p,1,750,750)", "@d", Day, "@p", p)
        Next
        Ui(Sub()
               ' The receipt layout of the user's POS settings: thermal, no GST.
               POS_Settings("Select * from [POS_Setting] where user_Name ='admin'")
               F.Frm_dupbill.Show()
               F.Frm_dupbill.DateTimePicker1.Value = Today
               Pick(F.Frm_dupbill.DataGridView1, 0, "R901")
               F.Frm_dupbill.Button1.PerformClick()
               Assert.Equal("POSReceipt.rdlc:Pen,Ink", Shown(F.frmPOSReceipt, "Product"))
               Assert.Equal("C9", Param(F.frmPOSReceipt, "param5"))
               Assert.Equal("No of Items:2", Param(F.frmPOSReceipt, "param12"))
               Assert.Equal(NumberToText(1500) & " Only", Param(F.frmPOSReceipt, "words"))
               F.frmPOSReceipt.Hide()
               F.Frm_dupbill.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub ReprintTakesTheSaleOfThePickedCounter()
        LogIn()
        Sql("Delete from [Sales_rec] where B_No='R902'")
        For Each c In {"RC1", "RC2"}
            Sql("Insert into [Sales_rec]([B_No],[Sale_Date],[Time],[Client_Name],[sTotal],[Paid],[Change],[C_Bal],[Pre_Bal],[Discount],[Adv_Tax],[Payment_Mode],[Counter],[User_name],[Q_W]) Values('R902',@d,'10:00',@c,500,500,0,0,0,0,0,'Cash',@c,'admin','1')", "@d", Day, "@c", c)
        Next
        Ui(Sub()
               POS_Settings("Select * from [POS_Setting] where user_Name ='admin'")
               F.Frm_dupbill.Show()
               F.Frm_dupbill.DateTimePicker1.Value = Today
               Pick(F.Frm_dupbill.DataGridView1, 6, "RC2")
               F.Frm_dupbill.Button1.PerformClick()
               Assert.Equal("RC2", Param(F.frmPOSReceipt, "param4"))
               F.frmPOSReceipt.Hide()
               F.Frm_dupbill.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub PrintsAClientLedgerAndASupplierLedgerWithItsPurchase()
        LogIn()
        Sql("Delete from [Customer_acc] where Business='Ledger Client'")
        Sql("Delete from [Supplier_Acc] where Supplier='Ledger Supplier'")
        Sql("Delete from [Product_rec] where Supplier='Ledger Supplier'")
        For Each bill In {"L1", "L2"}
            Sql("Insert into [Customer_acc]([Business],[Client],[Category],[Client_Status],[Date],[B_No],[Cash_Status],[Pre_Bal],[Credit],[Debit],[Balance]) Values('Ledger Client','Ali','North','admin',@d,@b,'Credit',0,300,0,300)", "@d", Day, "@b", bill)
        Next
        Sql("Insert into [Supplier_Acc]([Supplier],[Company],[Invoice],[Date],[Cash_Status],[Pre_Bal],[Credit],[Debit],[Balance]) Values('Ledger Supplier','LS Co','INV7',@d,'Cash',0,900,900,0)", "@d", Day)
        Sql("Insert into [Product_rec]([BCode],[Product],[Date],[Qty],[pTotal],[S_Price],[Invoice],[Supplier]) Values('B7','Soap',@d,9,100,120,'INV7','Ledger Supplier')", "@d", Day)
        Ui(Sub()
               F.frmClient_Legder.Show()
               Pick(F.frmClient_Legder.DataGridView1, 1, "Ledger Client")
               F.frmClient_Legder.Button1.PerformClick()
               Assert.Equal("Client_Ledger_Rpt.rdlc:L1,L2", Shown(F.FrmClient_Supplier_Print, "B_No"))
               Assert.Equal("Ledger Client(Ali)", Param(F.FrmClient_Supplier_Print, "subj"))
               F.FrmClient_Supplier_Print.Close()
               F.frmClient_Legder.Close()

               F.FrmSupplier_legder.Show()
               Pick(F.FrmSupplier_legder.DataGridView1, 1, "Ledger Supplier")
               F.FrmSupplier_legder.Button1.PerformClick()
               Assert.Equal("Supplier_Ledger_Report.rdlc:INV7", Shown(F.FrmClient_Supplier_Print, "Invoice"))
               F.FrmClient_Supplier_Print.Close()
               Pick(F.FrmSupplier_legder.DataGridView2, 6, "INV7")
               F.FrmSupplier_legder.Button3.PerformClick()
               Assert.Equal("Pur_Bill.rdlc:Soap", Shown(F.frmPOSReceipt, "Product"))
               F.frmPOSReceipt.Hide()
               F.FrmSupplier_legder.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub DayCloseTotalsACashAndACreditSale()
        LogIn()
        Sql("Delete from [Sales_rec] where Counter='C8'")
        Sql("Insert into [Sales_rec]([B_No],[Sale_Date],[sTotal],[pTotal],[Payment_Mode],[Counter],[User_name],[Online]) Values('K1',@d,1000,700,'Cash','C8','admin',0)", "@d", Day)
        Sql("Insert into [Sales_rec]([B_No],[Sale_Date],[sTotal],[pTotal],[Payment_Mode],[Counter],[User_name],[Online]) Values('K2',@d,400,300,'Credit','C8','admin',0)", "@d", Day)
        Ui(Sub()
               F.FrmClosing.Show()
               F.FrmClosing.ComboBox1.SelectedItem = "C8"
               Assert.Equal({"1000", "400", "1400", "1000"}, {F.FrmClosing.TextBox1.Text, F.FrmClosing.txtcredit.Text, F.FrmClosing.txttotal.Text, F.FrmClosing.txthandcash.Text})
               F.FrmClosing.Button1.PerformClick()
               Assert.Equal("Daily_Sale_Closing.rdlc:K1,K2", Shown(F.frmPOSReceipt, "B_No"))
               Assert.Equal("1000", Param(F.frmPOSReceipt, "cashsale"))
               Assert.Equal("400", Param(F.frmPOSReceipt, "credit"))
               F.frmPOSReceipt.Hide()
               F.FrmClosing.Close()
           End Sub)
        ' On a day-first machine (en-GB) the close of 5 December totals that day's sale.
        Sql("Insert into [Sales_rec]([B_No],[Sale_Date],[sTotal],[pTotal],[Payment_Mode],[Counter],[User_name],[Online]) Values('K3',@d,250,200,'Cash','C8','admin',0)", "@d", New Date(2026, 12, 5))
        Ui(Sub()
               Dim culture = Threading.Thread.CurrentThread.CurrentCulture
               Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
               Try
                   F.FrmClosing.Show()
                   F.FrmClosing.ComboBox1.SelectedItem = "C8"
                   F.FrmClosing.DateTimePicker2.Value = New Date(2026, 12, 5)
                   Assert.Equal("250", F.FrmClosing.TextBox1.Text)
               Finally
                   F.FrmClosing.Close()
                   Threading.Thread.CurrentThread.CurrentCulture = culture
               End Try
           End Sub)
    End Sub

    <Fact>
    Public Sub EachReportPreviewFlagFillsItsReportFromItsTable()
        LogIn()
        Sql("Delete from [Sales_rec] where B_No='F1'")
        Sql("Insert into [Sales_rec]([B_No],[Sale_Date],[sTotal],[sGST],[Payment_Mode],[Counter],[Client_Name]) Values('F1',@d,500,80,'Cash','C7','GST Client')", "@d", Day)
        Sql("Delete from [Sales_Detail] where B_No='F1'")
        Sql("Insert into [Sales_Detail]([B_No],[Sale_Date],[Product],[Category],[Qty],[sTotal]) Values('F1',@d,'Tea','Drinks',1,500)", "@d", Day)
        Sql("Delete from [Cash_trans] where Description='F-log'")
        Sql("Insert into [Cash_trans]([Category],[Description],[Credit],[Date],[Counter]) Values('Expenses','F-log',50,@d,'C7')", "@d", Day)
        Sql("Delete from [Product] where BCode='F-P'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[Qty],[Qty4],[Qty5],[S_Price],[R_Price]) Values('F-P','F-Tea','Drinks',5,0,0,90,100)")
        Sql("Delete from [Print]")
        Sql("Insert into [Print]([Description],[B_No]) Values('Cash Bills','F1')")
        Sql("Delete from [Temp_Bill] where User_name=@u", "@u", AdminUser)
        Sql("Insert into [Temp_Bill]([Code],[Product],[Qty],[User_name]) Values('F-P','F-Tea',2,@u)", "@u", AdminUser)
        ' Each flag as its caller sets it, the report it names, a column of DataSet1 and the row value planted above.
        Dim cases As New List(Of Tuple(Of Action, String, String, String)) From {
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.cnt_no = "C7", "Counter_Sales", "B_No", "F1"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.daily_log = True, "Log_Book", "Description", "F-log"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.ds_rpt = True, "Bill_Wise", "B_No", "F1"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.emp_list = True, "Employee_List", "Name", CStr(Sql("Select [Name] from [User] where User_Name=@u", "@u", AdminUser))),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.stock_rpt = True, "Stock_Report", "BCode", "F-P"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.stocklist = True, "Stock_List", "BCode", "F-P"),
            Tuple.Create(Of Action, String, String, String)(Sub() ratelist = True, "Rate_List", "BCode", "F-P"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.shm_rpt = True, "Client_Scheme", "B_No", "F1"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.anual_gst = True, "GST_Sales", "B_No", "F1"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.cate_rpt = True, "Category_Sales", "Product", "Tea"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.dispatch = True, "Dispatch", "Product", "F-Tea"),
            Tuple.Create(Of Action, String, String, String)(Sub() F.FrmReport_Preview.save_rpt = True, "Daily_Sales", "B_No", "F1")}
        IO.File.Delete("D:\pellaBex.Software\Online_rpt\srpt.pdf")
        For Each c In cases
            Ui(Sub()
                   F.FrmReport_Preview.cw_rp = c.Item2 = "Counter_Sales"
                   c.Item1.Invoke()
                   F.FrmReport_Preview.Show()
                   ratelist = False
                   Dim got = Shown(F.FrmReport_Preview, c.Item3)
                   Assert.StartsWith(c.Item2 & ".rdlc:", got)
                   Assert.Contains(c.Item4, got.Substring(got.IndexOf(":"c) + 1).Split(","c))
                   F.FrmReport_Preview.Close()
               End Sub)
        Next
        Assert.True(IO.File.Exists("D:\pellaBex.Software\Online_rpt\srpt.pdf"))
    End Sub

    <Fact>
    Public Sub SavesAPurchaseOrderAndPrintsIt()
        LogIn()
        Sql("Delete from [Supplier] where Company='PO Co'")
        Sql("Delete from [Product] where Supplier='PO Co'")
        Sql("Insert into [Supplier]([Company],[Supplier_Name],[Area]) Values('PO Co','Bilal','East')")
        Sql("Insert into [Product]([BCode],[Product],[Category],[Qty],[R_Price],[Supplier]) Values('PO1','Rice','Food',3,100,'PO Co')")
        Ui(Sub()
               F.FrmCreate_Order.Show()
               F.FrmCreate_Order.ComboBox2.SelectedItem = "PO Co"
               Assert.Equal({"Bilal", "East"}, {F.FrmCreate_Order.lblname.Text, F.FrmCreate_Order.lblarea.Text})
               F.FrmCreate_Order.DataGridView1.Rows(0).Cells(5).Value = 12
               F.FrmCreate_Order.Button1.PerformClick()
               Dim order = F.FrmCreate_Order.lblorder_num.Text
               Assert.Equal(12.0, CDbl(Sql("Select [Pur_Qty] from [Pur_Order] where Order_No=@o and Bcode='PO1'", "@o", order)))
               Assert.Equal("Pur_Order.rdlc:Rice", Shown(F.FrmOrder_Preview, "Product"))
               Assert.Equal("Order No: " & order, Param(F.FrmOrder_Preview, "param5"))
               Assert.Equal("Mr.Bilal", Param(F.FrmOrder_Preview, "param8"))
               F.FrmOrder_Preview.Close()
               F.FrmCreate_Order.Close()
           End Sub)
    End Sub
End Class
