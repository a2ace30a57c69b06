Partial Public Class posdbaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Sales_DetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableSales_Detail As Sales_DetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsC_AddressNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.C_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetC_AddressNull()
            Me(Me.tableSales_Detail.C_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ispre_BalNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.pre_BalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setpre_BalNull()
            Me(Me.tableSales_Detail.pre_BalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSalesmanNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.SalesmanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSalesmanNull()
            Me(Me.tableSales_Detail.SalesmanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsCommissionNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.CommissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetCommissionNull()
            Me(Me.tableSales_Detail.CommissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsPRNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.PRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetPRNull()
            Me(Me.tableSales_Detail.PRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsM_NoNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.M_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetM_NoNull()
            Me(Me.tableSales_Detail.M_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsPCTCodeNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.PCTCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetPCTCodeNull()
            Me(Me.tableSales_Detail.PCTCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsBranchNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.BranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetBranchNull()
            Me(Me.tableSales_Detail.BranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsOl_WrNull() As Boolean
            Return Me.IsNull(Me.tableSales_Detail.Ol_WrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetOl_WrNull()
            Me(Me.tableSales_Detail.Ol_WrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Sales_recRow
        Inherits Global.System.Data.DataRow
        
        Private tableSales_rec As Sales_recDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSales_rec = CType(Me.Table,Sales_recDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SN() As Integer
            Get
                Return CType(Me(Me.tableSales_rec.SNColumn),Integer)
            End Get
            Set
                Me(Me.tableSales_rec.SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FB_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.FB_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FB_No' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.FB_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property B_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.B_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B_No' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.B_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DiscP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.DiscPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscP' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.DiscPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.sGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sGST' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.sGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GSTP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.GSTPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTP' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.GSTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.sTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTotal' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.sTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property pTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.pTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pTotal' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.pTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.PaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Change() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.ChangeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Change' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.ChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Save() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.SaveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Save' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.SaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.User_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.User_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.CounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property User_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.User_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User_Type' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.User_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Client_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.Client_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client_ID' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.Client_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.Client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client_Name' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.Client_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C_Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.C_CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_Category' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.C_CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Pre_Bal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.Pre_BalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pre_Bal' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.Pre_BalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C_Bal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.C_BalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_Bal' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.C_BalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sale_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.Sale_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sale_Date' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.Sale_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Q_W() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.Q_WColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q_W' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.Q_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Card_Into() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.Card_IntoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card_Into' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.Card_IntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AC_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.AC_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AC_Status' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.AC_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Time() As Global.System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.TimeColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Time' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Schem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.SchemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schem' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.SchemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Schm_GST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSales_rec.Schm_GSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schm_GST' in table 'Sales_rec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSales_rec.Schm_GSTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
