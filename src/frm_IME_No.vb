Imports System.Data.SqlClient
''' <summary>
''' The serial / IME numbers sold with one product: frm_Sr_MNo appends them to the bill line's
''' Description, which reaches [Sales_Detail].
''' </summary>
Public Class frm_IME_No
    Public Sub load_name(code As Object, pname As Object)
        lblcode.Text = code & ""
        lblname.Text = pname & ""
    End Sub

    Public Sub load_ime(pname As Object)
        Dim dt As New DataTable
        Try
            adp = New SqlDataAdapter("Select [B_No],[Sale_Date],[Client_Name],[Description] from [Sales_Detail] where Product = @pro Order by SN", cn)
            adp.SelectCommand.Parameters.AddWithValue("@pro", pname & "")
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
