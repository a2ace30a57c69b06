Imports System.Data.SqlClient
Imports System.IO
''' <summary>
''' Bulk SMS: Button1 sends TextBox1 to each client checked in CheckedListBox1 ([Customer_Data] of the area picked
''' in ComboBox1, every client before one is picked) by the gateway request FrmPOS.SMS makes, to the gateway, user
''' and password on the three lines of D:\pellaBex.Software\SMS_Settings.txt.
''' </summary>
Public Class frmSMS
    ''' <summary>
    ''' Load_clients sets this to one of its two queries just before it builds the adapter.
    ''' </summary>
    Dim sqlstr As String
    Private Sub frmSMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select Distinct [Area] from [Customer_Data] Order by [Area]", cn)
            Connection()
            adp.Fill(dt)
            For Each r As DataRow In dt.Rows
                ComboBox1.Items.Add(r(0).ToString)
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
        ' This runs after the Try, so the client list still loads when the area query fails. No
        ' area is picked yet, so every client is listed.
        Load_clients()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Load_clients()
    End Sub
    Sub Load_clients()
        Try
            If ComboBox1.Text = "" Then
                sqlstr = "Select [Business],[Contact] from [Customer_Data] Order by [Business]"
            Else
                sqlstr = "Select [Business],[Contact] from [Customer_Data] where Area =@area Order by [Business]"
            End If
            Dim dt As New DataTable
            adp = New SqlDataAdapter(sqlstr, cn)
            ' @area is added for both queries. The unfiltered query simply doesn't use it.
            adp.SelectCommand.Parameters.AddWithValue("@area", ComboBox1.Text)
            Connection()
            adp.Fill(dt)
            cn.Close()
            ' Binding a DataTable makes each item a DataRowView. That is why Button1_Click can
            ' read Contact even though only Business is displayed. Rebinding after a new area is
            ' picked also drops any checks.
            CheckedListBox1.DataSource = dt
            CheckedListBox1.DisplayMember = "Business"
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim cnt As Integer = 0
        Try
            Dim settings() As String = File.ReadAllLines("D:\pellaBex.Software\SMS_Settings.txt")
            For Each client As DataRowView In CheckedListBox1.CheckedItems
                ' Each client gets its own request. The False passed to Open makes Send wait for
                ' the gateway's reply before the loop moves on.
                Dim req = CreateObject("WinHttp.WinHttpRequest.5.1")
                ' Each value is percent-encoded so that spaces or an & in the text can't break the
                ' query string; for example, "Hi & bye" is sent as Hi%20%26%20bye. The settings
                ' file needs at least three lines, or the index throws before anything is sent.
                req.Open("POST", "http://" & settings(0) & ":8090/SendSMS?username=" & Uri.EscapeDataString(settings(1)) &
                         "&password=" & Uri.EscapeDataString(settings(2)) & "&phone=" & Uri.EscapeDataString(client("Contact").ToString) &
                         "&message=" & Uri.EscapeDataString(TextBox1.Text), False)
                req.Send()
                cnt += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This line also runs after the Catch, so after an error cnt counts only the sends made
        ' before it. A send is counted once Send returns, whatever the gateway answered.
        lblcount.Text = cnt & " SMS sent"
    End Sub
End Class
