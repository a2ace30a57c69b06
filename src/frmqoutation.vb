Imports System.Data.SqlClient
''' <summary>
''' The quotations FrmPOS.Quotation saves in [Quotation]: DataGridView1 lists one row per client (MS) and date with
''' its total; a click on one lists its lines in DataGridView2.
''' </summary>
Public Class frmqoutation
    Private Sub frmqoutation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select [MS],[Date],Sum([sTotal]) As Total from [Quotation] Group by [MS],[Date] Order by [Date] DESC", cn)
            Connection()
            adp.Fill(dt)
            cn.Close()
            DataGridView1.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select [Code],[Product],[Category],[Q_W],[Qty],[R_Price],[sTotal] from [Quotation] where MS =@ms and Date =@date", cn)
            adp.SelectCommand.Parameters.AddWithValue("@ms", DataGridView1.CurrentRow.Cells(0).Value.ToString)
            adp.SelectCommand.Parameters.AddWithValue("@date", CDate(DataGridView1.CurrentRow.Cells(1).Value).Date)
            Connection()
            adp.Fill(dt)
            cn.Close()
            DataGridView2.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
