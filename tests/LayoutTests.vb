''' <summary>
''' The three windows whose controls come from the new InitializeComponent pieces: the main window,
''' the reports screen and the sale screen, opened as the program opens them.
''' </summary>
Public Class LayoutTests
    <Fact>
    Public Sub MainWindowShowsTheCompanyFromCompanyInfo()
        LogIn()
        Ui(Sub()
               Assert.True(F.Frmmain.Visible)
               ' Each label must match its column of company_info.
               Assert.Equal(CStr(Sql("Select company from [company_info]")), F.Frmmain.lblbusiness.Text)
               Assert.Equal(CStr(Sql("Select address from [company_info]")), F.Frmmain.lbladdress.Text)
               Assert.Equal(CStr(Sql("Select contact from [company_info]")), F.Frmmain.lblcontact.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub UserWithoutPosAndStockRightsGetsThoseMenusSwitchedOff()
        ' Every right but POS and Stock.
        Sql("Insert into [User] ([User_Name],[Password],[Level],[Counter],[Name],[Branch],[POS],[Control],[Set_Rate],[Bill_Edit]," &
            "[Refund],[Discount],[Add_Pro],[Del_Pro],[Edit_Pro],[List_View],[Client],[Supplier],[Account],[User_Settings],[Barcode]," &
            "[Stock],[Options],[FBR],[POS_ID],[Reports]) values ('cashier','c123','User','C-1','Cashier','Main',0,1,1,1,1,1,1,1,1,1,1,1,1,1,1,0,1,1,1,1)")
        Try
            ' The main window loads once per instance; a new one loads for the new user.
            Ui(Sub() F.Frmmain.Dispose())
            ' Logs in as the new user, whose counter C-1 shows in the status bar.
            LogIn("cashier", "c123")
            Ui(Sub()
                   Assert.Equal("C-1", F.Frmmain.ToolStripStatusLabel2.Text)
                   ' POS and Stock are off as stored, while rights stored as 1, such as Client and
                   ' Reports, stay on.
                   Assert.False(F.Frmmain.POSToolStripMenuItem1.Enabled)
                   Assert.False(F.Frmmain.Stock.Enabled)
                   Assert.True(F.Frmmain.ClientToolStripMenuItem.Enabled)
                   Assert.True(F.Frmmain.Report.Enabled)
               End Sub)
        Finally
            ' The user row and its main window are removed even if an assert fails, so the next
            ' log-in builds a fresh main window with the admin's rights.
            Sql("Delete from [User] where User_Name='cashier'")
            Ui(Sub() F.Frmmain.Dispose())
        End Try
    End Sub

    <Fact>
    Public Sub StockReportFromTheMenuListsTheProductsStock()
        ' Qty 7 differs from Total_Qty 12, so the Bal Stock check shows which of the two columns
        ' the report lists.
        Sql("Insert into [Product] ([BCode],[Product],[Category],[Old_Qty],[New_Qty],[Total_Qty],[Qty],[S_Price],[R_Price],[Supplier]) " &
            "values ('L-1','Layout Tea','Drinks',0,12,12,7,50,40,'Layout Co')")
        Try
            LogIn()
            Ui(Sub()
                   F.Frmmain.StockReportToolStripMenuItem.PerformClick()
                   Assert.True(F.FrmReports.Visible)
                   Assert.Contains("Sales Report", F.FrmReports.ComboBox1.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                   Assert.Contains("Stock Report", F.FrmReports.ComboBox1.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                   ' Single fails if the product is missing or listed twice.
                   Dim row = F.FrmReports.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = "Layout Tea")
                   Assert.Equal("Bal Stock", F.FrmReports.DataGridView1.Columns(7).HeaderText)
                   Assert.Equal(7.0, CDbl(row.Cells(7).Value))
                   F.FrmReports.Close()
               End Sub)
        Finally
            Sql("Delete from [Product] where BCode='L-1'")
        End Try
    End Sub

    <Fact>
    Public Sub SaleScreenOpensWithABillNumberAndAnEmptyBill()
        ' No lines left pending for the user from an earlier sale.
        Sql("Delete from [Temp_Bill] where User_name=@u", "@u", AdminUser)
        LogIn()
        Ui(Sub()
               F.FrmPOS.Show()
               Assert.True(F.FrmPOS.Visible)
               ' The bill number starts with N followed by today's date as yyMMdd.
               Assert.StartsWith("N" & Format(Now, "yyMMdd"), F.FrmPOS.lblBNo.Text)
               Assert.Equal("Invoice", F.FrmPOS.cmbstatus.Text)
               Assert.Equal("Cash", F.FrmPOS.cmbpaymode.Text)
               ' Only the blank entry line the cashier types a code into.
               Assert.Equal(1, F.FrmPOS.DataGridView1.Rows.Count)
               ' The entry row's first cell is blank, not a code.
               Assert.Equal("", F.FrmPOS.DataGridView1.Rows(0).Cells(0).Value.ToString())
               F.FrmPOS.Close()
           End Sub)
    End Sub
End Class
