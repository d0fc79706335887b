''' <summary>
''' The table editor (GenericEdit) as the Tools menu opens it: units of measure (marche).
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class GenericEditTests

    <SetUp>
    Public Sub SetUp()
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        TestDialogs.Answer()
        TestDatabase.NewPlant()
        ' Ids 1 and 41 leave a gap; the tests expect 42 next, so the editor takes the highest id
        ' plus one, not the row count plus one (which would give 3).
        Sql("INSERT INTO marche(mark_id, mark_desc) VALUES (1, 'pz'), (41, 'kg')")
    End Sub

    <TearDown>
    Public Sub TearDown()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        TestDatabase.Clear()
    End Sub

    Private Shared Function Sql(ByVal text As String) As Object
        Return New SqlServerCe.SqlCeCommand(text, AppDatabase.Cnn).ExecuteScalar()
    End Function

    ' Opens the units editor from the main window's Tools menu, adds a row named desc, leaves it
    ' answering the save question with answer, presses Exit and gives back the editor's result.
    Private Shared Function AddUnit(ByVal desc As Object, ByVal answer As DialogResult, ByRef newId As Object) As DialogResult
        ' One desc, so ids holds at most one id; FirstOrDefault gives Nothing if no row was added.
        Dim ids As New List(Of Object)
        AddUnit = AddUnits(answer, ids, desc)
        newId = ids.FirstOrDefault
    End Function

    ' As AddUnit, with one row added for each of descs before the row is left; ids gets their ids.
    Private Shared Function AddUnits(ByVal answer As DialogResult, ByVal ids As List(Of Object), ByVal ParamArray descs() As Object) As DialogResult
        ' The menu click does not return while the editor is open, so the editor is driven from a
        ' Timer tick running on the UI thread inside its message loop.
        Dim main As New MDIParent1
        Dim result As DialogResult = DialogResult.None
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.OfType(Of GenericEdit).FirstOrDefault
                               ' Retries every 100 ms until the editor exists and is visible;
                               ' stopping the timer keeps the work to one tick.
                               If f Is Nothing OrElse Not f.Visible Then Return
                               t.Stop()
                               Dim grid = CType(f.Controls.Find("GenericDGV", True).Single, DataGridView)
                               For Each desc In descs
                                   CType(f.Controls.Find("GenADD", True).Single, Button).PerformClick()
                                   ' The id is read from the new last row's first cell before its
                                   ' description is set.
                                   ids.Add(grid(0, grid.RowCount - 1).Value)
                                   grid.CurrentCell.Value = desc
                               Next
                               ' The save-question answer, then OK for any message that follows.
                               TestDialogs.Answer(answer, DialogResult.OK)
                               ' Moving to row 0 leaves the new row, which raises the save
                               ' question.
                               grid.CurrentCell = grid(1, 0)
                               CType(f.Controls.Find("ExitBtn", True).Single, Button).PerformClick()
                               ' Read inside the tick, where the form is still reachable; returned
                               ' after the menu click ends.
                               result = f.DialogResult
                           End Sub
        t.Start()
        SuppliersTests.MenuItem(main, "MenuItem22").PerformClick()
        t.Dispose()
        main.Dispose()
        Return result
    End Function

    <Test>
    Public Sub UnitsEditorAddsTheNextIdAndSavesItOnLeavingTheRow()
        Dim id As Object = Nothing
        Dim result = AddUnit("m", DialogResult.Yes, id)
        Assert.That(id, [Is].EqualTo(42))
        ' The first dialog shown ends with the save question's resource text.
        Assert.That(TestDialogs.Seen.First, Does.EndWith("|" & Resources.GetValue(ResourceName.MSGQSAVEMOD)))
        Assert.That(Sql("SELECT mark_desc FROM marche WHERE mark_id = 42"), [Is].EqualTo("m"))
        Assert.That(result, [Is].EqualTo(DialogResult.Yes))
    End Sub

    <Test>
    Public Sub DecliningTheSaveQuestionDiscardsTheRow()
        Dim id As Object = Nothing
        Dim result = AddUnit("m", DialogResult.No, id)
        Assert.That(TestDialogs.Seen.Single, Does.EndWith("|" & Resources.GetValue(ResourceName.MSGQSAVEMOD)))
        ' Still only SetUp's two rows.
        Assert.That(Sql("SELECT COUNT(*) FROM marche"), [Is].EqualTo(2))
        Assert.That(result, [Is].EqualTo(DialogResult.No))
    End Sub

    <Test>
    Public Sub TwoRowsAddedBeforeASaveTakeTwoIdsAndAreBothSaved()
        Dim ids As New List(Of Object)
        AddUnits(DialogResult.Yes, ids, "m", "cm")
        Assert.That(ids, [Is].EqualTo({42, 43}))
        Assert.That(Sql("SELECT group_concat(mark_id || '=' || mark_desc) FROM marche WHERE mark_id > 41"), [Is].EqualTo("42=m,43=cm"))
    End Sub

    ' A row left empty reaches the table as NULL, one emptied as ''.
    <Test>
    Public Sub AnEmptyDescriptionIsRefused()
        For Each desc As Object In {DBNull.Value, ""}
            Dim id As Object = Nothing
            Dim result = AddUnit(desc, DialogResult.Yes, id)
            Assert.That(TestDialogs.Seen.Last, Does.EndWith("|" & Resources.GetValue(ResourceName.MSGFIELDNOTSET)))
            Assert.That(Sql("SELECT COUNT(*) FROM marche"), [Is].EqualTo(2))
            ' The editor reports No even though Yes was answered to the save question.
            Assert.That(result, [Is].EqualTo(DialogResult.No))
        Next
    End Sub
End Class
