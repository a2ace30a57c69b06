Public Class FrmCate
End Class
