Imports System.Data.SqlClient
''' <summary>
''' The mobile bookers' orders of the day picked in DateTimePicker1 that are not billed yet ([Online_Booking] through
''' scn, or cn on a Cloud installation, as Frmmain.Load_online_booking reads them). Select puts the chosen bookings in
''' condb.gplist, which FrmPOS.Update_booking marks 'Invoice' once the bill is paid, and picks their client for the bill
''' as frmcust_search.Pick_client does.
''' </summary>
Public Class frm_online_booking
    Dim sqlstr As String
    Private Sub frm_online_booking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_bookings()
    End Sub
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Load_bookings()
    End Sub
    Sub Load_bookings()
        Dim dt As New DataTable
        Try
            sqlstr = "Select [client],[Booker],[Book_Date],[total],[Status] from [Online_Booking] where Book_Date =@bookdate and IsNull([Status],'') <> 'Invoice'"
            If Server_Status = "Cloud" Then
                adp = New SqlDataAdapter(sqlstr, cn)
            Else
                adp = New SqlDataAdapter(sqlstr, scn)
            End If
            adp.SelectCommand.Parameters.AddWithValue("@bookdate", DateTimePicker1.Value.Date)
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        gplist.Clear()
        For Each row As DataGridViewRow In DataGridView1.SelectedRows
            Dim gp As New gatepass
            gp.gatepass_name = row.Cells("client").Value.ToString
            gp.gatepass_date = CDate(row.Cells("Book_Date").Value).ToShortDateString
            gp.gatepass_item = row.Cells("Booker").Value.ToString
            gplist.Add(gp)
        Next
        clt_name = DataGridView1.CurrentRow.Cells("client").Value.ToString
        FrmPOS.TextBox5.Text = clt_name
        FrmPOS.Load_client_info()
        Me.Close()
    End Sub
End Class
