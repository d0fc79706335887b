' Manages the main form's asset tree of plants, departments and machines and keeps it in step with
' the typed DataSet and the database. Popola_Albero builds the tree from direct queries and tags
' each node with a Stabilimento, Reparto or Macchine object. The click and key handlers read that
' tag to pick the tab, the context menu and the detail panel that AggiornaDatiMacchina refreshes.
' A right-click stores the pointer position in AppDatabase.NodeX/NodeY, and the delete, add and
' rename menu handlers later pass those coordinates to GetNodeAt to find the node the menu was
' opened on. Edits reach the database in two steps: EndEdit commits control values into DataSet
' rows, then a table adapter's Update writes them. CheckMacMods offers to save or discard pending
' changes before the selection moves, and a spares section links spare parts to a machine through
' PartList commands.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CascadeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MaintenancePreventiveExecViewTableAdapter As MaintenWORKS.MANUTENZIONEDataSet2TableAdapters.ManuPrevExecViewTableAdapter
    Friend WithEvents MaintenanceGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "MAIN TREEVIEW"
    Private Sub DeleteMachine(sender As System.Object, e As System.EventArgs) Handles MenuItem23.Click
        Dim intVarResult, intMacID As Integer
        Dim VarResult As System.Windows.Forms.DialogResult
        Dim SelNode1, MacAddNode As System.Windows.Forms.TreeNode
        Dim TVAddMac As System.Windows.Forms.TreeView

        ' The node is found again from the point saved by the right-click handler, not from
        ' SelectedNode, so it is the node the context menu was opened on.
        Dim nodoselezionato As System.Windows.Forms.TreeNode = AssetTree.GetNodeAt(AppDatabase.NodeX, AppDatabase.NodeY)

        If IsNothing(nodoselezionato) Then
            Dim i As Microsoft.VisualBasic.MsgBoxResult = MsgBox(Resources.GetValue(ResourceName.MSGSELASSET), MsgBoxStyle.Information, Resources.GetValue(ResourceName.ERRORE))
            Exit Sub
        End If

        ' Any answer other than Yes leaves the database and the tree untouched.
        intVarResult = MsgBox(Resources.GetValue(ResourceName.MSGQCONFIRMDEL), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA)) '"Sei sicuro di voler cancellare La selezione?"
        If intVarResult <> vbYes Then
            Exit Sub
        End If
        ' The cast expects the node under the stored point to carry a Macchine tag, the tag the
        ' tree builder and AddMachine give to machine-level nodes.
        Dim MacDel As Macchine = CType(nodoselezionato.Tag, Macchine)

        ' The row is deleted by machine id within the current plant. The following Update then
        ' writes any other pending MACCHINE changes in the DataSet.
        Dim RowAff As Integer = Me.MachineTableAdapter.DeleteMac(MacDel.IdMac, AppDatabase.PlantNum)

        Dim intUpdate As Integer = Me.MachineTableAdapter.Update(Me.DataSet1.MACCHINE)

        ' The node is removed after the database delete, and the detail panel is then refreshed
        ' from whatever node the tree now reports as selected.
        Me.AssetTree.Nodes.Remove(nodoselezionato)
        nodoselezionato.Expand()
        Me.AggiornaDatiMacchina(AssetTree.SelectedNode)

    End Sub

    Private Sub AddMachine(sender As System.Object, e As System.EventArgs) Handles MenuItem21.Click
        Dim intNewMacID As Integer
        Dim VarResult As System.Windows.Forms.DialogResult
        Dim SelNode1, MacAddNode As System.Windows.Forms.TreeNode
        Dim TVAddMac As System.Windows.Forms.TreeView

        With AssetTree

            ' SelNode1 is the department node that was right-clicked, and the new machine becomes
            ' its last child.
            SelNode1 = .GetNodeAt(AppDatabase.NodeX, AppDatabase.NodeY)

            ' New_Mac supplies the id. It becomes the child node's key, its default label and the
            ' id of the inserted row, so all three agree. For example, id 57 gives the label
            ' "<asset text>_57".
            intNewMacID = AppDatabase.New_Mac()

            AssetTree.SelectedNode = SelNode1
            SelNode1.Nodes.Add(CStr(intNewMacID), Resources.GetValue(ResourceName.ASSET) & "_" & intNewMacID, 4)

            SelNode1.LastNode.Tag = New Macchine(Resources.GetValue(ResourceName.ASSET) & "_" & intNewMacID, intNewMacID)
            SelNode1.Expand()

            ' These image indexes follow the order in which MainForm_Load fills the image list: 2
            ' is the gear, shown normally, and 3 is the arrow, shown while selected.
            SelNode1.LastNode.ImageIndex = 2
            SelNode1.LastNode.SelectedImageIndex = 3

            .SelectedNode = SelNode1.LastNode

            .LabelEdit = True

            ' Editing starts on the new node, and the loop pumps messages until the user finishes.
            ' That way the Insert below uses the name the user typed, or the default if they
            ' cancelled, and AfterLabelEdit runs inside this loop.
            AssetTree.SelectedNode.BeginEdit()
            While AssetTree.SelectedNode.IsEditing
                Application.DoEvents()
            End While

            ' The department id for the new row is taken from the Reparto tag of the new node's
            ' parent, the department node it was added under.
            Dim RepResult As Reparto = CType(SelNode1.LastNode.Parent.Tag, Reparto)
            ' The remaining columns get fixed starting values. The table is then written and
            ' refilled, so bound controls see the new row with its database values.
            Me.MachineTableAdapter.Insert(intNewMacID, SelNode1.LastNode.Text, AppDatabase.PlantNum, RepResult.IdRep, 0, "", 0, "", "", 1, 0)
            Dim intUpdateMac2 As Integer = Me.MachineTableAdapter.Update(Me.DataSet1.MACCHINE)
            Me.MachineTableAdapter.Fill(Me.DataSet1.MACCHINE)

            ' Tab 2 is the machine tab, the same one the right-click handler opens for machine
            ' nodes.
            Me.MainTabs.SelectTab(2)
            Me.AggiornaDatiMacchina(AssetTree.SelectedNode)

        End With

    End Sub

    ''' <summary>
    ''' Loads every table the form's bound controls and grids use from the database into DataSet1.
    ''' Each Fill replaces the rows of its target table with the current query result.
    ''' </summary>
    Public Sub PopulateDataset()
        'CARICO IL DB DALLE TABELLE.
        My.Settings.SelectStr = "SELECT * FROM Macchine WHERE PlantID=" + AppDatabase.PlantNum.ToString + " or PlantID=0"

        Me.MaintenanceExecutionTableAdapter.Fill(Me.DataSet1.MPrevExecView)
        Dim CountRows As Integer = Me.PreventiveViewTableAdapter.Fill(Me.DataSet1.MPrevView)
        Me.MacStatusTableAdapter.Fill(Me.DataSet1.tbl_macstatus)
        Dim CountRows2 As Integer = Me.MachineStatesTableAdapter.Fill(Me.DataSet1.StatiMacchina)
        Dim CountRows3 As Integer = Me.PlantTableAdapter.Fill(Me.DataSet1.Stabilimento)
        Me.DepartmentTableAdapter.Fill(Me.DataSet1.Reparto)
        Dim CountRows4 As Integer = Me.MachineTableAdapter.Fill(Me.DataSet1.MACCHINE)

        Dim CountERic As Integer = Me.DataTable1TableAdapter.Fill(Me.DataSet1.DataTable1)

        Dim CountRows5 As Integer = Me.SupplierTableAdapter.Fill(Me.DataSet1.Fornitori)

    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When the connection for the current plant fails, the form may still show AttivaForm,
        ' then sets LoadError to 1 and returns before the tree, the data and the icons are loaded.
        If Not AppDatabase.Collegamento(AppDatabase.PlantNum) Then
            If AppDatabase.x And AppDatabase.RegResult = System.Windows.Forms.DialogResult.Yes Then
                Call AttivaForm()
            End If
            LoadError = 1
            Exit Sub
        End If

        ''MAPPATURA DELLA SIMBOLOGIA 
        Call Popola_Albero(AppDatabase.PlantNum)
        ' The tree is built from direct queries before the typed tables are filled, so the tree
        ' does not depend on DataSet1.
        Call PopulateDataset()

        ''carico le scadenze calcolo e ever green
        Call AggScadenziario()

        'DEFINISCE ICONE ALBERO TV PLANT
        Dim intLastSep As Short
        Dim Tvimage As New System.Windows.Forms.ImageList
        Dim SP As String

        ' Worked example: StartupPath "C:\App\bin" has its last separator at index 6, so
        ' Mid(ExecutablePath, 1, 6) gives "C:\App", the parent folder with no trailing separator.
        intLastSep = Application.StartupPath.LastIndexOf(IO.Path.DirectorySeparatorChar)

        SP = Mid(Application.ExecutablePath, 1, intLastSep)

        'Definisco l'elenco icone
        Tvimage.Images.Add(AppAssets.ImageResources.factory_16) '0
        Tvimage.Images.Add(AppAssets.ImageResources.clipboard_16) '1
        Tvimage.Images.Add(AppAssets.ImageResources.gear_16) '2
        Tvimage.Images.Add(AppAssets.ImageResources.right_16) '3

        ' The list is attached after the tree is built, and the nodes pick up their icons by index
        ' once it is in place.
        AssetTree.ImageList = Tvimage

        If AppDatabase.x And AppDatabase.RegResult = System.Windows.Forms.DialogResult.Yes Then
            Call AttivaForm()
        End If
    End Sub


    ''' <summary>
    ''' Opens the supplier list as a modal dialog and discards the result.
    ''' </summary>
    Private Sub OpenSuppliers(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frmForn As New frmFornitori
        frmForn.ShowDialog()

    End Sub

    Private Sub EditSuppliers(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click

        Dim frmForn As New frmFornitori
        Dim VarResult As System.Windows.Forms.DialogResult
        VarResult = frmForn.ShowDialog()

    End Sub

    Private Sub OpenSpareParts(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click

        Dim frmRic As New frmRicambi
        Dim VarResult As System.Windows.Forms.DialogResult
        VarResult = frmRic.ShowDialog()

    End Sub

    ''' <summary>
    ''' Tools menu: the units (marche) and the spare categories (categorie), the lists frmRicambi reads.
    ''' </summary>
    Private Sub OpenTableEditor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click, MenuItem32.Click
        Dim f As New GenericEdit
        ' One handler serves two menu items. The sender decides whether the generic editor binds
        ' "marche" or "categorie" and which header the first column gets, and the menu text
        ' becomes the form title.
        f.GenBindTable = If(sender Is MenuItem22, "marche", "categorie")
        f.GenFormName = CType(sender, ToolStripMenuItem).Text
        f.GenColumnNames(0) = GetValue(If(sender Is MenuItem22, ResourceName.MEASUNIT, ResourceName.GROUP))
        f.GenColumnNames(1) = GetValue(ResourceName.DESCRIZIONE)
        f.ShowDialog()
        ' A form shown with ShowDialog is only hidden when closed, so it is disposed explicitly.
        f.Dispose()
    End Sub

    Private Sub OpenMachineStates(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MachineStatesButton.Click
        Dim f As New frmMacState
        ' The machine state dialog receives the code shown in MachineCodeBox, so it works on
        ' whichever machine the detail panel currently displays.
        f.StateMac_Id = MachineCodeBox.Text
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub SparesCellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)

        If e.ColumnIndex = 4 Then
            'permetti la modifica con bottone comobobox
        Else
            'impedisci la modifica
        End If

    End Sub

    Private Sub FilterBoxValidating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        If FilterBox.Text = "" Then
        Else
            ' CInt raises an exception when the text is not a whole number. FilterBoxTextChanged
            ' guards this with IsNumeric, but this handler does not.
            Me.SpareBindingSource.Filter = "Id Macchina = " + CStr(CInt(FilterBox.Text))
        End If
    End Sub

    Private Sub FilterBoxKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            Me.SpareBindingSource.Filter = "Id Macchina = " + CStr(CInt(FilterBox.Text))
        End If
    End Sub

    Private Sub MachineBindingValidating(sender As Object, e As System.ComponentModel.CancelEventArgs)

        ' EndEdit pushes the values still held by the bound controls into the current MACCHINE
        ' row, and Update then writes every changed row of that table.
        Me.MachineBindingSource.EndEdit()
        Dim FglCh As Integer = Me.MachineTableAdapter.Update(Me.DataSet1.MACCHINE)

    End Sub


    Private Sub MachineNameKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MachineNameBox.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then

            'cambia nome al nodo treeview e, a seguire fa update del DB
            Me.AssetTree.SelectedNode.Text = RTrim(Me.MachineNameBox.Text)

            Me.MachineBindingSource.EndEdit()
            Dim FglCh As Integer = Me.MachineTableAdapter.Update(Me.DataSet1.MACCHINE)

        End If
    End Sub

    Private Sub MainTabSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles MainTabs.Selected
        ' The filter is applied on tab 2 so the spare list matches the machine number typed in
        ' FilterBox. With an empty box, the filter is left as it was and only the label is
        ' cleared.
        If e.TabPageIndex = 2 Then

            If FilterBox.Text = "" Then
                FieldLabel13.Text = ""
            Else
                Me.SpareBindingSource.Filter = "Id Macchina = " + FilterBox.Text
            End If

        End If

    End Sub

