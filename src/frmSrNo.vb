' Lists today's sales in a grid and lets the user filter them by typed text, in one of two layouts
' chosen by CheckBox1: product detail rows or whole bill records. Each query builds a new adapter
' on the shared condb connection, calls condb.Connection before filling, and closes the connection
' afterwards. The sqlstr field holds whichever query was built last. Double-clicking a row opens
' that bill in Frm_BillView.
Imports System.Data.SqlClient

Public Class frmSrNo
    Dim sqlstr As String
    Sub Load_bills()
        Try
            Dim dt As New DataTable

            ' The layouts order their columns differently: index 2 is Description in the detail
            ' layout and Serial_No in the bill layout.
            If CheckBox1.CheckState = CheckState.Checked Then
                sqlstr = "Select [B_No],[Product],[Description],[sTotal],[Sale_Date] from [Sales_Detail] where Sale_Date =@date"
            Else
                sqlstr = "Select [B_No],[Sale_Date],[Serial_No],[Client_Name],[sTotal] from [Sales_rec] where Sale_Date =@date"
            End If


            condb.adp = New SqlDataAdapter(sqlstr, condb.cn)
            ' Today.Date carries today's date with its time part set to midnight.
            condb.adp.SelectCommand.Parameters.AddWithValue("@date", Today.Date)
            Call condb.Connection()
            condb.adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            If CheckBox1.CheckState = CheckState.Checked Then
                ' This relabels column 2 (Description) with the same serial header that the bill
                ' layout's searched column carries.
                DataGridView1.Columns(2).HeaderText = "Sr#/IME#"
            End If
            condb.adp.Dispose()
            condb.cn.Close()

        Catch ex As Exception
            condb.cn.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frmSrNo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Load_bills()
        ' When loading fails, the grid has fewer than three columns, and the indexing below would
        ' throw.
        If DataGridView1.Columns.Count < 3 Then Return
        DataGridView1.Columns(1).DefaultCellStyle.Format = "dd/MM/yyyy"
        DataGridView1.Columns(0).FillWeight = 150
        DataGridView1.Columns(1).FillWeight = 150
        DataGridView1.Columns(2).FillWeight = 400
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            Dim dt As New DataTable
            If CheckBox1.CheckState = CheckState.Checked Then
                sqlstr = "Select [B_No],[Product],[Description],[sTotal],[Sale_Date] from [Sales_Detail] where Description like @search"
            Else
                sqlstr = "Select [B_No],[Sale_Date],[Serial_No],[Client_Name],[sTotal] from [Sales_rec] where Serial_No like @search"
            End If

            condb.adp = New SqlDataAdapter(sqlstr, condb.cn)
            ' The text is wrapped in wildcards, so typing "35" searches for "%35%" and matches any
            ' value that contains 35.
            condb.adp.SelectCommand.Parameters.AddWithValue("@search", "%" & TextBox1.Text & "%")
            Call condb.Connection()
            condb.adp.Fill(dt)
            DataGridView1.DataSource = dt.DefaultView
            If CheckBox1.CheckState = CheckState.Checked Then
                DataGridView1.Columns(2).HeaderText = "Sr#/IME#"
            End If
            condb.adp.Dispose()
            condb.cn.Close()
        Catch ex As Exception
            ' Unlike Load_bills, this handler only closes the connection on an error and shows no
            ' message.
            condb.cn.Close()
        End Try

    End Sub

    Private Sub DataGridView1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        Try
            ' Index 3 is Client_Name only in the bill layout. In the detail layout it is sTotal,
            ' so the value is looked up again below.
            Dim clientName As Object = DataGridView1.CurrentRow.Cells(3).Value
            If CheckBox1.CheckState = CheckState.Checked Then
                ' The product-wise layout has no client name; it is read from the bill record.
                Dim ct As New DataTable
                Using cadp As New SqlDataAdapter("Select [Client_Name] from [Sales_rec] where [B_No] = @bno", condb.cn)
                    cadp.SelectCommand.Parameters.AddWithValue("@bno", DataGridView1.CurrentRow.Cells(0).Value)
                    cadp.Fill(ct)
                End Using
                ' When no bill matches, the name is Nothing, and CStr turns Nothing into an empty
                ' string.
                clientName = If(ct.Rows.Count > 0, ct.Rows(0)(0), Nothing)
            End If
            ' Column 0 is B_No in both layouts.
            Frm_BillView.Bill_preview(CStr(DataGridView1.CurrentRow.Cells(0).Value), CStr(clientName))
            Frm_BillView.TopMost = True
            Frm_BillView.Show()
        Catch ex As Exception

        End Try

    End Sub

End Class
