Namespace System.Data.SqlServerCe
    Friend Class Placeholder
    End Class
End Namespace
