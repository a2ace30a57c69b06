' Runs the main window of a point-of-sale program. At load it fills the status labels, applies
' user-level restrictions, picks an online or offline status image and loads settings. Load_chart
' plots today's totals, read from several tables through the shared connection cn, command cmd and
' reader dr, so each reader must be closed before the next query runs. Most other handlers open
' another form. Several report handlers set a flag or counter name on the target form, call Show,
' and then clear the flag. Access is decided by the level and counter strings, and the counter
' "None" means the user is not tied to one counter.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net
Partial Public Class Frmmain
    Inherits Form

    ''' <summary>
    ''' Adds five points to Chart1.Series(0) from three queries filtered on today's date: the refund
    ''' totals, then the Cash/Credit totals with three scalar subqueries, then the Customer_Acc bill
    ''' credits. Points are appended with AddXY, so each call adds five more points to the series.
    ''' </summary>
    Public Sub Load_chart()
        Try 'Chart Daily Sale
            Dim dschart As New DataSet, cwt1 As Double = 0
            ' The shared reader is closed before cmd is reused, because a connection allows only
            ' one open reader by default. Any exception in the Try, including a failure here, goes
            ' to the catch. The catch only closes cn, so the chart keeps whatever points were
            ' already added.
            dr.Close()
            ' Today's date is sent as a date value (@date) in each query below.
            sqlstr = "Select Sum([sTotal]) as SumsTotal,Sum([sTotal])-Sum([pTotal]) from [Sales_rec] where Sale_Date =@date and Payment_Mode in('Refund','CRefund')"
            ' Refund and CRefund rows give the refunded sale total and their sale-minus-purchase
            ' margin. These are added to the Cash/Credit figures below.
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@date", Today.Date)
            ' The connection is opened once here, and the later queries in this method reuse it
            ' while it stays open.
            Connection()
            dr = cmd.ExecuteReader
            dr.Read()
            Dim refund, pre_p, profit As Double
            ' SUM over no matching rows returns NULL, so the IsDBNull check turns an empty day
            ' into 0.
            refund = IIf(IsDBNull(dr(0)), 0, dr(0))
            pre_p = IIf(IsDBNull(dr(1)), 0, dr(1))
            dr.Close()
            cmd.Dispose()
            ' The outer SUMs cover Cash and Credit sales only. The three subqueries return one
            ' scalar each: the Credit-only sale total, the Expenses credits from Cash_trans and
            ' the purchase total from Product_rec. Column indexes 0 to 4 below depend on this
            ' select order.
            sqlstr = "Select Sum([sTotal]) as SumsTotal,Sum([sTotal])-Sum([pTotal])," _
                   & "(Select Sum([sTotal]) As SumsTotal from [Sales_rec] where Sale_Date =@date and Payment_Mode ='Credit')," _
                   & "(Select Sum([Credit]) as SumCredit from [Cash_trans] where Date =@date and Category ='Expenses')," _
                   & "(Select Sum([pTotal]) As SumpTotal from [Product_rec] where Date =@date)" _
                   & " from [Sales_rec] where Sale_Date =@date and Payment_Mode in('Cash','Credit')"
            'Total Sale
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@date", Today.Date)
            dr = cmd.ExecuteReader
            dr.Read()
            profit = IIf(IsDBNull(dr(0)), 0, dr(0))
            ' The total sale is the Cash/Credit total plus the refund total. For example, 5000 in
            ' sales and -300 in refunds plot 4700.
            profit = profit + refund
            'Total Profit
            Dim p As Long
            Dim pre_cr, pre_d As Double
            ' p is a Long, so the Double margin is rounded on assignment and rounded again after
            ' adding pre_p. For example, 100.6 becomes 101, and 101 + (-20.4) = 80.6 becomes 81.
            p = IIf(IsDBNull(dr(1)), 0, dr(1))
            p = p + pre_p
            'Credit
            cwt1 = IIf(IsDBNull(dr(2)), 0, dr(2))
            'Expenses
            pre_cr = IIf(IsDBNull(dr(3)), 0, dr(3))
            'Purchase
            pre_d = IIf(IsDBNull(dr(4)), 0, dr(4))
            'Graph
            Chart1.Series(0).Points.AddXY("Total Sale", IIf(condb.counter = "None", profit, 0))
            ' Like the Total Sale point, each value is plotted only when condb.counter is "None".
            ' Users bound to a counter see zero-height bars with the same labels.
            Chart1.Series(0).Points.AddXY("Total Saving", IIf(condb.counter = "None", p, 0))
            Chart1.Series(0).Points.AddXY("Daily Log", IIf(condb.counter = "None", pre_cr, 0))
            Chart1.Series(0).Points.AddXY("Total Purchase", IIf(condb.counter = "None", pre_d, 0))
            cmd.Dispose()
            dr.Close()
            ' Bills added to customer accounts today are counted as credit sales. They are added
            ' to the Credit-only sale total from the second query before the Credit Sale point is
            ' plotted.
            sqlstr = "Select Sum([Credit]) As SumCredit from [Customer_Acc] Where Date =@date and Description ='Add Bill'"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@date", Today.Date)
            dr = cmd.ExecuteReader
            dr.Read()
            cwt1 = cwt1 + IIf(IsDBNull(dr(0)), 0, dr(0))
            Chart1.Series(0).Points.AddXY("Credit Sale", IIf(condb.counter = "None", cwt1, 0))
            cmd.Dispose()
            dr.Close()
            ' The connection is closed on both paths, so each query group reopens it through
            ' Connection().
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Sets up the window in a fixed order: restrictions for non-administrators run first, and the
    ''' Power User branch runs later and re-enables three menu items.
    ''' </summary>
    Private Sub Frmmain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim login_time As String
        Dim systemName As String
        systemName = Dns.GetHostName().ToString()
        dr.Close()
        MainMenu.Cursor = Cursors.Hand
        ' Button4 stays enabled only when server_online is "pos-server" or the machine's host name
        ' is "POS-SERVER".
        If server_online <> "pos-server" And systemName <> "POS-SERVER" Then Button4.Enabled = False
        login_time = Format(Now(), "MMM/dd/yyyy")
        Chart1.BackImage = "D:\pellaBex.Software\Chartbg.jpg"
        Chart1.ChartAreas("ChartArea1").BackImage = "D:\pellaBex.Software\Chartbg.jpg"
        Chart1.Series("Daily Status").BackImage = "D:\pellaBex.Software\Chartlevel.jpg" 'Daily Status
        Chart2.ChartAreas("ChartArea1").BackImage = "D:\pellaBex.Software\Chartbg.jpg"
        Chart2.Series("Counter Sale").BackImage = "D:\pellaBex.Software\Chartlevel.jpg"
        ' The counter label is later used as the counter check by the report and cash handlers.
        ' This makes its text the counter setting for this form.
        ToolStripStatusLabel2.Text = condb.counter
        ToolStripStatusLabel4.Text = condb.uname
        ToolStripStatusLabel6.Text = condb.level
        ToolStripStatusLabel10.Text = Date.Now

        ' Non-administrators get User_privilege and Control_menu applied, and Summary and Button1
        ' disabled.
        If Not condb.level.ToString = "Administrator" Then
            User_privilege()
            Summary.Enabled = False
            Button1.Enabled = False
            Control_menu()
        End If
        Pos_switch()
        Read_txtfile()
        Reg()
        lblbranch.Text = condb.branch
        ' This runs after the restrictions above, so a Power User counter regains the admin,
        ' employee and registration items whatever User_privilege or Control_menu set.
        If ToolStripStatusLabel2.Text = "Power User" Then
            ToolStripadmin.Enabled = True
            EmployeeToolStripMenuItem.Enabled = True
            Registration.Enabled = True
        End If
        Me.lbllogo.Image = Image.FromFile("D:\pellaBex.Software\clogo.png")
        ' The status image is set only when online.jpg exists. It shows online only when the
        ' network is available, the server host is not "pos-server" and Server_Status is "Cloud";
        ' every other case shows offline.jpg.
        If IO.File.Exists(Application.StartupPath & "\online.jpg") Then
            If IsNetworkAvailable() And condb.server_host <> "pos-server" Then
                If Server_Status = "Cloud" Then
                    pic_status.Image = Image.FromFile(Application.StartupPath & "\online.jpg")
                Else
                    pic_status.Image = Image.FromFile(Application.StartupPath & "\offline.jpg")
                End If
            Else
                pic_status.Image = Image.FromFile(Application.StartupPath & "\offline.jpg")
            End If

        End If
        Load_info()
        ' Single quotes in the user name are doubled so they stay inside the SQL literal. For
        ' example, O'Neil is sent as O''Neil.
        Call POS_Settings("Select * from [POS_Setting] where user_Name ='" & Replace(condb.uuser, "'", "''") & "'")
        If level = "Administrator" Then
            ' Online bookings are loaded only for administrators with a non-empty onlinedb value.
            If Not onlinedb = String.Empty Then Load_online_booking()
        End If
    End Sub

    Private Sub ProductToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductToolStripMenuItem.Click
        FrmProd.Show()
    End Sub

    Private Sub POSToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles POSToolStripMenuItem1.Click
        ' The ffpos setting chooses which of the two POS forms opens.
        If ffpos Then FF_POS.Show() Else FrmPOS.Show()
    End Sub

    Private Sub PreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreviewToolStripMenuItem.Click
        frmSearch.ShowDialog()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        frmbkup.Show()
    End Sub

    Private Sub ClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientToolStripMenuItem.Click
        frm_Add_cust.Show()
    End Sub

    Private Sub barcode_Click(sender As Object, e As EventArgs) Handles barcode.Click
        frmSearch.ShowDialog()
    End Sub

    Private Sub Registration_Click(sender As Object, e As EventArgs) Handles Registration.Click
        frmreg.ShowDialog()
    End Sub

    Private Sub CategoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CategoryToolStripMenuItem.Click
        FrmCate.Show()
    End Sub

    Private Sub SupplierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupplierToolStripMenuItem.Click
        frmSupplier.Show()
    End Sub

    Private Sub ClientLadgerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientLadgerToolStripMenuItem.Click
        frmClient_Legder.Show()
    End Sub
    Private Sub SupplierLadgerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupplierLadgerToolStripMenuItem.Click
        FrmSupplier_legder.Show()
    End Sub

    Private Sub EmployeeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeToolStripMenuItem.Click
        FrmUser.Show()
    End Sub

    Private Sub ToolStripadmin_Click(sender As Object, e As EventArgs) Handles ToolStripadmin.Click
        FrmAdmin.Show()
    End Sub

    Private Sub DailyLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DailyLogToolStripMenuItem.Click
        FrmDaily_Log.Show()
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        FrmPassword.Show()
    End Sub

    Private Sub DailySalesReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DailySalesReportToolStripMenuItem.Click
        FrmReports.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Opens the import form, not an exit, and only for a Power User counter or an
        ' Administrator level. Everyone else gets the refusal message.
        If ToolStripStatusLabel2.Text = "Power User" Or ToolStripStatusLabel6.Text = "Administrator" Then
            Frm_Import.Show()
        Else
            MsgBox("You are not authorized", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub ReorderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReorderToolStripMenuItem.Click
        frmReorder_level.Show()
    End Sub

    Private Sub CreateOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateOrderToolStripMenuItem.Click
        FrmCreate_Order.Show()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Scrolls the label left one pixel per tick and wraps it to 1440 when Left equals -1590
        ' exactly. Starting from 1440, one full pass takes 3030 ticks. The equality test relies on
        ' Left stepping by one through -1590.
        If lblscroll.Left = -1590 Then
            lblscroll.Left = 1440
        Else
            lblscroll.Left -= 1
        End If
    End Sub


    Private Sub StockTakingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTakingToolStripMenuItem.Click
        FrmStock_Taking.Show()
    End Sub

    Private Sub AllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllToolStripMenuItem.Click
        ' The preview is shown with cnt_no set to this item's text only for counter "None". The
        ' cw_rp flag is cleared only inside that branch.
        FrmReport_Preview.cw_rp = True
        If counter.ToString = "None" Then
            FrmReport_Preview.cnt_no = AllToolStripMenuItem.Text
            FrmReport_Preview.Show()
            FrmReport_Preview.cw_rp = False
        End If
    End Sub

    ''' <summary>
    ''' A counter-bound user can open only the report whose menu text equals their counter, while
    ''' counter "None" opens any. For example, a user on counter C3 clicking C5 gets nothing. The C1
    ''' to C6 handlers below repeat this pattern with their own item text.
    ''' </summary>
    Private Sub NoneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NoneToolStripMenuItem.Click
        ' cw_rp is raised only for the length of the Show call, so the preview can read it while
        ' it opens.
        FrmReport_Preview.cw_rp = True
        If ToolStripStatusLabel2.Text <> "None" And ToolStripStatusLabel2.Text = NoneToolStripMenuItem.Text Then
            FrmReport_Preview.cnt_no = NoneToolStripMenuItem.Text
            FrmReport_Preview.Show()
        ElseIf ToolStripStatusLabel2.Text = "None" Then
            FrmReport_Preview.cnt_no = NoneToolStripMenuItem.Text
            FrmReport_Preview.Show()
        End If
        FrmReport_Preview.cw_rp = False
    End Sub

    Private Sub C1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C1ToolStripMenuItem.Click
        FrmReport_Preview.cw_rp = True
        If ToolStripStatusLabel2.Text <> "None" And ToolStripStatusLabel2.Text = C1ToolStripMenuItem.Text Then
            FrmReport_Preview.cnt_no = C1ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        ElseIf ToolStripStatusLabel2.Text = "None" Then
            FrmReport_Preview.cnt_no = C1ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        End If
        FrmReport_Preview.cw_rp = False
    End Sub

    Private Sub C2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ToolStripMenuItem.Click
        FrmReport_Preview.cw_rp = True
        If ToolStripStatusLabel2.Text <> "None" And ToolStripStatusLabel2.Text = C2ToolStripMenuItem.Text Then
            FrmReport_Preview.cnt_no = C2ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        ElseIf ToolStripStatusLabel2.Text = "None" Then
            FrmReport_Preview.cnt_no = C2ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        End If
        FrmReport_Preview.cw_rp = False
    End Sub

    Private Sub C3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C3ToolStripMenuItem.Click
        FrmReport_Preview.cw_rp = True
        If ToolStripStatusLabel2.Text <> "None" And ToolStripStatusLabel2.Text = C3ToolStripMenuItem.Text Then
            FrmReport_Preview.cnt_no = C3ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        ElseIf ToolStripStatusLabel2.Text = "None" Then
            FrmReport_Preview.cnt_no = C3ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        End If
        FrmReport_Preview.cw_rp = False
    End Sub

    Private Sub C4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C4ToolStripMenuItem.Click
        FrmReport_Preview.cw_rp = True
        If ToolStripStatusLabel2.Text <> "None" And ToolStripStatusLabel2.Text = C4ToolStripMenuItem.Text Then
            FrmReport_Preview.cnt_no = C4ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        ElseIf ToolStripStatusLabel2.Text = "None" Then
            FrmReport_Preview.cnt_no = C4ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        End If
        FrmReport_Preview.cw_rp = False
    End Sub

    Private Sub C5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C5ToolStripMenuItem.Click
        FrmReport_Preview.cw_rp = True
        If ToolStripStatusLabel2.Text <> "None" And ToolStripStatusLabel2.Text = C5ToolStripMenuItem.Text Then
            FrmReport_Preview.cnt_no = C5ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        ElseIf ToolStripStatusLabel2.Text = "None" Then
            FrmReport_Preview.cnt_no = C5ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        End If
        FrmReport_Preview.cw_rp = False
    End Sub

    Private Sub C6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C6ToolStripMenuItem.Click
        FrmReport_Preview.cw_rp = True
        If ToolStripStatusLabel2.Text <> "None" And ToolStripStatusLabel2.Text = C6ToolStripMenuItem.Text Then
            FrmReport_Preview.cnt_no = C6ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        ElseIf ToolStripStatusLabel2.Text = "None" Then
            FrmReport_Preview.cnt_no = C6ToolStripMenuItem.Text
            FrmReport_Preview.Show()
        End If
        FrmReport_Preview.cw_rp = False
    End Sub

    Private Sub DailyPurchaseReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DailyPurchaseReportToolStripMenuItem.Click
        ' The daily purchase and log report items set the same daily_log flag, so both open the
        ' preview in the same mode.
        FrmReport_Preview.daily_log = True
        FrmReport_Preview.Show()
        FrmReport_Preview.daily_log = False
    End Sub

    Private Sub LogReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogReportToolStripMenuItem.Click
        FrmReport_Preview.daily_log = True
        FrmReport_Preview.Show()
        FrmReport_Preview.daily_log = False
    End Sub

    Private Sub CloudSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloudSettingsToolStripMenuItem.Click
        frm_online.Show()
    End Sub

    Private Sub BillWiseReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BillWiseReportToolStripMenuItem.Click
        ' ds_rpt is raised only around Show, like daily_log above.
        FrmReport_Preview.ds_rpt = True
        FrmReport_Preview.Show()
        FrmReport_Preview.ds_rpt = False
    End Sub

    Private Sub SupplierWiseReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupplierWiseReportToolStripMenuItem.Click
        ' supplier_prt on the supplier ledger form is set but not cleared here. Only s_list is
        ' reset after Show.
        FrmSupplier_legder.supplier_prt = True
        FrmClient_Supplier_Print.s_list = True
        FrmClient_Supplier_Print.Show()
        FrmClient_Supplier_Print.s_list = False
    End Sub

    Private Sub ClientReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ClientReportToolStripMenuItem1.Click
        ' Client_prt on the client ledger form stays True after this call. Only c_list is cleared
        ' after Show.
        frmClient_Legder.Client_prt = True
        FrmClient_Supplier_Print.c_list = True
        FrmClient_Supplier_Print.Show()
        FrmClient_Supplier_Print.c_list = False
    End Sub

    Private Sub EmployeeReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeReportToolStripMenuItem.Click
        ' emp_list is set around Show so the preview opens in employee-list mode for this call
        ' only.
        FrmReport_Preview.emp_list = True
        FrmReport_Preview.Show()
        FrmReport_Preview.emp_list = False
    End Sub

    Private Sub BulkSMSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BulkSMSToolStripMenuItem.Click
        frmSMS.Show()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click
        Application.Exit()
    End Sub

    Private Sub SalesStatusCustomerWiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesStatusCustomerWiseToolStripMenuItem.Click
        ' css stays True after Show, so FrmReports keeps this mode until something else clears it.
        FrmReports.css = True
        FrmReports.Show()
    End Sub

    Private Sub Summary_Click(sender As Object, e As EventArgs) Handles Summary.Click
        Frm_Summary.Show()
    End Sub


    Private Sub Button9_Click(sender As Object, e As EventArgs)
        Dim a As Double
        a = 123.456
        MsgBox(Int(10.555555555555555), MsgBoxStyle.OkOnly)
    End Sub

    Private Sub SalesmanSalesStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesmanSalesStatusToolStripMenuItem.Click
        frm_salesman_rpt.Show()
    End Sub


    Private Sub Frmmain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit raises FormClosing again on open forms, including this one. The static
        ' flag makes that second call return at once instead of looping.
        Static closing As Boolean
        If closing Then Return
        closing = True
        cn.Close()
        Application.Exit()
    End Sub


    Private Sub GSTClientSalesListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GSTClientSalesListToolStripMenuItem.Click
        ' gst_client is set and left True, like css in the customer-wise sales handler.
        FrmReports.gst_client = True
        FrmReports.Show()
    End Sub

    Private Sub DailyPrograssToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DailyPrograssToolStripMenuItem.Click
        frm_Prograss.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        frm_Bank.Show()
    End Sub

    Private Sub BankLedgerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankLedgerToolStripMenuItem.Click
        frm_Bank_Ledger.Show()
    End Sub

    Private Sub SaleReturnStockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaleReturnStockReportToolStripMenuItem.Click
        frm_Hold_Return.Show()
    End Sub

    Private Sub CashInHandToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashInHandToolStripMenuItem.Click
        Try
            ' Only users with counter "None" can see the cash figure; for other users the click
            ' does nothing.
            If ToolStripStatusLabel2.Text = "None" Then
                sqlstr = "Select * from [Stock_Amount]"
                cmd = New SqlCommand(sqlstr, cn)
                Connection()
                dr = cmd.ExecuteReader
                ' Only the first Stock_Amount row is read. With no rows, dr("Sales_Amount")
                ' throws, and the catch shows the error message and closes the connection.
                dr.Read()
                ' Shows the first row's Sales_Amount appended to the message text as is.
                MsgBox("Total Cash in Hand @ " & dr("Sales_Amount"))
                dr.Close()
                cmd.Dispose()
                cn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            cn.Close()
        End Try
    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs)
        If ToolStripStatusLabel2.Text = "None" Then
            Frm_Summary.Show()
        End If
    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs)
        frm_checker.Show()

    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        FrmProd.Show()
    End Sub

End Class
