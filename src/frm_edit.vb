Imports System.Data.SqlClient
''' <summary>
''' Shows the [Product] record of the code FrmPOS puts in TextBox1; Save writes the row's edited
''' values back to [Product] by BCode.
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
            DataGridView1.Columns(0).ReadOnly = True
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            DataGridView1.EndEdit()
            cmd = New SqlCommand("Update [Product] Set [Product]=@Product,[Description]=@Description,[Category]=@Category,[Qty]=@Qty,[S_Price]=@S_Price,[R_Price]=@R_Price,[Discount]=@Discount where BCode =@BCode", cn)
            For Each cell As DataGridViewCell In DataGridView1.Rows(0).Cells
                cmd.Parameters.AddWithValue("@" & cell.OwningColumn.Name, cell.Value)
            Next
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub
End Class
