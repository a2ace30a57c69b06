Partial Public Class posdbaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Report_print() As Report_printDataTable
        Get
            Return Me.tableReport_print
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Revise_Stock() As Revise_StockDataTable
        Get
            Return Me.tableRevise_Stock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rpt_Print() As rpt_PrintDataTable
        Get
            Return Me.tablerpt_Print
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_Detail() As Sales_DetailDataTable
        Get
            Return Me.tableSales_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_rec() As Sales_recDataTable
        Get
            Return Me.tableSales_rec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Salesman_Detail() As Salesman_DetailDataTable
        Get
            Return Me.tableSalesman_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Summary() As SummaryDataTable
        Get
            Return Me.tableSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Supplier() As SupplierDataTable
        Get
            Return Me.tableSupplier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Supplier_Acc() As Supplier_AccDataTable
        Get
            Return Me.tableSupplier_Acc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Supplier_Prod() As Supplier_ProdDataTable
        Get
            Return Me.tableSupplier_Prod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_Bill() As Temp_BillDataTable
        Get
            Return Me.tableTemp_Bill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property temp_refund() As temp_refundDataTable
        Get
            Return Me.tabletemp_refund
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_Stock() As Temp_StockDataTable
        Get
            Return Me.tableTemp_Stock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property user_log() As user_logDataTable
        Get
            Return Me.tableuser_log
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Void_data() As Void_dataDataTable
        Get
            Return Me.tableVoid_data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As posdbaseDataSet = CType(MyBase.Clone,posdbaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Bank_Deposit")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_DepositDataTable(ds.Tables("Bank_Deposit")))
            End If
            If (Not (ds.Tables("Bank_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_DetailDataTable(ds.Tables("Bank_Detail")))
            End If
            If (Not (ds.Tables("Bank_Withdraw")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_WithdrawDataTable(ds.Tables("Bank_Withdraw")))
            End If
            If (Not (ds.Tables("Bill_Hold")) Is Nothing) Then
                MyBase.Tables.Add(New Bill_HoldDataTable(ds.Tables("Bill_Hold")))
            End If
            If (Not (ds.Tables("Bill_Hold_rec")) Is Nothing) Then
                MyBase.Tables.Add(New Bill_Hold_recDataTable(ds.Tables("Bill_Hold_rec")))
            End If
            If (Not (ds.Tables("cash_tans_rec")) Is Nothing) Then
                MyBase.Tables.Add(New cash_tans_recDataTable(ds.Tables("cash_tans_rec")))
            End If
            If (Not (ds.Tables("Cash_trans")) Is Nothing) Then
                MyBase.Tables.Add(New Cash_transDataTable(ds.Tables("Cash_trans")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("Cheque_Payment")) Is Nothing) Then
                MyBase.Tables.Add(New Cheque_PaymentDataTable(ds.Tables("Cheque_Payment")))
            End If
            If (Not (ds.Tables("Close_Ac")) Is Nothing) Then
                MyBase.Tables.Add(New Close_AcDataTable(ds.Tables("Close_Ac")))
            End If
            If (Not (ds.Tables("Commssion_salesman")) Is Nothing) Then
                MyBase.Tables.Add(New Commssion_salesmanDataTable(ds.Tables("Commssion_salesman")))
            End If
            If (Not (ds.Tables("Customer_acc")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_accDataTable(ds.Tables("Customer_acc")))
            End If
            If (Not (ds.Tables("Customer_data")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_dataDataTable(ds.Tables("Customer_data")))
            End If
            If (Not (ds.Tables("Detail_Expense")) Is Nothing) Then
                MyBase.Tables.Add(New Detail_ExpenseDataTable(ds.Tables("Detail_Expense")))
            End If
            If (Not (ds.Tables("Dup_print")) Is Nothing) Then
                MyBase.Tables.Add(New Dup_printDataTable(ds.Tables("Dup_print")))
            End If
            If (Not (ds.Tables("Emp_Data")) Is Nothing) Then
                MyBase.Tables.Add(New Emp_DataDataTable(ds.Tables("Emp_Data")))
            End If
            If (Not (ds.Tables("emp_rec")) Is Nothing) Then
                MyBase.Tables.Add(New emp_recDataTable(ds.Tables("emp_rec")))
            End If
            If (Not (ds.Tables("Expenses")) Is Nothing) Then
                MyBase.Tables.Add(New ExpensesDataTable(ds.Tables("Expenses")))
            End If
            If (Not (ds.Tables("Invoice_No")) Is Nothing) Then
                MyBase.Tables.Add(New Invoice_NoDataTable(ds.Tables("Invoice_No")))
            End If
            If (Not (ds.Tables("Issue_product")) Is Nothing) Then
                MyBase.Tables.Add(New Issue_productDataTable(ds.Tables("Issue_product")))
            End If
            If (Not (ds.Tables("list_print")) Is Nothing) Then
                MyBase.Tables.Add(New list_printDataTable(ds.Tables("list_print")))
            End If
            If (Not (ds.Tables("online_Report")) Is Nothing) Then
                MyBase.Tables.Add(New online_ReportDataTable(ds.Tables("online_Report")))
            End If
            If (Not (ds.Tables("Print")) Is Nothing) Then
                MyBase.Tables.Add(New PrintDataTable(ds.Tables("Print")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("Product_Cate")) Is Nothing) Then
                MyBase.Tables.Add(New Product_CateDataTable(ds.Tables("Product_Cate")))
            End If
            If (Not (ds.Tables("Product_limit")) Is Nothing) Then
                MyBase.Tables.Add(New Product_limitDataTable(ds.Tables("Product_limit")))
            End If
            If (Not (ds.Tables("Product_rec")) Is Nothing) Then
                MyBase.Tables.Add(New Product_recDataTable(ds.Tables("Product_rec")))
            End If
            If (Not (ds.Tables("Product_Sub")) Is Nothing) Then
                MyBase.Tables.Add(New Product_SubDataTable(ds.Tables("Product_Sub")))
            End If
            If (Not (ds.Tables("Pur_Order")) Is Nothing) Then
                MyBase.Tables.Add(New Pur_OrderDataTable(ds.Tables("Pur_Order")))
            End If
            If (Not (ds.Tables("Quotation")) Is Nothing) Then
                MyBase.Tables.Add(New QuotationDataTable(ds.Tables("Quotation")))
            End If
            If (Not (ds.Tables("Recipe")) Is Nothing) Then
                MyBase.Tables.Add(New RecipeDataTable(ds.Tables("Recipe")))
            End If
            If (Not (ds.Tables("Refund")) Is Nothing) Then
                MyBase.Tables.Add(New RefundDataTable(ds.Tables("Refund")))
            End If
            If (Not (ds.Tables("Report_print")) Is Nothing) Then
                MyBase.Tables.Add(New Report_printDataTable(ds.Tables("Report_print")))
            End If
            If (Not (ds.Tables("Revise_Stock")) Is Nothing) Then
                MyBase.Tables.Add(New Revise_StockDataTable(ds.Tables("Revise_Stock")))
            End If
            If (Not (ds.Tables("rpt_Print")) Is Nothing) Then
                MyBase.Tables.Add(New rpt_PrintDataTable(ds.Tables("rpt_Print")))
            End If
            If (Not (ds.Tables("Sales_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_DetailDataTable(ds.Tables("Sales_Detail")))
            End If
            If (Not (ds.Tables("Sales_rec")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_recDataTable(ds.Tables("Sales_rec")))
            End If
            If (Not (ds.Tables("Salesman_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Salesman_DetailDataTable(ds.Tables("Salesman_Detail")))
            End If
            If (Not (ds.Tables("Summary")) Is Nothing) Then
                MyBase.Tables.Add(New SummaryDataTable(ds.Tables("Summary")))
            End If
            If (Not (ds.Tables("Supplier")) Is Nothing) Then
                MyBase.Tables.Add(New SupplierDataTable(ds.Tables("Supplier")))
            End If
            If (Not (ds.Tables("Supplier_Acc")) Is Nothing) Then
                MyBase.Tables.Add(New Supplier_AccDataTable(ds.Tables("Supplier_Acc")))
            End If
            If (Not (ds.Tables("Supplier_Prod")) Is Nothing) Then
                MyBase.Tables.Add(New Supplier_ProdDataTable(ds.Tables("Supplier_Prod")))
            End If
            If (Not (ds.Tables("Temp_Bill")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_BillDataTable(ds.Tables("Temp_Bill")))
            End If
            If (Not (ds.Tables("temp_refund")) Is Nothing) Then
                MyBase.Tables.Add(New temp_refundDataTable(ds.Tables("temp_refund")))
            End If
            If (Not (ds.Tables("Temp_Stock")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_StockDataTable(ds.Tables("Temp_Stock")))
            End If
            If (Not (ds.Tables("User")) Is Nothing) Then
                MyBase.Tables.Add(New UserDataTable(ds.Tables("User")))
            End If
            If (Not (ds.Tables("user_log")) Is Nothing) Then
                MyBase.Tables.Add(New user_logDataTable(ds.Tables("user_log")))
            End If
            If (Not (ds.Tables("Void_data")) Is Nothing) Then
                MyBase.Tables.Add(New Void_dataDataTable(ds.Tables("Void_data")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBank_Deposit = CType(MyBase.Tables("Bank_Deposit"),Bank_DepositDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank_Deposit) Is Nothing) Then
                Me.tableBank_Deposit.InitVars
            End If
        End If
        Me.tableBank_Detail = CType(MyBase.Tables("Bank_Detail"),Bank_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank_Detail) Is Nothing) Then
                Me.tableBank_Detail.InitVars
            End If
        End If
        Me.tableBank_Withdraw = CType(MyBase.Tables("Bank_Withdraw"),Bank_WithdrawDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank_Withdraw) Is Nothing) Then
                Me.tableBank_Withdraw.InitVars
            End If
        End If
        Me.tableBill_Hold = CType(MyBase.Tables("Bill_Hold"),Bill_HoldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBill_Hold) Is Nothing) Then
                Me.tableBill_Hold.InitVars
            End If
        End If
        Me.tableBill_Hold_rec = CType(MyBase.Tables("Bill_Hold_rec"),Bill_Hold_recDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBill_Hold_rec) Is Nothing) Then
                Me.tableBill_Hold_rec.InitVars
            End If
        End If
        Me.tablecash_tans_rec = CType(MyBase.Tables("cash_tans_rec"),cash_tans_recDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecash_tans_rec) Is Nothing) Then
                Me.tablecash_tans_rec.InitVars
            End If
        End If
        Me.tableCash_trans = CType(MyBase.Tables("Cash_trans"),Cash_transDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCash_trans) Is Nothing) Then
                Me.tableCash_trans.InitVars
            End If
        End If
        Me.tableCategory = CType(MyBase.Tables("Category"),CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategory) Is Nothing) Then
                Me.tableCategory.InitVars
            End If
        End If
        Me.tableCheque_Payment = CType(MyBase.Tables("Cheque_Payment"),Cheque_PaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCheque_Payment) Is Nothing) Then
                Me.tableCheque_Payment.InitVars
            End If
        End If
        Me.tableClose_Ac = CType(MyBase.Tables("Close_Ac"),Close_AcDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClose_Ac) Is Nothing) Then
                Me.tableClose_Ac.InitVars
            End If
        End If
        Me.tableCommssion_salesman = CType(MyBase.Tables("Commssion_salesman"),Commssion_salesmanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommssion_salesman) Is Nothing) Then
                Me.tableCommssion_salesman.InitVars
            End If
        End If
        Me.tableCustomer_acc = CType(MyBase.Tables("Customer_acc"),Customer_accDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_acc) Is Nothing) Then
                Me.tableCustomer_acc.InitVars
            End If
        End If
        Me.tableCustomer_data = CType(MyBase.Tables("Customer_data"),Customer_dataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_data) Is Nothing) Then
                Me.tableCustomer_data.InitVars
            End If
        End If
        Me.tableDetail_Expense = CType(MyBase.Tables("Detail_Expense"),Detail_ExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetail_Expense) Is Nothing) Then
                Me.tableDetail_Expense.InitVars
            End If
        End If
        Me.tableDup_print = CType(MyBase.Tables("Dup_print"),Dup_printDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDup_print) Is Nothing) Then
                Me.tableDup_print.InitVars
            End If
        End If
        Me.tableEmp_Data = CType(MyBase.Tables("Emp_Data"),Emp_DataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmp_Data) Is Nothing) Then
                Me.tableEmp_Data.InitVars
            End If
        End If
        Me.tableemp_rec = CType(MyBase.Tables("emp_rec"),emp_recDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemp_rec) Is Nothing) Then
                Me.tableemp_rec.InitVars
            End If
        End If
        Me.tableExpenses = CType(MyBase.Tables("Expenses"),ExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenses) Is Nothing) Then
                Me.tableExpenses.InitVars
            End If
        End If
        Me.tableInvoice_No = CType(MyBase.Tables("Invoice_No"),Invoice_NoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice_No) Is Nothing) Then
                Me.tableInvoice_No.InitVars
            End If
        End If
        Me.tableIssue_product = CType(MyBase.Tables("Issue_product"),Issue_productDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIssue_product) Is Nothing) Then
                Me.tableIssue_product.InitVars
            End If
        End If
        Me.tablelist_print = CType(MyBase.Tables("list_print"),list_printDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelist_print) Is Nothing) Then
                Me.tablelist_print.InitVars
            End If
        End If
        Me.tableonline_Report = CType(MyBase.Tables("online_Report"),online_ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableonline_Report) Is Nothing) Then
                Me.tableonline_Report.InitVars
            End If
        End If
        Me.tablePrint = CType(MyBase.Tables("Print"),PrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrint) Is Nothing) Then
                Me.tablePrint.InitVars
            End If
        End If
        Me.tableProduct = CType(MyBase.Tables("Product"),ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct) Is Nothing) Then
                Me.tableProduct.InitVars
            End If
        End If
        Me.tableProduct_Cate = CType(MyBase.Tables("Product_Cate"),Product_CateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Cate) Is Nothing) Then
                Me.tableProduct_Cate.InitVars
            End If
        End If
        Me.tableProduct_limit = CType(MyBase.Tables("Product_limit"),Product_limitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_limit) Is Nothing) Then
                Me.tableProduct_limit.InitVars
            End If
        End If
        Me.tableProduct_rec = CType(MyBase.Tables("Product_rec"),Product_recDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_rec) Is Nothing) Then
                Me.tableProduct_rec.InitVars
            End If
        End If
        Me.tableProduct_Sub = CType(MyBase.Tables("Product_Sub"),Product_SubDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Sub) Is Nothing) Then
                Me.tableProduct_Sub.InitVars
            End If
        End If
        Me.tablePur_Order = CType(MyBase.Tables("Pur_Order"),Pur_OrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePur_Order) Is Nothing) Then
                Me.tablePur_Order.InitVars
            End If
        End If
        Me.tableQuotation = CType(MyBase.Tables("Quotation"),QuotationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuotation) Is Nothing) Then
                Me.tableQuotation.InitVars
            End If
        End If
        Me.tableRecipe = CType(MyBase.Tables("Recipe"),RecipeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecipe) Is Nothing) Then
                Me.tableRecipe.InitVars
            End If
        End If
        Me.tableRefund = CType(MyBase.Tables("Refund"),RefundDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRefund) Is Nothing) Then
                Me.tableRefund.InitVars
            End If
        End If
        Me.tableReport_print = CType(MyBase.Tables("Report_print"),Report_printDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReport_print) Is Nothing) Then
                Me.tableReport_print.InitVars
            End If
        End If
        Me.tableRevise_Stock = CType(MyBase.Tables("Revise_Stock"),Revise_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRevise_Stock) Is Nothing) Then
                Me.tableRevise_Stock.InitVars
            End If
        End If
        Me.tablerpt_Print = CType(MyBase.Tables("rpt_Print"),rpt_PrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerpt_Print) Is Nothing) Then
                Me.tablerpt_Print.InitVars
            End If
        End If
        Me.tableSales_Detail = CType(MyBase.Tables("Sales_Detail"),Sales_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_Detail) Is Nothing) Then
                Me.tableSales_Detail.InitVars
            End If
        End If
        Me.tableSales_rec = CType(MyBase.Tables("Sales_rec"),Sales_recDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_rec) Is Nothing) Then
                Me.tableSales_rec.InitVars
            End If
        End If
        Me.tableSalesman_Detail = CType(MyBase.Tables("Salesman_Detail"),Salesman_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesman_Detail) Is Nothing) Then
                Me.tableSalesman_Detail.InitVars
            End If
        End If
        Me.tableSummary = CType(MyBase.Tables("Summary"),SummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSummary) Is Nothing) Then
                Me.tableSummary.InitVars
            End If
        End If
        Me.tableSupplier = CType(MyBase.Tables("Supplier"),SupplierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplier) Is Nothing) Then
                Me.tableSupplier.InitVars
            End If
        End If
        Me.tableSupplier_Acc = CType(MyBase.Tables("Supplier_Acc"),Supplier_AccDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplier_Acc) Is Nothing) Then
                Me.tableSupplier_Acc.InitVars
            End If
        End If
        Me.tableSupplier_Prod = CType(MyBase.Tables("Supplier_Prod"),Supplier_ProdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplier_Prod) Is Nothing) Then
                Me.tableSupplier_Prod.InitVars
            End If
        End If
        Me.tableTemp_Bill = CType(MyBase.Tables("Temp_Bill"),Temp_BillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp_Bill) Is Nothing) Then
                Me.tableTemp_Bill.InitVars
            End If
        End If
        Me.tabletemp_refund = CType(MyBase.Tables("temp_refund"),temp_refundDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletemp_refund) Is Nothing) Then
                Me.tabletemp_refund.InitVars
            End If
        End If
        Me.tableTemp_Stock = CType(MyBase.Tables("Temp_Stock"),Temp_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp_Stock) Is Nothing) Then
                Me.tableTemp_Stock.InitVars
            End If
        End If
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
        Me.tableuser_log = CType(MyBase.Tables("user_log"),user_logDataTable)
        If (initTable = true) Then
            If (Not (Me.tableuser_log) Is Nothing) Then
                Me.tableuser_log.InitVars
            End If
        End If
        Me.tableVoid_data = CType(MyBase.Tables("Void_data"),Void_dataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoid_data) Is Nothing) Then
                Me.tableVoid_data.InitVars
            End If
        End If
    End Sub
    
End Class
