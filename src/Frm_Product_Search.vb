Public Class Frm_Product_Search
End Class
