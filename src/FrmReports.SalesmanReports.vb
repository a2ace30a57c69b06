' Fills the shared grid DataGridView1 with one of three reports: sales detail per salesman,
' quantity sold per product, or customers linked to a salesman. Each routine builds sqlstr, binds
' it to the shared connection cn and calls Connection() before running it. It then closes cn, both
' on success and in the catch block. The salesman and customer reports then total chosen grid
' columns into the summary text boxes. Those totals depend on column positions fixed by each
' SELECT list.
Option Strict On

Imports System.Data.SqlClient
Imports System.Windows.Forms


Partial Public Class FrmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Admin queries include pTotal and non-admin queries omit it. So the unnamed sTotal minus
    ''' pTotal column is at index 11 for admin and 10 otherwise, and sTotal moves from index 10 to
    ''' 9.
    ''' </summary>
    Public Sub Salesman_report()
        Dim dtrw As DataTable = New DataTable()
        Try
            If uuser = "admin" Then
                ' A SelectedIndex of -1 means no salesman is picked, so the query filters only by
                ' date.
                If ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [Salesman],[Commission],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],([sTotal])-([pTotal]),[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate"

                Else
                    sqlstr = "Select [Salesman],[Commission],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[pTotal],[sTotal],([sTotal])-([pTotal]),[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Salesman = @salesman"

                End If
            Else
                If ComboBox3.SelectedIndex = -1 Then
                    sqlstr = "Select [Salesman],[Commission],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],([sTotal])-([pTotal]),[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate"

                Else
                    sqlstr = "Select [Salesman],[Commission],[B_No],[Product],[Category],[Qty],[Discount],[R_Price],[GST],[sTotal],([sTotal])-([pTotal]),[Sale_Date],[Client_Name],[Counter] from [Sales_Detail] where Sale_Date Between @FromDate and @ToDate and Salesman = @salesman"
                End If
            End If
            adp = New SqlDataAdapter(sqlstr, cn)
            Add_date_params(adp.SelectCommand)
            ' @salesman is added in every branch, using ComboBox3.Text, even where the query has
            ' no salesman filter.
            adp.SelectCommand.Parameters.AddWithValue("@salesman", ComboBox3.Text)
            Connection()
            dtrw.Clear()

            adp.Fill(dtrw)
            DataGridView1.DataSource = dtrw.DefaultView
            ' Renames the unnamed difference column, using the same admin test that chose the
            ' query.
            DataGridView1.Columns(If(uuser = "admin", 11, 10)).HeaderText = "Save"
            ' Index 5 is Qty in all four queries.
            DataGridView1.Columns(5).HeaderText = qformat

            DataGridView1.DefaultCellStyle.Format = numformat
            DataGridView1.Columns("Sale_Date").DefaultCellStyle.Format = "dd MMM yyyy"
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Columns(0).DefaultCellStyle.BackColor = Color.PaleVioletRed
                DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If

            adp.Dispose()
            cn.Close()
            ' Blank formatted cells are skipped. txtqty sums Qty, while txtnopro counts the rows
            ' with a non-blank Commission cell rather than summing them.
            txtqty.Text = (From row As DataGridViewRow In DataGridView1.Rows.Cast(Of DataGridViewRow)() Where Not row.Cells(5).FormattedValue.ToString() = String.Empty Select Convert.ToDouble(row.Cells(5).FormattedValue)).Sum.ToString()
            txtnopro.Text = (From row As DataGridViewRow In DataGridView1.Rows.Cast(Of DataGridViewRow)() Where Not row.Cells(1).FormattedValue.ToString() = String.Empty Select Convert.ToDouble(row.Cells(1).FormattedValue)).Count.ToString()

            If uuser = "admin" Then
                ' For admin, cell 9 is pTotal (cost) and cell 10 is sTotal. For other users, cell
                ' 9 is already sTotal and txtcost is not recomputed.
                txtcost.Text = (From row As DataGridViewRow In DataGridView1.Rows.Cast(Of DataGridViewRow)() Where Not row.Cells(9).FormattedValue.ToString() = String.Empty Select Convert.ToDouble(row.Cells(9).FormattedValue)).Sum.ToString()
                txtamount.Text = (From row As DataGridViewRow In DataGridView1.Rows.Cast(Of DataGridViewRow)() Where Not row.Cells(10).FormattedValue.ToString() = String.Empty Select Convert.ToDouble(row.Cells(10).FormattedValue)).Sum.ToString()
            Else
                txtamount.Text = (From row As DataGridViewRow In DataGridView1.Rows.Cast(Of DataGridViewRow)() Where Not row.Cells(9).FormattedValue.ToString() = String.Empty Select Convert.ToDouble(row.Cells(9).FormattedValue)).Sum.ToString()

            End If

            ' Val reads back the plain Sum string, and ",##0" adds thousands separators with no
            ' decimals. For example, 12345.6 becomes "12,346".
            txtqty.Text = Format(Val(txtqty.Text), ",##0")
            txtnopro.Text = Format(Val(txtnopro.Text), ",##0")
            txtcost.Text = Format(Val(txtcost.Text), ",##0")
            txtamount.Text = Format(Val(txtamount.Text), ",##0")

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Groups Sales_Detail by Product and sums Qty, returning up to 100 groups. DataTable.Load
    ''' reads the whole reader before cn is closed.
    ''' </summary>
    Public Sub Running_pro_report()
        Dim dtrw As DataTable = New DataTable()
        Try


            sqlstr = "Select Top 100 [Product],Sum([Qty]) From [Sales_Detail] group by Product"


            cmd = New SqlCommand(sqlstr, cn)
            Connection()
            dtrw.Load(cmd.ExecuteReader)
            DataGridView1.DataSource = dtrw.DefaultView
            cmd.Dispose()
            dr.Close()
            cn.Close()
            ' Column 1 is the unnamed Sum([Qty]) column.
            DataGridView1.Columns(1).HeaderText = qformat
            DataGridView1.DefaultCellStyle.Format = numformat



        Catch ex As Exception
            cn.Close()

        End Try
    End Sub

    ''' <summary>
    ''' Answering Yes lists every customer whose Last_BNo equals the chosen salesman and sets cyes.
    ''' Answering No keeps only those with Current_Bal above zero.
    ''' </summary>
    Public Sub Salesman_client_rpt()
        Try
            Dim dtrw As DataTable = New DataTable()

            If MsgBox("Do you want to show all customers 'Yes', only balance customer 'No'", vbYesNo Or vbInformation) = vbYes Then
                sqlstr = "Select [ID],[Business],[Client],[Contact],[Area],[Current_Bal],[Credit_Limit],[Last_BNo] from [Customer_Data] where Last_BNo = @salesman"
                cyes = True
            Else
                sqlstr = "Select [ID],[Business],[Client],[Contact],[Area],[Current_Bal],[Credit_Limit],[Last_BNo] from [Customer_Data] where Last_BNo = @salesman and Current_Bal >0"
            End If


            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@salesman", ComboBox3.Text)
            Connection()
            dtrw.Load(cmd.ExecuteReader)
            DataGridView1.DataSource = dtrw.DefaultView
            cmd.Dispose()
            cn.Close()
            DataGridView1.DefaultCellStyle.Format = numformat
            ' Column 7 is Last_BNo, which the query matches against the salesman name.
            DataGridView1.Columns(7).HeaderText = "Salesman"
            ' Cell 5 is Current_Bal, so txtamount becomes the total outstanding credit of the
            ' listed customers.
            txtamount.Text = (From row As DataGridViewRow In DataGridView1.Rows.Cast(Of DataGridViewRow)() Where Not row.Cells(5).FormattedValue.ToString() = String.Empty Select Convert.ToDouble(row.Cells(5).FormattedValue)).Sum.ToString()
            txtamount.Text = Format(Val(txtamount.Text), ",##0")
            lblamount.Text = "Total Amount of Credit"
        Catch ex As Exception
            ' As in Salesman_report, errors here show their message and close the connection.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub


End Class
