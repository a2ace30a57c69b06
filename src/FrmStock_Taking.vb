Public Class FrmStock_Taking
End Class
