Public Class frmSupplier
End Class
