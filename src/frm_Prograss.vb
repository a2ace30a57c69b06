Public Class frm_Prograss
End Class
