''' <summary>
''' One bill as sent to the local fiscal (FBR) service; JsonConvert writes each property under its own name.
''' </summary>
Public Class Invoice
    Public Property InvoiceNumber As String
    Public Property POSID As String
    Public Property USIN As String
    Public Property DateTime As Date
    Public Property BuyerNTN As String
    Public Property BuyerName As String
    Public Property BuyerPhoneNumber As String
    Public Property SaleType As String
    Public Property InvoiceType As Integer
    Public Property PaymentMode As Integer
    Public Property TotalQuantity As Double
    Public Property TotalsaleValue As Double
    Public Property TotalTaxCharged As Double
    Public Property TotalBillAmount As Double
    Public Property FurtherTax As Double
    Public Property Discount As Double
    Public Property RefUSIN As String
    Public Property Items As List(Of InvoiceItems)
End Class
