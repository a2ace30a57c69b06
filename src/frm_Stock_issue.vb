Public Class frm_Stock_issue
End Class
