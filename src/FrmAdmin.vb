''' <summary>
''' Declares FrmAdmin with an empty body: no fields, methods or handlers.
''' </summary>
Public Class FrmAdmin
End Class
