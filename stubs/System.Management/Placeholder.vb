Namespace System.Management
    Friend Class Placeholder
    End Class
End Namespace
