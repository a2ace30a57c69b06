Imports System.Reflection
Imports Microsoft.Reporting.WinForms

''' <summary>
''' FrmReports, the client/supplier print windows and the product list, each run from the main window's
''' menus as a user does.
''' </summary>
Public Class ReportAndListMenusTests
    Private Shared ReadOnly Day As Date = CDate("2020-07-15")

    ''' <summary>
    ''' Runs the report type (and sub-type) over Day, draws its grid, and returns the shown cols of the rows
    ''' that hold marker in some cell.
    ''' </summary>
    Private Shared Function Shown(marker As String, type As String, subType As String, ParamArray cols() As String) As String
        Dim got = ""
        Ui(Sub()
               Dim r = F.FrmReports
               r.ComboBox1.Text = type
               If subType IsNot Nothing Then r.ComboBox2.Text = subType
               r.DateTimePicker1.Value = Day
               r.DateTimePicker2.Value = Day
               r.Button1.PerformClick()
               Dim grid = r.DataGridView1
               Using picture As New Bitmap(grid.Width, grid.Height)
                   grid.DrawToBitmap(picture, New Rectangle(Point.Empty, picture.Size))
               End Using
               got = String.Join(",", grid.Rows.Cast(Of DataGridViewRow).Where(Function(row) row.Cells.Cast(Of DataGridViewCell).Any(Function(c) Convert.ToString(c.Value) = marker)).SelectMany(Function(row) cols.Select(Function(c) row.Cells(c).FormattedValue)))
           End Sub)
        Return got
    End Function

    <Fact>
    Public Sub ReportsShowTheirDatesAfterAnUploadWithoutFtpSettings()
        LogIn()
        Sql("Delete from [Sales_rec] where B_No='MD1'")
        Sql("Delete from [Sales_Detail] where B_No='MD1'")
        Sql("Delete from [Product_rec] where Supplier='Md Sup'")
        Sql("Delete from [Cash_trans] where Description='Md exp'")
        Sql("Delete from [Customer_Data] where Business like 'Md %'")
        Sql("Delete from [FTP_Settings]")
        Sql("Insert into [Sales_rec]([B_No],[Sale_Date],[sTotal],[pTotal],[Payment_Mode],[Counter],[User_name],[Client_Name]) Values('MD1',@d,100,60,'Cash','C1','admin','Md Client')", "@d", Day)
        Sql("Insert into [Sales_Detail]([B_No],[Sale_Date],[Code],[Product],[Category],[Supplier],[Salesman],[Client_Name],[Qty],[R_Price],[pTotal],[sTotal],[Discount],[GST],[Counter]) Values('MD1',@d,'MDC','Md Tea','MdCat','Md Sup','Md Man','Md Client',2,50,60,100,0,0,'C1')", "@d", Day)
        Sql("Insert into [Product_rec]([Invoice],[Supplier],[BCode],[Product],[Schem],[Qty],[Pur_Disc],[Pur_GST],[S_Price],[pTotal],[Exp_Date],[Date]) Values('MDINV','Md Sup','MDC','Md Tea',0,5,0,0,100,500,@e,@d),('Return','Md Sup','MDC','Md Tea',0,1,0,0,100,100,@e,@d)", "@d", Day, "@e", CDate("2021-01-31"))
        Sql("Insert into [Cash_trans]([Category],[Description],[Credit],[Date],[Counter]) Values('Food Expense','Md exp',50,@d,'C1')", "@d", Day)
        Sql("Insert into [Customer_Data]([ID],[Business],[Client],[Area],[Current_Bal],[Bill_Date]) Values('MD9','Md Client','Md Client','MdArea',0,@d),('MD8','Md Idle','Md Idle','MdArea',0,@o)", "@d", Day, "@o", CDate("2020-06-01"))
        Sql("Delete from [Product_Cate] where Category='MdCat'")
        Sql("Insert into [Product_Cate]([Category]) Values('MdCat')")
        Ui(Sub()
               F.Frmmain.SalesReportToolStripMenuItem.PerformClick()
               Messages.Clear()
               F.FrmReports.Button3.PerformClick()
               ' The upload found no settings; the screen still reads the database after it.
               F.FrmReports.ComboBox2.Text = "Category Sales Report"
               Assert.Contains("MdCat", F.FrmReports.ComboBox3.Items.Cast(Of Object).Select(Function(i) CStr(i)))
           End Sub)
        Dim d = Format(Day, "dd MMM yyyy")
        For Each t In {"Category Sales Report", "Product Sales Report", "Salesman Report", "Client Sales Report"}
            Assert.Equal(t & ":" & d, t & ":" & Shown("MD1", "Sales Report", t, "Sale_Date"))
        Next
        Assert.Equal(Format(CDate("2021-01-31"), "dd MMM yyyy") & "," & d, Shown("MDINV", "Purchase Report", Nothing, "Exp_Date", "Date"))
        Assert.Equal(d, Shown("Md Sup", "Stock Return Report", Nothing, "Date"))
        Assert.Equal(d, Shown("Md exp", "Log Book Report", Nothing, "Date"))
        Assert.Equal(d, Shown("Md Client", "Active/Dormant Clients", "Active Client Report", "Bill_Date"))
        Assert.Equal(Format(CDate("2020-06-01"), "dd MMM yyyy"), Shown("Md Idle", "Active/Dormant Clients", "Dormant Client Report", "Bill_Date"))
        Ui(Sub() F.FrmReports.Close())
        Assert.Equal({"FTP Settings not found"}, Messages)
        Sql("Delete from [Customer_Data] where Business like 'Md %'")
        Sql("Delete from [Product_Cate] where Category='MdCat'")
    End Sub

    <Fact>
    Public Sub LogBookShowsItsDatesAfterAnEmptyClientSchemeReport()
        LogIn()
        Sql("Delete from [Cash_trans] where Description='Md log'")
        Sql("Insert into [Cash_trans]([Category],[Description],[Credit],[Date],[Counter]) Values('Food Expense','Md log',50,@d,'C1')", "@d", Day)
        Ui(Sub() F.Frmmain.SalesReportToolStripMenuItem.PerformClick())
        ' The scheme report finds no sales and leaves its own columns in the grid.
        Shown(Nothing, "Client Scheme Report", Nothing)
        Assert.Equal(Format(Day, "dd MMM yyyy"), Shown("Md log", "Log Book Report", Nothing, "Date"))
        ' The total adds the Credit column, not the scheme report's third column.
        Ui(Sub() Assert.NotEqual("0", F.FrmReports.txtamount.Text))
        ' A double-click on a row of a report other than the salesman's client report leaves it shown.
        Ui(Sub()
               Dim grid = F.FrmReports.DataGridView1
               Dim row = Function() grid.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells("Description").Value) = "Md log")
               grid.CurrentCell = row().Cells(0)
               GetType(DataGridView).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
               Assert.Equal(Format(Day, "dd MMM yyyy"), row().Cells("Date").FormattedValue)
           End Sub)
        Ui(Sub() F.FrmReports.Close())
        Sql("Delete from [Cash_trans] where Description='Md log'")
    End Sub

    ''' <summary>The report FrmClient_Supplier_Print shows: its file name and column col of its DataSet1.</summary>
    Private Shared Function Printed(col As String) As String
        Dim report = CType(F.FrmClient_Supplier_Print.Controls.Find("ReportViewer1", True)(0), ReportViewer).LocalReport
        Dim table = CType(report.DataSources.First(Function(s) s.Name = "DataSet1").Value, DataTable)
        Return report.ReportPath.Split("\"c).Last() & ":" & String.Join(",", table.Rows.Cast(Of DataRow).Select(Function(r) r(col)))
    End Function

    <Fact>
    Public Sub ClientReportListsBalancesAndLaterPrintsKeepTheirOwnReport()
        LogIn()
        Sql("Delete from [Customer_Data] where Business='Mc Shop'")
        Sql("Delete from [Customer_acc] where Business='Mc Shop'")
        Sql("Insert into [Customer_Data]([ID],[Business],[Client],[Sub_Area],[Area],[Current_Bal]) Values('MC1','Mc Shop','Mc Ali','S','McArea',300)")
        Sql("Insert into [Customer_acc]([ID],[Business],[Date],[B_No],[Credit],[Debit],[Balance],[Cash_Status]) Values('MC1','Mc Shop',@d,'MCB',300,0,300,'Credit')", "@d", Today.ToShortDateString)
        Messages.Clear()
        Ui(Sub()
               ' The client ledger window as at a start of the program, never opened.
               F.frmClient_Legder.Dispose()
               F.Frmmain.ClientReportToolStripMenuItem1.PerformClick()
               Assert.StartsWith("Client_List.rdlc:", Printed("Business"))
               Assert.Contains("Mc Shop", Printed("Business").Split(":"c)(1).Split(","c))
               F.FrmClient_Supplier_Print.Close()
               F.Frmmain.SupplierWiseReportToolStripMenuItem.PerformClick()
               Assert.StartsWith("Supplier_List.rdlc:", Printed("Company"))
               F.FrmClient_Supplier_Print.Close()
               ' A later print window shows the report it was opened for.
               F.frmClient_Legder.Show()
               F.frmClient_Legder.Button4.PerformClick()
               Assert.StartsWith("Client_Daily_List.rdlc:", Printed("Business"))
               Assert.Contains("Mc Shop", Printed("Business").Split(":"c)(1).Split(","c))
               F.FrmClient_Supplier_Print.Close()
               F.frmClient_Legder.Close()
           End Sub)
        Assert.Empty(Messages)
        Sql("Delete from [Customer_Data] where Business='Mc Shop'")
        Sql("Delete from [Customer_acc] where Business='Mc Shop'")
    End Sub

    <Fact>
    Public Sub ProductListSetsTheTypedDiscountAndTakesAPicture()
        LogIn()
        Sql("Delete from [Product] where BCode='MDS1'")
        Sql("Insert into [Product]([BCode],[Product],[Category],[Qty],[S_Price],[R_Price],[Discount]) Values('MDS1','Mds Pen','Mds',5,10,15,0)")
        Dim picture = IO.Path.Combine(RunFolder, "D:\pellaBex.Software\clogo.png")
        Ui(Sub()
               F.frmSearch.Show()
               Dim grid = F.frmSearch.DataGridView1
               Dim row = Function() grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "MDS1")
               grid.CurrentCell = row().Cells(1)
               Replies.Enqueue("12")
               F.frmSearch.ToolStripLabel1.PerformClick()
               ' The "Add Pic" link column opens the picture dialog.
               grid.CurrentCell = row().Cells(1)
               Assert.Equal("Open", row().Cells("Open").FormattedValue)
               ' The dialog opens on an empty folder: Mono's file view makes thumbnails of the pictures
               ' in its folder on a thread that can deadlock with a dialog closed meanwhile.
               Dim emptyFolder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pellabex-nopictures")).FullName
               CType(GetType(frmSearch).GetField("dlg", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F.frmSearch), OpenFileDialog).InitialDirectory = emptyFolder
               OnDialog = Sub(box)
                              Dim owner = box.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                              Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
                              CType(field("fileNameComboBox"), ComboBox).Text = picture
                              CType(field("openSaveButton"), Button).PerformClick()
                          End Sub
               GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(grid.Columns("Open").Index, row().Index)})
               F.frmSearch.Close()
           End Sub)
        Assert.Equal(12.0, CDbl(Sql("Select [Discount] from [Product] where BCode='MDS1'")))
        Assert.NotEmpty(CType(Sql("Select [Pic] from [Product] where BCode='MDS1'"), Byte()))
        Sql("Delete from [Product] where BCode='MDS1'")
    End Sub
End Class
