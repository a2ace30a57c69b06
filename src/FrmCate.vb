Imports System.Data.SqlClient
''' <summary>
''' Keeps the product categories of [Product_Cate] that FrmProd and the reports offer. Add numbers the new
''' category max(Code)+1, as Frm_Import numbers them; Delete removes the selected row by its Code.
''' </summary>
Public Class FrmCate
    Private Sub FrmCate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid is filled as soon as the form opens.
        Load_grid()
    End Sub
    Sub Load_grid()
        Dim dt As New DataTable
        Try
            ' Rows are listed in SN order, not by Code.
            adp = New SqlDataAdapter("Select [Code],[Category] from [Product_Cate] Order by SN", cn)
            Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' The next code is computed inside the insert: the largest Code cast to int, or 0
            ' through ISNULL for an empty table, plus 1. For example, codes 1, 2 and 7 give 8. A
            ' Code that cannot be cast makes the insert fail, and the error is shown.
            cmd = New SqlCommand("Insert into [Product_Cate] ([Code],[Category]) Select ISNULL(Max(CAST([Code] AS int)),0)+1,@Category from [Product_Cate]", cn)
            cmd.Parameters.AddWithValue("@Category", TextBox1.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            TextBox1.Clear()
            TextBox1.Focus()
            Load_grid()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' With no current row there is nothing to delete.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Try
            cmd = New SqlCommand("Delete from [Product_Cate] where Code =@Code", cn)
            ' Deletes by Code, so every row that shares that Code is removed.
            cmd.Parameters.AddWithValue("@Code", DataGridView1.CurrentRow.Cells(0).Value.ToString)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            Load_grid()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
