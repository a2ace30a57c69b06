' Stands in for the tax authority's (FBR) local fiscal service, which a POS posts each bill to and
' which answers with the bill's fiscal invoice number: POST http://localhost:8524/api/IMSFiscal/GetInvoiceNumberByModel
' with the Invoice JSON of FrmPOS.Fbrinv / FF_POS.Fbrinv. The number is made from the invoice: the POS
' ID, the invoice's date and time (yyMMddHHmmss) and the digits of its USIN. The answer carries
' Code 100 after the number, as the program expects (it keeps the answer's digits and drops the last
' three). A malformed invoice is refused with status 400 and the reason.
Imports System.Text.Json
Imports System.Text.RegularExpressions
Imports Microsoft.AspNetCore.Http

Module FiscalService
    Async Function GetInvoiceNumberByModel(context As HttpContext) As Task
        Dim invoice As JsonElement
        Dim problem As String = Nothing
        Try
            invoice = (Await JsonDocument.ParseAsync(context.Request.Body)).RootElement
            problem = Check(invoice)
        Catch ex As JsonException
            problem = "The invoice is not JSON: " & ex.Message
        End Try
        If problem IsNot Nothing Then
            Console.WriteLine("fiscal: refused: " & problem)
            context.Response.StatusCode = 400
            Await context.Response.WriteAsJsonAsync(New With {.Code = "401", .Response = problem})
            Return
        End If
        Dim number = Regex.Replace(Text(invoice, "POSID"), "\D", "") &
            invoice.GetProperty("DateTime").GetDateTime().ToString("yyMMddHHmmss") &
            Regex.Replace(Text(invoice, "USIN"), "\D", "")
        Console.WriteLine("fiscal: " & Text(invoice, "USIN") & " total " & invoice.GetProperty("TotalBillAmount").GetDouble() & " -> " & number)
        Await context.Response.WriteAsJsonAsync(New With {.InvoiceNumber = number, .Code = "100", .Response = "Fiscal Invoice Number generated successfully."})
    End Function

    ''' <summary>The reason the invoice can't be taken, or Nothing when it is well formed.</summary>
    Private Function Check(invoice As JsonElement) As String
        If invoice.ValueKind <> JsonValueKind.Object Then Return "The invoice is not an object."
        If Text(invoice, "USIN") = "" Then Return "USIN is missing."
        Dim t As JsonElement, d As Date
        If Not invoice.TryGetProperty("DateTime", t) OrElse Not t.TryGetDateTime(d) Then Return "DateTime is missing."
        For Each name In {"InvoiceType", "PaymentMode", "TotalQuantity", "TotalsaleValue", "TotalTaxCharged", "TotalBillAmount"}
            Dim v As JsonElement
            If Not invoice.TryGetProperty(name, v) OrElse v.ValueKind <> JsonValueKind.Number Then Return name & " is not a number."
        Next
        Dim items As JsonElement
        If Not invoice.TryGetProperty("Items", items) OrElse items.ValueKind <> JsonValueKind.Array OrElse items.GetArrayLength() = 0 Then Return "The invoice has no items."
        For Each item In items.EnumerateArray()
            If Text(item, "ItemCode") = "" Then Return "An item has no ItemCode."
            Dim q As JsonElement
            If Not item.TryGetProperty("Quantity", q) OrElse q.ValueKind <> JsonValueKind.Number Then Return "Item " & Text(item, "ItemCode") & " has no Quantity."
        Next
        Return Nothing
    End Function

    Friend Function Text(e As JsonElement, name As String) As String
        Dim v As JsonElement
        If e.TryGetProperty(name, v) AndAlso v.ValueKind = JsonValueKind.String Then Return v.GetString()
        Return ""
    End Function
End Module
