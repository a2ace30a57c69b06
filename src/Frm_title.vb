Imports System.IO
''' <summary>
''' The business title printed on bills: Save writes the name to D:\pellaBex.Software\cname.txt and the address,
''' contact, NTN and province, one a line, to cinfo.txt, which Frmmain.Read_txtfile reads at start; it also gives
''' them to Frmmain's fields and labels (Load_info) at once, so the next bill carries them.
''' </summary>
Public Class Frm_title
    Private Sub Frm_title_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Frmmain.Read_txtfile has loaded these fields from the two files.
        TextBox1.Text = Frmmain.cname
        TextBox2.Text = Frmmain.cadd
        TextBox3.Text = Frmmain.cnum
        TextBox4.Text = Frmmain.cntn_num
        TextBox5.Text = Frmmain.prov
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            File.WriteAllText("D:\pellaBex.Software\cname.txt", TextBox1.Text)
            File.WriteAllLines("D:\pellaBex.Software\cinfo.txt", {TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text})
            Frmmain.cname = TextBox1.Text
            Frmmain.cadd = TextBox2.Text
            Frmmain.cnum = TextBox3.Text
            Frmmain.cntn_num = TextBox4.Text
            Frmmain.prov = TextBox5.Text
            Frmmain.Load_info()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
