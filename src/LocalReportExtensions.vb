Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.CompilerServices
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Prints a local report straight to the default printer, with no print dialog: the report is
''' rendered page by page as pictures, and each picture fills one printed page.
''' </summary>
Module LocalReportExtensions
    <Extension()>
    Public Sub Print(ByVal report As LocalReport)
        Dim pages As New List(Of Image)
        Dim mimeType As String = Nothing
        Dim encodingName As String = Nothing
        Dim fileNameExtension As String = Nothing
        Dim streams As String() = Nothing
        Dim warnings As Warning() = Nothing
        ' Rendering past the last page gives no bytes.
        Do
            Dim deviceInfo As String = "<DeviceInfo><OutputFormat>PNG</OutputFormat><StartPage>" & (pages.Count + 1) & "</StartPage></DeviceInfo>"
            Dim page As Byte() = report.Render("IMAGE", deviceInfo, mimeType, encodingName, fileNameExtension, streams, warnings)
            If page Is Nothing OrElse page.Length = 0 Then Exit Do
            pages.Add(Image.FromStream(New MemoryStream(page)))
        Loop
        If pages.Count = 0 Then Exit Sub

        Dim printed As Integer = 0
        Using doc As New PrintDocument()
            ' The standard controller prints without the "Printing page" status window.
            doc.PrintController = New StandardPrintController()
            AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                          e.Graphics.DrawImage(pages(printed), e.PageBounds)
                                          printed += 1
                                          e.HasMorePages = printed < pages.Count
                                      End Sub
            doc.Print()
        End Using
        For Each page As Image In pages
            page.Dispose()
        Next
    End Sub
End Module
