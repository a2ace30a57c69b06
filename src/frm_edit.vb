Imports System.Data.SqlClient
''' <summary>
''' Shows the [Product] record of the code FrmPOS puts in TextBox1.
''' </summary>
Public Class frm_edit
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim dt As New DataTable
        Try
            adp = New SqlDataAdapter("Select [BCode],[Product],[Description],[Category],[Qty],[S_Price],[R_Price],[Discount] from [Product] where BCode = @code", cn)
            adp.SelectCommand.Parameters.AddWithValue("@code", TextBox1.Text)
            Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
End Class
