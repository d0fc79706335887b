<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMacState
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMacState))
        Me.MainSplitter = New System.Windows.Forms.SplitContainer()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.DeleteRowButton = New System.Windows.Forms.Button()
        Me.AddRowButton = New System.Windows.Forms.Button()
        Me.StatiMacGrid = New System.Windows.Forms.DataGridView()
        Me.MacStatusSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaintenanceData = New MaintenWORKS.MANUTENZIONEDataSet2()
        Me.MachineStatesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MachineStatesAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.StatiMacchinaTableAdapter()
        Me.MacStatusAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.tbl_macstatusTableAdapter()
        Me.CreatedDateColumn = New MaintenWORKS.CalendarColumn()
        Me.UpdatedDateColumn = New MaintenWORKS.CalendarColumn()
        Me.ScheduledDateColumn = New MaintenWORKS.CalendarColumn()
        Me.ClosedDateColumn = New MaintenWORKS.CalendarColumn()
        Me.MacCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpiryDateColumn = New MaintenWORKS.CalendarColumn()
        Me.MacNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExtraColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DateColumn = New MaintenWORKS.CalendarColumn()
        Me.HourColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MondayColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TuesdayColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.WednesdayColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ThursdayColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FridayColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SaturdayColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SundayColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MainSplitter.Panel1.SuspendLayout()
        Me.MainSplitter.Panel2.SuspendLayout()
        Me.MainSplitter.SuspendLayout()
        CType(Me.StatiMacGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MacStatusSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaintenanceData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MachineStatesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.MainSplitter.AccessibleDescription = Nothing
        Me.MainSplitter.AccessibleName = Nothing
        resources.ApplyResources(Me.MainSplitter, "SplitContainer1")
        Me.MainSplitter.BackgroundImage = Nothing
        Me.MainSplitter.Font = Nothing
        Me.MainSplitter.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.MainSplitter.Panel1.AccessibleDescription = Nothing
        Me.MainSplitter.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.MainSplitter.Panel1, "SplitContainer1.Panel1")
        Me.MainSplitter.Panel1.BackgroundImage = Nothing
        Me.MainSplitter.Panel1.Controls.Add(Me.SaveButton)
        Me.MainSplitter.Panel1.Controls.Add(Me.ConfirmButton)
        Me.MainSplitter.Panel1.Controls.Add(Me.DeleteRowButton)
        Me.MainSplitter.Panel1.Controls.Add(Me.AddRowButton)
        Me.MainSplitter.Panel1.Font = Nothing
        '
        'SplitContainer1.Panel2
        '
        Me.MainSplitter.Panel2.AccessibleDescription = Nothing
        Me.MainSplitter.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.MainSplitter.Panel2, "SplitContainer1.Panel2")
        Me.MainSplitter.Panel2.BackgroundImage = Nothing
        Me.MainSplitter.Panel2.Controls.Add(Me.StatiMacGrid)
        Me.MainSplitter.Panel2.Font = Nothing
        '
        'Button2
        '
        Me.SaveButton.AccessibleDescription = Nothing
        Me.SaveButton.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveButton, "Button2")
        Me.SaveButton.BackgroundImage = Nothing
        Me.SaveButton.Font = Nothing
        Me.SaveButton.Image = Global.AppAssets.ImageResources.save_32
        Me.SaveButton.Name = "Button2"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.ConfirmButton.AccessibleDescription = Nothing
        Me.ConfirmButton.AccessibleName = Nothing
        resources.ApplyResources(Me.ConfirmButton, "Button3")
        Me.ConfirmButton.BackgroundImage = Nothing
        Me.ConfirmButton.Font = Nothing
        Me.ConfirmButton.Name = "Button3"
        Me.ConfirmButton.UseVisualStyleBackColor = True
        '
        'DeleteRowButton
        '
        Me.DeleteRowButton.AccessibleDescription = Nothing
        Me.DeleteRowButton.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteRowButton, "DeleteRowButton")
        Me.DeleteRowButton.BackgroundImage = Nothing
        Me.DeleteRowButton.Font = Nothing
        Me.DeleteRowButton.Name = "DeleteRowButton"
        Me.DeleteRowButton.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.AddRowButton.AccessibleDescription = Nothing
        Me.AddRowButton.AccessibleName = Nothing
        resources.ApplyResources(Me.AddRowButton, "Button1")
        Me.AddRowButton.BackgroundImage = Nothing
        Me.AddRowButton.Font = Nothing
        Me.AddRowButton.Name = "Button1"
        Me.AddRowButton.UseVisualStyleBackColor = True
        '
        'StatiMacGrid
        '
        Me.StatiMacGrid.AccessibleDescription = Nothing
        Me.StatiMacGrid.AccessibleName = Nothing
        Me.StatiMacGrid.AllowUserToAddRows = False
        Me.StatiMacGrid.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.StatiMacGrid, "StatiMacGrid")
        Me.StatiMacGrid.BackgroundImage = Nothing
        Me.StatiMacGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StatiMacGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RowNumberColumn, Me.StateColumn, Me.DateColumn, Me.HourColumn, Me.MondayColumn, Me.TuesdayColumn, Me.WednesdayColumn, Me.ThursdayColumn, Me.FridayColumn, Me.SaturdayColumn, Me.SundayColumn})
        Me.StatiMacGrid.Font = Nothing
        Me.StatiMacGrid.MultiSelect = False
        Me.StatiMacGrid.Name = "StatiMacGrid"
        Me.StatiMacGrid.ReadOnly = True
        '
        'MacStatusSource
        '
        Me.MacStatusSource.DataMember = "tbl_macstatus"
        Me.MacStatusSource.DataSource = Me.MaintenanceData
        '
        'MaintenanceData
        '
        Me.MaintenanceData.DataSetName = "MANUTENZIONEDataSet2"
        Me.MaintenanceData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MachineStatesSource
        '
        Me.MachineStatesSource.DataMember = "StatiMacchina"
        Me.MachineStatesSource.DataSource = Me.MaintenanceData
        '
        'MachineStatesAdapter
        '
        Me.MachineStatesAdapter.ClearBeforeFill = True
        '
        'MacStatusAdapter
        '
        Me.MacStatusAdapter.ClearBeforeFill = True
        '
        'SB
        '
        resources.ApplyResources(Me.CreatedDateColumn, "SB")
        Me.CreatedDateColumn.Name = "SB"
        Me.CreatedDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CreatedDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'YB
        '
        resources.ApplyResources(Me.UpdatedDateColumn, "YB")
        Me.UpdatedDateColumn.Name = "YB"
        Me.UpdatedDateColumn.ReadOnly = True
        Me.UpdatedDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UpdatedDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ZB
        '
        resources.ApplyResources(Me.ScheduledDateColumn, "ZB")
        Me.ScheduledDateColumn.Name = "ZB"
        Me.ScheduledDateColumn.ReadOnly = True
        Me.ScheduledDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ScheduledDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'AC
        '
        resources.ApplyResources(Me.ClosedDateColumn, "AC")
        Me.ClosedDateColumn.Name = "AC"
        Me.ClosedDateColumn.ReadOnly = True
        Me.ClosedDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ClosedDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'OB
        '
        resources.ApplyResources(Me.MacCodeColumn, "OB")
        Me.MacCodeColumn.Name = "OB"
        Me.MacCodeColumn.ReadOnly = True
        '
        'BC
        '
        resources.ApplyResources(Me.ExpiryDateColumn, "BC")
        Me.ExpiryDateColumn.Name = "BC"
        Me.ExpiryDateColumn.ReadOnly = True
        Me.ExpiryDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExpiryDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PB
        '
        resources.ApplyResources(Me.MacNameColumn, "PB")
        Me.MacNameColumn.Name = "PB"
        Me.MacNameColumn.ReadOnly = True
        '
        'QB
        '
        resources.ApplyResources(Me.NotesColumn, "QB")
        Me.NotesColumn.Name = "QB"
        '
        'RB
        '
        resources.ApplyResources(Me.ExtraColumn, "RB")
        Me.ExtraColumn.Name = "RB"
        '
        'Column1
        '
        resources.ApplyResources(Me.RowNumberColumn, "Column1")
        Me.RowNumberColumn.Name = "Column1"
        Me.RowNumberColumn.ReadOnly = True
        '
        'Column2
        '
        Me.StateColumn.DataSource = Me.MacStatusSource
        Me.StateColumn.DisplayMember = "Stato"
        Me.StateColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.StateColumn, "Column2")
        Me.StateColumn.Name = "Column2"
        Me.StateColumn.ReadOnly = True
        Me.StateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.StateColumn.ValueMember = "IdStato"
        '
        'Column3
        '
        resources.ApplyResources(Me.DateColumn, "Column3")
        Me.DateColumn.Name = "Column3"
        Me.DateColumn.ReadOnly = True
        Me.DateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column4
        '
        resources.ApplyResources(Me.HourColumn, "Column4")
        Me.HourColumn.Name = "Column4"
        Me.HourColumn.ReadOnly = True
        '
        'Column5
        '
        resources.ApplyResources(Me.MondayColumn, "Column5")
        Me.MondayColumn.Name = "Column5"
        Me.MondayColumn.ReadOnly = True
        '
        'Column6
        '
        resources.ApplyResources(Me.TuesdayColumn, "Column6")
        Me.TuesdayColumn.Name = "Column6"
        Me.TuesdayColumn.ReadOnly = True
        '
        'Column7
        '
        resources.ApplyResources(Me.WednesdayColumn, "Column7")
        Me.WednesdayColumn.Name = "Column7"
        Me.WednesdayColumn.ReadOnly = True
        '
        'Column8
        '
        resources.ApplyResources(Me.ThursdayColumn, "Column8")
        Me.ThursdayColumn.Name = "Column8"
        Me.ThursdayColumn.ReadOnly = True
        '
        'Column9
        '
        resources.ApplyResources(Me.FridayColumn, "Column9")
        Me.FridayColumn.Name = "Column9"
        Me.FridayColumn.ReadOnly = True
        '
        'Column10
        '
        resources.ApplyResources(Me.SaturdayColumn, "Column10")
        Me.SaturdayColumn.Name = "Column10"
        Me.SaturdayColumn.ReadOnly = True
        '
        'Column11
        '
        resources.ApplyResources(Me.SundayColumn, "Column11")
        Me.SundayColumn.Name = "Column11"
        Me.SundayColumn.ReadOnly = True
        '
        'frmMacState
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.ControlBox = False
        Me.Controls.Add(Me.MainSplitter)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "frmMacState"
        Me.MainSplitter.Panel1.ResumeLayout(False)
        Me.MainSplitter.Panel2.ResumeLayout(False)
        Me.MainSplitter.ResumeLayout(False)
        CType(Me.StatiMacGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MacStatusSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaintenanceData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MachineStatesSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatiMacGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MainSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents AddRowButton As System.Windows.Forms.Button
    Friend WithEvents MacCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MacNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreatedDateColumn As CalendarColumn
    Friend WithEvents MaintenanceData As MaintenWORKS.MANUTENZIONEDataSet2
    Friend WithEvents MachineStatesSource As System.Windows.Forms.BindingSource
    Friend WithEvents MachineStatesAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.StatiMacchinaTableAdapter
    Friend WithEvents MacStatusSource As System.Windows.Forms.BindingSource
    Friend WithEvents MacStatusAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.tbl_macstatusTableAdapter
    Friend WithEvents UpdatedDateColumn As CalendarColumn
    Friend WithEvents ScheduledDateColumn As CalendarColumn
    Friend WithEvents ClosedDateColumn As CalendarColumn
    Friend WithEvents ExpiryDateColumn As CalendarColumn
    Friend WithEvents DeleteRowButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents RowNumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DateColumn As CalendarColumn
    Friend WithEvents HourColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MondayColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TuesdayColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents WednesdayColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ThursdayColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FridayColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SaturdayColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SundayColumn As System.Windows.Forms.DataGridViewCheckBoxColumn

End Class
