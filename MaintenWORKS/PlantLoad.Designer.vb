<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlantLoad
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlantLoad))
        Me.PlantDataGrid = New System.Windows.Forms.DataGridView()
        Me.SecondLanguageButton = New System.Windows.Forms.Button()
        Me.FirstLanguageButton = New System.Windows.Forms.Button()
        Me.NewButton = New System.Windows.Forms.Button()
        Me.OpenButton = New System.Windows.Forms.Button()
        CType(Me.PlantDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PlantDataGrid
        '
        Me.PlantDataGrid.AllowUserToAddRows = False
        Me.PlantDataGrid.AllowUserToDeleteRows = False
        Me.PlantDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.PlantDataGrid, "PlantDGV")
        Me.PlantDataGrid.Name = "PlantDGV"
        Me.PlantDataGrid.ReadOnly = True
        '
        'SecondLanguageButton
        '
        resources.ApplyResources(Me.SecondLanguageButton, "Button4")
        Me.SecondLanguageButton.Name = "Button4"
        Me.SecondLanguageButton.UseVisualStyleBackColor = True
        '
        'FirstLanguageButton
        '
        resources.ApplyResources(Me.FirstLanguageButton, "Button3")
        Me.FirstLanguageButton.Name = "Button3"
        Me.FirstLanguageButton.UseVisualStyleBackColor = True
        '
        'NewButton
        '
        Me.NewButton.BackgroundImage = Global.AppAssets.ImageResources.document_32
        resources.ApplyResources(Me.NewButton, "BtnPlantNEW")
        Me.NewButton.Name = "BtnPlantNEW"
        Me.NewButton.UseVisualStyleBackColor = True
        '
        'OpenButton
        '
        Me.OpenButton.BackgroundImage = Global.AppAssets.ImageResources.right_32
        resources.ApplyResources(Me.OpenButton, "BtnPlantOpen")
        Me.OpenButton.Name = "BtnPlantOpen"
        Me.OpenButton.UseVisualStyleBackColor = True
        '
        'PlantLoad
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SecondLanguageButton)
        Me.Controls.Add(Me.FirstLanguageButton)
        Me.Controls.Add(Me.NewButton)
        Me.Controls.Add(Me.OpenButton)
        Me.Controls.Add(Me.PlantDataGrid)
        Me.Name = "PlantLoad"
        Me.TopMost = True
        CType(Me.PlantDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PlantDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents NewButton As System.Windows.Forms.Button
    Friend WithEvents FirstLanguageButton As System.Windows.Forms.Button
    Friend WithEvents SecondLanguageButton As System.Windows.Forms.Button
End Class
