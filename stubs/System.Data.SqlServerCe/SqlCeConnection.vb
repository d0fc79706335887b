' Stand-in for SQL Server Compact (System.Data.SqlServerCe) on SQLite through Mono.Data.Sqlite:
' the connection, with the connection-string keys translated for SQLite.

Namespace System.Data.SqlServerCe
    Public Class SqlCeConnection
        Inherits DbConnection

        Friend Inner As New SqliteConnection
        Private _connectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' Backslashes in Data Source become slashes; Password and Max Database Size are dropped;
        ''' a missing file fails to open, as it does in SQL Server Compact.
        ''' </summary>
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                Dim kept As New List(Of String)
                ' Parts are split at every semicolon, with no handling of quoted values, unlike
                ' the SQL Server Compact connection-string parser.
                For Each part As String In value.Split(";"c)
                    Dim key As String = part.Split("="c)(0).Trim()
                    If key.Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                        kept.Add(part.Replace("\", "/"))
                    ElseIf key <> "" AndAlso Not Regex.IsMatch(key, "^(Password|Max Database Size)$", RegexOptions.IgnoreCase) Then
                        kept.Add(part)
                    End If
                Next
                kept.Add("FailIfMissing=True")
                Inner.ConnectionString = String.Join(";", kept)
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives the SQLite engine's version rather than a SQL Server Compact version
                ' number.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Try
                Inner.Open()
            Catch ex As SqliteException
                Throw New SqlCeException(ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Shadows Function BeginTransaction(isolationLevel As IsolationLevel) As SqlCeTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
