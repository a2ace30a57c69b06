Public Class frm_menufacture
End Class
