' Stand-in for SQL Server Compact (System.Data.SqlServerCe) on SQLite through Mono.Data.Sqlite:
' a command parameter and the parameter collection. SqlCeCommand copies them into SQLite
' parameters when it runs, each value bound by its own type (the SqlDbType is not needed by SQLite).

Namespace System.Data.SqlServerCe
    Public Class SqlCeParameter
        Inherits DbParameter

        ''' <summary>
        ''' Both short constructors are Friend in this stub, while the library's SqlCeParameter
        ''' offers a public parameterless constructor and a public name-and-value one, so code
        ''' outside the assembly gets parameters only from AddWithValue or the ten-argument
        ''' constructor.
        ''' </summary>
        Friend Sub New()
        End Sub

        Friend Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        ''' <summary>
        ''' This stub drops dbType, precision and scale, so DbType stays Object; the library's
        ''' SqlCeParameter keeps all three and sets DbType to match the SqlDbType given.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        ''' <summary>Kept for the base class only: SQLite takes each value by its own type.</summary>
        Public Overrides Property DbType As DbType = DbType.Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            _items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Default Public Shadows ReadOnly Property Item(index As Integer) As SqlCeParameter
            Get
                Return _items(index)
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class
End Namespace
