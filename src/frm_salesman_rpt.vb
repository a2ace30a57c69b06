Public Class frm_salesman_rpt
End Class
