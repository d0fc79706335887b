<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFornitori
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents RecordNavigator As System.Windows.Forms.BindingNavigator

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim IdLabel As System.Windows.Forms.Label
        Dim DescLabel As System.Windows.Forms.Label
        Dim IndLabel As System.Windows.Forms.Label
        Dim CapLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim TelLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim PivaLabel As System.Windows.Forms.Label
        Dim CfiscLabel As System.Windows.Forms.Label
        Dim ReftecLabel As System.Windows.Forms.Label
        Dim RefeleLabel As System.Windows.Forms.Label
        Dim RefsoftLabel As System.Windows.Forms.Label
        Dim RefcomLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim ProvinciaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFornitori))
        Me.RecordNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.RecordSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New MaintenWORKS.MANUTENZIONEDataSet2
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton
        Me.AddNewButton = New System.Windows.Forms.ToolStripButton
        Me.SaveButton = New System.Windows.Forms.ToolStripButton
        Me.NavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton
        Me.NavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PositionTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.NavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton
        Me.ExitButton = New System.Windows.Forms.ToolStripButton
        Me.IdTextBox = New System.Windows.Forms.TextBox
        Me.DescTextBox = New System.Windows.Forms.TextBox
        Me.IndTextBox = New System.Windows.Forms.TextBox
        Me.CapTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.TelTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.WebTextBox = New System.Windows.Forms.TextBox
        Me.PivaTextBox = New System.Windows.Forms.TextBox
        Me.CfiscTextBox = New System.Windows.Forms.TextBox
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.DetailsTab = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.CostruttoreCheckBox = New System.Windows.Forms.CheckBox
        Me.ProvinciaTextBox = New System.Windows.Forms.TextBox
        Me.FiscalTab = New System.Windows.Forms.TabPage
        Me.ReferencesTab = New System.Windows.Forms.TabPage
        Me.RefcomEmailTextBox = New System.Windows.Forms.TextBox
        Me.RefcomTelTextBox = New System.Windows.Forms.TextBox
        Me.RefcomTextBox = New System.Windows.Forms.TextBox
        Me.RefsoftEmailTextBox = New System.Windows.Forms.TextBox
        Me.RefsoftTelTextBox = New System.Windows.Forms.TextBox
        Me.RefsoftTextBox = New System.Windows.Forms.TextBox
        Me.RefeleEmailTextBox = New System.Windows.Forms.TextBox
        Me.RefeleTelTextBox = New System.Windows.Forms.TextBox
        Me.RefeleTextBox = New System.Windows.Forms.TextBox
        Me.RefmecEmailTextBox = New System.Windows.Forms.TextBox
        Me.RefmecCelTextBox = New System.Windows.Forms.TextBox
        Me.ReftecTextBox = New System.Windows.Forms.TextBox
        Me.TableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.FornitoriTableAdapter
        Me.TableAdapterHub = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.TableAdapterManager
        Me.FilterTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        IdLabel = New System.Windows.Forms.Label
        DescLabel = New System.Windows.Forms.Label
        IndLabel = New System.Windows.Forms.Label
        CapLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        TelLabel = New System.Windows.Forms.Label
        FaxLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        WebLabel = New System.Windows.Forms.Label
        PivaLabel = New System.Windows.Forms.Label
        CfiscLabel = New System.Windows.Forms.Label
        ReftecLabel = New System.Windows.Forms.Label
        RefeleLabel = New System.Windows.Forms.Label
        RefsoftLabel = New System.Windows.Forms.Label
        RefcomLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        ProvinciaLabel = New System.Windows.Forms.Label
        CType(Me.RecordNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecordNavigator.SuspendLayout()
        CType(Me.RecordSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.DetailsTab.SuspendLayout()
        Me.FiscalTab.SuspendLayout()
        Me.ReferencesTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdLabel
        '
        IdLabel.AccessibleDescription = Nothing
        IdLabel.AccessibleName = Nothing
        resources.ApplyResources(IdLabel, "IdLabel")
        IdLabel.Font = Nothing
        IdLabel.Name = "IdLabel"
        '
        'DescLabel
        '
        DescLabel.AccessibleDescription = Nothing
        DescLabel.AccessibleName = Nothing
        resources.ApplyResources(DescLabel, "DescLabel")
        DescLabel.Font = Nothing
        DescLabel.Name = "DescLabel"
        '
        'IndLabel
        '
        IndLabel.AccessibleDescription = Nothing
        IndLabel.AccessibleName = Nothing
        resources.ApplyResources(IndLabel, "IndLabel")
        IndLabel.Font = Nothing
        IndLabel.Name = "IndLabel"
        '
        'CapLabel
        '
        CapLabel.AccessibleDescription = Nothing
        CapLabel.AccessibleName = Nothing
        resources.ApplyResources(CapLabel, "CapLabel")
        CapLabel.Font = Nothing
        CapLabel.Name = "CapLabel"
        '
        'CityLabel
        '
        CityLabel.AccessibleDescription = Nothing
        CityLabel.AccessibleName = Nothing
        resources.ApplyResources(CityLabel, "CityLabel")
        CityLabel.Font = Nothing
        CityLabel.Name = "CityLabel"
        '
        'TelLabel
        '
        TelLabel.AccessibleDescription = Nothing
        TelLabel.AccessibleName = Nothing
        resources.ApplyResources(TelLabel, "TelLabel")
        TelLabel.Font = Nothing
        TelLabel.Name = "TelLabel"
        '
        'FaxLabel
        '
        FaxLabel.AccessibleDescription = Nothing
        FaxLabel.AccessibleName = Nothing
        resources.ApplyResources(FaxLabel, "FaxLabel")
        FaxLabel.Font = Nothing
        FaxLabel.Name = "FaxLabel"
        '
        'EmailLabel
        '
        EmailLabel.AccessibleDescription = Nothing
        EmailLabel.AccessibleName = Nothing
        resources.ApplyResources(EmailLabel, "EmailLabel")
        EmailLabel.Font = Nothing
        EmailLabel.Name = "EmailLabel"
        '
        'WebLabel
        '
        WebLabel.AccessibleDescription = Nothing
        WebLabel.AccessibleName = Nothing
        resources.ApplyResources(WebLabel, "WebLabel")
        WebLabel.Font = Nothing
        WebLabel.Name = "WebLabel"
        '
        'PivaLabel
        '
        PivaLabel.AccessibleDescription = Nothing
        PivaLabel.AccessibleName = Nothing
        resources.ApplyResources(PivaLabel, "PivaLabel")
        PivaLabel.Font = Nothing
        PivaLabel.Name = "PivaLabel"
        '
        'CfiscLabel
        '
        CfiscLabel.AccessibleDescription = Nothing
        CfiscLabel.AccessibleName = Nothing
        resources.ApplyResources(CfiscLabel, "CfiscLabel")
        CfiscLabel.Font = Nothing
        CfiscLabel.Name = "CfiscLabel"
        '
        'ReftecLabel
        '
        ReftecLabel.AccessibleDescription = Nothing
        ReftecLabel.AccessibleName = Nothing
        resources.ApplyResources(ReftecLabel, "ReftecLabel")
        ReftecLabel.Font = Nothing
        ReftecLabel.Name = "ReftecLabel"
        '
        'RefeleLabel
        '
        RefeleLabel.AccessibleDescription = Nothing
        RefeleLabel.AccessibleName = Nothing
        resources.ApplyResources(RefeleLabel, "RefeleLabel")
        RefeleLabel.Font = Nothing
        RefeleLabel.Name = "RefeleLabel"
        '
        'RefsoftLabel
        '
        RefsoftLabel.AccessibleDescription = Nothing
        RefsoftLabel.AccessibleName = Nothing
        resources.ApplyResources(RefsoftLabel, "RefsoftLabel")
        RefsoftLabel.Font = Nothing
        RefsoftLabel.Name = "RefsoftLabel"
        '
        'RefcomLabel
        '
        RefcomLabel.AccessibleDescription = Nothing
        RefcomLabel.AccessibleName = Nothing
        resources.ApplyResources(RefcomLabel, "RefcomLabel")
        RefcomLabel.Font = Nothing
        RefcomLabel.Name = "RefcomLabel"
        '
        'Label1
        '
        Label1.AccessibleDescription = Nothing
        Label1.AccessibleName = Nothing
        resources.ApplyResources(Label1, "Label1")
        Label1.Font = Nothing
        Label1.Name = "Label1"
        '
        'Label2
        '
        Label2.AccessibleDescription = Nothing
        Label2.AccessibleName = Nothing
        resources.ApplyResources(Label2, "Label2")
        Label2.Font = Nothing
        Label2.Name = "Label2"
        '
        'ProvinciaLabel
        '
        ProvinciaLabel.AccessibleDescription = Nothing
        ProvinciaLabel.AccessibleName = Nothing
        resources.ApplyResources(ProvinciaLabel, "ProvinciaLabel")
        ProvinciaLabel.Font = Nothing
        ProvinciaLabel.Name = "ProvinciaLabel"
        '
        'RecordNavigator
        '
        Me.RecordNavigator.AccessibleDescription = Nothing
        Me.RecordNavigator.AccessibleName = Nothing
        Me.RecordNavigator.AddNewItem = Nothing
        resources.ApplyResources(Me.RecordNavigator, "RecordNavigator")
        Me.RecordNavigator.BackgroundImage = Nothing
        Me.RecordNavigator.BindingSource = Me.RecordSource
        Me.RecordNavigator.CountItem = Me.CountLabel
        Me.RecordNavigator.DeleteItem = Me.DeleteButton
        Me.RecordNavigator.Font = Nothing
        Me.RecordNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewButton, Me.SaveButton, Me.DeleteButton, Me.NavigatorSeparator2, Me.MoveFirstButton, Me.MovePreviousButton, Me.NavigatorSeparator, Me.PositionTextBox, Me.CountLabel, Me.NavigatorSeparator1, Me.MoveNextButton, Me.MoveLastButton, Me.ExitButton})
        Me.RecordNavigator.MoveFirstItem = Me.MoveFirstButton
        Me.RecordNavigator.MoveLastItem = Me.MoveLastButton
        Me.RecordNavigator.MoveNextItem = Me.MoveNextButton
        Me.RecordNavigator.MovePreviousItem = Me.MovePreviousButton
        Me.RecordNavigator.Name = "RecordNavigator"
        Me.RecordNavigator.PositionItem = Me.PositionTextBox
        '
        'RecordSource
        '
        Me.RecordSource.DataMember = "Fornitori"
        Me.RecordSource.DataSource = Me.DataSet
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "MANUTENZIONEDataSet2"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CountLabel
        '
        Me.CountLabel.AccessibleDescription = Nothing
        Me.CountLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.CountLabel, "CountLabel")
        Me.CountLabel.BackgroundImage = Nothing
        Me.CountLabel.Name = "CountLabel"
        '
        'DeleteButton
        '
        Me.DeleteButton.AccessibleDescription = Nothing
        Me.DeleteButton.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteButton, "DeleteButton")
        Me.DeleteButton.BackgroundImage = Nothing
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Name = "DeleteButton"
        '
        'AddNewButton
        '
        Me.AddNewButton.AccessibleDescription = Nothing
        Me.AddNewButton.AccessibleName = Nothing
        resources.ApplyResources(Me.AddNewButton, "AddNewButton")
        Me.AddNewButton.BackgroundImage = Nothing
        Me.AddNewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNewButton.Name = "AddNewButton"
        '
        'SaveButton
        '
        Me.SaveButton.AccessibleDescription = Nothing
        Me.SaveButton.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveButton, "SaveButton")
        Me.SaveButton.BackgroundImage = Nothing
        Me.SaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButton.Name = "SaveButton"
        '
        'NavigatorSeparator2
        '
        Me.NavigatorSeparator2.AccessibleDescription = Nothing
        Me.NavigatorSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.NavigatorSeparator2, "NavigatorSeparator2")
        Me.NavigatorSeparator2.Name = "NavigatorSeparator2"
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.AccessibleDescription = Nothing
        Me.MoveFirstButton.AccessibleName = Nothing
        resources.ApplyResources(Me.MoveFirstButton, "MoveFirstButton")
        Me.MoveFirstButton.BackgroundImage = Nothing
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Name = "MoveFirstButton"
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.AccessibleDescription = Nothing
        Me.MovePreviousButton.AccessibleName = Nothing
        resources.ApplyResources(Me.MovePreviousButton, "MovePreviousButton")
        Me.MovePreviousButton.BackgroundImage = Nothing
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Name = "MovePreviousButton"
        '
        'NavigatorSeparator
        '
        Me.NavigatorSeparator.AccessibleDescription = Nothing
        Me.NavigatorSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.NavigatorSeparator, "NavigatorSeparator")
        Me.NavigatorSeparator.Name = "NavigatorSeparator"
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleDescription = Nothing
        resources.ApplyResources(Me.PositionTextBox, "PositionTextBox")
        Me.PositionTextBox.Name = "PositionTextBox"
        '
        'NavigatorSeparator1
        '
        Me.NavigatorSeparator1.AccessibleDescription = Nothing
        Me.NavigatorSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.NavigatorSeparator1, "NavigatorSeparator1")
        Me.NavigatorSeparator1.Name = "NavigatorSeparator1"
        '
        'MoveNextButton
        '
        Me.MoveNextButton.AccessibleDescription = Nothing
        Me.MoveNextButton.AccessibleName = Nothing
        resources.ApplyResources(Me.MoveNextButton, "MoveNextButton")
        Me.MoveNextButton.BackgroundImage = Nothing
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Name = "MoveNextButton"
        '
        'MoveLastButton
        '
        Me.MoveLastButton.AccessibleDescription = Nothing
        Me.MoveLastButton.AccessibleName = Nothing
        resources.ApplyResources(Me.MoveLastButton, "MoveLastButton")
        Me.MoveLastButton.BackgroundImage = Nothing
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Name = "MoveLastButton"
        '
        'ExitButton
        '
        Me.ExitButton.AccessibleDescription = Nothing
        Me.ExitButton.AccessibleName = Nothing
        Me.ExitButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.ExitButton, "ExitButton")
        Me.ExitButton.BackgroundImage = Nothing
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitButton.Image = Global.AppAssets.ImageResources.left_16
        Me.ExitButton.Name = "ExitButton"
        '
        'IdTextBox
        '
        Me.IdTextBox.AccessibleDescription = Nothing
        Me.IdTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.IdTextBox, "IdTextBox")
        Me.IdTextBox.BackgroundImage = Nothing
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_Id", True))
        Me.IdTextBox.Font = Nothing
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.ReadOnly = True
        '
        'DescTextBox
        '
        Me.DescTextBox.AccessibleDescription = Nothing
        Me.DescTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.DescTextBox, "DescTextBox")
        Me.DescTextBox.BackgroundImage = Nothing
        Me.DescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_desc", True))
        Me.DescTextBox.Font = Nothing
        Me.DescTextBox.Name = "DescTextBox"
        '
        'IndTextBox
        '
        Me.IndTextBox.AccessibleDescription = Nothing
        Me.IndTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.IndTextBox, "IndTextBox")
        Me.IndTextBox.BackgroundImage = Nothing
        Me.IndTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_indir", True))
        Me.IndTextBox.Font = Nothing
        Me.IndTextBox.Name = "IndTextBox"
        '
        'CapTextBox
        '
        Me.CapTextBox.AccessibleDescription = Nothing
        Me.CapTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CapTextBox, "CapTextBox")
        Me.CapTextBox.BackgroundImage = Nothing
        Me.CapTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_cap", True))
        Me.CapTextBox.Font = Nothing
        Me.CapTextBox.Name = "CapTextBox"
        '
        'CityTextBox
        '
        Me.CityTextBox.AccessibleDescription = Nothing
        Me.CityTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CityTextBox, "CityTextBox")
        Me.CityTextBox.BackgroundImage = Nothing
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_città", True))
        Me.CityTextBox.Font = Nothing
        Me.CityTextBox.Name = "CityTextBox"
        '
        'TelTextBox
        '
        Me.TelTextBox.AccessibleDescription = Nothing
        Me.TelTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TelTextBox, "TelTextBox")
        Me.TelTextBox.BackgroundImage = Nothing
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_tel", True))
        Me.TelTextBox.Font = Nothing
        Me.TelTextBox.Name = "TelTextBox"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.AccessibleDescription = Nothing
        Me.FaxTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FaxTextBox, "FaxTextBox")
        Me.FaxTextBox.BackgroundImage = Nothing
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_fax", True))
        Me.FaxTextBox.Font = Nothing
        Me.FaxTextBox.Name = "FaxTextBox"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.AccessibleDescription = Nothing
        Me.EmailTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.EmailTextBox, "EmailTextBox")
        Me.EmailTextBox.BackgroundImage = Nothing
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_email", True))
        Me.EmailTextBox.Font = Nothing
        Me.EmailTextBox.Name = "EmailTextBox"
        '
        'WebTextBox
        '
        Me.WebTextBox.AccessibleDescription = Nothing
        Me.WebTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WebTextBox, "WebTextBox")
        Me.WebTextBox.BackgroundImage = Nothing
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_web", True))
        Me.WebTextBox.Font = Nothing
        Me.WebTextBox.Name = "WebTextBox"
        '
        'PivaTextBox
        '
        Me.PivaTextBox.AccessibleDescription = Nothing
        Me.PivaTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PivaTextBox, "PivaTextBox")
        Me.PivaTextBox.BackgroundImage = Nothing
        Me.PivaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_piva", True))
        Me.PivaTextBox.Font = Nothing
        Me.PivaTextBox.Name = "PivaTextBox"
        '
        'CfiscTextBox
        '
        Me.CfiscTextBox.AccessibleDescription = Nothing
        Me.CfiscTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CfiscTextBox, "CfiscTextBox")
        Me.CfiscTextBox.BackgroundImage = Nothing
        Me.CfiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_cfisc", True))
        Me.CfiscTextBox.Font = Nothing
        Me.CfiscTextBox.Name = "CfiscTextBox"
        '
        'MainTabControl
        '
        Me.MainTabControl.AccessibleDescription = Nothing
        Me.MainTabControl.AccessibleName = Nothing
        resources.ApplyResources(Me.MainTabControl, "MainTabControl")
        Me.MainTabControl.BackgroundImage = Nothing
        Me.MainTabControl.Controls.Add(Me.DetailsTab)
        Me.MainTabControl.Controls.Add(Me.FiscalTab)
        Me.MainTabControl.Controls.Add(Me.ReferencesTab)
        Me.MainTabControl.Font = Nothing
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        '
        'DetailsTab
        '
        Me.DetailsTab.AccessibleDescription = Nothing
        Me.DetailsTab.AccessibleName = Nothing
        resources.ApplyResources(Me.DetailsTab, "DetailsTab")
        Me.DetailsTab.BackgroundImage = Nothing
        Me.DetailsTab.Controls.Add(Me.Label3)
        Me.DetailsTab.Controls.Add(Me.CostruttoreCheckBox)
        Me.DetailsTab.Controls.Add(ProvinciaLabel)
        Me.DetailsTab.Controls.Add(Me.ProvinciaTextBox)
        Me.DetailsTab.Controls.Add(IndLabel)
        Me.DetailsTab.Controls.Add(WebLabel)
        Me.DetailsTab.Controls.Add(Me.IndTextBox)
        Me.DetailsTab.Controls.Add(Me.WebTextBox)
        Me.DetailsTab.Controls.Add(Me.CapTextBox)
        Me.DetailsTab.Controls.Add(EmailLabel)
        Me.DetailsTab.Controls.Add(Me.EmailTextBox)
        Me.DetailsTab.Controls.Add(CapLabel)
        Me.DetailsTab.Controls.Add(Me.CityTextBox)
        Me.DetailsTab.Controls.Add(FaxLabel)
        Me.DetailsTab.Controls.Add(CityLabel)
        Me.DetailsTab.Controls.Add(Me.FaxTextBox)
        Me.DetailsTab.Controls.Add(Me.TelTextBox)
        Me.DetailsTab.Controls.Add(TelLabel)
        Me.DetailsTab.Font = Nothing
        Me.DetailsTab.Name = "DetailsTab"
        Me.DetailsTab.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'CostruttoreCheckBox
        '
        Me.CostruttoreCheckBox.AccessibleDescription = Nothing
        Me.CostruttoreCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CostruttoreCheckBox, "CostruttoreCheckBox")
        Me.CostruttoreCheckBox.BackgroundImage = Nothing
        Me.CostruttoreCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RecordSource, "For_costruttore", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CostruttoreCheckBox.Font = Nothing
        Me.CostruttoreCheckBox.Name = "CostruttoreCheckBox"
        Me.CostruttoreCheckBox.UseVisualStyleBackColor = True
        '
        'ProvinciaTextBox
        '
        Me.ProvinciaTextBox.AccessibleDescription = Nothing
        Me.ProvinciaTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ProvinciaTextBox, "ProvinciaTextBox")
        Me.ProvinciaTextBox.BackgroundImage = Nothing
        Me.ProvinciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_provincia", True))
        Me.ProvinciaTextBox.Font = Nothing
        Me.ProvinciaTextBox.Name = "ProvinciaTextBox"
        '
        'FiscalTab
        '
        Me.FiscalTab.AccessibleDescription = Nothing
        Me.FiscalTab.AccessibleName = Nothing
        resources.ApplyResources(Me.FiscalTab, "FiscalTab")
        Me.FiscalTab.BackgroundImage = Nothing
        Me.FiscalTab.Controls.Add(PivaLabel)
        Me.FiscalTab.Controls.Add(CfiscLabel)
        Me.FiscalTab.Controls.Add(Me.PivaTextBox)
        Me.FiscalTab.Controls.Add(Me.CfiscTextBox)
        Me.FiscalTab.Font = Nothing
        Me.FiscalTab.Name = "FiscalTab"
        Me.FiscalTab.UseVisualStyleBackColor = True
        '
        'ReferencesTab
        '
        Me.ReferencesTab.AccessibleDescription = Nothing
        Me.ReferencesTab.AccessibleName = Nothing
        resources.ApplyResources(Me.ReferencesTab, "ReferencesTab")
        Me.ReferencesTab.BackgroundImage = Nothing
        Me.ReferencesTab.Controls.Add(Label2)
        Me.ReferencesTab.Controls.Add(Label1)
        Me.ReferencesTab.Controls.Add(Me.RefcomEmailTextBox)
        Me.ReferencesTab.Controls.Add(Me.RefcomTelTextBox)
        Me.ReferencesTab.Controls.Add(RefcomLabel)
        Me.ReferencesTab.Controls.Add(Me.RefcomTextBox)
        Me.ReferencesTab.Controls.Add(Me.RefsoftEmailTextBox)
        Me.ReferencesTab.Controls.Add(Me.RefsoftTelTextBox)
        Me.ReferencesTab.Controls.Add(RefsoftLabel)
        Me.ReferencesTab.Controls.Add(Me.RefsoftTextBox)
        Me.ReferencesTab.Controls.Add(Me.RefeleEmailTextBox)
        Me.ReferencesTab.Controls.Add(Me.RefeleTelTextBox)
        Me.ReferencesTab.Controls.Add(RefeleLabel)
        Me.ReferencesTab.Controls.Add(Me.RefeleTextBox)
        Me.ReferencesTab.Controls.Add(Me.RefmecEmailTextBox)
        Me.ReferencesTab.Controls.Add(Me.RefmecCelTextBox)
        Me.ReferencesTab.Controls.Add(ReftecLabel)
        Me.ReferencesTab.Controls.Add(Me.ReftecTextBox)
        Me.ReferencesTab.Font = Nothing
        Me.ReferencesTab.Name = "ReferencesTab"
        Me.ReferencesTab.UseVisualStyleBackColor = True
        '
        'RefcomEmailTextBox
        '
        Me.RefcomEmailTextBox.AccessibleDescription = Nothing
        Me.RefcomEmailTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefcomEmailTextBox, "RefcomEmailTextBox")
        Me.RefcomEmailTextBox.BackgroundImage = Nothing
        Me.RefcomEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refcom_email", True))
        Me.RefcomEmailTextBox.Font = Nothing
        Me.RefcomEmailTextBox.Name = "RefcomEmailTextBox"
        '
        'RefcomTelTextBox
        '
        Me.RefcomTelTextBox.AccessibleDescription = Nothing
        Me.RefcomTelTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefcomTelTextBox, "RefcomTelTextBox")
        Me.RefcomTelTextBox.BackgroundImage = Nothing
        Me.RefcomTelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refcom_tel", True))
        Me.RefcomTelTextBox.Font = Nothing
        Me.RefcomTelTextBox.Name = "RefcomTelTextBox"
        '
        'RefcomTextBox
        '
        Me.RefcomTextBox.AccessibleDescription = Nothing
        Me.RefcomTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefcomTextBox, "RefcomTextBox")
        Me.RefcomTextBox.BackgroundImage = Nothing
        Me.RefcomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refcom", True))
        Me.RefcomTextBox.Font = Nothing
        Me.RefcomTextBox.Name = "RefcomTextBox"
        '
        'RefsoftEmailTextBox
        '
        Me.RefsoftEmailTextBox.AccessibleDescription = Nothing
        Me.RefsoftEmailTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefsoftEmailTextBox, "RefsoftEmailTextBox")
        Me.RefsoftEmailTextBox.BackgroundImage = Nothing
        Me.RefsoftEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refsoft_email", True))
        Me.RefsoftEmailTextBox.Font = Nothing
        Me.RefsoftEmailTextBox.Name = "RefsoftEmailTextBox"
        '
        'RefsoftTelTextBox
        '
        Me.RefsoftTelTextBox.AccessibleDescription = Nothing
        Me.RefsoftTelTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefsoftTelTextBox, "RefsoftTelTextBox")
        Me.RefsoftTelTextBox.BackgroundImage = Nothing
        Me.RefsoftTelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refsoft_tel", True))
        Me.RefsoftTelTextBox.Font = Nothing
        Me.RefsoftTelTextBox.Name = "RefsoftTelTextBox"
        '
        'RefsoftTextBox
        '
        Me.RefsoftTextBox.AccessibleDescription = Nothing
        Me.RefsoftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefsoftTextBox, "RefsoftTextBox")
        Me.RefsoftTextBox.BackgroundImage = Nothing
        Me.RefsoftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refsoft", True))
        Me.RefsoftTextBox.Font = Nothing
        Me.RefsoftTextBox.Name = "RefsoftTextBox"
        '
        'RefeleEmailTextBox
        '
        Me.RefeleEmailTextBox.AccessibleDescription = Nothing
        Me.RefeleEmailTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefeleEmailTextBox, "RefeleEmailTextBox")
        Me.RefeleEmailTextBox.BackgroundImage = Nothing
        Me.RefeleEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refele_email", True))
        Me.RefeleEmailTextBox.Font = Nothing
        Me.RefeleEmailTextBox.Name = "RefeleEmailTextBox"
        '
        'RefeleTelTextBox
        '
        Me.RefeleTelTextBox.AccessibleDescription = Nothing
        Me.RefeleTelTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefeleTelTextBox, "RefeleTelTextBox")
        Me.RefeleTelTextBox.BackgroundImage = Nothing
        Me.RefeleTelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refele_tel", True))
        Me.RefeleTelTextBox.Font = Nothing
        Me.RefeleTelTextBox.Name = "RefeleTelTextBox"
        '
        'RefeleTextBox
        '
        Me.RefeleTextBox.AccessibleDescription = Nothing
        Me.RefeleTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefeleTextBox, "RefeleTextBox")
        Me.RefeleTextBox.BackgroundImage = Nothing
        Me.RefeleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refele", True))
        Me.RefeleTextBox.Font = Nothing
        Me.RefeleTextBox.Name = "RefeleTextBox"
        '
        'RefmecEmailTextBox
        '
        Me.RefmecEmailTextBox.AccessibleDescription = Nothing
        Me.RefmecEmailTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefmecEmailTextBox, "RefmecEmailTextBox")
        Me.RefmecEmailTextBox.BackgroundImage = Nothing
        Me.RefmecEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refmec_email", True))
        Me.RefmecEmailTextBox.Font = Nothing
        Me.RefmecEmailTextBox.Name = "RefmecEmailTextBox"
        '
        'RefmecCelTextBox
        '
        Me.RefmecCelTextBox.AccessibleDescription = Nothing
        Me.RefmecCelTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RefmecCelTextBox, "RefmecCelTextBox")
        Me.RefmecCelTextBox.BackgroundImage = Nothing
        Me.RefmecCelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_refmec_cel", True))
        Me.RefmecCelTextBox.Font = Nothing
        Me.RefmecCelTextBox.Name = "RefmecCelTextBox"
        '
        'ReftecTextBox
        '
        Me.ReftecTextBox.AccessibleDescription = Nothing
        Me.ReftecTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ReftecTextBox, "ReftecTextBox")
        Me.ReftecTextBox.BackgroundImage = Nothing
        Me.ReftecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordSource, "For_reftec", True))
        Me.ReftecTextBox.Font = Nothing
        Me.ReftecTextBox.Name = "ReftecTextBox"
        '
        'TableAdapter
        '
        Me.TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterHub
        '
        Me.TableAdapterHub.BackupDataSetBeforeUpdate = False
        Me.TableAdapterHub.Fornitori_RicambiTableAdapter = Nothing
        Me.TableAdapterHub.FornitoriTableAdapter = Me.TableAdapter
        Me.TableAdapterHub.MACCHINETableAdapter = Nothing
        Me.TableAdapterHub.ManuPrevMacTableAdapter = Nothing
        Me.TableAdapterHub.ManuPrevTableAdapter = Nothing
        Me.TableAdapterHub.ManutentoriTableAdapter = Nothing
        Me.TableAdapterHub.MPrevExecTableAdapter = Nothing
        Me.TableAdapterHub.RepartoTableAdapter = Nothing
        Me.TableAdapterHub.Ricambi_MacchineTableAdapter = Nothing
        Me.TableAdapterHub.RicambiTableAdapter = Nothing
        Me.TableAdapterHub.StabilimentoTableAdapter = Nothing
        Me.TableAdapterHub.StatiMacchinaTableAdapter = Nothing
        Me.TableAdapterHub.tbl_causmovTableAdapter = Nothing
        Me.TableAdapterHub.tbl_macstatusTableAdapter = Nothing
        Me.TableAdapterHub.UpdateOrder = MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterHub.WorkDaysTableAdapter = Nothing
        '
        'FilterTextBox
        '
        Me.FilterTextBox.AccessibleDescription = Nothing
        Me.FilterTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FilterTextBox, "FilterTextBox")
        Me.FilterTextBox.BackgroundImage = Nothing
        Me.FilterTextBox.Font = Nothing
        Me.FilterTextBox.Name = "FilterTextBox"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'frmFornitori
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.FilterTextBox)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(DescLabel)
        Me.Controls.Add(Me.DescTextBox)
        Me.Controls.Add(Me.RecordNavigator)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "frmFornitori"
        CType(Me.RecordNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecordNavigator.ResumeLayout(False)
        Me.RecordNavigator.PerformLayout()
        CType(Me.RecordSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.DetailsTab.ResumeLayout(False)
        Me.DetailsTab.PerformLayout()
        Me.FiscalTab.ResumeLayout(False)
        Me.FiscalTab.PerformLayout()
        Me.ReferencesTab.ResumeLayout(False)
        Me.ReferencesTab.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents AddNewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents NavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataSet As MaintenWORKS.MANUTENZIONEDataSet2
    Friend WithEvents TableAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.FornitoriTableAdapter
    Friend WithEvents RecordSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterHub As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.TableAdapterManager
    Friend WithEvents IndTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CapTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents WebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PivaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CfiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents DetailsTab As System.Windows.Forms.TabPage
    Friend WithEvents FiscalTab As System.Windows.Forms.TabPage
    Friend WithEvents ReferencesTab As System.Windows.Forms.TabPage
    Friend WithEvents RefsoftTelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefsoftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefeleEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefeleTelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefeleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefmecEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefmecCelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReftecTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefcomEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefcomTelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefcomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefsoftEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvinciaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostruttoreCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
