''' <summary>
''' The database files and their names: the plant chooser's list (main database), new plants from
''' the chooser (template copy, main-database row, the plant's own file and its branches when the
''' file already exists), and opening a plant's database (Collegamento). Tests start behind the
''' licence check, from the state a successful check leaves.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class DatabaseTests

    ''' <summary>
    ''' Sets the values a successful licence check leaves, plant 1 being the current one.
    ''' </summary>
    <SetUp>
    Public Sub SetUp()
        TestDatabase.Clear()
        AppDatabase.PlantNum = 1
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        ' Answer with nothing queued, so no test starts with answers left by another.
        TestDialogs.Answer()
    End Sub

    <TearDown>
    Public Sub TearDown()
        ' OpenForms is copied to an array first because closing a form removes it from the
        ' collection being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        TestDatabase.Clear()
    End Sub

    ''' <summary>
    ''' Show rather than ShowDialog, so the test keeps control and can press buttons and read the
    ''' grid; TearDown closes it.
    ''' </summary>
    Private Shared Function OpenChooser() As PlantLoad
        Dim chooser As New PlantLoad
        chooser.Show()
        Return chooser
    End Function

    ''' <summary>
    ''' Each listed plant becomes "id=name" from its first two cells, e.g. "1=North"; the grid's
    ''' empty new row is skipped.
    ''' </summary>
    Private Shared Function Listed(ByVal chooser As PlantLoad) As String()
        Dim grid = CType(chooser.Controls.Find("PlantDGV", True).Single, DataGridView)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value) & "=" & CStr(r.Cells(1).Value)).ToArray()
    End Function

    ' Presses New on the chooser; answers: Yes to "new plant?", then the name, then the rest.
    Private Shared Sub PressNew(ByVal chooser As PlantLoad, ByVal ParamArray answers() As Object)
        ' Answers are queued before the click because the click raises its dialogs at once;
        ' Remaining 0 then proves that every queued answer, and no more, was used.
        TestDialogs.Answer(answers)
        CType(chooser.Controls.Find("BtnPlantNEW", True).Single, Button).PerformClick()
        Assert.That(TestDialogs.Remaining, [Is].EqualTo(0))
    End Sub

    ''' <summary>
    ''' Opens its own connection on the given file, leaving AppDatabase.Cnn and the current plant
    ''' untouched; Using closes it even after Return.
    ''' </summary>
    Private Shared Function Scalar(ByVal file As String, ByVal sql As String) As Object
        Using cn As New SqlServerCe.SqlCeConnection("Data Source=" & file)
            cn.Open()
            Return New SqlServerCe.SqlCeCommand(sql, cn).ExecuteScalar()
        End Using
    End Function

    ' An existing maint_DB_1.sdf holding a plant named "Old".
    Private Shared Sub OldPlantFile()
        ' Copies the file TestDatabase.PlantFile(1000) names over plant 1's file, then gives it
        ' one Plant row, id 1, named Old.
        IO.File.Copy(TestDatabase.PlantFile(1000), TestDatabase.PlantFile(1))
        Using cn As New SqlServerCe.SqlCeConnection("Data Source=" & TestDatabase.PlantFile(1))
            cn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand("INSERT INTO Plant(id, name) VALUES(1, @name)", cn)
            cmd.Parameters.AddWithValue("@name", "Old")
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Test>
    Public Sub ChooserListsThePlantsOfTheMainDatabase()
        Dim a = TestDatabase.NewPlant("Alpha")
        Dim b = TestDatabase.NewPlant("Beta")
        Dim chooser = OpenChooser()
        Assert.That(Listed(chooser), [Is].EqualTo({a & "=Alpha", b & "=Beta"}))
        Assert.That(TestDialogs.Seen, [Is].Empty)
    End Sub

    <Test>
    Public Sub TwoNewPlantsAreListedEachWithItsOwnFile()
        Dim chooser = OpenChooser()
        Assert.That(Listed(chooser), [Is].Empty)
        ' Plants are numbered in creation order, 1 then 2, each into maint_DB_1.sdf and
        ' maint_DB_2.sdf.
        PressNew(chooser, DialogResult.Yes, "North")
        PressNew(chooser, DialogResult.Yes, "South")
        Assert.That(Listed(chooser), [Is].EqualTo({"1=North", "2=South"}))
        Assert.That(chooser.Visible, [Is].True)
        Assert.That(Scalar(TestDatabase.PlantFile(1), "SELECT name FROM Plant WHERE id = 1"), [Is].EqualTo("North"))
        Assert.That(Scalar(TestDatabase.PlantFile(2), "SELECT name FROM Plant WHERE id = 2"), [Is].EqualTo("South"))
        ' Plant 2's file holds only its own row, so it is a fresh copy and not plant 1's file.
        Assert.That(Scalar(TestDatabase.PlantFile(2), "SELECT COUNT(*) FROM Plant"), [Is].EqualTo(1))
        ' Each plant's number opens its own file.
        Assert.That(AppDatabase.Collegamento(2), [Is].True)
        ' After Collegamento(2) the shared connection reads plant 2's file.
        Assert.That(New SqlServerCe.SqlCeCommand("SELECT name FROM Plant", AppDatabase.Cnn).ExecuteScalar(), [Is].EqualTo("South"))
    End Sub

    ' No to the question, Cancel on the name prompt, or an empty name.
    <Test>
    Public Sub NewPlantAnsweredNoCancelledOrUnnamedCreatesNothing()
        Dim chooser = OpenChooser()
        PressNew(chooser, DialogResult.No)
        ' Nothing answers the name prompt as Cancel.
        PressNew(chooser, DialogResult.Yes, Nothing)
        PressNew(chooser, DialogResult.Yes, "")
        Assert.That(Listed(chooser), [Is].Empty)
        Assert.That(chooser.Visible, [Is].True)
        Assert.That(IO.File.Exists(TestDatabase.PlantFile(1)), [Is].False)
    End Sub

    <Test>
    Public Sub ExistingFileKeptGetsTheNewName()
        OldPlantFile()
        Dim chooser = OpenChooser()
        ' Answers: Yes to a new plant, the name, Yes to keep the existing file, OK to the closing
        ' message.
        PressNew(chooser, DialogResult.Yes, "Kept", DialogResult.Yes, DialogResult.OK)
        Assert.That(Listed(chooser), [Is].EqualTo({"1=Kept"}))
        ' One name only: the kept file's Old row was renamed, not joined by a second row.
        Assert.That(Scalar(TestDatabase.PlantFile(1), "SELECT group_concat(name) FROM Plant"), [Is].EqualTo("Kept"))
        Assert.That(IO.File.Exists(TestDatabase.PlantFile(1) & "_redeleted"), [Is].False)
    End Sub

    <Test>
    Public Sub ExistingFileMovedAsideGivesAFreshCopy()
        OldPlantFile()
        Dim chooser = OpenChooser()
        PressNew(chooser, DialogResult.Yes, "Fresh", DialogResult.No, DialogResult.OK)
        Assert.That(Listed(chooser), [Is].EqualTo({"1=Fresh"}))
        ' Answering No moves the old file aside with the _redeleted suffix, still holding Old.
        Assert.That(Scalar(TestDatabase.PlantFile(1) & "_redeleted", "SELECT name FROM Plant"), [Is].EqualTo("Old"))
        Assert.That(Scalar(TestDatabase.PlantFile(1), "SELECT name FROM Plant"), [Is].EqualTo("Fresh"))
    End Sub

    <Test>
    Public Sub ExistingBackupRefusesTheNewPlant()
        OldPlantFile()
        IO.File.Copy(TestDatabase.PlantFile(1), TestDatabase.PlantFile(1) & "_redeleted")
        Dim chooser = OpenChooser()
        ' With _redeleted already present the old file cannot be moved aside; the last message
        ' names that backup, and nothing changes.
        PressNew(chooser, DialogResult.Yes, "Refused", DialogResult.No, DialogResult.OK, DialogResult.OK)
        Assert.That(TestDialogs.Seen.Last, Does.Contain("maint_DB_1.sdf_redeleted"))
        Assert.That(chooser.Visible, [Is].True)
        Assert.That(Listed(chooser), [Is].Empty)
        Assert.That(Scalar(TestDatabase.PlantFile(1), "SELECT name FROM Plant"), [Is].EqualTo("Old"))
    End Sub

    <Test>
    Public Sub CollegamentoOpensTheChosenPlant()
        Dim a = TestDatabase.NewPlant("Alpha")
        Dim b = TestDatabase.NewPlant("Beta")
        Assert.That(AppDatabase.Collegamento(a), [Is].True)
        ' Plant a's path is the application path plus \maint_DB_, its number and .sdf, e.g.
        ' \maint_DB_1.sdf.
        Assert.That(AppDatabase.PercorsoSdf, [Is].EqualTo(AppDatabase.GetAppPath() & "\maint_DB_" & a & ".sdf"))
        Assert.That(New SqlServerCe.SqlCeCommand("SELECT name FROM Plant", AppDatabase.Cnn).ExecuteScalar(), [Is].EqualTo("Alpha"))
        Assert.That(TestDialogs.Seen, [Is].Empty)
    End Sub

    <Test>
    Public Sub CollegamentoOnAMissingFileNamesThePath()
        ' One message is expected for the missing file; OK closes it and Collegamento returns
        ' False.
        TestDialogs.Answer(DialogResult.OK)
        Assert.That(AppDatabase.Collegamento(7), [Is].False)
        Assert.That(TestDialogs.Seen.Single, Does.Contain(AppDatabase.GetAppPath() & "\maint_DB_7.sdf"))
    End Sub
End Class
