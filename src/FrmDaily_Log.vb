Public Class FrmDaily_Log
End Class
