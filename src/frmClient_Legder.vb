Imports System.Data.SqlClient
''' <summary>
''' Client ledger: DataGridView1 lists the [Customer_acc] rows between DateTimePicker1 and DateTimePicker2, narrowed
''' by ComboBox1 (area, stored as the ledger's Category) and ComboBox2 (Client_Status, the salesman) when one is
''' picked. The picked row's Business (Cells(1)) is the client whose ledger or receipt prints; the radio buttons and
''' check boxes choose the list FrmClient_Supplier_Print.Client_list prints.
''' </summary>
Public Class frmClient_Legder
    ''' <summary>Set while FrmClient_Supplier_Print loads, so that its Load prints from this form.</summary>
    Public Client_prt As Boolean
    ''' <summary>
    ''' Holds the ledger query text; Load_ledger rebuilds it on every call.
    ''' </summary>
    Dim sqlstr As String
    Private Sub frmClient_Legder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt1, dt2 As New DataTable
            ' Connection() opens the shared cn after this adapter is built and before the first
            ' Fill; both lists reuse that open connection.
            adp = New SqlDataAdapter("Select Distinct [Area] from [Customer_Data] Order by [Area]", cn)
            Connection()
            adp.Fill(dt1)
            adp = New SqlDataAdapter("Select Distinct [Client_Status] from [Customer_acc] Order by [Client_Status]", cn)
            adp.Fill(dt2)
            For Each r As DataRow In dt1.Rows
                ComboBox1.Items.Add(r(0).ToString)
            Next
            For Each r As DataRow In dt2.Rows
                ComboBox2.Items.Add(r(0).ToString)
            Next
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
        ' Sits outside the Try, so the grid still loads when filling the filter lists fails.
        Load_ledger()
    End Sub
    ''' <summary>
    ''' Any change of either date or either combo box re-runs the whole query.
    ''' </summary>
    Private Sub Filter_Changed(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged, ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        Load_ledger()
    End Sub
    Sub Load_ledger()
        Dim dt As New DataTable
        Try
            sqlstr = "Select [Num],[Business],[Client],[Category],[Client_Status],[Date],[B_No],[Cash_Status],[Pre_Bal],[Credit],[Debit],[Balance] from [Customer_acc]" &
                     " where Date Between @d1 and @d2 and (@cat = '' or Category = @cat) and (@status = '' or Client_Status = @status) Order by Num"
            adp = New SqlDataAdapter(sqlstr, cn)
            ' .Date strips the time, so both bounds are midnight of the picked days.
            adp.SelectCommand.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            ' Text, not SelectedItem, is passed, so text typed into the box filters too.
            adp.SelectCommand.Parameters.AddWithValue("@cat", ComboBox1.Text)
            adp.SelectCommand.Parameters.AddWithValue("@status", ComboBox2.Text)
            Connection()
            adp.Fill(dt)
            ' Each reload binds a new DataTable, so the current row resets.
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Client_prt is true only while Show runs; the print form's Load runs on its first Show
        ' and reads it then.
        Client_prt = True
        FrmClient_Supplier_Print.Show()
        Client_prt = False
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Client_prt = True
        ' c_list is raised around Show in the same way to pick the client list, so no grid row is
        ' needed.
        FrmClient_Supplier_Print.c_list = True
        FrmClient_Supplier_Print.Show()
        FrmClient_Supplier_Print.c_list = False
        Client_prt = False
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        With DataGridView1.CurrentRow
            ' The cells follow the query's column order: 1 is Business, 0 is Num and 5 is Date;
            ' CDate needs a date in that cell.
            FrmClient_Supplier_Print.Receipt(.Cells(1).Value.ToString, .Cells(0).Value.ToString, CDate(.Cells(5).Value))
        End With
        FrmClient_Supplier_Print.Show()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The daily report is prepared before Show, so the form opens already filled.
        FrmClient_Supplier_Print.Client_Daily_Report()
        FrmClient_Supplier_Print.Show()
    End Sub
End Class
