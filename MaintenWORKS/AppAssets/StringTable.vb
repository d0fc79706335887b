' Blank placeholder for the program's hidden strings (StringTable.GetString(n), s32, s33).
' Their text is not in these files: every member returns an empty string.
Namespace Global.AppAssets
    Public NotInheritable Class StringTable
        Public Shared Function GetString(ByVal id As Integer) As String
            Return String.Empty
        End Function
    End Class
End Namespace

Public Module HiddenStrings
    Public ReadOnly Property s32 As String
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property s33 As String
        Get
            Return String.Empty
        End Get
    End Property
End Module
