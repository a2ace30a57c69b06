Public Class frm_Hold_Return
End Class
