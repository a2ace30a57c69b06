Imports System.Data.SqlClient
''' <summary>
''' The logged-in user (condb.uuser) changes his password: the old one must match his [User] row and the
''' new one its confirmation. The password is kept as typed, as frmlogin compares it.
''' </summary>
Public Class FrmPassword
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox2.Text <> TextBox3.Text Then
            MsgBox("New password and confirm password do not match", vbCritical)
            Exit Sub
        End If
        Try
            cmd = New SqlCommand("Update [User] Set [Password]=@New where User_Name =@User_Name and Password =@Old", cn)
            cmd.Parameters.AddWithValue("@New", TextBox2.Text)
            cmd.Parameters.AddWithValue("@User_Name", If(uuser, ""))
            cmd.Parameters.AddWithValue("@Old", TextBox1.Text)
            Connection()
            Dim changed As Integer = cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
            If changed = 0 Then
                MsgBox("Old password is not correct", vbCritical)
            Else
                MsgBox("Password changed", vbInformation)
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
