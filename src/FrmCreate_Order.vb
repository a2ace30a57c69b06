Public Class FrmCreate_Order
    Public porder As Boolean
End Class
