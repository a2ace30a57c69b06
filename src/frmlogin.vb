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
        Try
            cmd = New SqlCommand("Select * from [User] where User_Name = @User_Name and Password = @Password", cn)
            cmd.Parameters.AddWithValue("@User_Name", TextBox1.Text)
            cmd.Parameters.AddWithValue("@Password", TextBox2.Text)
            Connection()
            dr = cmd.ExecuteReader
            If TextBox1.Text <> "" AndAlso dr.Read() Then
                uuser = TextBox1.Text
                uname = dr("User_Name").ToString
                level = dr("Level").ToString
                counter = dr("Counter").ToString
                branch = dr("Branch").ToString
                ufbr = dr("FBR").Equals(True)
                dr.Close()
                cn.Close()
                Frmmain.Show()
                Me.Hide()
            Else
                dr.Close()
                cn.Close()
                MsgBox("User name or password is not correct", vbCritical)
                TextBox2.Text = String.Empty
            End If
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub
End Class
