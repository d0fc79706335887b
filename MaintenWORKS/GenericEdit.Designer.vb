<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GenericEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GenericEdit))
        Me.GenericDgv = New System.Windows.Forms.DataGridView()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        CType(Me.GenericDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GenericDgv
        '
        Me.GenericDgv.AllowUserToAddRows = False
        Me.GenericDgv.AllowUserToDeleteRows = False
        Me.GenericDgv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GenericDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GenericDgv.Location = New System.Drawing.Point(12, 67)
        Me.GenericDgv.Name = "GenericDGV"
        Me.GenericDgv.Size = New System.Drawing.Size(583, 345)
        Me.GenericDgv.TabIndex = 0
        '
        'AddButton
        '
        Me.AddButton.Image = Global.AppAssets.ImageResources.plus_32
        Me.AddButton.Location = New System.Drawing.Point(13, 13)
        Me.AddButton.Name = "GenADD"
        Me.AddButton.Size = New System.Drawing.Size(48, 48)
        Me.AddButton.TabIndex = 1
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Image = Global.AppAssets.ImageResources.delete_32
        Me.DeleteButton.Location = New System.Drawing.Point(67, 13)
        Me.DeleteButton.Name = "Button2"
        Me.DeleteButton.Size = New System.Drawing.Size(48, 48)
        Me.DeleteButton.TabIndex = 2
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Image = CType(resources.GetObject("ExitBtn.Image"), System.Drawing.Image)
        Me.ExitButton.Location = New System.Drawing.Point(547, 13)
        Me.ExitButton.Name = "ExitBtn"
        Me.ExitButton.Size = New System.Drawing.Size(48, 48)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'GenericEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(607, 424)
        Me.ControlBox = False
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.GenericDgv)
        Me.Name = "GenericEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GenericEdit"
        Me.TopMost = True
        CType(Me.GenericDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GenericDgv As System.Windows.Forms.DataGridView
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
End Class
