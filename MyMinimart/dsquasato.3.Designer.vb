Option Strict Off
Option Explicit On

Partial Public Class dsquasato
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtReportSale2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event dtReportSale2RowDeleting As dtReportSale2RowChangeEventHandler
        
        Public Event dtReportSale2RowDeleted As dtReportSale2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtReportSale2Row(ByVal row As dtReportSale2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtReportSale2Row(ByVal run_id As String, ByVal pro_date As String, ByVal member_name As String, ByVal pro_sum As Double, ByVal price_cost_sum_total As Double, ByVal qty As String, ByVal login_name As String, ByVal Bsh_name As String, ByVal Bsh_address As String, ByVal Bsh_tel As String, ByVal Sqty As String, ByVal Psale As Double, ByVal Pcost As Double, ByVal Pprofit As Double, ByVal Sqty1 As String, ByVal Psale1 As Double, ByVal Pcost1 As Double, ByVal Pprofit1 As Double, ByVal Sqty2 As String, ByVal Psale2 As Double, ByVal Pcost2 As Double, ByVal Pprofit2 As Double, ByVal date_begin As String, ByVal date_end As String, ByVal customer As String) As dtReportSale2Row
            Dim rowdtReportSale2Row As dtReportSale2Row = CType(Me.NewRow,dtReportSale2Row)
            Dim columnValuesArray() As Object = New Object() {run_id, pro_date, member_name, pro_sum, price_cost_sum_total, qty, login_name, Bsh_name, Bsh_address, Bsh_tel, Sqty, Psale, Pcost, Pprofit, Sqty1, Psale1, Pcost1, Pprofit1, Sqty2, Psale2, Pcost2, Pprofit2, date_begin, date_end, customer}
            rowdtReportSale2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtReportSale2Row)
            Return rowdtReportSale2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtReportSale2DataTable = CType(MyBase.Clone,dtReportSale2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtReportSale2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrun_id = MyBase.Columns("run_id")
            Me.columnpro_date = MyBase.Columns("pro_date")
            Me.columnmember_name = MyBase.Columns("member_name")
            Me.columnpro_sum = MyBase.Columns("pro_sum")
            Me.columnprice_cost_sum_total = MyBase.Columns("price_cost_sum_total")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnlogin_name = MyBase.Columns("login_name")
            Me.columnBsh_name = MyBase.Columns("Bsh_name")
            Me.columnBsh_address = MyBase.Columns("Bsh_address")
            Me.columnBsh_tel = MyBase.Columns("Bsh_tel")
            Me.columnSqty = MyBase.Columns("Sqty")
            Me.columnPsale = MyBase.Columns("Psale")
            Me.columnPcost = MyBase.Columns("Pcost")
            Me.columnPprofit = MyBase.Columns("Pprofit")
            Me.columnSqty1 = MyBase.Columns("Sqty1")
            Me.columnPsale1 = MyBase.Columns("Psale1")
            Me.columnPcost1 = MyBase.Columns("Pcost1")
            Me.columnPprofit1 = MyBase.Columns("Pprofit1")
            Me.columnSqty2 = MyBase.Columns("Sqty2")
            Me.columnPsale2 = MyBase.Columns("Psale2")
            Me.columnPcost2 = MyBase.Columns("Pcost2")
            Me.columnPprofit2 = MyBase.Columns("Pprofit2")
            Me.columndate_begin = MyBase.Columns("date_begin")
            Me.columndate_end = MyBase.Columns("date_end")
            Me.columncustomer = MyBase.Columns("customer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrun_id = New Global.System.Data.DataColumn("run_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_id)
            Me.columnpro_date = New Global.System.Data.DataColumn("pro_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpro_date)
            Me.columnmember_name = New Global.System.Data.DataColumn("member_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember_name)
            Me.columnpro_sum = New Global.System.Data.DataColumn("pro_sum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpro_sum)
            Me.columnprice_cost_sum_total = New Global.System.Data.DataColumn("price_cost_sum_total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprice_cost_sum_total)
            Me.columnqty = New Global.System.Data.DataColumn("qty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnlogin_name = New Global.System.Data.DataColumn("login_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogin_name)
            Me.columnBsh_name = New Global.System.Data.DataColumn("Bsh_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsh_name)
            Me.columnBsh_address = New Global.System.Data.DataColumn("Bsh_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsh_address)
            Me.columnBsh_tel = New Global.System.Data.DataColumn("Bsh_tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsh_tel)
            Me.columnSqty = New Global.System.Data.DataColumn("Sqty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSqty)
            Me.columnPsale = New Global.System.Data.DataColumn("Psale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPsale)
            Me.columnPcost = New Global.System.Data.DataColumn("Pcost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPcost)
            Me.columnPprofit = New Global.System.Data.DataColumn("Pprofit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPprofit)
            Me.columnSqty1 = New Global.System.Data.DataColumn("Sqty1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSqty1)
            Me.columnPsale1 = New Global.System.Data.DataColumn("Psale1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPsale1)
            Me.columnPcost1 = New Global.System.Data.DataColumn("Pcost1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPcost1)
            Me.columnPprofit1 = New Global.System.Data.DataColumn("Pprofit1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPprofit1)
            Me.columnSqty2 = New Global.System.Data.DataColumn("Sqty2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSqty2)
            Me.columnPsale2 = New Global.System.Data.DataColumn("Psale2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPsale2)
            Me.columnPcost2 = New Global.System.Data.DataColumn("Pcost2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPcost2)
            Me.columnPprofit2 = New Global.System.Data.DataColumn("Pprofit2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPprofit2)
            Me.columndate_begin = New Global.System.Data.DataColumn("date_begin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_begin)
            Me.columndate_end = New Global.System.Data.DataColumn("date_end", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_end)
            Me.columncustomer = New Global.System.Data.DataColumn("customer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtReportSale2Row() As dtReportSale2Row
            Return CType(Me.NewRow,dtReportSale2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtReportSale2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtReportSale2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtReportSale2RowChanged(Me, New dtReportSale2RowChangeEvent(CType(e.Row,dtReportSale2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtReportSale2RowChanging(Me, New dtReportSale2RowChangeEvent(CType(e.Row,dtReportSale2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtReportSale2RowDeleted(Me, New dtReportSale2RowChangeEvent(CType(e.Row,dtReportSale2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtReportSale2RowDeleting(Me, New dtReportSale2RowChangeEvent(CType(e.Row,dtReportSale2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtReportSale2Row(ByVal row As dtReportSale2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsquasato = New dsquasato
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtReportSale2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtMemberDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnmember_id As Global.System.Data.DataColumn
        
        Private columnmember_idcode As Global.System.Data.DataColumn
        
        Private columnmember_name As Global.System.Data.DataColumn
        
        Private columnmember_shop As Global.System.Data.DataColumn
        
        Private columnmember_address As Global.System.Data.DataColumn
        
        Private columnmember_tel As Global.System.Data.DataColumn
        
        Private columnqty As Global.System.Data.DataColumn
        
        Private columnlogin_name As Global.System.Data.DataColumn
        
        Private columnBsh_name As Global.System.Data.DataColumn
        
        Private columnBsh_address As Global.System.Data.DataColumn
        
        Private columnBsh_tel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtMember"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property member_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property member_idcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember_idcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property member_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property member_shopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember_shop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property member_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property member_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember_tel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property login_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogin_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bsh_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsh_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bsh_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsh_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bsh_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsh_tel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtMemberRow
            Get
                Return CType(Me.Rows(index),dtMemberRow)
            End Get
        End Property
        
        Public Event dtMemberRowChanging As dtMemberRowChangeEventHandler
        
        Public Event dtMemberRowChanged As dtMemberRowChangeEventHandler
        
        Public Event dtMemberRowDeleting As dtMemberRowChangeEventHandler
        
        Public Event dtMemberRowDeleted As dtMemberRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtMemberRow(ByVal row As dtMemberRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtMemberRow(ByVal member_id As String, ByVal member_idcode As String, ByVal member_name As String, ByVal member_shop As String, ByVal member_address As String, ByVal member_tel As String, ByVal qty As String, ByVal login_name As String, ByVal Bsh_name As String, ByVal Bsh_address As String, ByVal Bsh_tel As String) As dtMemberRow
            Dim rowdtMemberRow As dtMemberRow = CType(Me.NewRow,dtMemberRow)
            Dim columnValuesArray() As Object = New Object() {member_id, member_idcode, member_name, member_shop, member_address, member_tel, qty, login_name, Bsh_name, Bsh_address, Bsh_tel}
            rowdtMemberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtMemberRow)
            Return rowdtMemberRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtMemberDataTable = CType(MyBase.Clone,dtMemberDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtMemberDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnmember_id = MyBase.Columns("member_id")
            Me.columnmember_idcode = MyBase.Columns("member_idcode")
            Me.columnmember_name = MyBase.Columns("member_name")
            Me.columnmember_shop = MyBase.Columns("member_shop")
            Me.columnmember_address = MyBase.Columns("member_address")
            Me.columnmember_tel = MyBase.Columns("member_tel")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnlogin_name = MyBase.Columns("login_name")
            Me.columnBsh_name = MyBase.Columns("Bsh_name")
            Me.columnBsh_address = MyBase.Columns("Bsh_address")
            Me.columnBsh_tel = MyBase.Columns("Bsh_tel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnmember_id = New Global.System.Data.DataColumn("member_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember_id)
            Me.columnmember_idcode = New Global.System.Data.DataColumn("member_idcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember_idcode)
            Me.columnmember_name = New Global.System.Data.DataColumn("member_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember_name)
            Me.columnmember_shop = New Global.System.Data.DataColumn("member_shop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember_shop)
            Me.columnmember_address = New Global.System.Data.DataColumn("member_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember_address)
            Me.columnmember_tel = New Global.System.Data.DataColumn("member_tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember_tel)
            Me.columnqty = New Global.System.Data.DataColumn("qty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnlogin_name = New Global.System.Data.DataColumn("login_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogin_name)
            Me.columnBsh_name = New Global.System.Data.DataColumn("Bsh_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsh_name)
            Me.columnBsh_address = New Global.System.Data.DataColumn("Bsh_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsh_address)
            Me.columnBsh_tel = New Global.System.Data.DataColumn("Bsh_tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsh_tel)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtMemberRow() As dtMemberRow
            Return CType(Me.NewRow,dtMemberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtMemberRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtMemberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtMemberRowChanged(Me, New dtMemberRowChangeEvent(CType(e.Row,dtMemberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtMemberRowChanging(Me, New dtMemberRowChangeEvent(CType(e.Row,dtMemberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtMemberRowDeleted(Me, New dtMemberRowChangeEvent(CType(e.Row,dtMemberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtMemberRowDeleting(Me, New dtMemberRowChangeEvent(CType(e.Row,dtMemberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtMemberRow(ByVal row As dtMemberRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
