' Stands in for the tax authority's (FBR) digital-invoicing gateway that FrmPOS.Digital_invoice_data
' posts each bill to: POST https://gw.fbr.gov.pk/di_data/v1/di/postinvoicedata with the
' digital_invoice JSON and the seller's Bearer token. A well-formed invoice gets an invoiceNumber,
' made from the seller's NTN, the time it was taken and a running number; a request without a
' token is refused with 401, a malformed invoice with 400 and the error text.
Imports System.Text.Json
Imports System.Threading
Imports Microsoft.AspNetCore.Http

Module DigitalInvoicing
    Private taken As Integer

    Async Function PostInvoiceData(context As HttpContext) As Task
        Dim auth As String = context.Request.Headers.Authorization
        If auth Is Nothing OrElse Not auth.StartsWith("Bearer ") OrElse auth.Substring(7).Trim() = "" Then
            context.Response.StatusCode = 401
            Await context.Response.WriteAsync("Unauthorized: no Bearer token")
            Return
        End If
        Dim invoice As JsonElement
        Dim problem As String = Nothing
        Try
            invoice = (Await JsonDocument.ParseAsync(context.Request.Body)).RootElement
            problem = Check(invoice)
        Catch ex As JsonException
            problem = "The invoice is not JSON: " & ex.Message
        End Try
        If problem IsNot Nothing Then
            Console.WriteLine("digital invoice: refused: " & problem)
            context.Response.StatusCode = 400
            Await context.Response.WriteAsJsonAsync(New With {.validationResponse = New With {.statusCode = "01", .status = "Invalid", .error = problem}})
            Return
        End If
        Dim number = FiscalService.Text(invoice, "sellerNTNCNIC") & "DI" & Date.Now.ToString("yyMMddHHmmss") & Interlocked.Increment(taken).ToString("0000")
        Console.WriteLine("digital invoice: " & FiscalService.Text(invoice, "buyerBusinessName") & " -> " & number)
        Await context.Response.WriteAsJsonAsync(New With {.invoiceNumber = number, .dated = Date.Now.ToString("yyyy-MM-dd HH:mm:ss"),
                                                    .validationResponse = New With {.statusCode = "00", .status = "Valid", .error = ""}})
    End Function

    ''' <summary>The reason the invoice can't be taken, or Nothing when it is well formed.</summary>
    Private Function Check(invoice As JsonElement) As String
        If invoice.ValueKind <> JsonValueKind.Object Then Return "The invoice is not an object."
        For Each name In {"invoiceType", "invoiceDate", "sellerNTNCNIC", "sellerBusinessName", "sellerProvince", "buyerRegistrationType"}
            If FiscalService.Text(invoice, name) = "" Then Return name & " is required."
        Next
        Dim d As Date
        If Not Date.TryParseExact(FiscalService.Text(invoice, "invoiceDate"), "yyyy-MM-dd", Nothing, Globalization.DateTimeStyles.None, d) Then Return "invoiceDate must be yyyy-MM-dd."
        Dim items As JsonElement
        If Not invoice.TryGetProperty("items", items) OrElse items.ValueKind <> JsonValueKind.Array OrElse items.GetArrayLength() = 0 Then Return "items: at least one item is required."
        For Each item In items.EnumerateArray()
            For Each name In {"hsCode", "productDescription", "rate", "uoM", "saleType"}
                If FiscalService.Text(item, name) = "" Then Return "items: " & name & " is required."
            Next
        Next
        Return Nothing
    End Function
End Module
