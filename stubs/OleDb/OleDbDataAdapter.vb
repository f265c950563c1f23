' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono's System.Data.OleDb throws
' NotImplementedException, and the Jet/ACE provider exists only on Windows. See OleDbConnection.vb.
' MyMinimart only declares fields of this type and never creates one, so it has no members.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
    End Class

End Namespace
