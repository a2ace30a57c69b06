Public Class frmClient_Legder
    Public Client_prt As Boolean
End Class
