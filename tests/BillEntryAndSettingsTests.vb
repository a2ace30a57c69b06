Imports System.Reflection

''' <summary>
''' Bill entry and settings, each driven through the program's own controls after a log-in: serial
''' numbers typed for a bill line in edit, FrmPOS's match list, FrmProd's invoice number, the
''' report viewer's Print button and frmcontrol's settings for a user without a settings row.
''' </summary>
Public Class BillEntryAndSettingsTests
    Implements IDisposable

    ''' <summary>Logs in and opens a new FrmPOS on an empty bill, with the product 9601 Mends Phone
    ''' (cost 60, retail 100), 10 in stock.</summary>
    Private Shared Sub OpenPOS(Optional user As String = AdminUser, Optional password As String = AdminPassword)
        Sql("Delete from [Temp_Bill]")
        Sql("Delete from [Product] where BCode='9601'")
        Sql("Insert into [Product]([BCode],[Product],[Description],[Category],[S_Price],[R_Price],[w_Price],[Qty],[Qty1],[Sale_GST],[Discount],[Q_W],[Schem]) Values('9601','Mends Phone','','PT',60,100,90,10,10,0,0,'Nos',0)")
        LogIn(user, password)
        Ui(Sub()
               F.Frmmain.Hide()
               F.FrmPOS.Close()
               F.FrmPOS.Show()
           End Sub)
    End Sub
    ''' <summary>Each test leaves the sale screen closed.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui(Sub() F.FrmPOS.Close())
        Sql("Delete from [Temp_Bill]")
        Sql("Delete from [Product] where BCode='9601'")
    End Sub
    ''' <summary>Types text into the bill grid's blank line and leaves the cell.</summary>
    Private Shared Sub Type(text As String)
        Ui(Sub()
               Dim g = F.FrmPOS.DataGridView1
               g.CurrentCell = g.Rows(g.Rows.Count - 1).Cells(0)
               g.BeginEdit(True)
               g.EditingControl.Text = text
               g.EndEdit()
           End Sub)
    End Sub

    <Fact>
    Public Sub SerialsTypedForALineInEditStayOnIt()
        Sql("Update [POS_Setting] Set Serial_No=1 where user_name=@u", "@u", AdminUser)
        Try
            OpenPOS()
            Type("9601")
            Ui(Sub()
                   ' The double-click on the line's Description cell leaves that cell in edit.
                   Dim g = F.FrmPOS.DataGridView1
                   g.CurrentCell = g.Rows(0).Cells(3)
                   g.BeginEdit(True)
                   GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellMouseEventArgs(3, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                   Dim serials = F.frm_Sr_MNo
                   Assert.True(serials.Visible)
                   GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(serials.DataGridView1, {New KeyEventArgs(Keys.Enter)})
                   serials.DataGridView1.Rows(serials.DataGridView1.Rows.Count - 1).Cells(0).Value = "IMEI-M2-77"
                   serials.Button1.PerformClick()
                   Assert.Contains("IMEI-M2-77", CStr(F.FrmPOS.DataGridView1.Rows(0).Cells(3).Value))
               End Sub)
            Assert.Contains("IMEI-M2-77", CStr(Sql("Select Description from [Temp_Bill] where Code='9601'")))
            Assert.Equal(1.0, CDbl(Sql("Select Qty from [Temp_Bill] where Code='9601'")))
        Finally
            Sql("Update [POS_Setting] Set Serial_No=0 where user_name=@u", "@u", AdminUser)
        End Try
    End Sub

    <Fact>
    Public Sub SerialsSavedAgainAreStoredOnce()
        Sql("Update [POS_Setting] Set Serial_No=1 where user_name=@u", "@u", AdminUser)
        Try
            OpenPOS()
            Type("9601")
            For Each serial In {"IMEI-M2-88", ""}
                Ui(Sub()
                       Dim g = F.FrmPOS.DataGridView1
                       g.CurrentCell = g.Rows(0).Cells(3)
                       g.BeginEdit(True)
                       GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellMouseEventArgs(3, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                       Dim serials = F.frm_Sr_MNo
                       If serial <> "" Then
                           GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(serials.DataGridView1, {New KeyEventArgs(Keys.Enter)})
                           serials.DataGridView1.Rows(serials.DataGridView1.Rows.Count - 1).Cells(0).Value = serial
                       End If
                       serials.Button1.PerformClick()
                   End Sub)
            Next
            Assert.Equal("IMEI-M2-88-" & vbNewLine, CStr(Sql("Select Description from [Temp_Bill] where Code='9601'")))
        Finally
            Sql("Update [POS_Setting] Set Serial_No=0 where user_name=@u", "@u", AdminUser)
        End Try
    End Sub

    <Fact>
    Public Sub CodeTypedAfterOneClickOnTheGridIsAdded()
        OpenPOS()
        Ui(Sub()
               ' A click leaves the blank line's Code cell current, not in edit: the first key begins the edit.
               Dim g = F.FrmPOS.DataGridView1
               g.Select()
               g.CurrentCell = g.Rows(g.Rows.Count - 1).Cells(0)
               Dim wndProc = GetType(DataGridView).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
               wndProc.Invoke(g, {Message.Create(g.Handle, &H100, New IntPtr(Keys.D9), IntPtr.Zero)})
               wndProc.Invoke(g, {Message.Create(g.Handle, &H102, New IntPtr(AscW("9"c)), IntPtr.Zero)})
               Assert.Equal("9", g.EditingControl.Text)
               ' An unknown code on the empty bill adds nothing; the grid then takes the next code.
               g.EditingControl.Text = "9609"
               g.EndEdit()
           End Sub)
        Type("9601")
        Assert.Equal(1.0, CDbl(Sql("Select Qty from [Temp_Bill] where Code='9601'")))
    End Sub

    <Fact>
    Public Sub MatchListShowsAboveTheBillGrid()
        OpenPOS()
        Type("Mends Ph")
        Ui(Sub()
               Dim pos = F.FrmPOS
               Dim list = pos.DataGridView2
               Assert.True(list.Visible)
               Assert.Equal("9601", list.Rows(0).Cells(0).Value.ToString)
               Assert.Same(list, pos.GetChildAtPoint(New Point(list.Left + list.Width \ 2, list.Top + list.Height \ 2)))
           End Sub)
    End Sub

    <Fact>
    Public Sub InvoiceNumberTypedAfterTheLinesIsSaved()
        LogIn()
        Sql("Delete from [Temp_Stock] where User_name=@u", "@u", AdminUser)
        Sql("Delete from [Product] where BCode='M2P1'")
        Sql("Delete from [Product_rec] where BCode='M2P1'")
        Try
            Ui(Sub()
                   F.Frmmain.Hide()
                   Dim prod = F.FrmProd
                   prod.Show()
                   prod.TextBox1.Text = "M2P1"
                   prod.TextBox2.Text = "Mends Ink"
                   prod.TextBox8.Text = "3"
                   prod.TextBox10.Text = "50"
                   prod.TextBox13.Text = "70"
                   prod.Button1.PerformClick()
                   prod.TextBox16.Text = "INV-M2-5"
                   prod.Button2.PerformClick()
                   prod.Close()
               End Sub)
            Assert.Equal("INV-M2-5", Sql("Select Invoice from [Product_rec] where BCode='M2P1'"))
            Assert.Equal("INV-M2-5", Sql("Select Invoice from [Product] where BCode='M2P1'"))
        Finally
            Sql("Delete from [Product] where BCode='M2P1'")
            Sql("Delete from [Product_rec] where BCode='M2P1'")
        End Try
    End Sub

    <Fact>
    Public Sub PurchaseBillPreviewPrintsFromItsToolbar()
        ' The default printer here is CUPS-PDF, which writes each job into ~/PDF.
        Dim folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder).Length, 0)
        LogIn()
        Sql("Delete from [Temp_Stock] where User_name=@u", "@u", AdminUser)
        Ui(Sub()
               F.Frmmain.Hide()
               Dim prod = F.FrmProd
               prod.Show()
               prod.TextBox1.Text = "M2P2"
               prod.TextBox2.Text = "Mends Pad"
               prod.TextBox8.Text = "2"
               prod.Button1.PerformClick()
               prod.Button3.PerformClick()
               Dim toolbar = CType(F.frmPOSReceipt.Controls.Find("Toolbar", True)(0), ToolStrip)
               toolbar.Items("Print").PerformClick()
               F.frmPOSReceipt.Close()
               prod.Close()
           End Sub)
        Sql("Delete from [Temp_Stock] where User_name=@u", "@u", AdminUser)
        For i = 1 To 60
            If IO.Directory.Exists(folder) AndAlso IO.Directory.GetFiles(folder).Length > before Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.Equal(before + 1, IO.Directory.GetFiles(folder).Length)
    End Sub

    <Fact>
    Public Sub SettingsOfAUserWithoutARowAreSaved()
        Ui(Sub() F.Frmmain = Nothing)
        Sql("Delete from [User] where User_Name in('m2boss','m2clerk')")
        Sql("Delete from [POS_Setting] where user_name in('m2boss','m2clerk')")
        Sql("Insert into [User]([User],[User_Name],[Password],[Level],[Counter],[Name],[Branch],[POS],[Control],[Set_Rate],[Bill_Edit],[Refund],[Discount],[Add_Pro],[Del_Pro],[Edit_Pro],[List_View],[Client],[Supplier],[Account],[User_Settings],[Barcode],[Stock],[Options],[Reports]) Values('m2boss','m2boss','m2','Administrator','None','Mends Boss','Main',1,1,1,1,1,1,1,1,1,1,1,1,1,1,1,1,1,1)")
        Sql("Insert into [User]([User],[User_Name],[Password],[Level],[Counter],[Name],[Branch]) Values('m2clerk','m2clerk','m2','Salesman','C2','Mends Clerk','Main')")
        ' Opens Settings from the sale screen, picks a user (or keeps the logged-in one), sets the scale
        ' code unless Nothing, and saves.
        Dim saveSettings = Sub(pick As String, scaleCode As String)
                               OnDialog = Sub(control)
                                              Dim settings = CType(control, frmcontrol)
                                              If pick IsNot Nothing Then
                                                  settings.ListBox1.SelectedItem = pick
                                                  GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(settings.ListBox1, {EventArgs.Empty})
                                              End If
                                              If scaleCode IsNot Nothing Then settings.TextBox1.Text = scaleCode
                                              settings.BeginInvoke(New MethodInvoker(Sub()
                                                                                         settings.Button1.PerformClick()
                                                                                         settings.Close()
                                                                                     End Sub))
                                          End Sub
                               Ui(Sub() F.FrmPOS.Button3.PerformClick())
                               OnDialog = Nothing
                           End Sub
        Try
            OpenPOS("m2boss", "m2")
            Messages.Clear()
            saveSettings(Nothing, "21")
            Assert.Contains("User Settings update successfully", Messages)
            Assert.Equal(21, CInt(Sql("Select Scale_Code from [POS_Setting] where user_name='m2boss'")))
            ' The administrator picks another user without a row in the list and saves his settings.
            saveSettings("m2clerk", "22")
            Assert.Equal("22|C2", Sql("Select Scale_Code from [POS_Setting] where user_name='m2clerk'") & "|" & Sql("Select Counter from [POS_Setting] where user_name='m2clerk'"))
            ' A user without a row is shown the default row, not the boxes of the user shown before him
            ' (m2boss, GST on); saved by a cashier (no Administrator), his new row has every flag.
            Sql("Update [User] Set [Level]='Salesman' where User_Name='m2boss'")
            Sql("Update [POS_Setting] Set GST=1 where user_name='m2boss'")
            Sql("Delete from [POS_Setting] where user_name='m2clerk'")
            OpenPOS("m2boss", "m2")
            saveSettings("m2clerk", Nothing)
            Assert.Equal("False|0|False", Sql("Select GST from [POS_Setting] where user_name='m2clerk'") & "|" & Sql("Select Scale_Code from [POS_Setting] where user_name='m2clerk'") & "|" & Sql("Select auto_Stock from [POS_Setting] where user_name='m2clerk'"))
        Finally
            Sql("Delete from [User] where User_Name in('m2boss','m2clerk')")
            Sql("Delete from [POS_Setting] where user_name in('m2boss','m2clerk')")
            Ui(Sub() F.Frmmain = Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub WeighedItemIsBilledByItsProductCode()
        Sql("Update [POS_Setting] Set Scale=1, Scale_Code=21 where user_name=@u", "@u", AdminUser)
        Sql("Delete from [Product] where BCode='2196010'")
        Sql("Insert into [Product]([BCode],[Product],[Description],[Category],[S_Price],[R_Price],[w_Price],[Qty],[Qty1],[Sale_GST],[Discount],[Q_W],[Schem]) Values('2196010','Mends Rice','','PT',60,100,90,10,10,0,0,'Nos',0)")
        Try
            OpenPOS()
            ' Scale prefix 21, product code 2196010, weight 01250 (1.25), check digit 7.
            Type("2196010012507")
            Assert.Equal(1.25, CDbl(Sql("Select Qty from [Temp_Bill] where Code='2196010'")))
            ' An ordinary code, too short to be a scale code, is billed as it is.
            Type("9601")
            Assert.Equal(1.0, CDbl(Sql("Select Qty from [Temp_Bill] where Code='9601'")))
        Finally
            Sql("Update [POS_Setting] Set Scale=0, Scale_Code=0 where user_name=@u", "@u", AdminUser)
            Sql("Delete from [Product] where BCode='2196010'")
        End Try
    End Sub

    <Fact>
    Public Sub ProductWithoutAGstRateIsBilled()
        For Each gstOn In {0, 1}
            Sql("Update [POS_Setting] Set GST=@g where user_name=@u", "@g", gstOn, "@u", AdminUser)
            Try
                OpenPOS()
                Sql("Update [Product] Set Sale_GST=NULL where BCode='9601'")
                Type("9601")
                Assert.Equal(1.0, CDbl(Sql("Select Qty from [Temp_Bill] where Code='9601'")))
                If gstOn = 1 Then
                    ' A new rate typed on the line.
                    Ui(Sub()
                           Dim g = F.FrmPOS.DataGridView1
                           g.CurrentCell = g.Rows(0).Cells(3)
                           g.BeginEdit(True)
                           g.EditingControl.Text = "95"
                           g.EndEdit()
                       End Sub)
                    Assert.Equal(95.0, CDbl(Sql("Select sTotal from [Temp_Bill] where Code='9601'")))
                End If
            Finally
                Sql("Update [POS_Setting] Set GST=0 where user_name=@u", "@u", AdminUser)
            End Try
        Next
    End Sub

    <Fact>
    Public Sub RepeatScanWithGstTaxesTheNetRateOnce()
        Sql("Update [POS_Setting] Set GST=1 where user_name=@u", "@u", AdminUser)
        Try
            OpenPOS()
            Sql("Update [Product] Set Sale_GST=10 where BCode='9601'")
            Type("9601")
            Type("9601")
            ' The rate 90 holds 10% GST: 81.82 net and 8.18 tax a unit, for each of the two.
            Assert.Equal(180.0, CDbl(Sql("Select sTotal from [Temp_Bill] where Code='9601'")), 1)
            Assert.Equal(16.36, CDbl(Sql("Select GST from [Temp_Bill] where Code='9601'")), 2)
        Finally
            Sql("Update [POS_Setting] Set GST=0 where user_name=@u", "@u", AdminUser)
        End Try
    End Sub

    <Fact>
    Public Sub GstRateWithAFractionIsBilled()
        Sql("Update [POS_Setting] Set GST=1 where user_name=@u", "@u", AdminUser)
        Try
            OpenPOS()
            Sql("Update [Product] Set Sale_GST=7.5 where BCode='9601'")
            Type("9601")
            Type("9601")
            ' The rate 90 holds 7.5% GST: 83.72 net and 6.28 tax a unit, for each of the two.
            Assert.Equal(180.0, CDbl(Sql("Select sTotal from [Temp_Bill] where Code='9601'")), 1)
            Assert.Equal(12.56, CDbl(Sql("Select GST from [Temp_Bill] where Code='9601'")), 2)
            ' A net rate of 95 typed on the line: 2 x 95 x 1.075.
            Ui(Sub()
                   Dim g = F.FrmPOS.DataGridView1
                   g.CurrentCell = g.Rows(0).Cells(3)
                   g.BeginEdit(True)
                   g.EditingControl.Text = "95"
                   g.EndEdit()
               End Sub)
            Assert.Equal(204.25, CDbl(Sql("Select sTotal from [Temp_Bill] where Code='9601'")), 2)
        Finally
            Sql("Update [POS_Setting] Set GST=0 where user_name=@u", "@u", AdminUser)
        End Try
    End Sub

    <Fact>
    Public Sub ThirdScanOfADiscountedItemKeepsItsDiscount()
        Sql("Update [POS_Setting] Set Discount=1 where user_name=@u", "@u", AdminUser)
        Try
            OpenPOS()
            Sql("Update [Product] Set Discount=10 where BCode='9601'")
            For i = 1 To 3
                Type("9601")
            Next
            ' 10% off 90 is 9 a unit.
            Assert.Equal(27.0, CDbl(Sql("Select Discount from [Temp_Bill] where Code='9601'")))
            Assert.Equal(243.0, CDbl(Sql("Select sTotal from [Temp_Bill] where Code='9601'")))
        Finally
            Sql("Update [POS_Setting] Set Discount=0 where user_name=@u", "@u", AdminUser)
        End Try
    End Sub

    <Fact>
    Public Sub LineOfAProductNoLongerListedIsDeleted()
        OpenPOS()
        Type("9601")
        ' The product leaves the product list while its line is on the bill.
        Sql("Delete from [Product] where BCode='9601'")
        Replies.Enqueue(DialogResult.Yes)
        Ui(Sub()
               Dim g = F.FrmPOS.DataGridView1
               g.CurrentCell = g.Rows(0).Cells(0)
               F.FrmPOS.ToolStripButton7.PerformClick()
               Assert.DoesNotContain("9601", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(0).Value)))
           End Sub)
        Assert.Null(Sql("Select Qty from [Temp_Bill] where Code='9601'"))
    End Sub
End Class
