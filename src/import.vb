''' <summary>
''' One client bill row that FrmClient_Supplier_Print gathers in implist.
''' </summary>
Public Class [import]
    Public Property Bno As String
    Public Property cname As String
    Public Property status As String
    Public Property num As Long
    Public Property sale_date As Date
End Class
