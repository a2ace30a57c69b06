Imports System.Data.SqlClient
''' <summary>
''' The bank and EasyPaisa accounts ([Bank_Deposit]) the sale screen pays into: its Bank Transfer mode offers the
''' accounts whose Bank is not "EasyPaisa", its Easypaisa mode those whose Bank is. Button1 adds one.
''' </summary>
Public Class frm_Bank
    Private Sub frm_Bank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_accounts()
    End Sub
    Sub Load_accounts()
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select [Title],[Account_No],[Bank],[Balance],[Date_Time] from [Bank_Deposit] Order by [Title]", cn)
            Connection()
            adp.Fill(dt)
            cn.Close()
            DataGridView1.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            cmd = New SqlCommand("Insert into [Bank_Deposit]([Title],[Account_No],[Bank],[Balance],[Date_Time]) Values(@title,@account,@bank,@balance,@date)", cn)
            cmd.Parameters.AddWithValue("@title", TextBox1.Text)
            cmd.Parameters.AddWithValue("@account", TextBox2.Text)
            cmd.Parameters.AddWithValue("@bank", TextBox3.Text)
            cmd.Parameters.AddWithValue("@balance", Val(TextBox4.Text))
            cmd.Parameters.AddWithValue("@date", Date.Now)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
        Load_accounts()
    End Sub
End Class
