Public Class frmqoutation
End Class
