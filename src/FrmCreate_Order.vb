Imports System.Data.SqlClient
''' <summary>
''' Purchase order: ComboBox2 picks a supplier ([Supplier].Company, the name [Product] keeps), lblname and lblarea
''' show its contact and area, DataGridView1 lists its products with a Pur_Qty to fill in, and Button1 saves the
''' lines ordered to [Pur_Order] under the new order number in lblorder_num and prints them through FrmOrder_Preview.
''' </summary>
Public Class FrmCreate_Order
    ''' <summary>True while FrmOrder_Preview loads, so that it shows this order rather than the reorder list.</summary>
    Public porder As Boolean
    ''' <summary>
    ''' Query text for the inserts below.
    ''' </summary>
    Dim sqlstr As String
    Private Sub FrmCreate_Order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            adp = New SqlDataAdapter("Select [Company] from [Supplier] Order by Company", cn)
            Connection()
            adp.Fill(dt)
            For Each r As DataRow In dt.Rows
                ComboBox2.Items.Add(r(0).ToString)
            Next
            adp.Dispose()
            ' The new order number is the count of distinct Order_No values plus 1; for example,
            ' orders 1, 2 and 3 give 4. It runs on the connection left open by the supplier fill.
            cmd = New SqlCommand("Select Count(Distinct [Order_No]) + 1 from [Pur_Order]", cn)
            lblorder_num.Text = cmd.ExecuteScalar().ToString
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            cmd = New SqlCommand("Select [Supplier_Name],[Area] from [Supplier] where Company =@company", cn)
            cmd.Parameters.AddWithValue("@company", ComboBox2.Text)
            Connection()
            dr = cmd.ExecuteReader
            ' Only the first supplier row with this Company is read.
            If dr.Read Then
                lblname.Text = dr("Supplier_Name").ToString
                lblarea.Text = dr("Area").ToString
            End If
            dr.Close()
            cmd.Dispose()
            Dim dt As New DataTable
            ' The literal 0.0 As Pur_Qty adds the editable quantity column at index 5.
            adp = New SqlDataAdapter("Select [BCode],[Product],[Category],[Qty],[R_Price],0.0 As Pur_Qty from [Product] where Supplier =@supplier Order by Product", cn)
            adp.SelectCommand.Parameters.AddWithValue("@supplier", ComboBox2.Text)
            adp.Fill(dt)
            DataGridView1.DataSource = dt
            adp.Dispose()
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Commits the cell still being edited, so its quantity is counted.
            DataGridView1.EndEdit()
            ' The connection is opened once for all the inserts.
            Connection()
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' Only rows with a Pur_Qty above 0 are saved. Cells 3, 4 and 5 are stock, rate and
                ' quantity, so rate 120 and quantity 5 give a total of 600.
                If Val(row.Cells(5).Value.ToString) > 0 Then
                    sqlstr = "Insert into [Pur_Order]([Bcode],[Product],[Category],[Stock_Qty],[Pur_Qty],[Rate],[Total],[Date],[Order_Man],[Order_No])" &
                             " Values(@bcode,@product,@category,@stock,@qty,@rate,@total,@date,@man,@order)"
                    cmd = New SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@bcode", row.Cells(0).Value.ToString)
                    cmd.Parameters.AddWithValue("@product", row.Cells(1).Value.ToString)
                    cmd.Parameters.AddWithValue("@category", row.Cells(2).Value.ToString)
                    cmd.Parameters.AddWithValue("@stock", Val(row.Cells(3).Value.ToString))
                    cmd.Parameters.AddWithValue("@qty", Val(row.Cells(5).Value.ToString))
                    cmd.Parameters.AddWithValue("@rate", Val(row.Cells(4).Value.ToString))
                    cmd.Parameters.AddWithValue("@total", Val(row.Cells(4).Value.ToString) * Val(row.Cells(5).Value.ToString))
                    cmd.Parameters.AddWithValue("@date", Today.Date)
                    ' If Nothing, uname is stored as an empty string.
                    cmd.Parameters.AddWithValue("@man", If(uname, ""))
                    cmd.Parameters.AddWithValue("@order", lblorder_num.Text)
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                End If
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
            ' A failed save does not open the preview.
            Exit Sub
        End Try
        ' porder is reset right after Show, so it is true for the Load that this Show raises.
        porder = True
        FrmOrder_Preview.Show()
        porder = False
    End Sub
End Class
