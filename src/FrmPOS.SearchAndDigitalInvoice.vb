' Handles three jobs for the point-of-sale form, all sharing the form's connection cn and the
' command, reader and SQL text fields cmd, dr and sqlstr. Client_Bill posts the credit part of a
' bill to the customer ledger and updates the client's balance. Search fills the lookup grid
' DataGridView2 from the search text stext, choosing the query by branch label and the price and
' scheme flags, and narrows it to the salesman's categories when he has any. Digital_invoice_data
' clears the shared dglist and has Digital_InvItems fill it from the current user's Temp_Bill
' rows. It then posts the invoice as JSON to the FBR endpoint and puts the returned number into
' ToolStripfbr, which Client_Bill writes as FBR_No.
Imports System.Text
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Partial Public Class FrmPOS
    Inherits System.Windows.Forms.Form

#Region "variables"
#End Region

    Public Sub Client_Bill()
        Dim billbal As Double
        Dim bill_no As String

        Try
            ' And binds tighter than Or, so this reads as (credit above zero and a client name
            ' that is neither empty nor "-") or credit below zero. A negative TextBox3 therefore
            ' posts even with no client name, and non-numeric text gives Val 0, which passes
            ' neither test.
            If Val(TextBox3.Text) > 0 And TextBox5.Text <> String.Empty And TextBox5.Text <> "-" Or Val(TextBox3.Text) < 0 Then
                ' The new balance is the previous balance plus this bill's credit. For example,
                ' Pre_Bal 500 and credit 120 give 620, and a credit of -120 gives 380.
                billbal = Val(lblcbal.Text) + Val(TextBox3.Text)
                bill_no = lblBNo.Text
                ' When a sale already exists under this bill number, the ledger entry's B_No gets
                ' the hour and minute appended as unpadded digits. With the 12-hour "h", 2:07 PM
                ' adds "27".
                sqlstr = "Select * from [Sales_rec] where B_No =@B_No"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@B_No", lblBNo.Text)
                Connection()
                dr = cmd.ExecuteReader
                dr.Read()
                If dr.HasRows Then
                    bill_no &= Format(TimeOfDay, "hm")
                End If
                dr.Close()
                cmd.Dispose()
                'Insert customer account entry
                sqlstr = "Insert INTO [Customer_acc] ([FBR_No],[B_No],[ID],[Client],[Category],[Pre_Bal],[Credit],[Debit],[Balance],[Date],[Cash_Status],[Business],[Client_Status])Values(@FBR_No,@B_No,@ID,@Client,@Category,@Pre_Bal,@Credit,@Debit,@Balance,@Date,@Cash_Status,@Business,@Client_Status)"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@FBR_No", ToolStripfbr.Text)
                ' Payment modes from index 4 onward get the refund reference from cmbrefund
                ' appended in parentheses, for example "1045(982)".
                cmd.Parameters.AddWithValue("@B_No", CStr(IIf(cmbpaymode.SelectedIndex < 4, bill_no, bill_no & "(" & cmbrefund.Text & ")")))
                cmd.Parameters.AddWithValue("@ID", lblid.Text)
                cmd.Parameters.AddWithValue("@Client", TextBox5.Text)
                cmd.Parameters.AddWithValue("@Category", lblarea.Text)
                cmd.Parameters.AddWithValue("@Pre_Bal", lblcbal.Text)
                cmd.Parameters.AddWithValue("@Credit", TextBox3.Text)
                cmd.Parameters.AddWithValue("@Debit", 0)
                cmd.Parameters.AddWithValue("@Balance", billbal)
                cmd.Parameters.AddWithValue("@Date", DateTimePicker2.Value.Date)
                cmd.Parameters.AddWithValue("@Cash_Status", cmbpaymode.Text)
                cmd.Parameters.AddWithValue("@Business", TextBox5.Text)
                ' Client_Status takes ComboBox1's text, or the user name when the combo is empty;
                ' a Nothing uname becomes an empty string.
                cmd.Parameters.AddWithValue("@Client_Status", CStr(IIf(ComboBox1.Text = "", If(uname, String.Empty), ComboBox1.Text)))
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                'Update customer balance
                sqlstr = "Update [Customer_Data] Set[Current_Bal]=@Current_Bal,[Credit]=@Credit,[Bill_Date]=@Bill_Date,[Balance]=@Balance where ID =@ID and Business =@Business"
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@Current_Bal", billbal)
                cmd.Parameters.AddWithValue("@Credit", TextBox3.Text)
                cmd.Parameters.AddWithValue("@Bill_Date", Today.Date)
                cmd.Parameters.AddWithValue("@Balance", lblcbal.Text)
                cmd.Parameters.AddWithValue("@ID", lblid.Text)
                cmd.Parameters.AddWithValue("@Business", TextBox5.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                dr.Close()
                cn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows products whose name contains stext in DataGridView2. A purely numeric stext returns at
    ''' once without touching either grid.
    ''' </summary>
    Public Sub Search()
        Dim dtbl As New DataTable
        Dim catlist As New List(Of String)
        Dim value As New Object
        Dim containsData As Boolean

        Try

            If IsNumeric(stext) Then
                Exit Sub
            End If

            ' The salesman's categories decide the path. With none, one product search runs; with
            ' one or more, a search runs per category and the rows are appended together.
            sqlstr = "Select [Category] from [Cust_Cate] where Salesman =@user"
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@user", If(uuser, String.Empty))
            Connection()
            dr = cmd.ExecuteReader
            While dr.Read()
                value = dr("Category").ToString()
                catlist.Add(value)

            End While
            dr.Close()
            cmd.Dispose()

            If catlist.Count = 0 Then
                ' Each named branch reads its own stock column (Qty1, Qty2 or Qty3), and any other
                ' label reads Qty and can search Bill_Hold when chktrd is checked. Scheme with
                ' retail price is tested before scheme with wholesale, so it wins when both price
                ' flags are set.
                If Frmmain.lblbranch.Text = "Branch1" Then
                    If schem And rprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Schem],[Qty1],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                    ElseIf schem And wprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Schem],[Qty1],[w_price] from [Product] where Product like '%' + @stext + '%'"
                    ElseIf wprice Then
                        ' Selecting Batch_No twice yields seven columns, like the
                        ' scheme-plus-retail query, so stock and price sit at indexes 5 and 6
                        ' instead of 4 and 5.
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Batch_No],[Qty1],[w_price] from [Product] where Product like '%' + @stext + '%'"
                    Else
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Qty1],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                    End If
                ElseIf Frmmain.lblbranch.Text = "Branch2" Then
                    If schem And rprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Schem],[Qty2],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                    ElseIf schem And wprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Schem],[Qty2],[w_price] from [Product] where Product like '%' + @stext + '%'"
                    ElseIf wprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Batch_No],[Qty2],[w_price] from [Product] where Product like '%' + @stext + '%'"
                    Else
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Qty2],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                    End If
                ElseIf Frmmain.lblbranch.Text = "Branch3" Then
                    If schem And rprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Schem],[Qty3],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                    ElseIf schem And wprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Schem],[Qty3],[w_price] from [Product] where Product like '%' + @stext + '%'"
                    ElseIf wprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Batch_No],[Qty3],[w_price] from [Product] where Product like '%' + @stext + '%'"
                    Else
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Qty3],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                    End If
                Else
                    If chktrd.Checked Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Schem],[Qty],[R_Price] from [Bill_Hold] where Product like '%' + @stext + '%'"
                    ElseIf schem And rprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Schem],[Qty],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                    ElseIf schem And wprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Schem],[Qty],[w_price] from [Product] where Product like '%' + @stext + '%'"
                    ElseIf wprice Then
                        ' Autos takes precedence over ph_bill; both return six columns with retail
                        ' price, Autos replacing Category and Batch_No with Description and Ol_Wr.
                        If Autos Then
                            sqlstr = "Select [BCode],[Product],[Description],[Ol_Wr],[Qty],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                        ElseIf ph_bill Then
                            sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Qty],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                        Else
                            sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Batch_No],[Qty],[w_price] from [Product] where Product like '%' + @stext + '%'"
                        End If
                    Else
                        If Autos Then
                            sqlstr = "Select [BCode],[Product],[Description],[Ol_Wr],[Qty],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                        ElseIf ph_bill Then
                            sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Qty],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                        Else
                            sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Qty],[R_Price] from [Product] where Product like '%' + @stext + '%'"
                        End If

                    End If

                End If

                ' An empty stext hides the lookup grid and removes its current row. If
                ' DataGridView2 has no current row, CurrentRow is Nothing and the error goes to
                ' the Catch below.
                If stext.ToString <> "" Then
                    DataGridView2.Visible = True
                    DataGridView2.Select()
                Else
                    DataGridView2.Visible = False
                    DataGridView2.Rows.RemoveAt(DataGridView2.CurrentRow.Index)

                End If
                cmd = New SqlCommand(sqlstr, cn)
                cmd.Parameters.AddWithValue("@stext", stext)
                Connection()
                ' A reader probes for a match before the adapter runs the same query again into
                ' dtbl. With no match, the code cell of the current item row is cleared, and the
                ' last item row is scrolled to and selected for new input.
                dr = cmd.ExecuteReader
                dr.Read()
                If dr.HasRows() = False Then
                    DataGridView1.Focus()
                    DataGridView1.CurrentRow.Cells(0).Value = String.Empty
                    DataGridView2.Visible = False
                    DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True
                    cmd.Dispose()
                    dr.Close()
                    cn.Close()
                    Exit Sub
                Else


                dr.Close()
                adp = New SqlDataAdapter(sqlstr, cn)
                ' The adapter builds its own command from sqlstr, so it needs its own @stext
                ' parameter.
                adp.SelectCommand.Parameters.AddWithValue("@stext", stext)
                adp.Fill(dtbl)
                    DataGridView2.DataSource = dtbl
                    ' In a six-column result, index 4 is stock (centered) and 5 is price
                    ' (right-aligned). In a seven-column result, index 4 is Schem or the repeated
                    ' Batch_No and 5 is stock. Column 2 keeps its default weight.
                    DataGridView2.Columns(0).FillWeight = 85
                    DataGridView2.Columns(1).FillWeight = 200
                    DataGridView2.Columns(3).FillWeight = 70
                    DataGridView2.Columns(4).FillWeight = 45
                DataGridView2.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    DataGridView2.Columns(5).FillWeight = 50
                DataGridView2.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                adp.Dispose()
                End If
            Else

                ' A branch shows its own stock column, Qty1 to Qty3, as the search without
                ' categories does.
                Dim bqty As String = "[Qty]"
                If Frmmain.lblbranch.Text = "Branch1" Then bqty = "[Qty1]"
                If Frmmain.lblbranch.Text = "Branch2" Then bqty = "[Qty2]"
                If Frmmain.lblbranch.Text = "Branch3" Then bqty = "[Qty3]"
                ' Every category fills the same dtbl, so Fill appends rows and the grid ends up
                ' listing matches from all categories; rebinding DataSource on each pass refreshes
                ' the grid.
                For Each item As Object In catlist

                    ' Bill_Hold is searched only when the branch column is Qty, which matches the
                    ' path without categories.
                    If chktrd.Checked And bqty = "[Qty]" Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Schem],[Qty],[R_Price] from [Bill_Hold] where Product like '%' + @stext + '%' and Category=@cat"
                    ElseIf schem And rprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Schem]," & bqty & ",[R_Price] from [Product] where Product like '%' + @stext + '%' and Category=@cat"
                    ElseIf schem And wprice Then
                        sqlstr = "Select [BCode],[Product],[Category],[Schem]," & bqty & ",[w_price] from [Product] where Product like '%' + @stext + '%' and Category=@cat"
                    ElseIf wprice Then
                        If Autos Then
                            sqlstr = "Select [BCode],[Product],[Description],[Ol_Wr]," & bqty & ",[R_Price] from [Product] where Product like '%' + @stext + '%' and Category=@cat"
                        ElseIf ph_bill Then
                            sqlstr = "Select [BCode],[Product],[Category],[Batch_No]," & bqty & ",[R_Price] from [Product] where Product like '%' + @stext + '%' and Category=@cat"
                        Else
                            sqlstr = "Select [BCode],[Product],[Category],[Batch_No],[Batch_No]," & bqty & ",[w_price] from [Product] where Product like '%' + @stext + '%' and Category=@cat"
                        End If
                    Else
                        If Autos Then
                            sqlstr = "Select [BCode],[Product],[Description],[Ol_Wr]," & bqty & ",[R_Price] from [Product] where Product like '%' + @stext + '%' and Category=@cat"
                        ElseIf ph_bill Then
                            sqlstr = "Select [BCode],[Product],[Category],[Batch_No]," & bqty & ",[R_Price] from [Product] where Product like '%' + @stext + '%' and Category=@cat"
                        Else
                            sqlstr = "Select [BCode],[Product],[Category],[Batch_No]," & bqty & ",[R_Price] from [Product] where Product like '%' + @stext + '%' and Category=@cat"
                        End If
                    End If
                    If stext.ToString <> "" Then
                        DataGridView2.Visible = True
                        DataGridView2.Select()
                    Else
                        DataGridView2.Visible = False
                        DataGridView2.Rows.RemoveAt(DataGridView2.CurrentRow.Index)
                    End If

                    cmd = New SqlCommand(sqlstr, cn)
                    cmd.Parameters.AddWithValue("@stext", stext)
                    cmd.Parameters.AddWithValue("@cat", item)
                    dr = cmd.ExecuteReader
                        dr.Read()
                        ' containsData is set when the probe finds no rows, which skips the fill.
                        ' It is reset at the end of each pass, so one empty category does not
                        ' block the next.
                        If dr.HasRows() = False Then
                            containsData = True
                        End If
                        cmd.Dispose()
                        dr.Close()
                    If containsData = False Then


                        adp = New SqlDataAdapter(sqlstr, cn)
                        adp.SelectCommand.Parameters.AddWithValue("@stext", stext)
                        adp.SelectCommand.Parameters.AddWithValue("@cat", item)
                            adp.Fill(dtbl)
                        DataGridView2.DataSource = dtbl
                        DataGridView2.Columns(0).FillWeight = 85
                        DataGridView2.Columns(1).FillWeight = 200
                        DataGridView2.Columns(3).FillWeight = 70
                        DataGridView2.Columns(4).FillWeight = 45
                        DataGridView2.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        DataGridView2.Columns(5).FillWeight = 50
                        DataGridView2.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        adp.Dispose()
                    End If

                    containsData = False
                Next
                ' An empty dtbl is handled only after every category has been tried, and it resets
                ' the item grid in the same way as the path without categories.
                If dtbl.Rows.Count = 0 Then
                    DataGridView1.Focus()
                    DataGridView1.CurrentRow.Cells(0).Value = String.Empty
                    DataGridView2.Visible = False
                    DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True
                End If

            End If
            cn.Close()
        Catch ex As Exception
            ' Any error hides the lookup grid and moves the selection to the last item row.
            DataGridView2.Visible = False
            cn.Close()
            DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Selected = True
        End Try
    End Sub

    ''' <summary>
    ''' Colors only the first item row whose code cell equals stext and whose column-1 value is
    ''' above 1, then stops; a value of 2 colors the row and 1 does not. Rows colored earlier are
    ''' not reset, and errors inside the loop do not stop it.
    ''' </summary>
    Private Sub HighlightDup()
        Dim rowcount As Integer
        rowcount = DataGridView1.Rows.Count
        For Each row As DataGridViewRow In DataGridView1.Rows
            On Error Resume Next
            If Convert.ToString(row.Cells(0).Value) = stext AndAlso Val(Convert.ToString(row.Cells(1).Value)) > 1 Then
                row.DefaultCellStyle.BackColor = Color.PaleTurquoise
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads each Temp_Bill row of the current user into a digitalinvoice_item, appends it to the
    ''' form-level dglist, and returns a copy. The caller must clear dglist first, or items from
    ''' earlier calls are returned again. The Saletype field keeps the last row's value.
    ''' </summary>
    Friend Function Digital_InvItems() As List(Of digitalinvoice_item)
        sqlstr = "Select * from [Temp_Bill] where User_name =@uname"
        cmd = New SqlCommand(sqlstr, cn)
        cmd.Parameters.AddWithValue("@uname", If(uname, String.Empty))
        Connection()
        dr = cmd.ExecuteReader

        While dr.Read
            Saletype = dr("Sale_Type").ToString
            dig_objItem = New digitalinvoice_item()
            dig_objItem.hsCode = dr("PCTCode").ToString()
            dig_objItem.productDescription = dr("Product").ToString()
            ' The rate is sent as text, so GSTP 18 becomes "18%".
            dig_objItem.rate = dr("GSTP") & "%"
            dig_objItem.uoM = dr("Q_W").ToString()
            ' CInt uses banker's rounding on fractional quantities, so 2.5 becomes 2.
            dig_objItem.quantity = CInt(dr("Qty"))

            ' Format with "#.00" rounds to two decimals as text and CDbl turns it back into a
            ' number, so 1234.567 becomes 1234.57.
            dig_objItem.totalValues = CDbl(Format(dr("sTotal"), "#.00"))

            ' For "3rd Schedule Goods", the value excluding tax is Qty times S_Price and the
            ' retail-price field is Qty times Disc_Rate. Otherwise the value uses Disc_Rate and
            ' the retail field is 0. For example, Qty 3, S_Price 100 and Disc_Rate 118 give 300
            ' and 354, or 354 and 0.
            dig_objItem.valueSalesExcludingST = CDbl(Format(IIf(Saletype = "3rd Schedule Goods", (Val(dr("Qty")) * dr("S_Price")), (Val(dr("Qty")) * dr("Disc_Rate"))), "#.00"))
            dig_objItem.fixedNotifiedValueOrRetailPrice = CDbl(Format(IIf(Saletype = "3rd Schedule Goods", (Val(dr("Qty")) * dr("Disc_Rate")), 0), "#.00"))

            dig_objItem.salesTaxApplicable = CDbl(Format(dr("GST"), "#.00"))
            ' Withheld tax, extra tax and FED always go out as zero, with extraTax sent as a
            ' string.
            dig_objItem.salesTaxWithheldAtSource = 0
            dig_objItem.extraTax = "0"
            dig_objItem.furtherTax = CDbl(Format(dr("Fur_Tax"), "#.00"))
            dig_objItem.sroScheduleNo = dr("SRO_ScheduleNo").ToString()
            dig_objItem.fedPayable = 0
            dig_objItem.discount = CDbl(Format(dr("Discount"), "#.00"))
            dig_objItem.saleType = Saletype
            dig_objItem.sroItemSerialNo = dr("SRO_SerialNo").ToString()

            dglist.Add(dig_objItem)
        End While
        cmd.Dispose()
        dr.Close()
        cn.Close()


        Dim Invoice_items As List(Of digitalinvoice_item)
        ' Returns a separate list so the caller's items stay as they are when dglist is cleared on
        ' the next invoice.
        Invoice_items = New List(Of digitalinvoice_item)(dglist)

        Return Invoice_items
    End Function

    ''' <summary>
    ''' Posts the current user's bill as a digital invoice. On success it stores the returned number
    ''' in ToolStripfbr and sets fbrsc. A failure status shows the response body, and an exception
    ''' shows the body if one was read, otherwise the exception message.
    ''' </summary>
    Public Sub Digital_invoice_data()

        Dim dg_reg As String
        Dim dg_InvSQL As String
        Dim invdate As String = Format(Date.Today, "yyyy-MM-dd")
        Dim response As String = String.Empty
        Dim buyer_prov As String

        ' An empty label or "Unregistered" counts as unregistered, and any other text counts as
        ' registered.
        If lblreg.Text = "" Or lblreg.Text = "Unregistered" Then
            dg_reg = "Unregistered"
        Else
            dg_reg = "Registered"
        End If

        ' A province of "-" or an empty one makes the buyer province Punjab.
        If lblprovince.Text = "-" Or lblprovince.Text = "" Then
            buyer_prov = "Punjab"
        Else
            buyer_prov = lblprovince.Text
        End If

        Try

            dg_InvSQL = "Select Sum([Qty]),Sum([R_Price] * [Qty]),Sum([GST]),Sum([Discount]) from [Temp_Bill] where User_name =@uname"
            cmd = New SqlCommand(dg_InvSQL, cn)
            cmd.Parameters.AddWithValue("@uname", If(uname, String.Empty))
            Connection()
            dr = cmd.ExecuteReader


            dr.Read()

            ' dglist must be empty before Digital_InvItems appends to it, or lines from earlier
            ' bills would be sent again.
            dglist.Clear()

            ' A Refund payment mode goes out as a debit note and every other mode as a sale
            ' invoice. An empty buyer NTN is replaced by the fixed value shown.
            Dim dg_objinvoice = New digital_invoice With {
                .invoiceType = IIf(cmbpaymode.Text = "Refund", "Debit Note", "Sale Invoice"),
                .invoiceDate = invdate,
                .sellerNTNCNIC = Frmmain.lblNTN.Text,
                .sellerBusinessName = Frmmain.lblbusiness.Text,
                .sellerProvince = Frmmain.lblprovince.Text,
                .sellerAddress = Frmmain.lbladdress.Text,
                .buyerNTNCNIC = IIf(lblcntn.Text = "", "1111111", lblcntn.Text),
                .buyerBusinessName = lblCName.Text,
                .buyerProvince = buyer_prov,
                    .buyerAddress = lblcadd.Text,
                .buyerRegistrationType = dg_reg,
                .invoiceRefNo = ""
            }
            ' The reader must be closed before Digital_InvItems, which reuses the shared cmd and
            ' dr on cn.
            cmd.Dispose()
            dr.Close()
            dg_objinvoice.items = Digital_InvItems()

            'Fetching to Json Via NewtonSoft
            Dim json_pay As String = Newtonsoft.Json.JsonConvert.SerializeObject(dg_objinvoice)

            ' Passing False omits the byte-order mark, so the body starts directly with the JSON.
            Dim js_UTF8 As New System.Text.UTF8Encoding(False)
            Dim contents = New StringContent(json_pay, js_UTF8, "application/json")

            ' The handler follows redirects, decompresses gzip or deflate replies, and bypasses
            ' proxies and cookies.
            Dim httpClientHandler As New HttpClientHandler
            httpClientHandler.AllowAutoRedirect = True
            httpClientHandler.UseCookies = False
            httpClientHandler.UseProxy = False
            httpClientHandler.AutomaticDecompression = System.Net.DecompressionMethods.GZip Or System.Net.DecompressionMethods.Deflate

            ' Disposing the client at the end of the Using also disposes the handler given to it.
            Using dg_Inv As New HttpClient(httpClientHandler)
            dg_Inv.DefaultRequestHeaders.Clear()
            dg_Inv.DefaultRequestHeaders.Add("User-Agent", "PostmanRuntime/7.28.4")
            dg_Inv.DefaultRequestHeaders.Add("Accept", "application/json")
            dg_Inv.DefaultRequestHeaders.Add("Cache-Control", "no-cache")
            dg_Inv.DefaultRequestHeaders.Add("Connection", "keep-alive")
            dg_Inv.DefaultRequestHeaders.Add("Accept-Encoding", "gzip, deflate")
            dg_Inv.DefaultRequestHeaders.Add("Host", "gw.fbr.gov.pk")

            ' token_key goes out as the bearer token on this request.
            dg_Inv.DefaultRequestHeaders.Authorization = New System.Net.Http.Headers.AuthenticationHeaderValue("Bearer", token_key)
            ' .Result and GetResult block the form's thread until the post and the body read
            ' finish, and any failure arrives as an exception in the Catch.
            Dim AuthResponse As HttpResponseMessage = dg_Inv.PostAsync("https://gw.fbr.gov.pk/di_data/v1/di/postinvoicedata", contents).Result

            ' The body is read before the status check so that both the failure message and the
            ' Catch can show it.
            response = AuthResponse.Content.ReadAsStringAsync().GetAwaiter().GetResult

            If AuthResponse.IsSuccessStatusCode Then
                Dim R_content As String = AuthResponse.Content.ReadAsStringAsync().GetAwaiter().GetResult()
                Dim jsonobject As JObject = JObject.Parse(R_content)
                ' If the success body has no invoiceNumber, the indexer returns Nothing and
                ' ToString throws. The Catch then shows the body, because response is already
                ' filled.
                Dim fbr_InvNo As String = jsonobject("invoiceNumber").ToString
                fbrsc = True
                ToolStripfbr.Text = fbr_InvNo

            Else
                MsgBox("FBR Invoice Err" & response, MsgBoxStyle.Exclamation)
            End If
            End Using

            cn.Close()

        Catch ex As Exception
            ' An empty response means the failure came before any body was read, so the exception
            ' message is shown instead.
            MsgBox(If(response = String.Empty, ex.Message, response), MsgBoxStyle.Critical)
        End Try


    End Sub

End Class
