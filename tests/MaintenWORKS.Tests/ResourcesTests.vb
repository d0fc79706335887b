''' <summary>
''' Texts and languages: the neutral resources are Italian, the "en" satellite English; the language
''' buttons set the thread's UI culture and every text is read again in it.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ResourcesTests

    <SetUp>
    Public Sub SetUp()
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        TestDialogs.Answer()
    End Sub

    <TearDown>
    Public Sub TearDown()
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
    End Sub

    ' The chooser behind a successful check: its two language buttons rewrite the window title and
    ' the description header, to English and back to Italian.
    <Test>
    Public Sub PlantLoadLanguageButtonsSwitchItalianAndEnglish()
        AppDatabase.PlantNum = 1
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        Dim chooser As New PlantLoad
        chooser.Show()
        Dim grid = CType(chooser.Controls.Find("PlantDGV", True).Single, DataGridView)

        CType(chooser.Controls.Find("Button4", True).Single, Button).PerformClick()
        Assert.That(chooser.Text, [Is].EqualTo("Select plant"))
        Assert.That(grid.Columns(1).HeaderText, [Is].EqualTo("Description"))

        CType(chooser.Controls.Find("Button3", True).Single, Button).PerformClick()
        Assert.That(chooser.Text, [Is].EqualTo("Selezione stabilimento"))
        Assert.That(grid.Columns(1).HeaderText, [Is].EqualTo("Descrizione"))
        Assert.That(TestDialogs.Seen, [Is].Empty)
    End Sub

    ' Every ResourceName has an Italian and an English text. A text missing from the English
    ' satellite falls back to the Italian one, so English must differ from Italian, except for the
    ' tree's table and field names and SQL fragments, which are one text for both languages.
    <Test>
    Public Sub EveryResourceNameHasAnItalianAndAnEnglishText()
        Dim missing As New List(Of String)
        For Each n As ResourceName In [Enum].GetValues(GetType(ResourceName))
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
            Dim italian = Resources.GetValue(n)
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en-US")
            Dim english = Resources.GetValue(n)
            Dim dataName = System.Text.RegularExpressions.Regex.IsMatch(n.ToString, "^(STRSQL|PLANT_|REP_|VIMAC)")
            If String.IsNullOrEmpty(italian) OrElse String.IsNullOrEmpty(english) OrElse (Not dataName AndAlso english = italian) Then
                missing.Add(n.ToString)
            End If
        Next
        Assert.That(missing, [Is].Empty)
    End Sub

    ' Registration replaces this placeholder with the activation code, in either language.
    <TestCase("it-IT")>
    <TestCase("en-US")>
    Public Sub ActivationInstructionsHoldTheCodePlaceholder(ByVal culture As String)
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(culture)
        Assert.That(Resources.GetValue(ResourceName.ACTIVINSTRUCTIONS), Does.Contain("{%actcode}"))
    End Sub

    ' The due-date table (AggScadenziario) names its columns after these texts and filters and sorts
    ' on DATALIMITE unbracketed, so in either language they must be distinct single identifiers.
    <TestCase("it-IT")>
    <TestCase("en-US")>
    Public Sub DueDateColumnNamesWorkInFilterAndSort(ByVal culture As String)
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(culture)
        Dim t As New DataTable
        For Each n In {ResourceName.ID_ASSET, ResourceName.ASSET, ResourceName.ID_MAINT, ResourceName.PREVMAINT,
                       ResourceName.DATALIMITE, ResourceName.MAXHOURS, ResourceName.WORKHOURS}
            t.Columns.Add(Resources.GetValue(n), If(n = ResourceName.DATALIMITE, GetType(DateTime), GetType(String)))
        Next
        t.Rows.Add(Nothing, Nothing, Nothing, Nothing, New DateTime(2026, 3, 1))
        t.Rows.Add(Nothing, Nothing, Nothing, Nothing, DBNull.Value)
        t.Rows.Add(Nothing, Nothing, Nothing, Nothing, New DateTime(2026, 1, 1))
        Dim v As New DataView(t)
        v.RowFilter = Resources.GetValue(ResourceName.DATALIMITE) & " is not null"
        v.Sort = Resources.GetValue(ResourceName.DATALIMITE) & " ASC"
        Assert.That(v.Count, [Is].EqualTo(2))
        Assert.That(v(0)(4), [Is].EqualTo(New DateTime(2026, 1, 1)))
    End Sub

    ' The tree's queries, table and field names are texts too: they must match the plant database
    ' (Plant, Reparto, MACCHINE) so that Popola_Albero builds plant > department > machine.
    <Test>
    Public Sub TreeTextsMatchThePlantDatabase()
        TestDatabase.Clear()
        Dim plant = TestDatabase.NewPlant("Stabilimento prova")
        Dim cmd As New SqlServerCe.SqlCeCommand("INSERT INTO Reparto(Rep_id, Rep_desc, Rep_stab) VALUES(3, 'Presse', @p)", AppDatabase.Cnn)
        cmd.Parameters.AddWithValue("@p", plant)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "INSERT INTO MACCHINE(mac_id, mac_desc, mac_stab, mac_rep) VALUES(7, 'Pressa grande', @p, 3)"
        cmd.ExecuteNonQuery()
        Dim main As New MDIParent1
        main.Popola_Albero(plant)
        Dim tree = CType(main.Controls.Find("AssetTree", True).Single, TreeView)
        Assert.That(tree.Nodes.Count, [Is].EqualTo(1))
        Assert.That(tree.Nodes(0).Text, [Is].EqualTo("Stabilimento prova"))
        Assert.That(tree.Nodes(0).Nodes(0).Text, [Is].EqualTo("Presse"))
        Assert.That(CType(tree.Nodes(0).Nodes(0).Tag, Reparto).IdRep, [Is].EqualTo(3))
        Assert.That(tree.Nodes(0).Nodes(0).Nodes(0).Text, [Is].EqualTo("Pressa grande"))
        AppDatabase.Cnn.Close()
        main.Dispose()
    End Sub
End Class
