' Lists products whose stock has fallen below their reorder level and refills the Report_Print
' table with them for a printed order. On load, load_product empties Report_Print, reads every
' product with a positive reorder level, keeps those with Qty below Reorder in the grid, then
' copies each listed product into Report_Print; load_cate then fills the category box. Picking a
' category or typing in the search box reloads the grid with the same below-reorder rule, narrowed
' further, but leaves Report_Print as it was filled at load. All methods share cn, cmd and dr,
' opening through Connection() and closing cn after each step.
Imports System.Data.SqlClient
Public Class frmReorder_level
    Dim sqlstr As String

    Sub load_product()
        Dim dt As New DataTable
        Dim i = 0
        Try

            ' Emptying the table first means the report holds only the rows written in this run.
            sqlstr = "Delete from [Report_Print]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            sqlstr = "Select [Bcode],[Product],[Qty],[S_Price],[R_Price],[Supplier],[Reorder] from [Product] where Reorder > 0 Order by Product"
            cmd = New SqlCommand(sqlstr, cn)
            dr = cmd.ExecuteReader()
            cmd.Dispose()
            While dr.Read
                ' Only products strictly below their level are shown: Qty 3 with Reorder 10 is
                ' listed, while Qty 10 with Reorder 10 is not.
                If Val(dr("Qty").ToString) < Val(dr("Reorder")) Then
                    DataGridView1.Rows.Add(dr("Bcode"), dr("Product"), dr("Qty"), dr("S_Price"), dr("R_Price"), dr("Supplier"), dr("Reorder"))
                End If
            End While
            ' The listed rows are written once the reader is closed: the connection runs one
            ' command at a time.
            dr.Close()
            ' One insert runs per grid row, so Report_Print gets the same products, in the same
            ' order, as the grid.
            For Each row As DataGridViewRow In DataGridView1.Rows

                    ' Product columns land in differently named report columns: Qty goes into
                    ' Category, Reorder into Supplier, Bcode into B_No and S_Price into S_rate.
                    ' Every Product row matching the barcode is copied.
                    sqlstr = "Insert into[Report_Print] ([B_No],[Product],[Category],[Supplier],[S_rate])Select [Bcode],[Product],[Qty],[Reorder],[S_Price] from [Product] where Bcode = @Bcode"

                    cmd = New SqlCommand(sqlstr, cn)
                    ' Cell 0 holds Bcode because rows are added in the select's column order.
                    cmd.Parameters.AddWithValue("@Bcode", row.Cells(0).Value.ToString)
                    cmd.ExecuteNonQuery()
            Next
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub load_cate()
        Try
            sqlstr = "Select [Category] from [Product_Cate]"
            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            dr = cmd.ExecuteReader()
            While dr.Read
                ComboBox1.Items.Add(dr("Category"))
            End While
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try


    End Sub
    Private Sub frmReorder_level_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call load_product()
        Call load_cate()
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        Dim dt As New DataTable
        Dim i = 0
        Try

            ' Clearing first makes each reload replace the earlier listing instead of adding to
            ' it.
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Rows.Clear()
            End If
            ' SelectedIndex of -1 means no category is chosen, so the category condition is left
            ' out of the query.
            If ComboBox1.SelectedIndex > -1 Then
                sqlstr = "Select [Bcode],[Product],[Qty],[S_Price],[R_Price],[Supplier],[Reorder] from [Product] where Category = @Category and Reorder >" & i & ""
            Else
                sqlstr = "Select [Bcode],[Product],[Qty],[S_Price],[R_Price],[Supplier],[Reorder] from [Product] where Reorder >" & i & ""

            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@Category", ComboBox1.Text)
            Connection()
            dr = cmd.ExecuteReader()
            While dr.Read
                If Val(dr("Qty").ToString) < Val(dr("Reorder")) Then
                    DataGridView1.Rows.Add(dr("Bcode"), dr("Product"), dr("Qty"), dr("S_Price"), dr("R_Price"), dr("Supplier"), dr("Reorder"))
                End If
            End While
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim dt As New DataTable
        Dim i = 0
        Try

            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Rows.Clear()
            End If
            If ComboBox1.SelectedIndex > -1 Then
                ' The name match is a substring search: typing "mil" keeps any product whose name
                ' contains "mil", and an empty box keeps all.
                sqlstr = "Select [Bcode],[Product],[Qty],[S_Price],[R_Price],[Supplier],[Reorder] from [Product] where Reorder >" & i & " and Category = @Category and Product like '%' + @Product + '%'"
            Else
                sqlstr = "Select [Bcode],[Product],[Qty],[S_Price],[R_Price],[Supplier],[Reorder] from [Product] where Reorder >" & i & " and Product like '%' + @Product + '%'"

            End If
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@Category", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@Product", TextBox1.Text)
            Connection()
            dr = cmd.ExecuteReader()
            While dr.Read
                If Val(dr("Qty").ToString) < Val(dr("Reorder")) Then
                    DataGridView1.Rows.Add(dr("Bcode"), dr("Product"), dr("Qty"), dr("S_Price"), dr("R_Price"), dr("Supplier"), dr("Reorder"))
                End If
            End While
            cmd.Dispose()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Opens the preview form for the order.
        FrmOrder_Preview.Show()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
