' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono's System.Data.OleDb throws
' NotImplementedException, and the Jet/ACE provider exists only on Windows. See OleDbConnection.vb.
' The SQL is the program's Jet SQL, rewritten for SQLite by JetSql.vb; the ? marks are bound by
' position and the parameter names are ignored, as with Jet.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Private _commandText As String = ""
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Property CommandType() As CommandType = CommandType.Text
        Public Property Connection() As OleDbConnection
        ' Kept for the program's sake only: the pending transaction of the connection applies anyway.
        Public Property Transaction() As OleDbTransaction

        Public Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                If value Is Nothing Then value = ""
                _commandText = value
            End Set
        End Property

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = Prepare()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ' The rows are read at once and the SQLite statement is finished before this returns, so a
        ' reader that is never closed holds no lock on the database file.
        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ReadAll())
        End Function

        ' First column of the first row; Nothing when there is no row, DBNull.Value for SQL NULL.
        Public Function ExecuteScalar() As Object
            Dim table As DataTable = ReadAll()
            If table.Rows.Count = 0 OrElse table.Columns.Count = 0 Then Return Nothing
            Return table.Rows(0)(0)
        End Function

        Private Function ReadAll() As DataTable
            Using cmd As SqliteCommand = Prepare()
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    Return JetSql.ReadTable(r)
                End Using
            End Using
        End Function

        Private Function Prepare() As SqliteCommand
            If Connection Is Nothing Then Throw New InvalidOperationException("The Connection property has not been initialized.")
            Return JetSql.MakeCommand(Connection, _commandText, _parameters.Values)
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub Clear()
            Values.Clear()
        End Sub

        ' The name is ignored: values go to the ? marks in the order they are added.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

End Namespace
