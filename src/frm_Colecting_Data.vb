Public Class frm_Colecting_Data
End Class
