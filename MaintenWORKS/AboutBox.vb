''' <summary>
''' Fills the about dialog from the assembly's application info when the form loads, and closes it
''' when OK is clicked.
''' </summary>
Public NotInheritable Class AboutBox

    Private Sub AboutBox_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Impostare il titolo della finestra di dialogo
        Dim ApplicationTitle As String
        ' An empty Title attribute falls back to the assembly name with its extension stripped, so
        ' the caption always has a title to format.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format(MaintenWORKS.s32, ApplicationTitle)
        ' Inizializzare il testo della finestra di dialogo
        Me.ProductNameLabel.Text = My.Application.Info.ProductName
        Me.VersionLabel.Text = String.Format(MaintenWORKS.s33, My.Application.Info.Version.ToString)
        Me.CopyrightLabel.Text = My.Application.Info.Copyright
        Me.CompanyNameLabel.Text = My.Application.Info.CompanyName
        ' The description box shows the disclaimer text looked up by resource key, not the
        ' assembly's Description attribute.
        Me.DescriptionTextBox.Text = Resources.GetValue(ResourceName.DISCLAIMER)
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        Me.Close()
        Me.Finalize()
    End Sub


End Class
