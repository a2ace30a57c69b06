Imports System.Data.SqlClient
''' <summary>
''' Shows the lines held in [Bill_Hold] under one hold name on one day, as FrmPOS hands them over.
''' </summary>
Public Class frm_Hold
    Public Sub load_bill(hold As Object, hdate As String)
        Dim dt As New DataTable
        Try
            Label1.Text = hold & "   " & hdate
            adp = New SqlDataAdapter("Select [BCode],[Product],[Qty],[Schem],[Discount],[R_Price],[sTotal] from [Bill_Hold] where User_name = @hold and [Date] = @date Order by SN", cn)
            adp.SelectCommand.Parameters.AddWithValue("@hold", hold & "")
            adp.SelectCommand.Parameters.AddWithValue("@date", CDate(hdate))
            Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
End Class
