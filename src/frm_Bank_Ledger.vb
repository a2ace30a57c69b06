Public Class frm_Bank_Ledger
End Class
