Imports System.Data.SqlClient
''' <summary>
''' Supplier ledger: DataGridView1 lists the [Supplier_Acc] rows between DateTimePicker1 and DateTimePicker2; the
''' picked row's Supplier (Cells(1)) is the supplier whose ledger prints and whose purchases in those dates
''' DataGridView2 lists from [Product_rec] (Cells(2) Date, Cells(6) Invoice, Cells(8) the Num of that invoice's
''' ledger row, as frmPOSReceipt.Stock_Pur and FrmClient_Supplier_Print.Supplier_receipt read them).
''' </summary>
Public Class FrmSupplier_legder
    ''' <summary>Set while FrmClient_Supplier_Print loads, so that its Load prints from this form.</summary>
    Public supplier_prt As Boolean
    Dim sqlstr As String
    Private Sub FrmSupplier_legder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_ledger()
    End Sub
    ''' <summary>
    ''' Either picker reloads the ledger at once, so every date change queries [Supplier_Acc] again.
    ''' </summary>
    Private Sub DateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        Load_ledger()
    End Sub
    Sub Load_ledger()
        Dim dt As New DataTable
        Try
            sqlstr = "Select [Num],[Supplier],[Company],[Invoice],[Date],[Cash_Status],[Pre_Bal],[Credit],[Debit],[Balance] from [Supplier_Acc] where Date Between @d1 and @d2 Order by Num"
            adp = New SqlDataAdapter(sqlstr, cn)
            ' .Date drops the time of day, so both bounds are midnight of the picked days, and
            ' Between includes both ends.
            adp.SelectCommand.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            Connection()
            adp.Fill(dt)
            ' Binding a new table changes the current row, which lets the SelectionChanged handler
            ' refill DataGridView2 for it.
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        ' There is no current row while the ledger is empty, and then DataGridView2 is left as it
        ' was.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim dt As New DataTable
        Try
            ' Num is the highest ledger Num for the same invoice and supplier. For example, ledger
            ' rows 12 and 15 for one invoice give 15, and an invoice with no ledger row gives
            ' NULL. It sits at index 8, where the receipt code reads it.
            sqlstr = "Select [BCode],[Product],[Date],[Qty],[pTotal],[S_Price],[Invoice],[Supplier]," &
                     "(Select Max([Num]) from [Supplier_Acc] where [Supplier_Acc].[Invoice] = [Product_rec].[Invoice] and [Supplier_Acc].[Supplier] = [Product_rec].[Supplier]) As Num" &
                     " from [Product_rec] where Supplier = @supplier and Date Between @d1 and @d2 Order by SN"
            adp = New SqlDataAdapter(sqlstr, cn)
            ' Cells(1) is Supplier in the ledger select. The dates repeat Load_ledger's, so both
            ' grids cover one period.
            adp.SelectCommand.Parameters.AddWithValue("@supplier", DataGridView1.CurrentRow.Cells(1).Value.ToString)
            adp.SelectCommand.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            Connection()
            adp.Fill(dt)
            DataGridView2.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The print form sees the flag only while Show runs, because it is cleared right after.
        supplier_prt = True
        FrmClient_Supplier_Print.Show()
        supplier_prt = False
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView2.CurrentRow Is Nothing Then Exit Sub
        supplier_prt = True
        ' receipt_supplier is also raised for the receipt print, which reads DataGridView2's
        ' current row. Both flags are lowered in reverse order once Show returns.
        FrmClient_Supplier_Print.receipt_supplier = True
        FrmClient_Supplier_Print.Show()
        FrmClient_Supplier_Print.receipt_supplier = False
        supplier_prt = False
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView2.CurrentRow Is Nothing Then Exit Sub
        ' Here the flag wraps Stock_Pur, not Show, so the receipt is built while the flag is set
        ' and shown after it is cleared.
        frmPOSReceipt.dp_stock_prt = True
        frmPOSReceipt.Stock_Pur()
        frmPOSReceipt.dp_stock_prt = False
        frmPOSReceipt.Show()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The daily report is prepared before Show, so it is in place when the form appears, and
        ' no row needs to be picked.
        FrmClient_Supplier_Print.Supplier_daily_rpt()
        FrmClient_Supplier_Print.Show()
    End Sub
End Class
