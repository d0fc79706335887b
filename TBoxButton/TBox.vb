''' <summary>
''' Names of the texts kept in TBoxStoredRes.xml, which ships beside the library.
''' </summary>
Public Class Ctls
    Public Enum DispName
        StartingAct
    End Enum
End Class

Public Class TBox
    ''' <summary>
    ''' Returns the text of the element named like Name in TBoxStoredRes.xml.
    ''' </summary>
    Public Shared Function LoadTBoxXmlStoredRes(ByVal Name As Ctls.DispName) As String
        Dim Doc As New Xml.XmlDocument
        Doc.Load(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(TBox).Assembly.Location), "TBoxStoredRes.xml"))
        Return Doc.DocumentElement(Name.ToString).InnerText
    End Function
End Class
