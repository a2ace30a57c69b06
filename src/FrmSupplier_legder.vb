Public Class FrmSupplier_legder
    Public supplier_prt As Boolean
End Class
