Option Strict Off
Option Explicit On

Partial Public Class posdbaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductRow)
        
        Private columnSN As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnBCode As Global.System.Data.DataColumn
        
        Private columnProduct As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnSupplier As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnExp_Date As Global.System.Data.DataColumn
        
        Private columnSale_GST As Global.System.Data.DataColumn
        
        Private columnPur_GST As Global.System.Data.DataColumn
        
        Private columnPur_Disc As Global.System.Data.DataColumn
        
        Private columnS_Price As Global.System.Data.DataColumn
        
        Private columnw_Price As Global.System.Data.DataColumn
        
        Private columnR_Price As Global.System.Data.DataColumn
        
        Private columnpTotal As Global.System.Data.DataColumn
        
        Private columnsTotal As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnW_Qty As Global.System.Data.DataColumn
        
        Private columnOl_Wr As Global.System.Data.DataColumn
        
        Private columnSale_Price As Global.System.Data.DataColumn
        
        Private columnGST As Global.System.Data.DataColumn
        
        Private columnS_discount As Global.System.Data.DataColumn
        
        Private columnUser_Name As Global.System.Data.DataColumn
        
        Private columnUser_Type As Global.System.Data.DataColumn
        
        Private columnC_Sign As Global.System.Data.DataColumn
        
        Private columnBatch_No As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnInvoice As Global.System.Data.DataColumn
        
        Private columnQ_W As Global.System.Data.DataColumn
        
        Private columnComp_No As Global.System.Data.DataColumn
        
        Private columnRevise_outlet As Global.System.Data.DataColumn
        
        Private columnRevise_whouse As Global.System.Data.DataColumn
        
        Private columnSchem As Global.System.Data.DataColumn
        
        Private columnExp_level As Global.System.Data.DataColumn
        
        Private columnexp_check As Global.System.Data.DataColumn
        
        Private columnuproduct As Global.System.Data.DataColumn
        
        Private columnBranch1 As Global.System.Data.DataColumn
        
        Private columnQty1 As Global.System.Data.DataColumn
        
        Private columnBranch2 As Global.System.Data.DataColumn
        
        Private columnQty2 As Global.System.Data.DataColumn
        
        Private columnBranch3 As Global.System.Data.DataColumn
        
        Private columnQty3 As Global.System.Data.DataColumn
        
        Private columnBranch4 As Global.System.Data.DataColumn
        
        Private columnQty4 As Global.System.Data.DataColumn
        
        Private columnBranch5 As Global.System.Data.DataColumn
        
        Private columnQty5 As Global.System.Data.DataColumn
        
        Private columnPCTCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSN = MyBase.Columns("SN")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnBCode = MyBase.Columns("BCode")
            Me.columnProduct = MyBase.Columns("Product")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnExp_Date = MyBase.Columns("Exp_Date")
            Me.columnSale_GST = MyBase.Columns("Sale_GST")
            Me.columnPur_GST = MyBase.Columns("Pur_GST")
            Me.columnPur_Disc = MyBase.Columns("Pur_Disc")
            Me.columnS_Price = MyBase.Columns("S_Price")
            Me.columnw_Price = MyBase.Columns("w_Price")
            Me.columnR_Price = MyBase.Columns("R_Price")
            Me.columnpTotal = MyBase.Columns("pTotal")
            Me.columnsTotal = MyBase.Columns("sTotal")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnW_Qty = MyBase.Columns("W_Qty")
            Me.columnOl_Wr = MyBase.Columns("Ol_Wr")
            Me.columnSale_Price = MyBase.Columns("Sale_Price")
            Me.columnGST = MyBase.Columns("GST")
            Me.columnS_discount = MyBase.Columns("S_discount")
            Me.columnUser_Name = MyBase.Columns("User")
            Me.columnUser_Type = MyBase.Columns("User_Type")
            Me.columnC_Sign = MyBase.Columns("C_Sign")
            Me.columnBatch_No = MyBase.Columns("Batch_No")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnInvoice = MyBase.Columns("Invoice")
            Me.columnQ_W = MyBase.Columns("Q_W")
            Me.columnComp_No = MyBase.Columns("Comp_No")
            Me.columnRevise_outlet = MyBase.Columns("Revise_outlet")
            Me.columnRevise_whouse = MyBase.Columns("Revise_whouse")
            Me.columnSchem = MyBase.Columns("Schem")
            Me.columnExp_level = MyBase.Columns("Exp_level")
            Me.columnexp_check = MyBase.Columns("exp_check")
            Me.columnuproduct = MyBase.Columns("uproduct")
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
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnBCode = New Global.System.Data.DataColumn("BCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCode)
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
            Me.columnS_Price = New Global.System.Data.DataColumn("S_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_Price)
            Me.columnw_Price = New Global.System.Data.DataColumn("w_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnw_Price)
            Me.columnR_Price = New Global.System.Data.DataColumn("R_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_Price)
            Me.columnpTotal = New Global.System.Data.DataColumn("pTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpTotal)
            Me.columnsTotal = New Global.System.Data.DataColumn("sTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsTotal)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnW_Qty = New Global.System.Data.DataColumn("W_Qty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW_Qty)
            Me.columnOl_Wr = New Global.System.Data.DataColumn("Ol_Wr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOl_Wr)
            Me.columnSale_Price = New Global.System.Data.DataColumn("Sale_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSale_Price)
            Me.columnGST = New Global.System.Data.DataColumn("GST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST)
            Me.columnS_discount = New Global.System.Data.DataColumn("S_discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_discount)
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
            Me.columnComp_No = New Global.System.Data.DataColumn("Comp_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComp_No)
            Me.columnRevise_outlet = New Global.System.Data.DataColumn("Revise_outlet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevise_outlet)
            Me.columnRevise_whouse = New Global.System.Data.DataColumn("Revise_whouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevise_whouse)
            Me.columnSchem = New Global.System.Data.DataColumn("Schem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchem)
            Me.columnExp_level = New Global.System.Data.DataColumn("Exp_level", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExp_level)
            Me.columnexp_check = New Global.System.Data.DataColumn("exp_check", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexp_check)
            Me.columnuproduct = New Global.System.Data.DataColumn("uproduct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuproduct)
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
            Me.columnSN.AutoIncrement = true
            Me.columnSN.AutoIncrementSeed = -1
            Me.columnSN.AutoIncrementStep = -1
            Me.columnSN.AllowDBNull = false
            Me.columnSN.ReadOnly = true
            Me.columnCode.MaxLength = 50
            Me.columnBCode.MaxLength = 50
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
            Me.columnComp_No.MaxLength = 50
            Me.columnRevise_whouse.MaxLength = 50
            Me.columnuproduct.MaxLength = 50
            Me.columnBranch1.MaxLength = 50
            Me.columnBranch2.MaxLength = 50
            Me.columnBranch3.MaxLength = 50
            Me.columnBranch4.MaxLength = 50
            Me.columnBranch5.MaxLength = 50
            Me.columnPCTCode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProductRow() As ProductRow
            Return CType(Me.NewRow,ProductRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProductRowChanged(Me, New ProductRowChangeEvent(CType(e.Row,ProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProductRowChanging(Me, New ProductRowChangeEvent(CType(e.Row,ProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProductRowDeleted(Me, New ProductRowChangeEvent(CType(e.Row,ProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProductRowDeleting(Me, New ProductRowChangeEvent(CType(e.Row,ProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveProductRow(ByVal row As ProductRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As posdbaseDataSet = New posdbaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProductDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Product_CateDataTable
        Inherits Global.System.Data.TypedTableBase(Of Product_CateRow)
        
        Private columnSN As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnuCategory As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Product_Cate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property uCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuCategory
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Product_CateRow
            Get
                Return CType(Me.Rows(index),Product_CateRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Product_CateRowChanging As Product_CateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Product_CateRowChanged As Product_CateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Product_CateRowDeleting As Product_CateRowChangeEventHandler
        
    End Class
    
End Class
