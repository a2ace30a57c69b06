Imports System.Reflection
Imports Microsoft.Reporting.WinForms

''' <summary>
''' The restaurant sale screen FF_POS and the product and stock entry FrmProd, driven through their
''' own controls after a log-in.
''' </summary>
Public Class FFPOSProdTests
    ''' <summary>
    ''' Raises a key press on any control by invoking its protected OnKeyPress through reflection,
    ''' so the control's KeyPress handlers run as if the key were typed; Chr(13) stands for Enter.
    ''' </summary>
    Private Shared Sub Key(box As Control, c As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(c)})
    End Sub

    ''' <summary>Opens FF_POS on an empty order, with the products FFT Burger (250) and FFT Fries (100).</summary>
    Private Shared Sub OpenFF()
        LogIn()
        ' The admin's pending order is cleared under both user columns, and the two FFT products
        ' are recreated with 10 in stock, so later stock checks start from a known count.
        Sql("Delete from [Temp_Bill] where [User]=@u or User_Name=@u", "@u", AdminUser)
        Sql("Delete from [Product] where BCode like 'FFT%'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[R_Price],[Qty]) Values('FFT1','FFT Burger','FFT',250,10),('FFT2','FFT Fries','FFT',100,10)")
        Ui(Sub()
               F.Frmmain.Hide()
               F.FF_POS.Show()
           End Sub)
    End Sub
    ''' <summary>
    ''' Each name is typed into the search box and confirmed with Enter, one at a time. A repeated
    ''' name orders that product again, and the screen adds it to the existing line: two burgers and
    ''' fries give two lines, not three.
    ''' </summary>
    Private Shared Sub Order(ParamArray names() As String)
        Ui(Sub()
               For Each name In names
                   F.FF_POS.txtsearch.Text = name
                   Key(F.FF_POS.txtsearch, Chr(13))
               Next
           End Sub)
    End Sub
    Private Shared Function Receipt() As LocalReport
        ' Find searches child controls recursively, and the (0) index throws when the form holds
        ' no ReportViewer1.
        Return CType(F.frmPOSReceipt.Controls.Find("ReportViewer1", True)(0), ReportViewer).LocalReport
    End Function
    Private Shared Function ReceiptRows() As Integer
        ' First throws when no data source named DataSet1 has been set.
        Return CType(Receipt().DataSources.First(Function(s) s.Name = "DataSet1").Value, DataTable).Rows.Count
    End Function

    <Fact>
    Public Sub PayingSavesTheBillAndFillsItsReceipt()
        OpenFF()
        Order("FFT Burger", "FFT Fries", "FFT Burger")
        Dim bno As String = Nothing
        Ui(Sub()
               ' 250 + 100 + 250 = 600.
               Assert.Equal("600", F.FF_POS.txttotal.Text)
               ' The bill number is read before paying because paying moves the screen on to a new
               ' number, which is checked at the end of this block.
               bno = F.FF_POS.ToolStripTextBox1.Text
               F.FF_POS.txtpaid.Text = "1000"
               F.FF_POS.Button1.PerformClick()
               ' The two burgers share one receipt row, so the receipt holds two rows.
               Assert.Equal(2, ReceiptRows())
               Assert.Equal(0, F.FF_POS.DataGridView3.Rows.Count)
               Assert.NotEqual(bno, F.FF_POS.ToolStripTextBox1.Text)
           End Sub)
        ' One bill header and two detail lines are saved under the old number, the pending order
        ' is emptied, and burger stock drops from 10 to 8.
        Assert.Equal(1, CInt(Sql("Select count(*) from [Sales_rec] where B_No=@b", "@b", bno)))
        Assert.Equal(2, CInt(Sql("Select count(*) from [Sales_Detail] where B_No=@b", "@b", bno)))
        Assert.Equal(0, CInt(Sql("Select count(*) from [Temp_Bill] where [User]=@u", "@u", AdminUser)))
        Assert.Equal(8.0, CDbl(Sql("Select Qty from [Product] where BCode='FFT1'")))
    End Sub

    <Fact>
    Public Sub HoldAndRecallAnOrder()
        OpenFF()
        ' A hold left under Table-7 by an earlier run would satisfy the list check and the final
        ' count, so it is removed first.
        Sql("Delete from [Bill_Hold] where Comp_No='Table-7'")
        Order("FFT Fries")
        Ui(Sub()
               F.FF_POS.ToolStripButton1.PerformClick()
               F.FF_POS.ComboBox2.Text = "Table-7"
               ' Button7 holds the order under the name in ComboBox2, which empties the grid.
               F.FF_POS.Button7.PerformClick()
               Assert.Equal(0, F.FF_POS.DataGridView3.Rows.Count)
               F.FF_POS.ToolStripButton1.PerformClick()
               Assert.Contains("Table-7", F.FF_POS.ListBox1.Items.Cast(Of String))
               F.FF_POS.ComboBox2.Text = "Table-7"
               ' Button10 recalls the held order named in ComboBox2, putting its line back in the
               ' grid and deleting its hold row.
               F.FF_POS.Button10.PerformClick()
               Assert.Equal("FFT Fries", F.FF_POS.DataGridView3.Rows(0).Cells(1).Value)
           End Sub)
        Assert.Equal(0, CInt(Sql("Select count(*) from [Bill_Hold] where Comp_No='Table-7'")))
    End Sub

    <Fact>
    Public Sub KitchenTokenListsTheOrder()
        OpenFF()
        Order("FFT Burger")
        Ui(Sub() F.FF_POS.Button2.PerformClick())
        ' The token window stays open; the order grows and its token is called again.
        Order("FFT Fries")
        Ui(Sub()
               F.FF_POS.Button2.PerformClick()
               Assert.EndsWith("Food_Token.rdlc", Receipt().ReportPath)
               ' Printing the token a second time must replace the DataSet1 source, not add
               ' another beside it.
               Assert.Single(Receipt().DataSources.Where(Function(s) s.Name = "DataSet1"))
               Assert.Equal(2, ReceiptRows())
           End Sub)
    End Sub

    <Fact>
    Public Sub CancelEmptiesTheOrder()
        OpenFF()
        Order("FFT Burger")
        ' Queued answer for the confirmation that the cancel button asks.
        Replies.Enqueue(DialogResult.Yes)
        Ui(Sub()
               F.FF_POS.ToolStripButton8.PerformClick()
               Assert.Equal(0, F.FF_POS.DataGridView3.Rows.Count)
           End Sub)
        Assert.Equal(0, CInt(Sql("Select count(*) from [Temp_Bill] where [User]=@u", "@u", AdminUser)))
    End Sub

    ''' <summary>Opens FrmProd with an empty pending list and no FPT products.</summary>
    Private Shared Sub OpenProd()
        LogIn()
        ' The admin's pending stock lines and every FPT product and purchase record are cleared,
        ' so the counts and totals below come only from this test.
        Sql("Delete from [Temp_Stock] where User_name=@u", "@u", AdminUser)
        Sql("Delete from [Product] where BCode like 'FPT%'")
        Sql("Delete from [Product_rec] where BCode like 'FPT%'")
        Ui(Sub()
               F.Frmmain.Hide()
               F.FrmProd.Show()
           End Sub)
    End Sub
    ''' <summary>
    ''' Fills one stock line with fixed prices of 50 and 70 and adds it to the pending list with
    ''' Button1. TextBox10's 50 is the unit figure behind the saved purchase total.
    ''' </summary>
    Private Shared Sub Line(code As String, name As String, qty As String)
        Ui(Sub()
               F.FrmProd.TextBox1.Text = code
               F.FrmProd.TextBox2.Text = name
               F.FrmProd.TextBox8.Text = qty
               F.FrmProd.TextBox10.Text = "50"
               F.FrmProd.TextBox13.Text = "70"
               F.FrmProd.Button1.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Public Sub NewProductWithStockIsSaved()
        OpenProd()
        Line("FPT1", "FPT Tea", "12")
        Ui(Sub()
               Assert.Equal(1, F.FrmProd.DataGridView2.Rows.Count)
               ' Button2 saves the pending lines and empties the list.
               F.FrmProd.Button2.PerformClick()
               Assert.Equal(0, F.FrmProd.DataGridView2.Rows.Count)
           End Sub)
        Assert.Equal(12.0, CDbl(Sql("Select Qty from [Product] where BCode='FPT1' and Product='FPT Tea'")))
        ' 12 units at 50 give a purchase total of 600.
        Assert.Equal(600.0, CDbl(Sql("Select pTotal from [Product_rec] where BCode='FPT1'")))
    End Sub

    <Fact>
    Public Sub StockIsAddedToAnExistingProduct()
        OpenProd()
        Sql("Insert into [Product]([BCode],[Product],[Category],[S_Price],[R_Price],[Qty]) Values('FPT2','FPT Coffee','FPT',40,60,5)")
        Ui(Sub()
               F.FrmProd.TextBox1.Text = "FPT2"
               ' Typing a known code fills the name from its Product row.
               Assert.Equal("FPT Coffee", F.FrmProd.TextBox2.Text)
               F.FrmProd.TextBox8.Text = "7"
               F.FrmProd.Button1.PerformClick()
               F.FrmProd.Button2.PerformClick()
           End Sub)
        Assert.Equal(1, CInt(Sql("Select count(*) from [Product] where BCode='FPT2'")))
        ' Existing stock of 5 plus 7 gives 12, and the count above shows no second FPT2 row was
        ' made.
        Assert.Equal(12.0, CDbl(Sql("Select Qty from [Product] where BCode='FPT2'")))
    End Sub

    <Fact>
    Public Sub PurchaseBillPrintsThePendingLines()
        OpenProd()
        Line("FPT3", "FPT Milk", "2")
        Line("FPT4", "FPT Sugar", "3")
        Ui(Sub()
               F.FrmProd.TextBox16.Text = "INV-9"
               ' Button3 prints the pending lines as a purchase bill, with one report row per
               ' line.
               F.FrmProd.Button3.PerformClick()
               Assert.EndsWith("Pur_Bill.rdlc", Receipt().ReportPath)
               Assert.Equal(2, ReceiptRows())
           End Sub)
    End Sub

    <Fact>
    Public Sub LineWithoutProductNameIsRefused()
        OpenProd()
        ' Earlier messages are cleared so the check below sees only this attempt's refusal.
        Messages.Clear()
        Line("FPT5", "", "3")
        Assert.Contains("Enter the product name and quantity", Messages)
        ' The refused line leaves nothing pending.
        Assert.Equal(0, CInt(Sql("Select count(*) from [Temp_Stock] where User_name=@u", "@u", AdminUser)))
    End Sub
End Class
