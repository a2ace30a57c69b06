Public Class frm_SRO
End Class
