' Shows the point-of-sale reports in one ReportViewer. Each public method points the viewer at an
' .rdlc file in the Report folder beside the executable, fills its parameters from controls on
' other forms, queries SQL tables through adp and cn, and binds the results as named data sources.
' The caller picks the report by choosing which method to call, and for Stock_Pur sets
' dp_stock_prt first. The methods share sqlstr, adp and cn, so they are meant to run one at a
' time. Each method catches any error, shows its message and closes cn.
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPOSReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the query text of whichever report method ran last; each method overwrites it before
    ''' building its adapter.
    ''' </summary>
    Dim sqlstr As String
    ''' <summary>
    ''' Public flags and an amount that other forms can set on this instance before calling a report
    ''' method.
    ''' </summary>
    Public b_summary, dup_a4, dup_thrml, p_stock, c_ac, salesrpt, dup_a5, s_close As Boolean
    Public sm_amount As Double
    ''' <summary>
    ''' dp_stock_prt decides in Stock_Pur whether a saved purchase picked in the supplier ledger is
    ''' printed (True) or the Temp_Stock rows for the current user (False).
    ''' </summary>
    Public dp_stock_prt, b_mode As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSReceipt))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Nothing
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "pellaBex.Net.fbrReceipt.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(1, 4, 3, 4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1149, 838)
        Me.ReportViewer1.TabIndex = 0
        '
        'frmPOSReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1149, 838)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPOSReceipt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "pellaBex.Net [POS Receipt]"
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Docked to fill the form; each public method below sets its LocalReport.ReportPath to a file
    ''' read at run time.
    ''' </summary>
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer

    ''' <summary>
    ''' Builds the day-closing report for one counter. Every amount parameter is copied as text
    ''' straight from FrmClosing's boxes, so the report shows whatever those boxes hold, and four
    ''' tables are queried over the same counter and date range.
    ''' </summary>
    Public Sub Close_Sale()
        Try

            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Daily_Sale_Closing.rdlc"

            ' Parameter names must match those declared in Daily_Sale_Closing.rdlc; SetParameters
            ' throws for a name the report does not declare, and the catch then shows that
            ' message.
            Dim rp1 As New ReportParameter("BName", Frmmain.lblbusiness.Text)
            Dim rp5 As New ReportParameter("subj", FrmClosing.ComboBox1.Text & "(Day Closing Report)")
            ReportViewer1.LocalReport.SetParameters(rp1)
            ReportViewer1.LocalReport.SetParameters(rp5)

            Dim rpa4 As New ReportParameter("cashsale", FrmClosing.TextBox1.Text)
            ReportViewer1.LocalReport.SetParameters(rpa4)
            Dim rp10 As New ReportParameter("bank", FrmClosing.txtbank.Text)
            ReportViewer1.LocalReport.SetParameters(rp10)
            Dim rpa5 As New ReportParameter("easypaisa", FrmClosing.txteasypaisa.Text)
            ReportViewer1.LocalReport.SetParameters(rpa5)
            Dim rpa6 As New ReportParameter("totalcash", FrmClosing.txttotal.Text)
            ReportViewer1.LocalReport.SetParameters(rpa6)
            Dim rp11 As New ReportParameter("expense", FrmClosing.txtexpense.Text)
            ReportViewer1.LocalReport.SetParameters(rp11)
            Dim rp12 As New ReportParameter("supplier", FrmClosing.txtsupplier.Text)
            ReportViewer1.LocalReport.SetParameters(rp12)
            Dim rp13 As New ReportParameter("recovery", FrmClosing.txtrecovery.Text)
            ReportViewer1.LocalReport.SetParameters(rp13)
            Dim rp14 As New ReportParameter("online", FrmClosing.txtonline.Text)
            ReportViewer1.LocalReport.SetParameters(rp14)
            Dim rp15 As New ReportParameter("refund", FrmClosing.txtrefund.Text)
            ReportViewer1.LocalReport.SetParameters(rp15)
            Dim rp16 As New ReportParameter("handcash", FrmClosing.txthandcash.Text)
            ReportViewer1.LocalReport.SetParameters(rp16)
            Dim rp17 As New ReportParameter("credit", FrmClosing.txtcredit.Text)
            ReportViewer1.LocalReport.SetParameters(rp17)
            Dim rp18 As New ReportParameter("online", FrmClosing.txtonline.Text)
            ReportViewer1.LocalReport.SetParameters(rp18)
            Dim rp19 As New ReportParameter("loan", FrmClosing.txtloan.Text)
            ReportViewer1.LocalReport.SetParameters(rp19)
            Dim rp20 As New ReportParameter("depist", FrmClosing.txtdeposit.Text)
            ReportViewer1.LocalReport.SetParameters(rp20)

            ' The header shows the range from DateTimePicker2 to DateTimePicker3, and all four
            ' queries below filter on that same range.
            Dim rp6 As New ReportParameter("cdate", "Close Date: " & FrmClosing.DateTimePicker2.Value.ToShortDateString & " - " & FrmClosing.DateTimePicker3.Value.ToShortDateString)
            ReportViewer1.LocalReport.SetParameters(rp6)

            ' Each DataSet is filled separately and bound under its own name, DataSet1 to
            ' DataSet4, which must match the dataset names in the report definition.
            Dim dtr1, dtr2, dtr3, dtr4 As New DataSet

            ' Both ends of the range are inclusive. With days 1 to 3 picked, Sale_Date matches
            ' from midnight of day 1 through midnight of day 3, so a row stamped 10:00 on day 3 is
            ' left out unless the column stores dates without a time.
            sqlstr = "Select * from [Sales_rec] where counter =@counter and Sale_Date >=@date and Sale_Date <=@todate  Order by B_No, Counter"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@counter", FrmClosing.lblcounter.Text)
            ' The dates are sent as date values.
            adp.SelectCommand.Parameters.AddWithValue("@date", FrmClosing.DateTimePicker2.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@todate", FrmClosing.DateTimePicker3.Value.Date)
            ' Connection() is called only before this first fill; the three later fills reuse cn
            ' as it is left here.
            Connection()
            adp.Fill(dtr1)
            ' Clear runs only here, so the designer's empty DataSet1 source is removed and the
            ' next three Adds accumulate instead of replacing one another.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dtr1.Tables(0)))
            ReportViewer1.RefreshReport()
            adp.Dispose()

            sqlstr = "Select * from [Cash_trans] where counter =@counter and Date >=@date and Date <=@todate"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@counter", FrmClosing.lblcounter.Text)
            adp.SelectCommand.Parameters.AddWithValue("@date", FrmClosing.DateTimePicker2.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@todate", FrmClosing.DateTimePicker3.Value.Date)
            adp.Fill(dtr2)
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", dtr2.Tables(0)))
            ReportViewer1.RefreshReport()
            adp.Dispose()

            sqlstr = "Select * from [Customer_Acc] where Counter =@counter and Date >=@date and Date <=@todate"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@counter", FrmClosing.lblcounter.Text)
            adp.SelectCommand.Parameters.AddWithValue("@date", FrmClosing.DateTimePicker2.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@todate", FrmClosing.DateTimePicker3.Value.Date)
            adp.Fill(dtr3)
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet3", dtr3.Tables(0)))
            ReportViewer1.RefreshReport()
            adp.Dispose()

            sqlstr = "Select * from [Supplier_Acc] where Counter =@counter and Date >=@date and Date <=@todate"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@counter", FrmClosing.lblcounter.Text)
            adp.SelectCommand.Parameters.AddWithValue("@date", FrmClosing.DateTimePicker2.Value.Date)
            adp.SelectCommand.Parameters.AddWithValue("@todate", FrmClosing.DateTimePicker3.Value.Date)
            adp.Fill(dtr4)
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet4", dtr4.Tables(0)))
            ReportViewer1.RefreshReport()
            adp.Dispose()

            cn.Close()

        Catch ex As Exception
            ' Any failure, such as a missing .rdlc file, an unknown parameter name or a database
            ' error, ends here with only a message box; cn is closed in case the failure came
            ' after it was opened.
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Prints the thermal sales report for the user shown on FrmPOS. The header date and time come
    ''' from the clock, while the rows are chosen by DateTimePicker1 on FrmClosing, so the two
    ''' differ if that picker is not set to today.
    ''' </summary>
    Public Sub Sales_report()
        Try

            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Sales_rpt_thrml.rdlc"


            Dim rp1 As New ReportParameter("param1", Frmmain.lblbusiness.Text)
            Dim rp2 As New ReportParameter("param2", Frmmain.lbladdress.Text & " " & Frmmain.lblcontact.Text)
            Dim rp4 As New ReportParameter("param4", FrmPOS.ToolStripuser.Text)
            Dim rp6 As New ReportParameter("param6", "Date: " & Today.Date.ToShortDateString)
            Dim rp7 As New ReportParameter("counter", FrmPOS.ToolStripcounter.Text)
            Dim rp8 As New ReportParameter("time", TimeOfDay.ToShortTimeString)
            ReportViewer1.LocalReport.SetParameters(rp1)
            ReportViewer1.LocalReport.SetParameters(rp2)
            ReportViewer1.LocalReport.SetParameters(rp4)
            ReportViewer1.LocalReport.SetParameters(rp6)
            ReportViewer1.LocalReport.SetParameters(rp7)
            ReportViewer1.LocalReport.SetParameters(rp8)

            Dim tmp_rec As New DataSet

            ' Sale_Date is compared for equality with a midnight value, so with a datetime column
            ' only rows stamped exactly at midnight of that day are returned.
            sqlstr = "Select * from [Sales_Detail] where User_name =@user and Sale_Date =@date"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", FrmPOS.ToolStripuser.Text)
            adp.SelectCommand.Parameters.AddWithValue("@date", FrmClosing.DateTimePicker1.Value.Date)
            Connection()
            adp.Fill(tmp_rec)

            ' Clearing first drops any sources an earlier report left on this viewer, so DataSet1
            ' is bound to this query alone.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", tmp_rec.Tables(0)))

            ReportViewer1.RefreshReport()
            adp.Dispose()

            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Prints the closing slip with the same header parameters as Sales_report, taking the user's
    ''' Close_ac rows for the date in FrmClosing.DateTimePicker1.
    ''' </summary>
    Public Sub Close_ac()
        Try

            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Close_slip.rdlc"


            Dim rp1 As New ReportParameter("param1", Frmmain.lblbusiness.Text)
            Dim rp2 As New ReportParameter("param2", Frmmain.lbladdress.Text & " " & Frmmain.lblcontact.Text)
            Dim rp4 As New ReportParameter("param4", FrmPOS.ToolStripuser.Text)
            Dim rp6 As New ReportParameter("param6", "Date: " & Today.Date.ToShortDateString)
            Dim rp7 As New ReportParameter("counter", FrmPOS.ToolStripcounter.Text)
            Dim rp8 As New ReportParameter("time", TimeOfDay.ToShortTimeString)
            ReportViewer1.LocalReport.SetParameters(rp1)
            ReportViewer1.LocalReport.SetParameters(rp2)
            ReportViewer1.LocalReport.SetParameters(rp4)
            ReportViewer1.LocalReport.SetParameters(rp6)
            ReportViewer1.LocalReport.SetParameters(rp7)
            ReportViewer1.LocalReport.SetParameters(rp8)

            Dim tmp_rec As New DataSet

            sqlstr = "Select * from [Close_ac] where User_name =@user and Close_Date =@date"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            adp.SelectCommand.Parameters.AddWithValue("@user", FrmPOS.ToolStripuser.Text)
            adp.SelectCommand.Parameters.AddWithValue("@date", FrmClosing.DateTimePicker1.Value.Date)
            Connection()
            adp.Fill(tmp_rec)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", tmp_rec.Tables(0)))

            ReportViewer1.RefreshReport()
            adp.Dispose()

            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Prints a purchase bill in one of two modes set by dp_stock_prt: True reprints a saved
    ''' invoice selected in the supplier ledger grids, False prints the Temp_Stock rows for uname
    ''' with header values from FrmProd.
    ''' </summary>
    Public Sub Stock_Pur()
        Try

            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\Pur_Bill.rdlc"


            Dim rp1 As New ReportParameter("param1", Frmmain.lblbusiness.Text)
            Dim rp2 As New ReportParameter("param2", Frmmain.lbladdress.Text & " " & Frmmain.lblcontact.Text)
            Dim rp3, rp4 As ReportParameter
            If dp_stock_prt = True Then

                ' Cell 6 of the selected row in DataGridView2 gives the invoice and cell 1 of
                ' DataGridView1 gives the supplier; the same cells feed the query below, so the
                ' header and the rows describe the same purchase. If either grid has no current
                ' row, the access throws and the catch shows the message instead of a report.
                rp3 = New ReportParameter("param3", FrmSupplier_legder.DataGridView2.CurrentRow.Cells(6).Value.ToString)
                Dim rp5 As New ReportParameter("param6", "Date: " & FrmSupplier_legder.DataGridView2.CurrentRow.Cells(2).Value.ToString)
                Dim rp6 As New ReportParameter("param7", FrmSupplier_legder.DataGridView1.CurrentRow.Cells(1).Value.ToString)


                ReportViewer1.LocalReport.SetParameters(rp5)
                ReportViewer1.LocalReport.SetParameters(rp6)
                ReportViewer1.LocalReport.SetParameters(rp3)
            Else
                ' In this mode the invoice and supplier headers come from FrmProd's TextBox16 and
                ' ComboBox4, and the date is today's.
                rp3 = New ReportParameter("param3", FrmProd.TextBox16.Text)
                Dim rp5 As New ReportParameter("param6", "Date: " & Today.Date.ToShortDateString)
                Dim rp6 As New ReportParameter("param7", FrmProd.ComboBox4.Text)


                ReportViewer1.LocalReport.SetParameters(rp5)
                ReportViewer1.LocalReport.SetParameters(rp6)
                ReportViewer1.LocalReport.SetParameters(rp3)


            End If

            rp4 = New ReportParameter("param4", uname)
            ReportViewer1.LocalReport.SetParameters(rp1)
            ReportViewer1.LocalReport.SetParameters(rp2)
            ReportViewer1.LocalReport.SetParameters(rp4)
            dr.Close()
            Dim tmp_rec As New DataSet
            ' The two modes read different tables: Product_rec is filtered by invoice and
            ' supplier, Temp_Stock only by user name.
            If dp_stock_prt = True Then

                sqlstr = "Select * from [Product_rec] where Invoice =@invoice and Supplier =@supplier"
            Else
                sqlstr = "Select * from [Temp_Stock] where User_name =@user"
            End If
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            If dp_stock_prt = True Then
                adp.SelectCommand.Parameters.AddWithValue("@invoice", FrmSupplier_legder.DataGridView2.CurrentRow.Cells(6).Value.ToString)
                adp.SelectCommand.Parameters.AddWithValue("@supplier", FrmSupplier_legder.DataGridView1.CurrentRow.Cells(1).Value.ToString)
            Else
                ' A Nothing uname is sent as an empty string, because a parameter whose value is
                ' Nothing is not sent to SQL Server and the command then fails for a missing
                ' parameter; an empty name instead just matches rows with an empty User_name.
                adp.SelectCommand.Parameters.AddWithValue("@user", If(uname, String.Empty))
            End If
            Connection()
            adp.Fill(tmp_rec)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", tmp_rec.Tables(0)))

            ReportViewer1.RefreshReport()
            adp.Dispose()

            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Prints the sale summary from every row in the Print table, with no filter, headed by today's
    ''' date and the salesman chosen on FrmPOS.
    ''' </summary>
    Public Sub Bill_summary()
        Try


            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Report\sale_summary_rpt.rdlc"

            ' The pattern gives the abbreviated weekday, a two-digit day, the abbreviated month
            ' name and a four-digit year; the day and month names follow the current culture.
            Dim rp1 As New ReportParameter("date", Format(Date.Today, "ddd dd-MMM-yyyy"))
            Dim rp2 As New ReportParameter("salesman", "Salesman: " & FrmPOS.ComboBox1.Text)
            ReportViewer1.LocalReport.SetParameters(rp1)
            ReportViewer1.LocalReport.SetParameters(rp2)
            Dim dtr1 As New DataSet
            sqlstr = "Select * from [Print]"
            adp = New SqlClient.SqlDataAdapter(sqlstr, cn)
            Connection()
            adp.Fill(dtr1)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dtr1.Tables(0)))

            ReportViewer1.RefreshReport()
            adp.Dispose()


            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            cn.Close()
        End Try
    End Sub
End Class
