Imports System.Data.SqlClient
''' <summary>
''' What a salesman has sold to each client: the [Salesman_Detail] rows FrmPOS.Salesman_rec keeps for the salesman
''' ([User].Name) picked in ComboBox1, and their total Amount in lbltotal.
''' </summary>
Public Class frm_salesman_rpt
    Private Sub frm_salesman_rpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select [Name] from [User] Order by [Name]", cn)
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
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select [Client_Name],[Amount],[Last_Received],[Last_Bill] from [Salesman_Detail] where Sales_man =@salesman Order by [Client_Name]", cn)
            adp.SelectCommand.Parameters.AddWithValue("@salesman", ComboBox1.Text)
            Connection()
            adp.Fill(dt)
            cn.Close()
            DataGridView1.DataSource = dt
            lbltotal.Text = "Total: " & Val(dt.Compute("Sum(Amount)", "").ToString)
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
