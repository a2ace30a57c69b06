''' <summary>
''' Another cashier takes over the sale screen: his user name and password are checked against [User] by
''' frmlogin.Sign_in, which sets the condb session fields from his row, and FrmPOS is closed and opened
''' again, so that its Load reads his rights, settings and bill (User_privilege, POS_Settings, Temp_Bill).
''' </summary>
Public Class FrmSwitchAccount
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If frmlogin.Sign_in(TextBox1.Text, TextBox2.Text) Then
            Me.Close()
            FrmPOS.Close()
            FrmPOS.Show()
        Else
            TextBox2.Text = String.Empty
        End If
    End Sub
End Class
