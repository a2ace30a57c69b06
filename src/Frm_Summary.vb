Public Class Frm_Summary
End Class
