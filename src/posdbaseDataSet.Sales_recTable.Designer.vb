Option Strict Off
Option Explicit On

Partial Public Class posdbaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Sales_recDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sales_recRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Schm_GSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchm_GST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property uproductColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuproduct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Re_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRe_Amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Payment_ModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayment_Mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SalesmanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesman
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CarriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property G_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Serial_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Adv_Tax_perColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdv_Tax_per
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Adv_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdv_Tax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Adv_Tax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdv_Tax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Sales_recRow
            Get
                Return CType(Me.Rows(index),Sales_recRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Sales_recRowChanging As Sales_recRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Sales_recRowChanged As Sales_recRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Sales_recRowDeleting As Sales_recRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Sales_recRowDeleted As Sales_recRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSales_recRow(ByVal row As Sales_recRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSales_recRow( _
                    ByVal FB_No As String,  _
                    ByVal B_No As String,  _
                    ByVal Discount As Decimal,  _
                    ByVal DiscP As Double,  _
                    ByVal sGST As Decimal,  _
                    ByVal GSTP As Double,  _
                    ByVal sTotal As Decimal,  _
                    ByVal pTotal As Decimal,  _
                    ByVal Paid As Decimal,  _
                    ByVal Change As Decimal,  _
                    ByVal Save As Decimal,  _
                    ByVal User As String,  _
                    ByVal Counter As String,  _
                    ByVal User_Type As String,  _
                    ByVal Currency As String,  _
                    ByVal Client_ID As String,  _
                    ByVal Client_Name As String,  _
                    ByVal C_Category As String,  _
                    ByVal Pre_Bal As Decimal,  _
                    ByVal C_Bal As Decimal,  _
                    ByVal Sale_Date As Date,  _
                    ByVal Q_W As String,  _
                    ByVal _Date As Date,  _
                    ByVal Status As String,  _
                    ByVal Method As String,  _
                    ByVal Card_Into As String,  _
                    ByVal AC_Status As String,  _
                    ByVal Time As TimeSpan,  _
                    ByVal Schem As Integer,  _
                    ByVal Schm_GST As Double,  _
                    ByVal Supplier As String,  _
                    ByVal uproduct As String,  _
                    ByVal Re_Amount As Decimal,  _
                    ByVal Payment_Mode As String,  _
                    ByVal Balance As Decimal,  _
                    ByVal Salesman As Decimal,  _
                    ByVal Commission As Decimal,  _
                    ByVal Carriage As Decimal,  _
                    ByVal G_Total As Decimal,  _
                    ByVal Serial_No As String,  _
                    ByVal Adv_Tax_per As Double,  _
                    ByVal Branch As String,  _
                    ByVal Online As Decimal,  _
                    ByVal Adv_Tax As String,  _
                    ByVal Adv_Tax1 As Decimal) As Sales_recRow
            Dim rowSales_recRow As Sales_recRow = CType(Me.NewRow,Sales_recRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FB_No, B_No, Discount, DiscP, sGST, GSTP, sTotal, pTotal, Paid, Change, Save, User, Counter, User_Type, Currency, Client_ID, Client_Name, C_Category, Pre_Bal, C_Bal, Sale_Date, Q_W, _Date, Status, Method, Card_Into, AC_Status, Time, Schem, Schm_GST, Supplier, uproduct, Re_Amount, Payment_Mode, Balance, Salesman, Commission, Carriage, G_Total, Serial_No, Adv_Tax_per, Branch, Online, Adv_Tax, Adv_Tax1}
            rowSales_recRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSales_recRow)
            Return rowSales_recRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySN(ByVal SN As Integer) As Sales_recRow
            Return CType(Me.Rows.Find(New Object() {SN}),Sales_recRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Sales_recDataTable = CType(MyBase.Clone,Sales_recDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Sales_recDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSN = MyBase.Columns("SN")
            Me.columnFB_No = MyBase.Columns("FB_No")
            Me.columnB_No = MyBase.Columns("B_No")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnDiscP = MyBase.Columns("DiscP")
            Me.columnsGST = MyBase.Columns("sGST")
            Me.columnGSTP = MyBase.Columns("GSTP")
            Me.columnsTotal = MyBase.Columns("sTotal")
            Me.columnpTotal = MyBase.Columns("pTotal")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnChange = MyBase.Columns("Change")
            Me.columnSave = MyBase.Columns("Save")
            Me.columnUser_Name = MyBase.Columns("User")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnUser_Type = MyBase.Columns("User_Type")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnClient_ID = MyBase.Columns("Client_ID")
            Me.columnClient_Name = MyBase.Columns("Client_Name")
            Me.columnC_Category = MyBase.Columns("C_Category")
            Me.columnPre_Bal = MyBase.Columns("Pre_Bal")
            Me.columnC_Bal = MyBase.Columns("C_Bal")
            Me.columnSale_Date = MyBase.Columns("Sale_Date")
            Me.columnQ_W = MyBase.Columns("Q_W")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnMethod = MyBase.Columns("Method")
            Me.columnCard_Into = MyBase.Columns("Card_Into")
            Me.columnAC_Status = MyBase.Columns("AC_Status")
            Me.columnTime = MyBase.Columns("Time")
            Me.columnSchem = MyBase.Columns("Schem")
            Me.columnSchm_GST = MyBase.Columns("Schm_GST")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnuproduct = MyBase.Columns("uproduct")
            Me.columnRe_Amount = MyBase.Columns("Re_Amount")
            Me.columnPayment_Mode = MyBase.Columns("Payment_Mode")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnSalesman = MyBase.Columns("Salesman")
            Me.columnCommission = MyBase.Columns("Commission")
            Me.columnCarriage = MyBase.Columns("Carriage")
            Me.columnG_Total = MyBase.Columns("G_Total")
            Me.columnSerial_No = MyBase.Columns("Serial_No")
            Me.columnAdv_Tax_per = MyBase.Columns("Adv_Tax_per")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnOnline = MyBase.Columns("Online")
            Me.columnAdv_Tax = MyBase.Columns("Adv_Tax")
            Me.columnAdv_Tax1 = MyBase.Columns("Adv_Tax1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
            Me.columnFB_No = New Global.System.Data.DataColumn("FB_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFB_No)
            Me.columnB_No = New Global.System.Data.DataColumn("B_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_No)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnDiscP = New Global.System.Data.DataColumn("DiscP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscP)
            Me.columnsGST = New Global.System.Data.DataColumn("sGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsGST)
            Me.columnGSTP = New Global.System.Data.DataColumn("GSTP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTP)
            Me.columnsTotal = New Global.System.Data.DataColumn("sTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTotal)
            Me.columnpTotal = New Global.System.Data.DataColumn("pTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpTotal)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnChange = New Global.System.Data.DataColumn("Change", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChange)
            Me.columnSave = New Global.System.Data.DataColumn("Save", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSave)
            Me.columnUser_Name = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnUser_Name.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "User_NameColumn")
            Me.columnUser_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnUser_Name")
            Me.columnUser_Name.ExtendedProperties.Add("Generator_UserColumnName", "User")
            MyBase.Columns.Add(Me.columnUser_Name)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnUser_Type = New Global.System.Data.DataColumn("User_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Type)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnClient_ID = New Global.System.Data.DataColumn("Client_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_ID)
            Me.columnClient_Name = New Global.System.Data.DataColumn("Client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_Name)
            Me.columnC_Category = New Global.System.Data.DataColumn("C_Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Category)
            Me.columnPre_Bal = New Global.System.Data.DataColumn("Pre_Bal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPre_Bal)
            Me.columnC_Bal = New Global.System.Data.DataColumn("C_Bal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Bal)
            Me.columnSale_Date = New Global.System.Data.DataColumn("Sale_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSale_Date)
            Me.columnQ_W = New Global.System.Data.DataColumn("Q_W", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ_W)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnMethod = New Global.System.Data.DataColumn("Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod)
            Me.columnCard_Into = New Global.System.Data.DataColumn("Card_Into", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard_Into)
            Me.columnAC_Status = New Global.System.Data.DataColumn("AC_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAC_Status)
            Me.columnTime = New Global.System.Data.DataColumn("Time", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnSchem = New Global.System.Data.DataColumn("Schem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchem)
            Me.columnSchm_GST = New Global.System.Data.DataColumn("Schm_GST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchm_GST)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me.columnuproduct = New Global.System.Data.DataColumn("uproduct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuproduct)
            Me.columnRe_Amount = New Global.System.Data.DataColumn("Re_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRe_Amount)
            Me.columnPayment_Mode = New Global.System.Data.DataColumn("Payment_Mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Mode)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnSalesman = New Global.System.Data.DataColumn("Salesman", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesman)
            Me.columnCommission = New Global.System.Data.DataColumn("Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommission)
            Me.columnCarriage = New Global.System.Data.DataColumn("Carriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriage)
            Me.columnG_Total = New Global.System.Data.DataColumn("G_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_Total)
            Me.columnSerial_No = New Global.System.Data.DataColumn("Serial_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_No)
            Me.columnAdv_Tax_per = New Global.System.Data.DataColumn("Adv_Tax_per", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdv_Tax_per)
            Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnOnline = New Global.System.Data.DataColumn("Online", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnline)
            Me.columnAdv_Tax = New Global.System.Data.DataColumn("Adv_Tax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdv_Tax)
            Me.columnAdv_Tax1 = New Global.System.Data.DataColumn("Adv_Tax1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdv_Tax1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSN}, true))
            Me.columnSN.AutoIncrement = true
            Me.columnSN.AutoIncrementSeed = -1
            Me.columnSN.AutoIncrementStep = -1
            Me.columnSN.AllowDBNull = false
            Me.columnSN.ReadOnly = true
            Me.columnSN.Unique = true
            Me.columnFB_No.MaxLength = 50
            Me.columnB_No.MaxLength = 50
            Me.columnUser_Name.MaxLength = 50
            Me.columnCounter.MaxLength = 50
            Me.columnUser_Type.MaxLength = 50
            Me.columnCurrency.MaxLength = 50
            Me.columnClient_ID.MaxLength = 50
            Me.columnClient_Name.MaxLength = 50
            Me.columnC_Category.MaxLength = 50
            Me.columnQ_W.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnMethod.MaxLength = 50
            Me.columnCard_Into.MaxLength = 50
            Me.columnAC_Status.MaxLength = 50
            Me.columnSupplier.MaxLength = 50
            Me.columnuproduct.MaxLength = 50
            Me.columnPayment_Mode.MaxLength = 50
            Me.columnSerial_No.MaxLength = 2147483647
            Me.columnBranch.MaxLength = 50
            Me.columnAdv_Tax1.Caption = "Adv_Tax"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSales_recRow() As Sales_recRow
            Return CType(Me.NewRow,Sales_recRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sales_recRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sales_recRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Sales_recRowChangedEvent) Is Nothing) Then
                RaiseEvent Sales_recRowChanged(Me, New Sales_recRowChangeEvent(CType(e.Row,Sales_recRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Sales_recRowChangingEvent) Is Nothing) Then
                RaiseEvent Sales_recRowChanging(Me, New Sales_recRowChangeEvent(CType(e.Row,Sales_recRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Sales_recRowDeletedEvent) Is Nothing) Then
                RaiseEvent Sales_recRowDeleted(Me, New Sales_recRowChangeEvent(CType(e.Row,Sales_recRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
