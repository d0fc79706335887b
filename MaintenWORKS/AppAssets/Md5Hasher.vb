' Hashes a string with MD5 over its UTF-8 bytes, then has ToHexString join each digest byte's
' ToString text and lowercase it. The digest is always 16 bytes, so the joined text is built from
' 16 pieces whatever the input length.
Imports MaintenWORKS
Imports System.Text
Imports System.Security.Cryptography

Namespace Global.AppAssets
    Friend Module Md5Hasher
        Public Function HashString(ByVal text As String) As String
            Dim hasher As MD5CryptoServiceProvider
            Dim inputBytes, hashBytes As [Byte]()
            Dim result As String


            hasher = New MD5CryptoServiceProvider()
            inputBytes = System.Text.Encoding.UTF8.GetBytes(text)
            hashBytes = hasher.ComputeHash(inputBytes)

            hasher = Nothing
            result = ToHexString(hashBytes)
            Return result
        End Function
        Private Function ToHexString(ByVal bytes As [Byte]()) As String

            ' The capacity is only a starting size; the builder grows if the joined byte texts run
            ' longer.
            Dim builder As New StringBuilder(bytes.Length)
            Dim index As Integer
            For index = 0 To bytes.Length - 1
                builder.Append(bytes(index).ToString(""))
            Next
            Return builder.ToString().ToLower()
        End Function
    End Module
End Namespace
