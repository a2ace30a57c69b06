Partial Public Class posdbaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableBank_Deposit As Bank_DepositDataTable
    
    Private tableBank_Detail As Bank_DetailDataTable
    
    Private tableBank_Withdraw As Bank_WithdrawDataTable
    
    Private tableBill_Hold As Bill_HoldDataTable
    
    Private tableBill_Hold_rec As Bill_Hold_recDataTable
    
    Private tablecash_tans_rec As cash_tans_recDataTable
    
    Private tableCash_trans As Cash_transDataTable
    
    Private tableCategory As CategoryDataTable
    
    Private tableCheque_Payment As Cheque_PaymentDataTable
    
    Private tableClose_Ac As Close_AcDataTable
    
    Private tableCommssion_salesman As Commssion_salesmanDataTable
    
    Private tableCustomer_acc As Customer_accDataTable
    
    Private tableCustomer_data As Customer_dataDataTable
    
    Private tableDetail_Expense As Detail_ExpenseDataTable
    
    Private tableDup_print As Dup_printDataTable
    
    Private tableEmp_Data As Emp_DataDataTable
    
    Private tableemp_rec As emp_recDataTable
    
    Private tableExpenses As ExpensesDataTable
    
    Private tableInvoice_No As Invoice_NoDataTable
    
    Private tableIssue_product As Issue_productDataTable
    
    Private tablelist_print As list_printDataTable
    
    Private tableonline_Report As online_ReportDataTable
    
    Private tablePrint As PrintDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tableProduct_Cate As Product_CateDataTable
    
    Private tableProduct_limit As Product_limitDataTable
    
    Private tableProduct_rec As Product_recDataTable
    
    Private tableProduct_Sub As Product_SubDataTable
    
    Private tablePur_Order As Pur_OrderDataTable
    
    Private tableQuotation As QuotationDataTable
    
    Private tableRecipe As RecipeDataTable
    
    Private tableRefund As RefundDataTable
    
    Private tableReport_print As Report_printDataTable
    
    Private tableRevise_Stock As Revise_StockDataTable
    
    Private tablerpt_Print As rpt_PrintDataTable
    
    Private tableSales_Detail As Sales_DetailDataTable
    
    Private tableSales_rec As Sales_recDataTable
    
    Private tableSalesman_Detail As Salesman_DetailDataTable
    
    Private tableSummary As SummaryDataTable
    
    Private tableSupplier As SupplierDataTable
    
    Private tableSupplier_Acc As Supplier_AccDataTable
    
    Private tableSupplier_Prod As Supplier_ProdDataTable
    
    Private tableTemp_Bill As Temp_BillDataTable
    
    Private tabletemp_refund As temp_refundDataTable
    
    Private tableTemp_Stock As Temp_StockDataTable
    
    Private tableUser As UserDataTable
    
    Private tableuser_log As user_logDataTable
    
    Private tableVoid_data As Void_dataDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "posdbaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/posdbaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBank_Deposit = New Bank_DepositDataTable()
        MyBase.Tables.Add(Me.tableBank_Deposit)
        Me.tableBank_Detail = New Bank_DetailDataTable()
        MyBase.Tables.Add(Me.tableBank_Detail)
        Me.tableBank_Withdraw = New Bank_WithdrawDataTable()
        MyBase.Tables.Add(Me.tableBank_Withdraw)
        Me.tableBill_Hold = New Bill_HoldDataTable()
        MyBase.Tables.Add(Me.tableBill_Hold)
        Me.tableBill_Hold_rec = New Bill_Hold_recDataTable()
        MyBase.Tables.Add(Me.tableBill_Hold_rec)
        Me.tablecash_tans_rec = New cash_tans_recDataTable()
        MyBase.Tables.Add(Me.tablecash_tans_rec)
        Me.tableCash_trans = New Cash_transDataTable()
        MyBase.Tables.Add(Me.tableCash_trans)
        Me.tableCategory = New CategoryDataTable()
        MyBase.Tables.Add(Me.tableCategory)
        Me.tableCheque_Payment = New Cheque_PaymentDataTable()
        MyBase.Tables.Add(Me.tableCheque_Payment)
        Me.tableClose_Ac = New Close_AcDataTable()
        MyBase.Tables.Add(Me.tableClose_Ac)
        Me.tableCommssion_salesman = New Commssion_salesmanDataTable()
        MyBase.Tables.Add(Me.tableCommssion_salesman)
        Me.tableCustomer_acc = New Customer_accDataTable()
        MyBase.Tables.Add(Me.tableCustomer_acc)
        Me.tableCustomer_data = New Customer_dataDataTable()
        MyBase.Tables.Add(Me.tableCustomer_data)
        Me.tableDetail_Expense = New Detail_ExpenseDataTable()
        MyBase.Tables.Add(Me.tableDetail_Expense)
        Me.tableDup_print = New Dup_printDataTable()
        MyBase.Tables.Add(Me.tableDup_print)
        Me.tableEmp_Data = New Emp_DataDataTable()
        MyBase.Tables.Add(Me.tableEmp_Data)
        Me.tableemp_rec = New emp_recDataTable()
        MyBase.Tables.Add(Me.tableemp_rec)
        Me.tableExpenses = New ExpensesDataTable()
        MyBase.Tables.Add(Me.tableExpenses)
        Me.tableInvoice_No = New Invoice_NoDataTable()
        MyBase.Tables.Add(Me.tableInvoice_No)
        Me.tableIssue_product = New Issue_productDataTable()
        MyBase.Tables.Add(Me.tableIssue_product)
        Me.tablelist_print = New list_printDataTable()
        MyBase.Tables.Add(Me.tablelist_print)
        Me.tableonline_Report = New online_ReportDataTable()
        MyBase.Tables.Add(Me.tableonline_Report)
        Me.tablePrint = New PrintDataTable()
        MyBase.Tables.Add(Me.tablePrint)
        Me.tableProduct = New ProductDataTable()
        MyBase.Tables.Add(Me.tableProduct)
        Me.tableProduct_Cate = New Product_CateDataTable()
        MyBase.Tables.Add(Me.tableProduct_Cate)
        Me.tableProduct_limit = New Product_limitDataTable()
        MyBase.Tables.Add(Me.tableProduct_limit)
        Me.tableProduct_rec = New Product_recDataTable()
        MyBase.Tables.Add(Me.tableProduct_rec)
        Me.tableProduct_Sub = New Product_SubDataTable()
        MyBase.Tables.Add(Me.tableProduct_Sub)
        Me.tablePur_Order = New Pur_OrderDataTable()
        MyBase.Tables.Add(Me.tablePur_Order)
        Me.tableQuotation = New QuotationDataTable()
        MyBase.Tables.Add(Me.tableQuotation)
        Me.tableRecipe = New RecipeDataTable()
        MyBase.Tables.Add(Me.tableRecipe)
        Me.tableRefund = New RefundDataTable()
        MyBase.Tables.Add(Me.tableRefund)
        Me.tableReport_print = New Report_printDataTable()
        MyBase.Tables.Add(Me.tableReport_print)
        Me.tableRevise_Stock = New Revise_StockDataTable()
        MyBase.Tables.Add(Me.tableRevise_Stock)
        Me.tablerpt_Print = New rpt_PrintDataTable()
        MyBase.Tables.Add(Me.tablerpt_Print)
        Me.tableSales_Detail = New Sales_DetailDataTable()
        MyBase.Tables.Add(Me.tableSales_Detail)
        Me.tableSales_rec = New Sales_recDataTable()
        MyBase.Tables.Add(Me.tableSales_rec)
        Me.tableSalesman_Detail = New Salesman_DetailDataTable()
        MyBase.Tables.Add(Me.tableSalesman_Detail)
        Me.tableSummary = New SummaryDataTable()
        MyBase.Tables.Add(Me.tableSummary)
        Me.tableSupplier = New SupplierDataTable()
        MyBase.Tables.Add(Me.tableSupplier)
        Me.tableSupplier_Acc = New Supplier_AccDataTable()
        MyBase.Tables.Add(Me.tableSupplier_Acc)
        Me.tableSupplier_Prod = New Supplier_ProdDataTable()
        MyBase.Tables.Add(Me.tableSupplier_Prod)
        Me.tableTemp_Bill = New Temp_BillDataTable()
        MyBase.Tables.Add(Me.tableTemp_Bill)
        Me.tabletemp_refund = New temp_refundDataTable()
        MyBase.Tables.Add(Me.tabletemp_refund)
        Me.tableTemp_Stock = New Temp_StockDataTable()
        MyBase.Tables.Add(Me.tableTemp_Stock)
        Me.tableUser = New UserDataTable()
        MyBase.Tables.Add(Me.tableUser)
        Me.tableuser_log = New user_logDataTable()
        MyBase.Tables.Add(Me.tableuser_log)
        Me.tableVoid_data = New Void_dataDataTable()
        MyBase.Tables.Add(Me.tableVoid_data)
    End Sub
End Class
