Partial Public NotInheritable Class Splash
    Public Sub New()
        InitializeComponent()
    End Sub

    '===========================
    'Caricamento della finestra splash
    '===========================
    Private Sub Splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An empty assembly title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            ApplicationTitleLabel.Text = My.Application.Info.Title
        Else
            ApplicationTitleLabel.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' The label's designer text is the format string: "Version {0}.{1}" with version 2.5.3
        ' becomes "Version 2.5", dropping build and revision.
        VersionLabel.Text = System.String.Format(VersionLabel.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        CopyrightLabel.Text = My.Application.Info.Copyright
    End Sub
End Class
