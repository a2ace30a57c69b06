Partial Class Frmmain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainMenu = New System.Windows.Forms.ToolStrip()
        Me.Data = New System.Windows.Forms.ToolStripDropDownButton()
        Me.POSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupplierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripadmin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tansaction = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DailyLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientLadgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupplierLadgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashInHandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddSROToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stock = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ReorderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockTakingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecipeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManufacturingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockIssueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Report = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DailySalesReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CounterWiseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DailyPurchaseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BillWiseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupplierWiseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesStatusCustomerWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesmanSalesStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GSTClientSalesListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DailyPrograssToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleReturnStockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranscationReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RawMaterialReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DailyRawMaterialIssueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RawMeterialSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMS = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BulkSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloudSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Password = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.barcode = New System.Windows.Forms.ToolStripButton()
        Me.Summary = New System.Windows.Forms.ToolStripButton()
        Me.Registration = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbllogo = New System.Windows.Forms.Label()
        Me.lblbusiness = New System.Windows.Forms.Label()
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.lblcontact = New System.Windows.Forms.Label()
        Me.lblNTN = New System.Windows.Forms.Label()
        Me.lblprovince = New System.Windows.Forms.Label()
        Me.lblbranch = New System.Windows.Forms.Label()
        Me.pic_status = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblscroll = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pic_status, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Data, Me.Tansaction, Me.Stock, Me.Report, Me.SMS, Me.Password, Me.ToolStripButton1, Me.barcode, Me.Summary, Me.Registration})
        Me.MainMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(1087, 22)
        Me.MainMenu.TabIndex = 0
        '
        'Data
        '
        Me.Data.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.POSToolStripMenuItem1, Me.CategoryToolStripMenuItem, Me.ProductToolStripMenuItem, Me.PreviewToolStripMenuItem, Me.ClientToolStripMenuItem, Me.SupplierToolStripMenuItem, Me.EmployeeToolStripMenuItem, Me.ToolStripadmin, Me.ExitToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.Data.Name = "Data"
        Me.Data.Text = "Data"
        '
        'POSToolStripMenuItem1
        '
        Me.POSToolStripMenuItem1.Name = "POSToolStripMenuItem1"
        Me.POSToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.POSToolStripMenuItem1.Text = "POS"
        '
        'CategoryToolStripMenuItem
        '
        Me.CategoryToolStripMenuItem.Name = "CategoryToolStripMenuItem"
        Me.CategoryToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CategoryToolStripMenuItem.Text = "Category"
        '
        'ProductToolStripMenuItem
        '
        Me.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem"
        Me.ProductToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ProductToolStripMenuItem.Text = "Product"
        '
        'PreviewToolStripMenuItem
        '
        Me.PreviewToolStripMenuItem.Name = "PreviewToolStripMenuItem"
        Me.PreviewToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PreviewToolStripMenuItem.Text = "Preview"
        '
        'ClientToolStripMenuItem
        '
        Me.ClientToolStripMenuItem.Name = "ClientToolStripMenuItem"
        Me.ClientToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ClientToolStripMenuItem.Text = "Client"
        '
        'SupplierToolStripMenuItem
        '
        Me.SupplierToolStripMenuItem.Name = "SupplierToolStripMenuItem"
        Me.SupplierToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SupplierToolStripMenuItem.Text = "Supplier"
        '
        'EmployeeToolStripMenuItem
        '
        Me.EmployeeToolStripMenuItem.Name = "EmployeeToolStripMenuItem"
        Me.EmployeeToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EmployeeToolStripMenuItem.Text = "Employee"
        '
        'ToolStripadmin
        '
        Me.ToolStripadmin.Name = "ToolStripadmin"
        Me.ToolStripadmin.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripadmin.Text = "Admin"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ExitToolStripMenuItem.Text = "Import Data"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'Tansaction
        '
        Me.Tansaction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DailyLogToolStripMenuItem, Me.ClientLadgerToolStripMenuItem, Me.SupplierLadgerToolStripMenuItem, Me.ToolStripMenuItem1, Me.BankLedgerToolStripMenuItem, Me.CashInHandToolStripMenuItem, Me.AddSROToolStripMenuItem})
        Me.Tansaction.Name = "Tansaction"
        Me.Tansaction.Text = "Transaction"
        '
        'DailyLogToolStripMenuItem
        '
        Me.DailyLogToolStripMenuItem.Name = "DailyLogToolStripMenuItem"
        Me.DailyLogToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DailyLogToolStripMenuItem.Text = "Daily Log"
        '
        'ClientLadgerToolStripMenuItem
        '
        Me.ClientLadgerToolStripMenuItem.Name = "ClientLadgerToolStripMenuItem"
        Me.ClientLadgerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ClientLadgerToolStripMenuItem.Text = "Client Ledger"
        '
        'SupplierLadgerToolStripMenuItem
        '
        Me.SupplierLadgerToolStripMenuItem.Name = "SupplierLadgerToolStripMenuItem"
        Me.SupplierLadgerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SupplierLadgerToolStripMenuItem.Text = "Supplier Ledger"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem1.Text = "Bank"
        '
        'BankLedgerToolStripMenuItem
        '
        Me.BankLedgerToolStripMenuItem.Name = "BankLedgerToolStripMenuItem"
        Me.BankLedgerToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BankLedgerToolStripMenuItem.Text = "Bank Ledger"
        '
        'CashInHandToolStripMenuItem
        '
        Me.CashInHandToolStripMenuItem.Name = "CashInHandToolStripMenuItem"
        Me.CashInHandToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CashInHandToolStripMenuItem.Text = "Cash In Hand"
        '
        'AddSROToolStripMenuItem
        '
        Me.AddSROToolStripMenuItem.Name = "AddSROToolStripMenuItem"
        Me.AddSROToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddSROToolStripMenuItem.Text = "Add SRO"
        '
        'Stock
        '
        Me.Stock.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReorderToolStripMenuItem, Me.CreateOrderToolStripMenuItem, Me.StockTakingToolStripMenuItem, Me.RecipeToolStripMenuItem, Me.ManufacturingToolStripMenuItem, Me.StockIssueToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.Stock.Name = "Stock"
        Me.Stock.Text = "Stock"
        '
        'ReorderToolStripMenuItem
        '
        Me.ReorderToolStripMenuItem.Name = "ReorderToolStripMenuItem"
        Me.ReorderToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ReorderToolStripMenuItem.Text = "Reorder"
        '
        'CreateOrderToolStripMenuItem
        '
        Me.CreateOrderToolStripMenuItem.Name = "CreateOrderToolStripMenuItem"
        Me.CreateOrderToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CreateOrderToolStripMenuItem.Text = "Create Order"
        '
        'StockTakingToolStripMenuItem
        '
        Me.StockTakingToolStripMenuItem.Name = "StockTakingToolStripMenuItem"
        Me.StockTakingToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.StockTakingToolStripMenuItem.Text = "Stock Taking"
        '
        'RecipeToolStripMenuItem
        '
        Me.RecipeToolStripMenuItem.Name = "RecipeToolStripMenuItem"
        Me.RecipeToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RecipeToolStripMenuItem.Text = "Recipe"
        '
        'ManufacturingToolStripMenuItem
        '
        Me.ManufacturingToolStripMenuItem.Name = "ManufacturingToolStripMenuItem"
        Me.ManufacturingToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ManufacturingToolStripMenuItem.Text = "Manufacturing"
        '
        'StockIssueToolStripMenuItem
        '
        Me.StockIssueToolStripMenuItem.Name = "StockIssueToolStripMenuItem"
        Me.StockIssueToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.StockIssueToolStripMenuItem.Text = "Stock Issue"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem2.Text = "Search Serial No"
        '
        'Report
        '
        Me.Report.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DailySalesReportToolStripMenuItem, Me.SalesReportToolStripMenuItem, Me.CounterWiseReportToolStripMenuItem, Me.DailyPurchaseReportToolStripMenuItem, Me.LogReportToolStripMenuItem, Me.BillWiseReportToolStripMenuItem, Me.SupplierWiseReportToolStripMenuItem, Me.ClientReportToolStripMenuItem1, Me.EmployeeReportToolStripMenuItem, Me.SalesStatusCustomerWiseToolStripMenuItem, Me.SalesmanSalesStatusToolStripMenuItem, Me.GSTClientSalesListToolStripMenuItem, Me.DailyPrograssToolStripMenuItem, Me.SaleReturnStockReportToolStripMenuItem, Me.StockReportToolStripMenuItem, Me.PurchaseReportToolStripMenuItem, Me.TransactionReportToolStripMenuItem, Me.TransactionReportToolStripMenuItem1, Me.TranscationReportToolStripMenuItem, Me.RawMaterialReportToolStripMenuItem, Me.DailyRawMaterialIssueToolStripMenuItem, Me.RawMeterialSummaryToolStripMenuItem, Me.SummaryReportToolStripMenuItem})
        Me.Report.Name = "Report"
        Me.Report.Text = "Report"
        '
        'DailySalesReportToolStripMenuItem
        '
        Me.DailySalesReportToolStripMenuItem.Name = "DailySalesReportToolStripMenuItem"
        Me.DailySalesReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DailySalesReportToolStripMenuItem.Text = "Daily Sales Report"
        '
        'SalesReportToolStripMenuItem
        '
        Me.SalesReportToolStripMenuItem.Name = "SalesReportToolStripMenuItem"
        Me.SalesReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SalesReportToolStripMenuItem.Text = "Sales Report"
        '
        'CounterWiseReportToolStripMenuItem
        '
        Me.CounterWiseReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem, Me.NoneToolStripMenuItem, Me.C1ToolStripMenuItem, Me.C2ToolStripMenuItem, Me.C3ToolStripMenuItem, Me.C4ToolStripMenuItem, Me.C5ToolStripMenuItem, Me.C6ToolStripMenuItem})
        Me.CounterWiseReportToolStripMenuItem.Name = "CounterWiseReportToolStripMenuItem"
        Me.CounterWiseReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CounterWiseReportToolStripMenuItem.Text = "Counter Wise Report"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AllToolStripMenuItem.Text = "All"
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        Me.NoneToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.NoneToolStripMenuItem.Text = "None"
        '
        'C1ToolStripMenuItem
        '
        Me.C1ToolStripMenuItem.Name = "C1ToolStripMenuItem"
        Me.C1ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.C1ToolStripMenuItem.Text = "C-1"
        '
        'C2ToolStripMenuItem
        '
        Me.C2ToolStripMenuItem.Name = "C2ToolStripMenuItem"
        Me.C2ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.C2ToolStripMenuItem.Text = "C-2"
        '
        'C3ToolStripMenuItem
        '
        Me.C3ToolStripMenuItem.Name = "C3ToolStripMenuItem"
        Me.C3ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.C3ToolStripMenuItem.Text = "C-3"
        '
        'C4ToolStripMenuItem
        '
        Me.C4ToolStripMenuItem.Name = "C4ToolStripMenuItem"
        Me.C4ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.C4ToolStripMenuItem.Text = "C-4"
        '
        'C5ToolStripMenuItem
        '
        Me.C5ToolStripMenuItem.Name = "C5ToolStripMenuItem"
        Me.C5ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.C5ToolStripMenuItem.Text = "C-5"
        '
        'C6ToolStripMenuItem
        '
        Me.C6ToolStripMenuItem.Name = "C6ToolStripMenuItem"
        Me.C6ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.C6ToolStripMenuItem.Text = "C-6"
        '
        'DailyPurchaseReportToolStripMenuItem
        '
        Me.DailyPurchaseReportToolStripMenuItem.Name = "DailyPurchaseReportToolStripMenuItem"
        Me.DailyPurchaseReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DailyPurchaseReportToolStripMenuItem.Text = "Daily Purchase Report"
        '
        'LogReportToolStripMenuItem
        '
        Me.LogReportToolStripMenuItem.Name = "LogReportToolStripMenuItem"
        Me.LogReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.LogReportToolStripMenuItem.Text = "Log Report"
        '
        'BillWiseReportToolStripMenuItem
        '
        Me.BillWiseReportToolStripMenuItem.Name = "BillWiseReportToolStripMenuItem"
        Me.BillWiseReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BillWiseReportToolStripMenuItem.Text = "Bill Wise Report"
        '
        'SupplierWiseReportToolStripMenuItem
        '
        Me.SupplierWiseReportToolStripMenuItem.Name = "SupplierWiseReportToolStripMenuItem"
        Me.SupplierWiseReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SupplierWiseReportToolStripMenuItem.Text = "Supplier Wise Report"
        '
        'ClientReportToolStripMenuItem1
        '
        Me.ClientReportToolStripMenuItem1.Name = "ClientReportToolStripMenuItem1"
        Me.ClientReportToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.ClientReportToolStripMenuItem1.Text = "Client Report"
        '
        'EmployeeReportToolStripMenuItem
        '
        Me.EmployeeReportToolStripMenuItem.Name = "EmployeeReportToolStripMenuItem"
        Me.EmployeeReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.EmployeeReportToolStripMenuItem.Text = "Employee Report"
        '
        'SalesStatusCustomerWiseToolStripMenuItem
        '
        Me.SalesStatusCustomerWiseToolStripMenuItem.Name = "SalesStatusCustomerWiseToolStripMenuItem"
        Me.SalesStatusCustomerWiseToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SalesStatusCustomerWiseToolStripMenuItem.Text = "Sales Status Customer Wise"
        '
        'SalesmanSalesStatusToolStripMenuItem
        '
        Me.SalesmanSalesStatusToolStripMenuItem.Name = "SalesmanSalesStatusToolStripMenuItem"
        Me.SalesmanSalesStatusToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SalesmanSalesStatusToolStripMenuItem.Text = "Salesman Sales Status"
        '
        'GSTClientSalesListToolStripMenuItem
        '
        Me.GSTClientSalesListToolStripMenuItem.Name = "GSTClientSalesListToolStripMenuItem"
        Me.GSTClientSalesListToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.GSTClientSalesListToolStripMenuItem.Text = "GST Client Sales List"
        '
        'DailyPrograssToolStripMenuItem
        '
        Me.DailyPrograssToolStripMenuItem.Name = "DailyPrograssToolStripMenuItem"
        Me.DailyPrograssToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DailyPrograssToolStripMenuItem.Text = "Daily Progress"
        '
        'SaleReturnStockReportToolStripMenuItem
        '
        Me.SaleReturnStockReportToolStripMenuItem.Name = "SaleReturnStockReportToolStripMenuItem"
        Me.SaleReturnStockReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SaleReturnStockReportToolStripMenuItem.Text = "Sale Return Stock Report"
        '
        'StockReportToolStripMenuItem
        '
        Me.StockReportToolStripMenuItem.Name = "StockReportToolStripMenuItem"
        Me.StockReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.StockReportToolStripMenuItem.Text = "Stock Report"
        '
        'PurchaseReportToolStripMenuItem
        '
        Me.PurchaseReportToolStripMenuItem.Name = "PurchaseReportToolStripMenuItem"
        Me.PurchaseReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PurchaseReportToolStripMenuItem.Text = "Purchase Report"
        '
        'TransactionReportToolStripMenuItem
        '
        Me.TransactionReportToolStripMenuItem.Name = "TransactionReportToolStripMenuItem"
        Me.TransactionReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.TransactionReportToolStripMenuItem.Text = "Stock Return Report"
        '
        'TransactionReportToolStripMenuItem1
        '
        Me.TransactionReportToolStripMenuItem1.Name = "TransactionReportToolStripMenuItem1"
        Me.TransactionReportToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.TransactionReportToolStripMenuItem1.Text = "Damage Report"
        '
        'TranscationReportToolStripMenuItem
        '
        Me.TranscationReportToolStripMenuItem.Name = "TranscationReportToolStripMenuItem"
        Me.TranscationReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.TranscationReportToolStripMenuItem.Text = "Expiry Report"
        '
        'RawMaterialReportToolStripMenuItem
        '
        Me.RawMaterialReportToolStripMenuItem.Name = "RawMaterialReportToolStripMenuItem"
        Me.RawMaterialReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RawMaterialReportToolStripMenuItem.Text = "Raw Material Report"
        '
        'DailyRawMaterialIssueToolStripMenuItem
        '
        Me.DailyRawMaterialIssueToolStripMenuItem.Name = "DailyRawMaterialIssueToolStripMenuItem"
        Me.DailyRawMaterialIssueToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DailyRawMaterialIssueToolStripMenuItem.Text = "Daily Raw Material Issue"
        '
        'RawMeterialSummaryToolStripMenuItem
        '
        Me.RawMeterialSummaryToolStripMenuItem.Name = "RawMeterialSummaryToolStripMenuItem"
        Me.RawMeterialSummaryToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RawMeterialSummaryToolStripMenuItem.Text = "Raw Material Summary"
        '
        'SummaryReportToolStripMenuItem
        '
        Me.SummaryReportToolStripMenuItem.Name = "SummaryReportToolStripMenuItem"
        Me.SummaryReportToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SummaryReportToolStripMenuItem.Text = "Summary Report"
        '
        'SMS
        '
        Me.SMS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BulkSMSToolStripMenuItem, Me.CloudSettingsToolStripMenuItem})
        Me.SMS.Name = "SMS"
        Me.SMS.Text = "SMS"
        '
        'BulkSMSToolStripMenuItem
        '
        Me.BulkSMSToolStripMenuItem.Name = "BulkSMSToolStripMenuItem"
        Me.BulkSMSToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.BulkSMSToolStripMenuItem.Text = "Bulk SMS"
        '
        'CloudSettingsToolStripMenuItem
        '
        Me.CloudSettingsToolStripMenuItem.Name = "CloudSettingsToolStripMenuItem"
        Me.CloudSettingsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CloudSettingsToolStripMenuItem.Text = "Cloud Settings"
        '
        'Password
        '
        Me.Password.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangePasswordToolStripMenuItem})
        Me.Password.Name = "Password"
        Me.Password.Text = "Password"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Backup"
        '
        'barcode
        '
        Me.barcode.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.barcode.Name = "barcode"
        Me.barcode.Text = "Barcode"
        '
        'Summary
        '
        Me.Summary.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Summary.Name = "Summary"
        Me.Summary.Text = "Summary"
        '
        'Registration
        '
        Me.Registration.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Registration.Name = "Registration"
        Me.Registration.Text = "Registration"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel10})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 583)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1087, 19)
        Me.StatusStrip1.TabIndex = 1
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        '
        'lbllogo
        '
        Me.lbllogo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbllogo.Location = New System.Drawing.Point(10, 34)
        Me.lbllogo.Name = "lbllogo"
        Me.lbllogo.Size = New System.Drawing.Size(129, 86)
        Me.lbllogo.TabIndex = 2
        '
        'lblbusiness
        '
        Me.lblbusiness.AutoSize = True
        Me.lblbusiness.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbusiness.Location = New System.Drawing.Point(155, 34)
        Me.lblbusiness.Name = "lblbusiness"
        Me.lblbusiness.Size = New System.Drawing.Size(125, 27)
        Me.lblbusiness.TabIndex = 3
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.Location = New System.Drawing.Point(157, 67)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(430, 13)
        Me.lbladdress.TabIndex = 4
        '
        'lblcontact
        '
        Me.lblcontact.AutoSize = True
        Me.lblcontact.Location = New System.Drawing.Point(157, 81)
        Me.lblcontact.Name = "lblcontact"
        Me.lblcontact.Size = New System.Drawing.Size(430, 13)
        Me.lblcontact.TabIndex = 5
        '
        'lblNTN
        '
        Me.lblNTN.AutoSize = True
        Me.lblNTN.Location = New System.Drawing.Point(157, 95)
        Me.lblNTN.Name = "lblNTN"
        Me.lblNTN.Size = New System.Drawing.Size(430, 13)
        Me.lblNTN.TabIndex = 6
        '
        'lblprovince
        '
        Me.lblprovince.AutoSize = True
        Me.lblprovince.Location = New System.Drawing.Point(157, 108)
        Me.lblprovince.Name = "lblprovince"
        Me.lblprovince.Size = New System.Drawing.Size(430, 13)
        Me.lblprovince.TabIndex = 7
        '
        'lblbranch
        '
        Me.lblbranch.AutoSize = True
        Me.lblbranch.Location = New System.Drawing.Point(157, 122)
        Me.lblbranch.Name = "lblbranch"
        Me.lblbranch.Size = New System.Drawing.Size(430, 13)
        Me.lblbranch.TabIndex = 8
        '
        'pic_status
        '
        Me.pic_status.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_status.Location = New System.Drawing.Point(1046, 34)
        Me.pic_status.Name = "pic_status"
        Me.pic_status.Size = New System.Drawing.Size(28, 28)
        Me.pic_status.TabIndex = 9
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 146)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 26)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "POS"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(110, 146)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 26)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Product"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(210, 146)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 26)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Data Collection"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(310, 146)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 26)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Checker"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(409, 146)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 26)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Agent"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Visible = False
        Me.CheckBox1.Location = New System.Drawing.Point(518, 151)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(57, 15)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "Charts"
        '
        'Chart1
        '
        Me.Chart1.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea() With {.Name = "ChartArea1"})
        Me.Chart1.Visible = False
        Me.Chart1.Location = New System.Drawing.Point(10, 181)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series() With {.Name = "Daily Status"})
        Me.Chart1.Size = New System.Drawing.Size(516, 224)
        '
        'Chart2
        '
        Me.Chart2.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea() With {.Name = "ChartArea1"})
        Me.Chart2.Visible = False
        Me.Chart2.Location = New System.Drawing.Point(537, 181)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series() With {.Name = "Counter Sale"})
        Me.Chart2.Size = New System.Drawing.Size(540, 224)
        '
        'Chart3
        '
        Me.Chart3.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea() With {.Name = "ChartArea1"})
        Me.Chart3.Location = New System.Drawing.Point(10, 413)
        Me.Chart3.Name = "Chart3"
        Me.Chart3.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series() With {.Name = "Series1"})
        Me.Chart3.Size = New System.Drawing.Size(516, 163)
        '
        'lblscroll
        '
        Me.lblscroll.AutoSize = True
        Me.lblscroll.Location = New System.Drawing.Point(1238, 568)
        Me.lblscroll.Name = "lblscroll"
        Me.lblscroll.Size = New System.Drawing.Size(40, 13)
        Me.lblscroll.TabIndex = 19
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 20
        '
        'Frmmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1087, 602)
        Me.Controls.Add(Me.lblscroll)
        Me.Controls.Add(Me.Chart3)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.pic_status)
        Me.Controls.Add(Me.lblbranch)
        Me.Controls.Add(Me.lblprovince)
        Me.Controls.Add(Me.lblNTN)
        Me.Controls.Add(Me.lblcontact)
        Me.Controls.Add(Me.lbladdress)
        Me.Controls.Add(Me.lblbusiness)
        Me.Controls.Add(Me.lbllogo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainMenu)
        Me.Name = "Frmmain"
        Me.Text = "pellaBex.Net"
        CType(Me.pic_status, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
