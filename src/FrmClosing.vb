Imports System.Data.SqlClient
''' <summary>
''' Day close for the counter in lblcounter (picked in ComboBox1) on the DateTimePicker2 day: the boxes hold the
''' totals frmPOSReceipt.Close_Sale prints, summed from [Sales_rec], [Cash_trans], [Customer_acc] and [Supplier_Acc]
''' with the payment modes FrmReports.Load_daily_Sales uses. Button1 prints the closing report, Button2 the user's
''' sales of the DateTimePicker1 day, Button3 saves the user's [Close_ac] row for that day and prints its slip.
''' </summary>
Public Class FrmClosing
    ''' <summary>
    ''' Holds the base query that Load_totals completes with a payment mode.
    ''' </summary>
    Dim sqlstr As String
    Private Sub FrmClosing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The form starts on the current counter. ComboBox1 then lists every counter that has
            ' sales.
            lblcounter.Text = counter
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select Distinct [Counter] from [Sales_rec] Order by [Counter]", cn)
            Connection()
            adp.Fill(dt)
            For Each r As DataRow In dt.Rows
                ComboBox1.Items.Add(r(0).ToString)
            Next
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
        ' Runs even if the counter list failed to load.
        Load_totals()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        lblcounter.Text = ComboBox1.Text
        Load_totals()
    End Sub
    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        Load_totals()
    End Sub
    ''' <summary>One sum for the counter and day; an empty sum (DBNull) counts as 0.</summary>
    Function Day_sum(ByVal sql As String) As Double
        ' Needs cn already open; Load_totals opens it once for all the sums. Every query passed in
        ' must use @counter and @date, which are bound from the label and DateTimePicker2.
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@counter", lblcounter.Text)
        cmd.Parameters.AddWithValue("@date", DateTimePicker2.Value.Date)
        Day_sum = Val(cmd.ExecuteScalar().ToString)
        cmd.Dispose()
    End Function
    Sub Load_totals()
        Try
            ' The query ends at "Payment_Mode =", and each call appends a quoted mode name.
            sqlstr = "Select Sum([sTotal]) from [Sales_rec] where Counter =@counter and Sale_Date =@date and Payment_Mode ="
            Connection()
            TextBox1.Text = Day_sum(sqlstr & "'Cash'")
            txtcredit.Text = Day_sum(sqlstr & "'Credit'")
            txtbank.Text = Day_sum(sqlstr & "'Bank Transfer'")
            txteasypaisa.Text = Day_sum(sqlstr & "'Easypaisa'")
            txtrefund.Text = Day_sum(sqlstr & "'Refund'")
            ' The total covers every mode except 'Refund'.
            txttotal.Text = Day_sum("Select Sum([sTotal]) from [Sales_rec] where Counter =@counter and Sale_Date =@date and Payment_Mode <> 'Refund'")
            ' Online is summed over all the day's bills, whatever their payment mode.
            txtonline.Text = Day_sum("Select Sum([Online]) from [Sales_rec] where Counter =@counter and Sale_Date =@date")
            ' Cash_trans credits are split by category: 'Loan' goes to txtloan and everything else
            ' to expenses.
            txtexpense.Text = Day_sum("Select Sum([Credit]) from [Cash_trans] where Counter =@counter and Date =@date and Category <> 'Loan'")
            txtloan.Text = Day_sum("Select Sum([Credit]) from [Cash_trans] where Counter =@counter and Date =@date and Category = 'Loan'")
            txtdeposit.Text = Day_sum("Select Sum([Debit]) from [Cash_trans] where Counter =@counter and Date =@date")
            ' Only customer payments whose Cash_Status is not 'Credit' count as recovery.
            txtrecovery.Text = Day_sum("Select Sum([Debit]) from [Customer_acc] where Counter =@counter and Date =@date and Cash_Status <> 'Credit'")
            ' These sums feed cash in hand. For example, cash 5000, recovery 500, deposit 200,
            ' refund 0, expense 300, loan 0 and supplier 1000 give 4400.
            txtsupplier.Text = Day_sum("Select Sum([Debit]) from [Supplier_Acc] where Counter =@counter and Date =@date")
            ' Cash in hand: cash sales, recoveries, deposits and (signed as stored) refunds, less what was paid out.
            txthandcash.Text = Val(TextBox1.Text) + Val(txtrecovery.Text) + Val(txtdeposit.Text) + Val(txtrefund.Text) - Val(txtexpense.Text) - Val(txtloan.Text) - Val(txtsupplier.Text)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The closing report is built from this form's boxes and then shown.
        frmPOSReceipt.Close_Sale()
        frmPOSReceipt.Show()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        frmPOSReceipt.Sales_report()
        frmPOSReceipt.Show()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' Totals the user's Sales_rec rows for the DateTimePicker1 day, across all counters,
            ' into Count, Sum(sTotal) and Sum(pTotal). The cash figures come from the boxes, which
            ' are loaded for the DateTimePicker2 day. An aggregate with no GROUP BY always returns
            ' one row, so a user with no sales still gets a row with count 0.
            sqlstr = "Insert into [Close_ac]([T_Bill],[T_Amount],[T_Cost],[Online_Amount],[esaypaisa_Amount],[Cash_Amount],[Close_Time],[Close_Date],[User_name],[Counter],[Status])" &
                     " Select Count(*),Sum([sTotal]),Sum([pTotal]),@online,@easypaisa,@cash,@time,@date,@user,@counter,'Close' from [Sales_rec] where User_name =@user and Sale_Date =@date"
            cmd = New SqlCommand(sqlstr, cn)
            ' Online and bank transfer are saved together as the online amount.
            cmd.Parameters.AddWithValue("@online", Val(txtonline.Text) + Val(txtbank.Text))
            cmd.Parameters.AddWithValue("@easypaisa", Val(txteasypaisa.Text))
            cmd.Parameters.AddWithValue("@cash", Val(txthandcash.Text))
            cmd.Parameters.AddWithValue("@time", TimeOfDay.ToShortTimeString)
            cmd.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@user", FrmPOS.ToolStripuser.Text)
            cmd.Parameters.AddWithValue("@counter", lblcounter.Text)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
        ' The slip is printed even if the insert failed.
        frmPOSReceipt.Close_ac()
        frmPOSReceipt.Show()
    End Sub
End Class
