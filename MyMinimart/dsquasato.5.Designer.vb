Partial Public Class dsquasato
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtfixRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTcusNull()
            Me(Me.tabledtfix.TcusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTtelNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.TtelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTtelNull()
            Me(Me.tabledtfix.TtelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isgrp_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.grp_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setgrp_nameNull()
            Me(Me.tabledtfix.grp_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbrand_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.brand_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbrand_nameNull()
            Me(Me.tabledtfix.brand_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTmodelNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.TmodelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTmodelNull()
            Me(Me.tabledtfix.TmodelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTsnNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.TsnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTsnNull()
            Me(Me.tabledtfix.TsnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetqtyNull()
            Me(Me.tabledtfix.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Islogin_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.login_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setlogin_nameNull()
            Me(Me.tabledtfix.login_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.Bsh_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_nameNull()
            Me(Me.tabledtfix.Bsh_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_addressNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.Bsh_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_addressNull()
            Me(Me.tabledtfix.Bsh_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_telNull() As Boolean
            Return Me.IsNull(Me.tabledtfix.Bsh_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_telNull()
            Me(Me.tabledtfix.Bsh_telColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtProductRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtProduct As dtProductDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtProduct = CType(Me.Table,dtProductDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pro_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.pro_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_code' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.pro_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property grp_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.grp_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grp_name' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.grp_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pro_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.pro_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_name' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.pro_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pro_qty() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.pro_qtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_qty' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.pro_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pro_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.pro_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_type' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.pro_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pro_price_sale() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.pro_price_saleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_price_sale' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.pro_price_saleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pro_price_cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.pro_price_costColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_price_cost' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.pro_price_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qty() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.qtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property login_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.login_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'login_name' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.login_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.Bsh_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_name' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.Bsh_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_address() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.Bsh_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_address' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.Bsh_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtProduct.Bsh_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_tel' in table 'dtProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtProduct.Bsh_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispro_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.pro_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpro_codeNull()
            Me(Me.tabledtProduct.pro_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isgrp_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.grp_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setgrp_nameNull()
            Me(Me.tabledtProduct.grp_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispro_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.pro_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpro_nameNull()
            Me(Me.tabledtProduct.pro_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispro_qtyNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.pro_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpro_qtyNull()
            Me(Me.tabledtProduct.pro_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispro_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.pro_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpro_typeNull()
            Me(Me.tabledtProduct.pro_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispro_price_saleNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.pro_price_saleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpro_price_saleNull()
            Me(Me.tabledtProduct.pro_price_saleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispro_price_costNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.pro_price_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpro_price_costNull()
            Me(Me.tabledtProduct.pro_price_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetqtyNull()
            Me(Me.tabledtProduct.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Islogin_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.login_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setlogin_nameNull()
            Me(Me.tabledtProduct.login_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.Bsh_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_nameNull()
            Me(Me.tabledtProduct.Bsh_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_addressNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.Bsh_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_addressNull()
            Me(Me.tabledtProduct.Bsh_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_telNull() As Boolean
            Return Me.IsNull(Me.tabledtProduct.Bsh_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_telNull()
            Me(Me.tabledtProduct.Bsh_telColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtReportSale2Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtReportSale2 As dtReportSale2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtReportSale2 = CType(Me.Table,dtReportSale2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property run_id() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.run_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_id' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.run_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pro_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.pro_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_date' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.pro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property member_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.member_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member_name' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.member_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pro_sum() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.pro_sumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_sum' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.pro_sumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property price_cost_sum_total() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.price_cost_sum_totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'price_cost_sum_total' in table 'dtReportSale2' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.price_cost_sum_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qty() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.qtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property login_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.login_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'login_name' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.login_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Bsh_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_name' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Bsh_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_address() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Bsh_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_address' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Bsh_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Bsh_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_tel' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Bsh_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sqty() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.SqtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sqty' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.SqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Psale() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.PsaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Psale' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.PsaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pcost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.PcostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pcost' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.PcostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pprofit() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.PprofitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pprofit' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.PprofitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sqty1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Sqty1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sqty1' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Sqty1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Psale1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Psale1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Psale1' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Psale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pcost1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Pcost1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pcost1' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Pcost1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pprofit1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Pprofit1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pprofit1' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Pprofit1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
