' Builds and sends a fiscal invoice for the current user's bill, and fills the sales screen's
' product, category and delete-button grids. Fbrinv reads bill totals from Temp_Bill, then
' InvItems reads that user's rows and wraps each as an InvoiceItems. The invoice is posted as
' JSON, and the digits of the reply go into ToolStripfbr. Qrcode turns that number, or the local
' number in ToolStripStatusLabel8, into an image in imgqr, which Save_qrcode writes to disk. The
' methods share the form's cn, cmd, dr, sqlstr and ist fields.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports MessagingToolkit.Barcode
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json

Partial Public Class FF_POS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so that Handles clauses elsewhere in the class can attach
    ''' to their events.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtbal As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents txtcustomer As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BackMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowDealToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddDealItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Appends one InvoiceItems per Temp_Bill row of the current user to the shared ist list and
    ''' returns a copy of it. Rows already in ist stay in the result, so callers clear ist first, as
    ''' Fbrinv does.
    ''' </summary>
    Friend Function InvItems() As List(Of InvoiceItems)
        Dim sqlstr As String

        Dim v_IT_CODE As Integer = 1

        ' Cash gives 1 and Refund gives 3; any other mode, Card included, keeps the default of 1.
        If cmbpaymode.Text = "Cash" Then
            v_IT_CODE = 1
        ElseIf cmbpaymode.Text = "Refund" Then
            v_IT_CODE = 3
        End If
        sqlstr = "Select * from [Temp_Bill] where [User] =@user"
        cmd = New SqlClient.SqlCommand(sqlstr, cn)
        cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
        Connection()
        dr = cmd.ExecuteReader
        Do While dr.Read
            Dim objItem As New InvoiceItems()
            objItem.ItemCode = dr.Item("Code").ToString()
            objItem.ItemName = dr.Item("Product").ToString()
            objItem.PCTCode = "98012000"
            ' Convert.ToInt32 on a Decimal rounds half to even, so a QTY of 2.5 becomes 2 and 3.5
            ' becomes 4.
            objItem.Quantity = Convert.ToInt32(Convert.ToDecimal(dr.Item("QTY").ToString()))
            ' Uses the unrounded quantity, so R_Price 150 with Qty 2.5 gives a SaleValue of 375
            ' while Quantity reads 2.
            objItem.SaleValue = Convert.ToDouble(dr.Item("R_Price") * (Val(dr.Item("Qty"))))
            objItem.TaxCharged = Convert.ToDouble(dr.Item("GST"))
            objItem.TotalAmount = Convert.ToDouble(dr.Item("sTotal"))
            objItem.TaxRate = dr.Item("GSTP")
            objItem.InvoiceType = v_IT_CODE
            objItem.RefUSIN = ToolStripStatusLabel8.Text
            objItem.Discount = dr.Item("Discount")
            ist.Add(objItem)
        Loop
        cmd.Dispose()
        cn.Close()
        Dim lstobjItem As New List(Of InvoiceItems)(ist)
        Return lstobjItem
    End Function
    ''' <summary>
    ''' Maps the pay mode to an invoice type ty and payment mode p: Cash 1/1, Card 1/2, Refund 3/1,
    ''' anything else 1/1. It then builds the invoice header from Temp_Bill sums and posts it.
    ''' </summary>
    Sub Fbrinv()
        Dim ty As Integer = 1
        Dim p As Integer = 1
        If cmbpaymode.Text = "Cash" Then
            ty = 1
            p = 1
        ElseIf cmbpaymode.Text = "Card" Then
            ty = 1
            p = 2
        ElseIf cmbpaymode.Text = "Refund" Then
            ty = 3
            p = 1
        End If
        Try
            Dim sqlstr As String = "Select Sum([Qty]),Sum([R_Price] * [Qty]),Sum([GST]),Sum([Discount]) from [Temp_Bill] where [User] =@user"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@user", ToolStripuser.Text)
            Connection()
            dr = cmd.ExecuteReader

            ' The aggregate query returns exactly one row even when the user has no bill lines;
            ' the sums are then DBNull, and assigning them raises an error that reaches the Catch.
            dr.Read()
            ' Empties the shared list before InvItems fills it, so the invoice carries only this
            ' bill's items.
            ist.Clear()
            Dim objInvoice As New Invoice
            objInvoice.InvoiceNumber = String.Empty
            objInvoice.POSID = POS_ID
            objInvoice.InvoiceType = ty
            objInvoice.USIN = ToolStripStatusLabel8.Text
            objInvoice.DateTime = DateTime.Now
            objInvoice.BuyerNTN = ""
            objInvoice.BuyerName = txtcustomer.Text
            objInvoice.BuyerPhoneNumber = ""
            objInvoice.SaleType = "T1000018"
            objInvoice.TotalQuantity = dr.Item(0)
            objInvoice.TotalsaleValue = dr.Item(1)
            objInvoice.TotalTaxCharged = dr.Item(2)
            ' The bill amount comes from the on-screen total, not from the summed rows.
            objInvoice.TotalBillAmount = Val(txttotal.Text)
            objInvoice.FurtherTax = 0.0
            objInvoice.Discount = dr.Item(3)
            objInvoice.PaymentMode = p
            objInvoice.RefUSIN = ToolStripStatusLabel8.Text
            ' The command and connection are released here because InvItems reuses the same cmd,
            ' cn and dr fields.
            cmd.Dispose()
            cn.Close()
            objInvoice.Items = InvItems()

            Dim client = New System.Net.Http.HttpClient()
            Dim content = New System.Net.Http.StringContent(JsonConvert.SerializeObject(objInvoice), Encoding.UTF8, "application/json")
            ' .Result blocks the calling thread until the service answers. A non-success status
            ' leaves ToolStripfbr unchanged without any message.
            Dim response = client.PostAsync("http://localhost:8524/api/IMSFiscal/GetInvoiceNumberByModel", content).Result
            If response.IsSuccessStatusCode Then
                ToolStripfbr.Text = GetNumeric(response.Content.ReadAsStringAsync().Result)
                ' Drops the last three digits of the reply. For example, "12345ABC678" becomes
                ' "12345678" and then "12345". A reply with fewer than three digits makes Remove
                ' throw, which shows the same message as a failed connection.
                ToolStripfbr.Text = ToolStripfbr.Text.Remove(ToolStripfbr.Text.Length - 3)
            End If
        Catch ex As Exception
            ' Every error in building, sending or parsing the invoice ends here with one message.
            MsgBox("System is not integrated with FBR", MsgBoxStyle.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps only the characters that IsNumeric accepts, in their original order. An empty input
    ''' returns an empty string.
    ''' </summary>
    Public Function GetNumeric(ByVal value As String) As String
        Dim output As New StringBuilder
        Dim counter As Integer
        For counter = 0 To value.Length - 1
            If IsNumeric(value.Chars(counter)) = True Then
                output.Append(value.Chars(counter))
            End If
        Next
        Return output.ToString()
    End Function
    ''' <summary>
    ''' Renders the imgqr control at its current size to a PNG, deleting any existing file first.
    ''' Any failure is ignored, so nothing is saved.
    ''' </summary>
    Sub Save_qrcode()
        Try
            Dim bMap As New Bitmap(imgqr.Width, imgqr.Height)
            If System.IO.File.Exists("D:\pellaBex.Software\qrc.png") = True Then
                Kill("D:\pellaBex.Software\qrc.png")
            End If
            imgqr.DrawToBitmap(bMap, New Rectangle(0, 0, imgqr.Width, imgqr.Height))
            bMap.Save("D:\pellaBex.Software\qrc.png", System.Drawing.Imaging.ImageFormat.Png)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' When ufbr is True, the label and the encoded text are the fiscal number; otherwise both are
    ''' the local number in ToolStripStatusLabel8.
    ''' </summary>
    Sub Qrcode()
        Try
            Dim objEncoder = New BarcodeEncoder()
            objEncoder.BackColor = Color.White
            objEncoder.LabelFont = New Font("Arial", 7, FontStyle.Regular)
            objEncoder.IncludeLabel = True
            objEncoder.CustomLabel = IIf(ufbr = True, ToolStripfbr.Text, ToolStripStatusLabel8.Text)

            Dim bitMat As New Bitmap(objEncoder.Encode(MessagingToolkit.Barcode.BarcodeFormat.QRCode, IIf(ufbr = True, ToolStripfbr.Text, ToolStripStatusLabel8.Text)))
            imgqr.Image = bitMat
            ' Width and Height are set after Encode has already produced the bitmap, so they do
            ' not change the image shown.
            objEncoder.Width = 70
            objEncoder.Height = 70
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds a 5×5 grid of 25 test buttons placed 150 pixels apart. Each is 140 pixels wide, leaving
    ''' a 10 pixel gap, and the first starts at 150,150. No click handlers are attached.
    ''' </summary>
    Sub Auto_bnt()
        Dim rowcounter As Integer
        Dim colcounter As Integer
        For rowcounter = 1 To 5
            For colcounter = 1 To 5
                ' Create a new button
                Dim myButton As New Button
                ' Column then row number, so column 2, row 3 reads "Test Button 23".
                myButton.Text = "Test Button " & colcounter & rowcounter
                ' Place it at the appropriate location
                myButton.Location = New Point(150 * colcounter, 150 * rowcounter)
                ' Give it a size
                myButton.Size = New Size(140, 140)
                ' Add it to the form
                Me.Controls.Add(myButton)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Binds code, name and price, sorted by name, to DataGridView2. On any error it only closes
    ''' the connection, leaving the grid as it was.
    ''' </summary>
    Sub Load_Pro()
        Try
            Dim dtable As New DataTable
            sqlstr = "Select [Bcode],[Product],[R_Price] from [Product] Order by Product"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()

            dtable.Load(cmd.ExecuteReader)
            DataGridView2.DataSource = dtable.DefaultView
            cmd.Dispose()

            DataGridView2.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            cn.Close()
            ' Column indexes follow the SELECT order: Bcode, Product, R_Price. Renaming or
            ' reordering fields in the query shifts these settings.
            DataGridView2.Columns(0).FillWeight = 25
            DataGridView2.Columns(2).FillWeight = 40
            DataGridView2.Columns(0).HeaderText = "Code"
            DataGridView2.Columns(1).HeaderText = "Items"
            DataGridView2.Columns(2).HeaderText = "Rate"
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Binds the category list to DataGridView1 as a single column headed "Menu", closing the
    ''' connection on any error.
    ''' </summary>
    Sub Load_cate()
        Try
            Dim dtable As New DataTable
            sqlstr = "Select [Category] from [Product_Cate]"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()

            dtable.Load(cmd.ExecuteReader)
            DataGridView1.DataSource = dtable.DefaultView
            cmd.Dispose()

            DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            cn.Close()
            DataGridView1.Columns(0).HeaderText = "Menu"
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Adds a "Del" button column to DataGridView3 that shows the same text in every row.
    ''' </summary>
    Sub Add_btn()
        Try
            Dim ts1 As New DataGridViewButtonColumn
            ts1.Name = "Del"
            ts1.Text = "Del"
            ts1.UseColumnTextForButtonValue = True
            ' Insert at index 4 needs the grid to already have at least four columns; otherwise it
            ' throws and the empty Catch leaves the grid without the column.
            DataGridView3.Columns.Insert(4, ts1)
            ts1.FillWeight = 30
            ts1.DefaultCellStyle.BackColor = Color.Crimson
            ts1.DefaultCellStyle.SelectionBackColor = Color.Blue
        Catch ex As Exception
        End Try
    End Sub

End Class
