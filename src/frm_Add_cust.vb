Public Class frm_Add_cust
End Class
