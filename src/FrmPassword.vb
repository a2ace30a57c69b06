Public Class FrmPassword
End Class
