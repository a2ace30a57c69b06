Imports System.Data.SqlClient
''' <summary>
''' The start form. Connects through condb, checks the user name and password against [User],
''' sets the session fields of condb from that row and opens the main window.
''' </summary>
Public Class frmlogin
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Read_dbpath()
        Dbs()
        DecodeBase64()
        If Sign_in(TextBox1.Text, TextBox2.Text) Then
            Frmmain.Show()
            Me.Hide()
        Else
            TextBox2.Text = String.Empty
        End If
    End Sub
    ''' <summary>Checks the user name and password against [User] and, when they fit, sets the session
    ''' fields of condb from that row; else says so. Also used by FrmSwitchAccount.</summary>
    Public Shared Function Sign_in(ByVal user As String, ByVal password As String) As Boolean
        Try
            cmd = New SqlCommand("Select * from [User] where User_Name = @User_Name and Password = @Password", cn)
            cmd.Parameters.AddWithValue("@User_Name", user)
            cmd.Parameters.AddWithValue("@Password", password)
            Connection()
            dr = cmd.ExecuteReader
            If user <> "" AndAlso dr.Read() Then
                uuser = user
                uname = dr("User_Name").ToString
                level = dr("Level").ToString
                counter = dr("Counter").ToString
                branch = dr("Branch").ToString
                ufbr = dr("FBR").Equals(True)
                Sign_in = True
            End If
            dr.Close()
            cn.Close()
            If Not Sign_in Then MsgBox("User name or password is not correct", vbCritical)
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message, vbCritical)
        End Try
    End Function
End Class
