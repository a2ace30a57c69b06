' Shows the held bill lines of the user currently selected in ComboBox2 on FrmPOS, reading
' matching Bill_Hold rows in SN order into a grid through the shared Net.condb adapter.
Imports System.Data.SqlClient
Public Class frmhold
    Dim sqlstr As String
    Private Sub frmhold_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        Try
            sqlstr = "Select [BCode],[Product],[Qty],[Schem],[Discount],[R_Price],[sTotal] from [Bill_Hold] where User_name = @User_name Order by SN"
            Net.condb.adp = New SqlDataAdapter(sqlstr, condb.cn)
            Net.condb.adp.SelectCommand.Parameters.AddWithValue("@User_name", Net.FrmPOS.ComboBox2.Text)
            Net.condb.Connection()
            Net.condb.adp.Fill(dt)
            DataGridView1.DataSource = dt
            ' The DataTable keeps its rows after the adapter is disposed, so the grid stays
            ' filled.
            Net.condb.adp.Dispose()
            Net.condb.cn.Close()
        Catch ex As Exception
            Net.condb.cn.Close()
            MessageBox.Show(ex.Message, "Hold", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
