Imports System.Data.SqlClient
''' <summary>
''' A recipe: the ingredient rows of [Recipe] under the product's name (Recipe_Name), which
''' FrmPOS adds to the bill in Recipe mode (Add_recipe_items: bcode, Qty × order qty, Total).
''' </summary>
Public Class frm_Pro_Cost
    Dim sqlstr As String
    Sub Load_recipe()
        Dim dt As New DataTable
        Try
            sqlstr = "Select [Num],[bcode],[item_Name],[Qty],[Rate],[Total] from [Recipe] where Recipe_Name =@name"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@name", ComboBox1.Text)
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

    Private Sub frm_Pro_Cost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        Try
            adp = New SqlDataAdapter("Select [BCode],[Product],[S_Price] from [Product] Order by Product", cn)
            Connection()
            adp.Fill(dt)
            adp.Dispose()
            cn.Close()
            For Each row As DataRow In dt.Rows
                ComboBox1.Items.Add(row("Product").ToString)
            Next
            ComboBox2.DataSource = dt
            ComboBox2.DisplayMember = "Product"
            ComboBox2.ValueMember = "BCode"
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        Load_recipe()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' The rate offered is the ingredient's cost.
        If ComboBox2.SelectedItem IsNot Nothing Then TextBox2.Text = ComboBox2.SelectedItem("S_Price").ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            sqlstr = "Insert into [Recipe]([Recipe_Name],[bcode],[item_Name],[Qty],[Rate],[Total]) Values(@Recipe_Name,@bcode,@item_Name,@Qty,@Rate,@Total)"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@Recipe_Name", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@bcode", ComboBox2.SelectedValue.ToString)
            cmd.Parameters.AddWithValue("@item_Name", ComboBox2.Text)
            cmd.Parameters.AddWithValue("@Qty", Val(TextBox1.Text))
            cmd.Parameters.AddWithValue("@Rate", Val(TextBox2.Text))
            cmd.Parameters.AddWithValue("@Total", Val(TextBox1.Text) * Val(TextBox2.Text))
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            Load_recipe()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Try
            cmd = New SqlCommand("Delete from [Recipe] where Num =@num", cn)
            cmd.Parameters.AddWithValue("@num", DataGridView1.CurrentRow.Cells(0).Value)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            Load_recipe()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub
End Class
