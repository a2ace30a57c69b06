Imports System.Data.SqlClient
''' <summary>
''' Finds a client in [Customer_Data] by business name. Enter or a double-click hands the chosen client
''' to FrmPOS (TextBox5 and, through Load_client_info, its client labels); closing enables FrmPOS again,
''' which a credit sale disables while this form is open.
''' </summary>
Public Class frmcust_search
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged, MyBase.Load
        Dim dt As New DataTable
        Try
            adp = New SqlDataAdapter("Select [Business],[Client],[Contact],[Area],[Current_Bal] from [Customer_Data] where Business like @search Order by Business", cn)
            adp.SelectCommand.Parameters.AddWithValue("@search", "%" & TextBox2.Text & "%")
            Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Public Sub Pick_client()
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        clt_name = DataGridView1.CurrentRow.Cells(0).Value.ToString
        FrmPOS.TextBox5.Text = clt_name
        FrmPOS.Load_client_info()
        Me.Close()
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown, DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Pick_client()
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Pick_client()
    End Sub

    Private Sub frmcust_search_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        FrmPOS.Enabled = True
    End Sub
End Class
