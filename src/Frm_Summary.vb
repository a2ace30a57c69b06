Imports System.Data.SqlClient
''' <summary>
''' Day summary: Button1 fills [Summary] with one row per counter that sold on the DateTimePicker1 day, summed as
''' FrmClosing sums a counter's day, then shows it through FrmClient_Supplier_Print.Summary_rpt (its summary flag).
''' </summary>
Public Class Frm_Summary
    Dim sqlstr As String
    ''' <summary>One sum for the counter and day; an empty sum (DBNull) counts as 0.</summary>
    Function Day_sum(ByVal sql As String, ByVal ucounter As String) As Double
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@counter", ucounter)
        cmd.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
        Day_sum = Val(cmd.ExecuteScalar().ToString)
        cmd.Dispose()
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select Distinct [Counter] from [Sales_rec] where Sale_Date =@date", cn)
            adp.SelectCommand.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
            Connection()
            adp.Fill(dt)
            cmd = New SqlCommand("Delete from [Summary]", cn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            For Each r As DataRow In dt.Rows
                sqlstr = "Select Sum([sTotal]) from [Sales_rec] where Counter =@counter and Sale_Date =@date and Payment_Mode ="
                Dim cash As Double = Day_sum(sqlstr & "'Cash'", r(0).ToString)
                Dim credit As Double = Day_sum(sqlstr & "'Credit'", r(0).ToString)
                Dim recovery As Double = Day_sum("Select Sum([Debit]) from [Customer_acc] where Counter =@counter and Date =@date and Cash_Status <> 'Credit'", r(0).ToString)
                Dim expenses As Double = Day_sum("Select Sum([Credit]) from [Cash_trans] where Counter =@counter and Date =@date and Category <> 'Loan'", r(0).ToString)
                Dim paid As Double = Day_sum("Select Sum([Debit]) from [Supplier_Acc] where Counter =@counter and Date =@date", r(0).ToString)
                sqlstr = "Insert into [Summary]([Counter],[Total_No],[Cash_Sale],[Credit_Sale],[Net_Cash],[Recovery_Amount],[Bank_Deposit],[Profit],[Expenses],[Paid_To_Supplier])" &
                         " Select @counter,Count([B_No]),@cash,@credit,@net,@recovery,Sum([Online]),Sum([sTotal])-Sum([pTotal]),@expenses,@paid from [Sales_rec] where Counter =@counter and Sale_Date =@date"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@counter", r(0).ToString)
                cmd.Parameters.AddWithValue("@date", DateTimePicker1.Value.Date)
                cmd.Parameters.AddWithValue("@cash", cash)
                cmd.Parameters.AddWithValue("@credit", credit)
                ' Cash in hand: cash sales and recoveries, less expenses and supplier payments.
                cmd.Parameters.AddWithValue("@net", cash + recovery - expenses - paid)
                cmd.Parameters.AddWithValue("@recovery", recovery)
                cmd.Parameters.AddWithValue("@expenses", expenses)
                cmd.Parameters.AddWithValue("@paid", paid)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            cn.Close()
            FrmClient_Supplier_Print.summary = True
            FrmClient_Supplier_Print.Show()
            FrmClient_Supplier_Print.summary = False
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
