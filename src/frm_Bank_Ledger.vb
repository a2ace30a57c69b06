Imports System.Data.SqlClient
''' <summary>
''' An account's movements: Button1 lists the [Bank_Detail] rows the sale screen writes for the account picked in
''' ComboBox1 between DateTimePicker1 and DateTimePicker2, and lblbalance shows its [Bank_Deposit] balance.
''' </summary>
Public Class frm_Bank_Ledger
    Private Sub frm_Bank_Ledger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            ' These account numbers are the values Button1 uses to filter both [Bank_Detail] and
            ' [Bank_Deposit].
            adp = New SqlDataAdapter("Select [Account_No] from [Bank_Deposit] Order by [Account_No]", cn)
            Connection()
            adp.Fill(dt)
            For Each r As DataRow In dt.Rows
                ComboBox1.Items.Add(r(0).ToString)
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select [Date],[Deposite],[Balance],[Cash_Status],[Remarks] from [Bank_Detail] where Account_No =@account and Date Between @d1 and @d2 Order by [Date]", cn)
            adp.SelectCommand.Parameters.AddWithValue("@account", ComboBox1.Text)
            ' .Date drops the time, so both bounds are midnight, and Between includes both ends.
            ' For example, 1 Jan to 31 Jan reads rows from 1 Jan 00:00 through 31 Jan 00:00.
            adp.SelectCommand.Parameters.AddWithValue("@d1", DateTimePicker1.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@d2", DateTimePicker2.Value.Date)
            Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            ' The balance comes from the [Bank_Deposit] row, not from summing the listed rows, so
            ' it stays the same whatever dates are picked.
            cmd = New SqlCommand("Select [Balance] from [Bank_Deposit] where Account_No =@account", cn)
            cmd.Parameters.AddWithValue("@account", ComboBox1.Text)
            ' A DBNull balance turns into "" and Val makes it 0. If the account has no row,
            ' ExecuteScalar returns Nothing and ToString throws, which the Catch then shows.
            lblbalance.Text = "Balance: " & Val(cmd.ExecuteScalar().ToString)
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
