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
            adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            DataGridView1.Columns(0).HeaderText = "Serial No / IME No"
            adp.Dispose()
            cn.Close()

        Catch ex As Exception
            ' Load errors are reported to the user.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub frm_Sr_MNo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_sr()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Connection()
            ' The grid already holds the stored text, so it is rebuilt from the grid rows.
            cmd = New SqlCommand("Update [Temp_Bill] Set [Description]='' where Code = @code", cn)
            cmd.Parameters.AddWithValue("@code", lblcode.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            For Each rows As DataGridViewRow In DataGridView1.Rows
                ' Skips blank rows that Enter added but nobody filled in.
                If Not IsDBNull(rows.Cells(0).Value) AndAlso rows.Cells(0).Value <> "" Then
                    ' Every non-empty grid row, including numbers loaded from Temp_Bill, is
                    ' appended to the Description of every Temp_Bill row sharing this Code, with
                    ' "-" and a line break unless it already ends so.
                    sqlstr = "Update [Temp_Bill] Set [Description]=[Description] + @desc where Code = @code"
                    cmd = New SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@desc", rows.Cells(0).Value & If(CStr(rows.Cells(0).Value).EndsWith("-" & vbNewLine), "", "-" & vbNewLine))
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
