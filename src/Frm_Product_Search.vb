Imports System.Data.SqlClient
''' <summary>
''' Finds products by name or code; Enter or a double-click on a row puts it on FrmPOS's bill as
''' Enter in the sale screen's own match list does, then closes (it is shown both with F1, modeless,
''' and with the Search button, modal).
''' </summary>
Public Class Frm_Product_Search
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim dt As New DataTable
        Try
            adp = New SqlDataAdapter("Select [BCode],[Product],[R_Price],[Qty] from [Product] where Product like '%' + @name + '%' or BCode like '%' + @name + '%' Order by Product", cn)
            adp.SelectCommand.Parameters.AddWithValue("@name", TextBox1.Text)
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

    Sub Add_item()
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        FrmPOS.Add_bill(DataGridView1.CurrentRow.Cells(0).Value.ToString, 0, 1D, 0, "")
        FrmPOS.Load_bill()
        Me.Close()
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then Add_item()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Add_item()
    End Sub
End Class
