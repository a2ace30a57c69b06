''' <summary>
''' One line the POS buffers in condb.gplist (product code, quantity, scheme, amount) before it changes
''' stock or saves, and one client's coupon line in FrmReports.
''' </summary>
Public Class gatepass
    Public Property gatepass_code As String
    Public Property gatepass_qty As Double
    Public Property gatepass_schem As Integer
    Public Property gatepass_amount As Double
    Public Property gatepass_name As String
    Public Property gatepass_cate As String
    Public Property gatepass_coupen As Double
    Public Property gatepass_limit As Double
    Public Property gatepass_date As String
    Public Property gatepass_item As String
End Class
