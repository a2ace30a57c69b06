Imports System.Data.SqlClient
''' <summary>
''' The log book: each entry is a [Cash_trans] row of this counter with its amount in Credit, read
''' by the Log Book report and, under the category Expenses, by the dashboard's Daily Log bar.
''' </summary>
Public Class FrmDaily_Log
    ''' <summary>
    ''' Query text shared by Load_log and the insert.
    ''' </summary>
    Dim sqlstr As String
    Sub Load_log()
        Dim dt As New DataTable
        Try
            ' Lists every counter's entries for the picker's day, not only this counter's.
            sqlstr = "Select [Category],[Name],[Description],[Credit],[Remarks],[Counter] from [Cash_trans] where Date =@date"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
            Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub

    Private Sub FrmDaily_Log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The log for the picker's day is shown as the form opens.
        Load_log()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Debit is always 0 for these entries. Val makes an empty amount 0.
            sqlstr = "Insert into [Cash_trans]([Category],[Name],[Description],[Credit],[Debit],[Remarks],[Date],[Counter]) Values(@Category,@Name,@Description,@Credit,0,@Remarks,@Date,@Counter)"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@Category", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@Name", TextBox1.Text)
            cmd.Parameters.AddWithValue("@Description", TextBox2.Text)
            cmd.Parameters.AddWithValue("@Credit", Val(TextBox3.Text))
            cmd.Parameters.AddWithValue("@Remarks", TextBox4.Text)
            cmd.Parameters.AddWithValue("@Date", DateTimePicker1.Value.Date)
            ' A Nothing counter is stored as an empty string.
            cmd.Parameters.AddWithValue("@Counter", If(condb.counter, ""))
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            ' Reloading shows the new entry, provided its date is still the picker's day.
            Load_log()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub
End Class
