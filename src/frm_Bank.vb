Public Class frm_Bank
End Class
