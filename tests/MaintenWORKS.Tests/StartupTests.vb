''' <summary>
''' Start-up: the activation dialog (Registration, shown by RegPlant) and the plant chooser (PlantLoad).
''' No test makes or stores a valid serial; the chooser's tests start behind the check, from the
''' state a successful check leaves (x = True, RegResult = Yes).
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class StartupTests

    <SetUp>
    Public Sub SetUp()
        ' Italian is the starting language, which ActivationLanguageButtonsSwitchTexts compares
        ' against. Resetting it here stops a test's switch to en-US from reaching the next test.
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        ' AppDatabase's values are shared by every test. Resetting them puts each test back on an
        ' unactivated copy with no plant chosen, whatever the previous test left.
        AppDatabase.x = False
        AppDatabase.RegResult = DialogResult.None
        AppDatabase.PlantNum = 0
        ' With no answers queued, every message box that appears gets OK and is still recorded in
        ' Seen. A test that expects Seen to be empty therefore catches any unexpected dialog.
        TestDialogs.Answer()
    End Sub

    <TearDown>
    Public Sub TearDown()
        If AppDatabase.CnMain IsNot Nothing Then AppDatabase.CnMain.Close()
        ' ToArray takes a copy because closing a form removes it from Application.OpenForms, which
        ' would otherwise change while it is being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
    End Sub

    Private Shared Function Ctl(ByVal f As Form, ByVal name As String) As Control
        ' Find searches nested containers too. Single throws when the name is missing or used
        ' twice, so a renamed control fails the test instead of being silently skipped.
        Return f.Controls.Find(name, True).Single
    End Function

    ' Calls RegPlant as PlantLoad does, and runs act on the dialog once it is shown.
    Private Shared Function RegPlantDriven(ByVal reg As Registration, ByVal act As Action) As Boolean
        ' RegPlant blocks inside the dialog's modal loop, and this timer ticks within that loop.
        ' It waits until the dialog is visible, then stops itself before calling act, so act runs
        ' exactly once.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If Not reg.Visible Then Return
                               t.Stop()
                               act()
                           End Sub
        t.Start()
        Try
            Return reg.RegPlant()
        Finally
            ' The timer is disposed even when RegPlant throws, so no pending tick can act on a
            ' later test's forms.
            t.Dispose()
        End Try
    End Function

    Private Shared Sub StoreRegCode(ByVal code As String)
        ' Earlier tests' Registration objects leave their reader on the registration data open, and
        ' under SQLite an open reader holds a lock: collecting them releases it.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        ' This is a separate connection to the registration file. The UPDATE below has no WHERE
        ' clause, so it writes the code into every Business row.
        Using cn As New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & AppDatabase.GetAppPath() & "\Data\MaintenWORKS.sdf")
            cn.Open()
            Dim cmd As New System.Data.SqlServerCe.SqlCeCommand("UPDATE Business SET RegCode = @code", cn)
            cmd.Parameters.AddWithValue("@code", code)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Test>
    Public Sub NotActivatedCopyShowsTheDialogAndRefusesAWrongSerial()
        Dim reg As New Registration
        Dim shownId As String = Nothing
        Dim err = RegPlantDriven(reg, Sub()
                                          shownId = Ctl(reg, "InstallID").Text
                                          For Each box In {"TextBox2", "TextBox3", "TextBox4", "TextBox5"}
                                              Ctl(reg, box).Text = "ZZZZ"
                                          Next
                                          CType(Ctl(reg, "OK_Button"), Button).PerformClick()
                                      End Sub)
        Assert.That(err, [Is].False)
        ' The installation ID must be digit groups joined by hyphens. For example, "123-45-6789"
        ' matches, while a single group such as "12345" does not.
        Assert.That(shownId, Does.Match("^(\d+-)+\d+$"))
        Assert.That(reg.DialogResult, [Is].EqualTo(DialogResult.No))
        Assert.That(AppDatabase.x, [Is].False)
        Assert.That(TestDialogs.Seen, [Is].Empty)
    End Sub

    <Test>
    Public Sub CancelEndsWithNo()
        Dim reg As New Registration
        Dim err = RegPlantDriven(reg, Sub() CType(Ctl(reg, "Cancel_Button"), Button).PerformClick())
        Assert.That(err, [Is].False)
        Assert.That(reg.DialogResult, [Is].EqualTo(DialogResult.No))
        Assert.That(AppDatabase.x, [Is].False)
    End Sub

    <Test>
    Public Sub StoredCodeThatDoesNotMatchIsRefused()
        ' The code is stored before the Registration is constructed, because the constructor
        ' itself checks it. The check shows the error message at once, answered OK by the queued
        ' answer.
        StoreRegCode("ZZZZZZZZZZZZZZZZ")
        Try
            TestDialogs.Answer(DialogResult.OK)
            Dim reg As New Registration
            Assert.That(TestDialogs.Seen, [Is].EqualTo({Resources.GetValue(ResourceName.ERRORE) & "|" & Resources.GetValue(ResourceName.MSGSNINVALID)}))
            Assert.That(AppDatabase.x, [Is].False)
            Dim shown As Boolean = False
            RegPlantDriven(reg, Sub()
                                    shown = True
                                    CType(Ctl(reg, "Cancel_Button"), Button).PerformClick()
                                End Sub)
            Assert.That(shown, [Is].True)
        Finally
            ' The empty code is written back so later tests start with no stored code. CnMain is
            ' closed before StoreRegCode runs.
            AppDatabase.CnMain.Close()
            StoreRegCode("")
        End Try
    End Sub

    <Test>
    Public Sub ActivationLanguageButtonsSwitchTexts()
        Dim reg As New Registration
        ' Show opens the form non-modally, so the buttons can be clicked directly without a timer.
        reg.Show()
        Dim instructions = Ctl(reg, "LInstr")
        Dim italian = instructions.Text
        CType(Ctl(reg, "Button4"), Button).PerformClick()
        Assert.That(Threading.Thread.CurrentThread.CurrentUICulture.Name, [Is].EqualTo("en-US"))
        ' The expected text is the resource with its activation-code placeholder removed, which is
        ' how the dialog shows it.
        Assert.That(instructions.Text, [Is].EqualTo(Resources.GetValue(ResourceName.ACTIVINSTRUCTIONS).Replace("{%actcode}", "")))
        Assert.That(instructions.Text, [Is].Not.EqualTo(italian))
        Assert.That(reg.Text, [Is].EqualTo(Resources.GetValue(ResourceName.ACTIVATION)))
        CType(Ctl(reg, "Button3"), Button).PerformClick()
        Assert.That(instructions.Text, [Is].EqualTo(italian))
    End Sub

    Private Shared Function ShowChooser() As PlantLoad
        ' x and RegResult are set as a passed check leaves them. The chooser is then shown
        ' non-modally so its grid can be read.
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        Dim chooser As New PlantLoad
        chooser.Show()
        Return chooser
    End Function

    ' First start behind a successful check: the list comes from the main database (Manutenzione.sdf),
    ' not from the registration data that the Registration constructor opened.
    <Test>
    Public Sub ChooserListsThePlantsAtFirstStart()
        ' Clearing before and after the test means the grid can hold only the two plants made
        ' here.
        TestDatabase.Clear()
        Try
            TestDatabase.NewPlant("First plant")
            TestDatabase.NewPlant("Second plant")
            ' NewPlant leaves PlantNum on the last plant it made. Zero restores the state of a
            ' first start.
            AppDatabase.PlantNum = 0
            Dim grid = CType(Ctl(ShowChooser(), "PlantDGV"), DataGridView)
            ' Column 1 holds the plant name, and the rows are expected in the order the plants
            ' were created.
            Assert.That(grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)), [Is].EqualTo({"First plant", "Second plant"}))
            Assert.That(TestDialogs.Seen, [Is].Empty)
        Finally
            TestDatabase.Clear()
        End Try
    End Sub
End Class
