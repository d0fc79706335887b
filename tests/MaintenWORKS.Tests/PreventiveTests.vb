''' <summary>
''' The preventive-maintenance plans: the plan editor frmPreventive opened from the main window's
''' plans grid, and the link rows that attach plans and spares to a machine, on a fresh plant opened
''' behind the licence check.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class PreventiveTests

    <SetUp>
    Public Sub SetUp()
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        TestDialogs.Answer()
        Dim plant = TestDatabase.NewPlant()
        Sql("INSERT INTO MPREVTABLE(Id_MPrev, Titolo, Numero_Stabilimento, Intervallo) VALUES " &
            "(1, 'Lubrificazione', " & plant & ", 40), (2, 'Cambio filtri', " & plant & ", 100), (3, 'Altro stabilimento', 0, 10)")
        Sql("INSERT INTO MPREVMAC(IDMPREVMAC, IDMPREV, IDMAC, TYPE) VALUES (1, 1, 7, 0), (2, 2, 7, 0)")
    End Sub

    <TearDown>
    Public Sub TearDown()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        ZoomTests.StopWaiting()
        TestDatabase.Clear()
    End Sub

    Private Shared Function Sql(ByVal text As String) As Object
        Return ZoomTests.Sql(text)
    End Function

    Private Shared Function Ctl(ByVal f As Form, ByVal name As String) As Control
        Return ZoomTests.Ctl(f, name)
    End Function

    Private Shared Sub Press(ByVal f As frmPreventive, ByVal button As String)
        f.Controls.OfType(Of BindingNavigator).Single.Items(button).PerformClick()
    End Sub

    ''' <summary>
    ''' The main window on the plant, with the tables that its load fills before the first adapter
    ''' whose strings are hidden.
    ''' </summary>
    Private Shared Function MainWindow() As MDIParent1
        Dim main As New MDIParent1
        Try
            main.PopulateDataset()
        Catch ex As Exception
        End Try
        Return main
    End Function

    ''' <summary>Double-clicks the plans grid on the plan with the given id.</summary>
    Private Shared Sub OpenPlan(ByVal main As MDIParent1, ByVal id As Integer)
        Dim grid = CType(Ctl(main, "PreventiveGrid"), DataGridView)
        ' The grid reads its cells once it has a window, as on the screen.
        Dim h = grid.Handle
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id).Cells(0)
        Dim raise = GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        raise.Invoke(grid, New Object() {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        ZoomTests.Check()
    End Sub

    ' Saving a change instead goes on to filter the plans grid by MachineCodeBox, which only the
    ' MACCHINE adapter (hidden strings) fills: that path is not run here.
    <Test>
    Public Sub ClosingTheEditorWithoutAChangeAnswersNoAndRebuildsTheSchedule()
        Dim main = MainWindow()
        Dim schedule = CType(Ctl(main, "DataGridView1"), DataGridView)
        Dim before = schedule.DataSource
        Dim shown As String = Nothing
        Dim answer As DialogResult
        ZoomTests.WhenShown(Of frmPreventive)(Sub(p)
                                                  shown = Ctl(p, "TitleTextBox").Text
                                                  Press(p, "ExitButton")
                                                  answer = p.DialogResult
                                              End Sub)
        OpenPlan(main, 2)
        Assert.That(shown, [Is].EqualTo("Cambio filtri"))
        Assert.That(answer, [Is].EqualTo(DialogResult.No))
        Assert.That(schedule.DataSource, [Is].Not.Null.And.Not.SameAs(before))
        Assert.That(TestDialogs.Seen, [Is].Empty)
        Assert.That(Sql("SELECT Titolo FROM MPREVTABLE WHERE Id_MPrev = 2"), [Is].EqualTo("Cambio filtri"))
        main.Dispose()
    End Sub

    ' Opened without a filter (as Zoom's edit button opens it), the editor lists the open plant's
    ' plans. New plans take the next id across all plants, counting new ones not saved yet, and
    ' belong to the open plant.
    <Test>
    Public Sub NewPlansTakeTheNextIdsAndTheOpenPlant()
        Dim f As New frmPreventive
        f.Show()
        Assert.That(f.Controls.OfType(Of BindingNavigator).Single.BindingSource.Count, [Is].EqualTo(2))
        Press(f, "AddNewButton")
        Ctl(f, "TitleTextBox").Text = "Ingrassaggio"
        Press(f, "AddNewButton")
        Ctl(f, "TitleTextBox").Text = "Pulizia"
        TestDialogs.Answer(DialogResult.OK)
        Press(f, "SaveButton")
        Press(f, "ExitButton")
        Assert.That(f.DialogResult, [Is].EqualTo(DialogResult.Yes))
        Assert.That(Sql("SELECT group_concat(Id_MPrev || ':' || Titolo || ':' || Numero_Stabilimento, ' ') FROM MPREVTABLE WHERE Id_MPrev > 3"),
                    [Is].EqualTo("4:Ingrassaggio:" & AppDatabase.PlantNum & " 5:Pulizia:" & AppDatabase.PlantNum))
        Assert.That(AppDatabase.FlagMPrevAddMod, [Is].True)
        AppDatabase.FlagMPrevAddMod = False
    End Sub

    <Test>
    Public Sub SavingWithoutAChangeSaysNothing()
        Dim f As New frmPreventive
        f.Show()
        Press(f, "MoveNextButton")
        Press(f, "SaveButton")
        Press(f, "ExitButton")
        Assert.That(TestDialogs.Seen, [Is].Empty)
        Assert.That(f.DialogResult, [Is].EqualTo(DialogResult.No))
    End Sub

    ' Attaching a plan or a spare to a machine reads the machine's id from MachineCodeBox, which
    ' only the MACCHINE adapter (hidden strings) fills, so the handlers cannot run. The check and
    ' the numbering they use must read the link tables that their INSERTs write.
    <Test>
    Public Sub TheLinkChecksAndCountersReadTheTablesTheLinksGoTo()
        Assert.That(AppDatabase.MPrevMac(7, 1), [Is].True)
        Assert.That(AppDatabase.MPrevMac(7, 3), [Is].False)
        Assert.That(AppDatabase.MPrevMac(8, 1), [Is].False)
        Assert.That(AppDatabase.New_ManMac(), [Is].EqualTo(3))

        Assert.That(AppDatabase.New_SpareList(), [Is].EqualTo(1))
        Sql("INSERT INTO PartList (IDSPARELIST, IdList, IdMacchina) VALUES (" & AppDatabase.New_SpareList & ", 5, 7)")
        Assert.That(AppDatabase.CheckMacSpare(7, 5), [Is].True)
        Assert.That(AppDatabase.CheckMacSpare(7, 6), [Is].False)
        Assert.That(AppDatabase.New_SpareList(), [Is].EqualTo(2))
    End Sub
End Class
