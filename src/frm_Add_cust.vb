Imports System.Data.SqlClient
''' <summary>
''' Adds and edits the clients of [Customer_Data] that the sale screen's client search finds by Business.
''' Add refuses a Business already there (the sale screen looks clients up by it) and starts the client at
''' Current_Bal 0 with today's Date; Update rewrites the row of the typed ID. The salesman, a [User] Name,
''' is kept in Last_BNo, where the salesman reports read it. A click on a row of the grid puts it into the boxes.
''' </summary>
Public Class frm_Add_cust
    ''' <summary>
    ''' The salesman list is filled from [User] before the grid loads. Load_grid still runs if this
    ''' step fails.
    ''' </summary>
    Private Sub frm_Add_cust_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cmd = New SqlCommand("Select [Name] from [User]", cn)
            Connection()
            dr = cmd.ExecuteReader
            Do While dr.Read
                ComboBox1.Items.Add(dr("Name").ToString)
            Loop
            ' The reader is closed before the command is disposed and the connection is closed.
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
        Load_grid()
    End Sub
    ''' <summary>
    ''' The column order in this Select sets the cell indexes that DataGridView1_CellClick reads.
    ''' </summary>
    Sub Load_grid()
        Dim dt As New DataTable
        Try
            adp = New SqlDataAdapter("Select [ID],[Business],[Client],[Contact],[Address],[Area],[Sub_Area],[NTN],[Credit_Limit],[Last_BNo],[Current_Bal] from [Customer_Data] Order by Business", cn)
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
            cmd.Parameters.AddWithValue("@Business", TextBox2.Text)
            cmd.Parameters.AddWithValue("@Client", TextBox3.Text)
            cmd.Parameters.AddWithValue("@Contact", TextBox4.Text)
            cmd.Parameters.AddWithValue("@Address", TextBox5.Text)
            cmd.Parameters.AddWithValue("@Area", TextBox6.Text)
            cmd.Parameters.AddWithValue("@Sub_Area", TextBox7.Text)
            cmd.Parameters.AddWithValue("@NTN", TextBox8.Text)
            ' Val keeps only the leading number and gives 0 for blank or non-numeric text: "5000"
            ' gives 5000, "12k" gives 12, and "" gives 0.
            cmd.Parameters.AddWithValue("@Credit_Limit", Val(TextBox9.Text))
            ' The salesman's name is stored in Last_BNo exactly as the combo box's text shows it.
            cmd.Parameters.AddWithValue("@Last_BNo", ComboBox1.Text)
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
        Try
            ' This counts rows whose Business equals the typed text, compared as the database
            ' compares strings. Only Add makes this check; Update writes whatever Business is
            ' typed.
            cmd = New SqlCommand("Select count(*) from [Customer_Data] where Business =@Business", cn)
            cmd.Parameters.AddWithValue("@Business", TextBox2.Text)
            Connection()
            ' ExecuteScalar returns an Object, which is converted to Integer here. count(*) is
            ' never null, so an empty table gives 0.
            Dim found As Integer = cmd.ExecuteScalar
            cmd.Dispose()
            ' The check's command is disposed and the connection closed before Save builds its own
            ' command.
            cn.Close()
            If found > 0 Then
                MsgBox("This client already exists", MsgBoxStyle.Critical)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
            ' An error during the check stops the Add, so no row is inserted unless the check has
            ' run.
            Exit Sub
        End Try
        ' A new client always starts with Current_Bal 0.
        Save("Insert into [Customer_Data] ([ID],[Business],[Client],[Contact],[Address],[Area],[Sub_Area],[NTN],[Credit_Limit],[Last_BNo],[Current_Bal],[Date]) Values(@ID,@Business,@Client,@Contact,@Address,@Area,@Sub_Area,@NTN,@Credit_Limit,@Last_BNo,0,@Date)")
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Current_Bal and Date keep their stored values. If no row has the typed ID, nothing
        ' changes.
        Save("Update [Customer_Data] Set [Business]=@Business,[Client]=@Client,[Contact]=@Contact,[Address]=@Address,[Area]=@Area,[Sub_Area]=@Sub_Area,[NTN]=@NTN,[Credit_Limit]=@Credit_Limit,[Last_BNo]=@Last_BNo where ID =@ID")
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A RowIndex of -1 is the column header row.
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1.Rows(e.RowIndex)
            ' Indexes 0 to 9 follow the column order of Load_grid's Select. Current_Bal, at index
            ' 10, stays out of the boxes because neither Add nor Update takes it from them.
            TextBox1.Text = .Cells(0).Value.ToString
            TextBox2.Text = .Cells(1).Value.ToString
            TextBox3.Text = .Cells(2).Value.ToString
            TextBox4.Text = .Cells(3).Value.ToString
            TextBox5.Text = .Cells(4).Value.ToString
            TextBox6.Text = .Cells(5).Value.ToString
            TextBox7.Text = .Cells(6).Value.ToString
            TextBox8.Text = .Cells(7).Value.ToString
            TextBox9.Text = .Cells(8).Value.ToString
            ' This puts the stored Last_BNo name back into the salesman box, so a later Update
            ' keeps it unless it is changed.
            ComboBox1.Text = .Cells(9).Value.ToString
        End With
    End Sub
End Class
