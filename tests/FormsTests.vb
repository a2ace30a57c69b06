''' <summary>
''' Drives the sale screen FrmPOS after opening it from the main window's menu. It checks that a
''' client picked in the search dialog fills the screen's client labels, and that cancelling a
''' pending bill returns its quantity to stock. The database rows each test needs are written first
''' with Sql, and the results are read back the same way.
''' </summary>
Public Class FormsTests
    ''' <summary>Logs in and opens the sale screen from the main window, as a cashier does.</summary>
    Private Sub OpenPos()
        LogIn()
        Ui(Sub() F.Frmmain.POSToolStripMenuItem1.PerformClick())
        Pump()
    End Sub

    <Fact>
    Public Sub ClientPickedInSearchLandsOnThePosClientLabels()
        Sql("Delete from [Customer_Data] where Business = 'Forms Test Client'")
        Sql("Insert into [Customer_Data] ([ID],[Business],[Client],[Contact],[Address],[Area],[NTN],[Current_Bal]) values ('FT1','Forms Test Client','Ali Raza','0300111','Mall Road','North','123',250)")
        OpenPos()
        ' The dialog opened by ToolStripButton1 is handed to this handler, which searches by part
        ' of the business name and picks the match.
        OnDialog = Sub(box)
                       Dim search = CType(box, frmcust_search)
                       search.TextBox2.Text = "Forms Test"
                       search.Pick_client()
                   End Sub
        Ui(Sub() F.FrmPOS.ToolStripButton1.PerformClick())
        Ui(Sub()
               Assert.Equal("Forms Test Client", F.FrmPOS.TextBox5.Text)
               Assert.Equal("Ali Raza", F.FrmPOS.lblCName.Text)
               Assert.Equal("Mall Road", F.FrmPOS.lblcadd.Text)
               ' Val reads only the leading number, so any text after it is ignored.
               Assert.Equal(250.0, Val(F.FrmPOS.lblcbal.Text))
               Assert.True(F.FrmPOS.Enabled)
               F.FrmPOS.Del_Bill()
           End Sub)
    End Sub

    <Fact>
    Public Sub CancelledBillPutsItsStockBack()
        Sql("Delete from [Product] where BCode = 'FTG1'")
        Sql("Insert into [Product] ([Code],[BCode],[Product],[Qty],[Schem]) values ('FTG1','FTG1','Gate Item',10,0)")
        OpenPos()
        Sql("Delete from [Temp_Bill] where User_Name = @u", "@u", AdminUser)
        ' Three units are pending on the admin's bill against 10 in stock.
        Sql("Insert into [Temp_Bill] ([Code],[Product],[Qty],[Schem],[sTotal],[User_Name]) values ('FTG1','Gate Item',3,0,300,@u)", "@u", AdminUser)
        Replies.Enqueue(DialogResult.Yes)
        Ui(Sub() F.FrmPOS.ToolStripButton6.PerformClick())
        ' Cancelling puts the 3 back (10 + 3 = 13), and the pending line is gone.
        Assert.Equal(13.0, CDbl(Sql("Select [Qty] from [Product] where BCode = 'FTG1'")))
        Assert.Equal(0, CInt(Sql("Select Count(*) from [Temp_Bill] where User_Name = @u", "@u", AdminUser)))
    End Sub
End Class
