Public Class Frm_dupbill
End Class
