Public Class frm_checker
End Class
