Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim NomeLabel7 As System.Windows.Forms.Label
        Dim NomeLabel2 As System.Windows.Forms.Label
        Dim NomeRepartoLabel As System.Windows.Forms.Label
        Dim LabelCodice As System.Windows.Forms.Label
        Dim RepartoLabel As System.Windows.Forms.Label
        Dim LabelCommessa As System.Windows.Forms.Label
        Dim LabelMarca As System.Windows.Forms.Label
        Dim LabelAzienda As System.Windows.Forms.Label
        Dim LabelModello As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.AssetTree = New System.Windows.Forms.TreeView
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.FieldLabel15 = New System.Windows.Forms.Label
        Me.PlantBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataSet1 = New MaintenWORKS.MANUTENZIONEDataSet2
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DivisionNameBox = New System.Windows.Forms.TextBox
        Me.DepartmentBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.MachineCodeBox = New System.Windows.Forms.TextBox
        Me.MachineBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.MachineNameBox = New System.Windows.Forms.TextBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.MainSplitter = New System.Windows.Forms.SplitContainer
        Me.SideSplitter = New System.Windows.Forms.SplitContainer
        Me.MachineDataGroup = New System.Windows.Forms.GroupBox
        Me.FieldLabel14 = New System.Windows.Forms.Label
        Me.ManufacturerBox = New TBoxButton.TBoxButton
        Me.FilterBox = New TBoxButton.TBoxButton
        Me.InputBox6 = New System.Windows.Forms.TextBox
        Me.InputBox7 = New System.Windows.Forms.TextBox
        Me.FieldLabel13 = New System.Windows.Forms.Label
        Me.SpareBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.InputBox8 = New System.Windows.Forms.TextBox
        Me.MachineStateGroup = New System.Windows.Forms.GroupBox
        Me.MachineStatesButton = New System.Windows.Forms.Button
        Me.FieldLabel1 = New System.Windows.Forms.Label
        Me.FieldLabel2 = New System.Windows.Forms.Label
        Me.FieldLabel3 = New System.Windows.Forms.Label
        Me.FieldLabel4 = New System.Windows.Forms.Label
        Me.FieldLabel5 = New System.Windows.Forms.Label
        Me.FieldLabel6 = New System.Windows.Forms.Label
        Me.FieldLabel7 = New System.Windows.Forms.Label
        Me.StateNumberBox = New System.Windows.Forms.TextBox
        Me.CancelButton = New System.Windows.Forms.Button
        Me.FieldLabel8 = New System.Windows.Forms.Label
        Me.SundayCheck = New System.Windows.Forms.CheckBox
        Me.InputBox2 = New System.Windows.Forms.TextBox
        Me.InputBox3 = New System.Windows.Forms.TextBox
        Me.FieldLabel9 = New System.Windows.Forms.Label
        Me.SaturdayCheck = New System.Windows.Forms.CheckBox
        Me.FridayCheck = New System.Windows.Forms.CheckBox
        Me.ThursdayCheck = New System.Windows.Forms.CheckBox
        Me.WednesdayCheck = New System.Windows.Forms.CheckBox
        Me.TuesdayCheck = New System.Windows.Forms.CheckBox
        Me.MondayCheck = New System.Windows.Forms.CheckBox
        Me.FieldLabel10 = New System.Windows.Forms.Label
        Me.FieldLabel11 = New System.Windows.Forms.Label
        Me.StateDateBox = New System.Windows.Forms.TextBox
        Me.StateNameBox = New System.Windows.Forms.TextBox
        Me.FieldLabel12 = New System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.ReportColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaintenanceExecutionBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.ContentSplitter = New System.Windows.Forms.SplitContainer
        Me.AddSpareButton = New System.Windows.Forms.Button
        Me.RemoveSpareButton = New System.Windows.Forms.Button
        Me.SparesGrid = New System.Windows.Forms.DataGridView
        Me.ReportColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.PreventiveSplitter = New System.Windows.Forms.SplitContainer
        Me.RemovePreventiveButton = New System.Windows.Forms.Button
        Me.AddPreventiveButton = New System.Windows.Forms.Button
        Me.PreventiveGrid = New System.Windows.Forms.DataGridView
        Me.ReportColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PreventiveMaintenanceBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.Separator6 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.Separator4 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItem62 = New System.Windows.Forms.ToolStripMenuItem
        Me.Separator5 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem52 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem110 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem42 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolButton6 = New System.Windows.Forms.ToolStripButton
        Me.Separator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolButton2 = New System.Windows.Forms.ToolStripButton
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolButton1 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.MenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.MenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem222 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.MenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.MachineStatusBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.MachineStatesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.PlantTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.StabilimentoTableAdapter
        Me.TableAdapterManager1 = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.TableAdapterManager
        Me.SupplierTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.FornitoriTableAdapter
        Me.MachineTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.MACCHINETableAdapter
        Me.DepartmentTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.RepartoTableAdapter
        Me.MachineStatesTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.StatiMacchinaTableAdapter
        Me.MacStatusTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.tbl_macstatusTableAdapter
        Me.DataTable1TableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.DataTable1TableAdapter
        Me.PreventiveViewTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.MPrevViewTableAdapter
        Me.MaintenanceExecutionTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.ManuPrevExecViewTableAdapter
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        NomeLabel7 = New System.Windows.Forms.Label
        NomeLabel2 = New System.Windows.Forms.Label
        NomeRepartoLabel = New System.Windows.Forms.Label
        LabelCodice = New System.Windows.Forms.Label
        RepartoLabel = New System.Windows.Forms.Label
        LabelCommessa = New System.Windows.Forms.Label
        LabelMarca = New System.Windows.Forms.Label
        LabelAzienda = New System.Windows.Forms.Label
        LabelModello = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PlantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.MachineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.MainSplitter.Panel1.SuspendLayout()
        Me.MainSplitter.Panel2.SuspendLayout()
        Me.MainSplitter.SuspendLayout()
        Me.SideSplitter.Panel1.SuspendLayout()
        Me.SideSplitter.Panel2.SuspendLayout()
        Me.SideSplitter.SuspendLayout()
        Me.MachineDataGroup.SuspendLayout()
        CType(Me.SpareBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MachineStateGroup.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaintenanceExecutionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.ContentSplitter.Panel1.SuspendLayout()
        Me.ContentSplitter.Panel2.SuspendLayout()
        Me.ContentSplitter.SuspendLayout()
        CType(Me.SparesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.PreventiveSplitter.Panel1.SuspendLayout()
        Me.PreventiveSplitter.Panel2.SuspendLayout()
        Me.PreventiveSplitter.SuspendLayout()
        CType(Me.PreventiveGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreventiveMaintenanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        CType(Me.MachineStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MachineStatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomeLabel7
        '
        resources.ApplyResources(NomeLabel7, "NomeLabel7")
        NomeLabel7.Name = "NomeLabel7"
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.AssetTree)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.MainTabs)
        '
        'AssetTree
        '
        resources.ApplyResources(Me.AssetTree, "AssetTree")
        Me.AssetTree.HideSelection = False
        Me.AssetTree.Name = "AssetTree"
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.TabPage1)
        Me.MainTabs.Controls.Add(Me.TabPage2)
        Me.MainTabs.Controls.Add(Me.TabPage3)
        Me.MainTabs.Controls.Add(Me.TabPage6)
        resources.ApplyResources(Me.MainTabs, "MainTabs")
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.FieldLabel15)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(NomeLabel2)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'FieldLabel15
        '
        Me.FieldLabel15.BackColor = System.Drawing.SystemColors.Control
        Me.FieldLabel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FieldLabel15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlantBindingSource, "stb_desc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.FieldLabel15, "FieldLabel15")
        Me.FieldLabel15.Name = "FieldLabel15"
        '
        'PlantBindingSource
        '
        Me.PlantBindingSource.DataMember = "Stabilimento"
        Me.PlantBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "MANUTENZIONEDataSet2"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.PlantBindingSource, "Azienda", True))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'NomeLabel2
        '
        resources.ApplyResources(NomeLabel2, "NomeLabel2")
        NomeLabel2.Name = "NomeLabel2"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DivisionNameBox)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(NomeRepartoLabel)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DivisionNameBox
        '
        Me.DivisionNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DepartmentBindingSource, "Rep_desc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.DivisionNameBox, "DivisionNameBox")
        Me.DivisionNameBox.Name = "DivisionNameBox"
        Me.DivisionNameBox.ReadOnly = True
        '
        'DepartmentBindingSource
        '
        Me.DepartmentBindingSource.DataMember = "Reparto"
        Me.DepartmentBindingSource.DataSource = Me.DataSet1
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.DepartmentBindingSource, "Telefono", True))
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        '
        'NomeRepartoLabel
        '
        resources.ApplyResources(NomeRepartoLabel, "NomeRepartoLabel")
        NomeRepartoLabel.Name = "NomeRepartoLabel"
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.SplitContainer2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(NomeLabel7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MachineCodeBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.MachineNameBox)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl2)
        '
        'MachineCodeBox
        '
        Me.MachineCodeBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MachineBindingSource, "mac_id", True))
        resources.ApplyResources(Me.MachineCodeBox, "MachineCodeBox")
        Me.MachineCodeBox.Name = "MachineCodeBox"
        Me.MachineCodeBox.ReadOnly = True
        '
        'MachineBindingSource
        '
        Me.MachineBindingSource.DataMember = "MACCHINE"
        Me.MachineBindingSource.DataSource = Me.DataSet1
        '
        'MachineNameBox
        '
        Me.MachineNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MachineBindingSource, "mac_desc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.MachineNameBox, "MachineNameBox")
        Me.MachineNameBox.Name = "MachineNameBox"
        Me.MachineNameBox.ReadOnly = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.MainSplitter)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'MainSplitter
        '
        resources.ApplyResources(Me.MainSplitter, "MainSplitter")
        Me.MainSplitter.Name = "MainSplitter"
        '
        'MainSplitter.Panel1
        '
        Me.MainSplitter.Panel1.Controls.Add(Me.SideSplitter)
        '
        'MainSplitter.Panel2
        '
        Me.MainSplitter.Panel2.Controls.Add(Me.DataGridView2)
        '
        'SideSplitter
        '
        resources.ApplyResources(Me.SideSplitter, "SideSplitter")
        Me.SideSplitter.Name = "SideSplitter"
        '
        'SideSplitter.Panel1
        '
        Me.SideSplitter.Panel1.Controls.Add(Me.MachineDataGroup)
        '
        'SideSplitter.Panel2
        '
        Me.SideSplitter.Panel2.Controls.Add(Me.MachineStateGroup)
        '
        'MachineDataGroup
        '
        Me.MachineDataGroup.Controls.Add(Me.FieldLabel14)
        Me.MachineDataGroup.Controls.Add(Me.ManufacturerBox)
        Me.MachineDataGroup.Controls.Add(Me.FilterBox)
        Me.MachineDataGroup.Controls.Add(LabelCodice)
        Me.MachineDataGroup.Controls.Add(RepartoLabel)
        Me.MachineDataGroup.Controls.Add(Me.InputBox6)
        Me.MachineDataGroup.Controls.Add(LabelCommessa)
        Me.MachineDataGroup.Controls.Add(LabelMarca)
        Me.MachineDataGroup.Controls.Add(Me.InputBox7)
        Me.MachineDataGroup.Controls.Add(Me.FieldLabel13)
        Me.MachineDataGroup.Controls.Add(LabelAzienda)
        Me.MachineDataGroup.Controls.Add(Me.InputBox8)
        resources.ApplyResources(Me.MachineDataGroup, "MachineDataGroup")
        Me.MachineDataGroup.Name = "MachineDataGroup"
        Me.MachineDataGroup.TabStop = False
        '
        'FieldLabel14
        '
        Me.FieldLabel14.BackColor = System.Drawing.SystemColors.Control
        Me.FieldLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.FieldLabel14, "FieldLabel14")
        Me.FieldLabel14.Name = "FieldLabel14"
        '
        'ManufacturerBox
        '
        resources.ApplyResources(Me.ManufacturerBox, "ManufacturerBox")
        Me.ManufacturerBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.MachineBindingSource, "S_Nome", True))
        Me.ManufacturerBox.Name = "ManufacturerBox"
        '
        'FilterBox
        '
        resources.ApplyResources(Me.FilterBox, "FilterBox")
        Me.FilterBox.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.MachineBindingSource, "Reparto_ID", True))
        Me.FilterBox.Name = "FilterBox"
        '
        'LabelCodice
        '
        resources.ApplyResources(LabelCodice, "LabelCodice")
        LabelCodice.Name = "LabelCodice"
        '
        'RepartoLabel
        '
        resources.ApplyResources(RepartoLabel, "RepartoLabel")
        RepartoLabel.Name = "RepartoLabel"
        '
        'InputBox6
        '
        Me.InputBox6.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.MachineBindingSource, "ID_Fornitore_ID", True))
        resources.ApplyResources(Me.InputBox6, "InputBox6")
        Me.InputBox6.Name = "InputBox6"
        '
        'LabelCommessa
        '
        resources.ApplyResources(LabelCommessa, "LabelCommessa")
        LabelCommessa.Name = "LabelCommessa"
        '
        'LabelMarca
        '
        resources.ApplyResources(LabelMarca, "LabelMarca")
        LabelMarca.Name = "LabelMarca"
        '
        'InputBox7
        '
        Me.InputBox7.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.MachineBindingSource, "ID_Categoria_ID", True))
        resources.ApplyResources(Me.InputBox7, "InputBox7")
        Me.InputBox7.Name = "InputBox7"
        '
        'FieldLabel13
        '
        Me.FieldLabel13.BackColor = System.Drawing.SystemColors.Control
        Me.FieldLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FieldLabel13.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.SpareBindingSource, "Descrizione", True))
        resources.ApplyResources(Me.FieldLabel13, "FieldLabel13")
        Me.FieldLabel13.Name = "FieldLabel13"
        '
        'SpareBindingSource
        '
        Me.SpareBindingSource.DataMember = "Fornitori"
        Me.SpareBindingSource.DataSource = Me.DataSet1
        '
        'LabelAzienda
        '
        resources.ApplyResources(LabelAzienda, "LabelAzienda")
        LabelAzienda.Name = "LabelAzienda"
        '
        'InputBox8
        '
        Me.InputBox8.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.MachineBindingSource, "NomeAzienda", True))
        resources.ApplyResources(Me.InputBox8, "InputBox8")
        Me.InputBox8.Name = "InputBox8"
        '
        'MachineStateGroup
        '
        Me.MachineStateGroup.Controls.Add(Me.MachineStatesButton)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel1)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel2)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel3)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel4)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel5)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel6)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel7)
        Me.MachineStateGroup.Controls.Add(Me.StateNumberBox)
        Me.MachineStateGroup.Controls.Add(Me.CancelButton)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel8)
        Me.MachineStateGroup.Controls.Add(Me.SundayCheck)
        Me.MachineStateGroup.Controls.Add(Me.InputBox2)
        Me.MachineStateGroup.Controls.Add(LabelModello)
        Me.MachineStateGroup.Controls.Add(Me.InputBox3)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel9)
        Me.MachineStateGroup.Controls.Add(Me.SaturdayCheck)
        Me.MachineStateGroup.Controls.Add(Me.FridayCheck)
        Me.MachineStateGroup.Controls.Add(Me.ThursdayCheck)
        Me.MachineStateGroup.Controls.Add(Me.WednesdayCheck)
        Me.MachineStateGroup.Controls.Add(Me.TuesdayCheck)
        Me.MachineStateGroup.Controls.Add(Me.MondayCheck)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel10)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel11)
        Me.MachineStateGroup.Controls.Add(Me.StateDateBox)
        Me.MachineStateGroup.Controls.Add(Me.StateNameBox)
        Me.MachineStateGroup.Controls.Add(Me.FieldLabel12)
        resources.ApplyResources(Me.MachineStateGroup, "MachineStateGroup")
        Me.MachineStateGroup.Name = "MachineStateGroup"
        Me.MachineStateGroup.TabStop = False
        '
        'MachineStatesButton
        '
        Me.MachineStatesButton.Image = Global.AppAssets.ImageResources.search_32
        resources.ApplyResources(Me.MachineStatesButton, "MachineStatesButton")
        Me.MachineStatesButton.Name = "MachineStatesButton"
        Me.MachineStatesButton.UseVisualStyleBackColor = True
        '
        'FieldLabel1
        '
        resources.ApplyResources(Me.FieldLabel1, "FieldLabel1")
        Me.FieldLabel1.Name = "FieldLabel1"
        '
        'FieldLabel2
        '
        resources.ApplyResources(Me.FieldLabel2, "FieldLabel2")
        Me.FieldLabel2.Name = "FieldLabel2"
        '
        'FieldLabel3
        '
        resources.ApplyResources(Me.FieldLabel3, "FieldLabel3")
        Me.FieldLabel3.Name = "FieldLabel3"
        '
        'FieldLabel4
        '
        resources.ApplyResources(Me.FieldLabel4, "FieldLabel4")
        Me.FieldLabel4.Name = "FieldLabel4"
        '
        'FieldLabel5
        '
        resources.ApplyResources(Me.FieldLabel5, "FieldLabel5")
        Me.FieldLabel5.Name = "FieldLabel5"
        '
        'FieldLabel6
        '
        resources.ApplyResources(Me.FieldLabel6, "FieldLabel6")
        Me.FieldLabel6.Name = "FieldLabel6"
        '
        'FieldLabel7
        '
        resources.ApplyResources(Me.FieldLabel7, "FieldLabel7")
        Me.FieldLabel7.Name = "FieldLabel7"
        '
        'StateNumberBox
        '
        resources.ApplyResources(Me.StateNumberBox, "StateNumberBox")
        Me.StateNumberBox.Name = "StateNumberBox"
        Me.StateNumberBox.ReadOnly = True
        '
        'CancelButton
        '
        resources.ApplyResources(Me.CancelButton, "CancelButton")
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'FieldLabel8
        '
        resources.ApplyResources(Me.FieldLabel8, "FieldLabel8")
        Me.FieldLabel8.Name = "FieldLabel8"
        '
        'SundayCheck
        '
        resources.ApplyResources(Me.SundayCheck, "SundayCheck")
        Me.SundayCheck.Name = "SundayCheck"
        Me.SundayCheck.UseVisualStyleBackColor = True
        '
        'InputBox2
        '
        Me.InputBox2.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.MachineBindingSource, "NumSerie", True))
        resources.ApplyResources(Me.InputBox2, "InputBox2")
        Me.InputBox2.Name = "InputBox2"
        Me.InputBox2.ReadOnly = True
        '
        'LabelModello
        '
        resources.ApplyResources(LabelModello, "LabelModello")
        LabelModello.Name = "LabelModello"
        '
        'InputBox3
        '
        resources.ApplyResources(Me.InputBox3, "InputBox3")
        Me.InputBox3.Name = "InputBox3"
        Me.InputBox3.ReadOnly = True
        '
        'FieldLabel9
        '
        resources.ApplyResources(Me.FieldLabel9, "FieldLabel9")
        Me.FieldLabel9.Name = "FieldLabel9"
        '
        'SaturdayCheck
        '
        resources.ApplyResources(Me.SaturdayCheck, "SaturdayCheck")
        Me.SaturdayCheck.Name = "SaturdayCheck"
        Me.SaturdayCheck.UseVisualStyleBackColor = True
        '
        'FridayCheck
        '
        resources.ApplyResources(Me.FridayCheck, "FridayCheck")
        Me.FridayCheck.Name = "FridayCheck"
        Me.FridayCheck.UseVisualStyleBackColor = True
        '
        'ThursdayCheck
        '
        resources.ApplyResources(Me.ThursdayCheck, "ThursdayCheck")
        Me.ThursdayCheck.Name = "ThursdayCheck"
        Me.ThursdayCheck.UseVisualStyleBackColor = True
        '
        'WednesdayCheck
        '
        resources.ApplyResources(Me.WednesdayCheck, "WednesdayCheck")
        Me.WednesdayCheck.Name = "WednesdayCheck"
        Me.WednesdayCheck.UseVisualStyleBackColor = True
        '
        'TuesdayCheck
        '
        resources.ApplyResources(Me.TuesdayCheck, "TuesdayCheck")
        Me.TuesdayCheck.Name = "TuesdayCheck"
        Me.TuesdayCheck.UseVisualStyleBackColor = True
        '
        'MondayCheck
        '
        resources.ApplyResources(Me.MondayCheck, "MondayCheck")
        Me.MondayCheck.Name = "MondayCheck"
        Me.MondayCheck.UseVisualStyleBackColor = True
        '
        'FieldLabel10
        '
        resources.ApplyResources(Me.FieldLabel10, "FieldLabel10")
        Me.FieldLabel10.Name = "FieldLabel10"
        '
        'FieldLabel11
        '
        resources.ApplyResources(Me.FieldLabel11, "FieldLabel11")
        Me.FieldLabel11.Name = "FieldLabel11"
        '
        'StateDateBox
        '
        resources.ApplyResources(Me.StateDateBox, "StateDateBox")
        Me.StateDateBox.Name = "StateDateBox"
        Me.StateDateBox.ReadOnly = True
        '
        'StateNameBox
        '
        resources.ApplyResources(Me.StateNameBox, "StateNameBox")
        Me.StateNameBox.Name = "StateNameBox"
        Me.StateNameBox.ReadOnly = True
        '
        'FieldLabel12
        '
        resources.ApplyResources(Me.FieldLabel12, "FieldLabel12")
        Me.FieldLabel12.Name = "FieldLabel12"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReportColumn13, Me.ReportColumn14, Me.ReportColumn15, Me.ReportColumn16, Me.ReportColumn17, Me.ReportColumn18})
        Me.DataGridView2.DataSource = Me.MaintenanceExecutionBindingSource
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        '
        'ReportColumn13
        '
        Me.ReportColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ReportColumn13.DataPropertyName = "Descrizione"
        resources.ApplyResources(Me.ReportColumn13, "ReportColumn13")
        Me.ReportColumn13.Name = "ReportColumn13"
        Me.ReportColumn13.ReadOnly = True
        '
        'ReportColumn14
        '
        Me.ReportColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ReportColumn14.DataPropertyName = "DescTipoManut"
        resources.ApplyResources(Me.ReportColumn14, "ReportColumn14")
        Me.ReportColumn14.Name = "ReportColumn14"
        Me.ReportColumn14.ReadOnly = True
        '
        'ReportColumn15
        '
        Me.ReportColumn15.DataPropertyName = "COGNOME"
        resources.ApplyResources(Me.ReportColumn15, "ReportColumn15")
        Me.ReportColumn15.Name = "ReportColumn15"
        Me.ReportColumn15.ReadOnly = True
        '
        'ReportColumn16
        '
        Me.ReportColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ReportColumn16.DataPropertyName = "GruppoManut"
        resources.ApplyResources(Me.ReportColumn16, "ReportColumn16")
        Me.ReportColumn16.Name = "ReportColumn16"
        Me.ReportColumn16.ReadOnly = True
        '
        'ReportColumn17
        '
        Me.ReportColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ReportColumn17.DataPropertyName = "StatoProxManut"
        resources.ApplyResources(Me.ReportColumn17, "ReportColumn17")
        Me.ReportColumn17.Name = "ReportColumn17"
        Me.ReportColumn17.ReadOnly = True
        '
        'ReportColumn18
        '
        Me.ReportColumn18.DataPropertyName = "CodBarreOper"
        resources.ApplyResources(Me.ReportColumn18, "ReportColumn18")
        Me.ReportColumn18.Name = "ReportColumn18"
        Me.ReportColumn18.ReadOnly = True
        '
        'MaintenanceExecutionBindingSource
        '
        Me.MaintenanceExecutionBindingSource.DataMember = "OPERATORI_update_OPERATORI_SChedeMacch"
        Me.MaintenanceExecutionBindingSource.DataSource = Me.DataSet1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ContentSplitter)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ContentSplitter
        '
        resources.ApplyResources(Me.ContentSplitter, "ContentSplitter")
        Me.ContentSplitter.Name = "ContentSplitter"
        '
        'ContentSplitter.Panel1
        '
        Me.ContentSplitter.Panel1.Controls.Add(Me.AddSpareButton)
        Me.ContentSplitter.Panel1.Controls.Add(Me.RemoveSpareButton)
        '
        'ContentSplitter.Panel2
        '
        Me.ContentSplitter.Panel2.Controls.Add(Me.SparesGrid)
        '
        'AddSpareButton
        '
        Me.AddSpareButton.Image = Global.AppAssets.ImageResources.plus_32
        resources.ApplyResources(Me.AddSpareButton, "AddSpareButton")
        Me.AddSpareButton.Name = "AddSpareButton"
        Me.AddSpareButton.Tag = ""
        Me.ToolTip1.SetToolTip(Me.AddSpareButton, resources.GetString("AddSpareButton.ToolTip"))
        Me.AddSpareButton.UseVisualStyleBackColor = True
        '
        'RemoveSpareButton
        '
        Me.RemoveSpareButton.Image = Global.AppAssets.ImageResources.delete_32
        resources.ApplyResources(Me.RemoveSpareButton, "RemoveSpareButton")
        Me.RemoveSpareButton.Name = "RemoveSpareButton"
        Me.RemoveSpareButton.Tag = ""
        Me.ToolTip1.SetToolTip(Me.RemoveSpareButton, resources.GetString("RemoveSpareButton.ToolTip"))
        Me.RemoveSpareButton.UseVisualStyleBackColor = True
        '
        'SparesGrid
        '
        Me.SparesGrid.AllowUserToAddRows = False
        Me.SparesGrid.AllowUserToDeleteRows = False
        Me.SparesGrid.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SparesGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.SparesGrid.AutoGenerateColumns = False
        Me.SparesGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        resources.ApplyResources(Me.SparesGrid, "SparesGrid")
        Me.SparesGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReportColumn1, Me.ReportColumn2, Me.ReportColumn3, Me.ReportColumn4, Me.ReportColumn5, Me.ReportColumn6, Me.ReportColumn7})
        Me.SparesGrid.DataSource = Me.DataTable1BindingSource
        Me.SparesGrid.MultiSelect = False
        Me.SparesGrid.Name = "SparesGrid"
        '
        'ReportColumn1
        '
        Me.ReportColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ReportColumn1.DataPropertyName = "DESCRIZIONE"
        Me.ReportColumn1.FillWeight = 50.0!
        resources.ApplyResources(Me.ReportColumn1, "ReportColumn1")
        Me.ReportColumn1.Name = "ReportColumn1"
        Me.ReportColumn1.ReadOnly = True
        '
        'ReportColumn2
        '
        Me.ReportColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ReportColumn2.DataPropertyName = "PRIORITA"
        Me.ReportColumn2.FillWeight = 50.0!
        resources.ApplyResources(Me.ReportColumn2, "ReportColumn2")
        Me.ReportColumn2.Name = "ReportColumn2"
        Me.ReportColumn2.ReadOnly = True
        '
        'ReportColumn3
        '
        Me.ReportColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ReportColumn3.DataPropertyName = "Descrizione"
        resources.ApplyResources(Me.ReportColumn3, "Descrizione")
        Me.ReportColumn3.Name = "Descrizione"
        Me.ReportColumn3.ReadOnly = True
        '
        'ReportColumn4
        '
        Me.ReportColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ReportColumn4.DataPropertyName = "DescTipoManut"
        resources.ApplyResources(Me.ReportColumn4, "DescTipoManut")
        Me.ReportColumn4.Name = "DescTipoManut"
        Me.ReportColumn4.ReadOnly = True
        '
        'ReportColumn5
        '
        Me.ReportColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ReportColumn5.DataPropertyName = "DESTCOMPONENTE"
        Me.ReportColumn5.FillWeight = 50.0!
        resources.ApplyResources(Me.ReportColumn5, "DESTCOMPONENTE")
        Me.ReportColumn5.Name = "DESTCOMPONENTE"
        Me.ReportColumn5.ReadOnly = True
        '
        'ReportColumn6
        '
        Me.ReportColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ReportColumn6.DataPropertyName = "DESTGRUPPO"
        Me.ReportColumn6.FillWeight = 50.0!
        resources.ApplyResources(Me.ReportColumn6, "ReportColumn6")
        Me.ReportColumn6.Name = "ReportColumn6"
        '
        'ReportColumn7
        '
        Me.ReportColumn7.DataPropertyName = "MP_ID"
        Me.ReportColumn7.FillWeight = 1.0!
        resources.ApplyResources(Me.ReportColumn7, "ReportColumn7")
        Me.ReportColumn7.Name = "ReportColumn7"
        Me.ReportColumn7.ReadOnly = True
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DataSet1
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.PreventiveSplitter)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'PreventiveSplitter
        '
        resources.ApplyResources(Me.PreventiveSplitter, "PreventiveSplitter")
        Me.PreventiveSplitter.Name = "PreventiveSplitter"
        '
        'PreventiveSplitter.Panel1
        '
        Me.PreventiveSplitter.Panel1.Controls.Add(Me.RemovePreventiveButton)
        Me.PreventiveSplitter.Panel1.Controls.Add(Me.AddPreventiveButton)
        '
        'PreventiveSplitter.Panel2
        '
        Me.PreventiveSplitter.Panel2.Controls.Add(Me.PreventiveGrid)
        '
        'RemovePreventiveButton
        '
        Me.RemovePreventiveButton.Image = Global.AppAssets.ImageResources.delete_32
        resources.ApplyResources(Me.RemovePreventiveButton, "RemovePreventiveButton")
        Me.RemovePreventiveButton.Name = "RemovePreventiveButton"
        Me.RemovePreventiveButton.Tag = ""
        Me.ToolTip1.SetToolTip(Me.RemovePreventiveButton, resources.GetString("RemovePreventiveButton.ToolTip"))
        Me.RemovePreventiveButton.UseVisualStyleBackColor = True
        '
        'AddPreventiveButton
        '
        Me.AddPreventiveButton.BackgroundImage = Global.AppAssets.ImageResources.plus_32
        resources.ApplyResources(Me.AddPreventiveButton, "AddPreventiveButton")
        Me.AddPreventiveButton.Name = "AddPreventiveButton"
        Me.AddPreventiveButton.UseVisualStyleBackColor = True
        '
        'PreventiveGrid
        '
        Me.PreventiveGrid.AllowUserToAddRows = False
        Me.PreventiveGrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PreventiveGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.PreventiveGrid.AutoGenerateColumns = False
        Me.PreventiveGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        resources.ApplyResources(Me.PreventiveGrid, "PreventiveGrid")
        Me.PreventiveGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PreventiveGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReportColumn8, Me.ReportColumn9, Me.ReportColumn10, Me.ReportColumn11})
        Me.PreventiveGrid.DataSource = Me.PreventiveMaintenanceBindingSource
        Me.PreventiveGrid.Name = "PreventiveGrid"
        Me.PreventiveGrid.ReadOnly = True
        Me.PreventiveGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        '
        'ReportColumn8
        '
        Me.ReportColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ReportColumn8.DataPropertyName = "MPrev_id"
        resources.ApplyResources(Me.ReportColumn8, "ReportColumn8")
        Me.ReportColumn8.Name = "ReportColumn8"
        Me.ReportColumn8.ReadOnly = True
        '
        'ReportColumn9
        '
        Me.ReportColumn9.DataPropertyName = "MPrev_desc"
        resources.ApplyResources(Me.ReportColumn9, "ReportColumn9")
        Me.ReportColumn9.Name = "ReportColumn9"
        Me.ReportColumn9.ReadOnly = True
        '
        'ReportColumn10
        '
        Me.ReportColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ReportColumn10.DataPropertyName = "Inizio"
        resources.ApplyResources(Me.ReportColumn10, "ReportColumn10")
        Me.ReportColumn10.Name = "ReportColumn10"
        Me.ReportColumn10.ReadOnly = True
        '
        'ReportColumn11
        '
        Me.ReportColumn11.DataPropertyName = "CodBarreOper"
        resources.ApplyResources(Me.ReportColumn11, "ReportColumn11")
        Me.ReportColumn11.Name = "ReportColumn11"
        Me.ReportColumn11.ReadOnly = True
        '
        'PreventiveMaintenanceBindingSource
        '
        Me.PreventiveMaintenanceBindingSource.DataMember = "MPrevView"
        Me.PreventiveMaintenanceBindingSource.DataSource = Me.DataSet1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.SplitContainer3)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        resources.ApplyResources(Me.SplitContainer3, "SplitContainer3")
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView1)
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.Tag = ""
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem13, Me.MenuItem24, Me.MenuItem16, Me.MenuItem19, Me.MenuItem7, Me.MenuItem1})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.MdiWindowListItem = Me.MenuItem7
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'MenuItem13
        '
        Me.MenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem12, Me.MenuItem14, Me.Separator6, Me.MenuItem15, Me.Separator4, Me.MenuItem62, Me.Separator5, Me.MenuItem11})
        resources.ApplyResources(Me.MenuItem13, "MenuItem13")
        Me.MenuItem13.Name = "MenuItem13"
        '
        'MenuItem12
        '
        resources.ApplyResources(Me.MenuItem12, "MenuItem12")
        Me.MenuItem12.Name = "MenuItem12"
        '
        'MenuItem14
        '
        resources.ApplyResources(Me.MenuItem14, "MenuItem14")
        Me.MenuItem14.Name = "MenuItem14"
        '
        'Separator6
        '
        Me.Separator6.Name = "Separator6"
        resources.ApplyResources(Me.Separator6, "Separator6")
        '
        'MenuItem15
        '
        resources.ApplyResources(Me.MenuItem15, "MenuItem15")
        Me.MenuItem15.Name = "MenuItem15"
        '
        'Separator4
        '
        Me.Separator4.Name = "Separator4"
        resources.ApplyResources(Me.Separator4, "Separator4")
        '
        'MenuItem62
        '
        resources.ApplyResources(Me.MenuItem62, "MenuItem62")
        Me.MenuItem62.Name = "MenuItem62"
        '
        'Separator5
        '
        Me.Separator5.Name = "Separator5"
        resources.ApplyResources(Me.Separator5, "Separator5")
        '
        'MenuItem11
        '
        Me.MenuItem11.Name = "MenuItem11"
        resources.ApplyResources(Me.MenuItem11, "MenuItem11")
        '
        'MenuItem24
        '
        Me.MenuItem24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem25, Me.MenuItem26, Me.MenuItem27, Me.MenuItem52})
        Me.MenuItem24.Name = "MenuItem24"
        resources.ApplyResources(Me.MenuItem24, "MenuItem24")
        '
        'MenuItem25
        '
        Me.MenuItem25.Image = Global.AppAssets.ImageResources.address_16
        Me.MenuItem25.Name = "MenuItem25"
        resources.ApplyResources(Me.MenuItem25, "MenuItem25")
        '
        'MenuItem26
        '
        Me.MenuItem26.Image = Global.AppAssets.ImageResources.gear_161
        Me.MenuItem26.Name = "MenuItem26"
        resources.ApplyResources(Me.MenuItem26, "MenuItem26")
        '
        'MenuItem27
        '
        Me.MenuItem27.Image = Global.AppAssets.ImageResources.user_16
        Me.MenuItem27.Name = "MenuItem27"
        resources.ApplyResources(Me.MenuItem27, "MenuItem27")
        '
        'MenuItem52
        '
        Me.MenuItem52.Image = Global.AppAssets.ImageResources.clock_16
        Me.MenuItem52.Name = "MenuItem52"
        resources.ApplyResources(Me.MenuItem52, "MenuItem52")
        '
        'MenuItem16
        '
        Me.MenuItem16.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem17, Me.MenuItem18})
        Me.MenuItem16.Name = "MenuItem16"
        resources.ApplyResources(Me.MenuItem16, "MenuItem16")
        '
        'MenuItem17
        '
        Me.MenuItem17.Checked = True
        Me.MenuItem17.CheckOnClick = True
        Me.MenuItem17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuItem17.Name = "MenuItem17"
        resources.ApplyResources(Me.MenuItem17, "MenuItem17")
        '
        'MenuItem18
        '
        Me.MenuItem18.Checked = True
        Me.MenuItem18.CheckOnClick = True
        Me.MenuItem18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuItem18.Name = "MenuItem18"
        resources.ApplyResources(Me.MenuItem18, "MenuItem18")
        '
        'MenuItem19
        '
        Me.MenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem110})
        Me.MenuItem19.Name = "MenuItem19"
        resources.ApplyResources(Me.MenuItem19, "MenuItem19")
        '
        'MenuItem110
        '
        Me.MenuItem110.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem22, Me.MenuItem32})
        Me.MenuItem110.Name = "MenuItem110"
        resources.ApplyResources(Me.MenuItem110, "MenuItem110")
        '
        'MenuItem22
        '
        Me.MenuItem22.Name = "MenuItem22"
        resources.ApplyResources(Me.MenuItem22, "MenuItem22")
        '
        'MenuItem32
        '
        Me.MenuItem32.Name = "MenuItem32"
        resources.ApplyResources(Me.MenuItem32, "MenuItem32")
        '
        'MenuItem7
        '
        Me.MenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem6, Me.MenuItem8, Me.MenuItem9, Me.MenuItem10, Me.MenuItem5, Me.MenuItem4})
        Me.MenuItem7.Name = "MenuItem7"
        resources.ApplyResources(Me.MenuItem7, "MenuItem7")
        '
        'MenuItem6
        '
        Me.MenuItem6.Name = "MenuItem6"
        resources.ApplyResources(Me.MenuItem6, "MenuItem6")
        '
        'MenuItem8
        '
        Me.MenuItem8.Name = "MenuItem8"
        resources.ApplyResources(Me.MenuItem8, "MenuItem8")
        '
        'MenuItem9
        '
        Me.MenuItem9.Name = "MenuItem9"
        resources.ApplyResources(Me.MenuItem9, "MenuItem9")
        '
        'MenuItem10
        '
        Me.MenuItem10.Name = "MenuItem10"
        resources.ApplyResources(Me.MenuItem10, "MenuItem10")
        '
        'MenuItem5
        '
        Me.MenuItem5.Name = "MenuItem5"
        resources.ApplyResources(Me.MenuItem5, "MenuItem5")
        '
        'MenuItem4
        '
        Me.MenuItem4.Name = "MenuItem4"
        resources.ApplyResources(Me.MenuItem4, "MenuItem4")
        '
        'MenuItem1
        '
        Me.MenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem2, Me.Separator1, Me.MenuItem3, Me.MenuItem42})
        Me.MenuItem1.Name = "MenuItem1"
        resources.ApplyResources(Me.MenuItem1, "MenuItem1")
        '
        'MenuItem2
        '
        resources.ApplyResources(Me.MenuItem2, "MenuItem2")
        Me.MenuItem2.Name = "MenuItem2"
        '
        'Separator1
        '
        Me.Separator1.Name = "Separator1"
        resources.ApplyResources(Me.Separator1, "Separator1")
        '
        'MenuItem3
        '
        Me.MenuItem3.Name = "MenuItem3"
        resources.ApplyResources(Me.MenuItem3, "MenuItem3")
        '
        'MenuItem42
        '
        Me.MenuItem42.Name = "MenuItem42"
        resources.ApplyResources(Me.MenuItem42, "MenuItem42")
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolButton4, Me.ToolButton5, Me.ToolButton6, Me.Separator3, Me.ToolButton3, Me.ToolButton2, Me.Separator2, Me.ToolButton1})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolButton4
        '
        Me.ToolButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolButton4, "ToolButton4")
        Me.ToolButton4.Name = "ToolButton4"
        '
        'ToolButton5
        '
        Me.ToolButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolButton5, "ToolButton5")
        Me.ToolButton5.Name = "ToolButton5"
        '
        'ToolButton6
        '
        Me.ToolButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolButton6, "ToolButton6")
        Me.ToolButton6.Name = "ToolButton6"
        '
        'Separator3
        '
        Me.Separator3.Name = "Separator3"
        resources.ApplyResources(Me.Separator3, "Separator3")
        '
        'ToolButton3
        '
        Me.ToolButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolButton3, "ToolButton3")
        Me.ToolButton3.Name = "ToolButton3"
        '
        'ToolButton2
        '
        Me.ToolButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolButton2, "ToolButton2")
        Me.ToolButton2.Name = "ToolButton2"
        '
        'Separator2
        '
        Me.Separator2.Name = "Separator2"
        resources.ApplyResources(Me.Separator2, "Separator2")
        '
        'ToolButton1
        '
        Me.ToolButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolButton1, "ToolButton1")
        Me.ToolButton1.Name = "ToolButton1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel1})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'StatusLabel1
        '
        Me.StatusLabel1.Name = "StatusLabel1"
        resources.ApplyResources(Me.StatusLabel1, "StatusLabel1")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem20, Me.MenuItem28})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'MenuItem20
        '
        Me.MenuItem20.Name = "MenuItem20"
        resources.ApplyResources(Me.MenuItem20, "MenuItem20")
        '
        'MenuItem28
        '
        Me.MenuItem28.Name = "MenuItem28"
        resources.ApplyResources(Me.MenuItem28, "MenuItem28")
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem21, Me.MenuItem222, Me.MenuItem30})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        resources.ApplyResources(Me.ContextMenuStrip2, "ContextMenuStrip2")
        '
        'MenuItem21
        '
        Me.MenuItem21.Name = "MenuItem21"
        resources.ApplyResources(Me.MenuItem21, "MenuItem21")
        '
        'MenuItem222
        '
        Me.MenuItem222.Name = "MenuItem222"
        resources.ApplyResources(Me.MenuItem222, "MenuItem222")
        '
        'MenuItem30
        '
        Me.MenuItem30.Name = "MenuItem30"
        resources.ApplyResources(Me.MenuItem30, "MenuItem30")
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem23, Me.MenuItem29})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        resources.ApplyResources(Me.ContextMenuStrip3, "ContextMenuStrip3")
        '
        'MenuItem23
        '
        Me.MenuItem23.Name = "MenuItem23"
        resources.ApplyResources(Me.MenuItem23, "MenuItem23")
        '
        'MenuItem29
        '
        Me.MenuItem29.Name = "MenuItem29"
        resources.ApplyResources(Me.MenuItem29, "MenuItem29")
        '
        'MachineStatusBindingSource
        '
        Me.MachineStatusBindingSource.DataMember = "tbl_macstatus"
        Me.MachineStatusBindingSource.DataSource = Me.DataSet1
        '
        'MachineStatesBindingSource
        '
        Me.MachineStatesBindingSource.DataMember = "StatiMacchina"
        Me.MachineStatesBindingSource.DataSource = Me.DataSet1
        '
        'PlantTableAdapter
        '
        Me.PlantTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Fornitori_RicambiTableAdapter = Nothing
        Me.TableAdapterManager1.FornitoriTableAdapter = Me.SupplierTableAdapter
        Me.TableAdapterManager1.MACCHINETableAdapter = Me.MachineTableAdapter
        Me.TableAdapterManager1.ManuPrevMacTableAdapter = Nothing
        Me.TableAdapterManager1.ManuPrevTableAdapter = Nothing
        Me.TableAdapterManager1.ManutentoriTableAdapter = Nothing
        Me.TableAdapterManager1.MPrevExecTableAdapter = Nothing
        Me.TableAdapterManager1.RepartoTableAdapter = Me.DepartmentTableAdapter
        Me.TableAdapterManager1.Ricambi_MacchineTableAdapter = Nothing
        Me.TableAdapterManager1.RicambiTableAdapter = Nothing
        Me.TableAdapterManager1.StabilimentoTableAdapter = Me.PlantTableAdapter
        Me.TableAdapterManager1.StatiMacchinaTableAdapter = Me.MachineStatesTableAdapter
        Me.TableAdapterManager1.tbl_causmovTableAdapter = Nothing
        Me.TableAdapterManager1.tbl_macstatusTableAdapter = Me.MacStatusTableAdapter
        Me.TableAdapterManager1.UpdateOrder = MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.WorkDaysTableAdapter = Nothing
        '
        'SupplierTableAdapter
        '
        Me.SupplierTableAdapter.ClearBeforeFill = True
        '
        'MachineTableAdapter
        '
        Me.MachineTableAdapter.ClearBeforeFill = True
        '
        'DepartmentTableAdapter
        '
        Me.DepartmentTableAdapter.ClearBeforeFill = True
        '
        'MachineStatesTableAdapter
        '
        Me.MachineStatesTableAdapter.ClearBeforeFill = True
        '
        'MacStatusTableAdapter
        '
        Me.MacStatusTableAdapter.ClearBeforeFill = True
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'PreventiveViewTableAdapter
        '
        Me.PreventiveViewTableAdapter.ClearBeforeFill = True
        '
        'MaintenanceExecutionTableAdapter
        '
        Me.MaintenanceExecutionTableAdapter.ClearBeforeFill = True
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.Column3.DataPropertyName = "Descrizione"
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.Column4.DataPropertyName = "DescTipoManut"
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'SummaryColumn1
        '
        Me.SummaryColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.SummaryColumn1.DataPropertyName = "COGNOME"
        Me.SummaryColumn1.FillWeight = 50.0!
        resources.ApplyResources(Me.SummaryColumn1, "SummaryColumn1")
        Me.SummaryColumn1.Name = "SummaryColumn1"
        Me.SummaryColumn1.ReadOnly = True
        '
        'SummaryColumn2
        '
        Me.SummaryColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.SummaryColumn2.DataPropertyName = "GruppoManut"
        resources.ApplyResources(Me.SummaryColumn2, "SummaryColumn2")
        Me.SummaryColumn2.Name = "SummaryColumn2"
        Me.SummaryColumn2.ReadOnly = True
        '
        'SummaryColumn3
        '
        Me.SummaryColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.SummaryColumn3.DataPropertyName = "StatoProxManut"
        resources.ApplyResources(Me.SummaryColumn3, "SummaryColumn3")
        Me.SummaryColumn3.Name = "SummaryColumn3"
        Me.SummaryColumn3.ReadOnly = True
        '
        'SummaryColumn4
        '
        Me.SummaryColumn4.DataPropertyName = "CodBarreOper"
        resources.ApplyResources(Me.SummaryColumn4, "SummaryColumn4")
        Me.SummaryColumn4.Name = "SummaryColumn4"
        Me.SummaryColumn4.ReadOnly = True
        '
        'SummaryColumn5
        '
        Me.SummaryColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SummaryColumn5.DataPropertyName = "DESCRIZIONE"
        Me.SummaryColumn5.FillWeight = 50.0!
        resources.ApplyResources(Me.SummaryColumn5, "SummaryColumn5")
        Me.SummaryColumn5.Name = "SummaryColumn5"
        Me.SummaryColumn5.ReadOnly = True
        '
        'SummaryColumn6
        '
        Me.SummaryColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SummaryColumn6.DataPropertyName = "PRIORITA"
        Me.SummaryColumn6.FillWeight = 180.0!
        resources.ApplyResources(Me.SummaryColumn6, "SummaryColumn6")
        Me.SummaryColumn6.Name = "SummaryColumn6"
        Me.SummaryColumn6.ReadOnly = True
        '
        'SummaryColumn7
        '
        Me.SummaryColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SummaryColumn7.DataPropertyName = "NOTE"
        Me.SummaryColumn7.FillWeight = 80.0!
        resources.ApplyResources(Me.SummaryColumn7, "SummaryColumn7")
        Me.SummaryColumn7.Name = "SummaryColumn7"
        Me.SummaryColumn7.ReadOnly = True
        '
        'SummaryColumn8
        '
        Me.SummaryColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.SummaryColumn8.DataPropertyName = "DESTCOMPONENTE"
        Me.SummaryColumn8.FillWeight = 50.0!
        resources.ApplyResources(Me.SummaryColumn8, "SummaryColumn8")
        Me.SummaryColumn8.Name = "SummaryColumn8"
        Me.SummaryColumn8.ReadOnly = True
        '
        'DetailColumn1
        '
        Me.DetailColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DetailColumn1.DataPropertyName = "DESTGRUPPO"
        Me.DetailColumn1.FillWeight = 80.0!
        resources.ApplyResources(Me.DetailColumn1, "DetailColumn1")
        Me.DetailColumn1.Name = "DetailColumn1"
        Me.DetailColumn1.ReadOnly = True
        '
        'DetailColumn2
        '
        Me.DetailColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DetailColumn2.DataPropertyName = "MP_ID"
        Me.DetailColumn2.FillWeight = 1.0!
        resources.ApplyResources(Me.DetailColumn2, "DetailColumn2")
        Me.DetailColumn2.Name = "DetailColumn2"
        Me.DetailColumn2.ReadOnly = True
        '
        'DetailColumn3
        '
        Me.DetailColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DetailColumn3.DataPropertyName = "ENTE"
        Me.DetailColumn3.FillWeight = 1.0!
        resources.ApplyResources(Me.DetailColumn3, "DetailColumn3")
        Me.DetailColumn3.Name = "DetailColumn3"
        Me.DetailColumn3.ReadOnly = True
        '
        'DetailColumn4
        '
        Me.DetailColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DetailColumn4.DataPropertyName = "COGNOME"
        resources.ApplyResources(Me.DetailColumn4, "DetailColumn4")
        Me.DetailColumn4.Name = "DetailColumn4"
        Me.DetailColumn4.ReadOnly = True
        '
        'DetailColumn5
        '
        Me.DetailColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DetailColumn5.DataPropertyName = "Inizio"
        resources.ApplyResources(Me.DetailColumn5, "DetailColumn5")
        Me.DetailColumn5.Name = "DetailColumn5"
        Me.DetailColumn5.ReadOnly = True
        '
        'DetailColumn6
        '
        Me.DetailColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DetailColumn6.DataPropertyName = "CodBarreOper"
        resources.ApplyResources(Me.DetailColumn6, "DetailColumn6")
        Me.DetailColumn6.Name = "DetailColumn6"
        Me.DetailColumn6.ReadOnly = True
        '
        'DetailColumn7
        '
        Me.DetailColumn7.DataPropertyName = "CodBarreOper"
        resources.ApplyResources(Me.DetailColumn7, "DetailColumn7")
        Me.DetailColumn7.Name = "DetailColumn7"
        Me.DetailColumn7.ReadOnly = True
        '
        'ReportColumn12
        '
        resources.ApplyResources(Me.ReportColumn12, "ReportColumn12")
        Me.ReportColumn12.Name = "ReportColumn12"
        '
        'MDIParent1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.DoubleBuffered = True
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDIParent1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.MainTabs.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PlantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.MachineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.MainSplitter.Panel1.ResumeLayout(False)
        Me.MainSplitter.Panel2.ResumeLayout(False)
        Me.MainSplitter.ResumeLayout(False)
        Me.SideSplitter.Panel1.ResumeLayout(False)
        Me.SideSplitter.Panel2.ResumeLayout(False)
        Me.SideSplitter.ResumeLayout(False)
        Me.MachineDataGroup.ResumeLayout(False)
        Me.MachineDataGroup.PerformLayout()
        CType(Me.SpareBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MachineStateGroup.ResumeLayout(False)
        Me.MachineStateGroup.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaintenanceExecutionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.ContentSplitter.Panel1.ResumeLayout(False)
        Me.ContentSplitter.Panel2.ResumeLayout(False)
        Me.ContentSplitter.ResumeLayout(False)
        CType(Me.SparesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.PreventiveSplitter.Panel1.ResumeLayout(False)
        Me.PreventiveSplitter.Panel2.ResumeLayout(False)
        Me.PreventiveSplitter.ResumeLayout(False)
        CType(Me.PreventiveGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreventiveMaintenanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        CType(Me.MachineStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MachineStatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
