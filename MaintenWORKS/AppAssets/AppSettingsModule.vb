Imports MaintenWORKS
Namespace Global.AppAssets
    <HideModuleName()> _
    <DebuggerNonUserCode()> _
    Friend Module AppSettingsModule
        ''' <summary>
        ''' Exposes the same MySettings.Default instance that My.Settings returns.
        ''' </summary>
        <System.ComponentModel.Design.HelpKeyword("My.Settings")> _
        Friend ReadOnly Property Settings() As My.MySettings
            Get
                Return My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
