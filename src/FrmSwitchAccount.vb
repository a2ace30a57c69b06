Public Class FrmSwitchAccount
End Class
