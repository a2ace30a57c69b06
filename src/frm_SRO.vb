Imports System.Data.SqlClient
''' <summary>
''' The SRO schedule and serial numbers of products ([SRO_items]), which FrmPOS.Search_SRO puts on
''' a bill line of a digital invoice.
''' </summary>
Public Class frm_SRO
    Dim sqlstr As String
    Sub Load_sro()
        Dim dt As New DataTable
        Try
            adp = New SqlDataAdapter("Select [Product],[SRO_ScheduleNo],[SRO_SerialNo] from [SRO_items] Order by Product", cn)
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

    Private Sub frm_SRO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cmd = New SqlCommand("Select [Product] from [Product] Order by Product", cn)
            Connection()
            dr = cmd.ExecuteReader()
            While dr.Read
                ComboBox1.Items.Add(dr("Product").ToString)
            End While
            dr.Close()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
        Load_sro()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            sqlstr = "Insert into [SRO_items]([Product],[SRO_ScheduleNo],[SRO_SerialNo]) Values(@Product,@ScheduleNo,@SerialNo)"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@Product", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@ScheduleNo", TextBox1.Text)
            cmd.Parameters.AddWithValue("@SerialNo", TextBox2.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            Load_sro()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Try
            sqlstr = "Delete from [SRO_items] where Product =@Product and SRO_ScheduleNo =@ScheduleNo and SRO_SerialNo =@SerialNo"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@Product", DataGridView1.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@ScheduleNo", DataGridView1.CurrentRow.Cells(1).Value)
            cmd.Parameters.AddWithValue("@SerialNo", DataGridView1.CurrentRow.Cells(2).Value)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            Load_sro()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
            cn.Close()
        End Try
    End Sub
End Class
