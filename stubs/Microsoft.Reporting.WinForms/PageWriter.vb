' Stands in for the Report Viewer's renderers: lays a LocalReport's text lines out on A4 pages and
' writes them as a PDF document (through PDFsharp) or as a PNG picture of one page.
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace Global.Microsoft.Reporting.WinForms

    Friend Module PageWriter
        Private Const LinesPerPage As Integer = 60
        ' A4 in points (1/72 inch); text starts 40 points in, one line every 12 points.
        Private Const PageWidth As Double = 595, PageHeight As Double = 842, Margin As Double = 40, LineHeight As Double = 12

        Private Function Pages(report As LocalReport) As List(Of List(Of String))
            Dim lines = report.TextLines()
            Dim result As New List(Of List(Of String))
            For first = 0 To lines.Count - 1 Step LinesPerPage
                result.Add(lines.Skip(first).Take(LinesPerPage).ToList())
            Next
            Return result
        End Function

        ''' <summary>Gives PDFsharp, which finds no fonts of its own here, the DejaVu Sans face.</summary>
        Private Class DejaVuFontResolver
            Implements IFontResolver

            Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Return New FontResolverInfo("DejaVuSans")
            End Function

            Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
                Return File.ReadAllBytes("/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf")
            End Function
        End Class

        Public Function Pdf(report As LocalReport) As Byte()
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New DejaVuFontResolver()
            Using document As New PdfDocument()
                ' Nothing is compressed: PDFsharp's deflated streams come out truncated under Mono. Text
                ' is written as plain WinAnsi strings, so the report's words can be found in the file.
                document.Options.NoCompression = True
                document.Options.CompressContentStreams = False
                Dim font As New XFont("DejaVu Sans", 9, XFontStyleEx.Regular, New XPdfFontOptions(PdfFontEncoding.WinAnsi))
                For Each lines In Pages(report)
                    Dim page = document.AddPage()
                    page.Width = XUnit.FromPoint(PageWidth)
                    page.Height = XUnit.FromPoint(PageHeight)
                    Using gfx = XGraphics.FromPdfPage(page)
                        For i = 0 To lines.Count - 1
                            gfx.DrawString(lines(i), font, XBrushes.Black, Margin, Margin + (i + 1) * LineHeight)
                        Next
                    End Using
                Next
                Using stream As New MemoryStream()
                    document.Save(stream, False)
                    Return stream.ToArray()
                End Using
            End Using
        End Function

        ''' <summary>The page named by &lt;StartPage&gt; in deviceInfo (1 when none) at 100 dots per inch;
        ''' an empty array past the last page.</summary>
        Public Function Png(report As LocalReport, deviceInfo As String) As Byte()
            Dim number = 1
            Dim found = Text.RegularExpressions.Regex.Match(If(deviceInfo, ""), "<StartPage>\s*(\d+)\s*</StartPage>")
            If found.Success Then number = Math.Max(1, CInt(found.Groups(1).Value))
            Dim all = Pages(report)
            If number > all.Count Then Return New Byte() {}
            Dim scale = 100 / 72
            Using picture As New Bitmap(CInt(PageWidth * scale), CInt(PageHeight * scale))
                picture.SetResolution(100, 100)
                Using g = Graphics.FromImage(picture), font As New Font("DejaVu Sans", 9, GraphicsUnit.Point)
                    g.Clear(Color.White)
                    Dim lines = all(number - 1)
                    For i = 0 To lines.Count - 1
                        g.DrawString(lines(i), font, Brushes.Black, CSng(Margin * scale), CSng((Margin + i * LineHeight + 3) * scale))
                    Next
                End Using
                Using stream As New MemoryStream()
                    picture.Save(stream, Imaging.ImageFormat.Png)
                    Return stream.ToArray()
                End Using
            End Using
        End Function
    End Module

End Namespace
