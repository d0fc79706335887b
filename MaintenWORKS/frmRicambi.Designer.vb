<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRicambi
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label4 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRicambi))
        Me.MainSplitContainer = New System.Windows.Forms.SplitContainer
        Me.MarcaTextBoxButton = New TBoxButton.TBoxButton
        Me.SpareBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New MaintenWORKS.MANUTENZIONEDataSet2
        Me.CategoryTextBoxButton = New TBoxButton.TBoxButton
        Me.UnitTextBoxButton = New TBoxButton.TBoxButton
        Me.CategLabel = New System.Windows.Forms.Label
        Me.SpareNumberBox = New System.Windows.Forms.TextBox
        Me.MarcaLabel = New System.Windows.Forms.Label
        Me.SparePictureBox = New System.Windows.Forms.PictureBox
        Me.ImageContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LoadImageMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteImageMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomImageMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnitDescTextBox = New System.Windows.Forms.TextBox
        Me.SpareCodeIntTextBox = New System.Windows.Forms.TextBox
        Me.MainNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CountLabelMain = New System.Windows.Forms.ToolStripLabel
        Me.FirstSpareButton = New System.Windows.Forms.ToolStripButton
        Me.PreviousSpareButton = New System.Windows.Forms.ToolStripButton
        Me.NavSeparatorOne = New System.Windows.Forms.ToolStripSeparator
        Me.PositionTextBoxMain = New System.Windows.Forms.ToolStripTextBox
        Me.NavSeparatorTwo = New System.Windows.Forms.ToolStripSeparator
        Me.NextSpareButton = New System.Windows.Forms.ToolStripButton
        Me.LastSpareButton = New System.Windows.Forms.ToolStripButton
        Me.NavSeparatorThreeMain = New System.Windows.Forms.ToolStripSeparator
        Me.NewSpareButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteSpareButton = New System.Windows.Forms.ToolStripButton
        Me.SaveSpareButton = New System.Windows.Forms.ToolStripButton
        Me.ExitButton = New System.Windows.Forms.ToolStripButton
        Me.ConfirmButton = New System.Windows.Forms.ToolStripButton
        Me.UndoSpareButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparatorOne = New System.Windows.Forms.ToolStripSeparator
        Me.SpareIdBox = New System.Windows.Forms.TextBox
        Me.SpareDescBox = New System.Windows.Forms.TextBox
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.FirstTabPage = New System.Windows.Forms.TabPage
        Me.SupplierIdTextBoxButton = New TBoxButton.TBoxButton
        Me.SupplierSpareBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplierCodeTextBox = New System.Windows.Forms.TextBox
        Me.SupplierNameTextBox = New System.Windows.Forms.TextBox
        Me.SupplierDescTextBox = New System.Windows.Forms.TextBox
        Me.LinkIdTextBox = New System.Windows.Forms.TextBox
        Me.SupplierNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton
        Me.NavSeparatorThree = New System.Windows.Forms.ToolStripSeparator
        Me.PositionTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.NavSeparatorFour = New System.Windows.Forms.ToolStripSeparator
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton
        Me.NavSeparatorFive = New System.Windows.Forms.ToolStripSeparator
        Me.AddSupplierButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteItemButton = New System.Windows.Forms.ToolStripButton
        Me.SaveSupplierButton = New System.Windows.Forms.ToolStripButton
        Me.UndoSupplierButton = New System.Windows.Forms.ToolStripButton
        Me.SecondTabPage = New System.Windows.Forms.TabPage
        Me.DataTable2GridView = New System.Windows.Forms.DataGridView
        Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SupplierColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ThirdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FourthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataTable2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ThirdTabPage = New System.Windows.Forms.TabPage
        Me.AddDocButton = New System.Windows.Forms.Button
        Me.DocGridView = New System.Windows.Forms.DataGridView
        Me.MovementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImageFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SpareMachineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MachineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpareTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.RicambiTableAdapter
        Me.MachineTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.MACCHINETableAdapter
        Me.SpareMachineTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.Ricambi_MacchineTableAdapter
        Me.SupplierSpareTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.Fornitori_RicambiTableAdapter
        Me.TableAdapterHub = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.TableAdapterManager
        Me.SupplierTableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.FornitoriTableAdapter
        Me.SupplierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable2TableAdapter = New MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.DataTable2TableAdapter
        Label4 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        CType(Me.SpareBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SparePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ImageContextMenu.SuspendLayout()
        CType(Me.MainNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainNavigator.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.FirstTabPage.SuspendLayout()
        CType(Me.SupplierSpareBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SupplierNavigator.SuspendLayout()
        Me.SecondTabPage.SuspendLayout()
        CType(Me.DataTable2GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThirdTabPage.SuspendLayout()
        CType(Me.DocGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpareMachineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MachineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AccessibleDescription = Nothing
        Label4.AccessibleName = Nothing
        resources.ApplyResources(Label4, "Label4")
        Label4.Font = Nothing
        Label4.Name = "Label4"
        '
        'MainSplitContainer
        '
        Me.MainSplitContainer.AccessibleDescription = Nothing
        Me.MainSplitContainer.AccessibleName = Nothing
        resources.ApplyResources(Me.MainSplitContainer, "MainSplitContainer")
        Me.MainSplitContainer.BackgroundImage = Nothing
        Me.MainSplitContainer.Font = Nothing
        Me.MainSplitContainer.Name = "MainSplitContainer"
        '
        'MainSplitContainer.Panel1
        '
        Me.MainSplitContainer.Panel1.AccessibleDescription = Nothing
        Me.MainSplitContainer.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.MainSplitContainer.Panel1, "MainSplitContainer.Panel1")
        Me.MainSplitContainer.Panel1.BackgroundImage = Nothing
        Me.MainSplitContainer.Panel1.Controls.Add(Me.MarcaTextBoxButton)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.CategoryTextBoxButton)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.UnitTextBoxButton)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.CategLabel)
        Me.MainSplitContainer.Panel1.Controls.Add(Label1)
        Me.MainSplitContainer.Panel1.Controls.Add(Label7)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.SpareNumberBox)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.MarcaLabel)
        Me.MainSplitContainer.Panel1.Controls.Add(Label5)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.SparePictureBox)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.UnitDescTextBox)
        Me.MainSplitContainer.Panel1.Controls.Add(Label12)
        Me.MainSplitContainer.Panel1.Controls.Add(Label18)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.SpareCodeIntTextBox)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.MainNavigator)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.SpareIdBox)
        Me.MainSplitContainer.Panel1.Controls.Add(Label2)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.SpareDescBox)
        Me.MainSplitContainer.Panel1.Controls.Add(Label3)
        Me.MainSplitContainer.Panel1.Font = Nothing
        '
        'MainSplitContainer.Panel2
        '
        Me.MainSplitContainer.Panel2.AccessibleDescription = Nothing
        Me.MainSplitContainer.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.MainSplitContainer.Panel2, "MainSplitContainer.Panel2")
        Me.MainSplitContainer.Panel2.BackgroundImage = Nothing
        Me.MainSplitContainer.Panel2.Controls.Add(Me.MainTabControl)
        Me.MainSplitContainer.Panel2.Font = Nothing
        '
        'MarcaTextBoxButton
        '
        Me.MarcaTextBoxButton.AccessibleDescription = Nothing
        Me.MarcaTextBoxButton.AccessibleName = Nothing
        resources.ApplyResources(Me.MarcaTextBoxButton, "MarcaTextBoxButton")
        Me.MarcaTextBoxButton.BackgroundImage = Nothing
        Me.MarcaTextBoxButton.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpareBindingSource, "Ric_UM", True))
        Me.MarcaTextBoxButton.Font = Nothing
        Me.MarcaTextBoxButton.Name = "MarcaTextBoxButton"
        '
        'SpareBindingSource
        '
        Me.SpareBindingSource.DataMember = "Ricambi"
        Me.SpareBindingSource.DataSource = Me.DataSet
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "MANUTENZIONEDataSet2"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CategoryTextBoxButton
        '
        Me.CategoryTextBoxButton.AccessibleDescription = Nothing
        Me.CategoryTextBoxButton.AccessibleName = Nothing
        resources.ApplyResources(Me.CategoryTextBoxButton, "CategoryTextBoxButton")
        Me.CategoryTextBoxButton.BackgroundImage = Nothing
        Me.CategoryTextBoxButton.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpareBindingSource, "Ric_categ", True))
        Me.CategoryTextBoxButton.Font = Nothing
        Me.CategoryTextBoxButton.Name = "CategoryTextBoxButton"
        '
        'UnitTextBoxButton
        '
        Me.UnitTextBoxButton.AccessibleDescription = Nothing
        Me.UnitTextBoxButton.AccessibleName = Nothing
        resources.ApplyResources(Me.UnitTextBoxButton, "UnitTextBoxButton")
        Me.UnitTextBoxButton.BackgroundImage = Nothing
        Me.UnitTextBoxButton.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpareBindingSource, "Ric_marca", True))
        Me.UnitTextBoxButton.Font = Nothing
        Me.UnitTextBoxButton.Name = "UnitTextBoxButton"
        '
        'CategLabel
        '
        Me.CategLabel.AccessibleDescription = Nothing
        Me.CategLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.CategLabel, "CategLabel")
        Me.CategLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CategLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategLabel.Font = Nothing
        Me.CategLabel.Name = "CategLabel"
        '
        'Label1
        '
        Label1.AccessibleDescription = Nothing
        Label1.AccessibleName = Nothing
        resources.ApplyResources(Label1, "Label1")
        Label1.Font = Nothing
        Label1.Name = "Label1"
        AddHandler Label1.Click, AddressOf Me.Label1_Click
        '
        'Label7
        '
        Label7.AccessibleDescription = Nothing
        Label7.AccessibleName = Nothing
        resources.ApplyResources(Label7, "Label7")
        Label7.Font = Nothing
        Label7.Name = "Label7"
        '
        'SpareNumberBox
        '
        Me.SpareNumberBox.AccessibleDescription = Nothing
        Me.SpareNumberBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SpareNumberBox, "SpareNumberBox")
        Me.SpareNumberBox.BackgroundImage = Nothing
        Me.SpareNumberBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpareBindingSource, "RicWex", True))
        Me.SpareNumberBox.Font = Nothing
        Me.SpareNumberBox.Name = "SpareNumberBox"
        '
        'MarcaLabel
        '
        Me.MarcaLabel.AccessibleDescription = Nothing
        Me.MarcaLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.MarcaLabel, "MarcaLabel")
        Me.MarcaLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MarcaLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MarcaLabel.Font = Nothing
        Me.MarcaLabel.Name = "MarcaLabel"
        '
        'Label5
        '
        Label5.AccessibleDescription = Nothing
        Label5.AccessibleName = Nothing
        resources.ApplyResources(Label5, "Label5")
        Label5.Font = Nothing
        Label5.Name = "Label5"
        '
        'SparePictureBox
        '
        Me.SparePictureBox.AccessibleDescription = Nothing
        Me.SparePictureBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SparePictureBox, "SparePictureBox")
        Me.SparePictureBox.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.SparePictureBox.BackgroundImage = Nothing
        Me.SparePictureBox.ContextMenuStrip = Me.ImageContextMenu
        Me.SparePictureBox.Font = Nothing
        Me.SparePictureBox.ImageLocation = Nothing
        Me.SparePictureBox.Name = "SparePictureBox"
        Me.SparePictureBox.TabStop = False
        Me.SparePictureBox.Tag = "Ric_rows"
        '
        'ImageContextMenu
        '
        Me.ImageContextMenu.AccessibleDescription = Nothing
        Me.ImageContextMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.ImageContextMenu, "ImageContextMenu")
        Me.ImageContextMenu.BackgroundImage = Nothing
        Me.ImageContextMenu.Font = Nothing
        Me.ImageContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadImageMenuItem, Me.DeleteImageMenuItem, Me.ZoomImageMenuItem})
        Me.ImageContextMenu.Name = "ImageContextMenu"
        '
        'LoadImageMenuItem
        '
        Me.LoadImageMenuItem.AccessibleDescription = Nothing
        Me.LoadImageMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LoadImageMenuItem, "LoadImageMenuItem")
        Me.LoadImageMenuItem.BackgroundImage = Nothing
        Me.LoadImageMenuItem.Name = "LoadImageMenuItem"
        Me.LoadImageMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DeleteImageMenuItem
        '
        Me.DeleteImageMenuItem.AccessibleDescription = Nothing
        Me.DeleteImageMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteImageMenuItem, "DeleteImageMenuItem")
        Me.DeleteImageMenuItem.BackgroundImage = Nothing
        Me.DeleteImageMenuItem.Name = "DeleteImageMenuItem"
        Me.DeleteImageMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ZoomImageMenuItem
        '
        Me.ZoomImageMenuItem.AccessibleDescription = Nothing
        Me.ZoomImageMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ZoomImageMenuItem, "ZoomImageMenuItem")
        Me.ZoomImageMenuItem.BackgroundImage = Nothing
        Me.ZoomImageMenuItem.Name = "ZoomImageMenuItem"
        Me.ZoomImageMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'UnitDescTextBox
        '
        Me.UnitDescTextBox.AccessibleDescription = Nothing
        Me.UnitDescTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.UnitDescTextBox, "UnitDescTextBox")
        Me.UnitDescTextBox.BackgroundImage = Nothing
        Me.UnitDescTextBox.Font = Nothing
        Me.UnitDescTextBox.Name = "UnitDescTextBox"
        Me.UnitDescTextBox.ReadOnly = True
        Me.UnitDescTextBox.TabStop = False
        '
        'Label12
        '
        Label12.AccessibleDescription = Nothing
        Label12.AccessibleName = Nothing
        resources.ApplyResources(Label12, "Label12")
        Label12.Font = Nothing
        Label12.Name = "Label12"
        '
        'Label18
        '
        Label18.AccessibleDescription = Nothing
        Label18.AccessibleName = Nothing
        resources.ApplyResources(Label18, "Label18")
        Label18.Font = Nothing
        Label18.Name = "Label18"
        '
        'SpareCodeIntTextBox
        '
        Me.SpareCodeIntTextBox.AccessibleDescription = Nothing
        Me.SpareCodeIntTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SpareCodeIntTextBox, "SpareCodeIntTextBox")
        Me.SpareCodeIntTextBox.BackgroundImage = Nothing
        Me.SpareCodeIntTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpareBindingSource, "Ric_partnum", True))
        Me.SpareCodeIntTextBox.Font = Nothing
        Me.SpareCodeIntTextBox.Name = "SpareCodeIntTextBox"
        '
        'MainNavigator
        '
        Me.MainNavigator.AccessibleDescription = Nothing
        Me.MainNavigator.AccessibleName = Nothing
        Me.MainNavigator.AddNewItem = Nothing
        resources.ApplyResources(Me.MainNavigator, "MainNavigator")
        Me.MainNavigator.BackgroundImage = Nothing
        Me.MainNavigator.BindingSource = Me.SpareBindingSource
        Me.MainNavigator.CountItem = Me.CountLabelMain
        Me.MainNavigator.DeleteItem = Nothing
        Me.MainNavigator.Font = Nothing
        Me.MainNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstSpareButton, Me.PreviousSpareButton, Me.NavSeparatorOne, Me.PositionTextBoxMain, Me.CountLabelMain, Me.NavSeparatorTwo, Me.NextSpareButton, Me.LastSpareButton, Me.NavSeparatorThreeMain, Me.NewSpareButton, Me.DeleteSpareButton, Me.SaveSpareButton, Me.ExitButton, Me.ConfirmButton, Me.UndoSpareButton, Me.ToolStripSeparatorOne})
        Me.MainNavigator.MoveFirstItem = Me.FirstSpareButton
        Me.MainNavigator.MoveLastItem = Me.LastSpareButton
        Me.MainNavigator.MoveNextItem = Me.NextSpareButton
        Me.MainNavigator.MovePreviousItem = Me.PreviousSpareButton
        Me.MainNavigator.Name = "MainNavigator"
        Me.MainNavigator.PositionItem = Me.PositionTextBoxMain
        '
        'CountLabelMain
        '
        Me.CountLabelMain.AccessibleDescription = Nothing
        Me.CountLabelMain.AccessibleName = Nothing
        resources.ApplyResources(Me.CountLabelMain, "CountLabelMain")
        Me.CountLabelMain.BackgroundImage = Nothing
        Me.CountLabelMain.Name = "CountLabelMain"
        '
        'FirstSpareButton
        '
        Me.FirstSpareButton.AccessibleDescription = Nothing
        Me.FirstSpareButton.AccessibleName = Nothing
        resources.ApplyResources(Me.FirstSpareButton, "FirstSpareButton")
        Me.FirstSpareButton.BackgroundImage = Nothing
        Me.FirstSpareButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FirstSpareButton.Name = "FirstSpareButton"
        '
        'PreviousSpareButton
        '
        Me.PreviousSpareButton.AccessibleDescription = Nothing
        Me.PreviousSpareButton.AccessibleName = Nothing
        resources.ApplyResources(Me.PreviousSpareButton, "PreviousSpareButton")
        Me.PreviousSpareButton.BackgroundImage = Nothing
        Me.PreviousSpareButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PreviousSpareButton.Name = "PreviousSpareButton"
        '
        'NavSeparatorOne
        '
        Me.NavSeparatorOne.AccessibleDescription = Nothing
        Me.NavSeparatorOne.AccessibleName = Nothing
        resources.ApplyResources(Me.NavSeparatorOne, "NavSeparatorOne")
        Me.NavSeparatorOne.Name = "NavSeparatorOne"
        '
        'PositionTextBoxMain
        '
        Me.PositionTextBoxMain.AccessibleDescription = Nothing
        resources.ApplyResources(Me.PositionTextBoxMain, "PositionTextBoxMain")
        Me.PositionTextBoxMain.Name = "PositionTextBoxMain"
        '
        'NavSeparatorTwo
        '
        Me.NavSeparatorTwo.AccessibleDescription = Nothing
        Me.NavSeparatorTwo.AccessibleName = Nothing
        resources.ApplyResources(Me.NavSeparatorTwo, "NavSeparatorTwo")
        Me.NavSeparatorTwo.Name = "NavSeparatorTwo"
        '
        'NextSpareButton
        '
        Me.NextSpareButton.AccessibleDescription = Nothing
        Me.NextSpareButton.AccessibleName = Nothing
        resources.ApplyResources(Me.NextSpareButton, "NextSpareButton")
        Me.NextSpareButton.BackgroundImage = Nothing
        Me.NextSpareButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NextSpareButton.Name = "NextSpareButton"
        '
        'LastSpareButton
        '
        Me.LastSpareButton.AccessibleDescription = Nothing
        Me.LastSpareButton.AccessibleName = Nothing
        resources.ApplyResources(Me.LastSpareButton, "LastSpareButton")
        Me.LastSpareButton.BackgroundImage = Nothing
        Me.LastSpareButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LastSpareButton.Name = "LastSpareButton"
        '
        'NavSeparatorThreeMain
        '
        Me.NavSeparatorThreeMain.AccessibleDescription = Nothing
        Me.NavSeparatorThreeMain.AccessibleName = Nothing
        resources.ApplyResources(Me.NavSeparatorThreeMain, "NavSeparatorThreeMain")
        Me.NavSeparatorThreeMain.Name = "NavSeparatorThreeMain"
        '
        'NewSpareButton
        '
        Me.NewSpareButton.AccessibleDescription = Nothing
        Me.NewSpareButton.AccessibleName = Nothing
        resources.ApplyResources(Me.NewSpareButton, "NewSpareButton")
        Me.NewSpareButton.BackgroundImage = Nothing
        Me.NewSpareButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewSpareButton.Name = "NewSpareButton"
        '
        'DeleteSpareButton
        '
        Me.DeleteSpareButton.AccessibleDescription = Nothing
        Me.DeleteSpareButton.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteSpareButton, "DeleteSpareButton")
        Me.DeleteSpareButton.BackgroundImage = Nothing
        Me.DeleteSpareButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteSpareButton.Name = "DeleteSpareButton"
        '
        'SaveSpareButton
        '
        Me.SaveSpareButton.AccessibleDescription = Nothing
        Me.SaveSpareButton.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveSpareButton, "SaveSpareButton")
        Me.SaveSpareButton.BackgroundImage = Nothing
        Me.SaveSpareButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveSpareButton.Name = "SaveSpareButton"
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
        'ConfirmButton
        '
        Me.ConfirmButton.AccessibleDescription = Nothing
        Me.ConfirmButton.AccessibleName = Nothing
        Me.ConfirmButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.ConfirmButton, "ConfirmButton")
        Me.ConfirmButton.BackgroundImage = Nothing
        Me.ConfirmButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ConfirmButton.Image = Global.AppAssets.ImageResources.tick_32
        Me.ConfirmButton.Name = "ConfirmButton"
        '
        'UndoSpareButton
        '
        Me.UndoSpareButton.AccessibleDescription = Nothing
        Me.UndoSpareButton.AccessibleName = Nothing
        resources.ApplyResources(Me.UndoSpareButton, "UndoSpareButton")
        Me.UndoSpareButton.BackgroundImage = Nothing
        Me.UndoSpareButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UndoSpareButton.Name = "UndoSpareButton"
        '
        'ToolStripSeparatorOne
        '
        Me.ToolStripSeparatorOne.AccessibleDescription = Nothing
        Me.ToolStripSeparatorOne.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparatorOne, "ToolStripSeparatorOne")
        Me.ToolStripSeparatorOne.Name = "ToolStripSeparatorOne"
        '
        'SpareIdBox
        '
        Me.SpareIdBox.AccessibleDescription = Nothing
        Me.SpareIdBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SpareIdBox, "SpareIdBox")
        Me.SpareIdBox.BackgroundImage = Nothing
        Me.SpareIdBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpareBindingSource, "Ric_id", True))
        Me.SpareIdBox.Font = Nothing
        Me.SpareIdBox.Name = "SpareIdBox"
        Me.SpareIdBox.ReadOnly = True
        Me.SpareIdBox.TabStop = False
        '
        'Label2
        '
        Label2.AccessibleDescription = Nothing
        Label2.AccessibleName = Nothing
        resources.ApplyResources(Label2, "Label2")
        Label2.Font = Nothing
        Label2.Name = "Label2"
        '
        'SpareDescBox
        '
        Me.SpareDescBox.AccessibleDescription = Nothing
        Me.SpareDescBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SpareDescBox, "SpareDescBox")
        Me.SpareDescBox.BackgroundImage = Nothing
        Me.SpareDescBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SpareDescBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpareBindingSource, "Ric_desc", True))
        Me.SpareDescBox.Font = Nothing
        Me.SpareDescBox.Name = "SpareDescBox"
        '
        'Label3
        '
        Label3.AccessibleDescription = Nothing
        Label3.AccessibleName = Nothing
        resources.ApplyResources(Label3, "Label3")
        Label3.Font = Nothing
        Label3.Name = "Label3"
        '
        'MainTabControl
        '
        Me.MainTabControl.AccessibleDescription = Nothing
        Me.MainTabControl.AccessibleName = Nothing
        resources.ApplyResources(Me.MainTabControl, "MainTabControl")
        Me.MainTabControl.BackgroundImage = Nothing
        Me.MainTabControl.Controls.Add(Me.FirstTabPage)
        Me.MainTabControl.Controls.Add(Me.SecondTabPage)
        Me.MainTabControl.Controls.Add(Me.ThirdTabPage)
        Me.MainTabControl.Font = Nothing
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        '
        'FirstTabPage
        '
        Me.FirstTabPage.AccessibleDescription = Nothing
        Me.FirstTabPage.AccessibleName = Nothing
        resources.ApplyResources(Me.FirstTabPage, "FirstTabPage")
        Me.FirstTabPage.BackgroundImage = Nothing
        Me.FirstTabPage.Controls.Add(Me.SupplierIdTextBoxButton)
        Me.FirstTabPage.Controls.Add(Label6)
        Me.FirstTabPage.Controls.Add(Me.SupplierCodeTextBox)
        Me.FirstTabPage.Controls.Add(Label8)
        Me.FirstTabPage.Controls.Add(Me.SupplierNameTextBox)
        Me.FirstTabPage.Controls.Add(Label13)
        Me.FirstTabPage.Controls.Add(Label19)
        Me.FirstTabPage.Controls.Add(Me.SupplierDescTextBox)
        Me.FirstTabPage.Controls.Add(Label4)
        Me.FirstTabPage.Controls.Add(Me.LinkIdTextBox)
        Me.FirstTabPage.Controls.Add(Me.SupplierNavigator)
        Me.FirstTabPage.Font = Nothing
        Me.FirstTabPage.Name = "FirstTabPage"
        Me.FirstTabPage.UseVisualStyleBackColor = True
        '
        'SupplierIdTextBoxButton
        '
        Me.SupplierIdTextBoxButton.AccessibleDescription = Nothing
        Me.SupplierIdTextBoxButton.AccessibleName = Nothing
        resources.ApplyResources(Me.SupplierIdTextBoxButton, "SupplierIdTextBoxButton")
        Me.SupplierIdTextBoxButton.BackgroundImage = Nothing
        Me.SupplierIdTextBoxButton.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierSpareBindingSource, "For_id", True))
        Me.SupplierIdTextBoxButton.Font = Nothing
        Me.SupplierIdTextBoxButton.Name = "SupplierIdTextBoxButton"
        '
        'SupplierSpareBindingSource
        '
        Me.SupplierSpareBindingSource.DataMember = "Fornitori_Ricambi"
        Me.SupplierSpareBindingSource.DataSource = Me.DataSet
        '
        'Label6
        '
        Label6.AccessibleDescription = Nothing
        Label6.AccessibleName = Nothing
        resources.ApplyResources(Label6, "Label6")
        Label6.Font = Nothing
        Label6.Name = "Label6"
        '
        'SupplierCodeTextBox
        '
        Me.SupplierCodeTextBox.AccessibleDescription = Nothing
        Me.SupplierCodeTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SupplierCodeTextBox, "SupplierCodeTextBox")
        Me.SupplierCodeTextBox.BackgroundImage = Nothing
        Me.SupplierCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierSpareBindingSource, "For_cod", True))
        Me.SupplierCodeTextBox.Font = Nothing
        Me.SupplierCodeTextBox.Name = "SupplierCodeTextBox"
        Me.SupplierCodeTextBox.ReadOnly = True
        Me.SupplierCodeTextBox.TabStop = False
        '
        'Label8
        '
        Label8.AccessibleDescription = Nothing
        Label8.AccessibleName = Nothing
        resources.ApplyResources(Label8, "Label8")
        Label8.Font = Nothing
        Label8.Name = "Label8"
        '
        'SupplierNameTextBox
        '
        Me.SupplierNameTextBox.AccessibleDescription = Nothing
        Me.SupplierNameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SupplierNameTextBox, "SupplierNameTextBox")
        Me.SupplierNameTextBox.BackgroundImage = Nothing
        Me.SupplierNameTextBox.Font = Nothing
        Me.SupplierNameTextBox.Name = "SupplierNameTextBox"
        Me.SupplierNameTextBox.ReadOnly = True
        Me.SupplierNameTextBox.TabStop = False
        '
        'Label13
        '
        Label13.AccessibleDescription = Nothing
        Label13.AccessibleName = Nothing
        resources.ApplyResources(Label13, "Label13")
        Label13.Font = Nothing
        Label13.Name = "Label13"
        '
        'Label19
        '
        Label19.AccessibleDescription = Nothing
        Label19.AccessibleName = Nothing
        resources.ApplyResources(Label19, "Label19")
        Label19.Font = Nothing
        Label19.Name = "Label19"
        '
        'SupplierDescTextBox
        '
        Me.SupplierDescTextBox.AccessibleDescription = Nothing
        Me.SupplierDescTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SupplierDescTextBox, "SupplierDescTextBox")
        Me.SupplierDescTextBox.BackgroundImage = Nothing
        Me.SupplierDescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierSpareBindingSource, "For_desc", True))
        Me.SupplierDescTextBox.Font = Nothing
        Me.SupplierDescTextBox.Name = "SupplierDescTextBox"
        '
        'LinkIdTextBox
        '
        Me.LinkIdTextBox.AccessibleDescription = Nothing
        Me.LinkIdTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.LinkIdTextBox, "LinkIdTextBox")
        Me.LinkIdTextBox.BackgroundImage = Nothing
        Me.LinkIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplierSpareBindingSource, "Ricfor_id", True))
        Me.LinkIdTextBox.Font = Nothing
        Me.LinkIdTextBox.Name = "LinkIdTextBox"
        '
        'SupplierNavigator
        '
        Me.SupplierNavigator.AccessibleDescription = Nothing
        Me.SupplierNavigator.AccessibleName = Nothing
        Me.SupplierNavigator.AddNewItem = Nothing
        resources.ApplyResources(Me.SupplierNavigator, "SupplierNavigator")
        Me.SupplierNavigator.BackgroundImage = Nothing
        Me.SupplierNavigator.BindingSource = Me.SupplierSpareBindingSource
        Me.SupplierNavigator.CountItem = Me.CountLabel
        Me.SupplierNavigator.DeleteItem = Nothing
        Me.SupplierNavigator.Font = Nothing
        Me.SupplierNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.NavSeparatorThree, Me.PositionTextBox, Me.CountLabel, Me.NavSeparatorFour, Me.MoveNextButton, Me.MoveLastButton, Me.NavSeparatorFive, Me.AddSupplierButton, Me.DeleteItemButton, Me.SaveSupplierButton, Me.UndoSupplierButton})
        Me.SupplierNavigator.MoveFirstItem = Me.MoveFirstButton
        Me.SupplierNavigator.MoveLastItem = Me.MoveLastButton
        Me.SupplierNavigator.MoveNextItem = Me.MoveNextButton
        Me.SupplierNavigator.MovePreviousItem = Me.MovePreviousButton
        Me.SupplierNavigator.Name = "SupplierNavigator"
        Me.SupplierNavigator.PositionItem = Me.PositionTextBox
        '
        'CountLabel
        '
        Me.CountLabel.AccessibleDescription = Nothing
        Me.CountLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.CountLabel, "CountLabel")
        Me.CountLabel.BackgroundImage = Nothing
        Me.CountLabel.Name = "CountLabel"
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
        'NavSeparatorThree
        '
        Me.NavSeparatorThree.AccessibleDescription = Nothing
        Me.NavSeparatorThree.AccessibleName = Nothing
        resources.ApplyResources(Me.NavSeparatorThree, "NavSeparatorThree")
        Me.NavSeparatorThree.Name = "NavSeparatorThree"
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleDescription = Nothing
        resources.ApplyResources(Me.PositionTextBox, "PositionTextBox")
        Me.PositionTextBox.Name = "PositionTextBox"
        '
        'NavSeparatorFour
        '
        Me.NavSeparatorFour.AccessibleDescription = Nothing
        Me.NavSeparatorFour.AccessibleName = Nothing
        resources.ApplyResources(Me.NavSeparatorFour, "NavSeparatorFour")
        Me.NavSeparatorFour.Name = "NavSeparatorFour"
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
        'NavSeparatorFive
        '
        Me.NavSeparatorFive.AccessibleDescription = Nothing
        Me.NavSeparatorFive.AccessibleName = Nothing
        resources.ApplyResources(Me.NavSeparatorFive, "NavSeparatorFive")
        Me.NavSeparatorFive.Name = "NavSeparatorFive"
        '
        'AddSupplierButton
        '
        Me.AddSupplierButton.AccessibleDescription = Nothing
        Me.AddSupplierButton.AccessibleName = Nothing
        resources.ApplyResources(Me.AddSupplierButton, "AddSupplierButton")
        Me.AddSupplierButton.BackgroundImage = Nothing
        Me.AddSupplierButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddSupplierButton.Name = "AddSupplierButton"
        '
        'DeleteItemButton
        '
        Me.DeleteItemButton.AccessibleDescription = Nothing
        Me.DeleteItemButton.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteItemButton, "DeleteItemButton")
        Me.DeleteItemButton.BackgroundImage = Nothing
        Me.DeleteItemButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteItemButton.Name = "DeleteItemButton"
        '
        'SaveSupplierButton
        '
        Me.SaveSupplierButton.AccessibleDescription = Nothing
        Me.SaveSupplierButton.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveSupplierButton, "SaveSupplierButton")
        Me.SaveSupplierButton.BackgroundImage = Nothing
        Me.SaveSupplierButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveSupplierButton.Name = "SaveSupplierButton"
        '
        'UndoSupplierButton
        '
        Me.UndoSupplierButton.AccessibleDescription = Nothing
        Me.UndoSupplierButton.AccessibleName = Nothing
        resources.ApplyResources(Me.UndoSupplierButton, "UndoSupplierButton")
        Me.UndoSupplierButton.BackgroundImage = Nothing
        Me.UndoSupplierButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UndoSupplierButton.Name = "UndoSupplierButton"
        '
        'SecondTabPage
        '
        Me.SecondTabPage.AccessibleDescription = Nothing
        Me.SecondTabPage.AccessibleName = Nothing
        resources.ApplyResources(Me.SecondTabPage, "SecondTabPage")
        Me.SecondTabPage.BackgroundImage = Nothing
        Me.SecondTabPage.Controls.Add(Me.DataTable2GridView)
        Me.SecondTabPage.Font = Nothing
        Me.SecondTabPage.Name = "SecondTabPage"
        Me.SecondTabPage.UseVisualStyleBackColor = True
        '
        'DataTable2GridView
        '
        Me.DataTable2GridView.AccessibleDescription = Nothing
        Me.DataTable2GridView.AccessibleName = Nothing
        Me.DataTable2GridView.AllowUserToAddRows = False
        Me.DataTable2GridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.DataTable2GridView, "DataTable2GridView")
        Me.DataTable2GridView.AutoGenerateColumns = False
        Me.DataTable2GridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataTable2GridView.BackgroundImage = Nothing
        Me.DataTable2GridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable2GridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeColumn, Me.SupplierColumn, Me.ThirdColumn, Me.FourthColumn})
        Me.DataTable2GridView.DataSource = Me.DataTable2BindingSource
        Me.DataTable2GridView.Font = Nothing
        Me.DataTable2GridView.Name = "DataTable2GridView"
        '
        'CodeColumn
        '
        Me.CodeColumn.DataPropertyName = "Ricfor_id"
        resources.ApplyResources(Me.CodeColumn, "CodeColumn")
        Me.CodeColumn.Name = "CodeColumn"
        Me.CodeColumn.ReadOnly = True
        '
        'SupplierColumn
        '
        Me.SupplierColumn.DataPropertyName = "For_id"
        resources.ApplyResources(Me.SupplierColumn, "SupplierColumn")
        Me.SupplierColumn.Name = "SupplierColumn"
        Me.SupplierColumn.ReadOnly = True
        '
        'ThirdColumn
        '
        Me.ThirdColumn.DataPropertyName = "For_desc"
        resources.ApplyResources(Me.ThirdColumn, "ThirdColumn")
        Me.ThirdColumn.Name = "ThirdColumn"
        Me.ThirdColumn.ReadOnly = True
        '
        'FourthColumn
        '
        Me.FourthColumn.DataPropertyName = "For_cod"
        resources.ApplyResources(Me.FourthColumn, "FourthColumn")
        Me.FourthColumn.Name = "FourthColumn"
        Me.FourthColumn.ReadOnly = True
        '
        'DataTable2BindingSource
        '
        Me.DataTable2BindingSource.DataMember = "Fornitori_Ricambi"
        Me.DataTable2BindingSource.DataSource = Me.DataSet
        '
        'ThirdTabPage
        '
        Me.ThirdTabPage.AccessibleDescription = Nothing
        Me.ThirdTabPage.AccessibleName = Nothing
        resources.ApplyResources(Me.ThirdTabPage, "ThirdTabPage")
        Me.ThirdTabPage.BackgroundImage = Nothing
        Me.ThirdTabPage.Controls.Add(Me.AddDocButton)
        Me.ThirdTabPage.Controls.Add(Me.DocGridView)
        Me.ThirdTabPage.Font = Nothing
        Me.ThirdTabPage.Name = "ThirdTabPage"
        Me.ThirdTabPage.UseVisualStyleBackColor = True
        '
        'AddDocButton
        '
        Me.AddDocButton.AccessibleDescription = Nothing
        Me.AddDocButton.AccessibleName = Nothing
        resources.ApplyResources(Me.AddDocButton, "AddDocButton")
        Me.AddDocButton.BackgroundImage = Nothing
        Me.AddDocButton.Font = Nothing
        Me.AddDocButton.Image = Global.AppAssets.ImageResources.plus_32
        Me.AddDocButton.Name = "AddDocButton"
        Me.AddDocButton.UseVisualStyleBackColor = True
        '
        'DocGridView
        '
        Me.DocGridView.AccessibleDescription = Nothing
        Me.DocGridView.AccessibleName = Nothing
        resources.ApplyResources(Me.DocGridView, "DocGridView")
        Me.DocGridView.BackgroundImage = Nothing
        Me.DocGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DocGridView.Font = Nothing
        Me.DocGridView.Name = "DocGridView"
        '
        'MovementBindingSource
        '
        Me.MovementBindingSource.DataSource = Me.DataSet
        Me.MovementBindingSource.Position = 0
        '
        'ImageFileDialog
        '
        Me.ImageFileDialog.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.ImageFileDialog, "ImageFileDialog")
        '
        'SpareMachineBindingSource
        '
        Me.SpareMachineBindingSource.DataMember = "Ricambi_Macchine"
        Me.SpareMachineBindingSource.DataSource = Me.DataSet
        '
        'MachineBindingSource
        '
        Me.MachineBindingSource.DataMember = "MACCHINE"
        Me.MachineBindingSource.DataSource = Me.DataSet
        Me.MachineBindingSource.Filter = ""
        '
        'SpareTableAdapter
        '
        Me.SpareTableAdapter.ClearBeforeFill = True
        '
        'MachineTableAdapter
        '
        Me.MachineTableAdapter.ClearBeforeFill = True
        '
        'SpareMachineTableAdapter
        '
        Me.SpareMachineTableAdapter.ClearBeforeFill = True
        '
        'SupplierSpareTableAdapter
        '
        Me.SupplierSpareTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterHub
        '
        Me.TableAdapterHub.BackupDataSetBeforeUpdate = False
        Me.TableAdapterHub.Fornitori_RicambiTableAdapter = Me.SupplierSpareTableAdapter
        Me.TableAdapterHub.FornitoriTableAdapter = Me.SupplierTableAdapter
        Me.TableAdapterHub.MACCHINETableAdapter = Me.MachineTableAdapter
        Me.TableAdapterHub.ManuPrevMacTableAdapter = Nothing
        Me.TableAdapterHub.ManuPrevTableAdapter = Nothing
        Me.TableAdapterHub.ManutentoriTableAdapter = Nothing
        Me.TableAdapterHub.MPrevExecTableAdapter = Nothing
        Me.TableAdapterHub.RepartoTableAdapter = Nothing
        Me.TableAdapterHub.Ricambi_MacchineTableAdapter = Me.SpareMachineTableAdapter
        Me.TableAdapterHub.RicambiTableAdapter = Me.SpareTableAdapter
        Me.TableAdapterHub.StabilimentoTableAdapter = Nothing
        Me.TableAdapterHub.StatiMacchinaTableAdapter = Nothing
        Me.TableAdapterHub.tbl_causmovTableAdapter = Nothing
        Me.TableAdapterHub.tbl_macstatusTableAdapter = Nothing
        Me.TableAdapterHub.UpdateOrder = MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterHub.WorkDaysTableAdapter = Nothing
        '
        'SupplierTableAdapter
        '
        Me.SupplierTableAdapter.ClearBeforeFill = True
        '
        'SupplierBindingSource
        '
        Me.SupplierBindingSource.DataMember = "Fornitori"
        Me.SupplierBindingSource.DataSource = Me.DataSet
        '
        'DataTable2TableAdapter
        '
        Me.DataTable2TableAdapter.ClearBeforeFill = True
        '
        'frmRicambi
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.ControlBox = False
        Me.Controls.Add(Me.MainSplitContainer)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "frmRicambi"
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel1.PerformLayout()
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        Me.MainSplitContainer.ResumeLayout(False)
        CType(Me.SpareBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SparePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImageContextMenu.ResumeLayout(False)
        CType(Me.MainNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainNavigator.ResumeLayout(False)
        Me.MainNavigator.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.FirstTabPage.ResumeLayout(False)
        Me.FirstTabPage.PerformLayout()
        CType(Me.SupplierSpareBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SupplierNavigator.ResumeLayout(False)
        Me.SupplierNavigator.PerformLayout()
        Me.SecondTabPage.ResumeLayout(False)
        CType(Me.DataTable2GridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThirdTabPage.ResumeLayout(False)
        CType(Me.DocGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpareMachineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MachineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MachineBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MovementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SecondTabPage As System.Windows.Forms.TabPage
    Friend WithEvents FirstTabPage As System.Windows.Forms.TabPage
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents SupplierComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataSet As MaintenWORKS.MANUTENZIONEDataSet2
    Friend WithEvents SpareTableAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.RicambiTableAdapter
    Friend WithEvents MachineTableAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.MACCHINETableAdapter
    Friend WithEvents SpareMachineTableAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.Ricambi_MacchineTableAdapter
    Friend WithEvents SpareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpareMachineBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplierNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddSupplierButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteItemButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents NavSeparatorFour As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavSeparatorFive As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupplierSpareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplierSpareTableAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.Fornitori_RicambiTableAdapter
    Friend WithEvents TableAdapterHub As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.TableAdapterManager
    Friend WithEvents LinkIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SupplierDescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SupplierNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SupplierCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveSupplierButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SupplierTableAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.FornitoriTableAdapter
    Friend WithEvents SupplierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable2TableAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.DataTable2TableAdapter
    Friend WithEvents DataTable2GridView As System.Windows.Forms.DataGridView
    Friend WithEvents UndoSupplierButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ThirdTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ImageFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AddDocButton As System.Windows.Forms.Button
    Friend WithEvents DocGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents SparePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UnitDescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpareCodeIntTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MainNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents CountLabelMain As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FirstSpareButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PreviousSpareButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionTextBoxMain As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents NavSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NextSpareButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LastSpareButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NavSeparatorThreeMain As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewSpareButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteSpareButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveSpareButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConfirmButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UndoSpareButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpareIdBox As System.Windows.Forms.TextBox
    Friend WithEvents SpareDescBox As System.Windows.Forms.TextBox
    Friend WithEvents MarcaLabel As System.Windows.Forms.Label
    Friend WithEvents CategLabel As System.Windows.Forms.Label
    Friend WithEvents SpareNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitTextBoxButton As TBoxButton.TBoxButton
    Friend WithEvents CategoryTextBoxButton As TBoxButton.TBoxButton
    Friend WithEvents MarcaTextBoxButton As TBoxButton.TBoxButton
    Friend WithEvents SupplierIdTextBoxButton As TBoxButton.TBoxButton
    Friend WithEvents ImageContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LoadImageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteImageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomImageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
