' Stand-in for SQL Server Compact (System.Data.SqlServerCe) on SQLite through Mono.Data.Sqlite:
' a command. Each execution runs a new SQLite command, so a command can run again while its
' previous reader is open, as in SQL Server Compact. The SQL Server Compact constructs that
' SQLite lacks are translated on the way (TOP n, #date#, WITH(INDEX(...)), a number glued to
' AND/OR).

Namespace System.Data.SqlServerCe
    ''' <summary>
    ''' Only the caller-facing classes are rebuilt here; SQL Server Compact's own engine is not
    ''' involved, and each command runs as a fresh SQLite command.
    ''' </summary>
    Public Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection)
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection, transaction As SqlCeTransaction)
            Me.New(commandText, connection)
            _transaction = transaction
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Overrides Property DesignTimeVisible As Boolean

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw New SqlCeException(ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Try
                    Return cmd.ExecuteScalar()
                Catch ex As SqliteException
                    Throw New SqlCeException(ex)
                End Try
            End Using
        End Function

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), SqlCeDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Try
                Return New SqlCeDataReader(ToSqlite().ExecuteReader(behavior))
            Catch ex As SqliteException
                Throw New SqlCeException(ex)
            End Try
        End Function

        ''' <summary>
        ''' Prepare does nothing in this stub, whereas SQL Server Compact prepares the command on
        ''' the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ''' <summary>
        ''' The SQLite command for one execution: translated text, the inner connection and
        ''' transaction, and a copy of each parameter.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            ' Unlike SQL Server Compact, which runs the text as given, the text is first rewritten
            ' by Translate.
            Dim cmd As New SqliteCommand(Translate(CommandText), _connection.Inner)
            If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Inner
            ' Only each parameter's name and value pass to SQLite, with null becoming DBNull; a
            ' DbType, size or direction set on it has no effect here, while SQL Server Compact
            ' uses the parameter's type when it binds the value.
            For Each p As SqlCeParameter In _parameters
                cmd.Parameters.Add(New SqliteParameter(p.ParameterName, If(p.Value, DBNull.Value)))
            Next
            Return cmd
        End Function

        Friend Shared Function Translate(sql As String) As String
            sql = Regex.Replace(sql, "\s*WITH\s*\(\s*INDEX\s*\([^)]*\)\s*\)", "", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\b(\d+)(AND|OR)\b", "$1 $2", RegexOptions.IgnoreCase)
            ' Date text between hashes is read in the current culture and written as a quoted
            ' 'yyyy-MM-dd HH:mm:ss' string; text that does not parse as a date keeps its hashes.
            sql = Regex.Replace(sql, "#([^#]+)#", Function(m)
                                                      Dim d As Date
                                                      If Not Date.TryParse(m.Groups(1).Value, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return m.Value
                                                      Return "'" & d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
                                                  End Function)
            ' TOP n or TOP (n) becomes a trailing LIMIT once a final semicolon is dropped; for
            ' example, "SELECT TOP 5 * FROM T;" becomes "SELECT * FROM T LIMIT 5".
            Dim top As Match = Regex.Match(sql, "^\s*SELECT\s+TOP\s*\(?\s*(\d+)\s*\)?\s", RegexOptions.IgnoreCase)
            If top.Success Then
                sql = "SELECT " & sql.Substring(top.Length).TrimEnd().TrimEnd(";"c) & " LIMIT " & top.Groups(1).Value
            End If
            Return sql
        End Function
    End Class
End Namespace
