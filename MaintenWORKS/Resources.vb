Imports System.Threading

Public Class Resources
    ''' <summary>
    ''' Lookup value (using ResourceManager)
    ''' </summary>
    Public Shared Function GetValue(ByVal name As ResourceName) As String
        Return CStr(AppAssets.ImageResources.ResourceManager.GetObject(name.ToString))
    End Function

    ''' <summary>
    ''' Get or set the UI culture.  Changes to the UI culture will be applied to the Current Thread.
    ''' </summary>
    ''' <remarks>Defaults to the OS settings, or falls back to English (on the incredibly slim chance 
    ''' that Thread.CurrentThread.CurrentUICulture doesn't match any language we actually support).</remarks>
    Public Shared Property Language() As CultureCodeName
        Get
            Dim result As CultureCodeName = CultureCodeName.en_US
            Dim threadCulture As String = Thread.CurrentThread.CurrentUICulture.ToString.Replace("-"c, "_"c)
            For Each cultureCode As CultureCodeName In System.Enum.GetValues(GetType(CultureCodeName))
                If threadCulture = cultureCode.ToString Then
                    result = cultureCode
                    Exit For
                End If
            Next
            Return result
        End Get
        Set(ByVal Value As CultureCodeName)
            Dim threadCulture As String = Value.ToString.Replace("_"c, "-"c)
            Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.GetCultureInfo(threadCulture)
        End Set
    End Property

End Class
