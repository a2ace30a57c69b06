Public Class FrmClosing
End Class
