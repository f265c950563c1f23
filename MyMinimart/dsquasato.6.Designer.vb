Option Strict Off
Option Explicit On

Partial Public Class dsquasato
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub dtPayRowChangeEventHandler(ByVal sender As Object, ByVal e As dtPayRowChangeEvent)
    
    Public Delegate Sub dtMemberRowChangeEventHandler(ByVal sender As Object, ByVal e As dtMemberRowChangeEvent)
    
    Public Delegate Sub dtfixRowChangeEventHandler(ByVal sender As Object, ByVal e As dtfixRowChangeEvent)
    
    Public Delegate Sub dtReportSale2RowChangeEventHandler(ByVal sender As Object, ByVal e As dtReportSale2RowChangeEvent)
    
    Public Delegate Sub dtProductRowChangeEventHandler(ByVal sender As Object, ByVal e As dtProductRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtPayRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtPay As dtPayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pay_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.pay_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_date' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.pay_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qty() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.qtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property login_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.login_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'login_name' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.login_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.Bsh_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_name' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.Bsh_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_address() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.Bsh_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_address' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.Bsh_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsh_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.Bsh_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_tel' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.Bsh_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ismember_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.member_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setmember_nameNull()
            Me(Me.tabledtPay.member_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrun_idNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.run_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrun_idNull()
            Me(Me.tabledtPay.run_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.pro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpro_dateNull()
            Me(Me.tabledtPay.pro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispro_sumNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.pro_sumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpro_sumNull()
            Me(Me.tabledtPay.pro_sumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispay_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.pay_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpay_dateNull()
            Me(Me.tabledtPay.pay_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetqtyNull()
            Me(Me.tabledtPay.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Islogin_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.login_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setlogin_nameNull()
            Me(Me.tabledtPay.login_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.Bsh_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_nameNull()
            Me(Me.tabledtPay.Bsh_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_addressNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.Bsh_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_addressNull()
            Me(Me.tabledtPay.Bsh_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsh_telNull() As Boolean
            Return Me.IsNull(Me.tabledtPay.Bsh_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsh_telNull()
            Me(Me.tabledtPay.Bsh_telColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtPayRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtPayRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As dtPayRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As dtPayRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtMemberRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtMemberRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As dtMemberRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As dtMemberRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtfixRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtfixRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As dtfixRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As dtfixRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtReportSale2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtReportSale2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As dtReportSale2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As dtReportSale2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtProductRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtProductRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As dtProductRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As dtProductRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
