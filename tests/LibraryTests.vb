Imports System.IO
Imports Microsoft.Reporting.WinForms

''' <summary>
''' The outside libraries' stand-ins as the program's own routines use them: receipts in the report
''' viewer, a saved PDF, a printed receipt, barcode and QR pictures, the dashboard chart and the
''' licence check.
''' </summary>
Public Class LibraryTests
    Private Shared Function Viewer(form As Form) As ReportViewer
        ' Find searches recursively, and the (0) index throws when the form holds no
        ' ReportViewer1.
        Return CType(form.Controls.Find("ReportViewer1", True)(0), ReportViewer)
    End Function

    ''' <summary>Logs in as the administrator (which sets up the program's connection) and leaves
    ''' the main window hidden.</summary>
    Private Shared Sub Start()
        LogIn()
        Ui(Sub() F.Frmmain.Hide())
    End Sub

    ''' <summary>Puts two lines on the current user's bill, as FF_POS does when items are ordered.</summary>
    Private Shared Sub BillOf(user As String)
        Start()
        Sql("Delete from [Temp_Bill] where User_Name=@u", "@u", user)
        ' There are two lines: Lib Tea 2 × 150 = 300 and Lib Cake 1 × 320 = 320, so the grand
        ' total set below is 620.
        For Each item In {({"LIB1", "Lib Tea", "2", "150"}), ({"LIB2", "Lib Cake", "1", "320"})}
            Sql("Insert into [Temp_Bill] ([Code],[Product],[Qty],[R_price],[sTotal],[User_Name]) values (@c,@p,@q,@r,@s,@u)",
                "@c", item(0), "@p", item(1), "@q", CDbl(item(2)), "@r", CDbl(item(3)), "@s", CDbl(item(2)) * CDbl(item(3)), "@u", user)
        Next
        Ui(Sub()
               ' uuser names the same user whose Temp_Bill rows were just written. The bill number
               ' and total set here are the values the receipt parameters are checked against.
               uuser = user
               F.FF_POS.ToolStripTextBox1.Text = "B-LIB-1"
               F.FF_POS.txtgtotal.Text = "620"
           End Sub)
    End Sub

    <Fact>
    Public Sub ReceiptPreviewShowsTheBillsLinesAndParameters()
        BillOf(AdminUser)
        Ui(Sub()
               ' View the receipt without printing it.
               bview = True
               bprint = False
               F.frmPOSReceipt.POSReceipt_FF()
               Dim v = Viewer(F.frmPOSReceipt)
               ' The viewer exposes its report name, its parameters as a name-and-value list, and
               ' each data source as a grid named after it.
               Assert.Equal("POSReceipt_FF", v.Controls.Find("ReportName", True)(0).Text)
               ' ToDictionary throws if a parameter name appears twice.
               Dim parameters = CType(v.Controls.Find("Parameters", True)(0), ListView).Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.Text, Function(i) i.SubItems(1).Text)
               Assert.Equal("Bill#:B-LIB-1", parameters("param1"))
               Assert.Equal("620", parameters("param11"))
               Dim grid = CType(v.Controls.Find("DataSet1", True)(0), DataGridView)
               Assert.Equal({"Lib Tea", "Lib Cake"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Product").Value)).ToArray())
               F.frmPOSReceipt.Close()
           End Sub)
    End Sub

    <Fact>
    Public Sub DailySaleReportIsSavedAsPdfHoldingItsRows()
        Start()
        Dim file = "D:\pellaBex.Software\Online_rpt\salesrpt.pdf"
        ' Any earlier file is deleted so the checks below read only what Bnline_daily_sale writes
        ' now; a file that is not there is no error.
        IO.File.Delete(file)
        ' Sale_Date is written as today's short date string.
        Sql("Insert into [Sales_rec] ([B_No],[sTotal],[pTotal],[Client_Name],[Counter],[Sale_Date],[Payment_Mode]) values ('B-LIB-PDF',500,400,'Lib Client','None',@d,'Cash')",
            "@d", Today.Date.ToShortDateString)
        Ui(Sub() F.frmPOSReceipt.Bnline_daily_sale())
        Dim pdf = System.Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(file))
        Assert.StartsWith("%PDF-", pdf)
        ' The report name is looked for as a PDF literal string, in parentheses.
        Assert.Contains("(Daily_sale)", pdf)
        Assert.Contains("B-LIB-PDF", pdf)
        Assert.Contains("Lib Client", pdf)
    End Sub

    <Fact>
    Public Sub PrintedReceiptReachesTheDefaultPrinter()
        ' The default printer here is CUPS-PDF, which writes each job into ~/PDF.
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Files already in the folder are counted, so only a new job is looked for.
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder).Length, 0)
        BillOf(AdminUser)
        Ui(Sub()
               bview = False
               bprint = True
               F.frmPOSReceipt.POSReceipt_FF()
           End Sub)
        ' Waits up to 60 × 500 ms, or 30 seconds, for the job to land.
        For i = 1 To 60
            If Directory.Exists(folder) AndAlso Directory.GetFiles(folder).Length > before Then Exit For
            Threading.Thread.Sleep(500)
        Next
        ' The newest file by write time is taken as the printed job.
        Dim printed = Directory.GetFiles(folder).OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last()
        Assert.Equal(before + 1, Directory.GetFiles(folder).Length)
        Assert.StartsWith("%PDF-", System.Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(printed).Take(5).ToArray()))
    End Sub

    Private Shared Function Decoded(picture As Image) As String
        Dim reader As New ZXing.BarcodeReader()
        ' Code 39 extended mode lets the reader return lower-case letters such as those in
        ' lib-Code7, and TryHarder makes a slower, fuller search. A picture with no readable code
        ' returns Nothing, which fails the equality check.
        reader.Options.UseCode39ExtendedMode = True
        reader.Options.TryHarder = True
        Dim result = reader.Decode(New Bitmap(picture))
        Return If(result Is Nothing, Nothing, result.Text)
    End Function

    <Fact>
    Public Sub ProductBarcodeAndBillQrCodeDecodeToTheirText()
        Start()
        Sql("Delete from [Product] where Category='LibCat'")
        Sql("Delete from [Cust_Cate] where Category='LibCat'")
        ' Linking LibCat to the admin lets the search window list the new product.
        Sql("Insert into [Cust_Cate] ([Category],[Salesman]) values ('LibCat',@u)", "@u", AdminUser)
        Sql("Insert into [Product] ([Bcode],[Product],[Category],[Qty],[S_Price],[R_Price]) values ('lib-Code7','Lib Soap','LibCat',5,10,12)")
        Ui(Sub()
               uuser = AdminUser
               level = "Administrator"
               F.frmSearch.Show()
               Dim grid = F.frmSearch.DataGridView1
               ' The current cell picks which product Barcode_gen encodes.
               grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "lib-Code7").Cells(0)
               F.frmSearch.Barcode_gen()
               Assert.Equal("lib-Code7", Decoded(F.frmSearch.img.Image))
               F.frmSearch.Close()

               ' With ufbr False, Qrcode encodes the text of ToolStripStatusLabel8.
               ufbr = False
               F.FrmPOS.ToolStripStatusLabel8.Text = "POS-LIB-42"
               F.FrmPOS.Qrcode()
               Assert.Equal("POS-LIB-42", Decoded(F.FrmPOS.imgqr.Image))
           End Sub)
        ' The admin's own category would narrow the product lists of later tests.
        Sql("Delete from [Cust_Cate] where Category='LibCat'")
    End Sub

    <Fact>
    Public Sub DashboardChartShowsTodaysSaleTotal()
        Sql("Insert into [Sales_rec] ([B_No],[sTotal],[pTotal],[Counter],[Sale_Date],[Payment_Mode]) values ('B-LIB-CH',750,600,'None',@d,'Cash')",
            "@d", Today.Date.ToShortDateString)
        ' The expected total is read with the same date and payment-mode filter, so other sales
        ' made today count too.
        Dim total = CDbl(Sql("Select Sum([sTotal]) from [Sales_rec] where Sale_Date=@d and Payment_Mode in ('Cash','Credit','Refund','CRefund')", "@d", Today.Date.ToShortDateString))
        LogIn()
        Ui(Sub()
               ' Setting Checked to its current value raises no CheckedChanged, so it is cleared
               ' and set again to make the chart refill.
               F.Frmmain.CheckBox1.Checked = False
               F.Frmmain.CheckBox1.Checked = True
               Dim points = F.Frmmain.Chart1.Series("Daily Status").Points
               Assert.Equal("Total Sale", points(0).AxisLabel)
               Assert.Equal(total, points(0).YValues(0))
               F.Frmmain.Hide()
           End Sub)
    End Sub

    <Fact>
    Public Sub UnregisteredMachineLosesPosAndProductMenus()
        LogIn()
        Messages.Clear()
        Ui(Sub()
               ' Both menus are switched on first, so the False checks show that Reg switched them
               ' off.
               F.Frmmain.POSToolStripMenuItem1.Enabled = True
               F.Frmmain.ProductToolStripMenuItem.Enabled = True
               condb.Reg()
               Assert.False(F.Frmmain.POSToolStripMenuItem1.Enabled)
               Assert.False(F.Frmmain.ProductToolStripMenuItem.Enabled)
               F.Frmmain.Hide()
           End Sub)
        Assert.Contains("Software is not registered,Contact your Administrator", Messages)
    End Sub
End Class
