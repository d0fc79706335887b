''' <summary>
''' The suppliers register (frmFornitori), on a fresh plant opened behind the licence check.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class SuppliersTests

    <SetUp>
    Public Sub SetUp()
        ' Each test gets a fresh plant holding three suppliers with ids 1, 2 and 12, opened with
        ' the state a passed licence check leaves.
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        TestDialogs.Answer()
        TestDatabase.NewPlant()
        ' Only Alfa has a web address and a mail address, which the double-click test relies on.
        ' The ids let the filter "1" match 1 and 12, and the filter "2" match 2 and 12.
        Sql("INSERT INTO Fornitori(for_id, for_desc, for_indir, for_web, for_refmec_email) VALUES " &
            "(1, 'Alfa', 'Via Roma 1', 'http://alfa.example', 'tec@alfa.example'), (2, 'Beta', 'Via Po 2', NULL, NULL), " &
            "(12, 'Gamma', 'Via Arno 12', NULL, NULL)")
    End Sub

    <TearDown>
    Public Sub TearDown()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        ' Clear closes the plant connection and deletes the plant files, so the next SetUp starts
        ' from an empty list.
        TestDatabase.Clear()
    End Sub

    Private Shared Function Sql(ByVal text As String) As Object
        ' The command runs on Cnn, the plant connection NewPlant leaves open. ExecuteScalar
        ' returns the first column of the first row.
        Return New SqlServerCe.SqlCeCommand(text, AppDatabase.Cnn).ExecuteScalar()
    End Function

    Private Shared Function Ctl(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True).Single
    End Function

    Private Shared Function Nav(ByVal f As Form) As BindingNavigator
        Return CType(Ctl(f, "RecordNavigator"), BindingNavigator)
    End Function

    Private Shared Sub Press(ByVal f As Form, ByVal button As String)
        ' The navigator item is looked up by name. If no item has that name, the lookup yields
        ' Nothing and the click fails.
        Nav(f).Items(button).PerformClick()
    End Sub

    ' The main window's menu item of that name, at any depth.
    Friend Shared Function MenuItem(ByVal main As Form, ByVal name As String) As ToolStripItem
        ' The search is breadth-first over every MenuStrip placed directly on the form. Each
        ' ToolStripMenuItem's drop-down items are queued, so any depth is reached, and the first
        ' match in breadth order wins. Other item kinds are checked by name but never descended
        ' into.
        Dim pending As New Queue(Of ToolStripItem)(main.Controls.OfType(Of MenuStrip).SelectMany(Function(m) m.Items.Cast(Of ToolStripItem)))
        While pending.Count > 0
            Dim item = pending.Dequeue()
            If item.Name = name Then Return item
            If TypeOf item Is ToolStripMenuItem Then
                For Each child As ToolStripItem In CType(item, ToolStripMenuItem).DropDownItems
                    pending.Enqueue(child)
                Next
            End If
        End While
        Throw New ArgumentException("No menu item " & name)
    End Function

    Private Shared Function OpenRegister() As frmFornitori
        ' The register is shown non-modally, so each test can drive it directly without a timer.
        Dim f As New frmFornitori
        f.Show()
        Return f
    End Function

    <Test>
    Public Sub MenuOpensTheRegisterOnTheStoredSuppliers()
        Dim main As New MDIParent1
        Dim item = MenuItem(main, "MenuItem25")
        Dim count As Integer = -1, address As String = Nothing
        ' The menu click does not return until the register closes. This timer reads the register
        ' from inside that wait, then presses Exit so PerformClick can return.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.OfType(Of frmFornitori).FirstOrDefault
                               If f Is Nothing OrElse Not f.Visible Then Return
                               t.Stop()
                               count = Nav(f).BindingSource.Count
                               address = Ctl(f, "IndTextBox").Text
                               Press(f, "ExitButton")
                           End Sub
        t.Start()
        item.PerformClick()
        t.Dispose()
        main.Dispose()
        ' All three stored suppliers are loaded, and the first row shown is Alfa, the lowest id.
        Assert.That(count, [Is].EqualTo(3))
        Assert.That(address, [Is].EqualTo("Via Roma 1"))
    End Sub

    <Test>
    Public Sub BrowsingMovesThroughTheSuppliersWithoutAskingWhenNothingChanged()
        Dim f = OpenRegister()
        ' Rows follow id order (Alfa, Beta, Gamma), so Last shows Gamma and Previous then shows
        ' Beta.
        Press(f, "MoveLastButton")
        Assert.That(Ctl(f, "DescTextBox").Text, [Is].EqualTo("Gamma"))
        Press(f, "MovePreviousButton")
        Assert.That(Ctl(f, "DescTextBox").Text, [Is].EqualTo("Beta"))
        Press(f, "MoveFirstButton")
        Assert.That(Ctl(f, "IndTextBox").Text, [Is].EqualTo("Via Roma 1"))
        Press(f, "MoveNextButton")
        Assert.That(Ctl(f, "DescTextBox").Text, [Is].EqualTo("Beta"))
        Assert.That(TestDialogs.Seen, [Is].Empty)
    End Sub

    <Test>
    Public Sub BrowsingAwayFromAChangedRowAsksToSave_YesSavesIt()
        Dim f = OpenRegister()
        Dim box = CType(Ctl(f, "DescTextBox"), TextBox)
        ' Setting Text in code leaves Modified false. Focusing the box and setting Modified makes
        ' the change look like a user's edit, which is what triggers the save question.
        f.ActiveControl = box
        box.Text = "Alfa Srl"
        box.Modified = True
        TestDialogs.Answer(DialogResult.Yes)
        Press(f, "MoveNextButton")
        ' Exactly one dialog appears, and it is the save question. Because Yes was answered, the
        ' new description is written before the form moves to Beta.
        Assert.That(TestDialogs.Seen.Single, Does.EndWith("|" & Resources.GetValue(ResourceName.MSGQSAVEMOD)))
        Assert.That(Sql("SELECT for_desc FROM Fornitori WHERE for_id = 1"), [Is].EqualTo("Alfa Srl"))
        Assert.That(Ctl(f, "DescTextBox").Text, [Is].EqualTo("Beta"))
    End Sub

    <Test>
    Public Sub AddEditAndSaveStoresTheNewSupplier()
        Dim f = OpenRegister()
        Press(f, "AddNewButton")
        ' The ids are 1, 2 and 12: the next one follows the largest.
        Assert.That(Ctl(f, "IdTextBox").Text, [Is].EqualTo("13"))
        Ctl(f, "DescTextBox").Text = "Delta"
        Ctl(f, "IndTextBox").Text = "Via Tevere 4"
        ' Saving a new supplier raises no dialog when the description is filled in and unique.
        Press(f, "SaveButton")
        Assert.That(Sql("SELECT for_desc || '/' || for_indir FROM Fornitori WHERE for_id = 13"), [Is].EqualTo("Delta/Via Tevere 4"))
        Assert.That(TestDialogs.Seen, [Is].Empty)
    End Sub

    <Test>
    Public Sub AfterASaveMovingOnAsksNothing()
        Dim f = OpenRegister()
        Press(f, "AddNewButton")
        Dim box = CType(Ctl(f, "DescTextBox"), TextBox)
        f.ActiveControl = box
        box.Text = "Delta"
        box.Modified = True
        Dim address = CType(Ctl(f, "IndTextBox"), TextBox)
        f.ActiveControl = address
        address.Text = "Via Tevere 4"
        address.Modified = True
        Press(f, "SaveButton")
        ' Focus returns to the edited box before moving. Because the save has cleared the changed
        ' state, no question appears.
        f.ActiveControl = box
        Press(f, "MoveFirstButton")
        Assert.That(TestDialogs.Seen, [Is].Empty)
        ' Exactly one matching row proves the new supplier was stored once, not once more on
        ' leaving it.
        Assert.That(Sql("SELECT COUNT(*) FROM Fornitori WHERE for_desc = 'Delta' AND for_indir = 'Via Tevere 4'"), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub DeleteAndSaveRemovesTheSupplier()
        Dim f = OpenRegister()
        Press(f, "MoveNextButton")
        ' Delete removes Beta from the binding source, and Save writes the deletion, leaving the
        ' other two suppliers.
        Press(f, "DeleteButton")
        Press(f, "SaveButton")
        Assert.That(Sql("SELECT COUNT(*) FROM Fornitori WHERE for_id = 2"), [Is].EqualTo(0))
        Assert.That(Sql("SELECT COUNT(*) FROM Fornitori"), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub FilterKeepsTheSuppliersWhoseIdHoldsTheTypedText()
        Dim f = OpenRegister()
        ' The filter matches ids that contain the typed text. "1" keeps ids 1 and 12; "2" keeps 2
        ' and 12, with Beta as the current row. An empty filter restores all three.
        Ctl(f, "FilterTextBox").Text = "1"
        Assert.That(Nav(f).BindingSource.Count, [Is].EqualTo(2))
        Ctl(f, "FilterTextBox").Text = "2"
        Assert.That(Nav(f).BindingSource.Count, [Is].EqualTo(2))
        Assert.That(Ctl(f, "DescTextBox").Text, [Is].EqualTo("Beta"))
        Ctl(f, "FilterTextBox").Text = ""
        Assert.That(Nav(f).BindingSource.Count, [Is].EqualTo(3))
    End Sub

    ' The address goes to Process.Start. Where no browser or mail program is installed (as on the
    ' test machine) that throws Win32Exception, which the handler does not catch; an empty box
    ' starts nothing.
    <Test>
    Public Sub DoubleClickOnTheWebAndMailAddressesHandsThemToTheSystem()
        Dim f = OpenRegister()
        Dim doubleClick = Function(box As String) As Boolean
                              ' OnDoubleClick is protected, so it is called through reflection.
                              ' Invoke wraps whatever the handler throws in
                              ' TargetInvocationException, and a Win32Exception inside it shows
                              ' the address reached Process.Start.
                              Dim raise = GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                              Try
                                  raise.Invoke(Ctl(f, box), New Object() {EventArgs.Empty})
                                  Return False
                              Catch ex As Reflection.TargetInvocationException When TypeOf ex.InnerException Is ComponentModel.Win32Exception
                                  Return True
                              End Try
                          End Function
        Assert.That(doubleClick("WebTextBox"), [Is].True)
        Assert.That(doubleClick("RefmecEmailTextBox"), [Is].True)
        Press(f, "MoveNextButton")
        ' Beta has neither address, so the handler starts nothing and nothing is thrown.
        Assert.That(doubleClick("WebTextBox"), [Is].False)
        Assert.That(doubleClick("RefmecEmailTextBox"), [Is].False)
    End Sub

    <Test>
    Public Sub ExitAnswersYesOnlyWhenSomethingWasSaved()
        Dim f = OpenRegister()
        Press(f, "ExitButton")
        ' Exit without any save ends with No. The form is closed before a second register is
        ' opened.
        Assert.That(f.DialogResult, [Is].EqualTo(DialogResult.No))
        f.Close()

        f = OpenRegister()
        ' Text is set without marking the box Modified, yet Save still stores the row, and Exit
        ' then answers Yes.
        Ctl(f, "DescTextBox").Text = "Alfa Srl"
        Press(f, "SaveButton")
        Press(f, "ExitButton")
        Assert.That(f.DialogResult, [Is].EqualTo(DialogResult.Yes))
    End Sub

    <Test>
    Public Sub AnEmptyOrDuplicateDescriptionIsRefused()
        Dim f = OpenRegister()
        ' Saving the new row with an empty description is refused, and so is a later save with
        ' "Beta", which already exists. Each refusal shows the same message, and the table still
        ' has three rows.
        Press(f, "AddNewButton")
        Press(f, "SaveButton")
        Ctl(f, "DescTextBox").Text = "Beta"
        Press(f, "SaveButton")
        Assert.That(TestDialogs.Seen, Has.Count.EqualTo(2).And.All.EndWith("|" & Resources.GetValue(ResourceName.MSGINSDESCSUPP)))
        Assert.That(Sql("SELECT COUNT(*) FROM Fornitori"), [Is].EqualTo(3))
    End Sub
End Class
