Imports System.Reflection

''' <summary>
''' FrmDaily_Log, FrmStock_Taking, Frm_Product_Search, frm_Branch, frm_Pro_Cost, frm_SRO, frm_edit and
''' frmSrNo, each opened from its menu item or button and checked where the program reads what it wrote.
''' </summary>
Public Class StockFormsTests
    Private Shared Sub Press(target As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>A fresh sale screen on an empty bill, as the POS button opens it.</summary>
    Private Shared Sub OpenPOS()
        Sql("Delete from [Temp_Bill]")
        LogIn()
        Ui(Sub()
               F.Frmmain.Hide()
               F.FrmPOS.Close()
               F.FrmPOS.Show()
           End Sub)
    End Sub

    ''' <summary>Types text into the bill grid's blank line, as a cashier does.</summary>
    Private Shared Sub Type(text As String)
        Ui(Sub()
               Dim g = F.FrmPOS.DataGridView1
               g.CurrentCell = g.Rows(g.Rows.Count - 1).Cells(0)
               g.BeginEdit(True)
               g.EditingControl.Text = text
               g.EndEdit()
           End Sub)
    End Sub

    Private Shared Function Stock(code As String, Optional column As String = "Qty") As Double
        Return CDbl(Sql("Select [" & column & "] from [Product] where BCode=@c", "@c", code))
    End Function

    <Fact>
    Public Sub DailyLogExpenseShowsInLogBookAndDashboard()
        Sql("Delete from [Cash_trans] where Description='StkT fuel'")
        LogIn()
        Ui(Sub()
               F.Frmmain.DailyLogToolStripMenuItem.PerformClick()
               Dim log = F.FrmDaily_Log
               log.ComboBox1.SelectedItem = "Expenses"
               log.TextBox1.Text = "Driver"
               log.TextBox2.Text = "StkT fuel"
               log.TextBox3.Text = "75"
               log.Button1.PerformClick()
               Assert.Equal(1, log.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) CStr(r.Cells(2).Value) = "StkT fuel"))
               log.Close()
               F.Frmmain.SalesReportToolStripMenuItem.PerformClick()
               Dim rpt = F.FrmReports
               rpt.ComboBox1.Text = "Log Book Report"
               rpt.DateTimePicker1.Value = Today
               rpt.DateTimePicker2.Value = Today
               rpt.Button1.PerformClick()
               Dim row = rpt.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = "StkT fuel")
               Assert.Equal("Expenses|75|Driver", String.Join("|", row.Cells(0).Value, CDbl(row.Cells(2).Value), row.Cells("Name").Value))
               rpt.Close()
               F.Frmmain.CheckBox1.Checked = False
               F.Frmmain.CheckBox1.Checked = True
               Dim expenses = CDbl(Sql("Select Sum([Credit]) from [Cash_trans] where Date=@d and Category='Expenses'", "@d", Today.ToShortDateString))
               Dim point = F.Frmmain.Chart1.Series("Daily Status").Points(2)
               Assert.Equal("Daily Log", point.AxisLabel)
               Assert.Equal(expenses, point.YValues(0))
               F.Frmmain.Hide()
           End Sub)
        ' On a day-first machine (en-GB) an entry made for 5 December is stored on 5 December.
        Ui(Sub()
               Dim culture = Threading.Thread.CurrentThread.CurrentCulture
               Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
               Try
                   F.FrmDaily_Log.Show()
                   F.FrmDaily_Log.DateTimePicker1.Value = New Date(2026, 12, 5)
                   F.FrmDaily_Log.TextBox2.Text = "StkT fuel"
                   F.FrmDaily_Log.TextBox3.Text = "5"
                   F.FrmDaily_Log.Button1.PerformClick()
               Finally
                   F.FrmDaily_Log.Close()
                   Threading.Thread.CurrentThread.CurrentCulture = culture
               End Try
           End Sub)
        Assert.Equal(New Date(2026, 12, 5), CDate(Sql("Select [Date] from [Cash_trans] where Description='StkT fuel' and Credit=5")))
        Sql("Delete from [Cash_trans] where Description='StkT fuel'")
    End Sub

    <Fact>
    Public Sub StockTakingSetsTheCountedQty()
        Sql("Delete from [Product] where BCode like 'STK%'")
        Sql("Delete from [Product_Cate] where Category='StkCat'")
        Sql("Insert into [Product_Cate]([Category]) Values('StkCat')")
        Sql("Insert into [Product]([BCode],[Product],[Category],[Qty]) Values('STK1','Stk Nail','StkCat',10),('STK2','Stk Bolt','StkCat',10)")
        LogIn()
        Ui(Sub()
               F.Frmmain.StockTakingToolStripMenuItem.PerformClick()
               Dim st = F.FrmStock_Taking
               st.ComboBox1.SelectedItem = "StkCat"
               Assert.Equal(2, st.DataGridView1.Rows.Count)
               st.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = "STK1").Cells("Counted").Value = 7
               st.Button1.PerformClick()
               st.Close()
           End Sub)
        Assert.Equal(7.0, Stock("STK1"))
        Assert.Equal(10.0, Stock("STK2"))
        Sql("Delete from [Product] where BCode like 'STK%'")
        Sql("Delete from [Product_Cate] where Category='StkCat'")
    End Sub

    <Fact>
    Public Sub ProductSearchPutsTheItemOnTheBill()
        Sql("Delete from [Product] where BCode='SRX1'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[S_Price],[R_Price],[w_Price],[Qty],[Sale_GST],[Discount],[Q_W],[Schem]) Values('SRX1','Srx Lamp','PT',60,100,90,10,0,0,'Nos',0)")
        OpenPOS()
        Try
            Ui(Sub()
                   Press(F.FrmPOS, Keys.F1)
                   Dim search = F.Frm_Product_Search
                   search.TextBox1.Text = "Srx La"
                   Assert.Equal(1, search.DataGridView1.Rows.Count)
                   Press(search.DataGridView1, Keys.Enter)
                   Assert.False(search.Visible)
                   Assert.Equal("Srx Lamp", F.FrmPOS.DataGridView1.Rows(0).Cells(2).Value)
               End Sub)
            Assert.Equal(9.0, Stock("SRX1"))
        Finally
            Ui(Sub() F.FrmPOS.Close())
            Sql("Delete from [Product] where BCode='SRX1'")
            Sql("Delete from [Temp_Bill] where Code='SRX1'")
        End Try
    End Sub

    <Fact>
    Public Sub BranchTransferMovesStockToTheBranchColumn()
        Sql("Delete from [Product] where BCode='BRX1'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[Qty],[Qty2]) Values('BRX1','Brx Soap','BrxCat',10,1)")
        LogIn()
        Dim code = ""
        OnDialog = Sub(box)
                       Dim grid = F.frmSearch.DataGridView1
                       grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "BRX1").Cells(1)
                       ' The branch window opens modal over the list; the transfer is made in it.
                       box.BeginInvoke(Sub()
                                           OnDialog = Sub(list)
                                                          Dim branch = F.frm_Branch
                                                          code = branch.TextBox1.Text
                                                          branch.ComboBox1.SelectedItem = "Branch2"
                                                          branch.TextBox2.Text = "4"
                                                          branch.BeginInvoke(Sub()
                                                                                 branch.Button1.PerformClick()
                                                                                 branch.Close()
                                                                             End Sub)
                                                      End Sub
                                           F.frmSearch.ToolStripButton9.PerformClick()
                                           box.Close()
                                       End Sub)
                   End Sub
        Ui(Sub() F.Frmmain.PreviewToolStripMenuItem.PerformClick())
        Assert.Equal("BRX1", code)
        Assert.Equal(6.0, Stock("BRX1"))
        Assert.Equal(5.0, Stock("BRX1", "Qty2"))
        Sql("Delete from [Product] where BCode='BRX1'")
    End Sub

    <Fact>
    Public Sub RecipeRowsAreWhatPosRecipeModeAdds()
        Sql("Delete from [Product] where BCode like 'RCX%'")
        Sql("Delete from [Recipe] where Recipe_Name='Rcx Cake'")
        Sql("Delete from [Sales_Detail] where Code like 'RCX%'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[S_Price],[R_Price],[w_Price],[Qty],[Sale_GST],[Discount],[Q_W],[Schem]) Values('RCX1','Rcx Cake','PT',200,300,300,5,0,0,'Nos',0),('RCX2','Rcx Flour','Raw-Product',20,30,30,100,0,0,'Nos',0)")
        LogIn()
        Ui(Sub()
               F.Frmmain.RecipeToolStripMenuItem.PerformClick()
               Dim recipe = F.frm_Pro_Cost
               recipe.ComboBox1.SelectedItem = "Rcx Cake"
               recipe.ComboBox2.SelectedValue = "RCX2"
               Assert.Equal(20.0, Val(recipe.TextBox2.Text))
               recipe.TextBox1.Text = "2"
               recipe.Button1.PerformClick()
               Assert.Equal(1, recipe.DataGridView1.Rows.Count)
               recipe.Close()
           End Sub)
        OpenPOS()
        Try
            Ui(Sub() F.FrmPOS.cmbstatus.Text = "Recipe")
            Type("Rcx Ca")
            Replies.Enqueue("3")
            Ui(Sub() Press(F.FrmPOS.DataGridView2, Keys.Enter))
            Assert.Equal(6.0, CDbl(Sql("Select [Qty] from [Temp_Bill] where Code='RCX2'")))
            ' Print_bill saves the bill as Paid does on a registered machine; then Report > Raw Material Report.
            Ui(Sub()
                   F.FrmPOS.TextBox2.Text = "1000"
                   refund = False
                   F.FrmPOS.Print_bill()
                   F.Frmmain.RawMaterialReportToolStripMenuItem.PerformClick()
                   Dim row = F.FrmReports.DataGridView1.Rows.Cast(Of DataGridViewRow).Last(Function(r) CStr(r.Cells(1).Value) = "Rcx Flour")
                   Assert.Equal("Rcx Cake|6", row.Cells(0).Value & "|" & CDbl(row.Cells(3).Value))
                   F.FrmReports.Close()
               End Sub)
        Finally
            Ui(Sub() F.FrmPOS.Close())
            Sql("Delete from [Product] where BCode like 'RCX%'")
            Sql("Delete from [Recipe] where Recipe_Name='Rcx Cake'")
            Sql("Delete from [Temp_Bill] where Code='RCX2'")
        End Try
    End Sub

    <Fact>
    Public Sub SroRowIsFoundBySearchSro()
        Sql("Delete from [SRO_items] where Product='Sro Radio'")
        Sql("Delete from [Product] where BCode='SROX1'")
        Sql("Insert into [Product]([BCode],[Product]) Values('SROX1','Sro Radio')")
        LogIn()
        Ui(Sub()
               F.Frmmain.AddSROToolStripMenuItem.PerformClick()
               Dim sro = F.frm_SRO
               sro.ComboBox1.SelectedItem = "Sro Radio"
               sro.TextBox1.Text = "SCH-8"
               sro.TextBox2.Text = "44"
               sro.Button1.PerformClick()
               sro.Close()
               F.FrmPOS.Search_SRO("Sro Radio")
               Assert.Equal("SCH-8|44", F.FrmPOS.sroschno & "|" & F.FrmPOS.srosno)
               F.FrmPOS.Close()
           End Sub)
        Sql("Delete from [SRO_items] where Product='Sro Radio'")
        Sql("Delete from [Product] where BCode='SROX1'")
    End Sub

    <Fact>
    Public Sub EditFromTheMatchListSavesTheProduct()
        Sql("Delete from [Product] where BCode='EDX1'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[S_Price],[R_Price],[w_Price],[Qty],[Sale_GST],[Discount],[Q_W],[Schem]) Values('EDX1','Edx Pen','PT',60,100,100,10,0,0,'Nos',0)")
        OpenPOS()
        Try
            Type("Edx P")
            Ui(Sub()
                   Press(F.FrmPOS.DataGridView2, Keys.Insert)
                   Dim edit = F.frm_edit
                   Assert.True(edit.Visible)
                   edit.DataGridView1.Rows(0).Cells("Product").Value = "Edx Pen Blue"
                   edit.DataGridView1.Rows(0).Cells("R_Price").Value = 130
                   edit.Button1.PerformClick()
                   edit.Close()
               End Sub)
            Assert.Equal("Edx Pen Blue|130", Sql("Select [Product] from [Product] where BCode='EDX1'") & "|" & CDbl(Sql("Select [R_Price] from [Product] where BCode='EDX1'")))
        Finally
            Ui(Sub() F.FrmPOS.Close())
            Sql("Delete from [Product] where BCode='EDX1'")
        End Try
    End Sub

    <Fact>
    Public Sub SearchSerialNoMenuOpensFrmSrNo()
        Sql("Delete from [Sales_rec] where B_No='SRN-T1'")
        Sql("Insert into [Sales_rec]([B_No],[Sale_Date],[Serial_No],[Client_Name],[sTotal],[Payment_Mode]) Values('SRN-T1',@d,'IMEI-7788','Srn Client',500,'Cash')", "@d", Today.ToShortDateString)
        LogIn()
        Ui(Sub()
               F.Frmmain.ToolStripMenuItem2.PerformClick()
               Dim srno = F.frmSrNo
               Assert.True(srno.Visible)
               srno.TextBox1.Text = "IMEI-7788"
               Assert.Equal("SRN-T1", srno.DataGridView1.Rows(0).Cells(0).Value)
               srno.Close()
               F.Frmmain.Hide()
           End Sub)
        Sql("Delete from [Sales_rec] where B_No='SRN-T1'")
    End Sub

    ''' <summary>Product > Preview, a batch search (its cost column shows [S_Price]*0), then an edit of the sale
    ''' price cell: the stored cost stays.</summary>
    <Fact>
    Public Sub EditAfterABatchSearchKeepsTheCost()
        Sql("Delete from [Product] where BCode='UPX1'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[Batch_No],[S_Price],[R_Price],[w_Price],[Qty],[Sale_GST],[Discount],[Q_W],[Schem]) Values('UPX1','Upx Cup','PT','UpxBatch',60,100,90,10,0,0,'Nos',0)")
        LogIn()
        OnDialog = Sub(box)
                       Dim grid = F.frmSearch.DataGridView1
                       F.frmSearch.ComboBox2.SelectedItem = "UpxBatch"
                       grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "UPX1").Cells(12)
                       GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellMouseEventArgs(12, grid.CurrentCell.RowIndex, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                       grid.BeginEdit(True)
                       grid.EditingControl.Text = "120"
                       grid.EndEdit()
                       box.Close()
                   End Sub
        Ui(Sub() F.Frmmain.PreviewToolStripMenuItem.PerformClick())
        Assert.Equal("60|120", CDbl(Sql("Select [S_Price] from [Product] where BCode='UPX1'")) & "|" & CDbl(Sql("Select [R_Price] from [Product] where BCode='UPX1'")))
        Sql("Delete from [Product] where BCode='UPX1'")
    End Sub

    ''' <summary>Product > Preview, Generate barcode, Yes to a code of one's own, and the code box left empty:
    ''' the product keeps its barcode.</summary>
    <Fact>
    Public Sub CustomBarcodeLeftEmptyKeepsTheCode()
        Sql("Delete from [Product] where BCode in('GBX1','0')")
        Sql("Insert into [Product]([BCode],[Product],[Category],[Qty]) Values('GBX1','Gbx Jar','GbxCat',5)")
        LogIn()
        OnDialog = Sub(box)
                       Dim grid = F.frmSearch.DataGridView1
                       grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "GBX1").Cells(1)
                       box.BeginInvoke(Sub()
                                           Replies.Enqueue(DialogResult.Yes)
                                           Replies.Enqueue("")
                                           F.frmSearch.ToolStripButton2.PerformClick()
                                           box.Close()
                                       End Sub)
                   End Sub
        Ui(Sub() F.Frmmain.PreviewToolStripMenuItem.PerformClick())
        Assert.Equal("Gbx Jar", Sql("Select [Product] from [Product] where BCode='GBX1'"))
        Sql("Delete from [Product] where BCode in('GBX1','0')")
    End Sub
End Class
