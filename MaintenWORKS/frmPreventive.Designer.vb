<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreventive
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreventive))
        Me.OpenMPrevView = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecordNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton()
        Me.PositionTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.AddNewButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.NavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitButton = New System.Windows.Forms.ToolStripButton()
        Me.IdLabel = New System.Windows.Forms.Label()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TitleTextBox = New System.Windows.Forms.TextBox()
        Me.IntervalLabel = New System.Windows.Forms.Label()
        Me.IntervalTextBox = New System.Windows.Forms.TextBox()
        CType(Me.OpenMPrevView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecordNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'RecordNavigator
        '
        Me.RecordNavigator.AddNewItem = Nothing
        Me.RecordNavigator.BindingSource = Me.OpenMPrevView
        Me.RecordNavigator.CountItem = Me.CountLabel
        Me.RecordNavigator.CountItemFormat = "/ {0}"
        Me.RecordNavigator.DeleteItem = Nothing
        Me.RecordNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MovePreviousButton, Me.PositionTextBox, Me.CountLabel, Me.MoveNextButton, Me.NavigatorSeparator, Me.AddNewButton, Me.SaveButton, Me.NavigatorSeparator1, Me.ExitButton})
        Me.RecordNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RecordNavigator.MoveFirstItem = Nothing
        Me.RecordNavigator.MoveLastItem = Nothing
        Me.RecordNavigator.MoveNextItem = Me.MoveNextButton
        Me.RecordNavigator.MovePreviousItem = Me.MovePreviousButton
        Me.RecordNavigator.Name = "RecordNavigator"
        Me.RecordNavigator.PositionItem = Me.PositionTextBox
        Me.RecordNavigator.Size = New System.Drawing.Size(420, 39)
        Me.RecordNavigator.TabIndex = 0
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.Text = "<"
        Me.MovePreviousButton.Image = Global.AppAssets.ImageResources.left_16
        Me.MovePreviousButton.Name = "MovePreviousButton"
        '
        'PositionTextBox
        '
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.PositionTextBox.Size = New System.Drawing.Size(40, 39)
        '
        'CountLabel
        '
        Me.CountLabel.Name = "CountLabel"
        '
        'MoveNextButton
        '
        Me.MoveNextButton.Text = ">"
        Me.MoveNextButton.Image = Global.AppAssets.ImageResources.right_16
        Me.MoveNextButton.Name = "MoveNextButton"
        '
        'NavigatorSeparator
        '
        Me.NavigatorSeparator.Name = "NavigatorSeparator"
        '
        'AddNewButton
        '
        Me.AddNewButton.Image = Global.AppAssets.ImageResources.plus_32
        Me.AddNewButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AddNewButton.Name = "AddNewButton"
        '
        'SaveButton
        '
        Me.SaveButton.Image = Global.AppAssets.ImageResources.save_32
        Me.SaveButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveButton.Name = "SaveButton"
        resources.ApplyResources(Me.SaveButton, "SaveButton")
        '
        'NavigatorSeparator1
        '
        Me.NavigatorSeparator1.Name = "NavigatorSeparator1"
        '
        'ExitButton
        '
        Me.ExitButton.Name = "ExitButton"
        resources.ApplyResources(Me.ExitButton, "ExitButton")
        '
        'IdLabel
        '
        Me.IdLabel.AutoSize = True
        Me.IdLabel.Location = New System.Drawing.Point(12, 54)
        Me.IdLabel.Name = "IdLabel"
        '
        'IdTextBox
        '
        Me.IdTextBox.Location = New System.Drawing.Point(140, 51)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.ReadOnly = True
        Me.IdTextBox.Size = New System.Drawing.Size(80, 20)
        Me.IdTextBox.TabStop = False
        Me.IdTextBox.TabIndex = 1
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(12, 84)
        Me.TitleLabel.Name = "TitleLabel"
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleTextBox.Location = New System.Drawing.Point(140, 81)
        Me.TitleTextBox.MaxLength = 100
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(268, 20)
        Me.TitleTextBox.TabIndex = 2
        '
        'IntervalLabel
        '
        Me.IntervalLabel.AutoSize = True
        Me.IntervalLabel.Location = New System.Drawing.Point(12, 114)
        Me.IntervalLabel.Name = "IntervalLabel"
        '
        'IntervalTextBox
        '
        Me.IntervalTextBox.Location = New System.Drawing.Point(140, 111)
        Me.IntervalTextBox.Name = "IntervalTextBox"
        Me.IntervalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.IntervalTextBox.TabIndex = 3
        '
        'frmPreventive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 150)
        Me.ControlBox = False
        Me.Controls.Add(Me.IntervalTextBox)
        Me.Controls.Add(Me.IntervalLabel)
        Me.Controls.Add(Me.TitleTextBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(Me.IdLabel)
        Me.Controls.Add(Me.RecordNavigator)
        Me.Name = "frmPreventive"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.OpenMPrevView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecordNavigator.ResumeLayout(False)
        Me.RecordNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenMPrevView As System.Windows.Forms.BindingSource
    Friend WithEvents RecordNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PositionTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddNewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdLabel As System.Windows.Forms.Label
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IntervalLabel As System.Windows.Forms.Label
    Friend WithEvents IntervalTextBox As System.Windows.Forms.TextBox
End Class
