Public Class FrmReport_Preview
    Public cw_rp, daily_log, dlog_all, ds_rpt, emp_list, stock_rpt, stocklist, shm_rpt, save_rpt, anual_gst, cate_rpt, dispatch As Boolean
    Public cnt_no, coupen_amount As String
End Class
