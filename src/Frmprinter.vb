''' <summary>
''' Declares the Frmprinter class, which adds no members or behaviour here.
''' </summary>
Public Class Frmprinter
End Class
