Imports System.Data.SqlClient
''' <summary>
''' Stock taking: the counted quantity typed into a row's Counted cell replaces that product's
''' [Product].Qty on Save; rows left blank keep their book quantity.
''' </summary>
Public Class FrmStock_Taking
    Dim sqlstr As String
    Sub Load_stock()
        Dim dt As New DataTable
        Try
            ' When ComboBox1 is empty, the second test is true for every row, so all categories
            ' are listed; otherwise only the chosen one is. Rows come sorted by product name.
            sqlstr = "Select [BCode],[Product],[Category],[Qty] from [Product] where Category =@cate or @cate ='' Order by Product"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@cate", ComboBox1.Text)
            Connection()
            adp.Fill(dt)
            ' Counted exists only in the DataTable, not in [Product]. It starts as DBNull in each
            ' row, which Save reads as not counted.
            dt.Columns.Add("Counted", GetType(Double))
            DataGridView1.DataSource = dt
            ' Columns 0 to 3 are BCode, Product, Category and Qty, so locking them leaves Counted
            ' as the only editable cell.
            For i = 0 To 3
                DataGridView1.Columns(i).ReadOnly = True
            Next
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub

    Private Sub FrmStock_Taking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cmd = New SqlCommand("Select [Category] from [Product_Cate]", cn)
            Connection()
            dr = cmd.ExecuteReader()
            While dr.Read
                ComboBox1.Items.Add(dr("Category"))
            End While
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
        Load_stock()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Load_stock()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' This commits a value that is still being typed, so the cell with focus is saved too.
            DataGridView1.EndEdit()
            Connection()
            For Each row As DataGridViewRow In DataGridView1.Rows
                If Not IsDBNull(row.Cells("Counted").Value) Then
                    ' Each counted row runs its own update keyed by BCode, so every product that
                    ' shares that code gets the same count.
                    cmd = New SqlCommand("Update [Product] Set Qty =@qty where BCode =@code", cn)
                    cmd.Parameters.AddWithValue("@qty", row.Cells("Counted").Value)
                    cmd.Parameters.AddWithValue("@code", row.Cells("BCode").Value)
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                End If
            Next
            cn.Close()
            ' Reloading rebuilds the table, so Qty shows the saved counts and Counted is blank
            ' again.
            Load_stock()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub
End Class