#End Region

#Region "Main Module"

    ''' <summary>
    ''' Builds three node levels: plants at the root, their departments, then each department's
    ''' machines, using the ids as node keys. Nodes are reached by position (Nodes(i), .Nodes(j),
    ''' .Nodes(k)) in the same loop that adds them, so the indexes only line up when the tree is
    ''' empty on entry. TreeUpdate clears it first.
    ''' </summary>
    Public Sub Popola_Albero(PlantID As Integer)

        AppDatabase.StrSQL = Resources.GetValue(ResourceName.STRSQL_GET_STAB) & AppDatabase.PlantNum
        Dim RepAdapter As SqlServerCe.SqlCeDataAdapter
        Dim MacAdapter As SqlServerCe.SqlCeDataAdapter
        ' A single DataSet holds the plant, department and machine tables for the whole build. The
        ' inner tables are emptied before each refill so they hold only the rows for the current
        ' parent.
        Dim PlantAdapter As New SqlServerCe.SqlCeDataAdapter(AppDatabase.StrSQL, AppDatabase.Cnn)

        Dim DSET As New DataSet
        PlantAdapter.Fill(DSET, Resources.GetValue(ResourceName.PLANT_TN))

        Dim i, j, k As Integer
        Dim NomeStab As String
        Dim cRep As Integer
        Dim intStab As Integer
        Dim NomeRep As String
        Dim cMac As Integer
        Dim NomeMac As String

        Dim tni As System.Windows.Forms.TreeNode

        '//CREAZIONE TREEVIEW//
        For i = 0 To DSET.Tables(Resources.GetValue(ResourceName.PLANT_TN)).Rows.Count - 1


            'ricavo nome stabilimento
            'ricavo id stabil per aggiungere dep
            NomeStab = DSET.Tables(Resources.GetValue(ResourceName.PLANT_TN)).Rows(i)(Resources.GetValue(ResourceName.PLANT_FN_NAME)).ToString
            intStab = DSET.Tables(Resources.GetValue(ResourceName.PLANT_TN)).Rows(i)(Resources.GetValue(ResourceName.PLANT_FN_ID))
            AssetTree.Nodes.Add(CStr(intStab), NomeStab, 0)
            ' Every plant node gets a Stabilimento tag built from a fixed resource string, not
            ' from the plant's own name. The tag type alone is what the click handlers use to
            ' recognise a plant node.
            Me.AssetTree.Nodes(i).Tag = New Stabilimento(Resources.GetValue(ResourceName.PLANT_ROOTNODE))
            Me.AssetTree.Nodes(i).ImageIndex = 0

            RepAdapter = New SqlServerCe.SqlCeDataAdapter(Resources.GetValue(ResourceName.STRSQL_SEL_REPPLANT) & intStab & Resources.GetValue(ResourceName.STRSQL_END_PLANT), AppDatabase.Cnn)
            Dim EsitoB As Integer = RepAdapter.Fill(DSET, Resources.GetValue(ResourceName.REP_TN))

            ' Fill adds rows to an existing table, so the department table is emptied and filled
            ' again. This leaves only the current plant's departments when j walks the rows below.
            DSET.Tables(Resources.GetValue(ResourceName.REP_TN)).Clear()
            EsitoB = RepAdapter.Fill(DSET, Resources.GetValue(ResourceName.REP_TN))

            For j = 0 To DSET.Tables(Resources.GetValue(ResourceName.REP_TN)).Rows.Count - 1

                'ricavo nome reparto
                'ricavo id rep per aggiungere mac
                NomeRep = DSET.Tables(Resources.GetValue(ResourceName.REP_TN)).Rows(j)(Resources.GetValue(ResourceName.REP_FN_NAME)).ToString
                cRep = DSET.Tables(Resources.GetValue(ResourceName.REP_TN)).Rows(j)(Resources.GetValue(ResourceName.REP_FN_ID))

                'popolo route tv
                tni = Me.AssetTree.Nodes(i)
                tni.Nodes.Add(CStr(cRep), NomeRep, 1)
                Me.AssetTree.Nodes(i).Nodes(j).Tag = New Reparto(NomeRep, cRep)

                'imposto icone
                Me.AssetTree.Nodes(i).Nodes(j).ImageIndex = 1
                Me.AssetTree.Nodes(i).Nodes(j).SelectedImageIndex = 1

                AppDatabase.StrSQL = Resources.GetValue(ResourceName.STRSQLMAC_S1) & intStab & Resources.GetValue(ResourceName.STRSQLMAC_S2) & cRep & Resources.GetValue(ResourceName.STRSQLMAC_END)

                MacAdapter = New SqlServerCe.SqlCeDataAdapter(AppDatabase.StrSQL, AppDatabase.Cnn)
                ' The machine table does not exist before the first department is processed, so it
                ' is only cleared when present. It is then refilled with the machines of plant
                ' intStab and department cRep.
                If DSET.Tables.IndexOf(Resources.GetValue(ResourceName.VIMACTN)) > -1 Then
                    DSET.Tables(Resources.GetValue(ResourceName.VIMACTN)).Clear()
                End If
                Dim EsitoC As Integer = MacAdapter.Fill(DSET, Resources.GetValue(ResourceName.VIMACTN))

                For k = 0 To DSET.Tables(Resources.GetValue(ResourceName.VIMACTN)).Rows.Count - 1

                    NomeMac = DSET.Tables(Resources.GetValue(ResourceName.VIMACTN)).Rows(k)(Resources.GetValue(ResourceName.VIMACFN_MACNAME)).ToString
                    cMac = DSET.Tables(Resources.GetValue(ResourceName.VIMACTN)).Rows(k)(Resources.GetValue(ResourceName.VIMACFN_MACID))

                    With Me.AssetTree.Nodes(i).Nodes(j)
                        .Nodes.Add(CStr(cMac), NomeMac, 2)

                        'ricavare primo mac e aggiungere tag

                        Me.AssetTree.Nodes(i).Nodes(j).Nodes(k).Tag = New Macchine(NomeMac, CInt(DSET.Tables(Resources.GetValue(ResourceName.VIMACTN)).Rows(k)(Resources.GetValue(ResourceName.VIMACFN_MACID))))

                        ''imposta icone per nodi figli
                        Me.AssetTree.Nodes(i).Nodes(j).Nodes(k).SelectedImageIndex = 3
                        Me.AssetTree.Nodes(i).Nodes(j).Nodes(k).ImageIndex = 2

                    End With

                Next
            Next j

        Next i
    End Sub

    ''' <summary>
    ''' Rebuilds the whole tree from the database. Clearing first is required because Popola_Albero
    ''' addresses nodes by position, and every node is expanded at the end.
    ''' </summary>
    Public Sub TreeUpdate()
        'Pulisce TreeView
        AssetTree.Nodes.Clear()
        AssetTree.Cursor = Cursors.WaitCursor
        'Aggiorna da DB
        Call Popola_Albero(AppDatabase.PlantNum)
        AssetTree.Cursor = Cursors.Default
        AssetTree.ExpandAll()
    End Sub

    Private Sub AssetTreeMouseClick(sender As System.Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles AssetTree.NodeMouseClick
        ' Pending edits to the machine, department and plant rows are settled first, while the
        ' bound controls still show the previous selection.
        CheckMacMods()
        'Controllo se l'utente ha premuto il tasto destro

        If e.Button = System.Windows.Forms.MouseButtons.Right Then

            'Aggiungo se il parent è dei reparti il tabcontrol
            Dim nodoselezionato As System.Windows.Forms.TreeNode = AssetTree.GetNodeAt(e.X, e.Y)
            AssetTree.SelectedNode = nodoselezionato

            'individuo il tipo di nodo
            If TypeOf (nodoselezionato.Tag) Is Macchine Then
                'popola TC con dati MAC
                Me.MainTabs.SelectTab(2)
                AggiornaDatiMacchina(nodoselezionato)
            ElseIf TypeOf (nodoselezionato.Tag) Is Stabilimento Then
                Me.MainTabs.SelectTab(0)
            ElseIf TypeOf (nodoselezionato.Tag) Is Reparto Then
                AggiornaDatiMacchina(nodoselezionato)
                Me.MainTabs.SelectTab(1)
            End If

            ' The context menu matching the node's tag opens at the click point, and the menu
            ' items later act on the node found at that same point.
            If nodoselezionato Is Nothing Then Exit Sub

            If TypeOf (nodoselezionato.Tag) Is Stabilimento Then
                ''Visualizzo CONT MENU STAB, PRENDENDO COORD ASSOLUTE
                ContextMenuStrip1.Show(AssetTree, New Point(e.X, e.Y))
                nodoselezionato.SelectedImageIndex = 0
            ElseIf TypeOf (nodoselezionato.Tag) Is Reparto Then
                ''Visualizzo CONT MENU REP, PRENDENDO COORD ASSOLUTE
                ContextMenuStrip2.Show(AssetTree, New Point(e.X, e.Y))
                nodoselezionato.SelectedImageIndex = 1
            ElseIf TypeOf (nodoselezionato.Tag) Is Macchine Then
                ''Visualizzo CONT MENU MAC, PRENDENDO COORD ASSOLUTE
                ContextMenuStrip3.Show(AssetTree, New Point(e.X, e.Y))
                nodoselezionato.SelectedImageIndex = 3
            End If

            ''Memorizzo le coordinate assolute del menu contestuale da richiamare al click del mouse	
            AppDatabase.NodeX = e.X
            AppDatabase.NodeY = e.Y
        End If

        ' A left-click selects the node, sets the icon shown while it is selected to match its
        ' level, and refreshes the detail panel for it.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then

            Dim nodoselezionato As System.Windows.Forms.TreeNode = AssetTree.GetNodeAt(e.X, e.Y)
            AssetTree.SelectedNode = nodoselezionato

            If TypeOf (nodoselezionato.Tag) Is Stabilimento Then
                nodoselezionato.SelectedImageIndex = 0
            ElseIf TypeOf (nodoselezionato.Tag) Is Reparto Then
                nodoselezionato.SelectedImageIndex = 1
            ElseIf TypeOf (nodoselezionato.Tag) Is Macchine Then
                nodoselezionato.SelectedImageIndex = 3
            End If

            AggiornaDatiMacchina(nodoselezionato)
        End If
    End Sub

    ''' <summary>
    ''' Moving with the arrow keys changes the selection without raising NodeMouseClick, so KeyUp
    ''' refreshes the detail panel for the node that is now selected.
    ''' </summary>
    Private Sub AssetTreeKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AssetTree.KeyUp 'funziona solo se focuso su treeview, utlizza KeyUp
        CheckMacMods()

        If e.KeyValue = Keys.Up Or e.KeyValue = Keys.Down Then
            'intercetta il keypressup della selectedindexchanged
            AggiornaDatiMacchina(AssetTree.SelectedNode)
            Dim FocusResult As Boolean = AssetTree.Focus
        End If
    End Sub

    Private Sub RenameNode(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        Dim nodoselezionato As System.Windows.Forms.TreeNode = AssetTree.GetNodeAt(AppDatabase.NodeX, AppDatabase.NodeY)
        AssetTree.SelectedNode = nodoselezionato

        ' Label editing is switched on only for this edit. AfterLabelEdit switches it off again,
        ' so a plain click cannot start a rename.
        Me.AssetTree.LabelEdit = True
        nodoselezionato.BeginEdit()

    End Sub

    ''Aggiorna DB con label modificata nel node
    Private Sub AssetTreeAfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles AssetTree.AfterLabelEdit

        Dim NODCh As Integer
        Dim MyCdCe As New SqlServerCe.SqlCeCommand

        ' Label is Nothing when the user leaves the edit without changing the text, and then
        ' nothing is saved. Only LabelEdit is turned off.
        If Not e.Label Is Nothing Then
            If e.Label.Length > 0 Then
                ' A name is accepted only when it is not empty and contains none of @ . , !.
                ' Otherwise the edit is cancelled, a message is shown and editing is started again
                ' on the same node.
                If e.Label.IndexOfAny(New Char() {"@"c, "."c, ","c, "!"c}) = -1 Then
                    ' Termina edit del nodo
                    e.Node.EndEdit(False)

                    ' The branch follows the selected node's tag. In each branch the new name is
                    ' put into the matching detail control, the binding source's EndEdit commits
                    ' it to the row, and the table adapter writes it.
                    If TypeOf Me.AssetTree.SelectedNode.Tag Is Reparto Then
                        'update bind rep
                        Me.DivisionNameBox.Text = e.Label
                        Me.DepartmentBindingSource.EndEdit()
                        NODCh = Me.DepartmentTableAdapter.Update(Me.DataSet1.Reparto)

                    ElseIf TypeOf Me.AssetTree.SelectedNode.Tag Is Macchine Then
                        'update bind mac
                        Me.MachineNameBox.Text = e.Label
                        Me.MachineBindingSource.EndEdit()
                        Me.MachineTableAdapter.Update(Me.DataSet1.MACCHINE)

                    Else
                        'update bind stab
                        Me.FieldLabel15.Text = e.Label
                        Me.PlantBindingSource.EndEdit()

                        NODCh = Me.PlantTableAdapter.Update(Me.DataSet1.Stabilimento)

                        'update stab on main table
                        AppDatabase.MainConnect()
                        MyCdCe.Connection = AppDatabase.CnMain
                        MyCdCe.CommandText = Resources.GetValue(ResourceName.STRSQL_UPD_STABNAME) & e.Label.Replace("'", "''") & Resources.GetValue(ResourceName.STRSQL_UPD_STAB_END) & AppDatabase.PlantNum.ToString
                        MyCdCe.ExecuteNonQuery()

                        AppDatabase.CnMain.Close()
                    End If
                Else
                    ' Annulla le modifiche site la label
                    e.CancelEdit = True
                    MessageBox.Show(Resources.GetValue(ResourceName.INVALIDNAME) & " " & Resources.GetValue(ResourceName.INVALIDCHARS) & " ", Resources.GetValue(ResourceName.ERRORE), MessageBoxButtons.OK)
                    ' Reinterroga la Treeview
                    e.Node.BeginEdit()
                End If
            Else
                ' Annulla le modifiche sulla label (stringa vuota)
                e.CancelEdit = True
                MessageBox.Show(Resources.GetValue(ResourceName.INVALIDNAME) & " " & Resources.GetValue(ResourceName.NULLNAME), Resources.GetValue(ResourceName.ERRORE), MessageBoxButtons.OK)
                ' Reinterroga la Treeview
                e.Node.BeginEdit()
            End If
        End If
        ' Reached on every path, including the rejected ones that have just called BeginEdit
        ' again.
        Me.AssetTree.LabelEdit = False
    End Sub

    ''' <summary>
    ''' Handles two menu items with the same rename flow as RenameNode: it selects the node at the
    ''' stored right-click point and opens its label for editing.
    ''' </summary>
    Private Sub StartRenameNode(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click, MenuItem30.Click
        Dim MyCdCe As New SqlServerCe.SqlCeCommand
        Dim nodoselezionato As System.Windows.Forms.TreeNode = AssetTree.GetNodeAt(AppDatabase.NodeX, AppDatabase.NodeY)
        AssetTree.SelectedNode = nodoselezionato

        Me.AssetTree.LabelEdit = True
        nodoselezionato.BeginEdit()
    End Sub

#End Region

#Region "Ricambi"
    Private Sub SparesGridDoubleClick(sender As Object, e As MouseEventArgs) Handles SparesGrid.MouseDoubleClick
        ' Nothing happens unless the grid has a current row. The spare id is read from its first
        ' cell.
        If SparesGrid.CurrentRow Is Nothing Then Exit Sub
        Dim frmRic As New frmRicambi
        Dim VarResult As System.Windows.Forms.DialogResult
        Dim IDRic As Integer

        With Me.SparesGrid
            IDRic = .Rows(.CurrentRow.Index).Cells(0).Value
        End With

        With frmRic
            ' The three filters on the spare dialog's binding sources are built from the current
            ' machine code and the spare id before the dialog opens.
            .SpareMachineBindingSource.Filter = "Macchine.manutmacchine = " & MachineCodeBox.Text & " AND StatiMacchina.IdMacchina <> " & IDRic
            .SupplierSpareBindingSource.Filter = "Macchine.manutmacchina <> " & IDRic
            .SpareBindingSource.Filter = "Macchine.manutmacchina = " & IDRic
        End With

        VarResult = frmRic.ShowDialog()

        ' The grid's table is reloaded only when the dialog closes with Yes.
        If VarResult = System.Windows.Forms.DialogResult.Yes Then
            Call Me.SparesGrid.EndEdit()
            Call Me.DataTable1TableAdapter.Fill(Me.DataSet1.DataTable1)
            Call Me.SparesGrid.Refresh()
        End If
    End Sub

    Private Sub AddSpareToMachine(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSpareButton.Click
        Dim frmR As frmRicambi
        Dim VarResult As System.Windows.Forms.DialogResult
        Dim RowAff As Integer
        Dim MyCdCe As New SqlServerCe.SqlCeCommand
        Dim AddSpare As Integer = 0

        frmR = New frmRicambi

        ' Zoom is set up as a picker over the Ricambi table, keyed by ric_id and showing ric_desc.
        ' After a Yes, the chosen spare is the row under the cursor in its grid.
        With New Zoom
            .Bindtable = "Ricambi"
            .FieldID = "ric_id"
            .FieldDesc = "ric_desc"
            .EditForm = "Ricambi"
            VarResult = .ShowDialog
            If VarResult = System.Windows.Forms.DialogResult.Yes Then
                ''Aggiungi Ricambio
                If AppDatabase.CheckMacSpare(CInt(MachineCodeBox.Text), CInt(.DG1.CurrentRow.Cells(0).Value)) Then
                    .Close()
                    .Dispose()
                    Exit Sub
                End If


                ' The new PartList row gets its key from New_SpareList and links the chosen spare
                ' id to the machine in MachineCodeBox. DataTable1 is then refilled so the grid
                ' shows the link.
                AppDatabase.StrSQL = "INSERT INTO PartList (IDSPARELIST, IdList, IdMacchina) VALUES (" & AppDatabase.New_SpareList & "," & CInt(.DG1.CurrentRow.Cells(0).Value) & "," & CInt(MachineCodeBox.Text) & ")"
                MyCdCe.Connection = AppDatabase.Cnn
                MyCdCe.CommandText = AppDatabase.StrSQL
                RowAff = MyCdCe.ExecuteNonQuery()
                Call Me.DataTable1TableAdapter.Fill(Me.DataSet1.DataTable1)
                Me.SparesGrid.Refresh()

            End If
            .Close()
            .Dispose()
        End With

    End Sub

    Private Sub RemoveSpareFromMachine(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveSpareButton.Click

        Dim MyCdCe As New SqlServerCe.SqlCeCommand
        Dim IDRic As Integer
        Dim RowAffected As Integer


        ' With an empty grid there is no current row to read, so the handler returns early.
        If SparesGrid.RowCount = 0 Then
            Exit Sub
        End If

        IDRic = CInt(SparesGrid.CurrentRow.Cells(0).Value)

        ' The delete matches on both spare id and machine id, so every PartList row that links
        ' this spare to this machine is removed, and no other machine's links are touched.
        AppDatabase.StrSQL = "DELETE FROM PartList WHERE PartList.IdList = " & IDRic & " AND PartList.IdMacchina = " & CInt(MachineCodeBox.Text)

        MyCdCe.Connection = AppDatabase.Cnn
        MyCdCe.CommandText = AppDatabase.StrSQL

        RowAffected = MyCdCe.ExecuteNonQuery()
        Me.SparesGrid.EndEdit()
        Call Me.DataTable1TableAdapter.Fill(Me.DataSet1.DataTable1)
        Call Me.SparesGrid.Refresh()

    End Sub

#End Region


    ''' <summary>
    ''' Derives the folder from the executing assembly's own file location, not from the process
    ''' startup path that MainForm_Load uses.
    ''' </summary>
    Public Function GetAppPath() As String

        'Subroutine per ottenere il percorso dell'applicazione

        Dim strFileName As String = Reflection.Assembly.GetExecutingAssembly().Location
        Dim i As Integer
        i = strFileName.Length - 1

        ' Walks back to the last directory separator. "C:\App\tool.exe" gives "C:\App" with no
        ' trailing separator.
        While strFileName.Substring(i, 1) <> IO.Path.DirectorySeparatorChar : i = i - 1
        End While

        strFileName = strFileName.Substring(0, i)
        Return strFileName
    End Function


    Private Sub FilterBoxTextChanged(sender As Object, e As System.EventArgs)
        If Not (FilterBox.Text = "") And IsNumeric(FilterBox.Text) Then
            Me.SpareBindingSource.Filter = "Id Macchina = " + FilterBox.Text
        End If
    End Sub

    ''' <summary>
    ''' Settles pending edits table by table, in the order machines, departments, plants, so the
    ''' user can get up to three prompts. For each table, EndEdit commits the bound values and
    ''' GetChanges returns Nothing when no row changed. Yes saves, and No restores the values last
    ''' loaded or saved.
    ''' </summary>
    Public Sub CheckMacMods()

        Dim intVarResult As Integer
        'Controllo che non ci siano modifiche in sospeso 

        Call Me.MachineBindingSource.EndEdit() 'check for MQA update
        If Not Me.DataSet1.MACCHINE.GetChanges Is Nothing Then
            intVarResult = MsgBox(Resources.GetValue(ResourceName.MSGQSAVEMOD), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If intVarResult = vbYes Then
                ' Machine changes are saved through SalvaMacchina, which also shows a confirmation
                ' message. Department and plant changes are written directly.
                Call SalvaMacchina()
            Else
                Me.DataSet1.MACCHINE.RejectChanges()
            End If
        End If

        DepartmentBindingSource.EndEdit()
        If Not Me.DataSet1.Reparto.GetChanges Is Nothing Then
            intVarResult = MsgBox(Resources.GetValue(ResourceName.MSGQSAVEMOD), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))

            If intVarResult = vbYes Then
                Dim RepUp As Integer = Me.DepartmentTableAdapter.Update(Me.DataSet1.Reparto)
            Else
                Me.DataSet1.Reparto.RejectChanges()
            End If
        End If

        Call Me.PlantBindingSource.EndEdit() 'check for Stab update
        If Not Me.DataSet1.Stabilimento.GetChanges Is Nothing Then
            intVarResult = MsgBox(Resources.GetValue(ResourceName.MSGQSAVEMOD), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If intVarResult = vbYes Then
                Dim StabUp As Integer = Me.PlantTableAdapter.Update(Me.DataSet1.Stabilimento)
            Else
                Me.DataSet1.Stabilimento.RejectChanges()
            End If
        End If

    End Sub

    Public Sub SalvaMacchina()
        Dim NODCh As Integer
        Dim intVarResult As Integer

        Call Me.MachineBindingSource.EndEdit() 'check for MQA update
        ' The check covers the whole DataSet, so the save message appears whenever any table has
        ' pending changes, while only MACCHINE is written here.
        If Not Me.DataSet1.GetChanges Is Nothing Then
            NODCh = Me.MachineTableAdapter.Update(Me.DataSet1.MACCHINE)
            intVarResult = MsgBox(Resources.GetValue(ResourceName.MSGSAVECHANGE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
        End If
    End Sub


    Private Sub SaveMachineClick(sender As System.Object, e As System.EventArgs) Handles MenuItem15.Click, ToolButton6.Click
        SalvaMacchina()
    End Sub

    ''' <summary>
    ''' Refills the machine table and makes bound controls reread their values. Passing False tells
    ''' the bindings the table's schema is unchanged.
    ''' </summary>
    Private Sub ReloadMachines(sender As System.Object, e As System.EventArgs)

        Dim CntVar As Integer = Me.MachineTableAdapter.Fill(Me.DataSet1.MACCHINE)
        Me.MachineBindingSource.ResetBindings(False)

    End Sub

    Private Sub AddDivision(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Dim RepNew As Integer

        Me.MainTabs.SelectTab(1)


        ' The new department id is one more than the highest id in the current plant. A maximum of
        ' 4 gives 5, with the default name "<division text>_5".
        RepNew = Me.DepartmentTableAdapter.MaxRepID(AppDatabase.PlantNum) + 1


        With Me.DepartmentBindingSource
            .AddNew()
            ' The new row's first three columns are set to id, name and plant. The filter then
            ' narrows the binding source to this row, so the department tab shows it.
            With .Current
                .Item(0) = CStr(RepNew)
                .Item(1) = Resources.GetValue(ResourceName.DIVISION) & "_" & RepNew
                .Item(2) = AppDatabase.PlantNum
            End With

            .Filter = "intIdreparto =  " & RepNew & " AND PlantID = " & AppDatabase.PlantNum
        End With

        Call Me.DepartmentBindingSource.EndEdit()

        Dim RowAff As Integer = Me.DepartmentTableAdapter.Update(Me.DataSet1.Reparto)

        ' After the row is written, the tree is rebuilt from the database so the new department
        ' appears under its plant.
        TreeUpdate()
    End Sub

End Class
