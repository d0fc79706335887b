''' <summary>
''' The main window's jobs, from a plant opened behind the licence check (the state a successful
''' check leaves): the tree, browsing, renaming the plant, deleting a department, switching plant,
''' Exit, the Window, View and Help menus. What rests on the hidden strings (the MACCHINE, Reparto,
''' StatiMacchina and DataTable1 adapters) is not asserted here.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class MainWindowTests

    ''' <summary>
    ''' Holds the window the last OpenPlant call opened. TearDown closes it through
    ''' Application.OpenForms, not through this field.
    ''' </summary>
    Private Window As MDIParent1
    ' Errors the forms' handlers raise, which a user sees in the error dialog and continues from.
    Private Errors As New List(Of Exception)

    ''' <summary>
    ''' Attached in SetUp, so an exception that escapes a form's handler during the message loop
    ''' lands in Errors instead of ending the test. Tests clear Errors after opening the window and
    ''' then assert that it stayed empty.
    ''' </summary>
    Private Sub Record(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Errors.Add(e.Exception)
    End Sub

    <SetUp>
    Public Sub SetUp()
        ' NUnit runs every test of a fixture on one instance, so without this a previous test's
        ' errors would still be in the list.
        Errors.Clear()
        ' Paired with the RemoveHandler in TearDown. A fresh AddressOf Record there still matches,
        ' because delegates to the same method on the same instance compare equal.
        AddHandler Application.ThreadException, AddressOf Record
        TestDatabase.Clear()
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        ' Tests that expect message boxes set their answers again later, in the order the boxes
        ' appear, and then check TestDialogs.Seen.
        TestDialogs.Answer()
    End Sub

    <TearDown>
    Public Sub TearDown()
        RemoveHandler Application.ThreadException, AddressOf Record
        TestDialogs.Answer()
        ' ToArray takes a snapshot first, because closing a form removes it from OpenForms and
        ' would change the collection while it is being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        TestDatabase.Clear()
    End Sub

    Friend Shared Sub Run(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim cmd As New SqlServerCe.SqlCeCommand(sql, AppDatabase.Cnn)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Takes no parameters, so callers write the whole query with literals. The scalar is converted
    ''' with CInt, which suits COUNT(*).
    ''' </summary>
    Friend Shared Function Count(ByVal sql As String) As Integer
        Return CInt(New SqlServerCe.SqlCeCommand(sql, AppDatabase.Cnn).ExecuteScalar())
    End Function

    ' A department with its machine, as the tree and the department delete read them.
    Private Shared Sub AddDepartment(ByVal plant As Integer, ByVal dep As Integer, ByVal name As String, ByVal machine As Integer, ByVal machineName As String)
        Run("INSERT INTO Reparto(Rep_id, Rep_desc, Rep_stab) VALUES(@p0, @p1, @p2)", dep, name, plant)
        ' @p0 fills both mac_id and IdAsset, @p3 fills both mac_rep and IdRep, and @p2 fills both
        ' mac_stab and PLANTNUM. So the machine is found by either column pair.
        Run("INSERT INTO MACCHINE(mac_id, mac_desc, mac_stab, mac_rep, IdAsset, IdRep, PLANTNUM) VALUES(@p0, @p1, @p2, @p3, @p0, @p3, @p2)", machine, machineName, plant, dep)
    End Sub

    ' Makes a plant with two departments and opens the main window on it, as the chooser does.
    Private Function OpenPlant(Optional ByVal name As String = "Plant A") As MDIParent1
        Dim plant As Integer = TestDatabase.NewPlant(name)
        ' Departments 1 and 2 with machines 10 and 20. Later filters and counts rely on these
        ' numbers, such as Rep_id=2 and IdMac = 10.
        AddDepartment(plant, 1, "Presses", 10, "Press 10")
        AddDepartment(plant, 2, "Lathes", 20, "Lathe 20")
        Window = New MDIParent1
        Window.Show()
        ' Lets Load and the messages queued by Show run before the caller reads the tree.
        Application.DoEvents()
        Return Window
    End Function

    Private Shared Sub Click(ByVal w As MDIParent1, ByVal node As TreeNode, ByVal button As MouseButtons)
        ' The handler is private, so it is invoked through reflection. The click point is two
        ' pixels inside the node's Bounds, with one click, just as the tree would report a real
        ' click.
        Dim handler = GetType(MDIParent1).GetMethod("AssetTreeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim at As Drawing.Rectangle = node.Bounds
        handler.Invoke(w, New Object() {w.AssetTree, New TreeNodeMouseClickEventArgs(node, button, 1, at.X + 2, at.Y + 2)})
    End Sub

    Private Shared Sub KeyUp(ByVal w As MDIParent1, ByVal key As Keys)
        ' The handler receives only the key and works from whatever node is already selected.
        Dim handler = GetType(MDIParent1).GetMethod("AssetTreeKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        handler.Invoke(w, New Object() {w.AssetTree, New KeyEventArgs(key)})
    End Sub

    ' Acts on the first form of type T that opens (a modal dialog the job shows), once.
    Private Shared Sub WhenOpen(Of T As Form)(ByVal act As Action(Of T))
        ' The dialog is modal, so the click that shows it blocks. The timer's ticks then run
        ' inside the dialog's own message loop, which is why WhenOpen must be armed before that
        ' click.
        Dim ticker As New Timer With {.Interval = 50}
        AddHandler ticker.Tick, Sub()
                                    Dim f = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                    If f Is Nothing Then Return
                                    ' Stopping before act means act runs only once, even if act
                                    ' pumps messages while it works.
                                    ticker.Stop()
                                    act(f)
                                End Sub
        ticker.Start()
    End Sub

    ' Edits the node's label through the tree's own edit box, as typing and Enter do.
    Private Shared Sub TypeLabel(ByVal w As MDIParent1, ByVal node As TreeNode, ByVal text As String)
        ' Each later call also checks that a refused name left the node still in edit mode.
        Assert.That(node.IsEditing, [Is].True)
        w.AssetTree.Controls.OfType(Of TextBox).Single.Text = text
        ' Passing False commits the edit rather than cancelling it, so the form's label-edit
        ' handler receives the typed text.
        node.EndEdit(False)
        Application.DoEvents()
    End Sub

    Private Shared Function MainPlantName() As String
        AppDatabase.MainConnect()
        ' Reads through CnMain, a different connection from the Cnn that Run and Count use.
        ' PlantNum is concatenated into the SQL as a number.
        Dim name As Object = New SqlServerCe.SqlCeCommand("SELECT name FROM Plant WHERE id = " & AppDatabase.PlantNum, AppDatabase.CnMain).ExecuteScalar()
        AppDatabase.CnMain.Close()
        Return CStr(name)
    End Function

    <Test>
    Public Sub OpeningAPlant_ShowsPlantDepartmentsAndMachinesInTheTree()
        Dim w = OpenPlant()
        Assert.That(w.LoadError, [Is].EqualTo(0))
        ' Single also asserts that there is exactly one root node.
        Dim plant As TreeNode = w.AssetTree.Nodes.Cast(Of TreeNode).Single
        Assert.That(plant.Text, [Is].EqualTo("Plant A"))
        Assert.That(plant.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text), [Is].EqualTo({"Presses", "Lathes"}))
        Assert.That(plant.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text), [Is].EqualTo({"Press 10"}))
        Assert.That(plant.Nodes(1).Nodes(0).Text, [Is].EqualTo("Lathe 20"))
        Assert.That(TypeOf plant.Nodes(1).Nodes(0).Tag Is Macchine, [Is].True)
    End Sub
    <Test>
    Public Sub ClickAndArrowKeys_TheTabsFollowThePlantAndDepartmentNodes()
        Dim w = OpenPlant()
        ' Errors raised while the window was loading are dropped here. Only those from the clicks
        ' and the key below count.
        Errors.Clear()
        Dim plant As TreeNode = w.AssetTree.Nodes(0)
        w.AssetTree.ExpandAll()
        Click(w, plant.Nodes(1), MouseButtons.Left)
        Assert.That(w.AssetTree.SelectedNode, [Is].SameAs(plant.Nodes(1)))
        Assert.That(w.MainTabs.SelectedIndex, [Is].EqualTo(1))
        ' With PlantNum 1, for example, the expected filter is "Rep_id=2 AND Rep_stab=1".
        Assert.That(w.DepartmentBindingSource.Filter, [Is].EqualTo("Rep_id=2 AND Rep_stab=" & AppDatabase.PlantNum))
        Click(w, plant, MouseButtons.Left)
        Assert.That(w.MainTabs.SelectedIndex, [Is].EqualTo(0))
        ' The tree has moved the selection down before KeyUp comes.
        w.AssetTree.SelectedNode = plant.Nodes(0)
        KeyUp(w, Keys.Down)
        Assert.That(w.MainTabs.SelectedIndex, [Is].EqualTo(1))
        ' The trailing space keeps the check from also matching an id such as Rep_id=10.
        Assert.That(w.DepartmentBindingSource.Filter, Does.StartWith("Rep_id=1 "))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test>
    Public Sub RenamingThePlant_RenamesItsNodeAndTheMainDatabaseRow_AndRefusesAnEmptyOrPunctuatedName()
        Dim w = OpenPlant()
        Dim plant As TreeNode = w.AssetTree.Nodes(0)
        Click(w, plant, MouseButtons.Right)
        ' The right click opens the context menu, and it is closed here so it does not stay open
        ' for the rest of the test.
        w.ContextMenuStrip1.Close()

        ' One OK for each refused name. Seen.Count of 2 then shows that each refusal showed
        ' exactly one box.
        TestDialogs.Answer(DialogResult.OK, DialogResult.OK)
        w.MenuItem28.PerformClick()
        TypeLabel(w, plant, "")
        TypeLabel(w, plant, "Plant, B")
        Assert.That(TestDialogs.Seen.Count, [Is].EqualTo(2))
        Assert.That(plant.Text, [Is].EqualTo("Plant A"))
        Assert.That(MainPlantName(), [Is].EqualTo("Plant A"))

        ' The apostrophe is accepted and reaches the main database row, while the comma above is
        ' refused.
        TypeLabel(w, plant, "Plant O'B")
        Assert.That(plant.Text, [Is].EqualTo("Plant O'B"))
        Assert.That(MainPlantName(), [Is].EqualTo("Plant O'B"))
        ' A successful rename turns label editing off again.
        Assert.That(w.AssetTree.LabelEdit, [Is].False)
    End Sub

    <Test>
    Public Sub DeletingADepartment_DeletesItsMachinesAndTheirRecords_AndLeavesTheOtherDepartment()
        Dim w = OpenPlant()
        Dim plant As Integer = AppDatabase.PlantNum
        For Each dep As Integer In {1, 2}
            Run("INSERT INTO ANCILLARYASSETS(IdRep, PLANTNUM) VALUES(@p0, @p1)", dep, plant)
            ' Each department gets one ancillary row and one log row for its machine (dep * 10
            ' gives 10 and 20). With the MACCHINE row, that makes three rows per department: the
            ' three the assertions below add up.
            Run("INSERT INTO MANUTMACCHINA(ID_MANUTMAC, IdMac, PlantNum, IdMacStatus) VALUES(@p0, @p1, @p2, 1)", dep, dep * 10, plant)
        Next
        w.AssetTree.SelectedNode = w.AssetTree.Nodes(0).Nodes(0)
        TestDialogs.Answer(DialogResult.Yes)
        ' After the commit the refresh refills MACCHINE, whose SQL is hidden, and fails there; its
        ' Catch then rolls back the committed transaction, which throws out of the handler.
        Assert.Catch(Sub() w.MenuItem222.PerformClick())
        ' Only the delete confirmation was shown; no error box appeared.
        Assert.That(TestDialogs.Seen.Count, [Is].EqualTo(1))
        Assert.That(Count("SELECT COUNT(*) FROM ANCILLARYASSETS WHERE IdRep = 1") + Count("SELECT COUNT(*) FROM MANUTMACCHINA WHERE IdMac = 10") + Count("SELECT COUNT(*) FROM MACCHINE WHERE IdRep = 1"), [Is].EqualTo(0))
        Assert.That(Count("SELECT COUNT(*) FROM ANCILLARYASSETS WHERE IdRep = 2") + Count("SELECT COUNT(*) FROM MANUTMACCHINA WHERE IdMac = 20") + Count("SELECT COUNT(*) FROM MACCHINE WHERE IdRep = 2"), [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub DeletingADepartment_ThatFailsOnItsMachines_RollsBackEveryStepAndNamesTheStep()
        Dim w = OpenPlant()
        Run("INSERT INTO ANCILLARYASSETS(IdRep, PLANTNUM) VALUES(1, @p0)", AppDatabase.PlantNum)
        Run("INSERT INTO MANUTMACCHINA(ID_MANUTMAC, IdMac, PlantNum, IdMacStatus) VALUES(1, 10, @p0, 1)", AppDatabase.PlantNum)
        ' Makes every delete on MACCHINE abort, so the machines step fails after the earlier steps
        ' have run.
        Run("CREATE TRIGGER KeepMachines BEFORE DELETE ON MACCHINE BEGIN SELECT RAISE(ABORT, 'kept'); END")
        w.AssetTree.SelectedNode = w.AssetTree.Nodes(0).Nodes(0)
        ' Yes confirms the delete, and OK dismisses the error box that names the failing step.
        TestDialogs.Answer(DialogResult.Yes, DialogResult.OK)
        w.MenuItem222.PerformClick()
        Assert.That(TestDialogs.Seen.Last, Does.EndWith(Resources.GetValue(ResourceName.STEPNUM) & "'4"))
        ' All three rows are back, so the deletions made before the failing step were undone as
        ' well.
        Assert.That(Count("SELECT COUNT(*) FROM ANCILLARYASSETS WHERE IdRep = 1") + Count("SELECT COUNT(*) FROM MANUTMACCHINA WHERE IdMac = 10") + Count("SELECT COUNT(*) FROM MACCHINE WHERE IdRep = 1"), [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub ASparePickedInTheLookupIsLinkedToTheMachine()
        Dim w = OpenPlant()
        Run("INSERT INTO Ricambi(ric_id, ric_desc) VALUES(5, 'Cinghia')")
        w.MachineCodeBox.Text = "10"
        ' Zoom opens modally from the handler invoked below, so the callback that picks the first
        ' row is registered first.
        ZoomTests.WhenShown(Of Zoom)(Sub(z)
                                         z.DG1.CurrentCell = z.DG1(0, 0)
                                         ZoomTests.Press(z, "PickButton")
                                     End Sub)
        Dim handler = GetType(MDIParent1).GetMethod("AddSpareToMachine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The grid's refill after the insert runs the hidden DataTable1 SQL and fails there.
        Assert.Catch(Sub() handler.Invoke(w, New Object() {w.AddSpareButton, EventArgs.Empty}))
        ZoomTests.Check()
        ' One PartList row links spare 5 to machine 10, under the first spare-list id, 1.
        Assert.That(Count("SELECT COUNT(*) FROM PartList WHERE IDSPARELIST = 1 AND IdList = 5 AND IdMacchina = 10"), [Is].EqualTo(1))
    End Sub

    ' The machine's spare-parts grid is empty here (its DataTable1 SQL is hidden).
    <Test>
    Public Sub DoubleClickOnTheEmptySparesGridOpensNothing()
        Dim w = OpenPlant()
        Errors.Clear()
        Dim raise = GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' OnMouseDoubleClick is protected, so it is invoked through reflection with two clicks at
        ' (5, 5).
        raise.Invoke(w.SparesGrid, New Object() {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Assert.That(Application.OpenForms.OfType(Of frmRicambi), [Is].Empty)
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test>
    Public Sub OpenPlant_AsksToLeaveThePlant_ThenTheChooserOpensTheOtherPlantInANewWindow()
        ' Created before OpenPlant's own plant, so the window opens on Plant A and Plant B exists
        ' only in the chooser's list.
        TestDatabase.NewPlant("Plant B")
        Dim w = OpenPlant()
        Errors.Clear()
        TestDialogs.Answer(DialogResult.Yes)
        WhenOpen(Of PlantLoad)(Sub(chooser)
                                   Dim grid = chooser.PlantDataGrid
                                   ' Picks the row whose second cell reads "Plant B" and selects
                                   ' its first cell.
                                   grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = "Plant B").Cells(0)
                                   chooser.OpenButton.PerformClick()
                               End Sub)
        w.MenuItem14.PerformClick()
        Assert.That(TestDialogs.Seen.Count, [Is].EqualTo(1))
        ' The old window has been disposed, and exactly one main window, on Plant B, remains open.
        Assert.That(w.IsDisposed, [Is].True)
        Dim other = Application.OpenForms.OfType(Of MDIParent1).Single
        Assert.That(other.AssetTree.Nodes(0).Text, [Is].EqualTo("Plant B"))
    End Sub

    <Test>
    Public Sub Exit_AsksEveryOpenWindowToClose()
        Dim w = OpenPlant()
        Dim reasons As New List(Of CloseReason)
        ' The window refuses the exit, so the test run goes on.
        AddHandler w.FormClosing, Sub(s, e)
                                      reasons.Add(e.CloseReason)
                                      ' Only an ApplicationExitCall close is cancelled, so
                                      ' TearDown's later Close still goes through.
                                      e.Cancel = (e.CloseReason = CloseReason.ApplicationExitCall)
                                  End Sub
        w.MenuItem11.PerformClick()
        ' A single entry shows this window was asked once, and with that reason.
        Assert.That(reasons, [Is].EqualTo({CloseReason.ApplicationExitCall}))
    End Sub

    <Test>
    Public Sub WindowMenu_CascadesTilesAndClosesTheChildWindows()
        Dim w = OpenPlant()
        Dim children = {New Form With {.MdiParent = w}, New Form With {.MdiParent = w}}
        For Each c In children
            c.Show()
        Next
        w.MenuItem9.PerformClick()
        ' After MenuItem9 the two children sit side by side, after MenuItem10 they are stacked,
        ' and after MenuItem8 the second is offset down and right.
        Assert.That(children(0).Top, [Is].EqualTo(children(1).Top))
        Assert.That(children(0).Left, [Is].Not.EqualTo(children(1).Left))
        w.MenuItem10.PerformClick()
        Assert.That(children(0).Left, [Is].EqualTo(children(1).Left))
        Assert.That(children(0).Top, [Is].Not.EqualTo(children(1).Top))
        w.MenuItem8.PerformClick()
        Assert.That(children(1).Left, [Is].GreaterThan(children(0).Left))
        Assert.That(children(1).Top, [Is].GreaterThan(children(0).Top))
        ' Together the two items leave the window with no child windows.
        w.MenuItem4.PerformClick()
        w.MenuItem5.PerformClick()
        Assert.That(w.MdiChildren, [Is].Empty)
    End Sub

    <Test>
    Public Sub ViewMenu_HidesAndShowsTheToolbarAndTheStatusBar()
        Dim w = OpenPlant()
        w.MenuItem17.PerformClick()
        w.MenuItem18.PerformClick()
        ' Or gives False only when both bars are hidden, and And below gives True only when both
        ' are shown, so each item toggles its own bar.
        Assert.That(w.ToolStrip1.Visible Or w.StatusStrip1.Visible, [Is].False)
        w.MenuItem17.PerformClick()
        w.MenuItem18.PerformClick()
        Assert.That(w.ToolStrip1.Visible And w.StatusStrip1.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub ToolsTables_OpenTheTableEditorOnTheUnitsAndOnTheCategories()
        Dim w = OpenPlant()
        Run("INSERT INTO marche(mark_id, mark_desc) VALUES(1, 'kg')")
        Run("INSERT INTO categorie(Cat_id, Cat_desc) VALUES(1, 'Bearings'), (2, 'Belts')")
        Dim seen As New List(Of String)
        For Each item In {w.MenuItem22, w.MenuItem32}
            WhenOpen(Of GenericEdit)(Sub(editor)
                                         ' Records the editor's caption and its column-1 values,
                                         ' skipping the grid's new-row placeholder.
                                         seen.Add(editor.Text & ":" & String.Join(",", editor.GenericDgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value))))
                                         editor.ExitButton.PerformClick()
                                     End Sub)
            item.PerformClick()
        Next
        Assert.That(seen, [Is].EqualTo({w.MenuItem22.Text & ":kg", w.MenuItem32.Text & ":Bearings,Belts"}))
    End Sub

    <Test>
    Public Sub HelpAbout_ShowsTheAboutBoxUntilOK()
        Dim w = OpenPlant()
        Dim shown As String = Nothing
        WhenOpen(Of AboutBox)(Sub(box)
                                  shown = box.DescriptionTextBox.Text
                                  box.OkButton.PerformClick()
                              End Sub)
        w.MenuItem3.PerformClick()
        Assert.That(shown, [Is].EqualTo(Resources.GetValue(ResourceName.DISCLAIMER)))
        ' An empty list shows that OK closed the box.
        Assert.That(Application.OpenForms.OfType(Of AboutBox), [Is].Empty)
    End Sub
End Class
