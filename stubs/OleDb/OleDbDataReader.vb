' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono's System.Data.OleDb throws
' NotImplementedException, and the Jet/ACE provider exists only on Windows. See OleDbConnection.vb.
' The rows are already read into a DataTable (OleDbCommand.ExecuteReader); this reader walks
' them. Close may be called any number of times, and HasRows still answers after Close.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Inherits Global.System.Data.Common.DbDataReader

        Private ReadOnly _rows As DataTableReader
        Private ReadOnly _hasRows As Boolean

        Friend Sub New(ByVal table As DataTable)
            _rows = table.CreateDataReader()
            _hasRows = table.Rows.Count > 0
        End Sub

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _hasRows
            End Get
        End Property

        Public Overrides Sub Close()
            _rows.Close()
        End Sub

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _rows.IsClosed
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _rows.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _rows.NextResult()
        End Function

        Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return _rows(ordinal)
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _rows(name)
            End Get
        End Property

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _rows.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                ' This stub always returns -1, even after an insert, update or delete, whereas
                ' OleDbDataReader gives -1 only for a SELECT and otherwise reports the number of
                ' rows changed.
                Return -1
            End Get
        End Property

        Public Overrides Function GetSchemaTable() As DataTable
            Return _rows.GetSchemaTable()
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _rows.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _rows.GetOrdinal(name)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _rows.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _rows.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return _rows.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return _rows.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _rows.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return _rows.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return _rows.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _rows.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return _rows.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _rows.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return _rows.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return _rows.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return _rows.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return _rows.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _rows.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return _rows.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return _rows.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return _rows.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return _rows.GetString(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return New Global.System.Data.Common.DbEnumerator(Me)
        End Function
    End Class

End Namespace
