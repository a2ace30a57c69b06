' Uploads a prepared PDF report to an FTP server and drills from a client row into that client's
' account entries. It also opens the report preview in save mode for administrators and keeps the
' bound grid quiet about bad values and new rows. The FTP host and credentials come from the first
' row of the FTP settings table. The handlers share the cmd, cn and dr fields, and each builds its
' command before calling Connection() and then executing it.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.OleDb
Imports System.Net

Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any failure in reading settings, connecting or writing shows the same generic message, and
    ''' the Finally block closes the reader and the connection either way.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim ssql As String
        Dim filename As String
        Dim sname As String = String.Empty
        Dim susername As String = String.Empty
        Dim spassword As String = String.Empty

        Try
            ssql = "Select * from [FTP_Settings]"
            cmd = New SqlCommand(ssql, cn)
            Connection()
            dr = cmd.ExecuteReader
            ' HasRows does not depend on Read succeeding, so an empty settings table reaches the
            ' Else branch and the upload is skipped.
            dr.Read()
            If dr.HasRows Then
                lblstatus.Text = "Report is being uploaded, Please Wait..."
                sname = dr("FTP_Server")
                susername = dr("FTP_User")
                spassword = dr("FTP_Password")
                filename = "srpt.pdf"
                Dim PathToFile As String = "D:\pellaBex.Software\Online_rpt\srpt.pdf"
                Cursor = Cursors.WaitCursor
                Dim webclient As FtpWebRequest = WebRequest.Create("ftp://" & sname & "/" & filename)
                webclient.Credentials = New NetworkCredential(susername, spassword)
                webclient.Method = System.Net.WebRequestMethods.Ftp.UploadFile
                ' The whole file is read into memory and written to the request stream in a single
                ' call.
                Dim inputfile = File.ReadAllBytes(PathToFile)
                Dim outputfile = webclient.GetRequestStream
                outputfile.Write(inputfile, 0, inputfile.Length)
                outputfile.Close()
                outputfile.Dispose()
                lblstatus.Text = "Uploaded Success"
            Else
                MsgBox("FTP Settings not found", MsgBoxStyle.Critical)
            End If
            ' The cursor is reset here and again in the Catch block because Finally does not
            ' restore it.
            Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox("The remote server returned an error", MsgBoxStyle.Critical)
            Cursor = Cursors.Default
        Finally
            dr.Close()
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Cells 0 and 1 of the current row supply the client code and name, and only the salesman-wise
    ''' client report reacts to the double-click.
    ''' </summary>
    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        Try
            Dim client_code As String = DataGridView1.CurrentRow.Cells(0).Value
            Dim client_name As String = DataGridView1.CurrentRow.Cells(1).Value
            If ComboBox2.Text = "Salesman Wise Client Report" Then
                DataGridView1.CancelEdit()
                ' This drops the previous report's columns before the account table is bound.
                DataGridView1.Columns.Clear()
                Dim ds As New DataTable
                sqlstr = "Select [ID],[Business],[Credit],[Debit],[Balance],[B_No],[Client_Status],[Date],[Cash_Status] from [Customer_acc] where Date Between @FromDate and @ToDate and ID=@ID and Business =@Business"
                cmd = New SqlCommand(sqlstr, cn)
                ' The query needs @FromDate and @ToDate as well as @ID and @Business.
                Add_date_params(cmd)
                ' An empty cell becomes an empty string, so each parameter still carries a value.
                cmd.Parameters.AddWithValue("@ID", If(client_code, String.Empty))
                cmd.Parameters.AddWithValue("@Business", If(client_name, String.Empty))
                Connection()
                ds.Load(cmd.ExecuteReader)
                DataGridView1.DataSource = ds.DefaultView
                cmd.Dispose()
                cn.Close()

                ' The indexes follow the select list: 6 is Client_Status, 7 is Date and 8 is
                ' Cash_Status.
                DataGridView1.DefaultCellStyle.Format = numformat
                DataGridView1.Columns(6).HeaderText = "Salesman"
                DataGridView1.Columns(7).DefaultCellStyle.Format = "dd MMM yyyy"
                DataGridView1.Columns(8).HeaderText = "Bill Status"
            End If

        Catch ex As Exception
            ' Errors are swallowed, and only the connection is closed.
            cn.Close()
        End Try
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The preview sees save_rpt as True only while Show runs, for example in its first Load,
        ' because the flag is reset as soon as Show returns.
        If level = "Administrator" Then
            FrmReport_Preview.save_rpt = True
            FrmReport_Preview.Show()
            FrmReport_Preview.save_rpt = False
        End If
    End Sub

    ''' <summary>
    ''' A report bound as a view takes no new row: a click there makes Mono's grid add a row to the
    ''' view that it never drops, and every later report in the window then lost its last row.
    ''' </summary>
    Private Sub DataGridView1_DataSourceChanged(sender As Object, e As EventArgs) Handles DataGridView1.DataSourceChanged
        If TypeOf DataGridView1.DataSource Is DataView Then CType(DataGridView1.DataSource, DataView).AllowNew = False
    End Sub

    ''' <summary>
    ''' Handling DataError, even with an empty body, stops the grid from showing its default dialog
    ''' for cell values it cannot format or parse.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        Try

        Catch ex As Exception

        End Try
    End Sub
End Class
