Imports System.Data.SqlClient
''' <summary>
''' Adds and edits the suppliers of [Supplier] that FrmProd's supplier box and the supplier reports list.
''' Add starts the supplier at Current_Bal 0 with today's Date; Update rewrites the row of the typed ID.
''' A click on a row of the grid puts it into the boxes.
''' </summary>
Public Class frmSupplier
    Private Sub frmSupplier_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_grid()
    End Sub
    ''' <summary>
    ''' Save calls this after each write, so the grid shows the rows as stored.
    ''' </summary>
    Sub Load_grid()
        Dim dt As New DataTable
        Try
            adp = New SqlDataAdapter("Select [ID],[Company],[Supplier_Name],[Address],[Mob],[NTN],[Current_Bal] from [Supplier] Order by Company", cn)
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
    Sub Save(sqlstr As String)
        Try
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@ID", TextBox1.Text)
            cmd.Parameters.AddWithValue("@Company", TextBox2.Text)
            cmd.Parameters.AddWithValue("@Supplier_Name", TextBox3.Text)
            cmd.Parameters.AddWithValue("@Address", TextBox4.Text)
            cmd.Parameters.AddWithValue("@Mob", TextBox5.Text)
            cmd.Parameters.AddWithValue("@NTN", TextBox6.Text)
            cmd.Parameters.AddWithValue("@Date", Today.Date)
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
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Current_Bal is fixed at 0 here and is never read from a box.
        Save("Insert into [Supplier] ([ID],[Company],[Supplier_Name],[Address],[Mob],[NTN],[Current_Bal],[Date]) Values(@ID,@Company,@Supplier_Name,@Address,@Mob,@NTN,0,@Date)")
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Current_Bal and Date keep their stored values. If no row has the typed ID, nothing
        ' changes and no message appears.
        Save("Update [Supplier] Set [Company]=@Company,[Supplier_Name]=@Supplier_Name,[Address]=@Address,[Mob]=@Mob,[NTN]=@NTN where ID =@ID")
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A RowIndex of -1 is the column header row.
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1.Rows(e.RowIndex)
            ' These cell indexes follow the column order of Load_grid's Select, so reordering that
            ' query shifts them. Current_Bal, at index 6, isn't copied because neither statement
            ' writes it.
            TextBox1.Text = .Cells(0).Value.ToString
            TextBox2.Text = .Cells(1).Value.ToString
            TextBox3.Text = .Cells(2).Value.ToString
            TextBox4.Text = .Cells(3).Value.ToString
            TextBox5.Text = .Cells(4).Value.ToString
            TextBox6.Text = .Cells(5).Value.ToString
        End With
    End Sub
End Class
