''' <summary>
''' One bill line of an Invoice, serialised under the property names.
''' </summary>
Public Class InvoiceItems
    Public Property ItemCode As String
    Public Property ItemName As String
    Public Property PCTCode As String
    Public Property Quantity As Integer
    Public Property SaleValue As Double
    Public Property TaxCharged As Double
    Public Property TotalAmount As Double
    Public Property TaxRate As Double
    Public Property InvoiceType As Integer
    Public Property RefUSIN As String
    Public Property Discount As Double
End Class
