Public Class frm_online_booking
End Class
