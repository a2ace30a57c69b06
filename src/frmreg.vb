''' <summary>
''' Registration box: condb.Reg disables Button1 once this machine is registered; Button1 hands the
''' typed text to condb.DecodeBase64_reg. Nothing here writes [Reg].
''' </summary>
Public Class frmreg
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DecodeBase64_reg()
    End Sub
End Class
