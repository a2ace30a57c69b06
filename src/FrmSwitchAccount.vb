Imports System.Data.SqlClient
''' <summary>
''' Another cashier takes over the sale screen: his user name and password are checked against [User] as
''' frmlogin does, the same condb session fields are set from his row, and FrmPOS is closed and opened
''' again, so that its Load reads his rights, settings and bill (User_privilege, POS_Settings, Temp_Bill).
''' </summary>
Public Class FrmSwitchAccount
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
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
                Me.Close()
                FrmPOS.Close()
                FrmPOS.Show()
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
