Option Strict Off
Option Explicit On

Partial Public Class posdbaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Temp_StockDataTable
        Inherits Global.System.Data.TypedTableBase(Of Temp_StockRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SchemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property exp_levelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexp_level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property exp_checkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexp_check
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property uProudctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuProudct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Branch1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Qty1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Branch2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Qty2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Branch3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Qty3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Branch4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Qty4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Branch5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Qty5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PCTCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCTCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Temp_StockRow
            Get
                Return CType(Me.Rows(index),Temp_StockRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Temp_StockRowChanging As Temp_StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Temp_StockRowChanged As Temp_StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Temp_StockRowDeleting As Temp_StockRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Temp_StockRowDeleted As Temp_StockRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTemp_StockRow(ByVal row As Temp_StockRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTemp_StockRow( _
                    ByVal Code As String,  _
                    ByVal Bcode As String,  _
                    ByVal Product As String,  _
                    ByVal Description As String,  _
                    ByVal Category As String,  _
                    ByVal Supplier As String,  _
                    ByVal _Date As Date,  _
                    ByVal Exp_Date As Date,  _
                    ByVal Sale_GST As Double,  _
                    ByVal Pur_GST As Double,  _
                    ByVal Pur_Disc As Double,  _
                    ByVal S_price As Decimal,  _
                    ByVal w_price As Decimal,  _
                    ByVal R_Price As Decimal,  _
                    ByVal Discount As Decimal,  _
                    ByVal pTotal As Decimal,  _
                    ByVal sTotal As Decimal,  _
                    ByVal Qty As Double,  _
                    ByVal W_Qty As Double,  _
                    ByVal Ol_Wr As Double,  _
                    ByVal Reorder As Integer,  _
                    ByVal User As String,  _
                    ByVal User_Type As String,  _
                    ByVal C_Sign As String,  _
                    ByVal Batch_No As String,  _
                    ByVal Location As String,  _
                    ByVal Invoice As String,  _
                    ByVal Q_W As String,  _
                    ByVal comp_No As String,  _
                    ByVal Revise_outlet As Double,  _
                    ByVal Revise_whouse As Double,  _
                    ByVal Schem As Integer,  _
                    ByVal exp_level As Double,  _
                    ByVal exp_check As Boolean,  _
                    ByVal uProudct As String,  _
                    ByVal Branch1 As String,  _
                    ByVal Qty1 As Double,  _
                    ByVal Branch2 As String,  _
                    ByVal Qty2 As Double,  _
                    ByVal Branch3 As String,  _
                    ByVal Qty3 As Double,  _
                    ByVal Branch4 As String,  _
                    ByVal Qty4 As Double,  _
                    ByVal Branch5 As String,  _
                    ByVal Qty5 As Double,  _
                    ByVal PCTCode As String) As Temp_StockRow
            Dim rowTemp_StockRow As Temp_StockRow = CType(Me.NewRow,Temp_StockRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Code, Bcode, Product, Description, Category, Supplier, _Date, Exp_Date, Sale_GST, Pur_GST, Pur_Disc, S_price, w_price, R_Price, Discount, pTotal, sTotal, Qty, W_Qty, Ol_Wr, Reorder, User, User_Type, C_Sign, Batch_No, Location, Invoice, Q_W, comp_No, Revise_outlet, Revise_whouse, Schem, exp_level, exp_check, uProudct, Branch1, Qty1, Branch2, Qty2, Branch3, Qty3, Branch4, Qty4, Branch5, Qty5, PCTCode}
            rowTemp_StockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTemp_StockRow)
            Return rowTemp_StockRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySN(ByVal SN As Integer) As Temp_StockRow
            Return CType(Me.Rows.Find(New Object() {SN}),Temp_StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Temp_StockDataTable = CType(MyBase.Clone,Temp_StockDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Temp_StockDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSN = MyBase.Columns("SN")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnBcode = MyBase.Columns("Bcode")
            Me.columnProduct = MyBase.Columns("Product")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnExp_Date = MyBase.Columns("Exp_Date")
            Me.columnSale_GST = MyBase.Columns("Sale_GST")
            Me.columnPur_GST = MyBase.Columns("Pur_GST")
            Me.columnPur_Disc = MyBase.Columns("Pur_Disc")
            Me.columnS_price = MyBase.Columns("S_price")
            Me.columnw_price = MyBase.Columns("w_price")
            Me.columnR_Price = MyBase.Columns("R_Price")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnpTotal = MyBase.Columns("pTotal")
            Me.columnsTotal = MyBase.Columns("sTotal")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnW_Qty = MyBase.Columns("W_Qty")
            Me.columnOl_Wr = MyBase.Columns("Ol_Wr")
            Me.columnReorder = MyBase.Columns("Reorder")
            Me.columnUser_Name = MyBase.Columns("User")
            Me.columnUser_Type = MyBase.Columns("User_Type")
            Me.columnC_Sign = MyBase.Columns("C_Sign")
            Me.columnBatch_No = MyBase.Columns("Batch_No")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnInvoice = MyBase.Columns("Invoice")
            Me.columnQ_W = MyBase.Columns("Q_W")
            Me.columncomp_No = MyBase.Columns("comp_No")
            Me.columnRevise_outlet = MyBase.Columns("Revise_outlet")
            Me.columnRevise_whouse = MyBase.Columns("Revise_whouse")
            Me.columnSchem = MyBase.Columns("Schem")
            Me.columnexp_level = MyBase.Columns("exp_level")
            Me.columnexp_check = MyBase.Columns("exp_check")
            Me.columnuProudct = MyBase.Columns("uProudct")
            Me.columnBranch1 = MyBase.Columns("Branch1")
            Me.columnQty1 = MyBase.Columns("Qty1")
            Me.columnBranch2 = MyBase.Columns("Branch2")
            Me.columnQty2 = MyBase.Columns("Qty2")
            Me.columnBranch3 = MyBase.Columns("Branch3")
            Me.columnQty3 = MyBase.Columns("Qty3")
            Me.columnBranch4 = MyBase.Columns("Branch4")
            Me.columnQty4 = MyBase.Columns("Qty4")
            Me.columnBranch5 = MyBase.Columns("Branch5")
            Me.columnQty5 = MyBase.Columns("Qty5")
            Me.columnPCTCode = MyBase.Columns("PCTCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnBcode = New Global.System.Data.DataColumn("Bcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBcode)
            Me.columnProduct = New Global.System.Data.DataColumn("Product", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnExp_Date = New Global.System.Data.DataColumn("Exp_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExp_Date)
            Me.columnSale_GST = New Global.System.Data.DataColumn("Sale_GST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSale_GST)
            Me.columnPur_GST = New Global.System.Data.DataColumn("Pur_GST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPur_GST)
            Me.columnPur_Disc = New Global.System.Data.DataColumn("Pur_Disc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPur_Disc)
            Me.columnS_price = New Global.System.Data.DataColumn("S_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_price)
            Me.columnw_price = New Global.System.Data.DataColumn("w_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnw_price)
            Me.columnR_Price = New Global.System.Data.DataColumn("R_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_Price)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnpTotal = New Global.System.Data.DataColumn("pTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpTotal)
            Me.columnsTotal = New Global.System.Data.DataColumn("sTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTotal)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnW_Qty = New Global.System.Data.DataColumn("W_Qty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW_Qty)
            Me.columnOl_Wr = New Global.System.Data.DataColumn("Ol_Wr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOl_Wr)
            Me.columnReorder = New Global.System.Data.DataColumn("Reorder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorder)
            Me.columnUser_Name = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnUser_Name.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "User_NameColumn")
            Me.columnUser_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnUser_Name")
            Me.columnUser_Name.ExtendedProperties.Add("Generator_UserColumnName", "User")
            MyBase.Columns.Add(Me.columnUser_Name)
            Me.columnUser_Type = New Global.System.Data.DataColumn("User_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Type)
            Me.columnC_Sign = New Global.System.Data.DataColumn("C_Sign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Sign)
            Me.columnBatch_No = New Global.System.Data.DataColumn("Batch_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatch_No)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnInvoice = New Global.System.Data.DataColumn("Invoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice)
            Me.columnQ_W = New Global.System.Data.DataColumn("Q_W", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ_W)
            Me.columncomp_No = New Global.System.Data.DataColumn("comp_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomp_No)
            Me.columnRevise_outlet = New Global.System.Data.DataColumn("Revise_outlet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevise_outlet)
            Me.columnRevise_whouse = New Global.System.Data.DataColumn("Revise_whouse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevise_whouse)
            Me.columnSchem = New Global.System.Data.DataColumn("Schem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchem)
            Me.columnexp_level = New Global.System.Data.DataColumn("exp_level", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexp_level)
            Me.columnexp_check = New Global.System.Data.DataColumn("exp_check", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexp_check)
            Me.columnuProudct = New Global.System.Data.DataColumn("uProudct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuProudct)
            Me.columnBranch1 = New Global.System.Data.DataColumn("Branch1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch1)
            Me.columnQty1 = New Global.System.Data.DataColumn("Qty1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty1)
            Me.columnBranch2 = New Global.System.Data.DataColumn("Branch2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch2)
            Me.columnQty2 = New Global.System.Data.DataColumn("Qty2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty2)
            Me.columnBranch3 = New Global.System.Data.DataColumn("Branch3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch3)
            Me.columnQty3 = New Global.System.Data.DataColumn("Qty3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty3)
            Me.columnBranch4 = New Global.System.Data.DataColumn("Branch4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch4)
            Me.columnQty4 = New Global.System.Data.DataColumn("Qty4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty4)
            Me.columnBranch5 = New Global.System.Data.DataColumn("Branch5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch5)
            Me.columnQty5 = New Global.System.Data.DataColumn("Qty5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty5)
            Me.columnPCTCode = New Global.System.Data.DataColumn("PCTCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCTCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSN}, true))
            Me.columnSN.AutoIncrement = true
            Me.columnSN.AutoIncrementSeed = -1
            Me.columnSN.AutoIncrementStep = -1
            Me.columnSN.AllowDBNull = false
            Me.columnSN.ReadOnly = true
            Me.columnSN.Unique = true
            Me.columnCode.MaxLength = 50
            Me.columnBcode.MaxLength = 50
            Me.columnProduct.MaxLength = 50
            Me.columnDescription.MaxLength = 50
            Me.columnCategory.MaxLength = 50
            Me.columnSupplier.MaxLength = 50
            Me.columnUser_Name.MaxLength = 50
            Me.columnUser_Type.MaxLength = 50
            Me.columnC_Sign.MaxLength = 50
            Me.columnBatch_No.MaxLength = 50
            Me.columnLocation.MaxLength = 50
            Me.columnInvoice.MaxLength = 50
            Me.columnQ_W.MaxLength = 50
            Me.columncomp_No.MaxLength = 50
            Me.columnuProudct.MaxLength = 50
            Me.columnBranch1.MaxLength = 50
            Me.columnBranch2.MaxLength = 50
            Me.columnBranch3.MaxLength = 50
            Me.columnBranch4.MaxLength = 50
            Me.columnBranch5.MaxLength = 50
            Me.columnPCTCode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTemp_StockRow() As Temp_StockRow
            Return CType(Me.NewRow,Temp_StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Temp_StockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Temp_StockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Temp_StockRowChangedEvent) Is Nothing) Then
                RaiseEvent Temp_StockRowChanged(Me, New Temp_StockRowChangeEvent(CType(e.Row,Temp_StockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Temp_StockRowChangingEvent) Is Nothing) Then
                RaiseEvent Temp_StockRowChanging(Me, New Temp_StockRowChangeEvent(CType(e.Row,Temp_StockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Temp_StockRowDeletedEvent) Is Nothing) Then
                RaiseEvent Temp_StockRowDeleted(Me, New Temp_StockRowChangeEvent(CType(e.Row,Temp_StockRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
