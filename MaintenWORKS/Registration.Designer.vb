<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Registration
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Registration))
        Me.ButtonPanel = New System.Windows.Forms.TableLayoutPanel
        Me.CancelButton = New System.Windows.Forms.Button
        Me.OkButton = New System.Windows.Forms.Button
        Me.InstallIdBox = New System.Windows.Forms.TextBox
        Me.SerialPart1Box = New System.Windows.Forms.TextBox
        Me.SerialPart2Box = New System.Windows.Forms.TextBox
        Me.SerialPart3Box = New System.Windows.Forms.TextBox
        Me.SerialPart4Box = New System.Windows.Forms.TextBox
        Me.InstIdLabel = New System.Windows.Forms.Label
        Me.SerialIdLabel = New System.Windows.Forms.Label
        Me.PrepEmailButton = New System.Windows.Forms.Button
        Me.InstructionsBox = New System.Windows.Forms.TextBox
        Me.FirstLanguageButton = New System.Windows.Forms.Button
        Me.SecondLanguageButton = New System.Windows.Forms.Button
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonPanel
        '
        resourceManager.ApplyResources(Me.ButtonPanel, "TableLayoutPanel1")
        Me.ButtonPanel.Controls.Add(Me.CancelButton, 1, 0)
        Me.ButtonPanel.Controls.Add(Me.OkButton, 0, 0)
        Me.ButtonPanel.Name = "TableLayoutPanel1"
        '
        'CancelButton
        '
        resourceManager.ApplyResources(Me.CancelButton, "Cancel_Button")
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Name = "Cancel_Button"
        '
        'OkButton
        '
        resourceManager.ApplyResources(Me.OkButton, "OK_Button")
        Me.OkButton.Name = "OK_Button"
        '
        'InstallIdBox
        '
        resourceManager.ApplyResources(Me.InstallIdBox, "InstallID")
        Me.InstallIdBox.Name = "InstallID"
        '
        'SerialPart1Box
        '
        resourceManager.ApplyResources(Me.SerialPart1Box, "TextBox2")
        Me.SerialPart1Box.Name = "TextBox2"
        '
        'SerialPart2Box
        '
        resourceManager.ApplyResources(Me.SerialPart2Box, "TextBox3")
        Me.SerialPart2Box.Name = "TextBox3"
        '
        'SerialPart3Box
        '
        resourceManager.ApplyResources(Me.SerialPart3Box, "TextBox4")
        Me.SerialPart3Box.Name = "TextBox4"
        '
        'SerialPart4Box
        '
        resourceManager.ApplyResources(Me.SerialPart4Box, "TextBox5")
        Me.SerialPart4Box.Name = "TextBox5"
        '
        'InstIdLabel
        '
        resourceManager.ApplyResources(Me.InstIdLabel, "Label1")
        Me.InstIdLabel.Name = "Label1"
        '
        'SerialIdLabel
        '
        resourceManager.ApplyResources(Me.SerialIdLabel, "Label2")
        Me.SerialIdLabel.Name = "Label2"
        '
        'PrepEmailButton
        '
        resourceManager.ApplyResources(Me.PrepEmailButton, "PrepEmailBtn")
        Me.PrepEmailButton.Name = "PrepEmailBtn"
        Me.PrepEmailButton.UseVisualStyleBackColor = True
        '
        'InstructionsBox
        '
        Me.InstructionsBox.BackColor = System.Drawing.SystemColors.Control
        Me.InstructionsBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        resourceManager.ApplyResources(Me.InstructionsBox, "LInstr")
        Me.InstructionsBox.Name = "LInstr"
        '
        'FirstLanguageButton
        '
        resourceManager.ApplyResources(Me.FirstLanguageButton, "Button4")
        Me.FirstLanguageButton.Name = "Button4"
        Me.FirstLanguageButton.UseVisualStyleBackColor = True
        '
        'SecondLanguageButton
        '
        resourceManager.ApplyResources(Me.SecondLanguageButton, "Button3")
        Me.SecondLanguageButton.Name = "Button3"
        Me.SecondLanguageButton.UseVisualStyleBackColor = True
        '
        'Registration
        '
        Me.AcceptButton = Me.OkButton
        resourceManager.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        MyBase.CancelButton = Me.CancelButton
        Me.ControlBox = False
        Me.Controls.Add(Me.FirstLanguageButton)
        Me.Controls.Add(Me.SecondLanguageButton)
        Me.Controls.Add(Me.InstructionsBox)
        Me.Controls.Add(Me.PrepEmailButton)
        Me.Controls.Add(Me.SerialIdLabel)
        Me.Controls.Add(Me.InstIdLabel)
        Me.Controls.Add(Me.SerialPart4Box)
        Me.Controls.Add(Me.SerialPart3Box)
        Me.Controls.Add(Me.SerialPart2Box)
        Me.Controls.Add(Me.SerialPart1Box)
        Me.Controls.Add(Me.InstallIdBox)
        Me.Controls.Add(Me.ButtonPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Registration"
        Me.TopMost = True
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents InstallIdBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialPart1Box As System.Windows.Forms.TextBox
    Friend WithEvents SerialPart2Box As System.Windows.Forms.TextBox
    Friend WithEvents SerialPart3Box As System.Windows.Forms.TextBox
    Friend WithEvents SerialPart4Box As System.Windows.Forms.TextBox
    Friend WithEvents InstIdLabel As System.Windows.Forms.Label
    Friend WithEvents SerialIdLabel As System.Windows.Forms.Label
    Friend WithEvents PrepEmailButton As System.Windows.Forms.Button
    Friend WithEvents InstructionsBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstLanguageButton As System.Windows.Forms.Button
    Friend WithEvents SecondLanguageButton As System.Windows.Forms.Button

End Class
