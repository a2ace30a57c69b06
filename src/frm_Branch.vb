Imports System.Data.SqlClient
''' <summary>
''' Moves stock from the main store ([Product].Qty) to a branch's column Qty1-Qty3, which that
''' branch's sales take from. Opened from frmSearch with the code of its selected product.
''' </summary>
Public Class frm_Branch
    Private Sub frm_Branch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If frmSearch.DataGridView1.SelectedRows.Count > 0 Then TextBox1.Text = frmSearch.DataGridView1.SelectedRows(0).Cells(0).Value.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' The column comes from the fixed list Branch1-Branch3 only.
            Dim qcol As String = "[Qty" & ComboBox1.SelectedIndex + 1 & "]"
            cmd = New SqlCommand("Update [Product] Set Qty =Qty-@qty, " & qcol & " =ISNULL(" & qcol & ",0)+@qty where BCode =@code", cn)
            cmd.Parameters.AddWithValue("@qty", Val(TextBox2.Text))
            cmd.Parameters.AddWithValue("@code", TextBox1.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            MsgBox("Stock transferred to " & ComboBox1.Text, MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub
End Class
