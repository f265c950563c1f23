' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono's System.Data.OleDb throws
' NotImplementedException, and the Jet/ACE provider exists only on Windows. See OleDbConnection.vb.
' SQLite transactions belong to the connection, so every command on the connection runs inside
' the pending transaction, whether or not its Transaction property is set.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbTransaction
        Private _tr As SqliteTransaction
        Private _conn As OleDbConnection

        Friend Sub New(ByVal conn As OleDbConnection, ByVal tr As SqliteTransaction)
            _conn = conn
            _tr = tr
        End Sub

        ' The connection while the transaction is pending; Nothing once it is committed or rolled back.
        Public ReadOnly Property Connection() As OleDbConnection
            Get
                If _tr Is Nothing Then Return Nothing
                Return _conn
            End Get
        End Property

        Public Sub Commit()
            If _tr Is Nothing Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            ' A failed commit leaves the transaction pending, so the caller's Rollback still works.
            _tr.Commit()
            _tr = Nothing
        End Sub

        Public Sub Rollback()
            If _tr Is Nothing Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            Try
                If _tr.Connection IsNot Nothing Then _tr.Rollback()
            Finally
                _tr = Nothing
            End Try
        End Sub
    End Class

End Namespace
