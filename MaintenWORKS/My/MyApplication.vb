' Hooks start-up so the splash screen stays up for at least AppDatabase.TempoAttesaSplash before
' the base initialization runs.
Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            Me.MinimumSplashScreenDisplayTime = Global.MaintenWORKS.AppDatabase.TempoAttesaSplash
            Return MyBase.OnInitialize(commandLineArgs)
        End Function
    End Class
End Namespace
