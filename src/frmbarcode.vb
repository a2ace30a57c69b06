''' <summary>
''' Barcode label of the product frmSearch selected: frmSearch fills the labels and TextBox1 and has
''' drawn the bars in its img box; Button1 prints the label as shown.
''' </summary>
Public Class frmbarcode
    Private Sub frmbarcode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Image = frmSearch.img.Image
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim f As New Font("Arial", 10)
        e.Graphics.DrawString(lblname.Text, f, Brushes.Black, 10, 10)
        If PictureBox1.Image IsNot Nothing Then e.Graphics.DrawImage(PictureBox1.Image, 10, 30, 250, 80)
        e.Graphics.DrawString(lblPro.Text & "   " & lblprice.Text, f, Brushes.Black, 10, 115)
    End Sub
End Class
