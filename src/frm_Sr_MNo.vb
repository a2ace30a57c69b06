Imports System.Data.SqlClient
Public Class frm_Sr_MNo
    Dim sqlstr As String
    Public Sub load_sr()
        Try
            Dim dt As New DataTable
            sqlstr = "Select [Description] from [Temp_Bill] where Code = @code"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@code", lblcode.Text)
            Call Connection()
            adp.Fill(dt).ToString()
            DataGridView1.DataSource = dt.DefaultView
            DataGridView1.Columns(0).HeaderText = "Serial No / IME No"
            adp.Dispose()
            cn.Close()

        Catch ex As Exception
            ' Load errors are swallowed, leaving the grid empty.
            cn.Close()
        End Try
    End Sub
    Private Sub frm_Sr_MNo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_sr()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Connection()
            For Each rows As DataGridViewRow In DataGridView1.Rows
                ' Skips blank rows that Enter added but nobody filled in.
                If rows.Cells(0).Value <> "" Then
                    ' Every non-empty grid row, including numbers loaded from Temp_Bill, is
                    ' appended with "-" and a line break to the Description of every Temp_Bill row
                    ' sharing this Code.
                    sqlstr = "Update [Temp_Bill] Set [Description]=[Description] + @desc where Code = @code"
                    cmd = New SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@desc", rows.Cells(0).Value & "-" & vbNewLine)
                    cmd.Parameters.AddWithValue("@code", lblcode.Text)
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                End If
            Next
            cn.Close()
            Me.Close()
            FrmPOS.Load_bill()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' The grid blocks user-added rows, so Enter adds a blank row through the bound
                ' DataView instead.
                Dim newRowView As DataRowView = DataGridView1.DataSource.AddNew()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
