' Gives typed access to the rows of three report tables in a DataSet subclass, so callers read and
' write cells through named properties instead of looking up columns and casting by hand. Each row
' class reaches its cells through a reference to its owning table, whose column objects serve as
' indexes into the row. Getters convert the boxed cell and turn a failed conversion into a
' StrongTypingException. Setters write the value back through the DataRow indexer, which does its
' own type checking. The paired IsXNull and SetXNull methods test for DBNull or store it without
' going through the getters, which throw on DBNull. So a caller should test any column that may be
' empty before reading it.
Option Strict Off
Option Explicit On

Partial Public Class dsquasato
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtReportSale2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Sqty2 is typed as String, while its neighbours Psale2, Pcost2 and Pprofit2 are Double. A
        ''' caller that adds or compares it numerically must convert it first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sqty2() As String
            Get
                ' The Try only guards the conversion. A DBNull cell makes CType throw
                ' InvalidCastException, and the Catch turns that into a StrongTypingException that
                ' names the column and the table.
                Try 
                    ' Me(column) returns the cell as Object. With Option Strict Off, CType goes
                    ' through the Visual Basic runtime conversion, so a boxed 12 comes back as the
                    ' text "12" and a stored "12" comes back unchanged.
                    Return CType(Me(Me.tabledtReportSale2.Sqty2Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The message always says DBNull, but the original InvalidCastException is
                    ' kept as the inner exception, so the real cause of the failure can still be
                    ' read from it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sqty2' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer lets the DataRow convert the value to the
                ' column's DataType and raise its change events. A value it cannot store throws
                ' ArgumentException from the indexer.
                Me(Me.tabledtReportSale2.Sqty2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a boxed 250.5 this returns 250.5. For DBNull it throws, so call IsPsale2Null first
        ''' wherever this column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Psale2() As Double
            Get
                Try 
                    ' Runtime conversion to Double also accepts numeric text: a cell holding
                    ' "250.5" converts to 250.5 under the current culture. Non-numeric text also
                    ' fails with InvalidCastException and lands in the same Catch.
                    Return CType(Me(Me.tabledtReportSale2.Psale2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Psale2' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning the Double boxes it, and the column's DataType decides the form in
                ' which the cell is finally stored.
                Me(Me.tabledtReportSale2.Psale2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read and write pattern as Psale2. The cost and sale cells are
        ''' independent, and nothing in this row keeps them consistent with each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pcost2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Pcost2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pcost2' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Pcost2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pprofit2 is stored exactly as given; no code here derives it from Psale2 and Pcost2.
        ''' With a sale of 250.5 and a cost of 200, the row holds 50.5 only if the caller writes
        ''' 50.5 itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pprofit2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.Pprofit2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pprofit2' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.Pprofit2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' date_begin and date_end are Strings, not DateTime values. Any range or ordering check on
        ''' them is a text comparison, so its result depends on the format the caller used to fill
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_begin() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.date_beginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_begin' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.date_beginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_end() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.date_endColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_end' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.date_endColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading customer on a row where it was never set throws StrongTypingException. A new
        ''' cell holds DBNull unless its column has a DefaultValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportSale2.customerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer' in table 'dtReportSale2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportSale2.customerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The null tests call DataRow.IsNull directly on the cell, so they never throw for DBNull.
        ''' They are the way to check a column before using its typed getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_idNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.run_idColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, and storing it marks the cell empty.
        ''' If the column does not allow nulls, the DataRow rejects the write with
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_idNull()
            Me(Me.tabledtReportSale2.run_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.pro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpro_dateNull()
            Me(Me.tabledtReportSale2.pro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.member_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember_nameNull()
            Me(Me.tabledtReportSale2.member_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This pro_sum test uses dtReportSale2's own column. The pro_sum in dtPayRow is a separate
        ''' cell in a different table, and the two are never linked here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispro_sumNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.pro_sumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpro_sumNull()
            Me(Me.tabledtReportSale2.pro_sumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each SetXNull clears only its own column. Clearing a total here leaves every related
        ''' quantity or price cell in the row unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprice_cost_sum_totalNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.price_cost_sum_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprice_cost_sum_totalNull()
            Me(Me.tabledtReportSale2.price_cost_sum_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsqtyNull and SetqtyNull also exist on dtMemberRow. Each version uses its own table's
        ''' qtyColumn, so the two apply only to rows of their own table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyNull()
            Me(Me.tabledtReportSale2.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islogin_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.login_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlogin_nameNull()
            Me(Me.tabledtReportSale2.login_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Bsh_ null pair here works on dtReportSale2's columns, not on the columns of the same
        ''' names in dtMember.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsh_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Bsh_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsh_nameNull()
            Me(Me.tabledtReportSale2.Bsh_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsh_addressNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Bsh_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsh_addressNull()
            Me(Me.tabledtReportSale2.Bsh_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsh_telNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Bsh_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsh_telNull()
            Me(Me.tabledtReportSale2.Bsh_telColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Four measures (Sqty, Psale, Pcost, Pprofit) come in three groups from here on: with no
        ''' suffix, with 1 and with 2. Each group has its own columns and its own null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSqtyNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.SqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSqtyNull()
            Me(Me.tabledtReportSale2.SqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPsaleNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.PsaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPsaleNull()
            Me(Me.tabledtReportSale2.PsaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPcostNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.PcostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPcostNull()
            Me(Me.tabledtReportSale2.PcostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPprofitNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.PprofitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPprofitNull()
            Me(Me.tabledtReportSale2.PprofitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This begins the group with suffix 1. Clearing Sqty1 has no effect on Sqty or Sqty2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSqty1Null() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Sqty1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSqty1Null()
            Me(Me.tabledtReportSale2.Sqty1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPsale1Null() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Psale1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPsale1Null()
            Me(Me.tabledtReportSale2.Psale1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPcost1Null() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Pcost1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPcost1Null()
            Me(Me.tabledtReportSale2.Pcost1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPprofit1Null() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Pprofit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPprofit1Null()
            Me(Me.tabledtReportSale2.Pprofit1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This returns True for exactly the case in which the Sqty2 getter throws, so use it as
        ''' the guard before reading Sqty2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSqty2Null() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Sqty2Column)
        End Function
        
        ''' <summary>
        ''' After this call, IsSqty2Null returns True and reading Sqty2 throws until a new value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSqty2Null()
            Me(Me.tabledtReportSale2.Sqty2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPsale2Null() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Psale2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPsale2Null()
            Me(Me.tabledtReportSale2.Psale2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPcost2Null() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Pcost2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPcost2Null()
            Me(Me.tabledtReportSale2.Pcost2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing Pprofit2 leaves Psale2 and Pcost2 untouched, so the three can stop agreeing
        ''' unless the caller clears or resets all of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPprofit2Null() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.Pprofit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPprofit2Null()
            Me(Me.tabledtReportSale2.Pprofit2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Because date_begin is text, an empty string counts as a value here. Only DBNull makes
        ''' this return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_beginNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.date_beginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_beginNull()
            Me(Me.tabledtReportSale2.date_beginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_endNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.date_endColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_endNull()
            Me(Me.tabledtReportSale2.date_endColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' customer is the last column of this row with a null test and setter pair. It follows the
        ''' same DBNull rules as the date fields above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustomerNull() As Boolean
            Return Me.IsNull(Me.tabledtReportSale2.customerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustomerNull()
            Me(Me.tabledtReportSale2.customerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtMemberRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table in its typed form. It is set once in the constructor so that
        ''' every accessor reaches its column objects without casting Me.Table again.
        ''' </summary>
        Private tabledtMember As dtMemberDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, so rows come from the owning
        ''' table's row-creation path rather than being built directly by outside code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast throws InvalidCastException if the builder belongs to a table other than
            ' dtMemberDataTable, so this row type can only live in that table.
            Me.tabledtMember = CType(Me.Table,dtMemberDataTable)
        End Sub
        
        ''' <summary>
        ''' member_id is text, so it compares and sorts as a string. Under an ordinal comparison,
        ''' "10" comes before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member_id() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.member_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member_id' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.member_idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' member_idcode has its own column, separate from member_id. The two are read and cleared
        ''' independently, and nothing here keeps them in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member_idcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.member_idcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member_idcode' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.member_idcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dtReportSale2Row and dtPayRow also have member_name columns. Copying a name between
        ''' those rows and this one needs an explicit assignment, because each property reads only
        ''' its own table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.member_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member_name' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.member_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member_shop() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.member_shopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member_shop' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.member_shopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member_address() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.member_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member_address' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.member_addressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The phone number is held as text, so leading zeros and separators are kept exactly as
        ''' they were written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.member_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member_tel' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.member_telColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qty is a String in this table, while the report rows read their sale and cost figures as
        ''' Double. Parse it before doing arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.qtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.qtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' login_name has the same shape as the column of that name in dtReportSale2, but it
        ''' belongs to dtMember's own table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property login_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.login_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'login_name' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.login_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three Bsh_ properties are read and written through dtMember's columns. Their values
        ''' are separate from the Bsh_ cells of report rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsh_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.Bsh_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_name' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.Bsh_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsh_address() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.Bsh_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_address' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.Bsh_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsh_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMember.Bsh_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsh_tel' in table 'dtMember' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMember.Bsh_telColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' member_id needs a null check like any other column. Nothing in this row forces it to
        ''' hold a value, and its getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember_idNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.member_idColumn)
        End Function
        
        ''' <summary>
        ''' Clearing member_id leaves member_idcode and the other member fields as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember_idNull()
            Me(Me.tabledtMember.member_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember_idcodeNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.member_idcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember_idcodeNull()
            Me(Me.tabledtMember.member_idcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.member_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember_nameNull()
            Me(Me.tabledtMember.member_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember_shopNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.member_shopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember_shopNull()
            Me(Me.tabledtMember.member_shopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember_addressNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.member_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember_addressNull()
            Me(Me.tabledtMember.member_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember_telNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.member_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember_telNull()
            Me(Me.tabledtMember.member_telColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This checks dtMember's own qty cell. Call it before reading qty, whose getter throws on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyNull()
            Me(Me.tabledtMember.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The null test for login_name works the same way as the others: IsNull looks at the raw
        ''' cell and never converts it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islogin_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.login_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlogin_nameNull()
            Me(Me.tabledtMember.login_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsh_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.Bsh_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsh_nameNull()
            Me(Me.tabledtMember.Bsh_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsh_addressNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.Bsh_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsh_addressNull()
            Me(Me.tabledtMember.Bsh_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsh_telNull() As Boolean
            Return Me.IsNull(Me.tabledtMember.Bsh_telColumn)
        End Function
        
        ''' <summary>
        ''' This is the last null setter of dtMemberRow. Like the others, it writes DBNull through
        ''' the indexer, so the row raises its change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsh_telNull()
            Me(Me.tabledtMember.Bsh_telColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtPayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Construction works as in dtMemberRow: only a DataRowBuilder from the owning table can
        ''' create the row, and the constructor caches the typed table reference used by every
        ''' accessor below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast pins this row to dtPayDataTable. A builder from any other table type makes
            ' the constructor throw InvalidCastException.
            Me.tabledtPay = CType(Me.Table,dtPayDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading member_name on a dtPay row whose name cell is DBNull throws
        ''' StrongTypingException with dtPay named in the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.member_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member_name' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.member_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' run_id is typed as String here, so an identifier such as "007" keeps its leading zeros.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_id() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.run_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_id' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.run_idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' pro_date is a date held as text. Sorting or filtering on it compares strings, not
        ''' calendar values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pro_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.pro_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_date' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPay.pro_dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a cell holding 1500, this returns 1500.0. For DBNull it throws
        ''' StrongTypingException. Callers can guard the read with the DataRow's own IsNull, given
        ''' the column name or the column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pro_sum() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtPay.pro_sumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pro_sum' in table 'dtPay' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double is boxed and stored through the indexer. The column's DataType then
                ' decides how it is kept in the table.
                Me(Me.tabledtPay.pro_sumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
