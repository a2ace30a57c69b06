Public Class Frm_title
End Class
