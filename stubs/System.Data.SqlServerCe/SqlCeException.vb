' Stand-in for SQL Server Compact (System.Data.SqlServerCe) on SQLite through Mono.Data.Sqlite:
' the engine's exception, raised in place of SqliteException.

Namespace System.Data.SqlServerCe
    Public Class SqlCeException
        Inherits DbException

        Friend Sub New(inner As Exception)
            MyBase.New(inner.Message, inner)
        End Sub
    End Class
End Namespace
