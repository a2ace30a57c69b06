Public Class frm_Branch
End Class
