' Stands in for MessagingToolkit.Barcode's BarcodeEncoder: hands the encoding to ZXing.Net and returns
' the code as a picture on BackColor, with CustomLabel (or the encoded text) written under it in
' LabelFont when IncludeLabel is set.
Imports ZXing
Imports ZXing.Common

Namespace Global.MessagingToolkit.Barcode

    Public Enum BarcodeFormat
        QRCode
        Code39Extended
    End Enum

    Public Class BarcodeEncoder
        Public Property BackColor As Color = Color.White
        Public Property LabelFont As New Font("Arial", 10, FontStyle.Regular)
        Public Property IncludeLabel As Boolean
        Public Property CustomLabel As String
        Public Property Width As Integer = 300
        Public Property Height As Integer = 150

        Public Function Encode(format As BarcodeFormat, content As String) As Image
            Dim options As New EncodingOptions With {.Width = Width, .Height = Height, .PureBarcode = True, .Margin = 4}
            Dim zxingFormat = ZXing.BarcodeFormat.QR_CODE
            If format = BarcodeFormat.Code39Extended Then
                ' ZXing's Code 39 writer spells characters outside Code 39's set (such as lower case)
                ' as extended-mode pairs by itself.
                zxingFormat = ZXing.BarcodeFormat.CODE_39
            End If
            Dim writer As New BarcodeWriter With {.Format = zxingFormat, .Options = options}
            Dim code = writer.Write(content)
            Dim label = If(String.IsNullOrEmpty(CustomLabel), content, CustomLabel)
            Dim labelHeight = If(IncludeLabel, CInt(Math.Ceiling(LabelFont.GetHeight(96))) + 4, 0)
            Dim picture As New Bitmap(code.Width, code.Height + labelHeight)
            Using g = Graphics.FromImage(picture), back As New SolidBrush(BackColor)
                g.Clear(BackColor)
                ' The code's own white becomes BackColor; its bars stay black.
                Dim colours As New Imaging.ImageAttributes()
                colours.SetRemapTable({New Imaging.ColorMap With {.OldColor = Color.White, .NewColor = BackColor}})
                g.DrawImage(code, New Rectangle(0, 0, code.Width, code.Height), 0, 0, code.Width, code.Height, GraphicsUnit.Pixel, colours)
                If IncludeLabel Then
                    Using centred As New StringFormat With {.Alignment = StringAlignment.Center}
                        g.DrawString(label, LabelFont, Brushes.Black, New RectangleF(0, code.Height + 2, code.Width, labelHeight), centred)
                    End Using
                End If
            End Using
            code.Dispose()
            Return picture
        End Function
    End Class

End Namespace
