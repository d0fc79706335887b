Imports System.Text
Imports System.Security.Cryptography
Imports System.IO

Public Class TripleDES

    ' El key se necesita de 16 o 24 bytes.
    Public key As Byte() = New Byte(23) {&HA, &HB, &HC, &HD, &HE, &HF, &H10, &H11, &H1A, &H1B, &H1C, &H1D, &H1E, &H1F, &H20, &H21, &H2A, &H2B, &H2C, &H2D, &H2E, &H2F, &H30, &H31}
    Public iv As Byte() = New Byte(7) {65, 110, 68, 26, 69, 178, 200, 219}


    Function Encrypt(ByVal plainText As String) As Byte()
        Dim encoding As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
        Dim array1 As Byte() = encoding.GetBytes(plainText)

        Dim tdesProvider As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider
        Dim Transform As ICryptoTransform = tdesProvider.CreateEncryptor(Me.key, Me.iv)
        Dim memStream As MemoryStream = New MemoryStream
        Dim crypStream As CryptoStream = New CryptoStream(memStream, Transform, CryptoStreamMode.Write)

        ' write the byte data to the crypto stream and flush it
        crypStream.Write(array1, 0, array1.Length)
        crypStream.FlushFinalBlock()

        ' rewind the memory stream and read its contents into the byte[] array
        memStream.Position = 0

        Dim array2 As Byte() = New Byte(CInt(memStream.Length - 1)) {}
        Dim rdlen As Integer = memStream.Read(array2, 0, CInt(memStream.Length))

        ' Close the crypto stream
        crypStream.Close()
        Return array2

    End Function

    Function Decrypt(ByVal inputInBytes As Byte()) As String

        Dim encoding As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
        Dim tdesProvider As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider
        Dim Transform As ICryptoTransform = tdesProvider.CreateDecryptor(Me.key, Me.iv)
        Dim memStream As MemoryStream = New MemoryStream
        Dim crypStream As CryptoStream = New CryptoStream(memStream, Transform, CryptoStreamMode.Write)

        ' write the encrypted bytes to the crypto stream and flush it
        crypStream.Write(inputInBytes, 0, inputInBytes.Length)
        Try
            crypStream.FlushFinalBlock()
        Catch ex As Exception
            MsgBox(Resources.GetValue(ResourceName.MSGINCORRECTCODE), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))
            Return ""
        End Try

        ' rewind the memory stream and read its contents into the output byte[] array
        memStream.Position = 0

        Dim output As Byte() = New Byte(CInt(memStream.Length - 1)) {}
        memStream.Read(output, 0, CInt(memStream.Length))

        ' Close the crypto stream
        crypStream.Close()

        ' Return the string version of the array that was encoded in the input.

        Dim encoding1 As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
        Return encoding1.GetString(output)


    End Function

End Class
