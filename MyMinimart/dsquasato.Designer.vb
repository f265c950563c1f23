Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsquasato"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsquasato
    Inherits Global.System.Data.DataSet
    
    Private tabledtfix As dtfixDataTable
    
    Private tabledtProduct As dtProductDataTable
    
    Private tabledtReportSale2 As dtReportSale2DataTable
    
    Private tabledtMember As dtMemberDataTable
    
    Private tabledtPay As dtPayDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtFix")) Is Nothing) Then
                MyBase.Tables.Add(New dtfixDataTable(ds.Tables("dtFix")))
            End If
            If (Not (ds.Tables("dtProduct")) Is Nothing) Then
                MyBase.Tables.Add(New dtProductDataTable(ds.Tables("dtProduct")))
            End If
            If (Not (ds.Tables("dtReportSale2")) Is Nothing) Then
                MyBase.Tables.Add(New dtReportSale2DataTable(ds.Tables("dtReportSale2")))
            End If
            If (Not (ds.Tables("dtMember")) Is Nothing) Then
                MyBase.Tables.Add(New dtMemberDataTable(ds.Tables("dtMember")))
            End If
            If (Not (ds.Tables("dtPay")) Is Nothing) Then
                MyBase.Tables.Add(New dtPayDataTable(ds.Tables("dtPay")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtfix() As dtfixDataTable
        Get
            Return Me.tabledtfix
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtProduct() As dtProductDataTable
        Get
            Return Me.tabledtProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtReportSale2() As dtReportSale2DataTable
        Get
            Return Me.tabledtReportSale2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtMember() As dtMemberDataTable
        Get
            Return Me.tabledtMember
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtPay() As dtPayDataTable
        Get
            Return Me.tabledtPay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsquasato = CType(MyBase.Clone,dsquasato)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("dtFix")) Is Nothing) Then
                MyBase.Tables.Add(New dtfixDataTable(ds.Tables("dtFix")))
            End If
            If (Not (ds.Tables("dtProduct")) Is Nothing) Then
                MyBase.Tables.Add(New dtProductDataTable(ds.Tables("dtProduct")))
            End If
            If (Not (ds.Tables("dtReportSale2")) Is Nothing) Then
                MyBase.Tables.Add(New dtReportSale2DataTable(ds.Tables("dtReportSale2")))
            End If
            If (Not (ds.Tables("dtMember")) Is Nothing) Then
                MyBase.Tables.Add(New dtMemberDataTable(ds.Tables("dtMember")))
            End If
            If (Not (ds.Tables("dtPay")) Is Nothing) Then
                MyBase.Tables.Add(New dtPayDataTable(ds.Tables("dtPay")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtfix = CType(MyBase.Tables("dtFix"),dtfixDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtfix) Is Nothing) Then
                Me.tabledtfix.InitVars
            End If
        End If
        Me.tabledtProduct = CType(MyBase.Tables("dtProduct"),dtProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProduct) Is Nothing) Then
                Me.tabledtProduct.InitVars
            End If
        End If
        Me.tabledtReportSale2 = CType(MyBase.Tables("dtReportSale2"),dtReportSale2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtReportSale2) Is Nothing) Then
                Me.tabledtReportSale2.InitVars
            End If
        End If
        Me.tabledtMember = CType(MyBase.Tables("dtMember"),dtMemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMember) Is Nothing) Then
                Me.tabledtMember.InitVars
            End If
        End If
        Me.tabledtPay = CType(MyBase.Tables("dtPay"),dtPayDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPay) Is Nothing) Then
                Me.tabledtPay.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsquasato"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsquasato.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtfix = New dtfixDataTable()
        MyBase.Tables.Add(Me.tabledtfix)
        Me.tabledtProduct = New dtProductDataTable()
        MyBase.Tables.Add(Me.tabledtProduct)
        Me.tabledtReportSale2 = New dtReportSale2DataTable()
        MyBase.Tables.Add(Me.tabledtReportSale2)
        Me.tabledtMember = New dtMemberDataTable()
        MyBase.Tables.Add(Me.tabledtMember)
        Me.tabledtPay = New dtPayDataTable()
        MyBase.Tables.Add(Me.tabledtPay)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtfix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtReportSale2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtMember() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtPay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsquasato = New dsquasato()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtfixDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTrun_id As Global.System.Data.DataColumn
        
        Private columndtp_receive As Global.System.Data.DataColumn
        
        Private columnTcus As Global.System.Data.DataColumn
        
        Private columnTtel As Global.System.Data.DataColumn
        
        Private columngrp_name As Global.System.Data.DataColumn
        
        Private columnbrand_name As Global.System.Data.DataColumn
        
        Private columnTmodel As Global.System.Data.DataColumn
        
        Private columnTsn As Global.System.Data.DataColumn
        
        Private columnqty As Global.System.Data.DataColumn
        
        Private columnlogin_name As Global.System.Data.DataColumn
        
        Private columnBsh_name As Global.System.Data.DataColumn
        
        Private columnBsh_address As Global.System.Data.DataColumn
        
        Private columnBsh_tel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtFix"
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
        Public ReadOnly Property Trun_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrun_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtp_receiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtp_receive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TcusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTcus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TtelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTtel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grp_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrp_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property brand_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrand_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmodelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmodel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TsnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtfixRow
            Get
                Return CType(Me.Rows(index),dtfixRow)
            End Get
        End Property
        
        Public Event dtfixRowChanging As dtfixRowChangeEventHandler
        
        Public Event dtfixRowChanged As dtfixRowChangeEventHandler
        
        Public Event dtfixRowDeleting As dtfixRowChangeEventHandler
        
        Public Event dtfixRowDeleted As dtfixRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtfixRow(ByVal row As dtfixRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtfixRow(ByVal Trun_id As String, ByVal dtp_receive As String, ByVal Tcus As String, ByVal Ttel As String, ByVal grp_name As String, ByVal brand_name As String, ByVal Tmodel As String, ByVal Tsn As String, ByVal qty As String, ByVal login_name As String, ByVal Bsh_name As String, ByVal Bsh_address As String, ByVal Bsh_tel As String) As dtfixRow
            Dim rowdtfixRow As dtfixRow = CType(Me.NewRow,dtfixRow)
            Dim columnValuesArray() As Object = New Object() {Trun_id, dtp_receive, Tcus, Ttel, grp_name, brand_name, Tmodel, Tsn, qty, login_name, Bsh_name, Bsh_address, Bsh_tel}
            rowdtfixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtfixRow)
            Return rowdtfixRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtfixDataTable = CType(MyBase.Clone,dtfixDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtfixDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTrun_id = MyBase.Columns("Trun_id")
            Me.columndtp_receive = MyBase.Columns("dtp_receive")
            Me.columnTcus = MyBase.Columns("Tcus")
            Me.columnTtel = MyBase.Columns("Ttel")
            Me.columngrp_name = MyBase.Columns("grp_name")
            Me.columnbrand_name = MyBase.Columns("brand_name")
            Me.columnTmodel = MyBase.Columns("Tmodel")
            Me.columnTsn = MyBase.Columns("Tsn")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnlogin_name = MyBase.Columns("login_name")
            Me.columnBsh_name = MyBase.Columns("Bsh_name")
            Me.columnBsh_address = MyBase.Columns("Bsh_address")
            Me.columnBsh_tel = MyBase.Columns("Bsh_tel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTrun_id = New Global.System.Data.DataColumn("Trun_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrun_id)
            Me.columndtp_receive = New Global.System.Data.DataColumn("dtp_receive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtp_receive)
            Me.columnTcus = New Global.System.Data.DataColumn("Tcus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTcus)
            Me.columnTtel = New Global.System.Data.DataColumn("Ttel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtel)
            Me.columngrp_name = New Global.System.Data.DataColumn("grp_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrp_name)
            Me.columnbrand_name = New Global.System.Data.DataColumn("brand_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrand_name)
            Me.columnTmodel = New Global.System.Data.DataColumn("Tmodel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTmodel)
            Me.columnTsn = New Global.System.Data.DataColumn("Tsn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsn)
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
            Me.ExtendedProperties.Add("Generator_RowClassName", "dtfixRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "dtfixRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "dtfixRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "dtfixDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "dtfix")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tabledtfix")
            Me.ExtendedProperties.Add("Generator_UserTableName", "dtFix")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtfixRow() As dtfixRow
            Return CType(Me.NewRow,dtfixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtfixRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtfixRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtfixRowChangedEvent) Is Nothing) Then
                RaiseEvent dtfixRowChanged(Me, New dtfixRowChangeEvent(CType(e.Row,dtfixRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtfixRowChangingEvent) Is Nothing) Then
                RaiseEvent dtfixRowChanging(Me, New dtfixRowChangeEvent(CType(e.Row,dtfixRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtfixRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtfixRowDeleted(Me, New dtfixRowChangeEvent(CType(e.Row,dtfixRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtfixRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtfixRowDeleting(Me, New dtfixRowChangeEvent(CType(e.Row,dtfixRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtfixRow(ByVal row As dtfixRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
