''' <summary>
''' One bill as posted to the digital invoicing service; the property names are its JSON field names.
''' </summary>
Public Class digital_invoice
    Public Property invoiceType As String
    Public Property invoiceDate As String
    Public Property sellerNTNCNIC As String
    Public Property sellerBusinessName As String
    Public Property sellerProvince As String
    Public Property sellerAddress As String
    Public Property buyerNTNCNIC As String
    Public Property buyerBusinessName As String
    Public Property buyerProvince As String
    Public Property buyerAddress As String
    Public Property buyerRegistrationType As String
    Public Property invoiceRefNo As String
    Public Property items As List(Of digitalinvoice_item)
End Class
