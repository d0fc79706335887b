''' <summary>
''' The maintenance due-date schedule (AggScadenziario) and the rules it rests on: the hours a
''' machine worked from its state log (MacWorkHours2 and HourPassed2: the state's working days and
''' daily hours, stops and resumes, the 08:00 and 17:00 day edges) and the due date, past or
''' projected. The state log is MANUTMACCHINA; state 1 works (AssetState.ProdUscita hours a day on
''' the STATUSWORKDAYS days of its Codice), state 2 stops.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ScheduleTests

    Private Window As MDIParent1
    Private Entries As Integer
    Private Errors As New List(Of Exception)

    ' The main window's Load stops at the hidden StatiMacchina SQL; a user continues from the error.
    Private Sub Record(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Errors.Add(e.Exception)
    End Sub

    <SetUp>
    Public Sub SetUp()
        AddHandler Application.ThreadException, AddressOf Record
        TestDatabase.Clear()
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        TestDialogs.Answer()
        Dim plant As Integer = TestDatabase.NewPlant("Plant A")
        Entries = 0
        ' State 1 works 8 hours Monday to Friday (Codice 5), state 2 stops.
        MainWindowTests.Run("INSERT INTO AssetState(Id, PlantNum, Codice, ProdUscita) VALUES(1, @p0, 5, 8), (2, @p0, 6, 0)", plant)
        MainWindowTests.Run("INSERT INTO STATUSWORKDAYS VALUES(5, 1, 1, 1, 1, 1, 0, 0)")
        Window = New MDIParent1
    End Sub

    <TearDown>
    Public Sub TearDown()
        RemoveHandler Application.ThreadException, AddressOf Record
        TestDialogs.Answer()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        Window.Dispose()
        TestDatabase.Clear()
    End Sub

    Private Sub Log(ByVal machine As Integer, ByVal state As Integer, ByVal at As Date)
        Entries += 1
        MainWindowTests.Run("INSERT INTO MANUTMACCHINA(ID_MANUTMAC, IdMac, PlantNum, IdMacStatus, DataInizio) VALUES(@p0, @p1, @p2, @p3, @p4)", Entries, machine, AppDatabase.PlantNum, state, at)
    End Sub

    Private Function Worked(ByVal from As Date, Optional ByVal interval As Integer = 0, Optional ByRef dueDay As String = "") As Double
        Return Window.MacWorkHours2(from, 7, interval, dueDay)
    End Function

    ' Monday 8 January 2024, hour h, plus d days.
    Private Shared Function Mon(ByVal d As Integer, ByVal h As Integer) As Date
        Return New Date(2024, 1, 8, h, 0, 0).AddDays(d)
    End Function

    <Test>
    Public Sub TheSchedule_ListsTheProjectedDueDateOfEachPlanWithAnInterval_EarliestFirst()
        ' A machine working since a minute ago, 8 hours a day on every day but today: no hour is
        ' worked yet, so each date is projected from today at 8 hours a day.
        MainWindowTests.Run("INSERT INTO MACCHINE(mac_id, mac_desc, mac_stab) VALUES(7, 'Press', @p0), (8, 'Lathe', @p0)", AppDatabase.PlantNum)
        MainWindowTests.Run("UPDATE STATUSWORKDAYS SET Monday = 1, Saturday = 1, Sunday = 1")
        Dim today As String = Date.Today.DayOfWeek.ToString
        MainWindowTests.Run("UPDATE STATUSWORKDAYS SET " & today & " = 0")
        Log(7, 1, Now.AddMinutes(-1))
        Log(8, 1, Now.AddMinutes(-1))
        MainWindowTests.Run("INSERT INTO MPREVTABLE(Id_MPrev, Titolo, Numero_Stabilimento, Intervallo) VALUES(1, 'Oil', @p0, 100), (2, 'Belts', @p0, 40), (3, 'Look', @p0, NULL), (4, 'Chain', @p0, 200)", AppDatabase.PlantNum)
        MainWindowTests.Run("INSERT INTO MPREVMAC(IDMPREVMAC, IDMPREV, IDMAC, TYPE) VALUES(1, 4, 8, 0), (2, 1, 7, 0), (3, 2, 7, 0), (4, 3, 7, 0)")
        Window.Show()
        Window.AggScadenziario()
        Assert.That(TestDialogs.Seen, [Is].Empty)
        Dim listed = CType(Window.DataGridView1.DataSource, DataView).Cast(Of DataRowView).ToArray()
        Assert.That(listed.Select(Function(r) CStr(r(3))), [Is].EqualTo({"Belts", "Oil", "Chain"}))
        Assert.That(listed.Select(Function(r) CDate(r(4))), [Is].EqualTo({Date.Today.AddDays(5), Date.Today.AddDays(13), Date.Today.AddDays(25)}))
        Assert.That(listed.Select(Function(r) CStr(r(1)) & "/" & CInt(r(0)) & "/" & CInt(r(5))), [Is].EqualTo({"Press/7/40", "Press/7/100", "Lathe/8/200"}))
    End Sub

    <Test>
    Public Sub WorkingDays_CountTheStatesDailyHoursOnItsWorkingDaysOnly()
        ' Monday 10:00 to Wednesday 12:00: 7 + 8 + 4 hours, the example HourPassed documents.
        Log(7, 1, Mon(0, 10))
        Log(7, 2, Mon(2, 12))
        Assert.That(Worked(Mon(0, 10)), [Is].EqualTo(19))
        ' Friday 10:00 to Monday 12:00: the weekend counts nothing.
        Log(7, 1, Mon(4, 10))
        Log(7, 2, Mon(7, 12))
        Assert.That(Worked(Mon(4, 0)), [Is].EqualTo(11))
    End Sub

    <Test>
    Public Sub AStopEndsTheCount_AResumeStartsItAgain_AndTheStateBeforeTheStartDayCounts()
        Log(7, 1, Mon(0, 10))
        Log(7, 2, Mon(0, 15))
        Log(7, 1, Mon(2, 10))
        Log(7, 2, Mon(2, 12))
        Assert.That(Worked(Mon(0, 0)), [Is].EqualTo(5 + 2))
        ' From Wednesday on, the machine was stopped before that day; only the resume counts.
        Assert.That(Worked(Mon(2, 0)), [Is].EqualTo(2))
        ' From Tuesday 09:00 of a machine working since Monday: 8 hours on Tuesday, 4 on Wednesday.
        MainWindowTests.Run("DELETE FROM MANUTMACCHINA WHERE ID_MANUTMAC IN (2, 3)")
        Assert.That(Worked(Mon(1, 9)), [Is].EqualTo(8 + 4))
    End Sub

    <Test>
    Public Sub TheWorkingDayRunsFrom0800To1700_CappedAtTheDailyHours()
        ' Monday 16:00 to Tuesday 09:00: one hour before 17:00, one after 08:00.
        Log(7, 1, Mon(0, 16))
        Log(7, 2, Mon(1, 9))
        Assert.That(Worked(Mon(0, 16)), [Is].EqualTo(2))
        ' Wednesday 06:00 to 17:00 is 11 hours, capped at the state's 8; Thursday 08:00 to 12:00 adds 4.
        Log(7, 1, Mon(2, 6))
        Log(7, 2, Mon(3, 12))
        Assert.That(Worked(Mon(2, 0)), [Is].EqualTo(8 + 4))
        ' Friday 18:00 to Monday 07:00 counts nothing; Tuesday 07:00 to 12:00 counts 5 hours once.
        Log(7, 1, Mon(4, 18))
        Log(7, 2, Mon(7, 7))
        Assert.That(Worked(Mon(4, 0)), [Is].EqualTo(0))
        Log(7, 1, Mon(8, 7))
        Log(7, 2, Mon(8, 12))
        Assert.That(Worked(Mon(8, 0)), [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub TheScheduleCountsFromTheMachinesLastLogEntry()
        ' Working from Monday 10:00, stopped on Wednesday 12:00: nothing is worked from the stop
        ' on, whatever the plan's id.
        MainWindowTests.Run("INSERT INTO MACCHINE(mac_id, mac_desc, mac_stab) VALUES(7, 'Press', @p0)", AppDatabase.PlantNum)
        Log(7, 1, Mon(0, 10))
        Log(7, 2, Mon(2, 12))
        MainWindowTests.Run("INSERT INTO MPREVTABLE(Id_MPrev, Titolo, Numero_Stabilimento, Intervallo) VALUES(@p1, 'Oil', @p0, 100)", AppDatabase.PlantNum, AppDatabase.PlantNum + 1)
        MainWindowTests.Run("INSERT INTO MPREVMAC(IDMPREVMAC, IDMPREV, IDMAC, TYPE) VALUES(1, @p0, 7, 0)", AppDatabase.PlantNum + 1)
        Window.Show()
        Window.AggScadenziario()
        Dim plan As DataRow = CType(Window.DataGridView1.DataSource, DataView).Table.Rows.Cast(Of DataRow).Single
        Assert.That(plan(6), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub TheDueDate_IsTheLastDayInsideTheInterval_OrProjectedAtTheDailyHours()
        ' Monday 10:00 to Friday 17:00 is 39 hours; 20 of them were reached on Tuesday evening.
        Log(7, 1, Mon(0, 10))
        Log(7, 2, Mon(4, 17))
        Dim due As String = ""
        Assert.That(Worked(Mon(0, 0), 20, due), [Is].EqualTo(39))
        Assert.That(CDate(due), [Is].EqualTo(Mon(1, 17)))
        ' 10 hours still to work at 8 a day fall due in 2 days, 16 hours in 2, 17 in 3.
        Assert.That(CDate(Window.FutureDateCompute(8, 30, 40)), [Is].EqualTo(Date.Today.AddDays(2)))
        Assert.That(CDate(Window.FutureDateCompute(8, 24, 40)), [Is].EqualTo(Date.Today.AddDays(2)))
        Assert.That(CDate(Window.FutureDateCompute(8, 23, 40)), [Is].EqualTo(Date.Today.AddDays(3)))
    End Sub
End Class
