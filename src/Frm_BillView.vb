Imports System.Data.SqlClient
''' <summary>
''' Shows the lines of one saved bill from [Sales_Detail], as frmSrNo hands it over.
''' </summary>
Public Class Frm_BillView
    Public Sub Bill_preview(bno As String, cname As String)
        Dim dt As New DataTable
        Try
            Label1.Text = bno & "   " & cname
            adp = New SqlDataAdapter("Select [Code],[Product],[Description],[Qty],[R_price],[Discount],[sTotal],[Sale_Date] from [Sales_Detail] where B_No = @bno", cn)
            adp.SelectCommand.Parameters.AddWithValue("@bno", If(bno, ""))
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
