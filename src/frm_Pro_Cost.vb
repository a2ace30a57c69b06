Public Class frm_Pro_Cost
End Class
