<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ProductNameLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyNameLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CopyrightLabel As System.Windows.Forms.Label

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox))
        Me.TableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.ProductNameLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.CopyrightLabel = New System.Windows.Forms.Label()
        Me.CompanyNameLabel = New System.Windows.Forms.Label()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.TableLayout.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel
        '
        Me.TableLayout.ColumnCount = 2
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TableLayout.Controls.Add(Me.LogoPictureBox, 0, 0)
        Me.TableLayout.Controls.Add(Me.ProductNameLabel, 1, 0)
        Me.TableLayout.Controls.Add(Me.VersionLabel, 1, 1)
        Me.TableLayout.Controls.Add(Me.CopyrightLabel, 1, 2)
        Me.TableLayout.Controls.Add(Me.CompanyNameLabel, 1, 3)
        Me.TableLayout.Controls.Add(Me.DescriptionTextBox, 1, 4)
        Me.TableLayout.Controls.Add(Me.OkButton, 1, 5)
        Me.TableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout.Location = New System.Drawing.Point(9, 9)
        Me.TableLayout.Name = "TableLayoutPanel"
        Me.TableLayout.RowCount = 6
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayout.Size = New System.Drawing.Size(676, 254)
        Me.TableLayout.TabIndex = 0
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.TableLayout.SetRowSpan(Me.LogoPictureBox, 6)
        Me.LogoPictureBox.Size = New System.Drawing.Size(217, 248)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'LabelProductName
        '
        Me.ProductNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProductNameLabel.Location = New System.Drawing.Point(229, 0)
        Me.ProductNameLabel.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.ProductNameLabel.MaximumSize = New System.Drawing.Size(0, 17)
        Me.ProductNameLabel.Name = "LabelProductName"
        Me.ProductNameLabel.Size = New System.Drawing.Size(444, 17)
        Me.ProductNameLabel.TabIndex = 0
        Me.ProductNameLabel.Text = "Nome prodotto"
        Me.ProductNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVersion
        '
        Me.VersionLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VersionLabel.Location = New System.Drawing.Point(229, 25)
        Me.VersionLabel.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.VersionLabel.MaximumSize = New System.Drawing.Size(0, 17)
        Me.VersionLabel.Name = "LabelVersion"
        Me.VersionLabel.Size = New System.Drawing.Size(444, 17)
        Me.VersionLabel.TabIndex = 0
        Me.VersionLabel.Text = "Versione"
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCopyright
        '
        Me.CopyrightLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CopyrightLabel.Location = New System.Drawing.Point(229, 50)
        Me.CopyrightLabel.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.CopyrightLabel.MaximumSize = New System.Drawing.Size(0, 17)
        Me.CopyrightLabel.Name = "LabelCopyright"
        Me.CopyrightLabel.Size = New System.Drawing.Size(444, 17)
        Me.CopyrightLabel.TabIndex = 0
        Me.CopyrightLabel.Text = "Copyright"
        Me.CopyrightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCompanyName
        '
        Me.CompanyNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyNameLabel.Location = New System.Drawing.Point(229, 75)
        Me.CompanyNameLabel.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.CompanyNameLabel.MaximumSize = New System.Drawing.Size(0, 17)
        Me.CompanyNameLabel.Name = "LabelCompanyName"
        Me.CompanyNameLabel.Size = New System.Drawing.Size(444, 17)
        Me.CompanyNameLabel.TabIndex = 0
        Me.CompanyNameLabel.Text = "Nome società"
        Me.CompanyNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxDescription
        '
        Me.DescriptionTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DescriptionTextBox.Location = New System.Drawing.Point(229, 103)
        Me.DescriptionTextBox.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "TextBoxDescription"
        Me.DescriptionTextBox.ReadOnly = True
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DescriptionTextBox.Size = New System.Drawing.Size(444, 121)
        Me.DescriptionTextBox.TabIndex = 0
        Me.DescriptionTextBox.TabStop = False
        Me.DescriptionTextBox.Text = resources.GetString("TextBoxDescription.Text")
        '
        'OKButton
        '
        Me.OkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OkButton.Location = New System.Drawing.Point(598, 230)
        Me.OkButton.Name = "OKButton"
        Me.OkButton.Size = New System.Drawing.Size(75, 21)
        Me.OkButton.TabIndex = 0
        Me.OkButton.Text = "OK"
        '
        'AboutBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OkButton
        Me.ClientSize = New System.Drawing.Size(694, 272)
        Me.Controls.Add(Me.TableLayout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AboutBox"
        Me.TopMost = True
        Me.TableLayout.ResumeLayout(False)
        Me.TableLayout.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
