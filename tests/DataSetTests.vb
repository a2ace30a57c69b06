Imports pellaBex.Net.posdbaseDataSetTableAdapters

Public Class DataSetTests
    Private Function NewBill(bills As posdbaseDataSet.Sales_recDataTable, billNo As String) As posdbaseDataSet.Sales_recRow
        Dim bill = bills.NewSales_recRow()
        bill.FB_No = billNo
        bill.Paid = 150.5D
        bill.DiscP = 2.5
        bill._Date = Today
        bill.Time = New TimeSpan(10, 30, 0)
        bills.AddSales_recRow(bill)
        Return bill
    End Function

    <Fact>
    Public Sub SalesRecAdapterInsertsReadsUpdatesAndDeletesABill()
        Dim ta As New Sales_recTableAdapter()
        Dim bills As New posdbaseDataSet.Sales_recDataTable()
        Dim bill = NewBill(bills, "DS-1")
        Try
            Assert.Equal(1, ta.Update(bills))
            Assert.True(bill.SN > 0)
            ' The DataSet types Sales_rec.Salesman as money, while FrmPOS stores the salesman's name
            ' there (the table's column is nvarchar): other tests' bills would stop GetData.
            Sql("UPDATE Sales_rec SET Salesman = NULL")
            Dim read = ta.GetData().FindBySN(bill.SN)
            Assert.Equal("DS-1", read.FB_No)
            Assert.Equal(150.5D, read.Paid)
            Assert.Equal(2.5, read.DiscP)
            Assert.Equal(Today, read._Date)
            Assert.Equal(New TimeSpan(10, 30, 0), read.Time)
            read.Paid = 200D
            Assert.Equal(1, ta.Update(read))
            Assert.Equal(200D, CDec(Sql("SELECT Paid FROM Sales_rec WHERE SN = @sn", "@sn", bill.SN)))
            read.Delete()
            Assert.Equal(1, ta.Update(read))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM Sales_rec WHERE SN = @sn", "@sn", bill.SN)))
        Finally
            Sql("DELETE FROM Sales_rec WHERE FB_No = 'DS-1'")
        End Try
    End Sub

    <Fact>
    Public Sub UpdateOfABillChangedMeanwhileRaisesConcurrencyError()
        Dim ta As New Sales_recTableAdapter()
        Dim bills As New posdbaseDataSet.Sales_recDataTable()
        Dim bill = NewBill(bills, "DS-2")
        ta.Update(bills)
        Try
            Sql("UPDATE Sales_rec SET Paid = 1 WHERE SN = @sn", "@sn", bill.SN)
            bill.Paid = 300D
            Assert.Throws(Of DBConcurrencyException)(Function() ta.Update(bill))
            Assert.Equal(1D, CDec(Sql("SELECT Paid FROM Sales_rec WHERE SN = @sn", "@sn", bill.SN)))
        Finally
            Sql("DELETE FROM Sales_rec WHERE SN = @sn", "@sn", bill.SN)
        End Try
    End Sub

    <Fact>
    Public Sub ProductAdapterInsertsAndReadsBackButSavesNoChange()
        Dim ta As New ProductTableAdapter()
        Dim items As New posdbaseDataSet.ProductDataTable()
        Dim item = items.NewProductRow()
        item("Code") = "DS-P1"
        item("S_Price") = 12.75D
        item("Qty") = 4.5
        item("exp_check") = True
        items.Rows.Add(item)
        Try
            Assert.Equal(1, ta.Update(items))
            Dim read = ta.GetData().Select("Code = 'DS-P1'").Single()
            Assert.IsType(Of Long)(read("SN"))
            Assert.Equal(Of Object)(12.75D, read("S_Price"))
            Assert.Equal(Of Object)(4.5, read("Qty"))
            Assert.Equal(Of Object)(True, read("exp_check"))
            read("Qty") = 1.0
            Assert.Throws(Of InvalidOperationException)(Function() ta.Update(read))
            Assert.Equal(4.5, CDbl(Sql("SELECT Qty FROM Product WHERE Code = 'DS-P1'")))
        Finally
            Sql("DELETE FROM Product WHERE Code = 'DS-P1'")
        End Try
    End Sub

    <Fact>
    Public Sub UserAdapterSavesAUserThroughTheDataSet()
        Dim ta As New UserTableAdapter()
        Dim ds As New posdbaseDataSet()
        ta.Fill(ds.User)
        Dim user = ds.User.NewUserRow()
        user("Name") = "DataSet tester"
        user("Level") = "Cashier"
        user("Basic_Pay") = 1000D
        user("POS") = True
        ds.User.Rows.Add(user)
        Try
            Assert.Equal(1, ta.Update(ds))
            Dim sn = user("SN")
            Dim read = ta.GetData().Select("SN = " & sn).Single()
            Assert.Equal(Of Object)(1000D, read("Basic_Pay"))
            Assert.Equal(Of Object)(True, read("POS"))
            user("Level") = "Manager"
            Assert.Equal(1, ta.Update(ds))
            Assert.Equal("Manager", CStr(Sql("SELECT [Level] FROM [User] WHERE SN = @sn", "@sn", sn)))
            user.Delete()
            Assert.Equal(1, ta.Update(ds))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM [User] WHERE SN = @sn", "@sn", sn)))
        Finally
            Sql("DELETE FROM [User] WHERE Name = 'DataSet tester'")
        End Try
    End Sub
End Class
