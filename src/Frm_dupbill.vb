Imports System.Data.SqlClient
''' <summary>
''' Reprints a past bill. DateTimePicker1 picks the day, DataGridView1 lists that day's [Sales_rec] rows, and the
''' picked row fills the labels the frmPOSReceipt duplicate routines read (Cells(6) is the Counter they print).
''' Button1 reprints it in the layout the POS settings select, as FrmPOS.Post_bill does for a new bill.
''' </summary>
Public Class Frm_dupbill
    Dim sqlstr As String
    Private Sub Frm_dupbill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_bills()
    End Sub
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Load_bills()
    End Sub
    Sub Load_bills()
        Dim dt As New DataTable
        Try
            ' Sales_rec keeps the client's mobile in C_Category and NTN in Status (FrmPOS.Bill_rec); the
            ' address comes from Customer_Data.
            sqlstr = "Select [B_No],[Sale_Date],[Time],[Client_Name],[sTotal],[Payment_Mode],[Counter],[User_name],[Paid],[Change],[C_Bal],[Discount],[Adv_Tax],[FB_No],[Q_W],[C_Category],[Pre_Bal],[Status]," &
                     "(Select Max([Address]) from [Customer_Data] where [Business] = [Sales_rec].[Client_Name]) As Address from [Sales_rec] where Sale_Date = @sdate Order by SN"
            adp = New SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@sdate", DateTimePicker1.Value.Date)
            Connection()
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        With DataGridView1.CurrentRow
            lblbno.Text = .Cells(0).Value.ToString
            lbldt.Text = CDate(.Cells(1).Value).ToShortDateString & " " & .Cells(2).Value.ToString
            lblCName.Text = .Cells(3).Value.ToString
            lbltotal.Text = .Cells(4).Value.ToString
            lblword.Text = NumberToText(CInt(Val(lbltotal.Text))) + " Only"
            lblmode.Text = .Cells(5).Value.ToString
            lbluser.Text = .Cells(7).Value.ToString
            lblpaid.Text = .Cells(8).Value.ToString
            lblchange.Text = .Cells(9).Value.ToString
            lblbal.Text = .Cells(10).Value.ToString
            lbldisc.Text = .Cells(11).Value.ToString
            lbladvtax.Text = .Cells(12).Value.ToString
            lblfbr.Text = .Cells(13).Value.ToString
            lblnqty.Text = .Cells(14).Value.ToString
            lblcmob.Text = .Cells(15).Value.ToString
            lblcbal.Text = .Cells(16).Value.ToString
            lblcntn.Text = .Cells(17).Value.ToString
            lblcadd.Text = .Cells(18).Value.ToString
        End With
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim dcounter As String = DataGridView1.CurrentRow.Cells(6).Value.ToString
        ' The routines that end in bview/bprint show or print themselves; the others are shown here.
        If ffpos Then
            frmPOSReceipt.POSReceipt_FF_Dup(lblbno.Text, lbluser.Text)
            frmPOSReceipt.Show()
        ElseIf A4_rcp = True And ph_bill = False Then
            If Autos Then
                If MsgBox("Do you want to Print Quoation for Current Invoice", vbInformation + vbYesNo) = vbYes Then
                    frmPOSReceipt.Quotation_Autos_dup(lblbno.Text, dcounter)
                    frmPOSReceipt.ShowDialog()
                End If
                frmPOSReceipt.Bill_A4FBR_Autos_dup(lblbno.Text, dcounter)
            ElseIf jeweller_bill Then
                frmPOSReceipt.A4_Jeweller_Dup(lblbno.Text, dcounter)
            ElseIf gst And fbrtype = "DIGITAL INVOICE" Then
                frmPOSReceipt.FbrA4_DI_Dup(lblbno.Text, dcounter)
            Else
                frmPOSReceipt.Dpbill_A4(lblbno.Text, dcounter)
                frmPOSReceipt.Show()
            End If
        ElseIf ph_bill = True And A4_rcp = True Then
            frmPOSReceipt.Dup_phbill(lblbno.Text, dcounter)
            frmPOSReceipt.Show()
        ElseIf thrml_rcp = True Then
            frmPOSReceipt.Dupbill_thermal(lblbno.Text, dcounter)
            frmPOSReceipt.Show()
        ElseIf A5_rcp = True Then
            frmPOSReceipt.Dupbill_A5(lblbno.Text, dcounter)
            frmPOSReceipt.Show()
        End If
    End Sub
End Class
