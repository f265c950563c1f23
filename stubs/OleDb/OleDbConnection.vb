' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono's System.Data.OleDb throws
' NotImplementedException, and the Jet/ACE provider exists only on Windows. Only the members
' MyMinimart calls are here. The connection string stays an OLE DB one; only Data Source is read.
' When the database file does not exist, Open creates it from the schema script MyMinimart.sql
' that ships beside the exe.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private Const SchemaScript As String = "MyMinimart.sql"

        Private _connectionString As String = ""
        Private _db As SqliteConnection
        ' Declared column types, read from the database on first use: table -> column -> type.
        Private _tables As Dictionary(Of String, Dictionary(Of String, String))

        Public Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
            Get
                If _db Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        Public Sub Open()
            ' An open connection stays as it is (OLE DB would throw here).
            If _db IsNot Nothing Then Exit Sub
            Dim file As String = DatabaseFile()
            If Not Global.System.IO.File.Exists(file) Then CreateDatabase(file)
            Dim db As New SqliteConnection("Data Source=" & file & ";Version=3")
            db.Open()
            _db = db
        End Sub

        Public Sub Close()
            ' Closing rolls back a transaction that is still pending, as OLE DB does.
            If _db Is Nothing Then Exit Sub
            Try
                _db.Close()
                _db.Dispose()
            Finally
                _db = Nothing
                _tables = Nothing
            End Try
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Database().BeginTransaction())
        End Function

        Friend Function Database() As SqliteConnection
            If _db Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Return _db
        End Function

        ' Declared types of a table's columns (upper case, by column name); Nothing for an unknown table.
        Friend Function ColumnTypes(ByVal table As String) As Dictionary(Of String, String)
            If _tables Is Nothing Then
                _tables = New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
                Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type IN ('table','view')", Database())
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        While r.Read()
                            _tables(r.GetString(0)) = Nothing
                        End While
                    End Using
                End Using
            End If
            If Not _tables.ContainsKey(table) Then Return Nothing
            If _tables(table) Is Nothing Then
                Dim cols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Using cmd As New SqliteCommand("PRAGMA table_info(""" & table.Replace("""", """""") & """)", Database())
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        While r.Read()
                            cols(CStr(r("name"))) = If(TypeOf r("type") Is DBNull, "", CStr(r("type")).ToUpperInvariant())
                        End While
                    End Using
                End Using
                _tables(table) = cols
            End If
            Return _tables(table)
        End Function

        ' The Data Source of the connection string as a full path. A path without a folder is taken
        ' beside the exe. Off Windows, a Windows path (C:\...\x.db or \\server\...) keeps only its
        ' file name, beside the exe, and other backslashes become slashes.
        Private Function DatabaseFile() As String
            Dim file As String = ""
            For Each part As String In _connectionString.Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                    file = part.Substring(eq + 1).Trim().Trim(""""c, "'"c).Trim()
                End If
            Next
            If file = "" Then Throw New InvalidOperationException("The connection string has no Data Source.")
            If Global.System.IO.Path.DirectorySeparatorChar <> "\"c Then
                If (file.Length >= 2 AndAlso file(1) = ":"c) OrElse file.StartsWith("\\") Then
                    file = file.Substring(file.LastIndexOfAny(New Char() {"\"c, ":"c}) + 1)
                End If
                file = file.Replace("\"c, "/"c)
            End If
            If Not Global.System.IO.Path.IsPathRooted(file) Then
                file = Global.System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file)
            End If
            Return Global.System.IO.Path.GetFullPath(file)
        End Function

        ' Makes a new database by running the schema script (CREATE TABLE and seed INSERTs).
        ' A failed script leaves no file behind, so the next Open tries again.
        Private Sub CreateDatabase(ByVal file As String)
            Dim script As String = Global.System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, SchemaScript)
            If Not Global.System.IO.File.Exists(script) Then
                Throw New Global.System.IO.FileNotFoundException("The database " & file & " does not exist, and the schema script to create it is missing.", script)
            End If
            Dim sql As String = Global.System.IO.File.ReadAllText(script, Global.System.Text.Encoding.UTF8)
            Dim folder As String = Global.System.IO.Path.GetDirectoryName(file)
            If folder <> "" Then Global.System.IO.Directory.CreateDirectory(folder)
            Try
                Using db As New SqliteConnection("Data Source=" & file & ";Version=3")
                    db.Open()
                    Using tr As SqliteTransaction = db.BeginTransaction()
                        Using cmd As New SqliteCommand(sql, db, tr)
                            cmd.ExecuteNonQuery()
                        End Using
                        tr.Commit()
                    End Using
                End Using
            Catch
                Global.System.IO.File.Delete(file)
                Throw
            End Try
        End Sub
    End Class

End Namespace
