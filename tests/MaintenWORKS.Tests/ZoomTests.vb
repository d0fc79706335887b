''' <summary>
''' The lookup dialog Zoom, opened by the "..." of the spare-part register's fields (frmRicambi) on
''' a fresh plant opened behind the licence check.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ZoomTests

    <SetUp>
    Public Sub SetUp()
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        TestDialogs.Answer()
        TestDatabase.NewPlant()
        Sql("INSERT INTO marche(mark_id, mark_desc) VALUES (1, 'Bosch'), (2, 'SKF')")
        Sql("INSERT INTO categorie(Cat_id, Cat_desc) VALUES (1, 'Cuscinetti'), (2, 'Filtri')")
        Sql("INSERT INTO Fornitori(for_id, for_desc) VALUES (1, 'Alfa'), (2, 'Beta')")
    End Sub

    <TearDown>
    Public Sub TearDown()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        StopWaiting()
        TestDatabase.Clear()
    End Sub

    Friend Shared Function Sql(ByVal text As String) As Object
        Return New SqlServerCe.SqlCeCommand(text, AppDatabase.Cnn).ExecuteScalar()
    End Function

    Friend Shared Function Ctl(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True).Single
    End Function

    ''' <summary>
    ''' Runs answer on the first visible form of type T as soon as it shows, from inside the modal
    ''' loop of the code under test. Whatever answer throws is kept and thrown again by Check.
    ''' </summary>
    Friend Shared Sub WhenShown(Of T As Form)(ByVal answer As Action(Of T))
        Dim tm As New Timer With {.Interval = 50}
        Waiting.Add(tm)
        AddHandler tm.Tick, Sub()
                                Dim f = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                If f Is Nothing Then Return
                                tm.Dispose()
                                Try
                                    answer(f)
                                Catch ex As Exception
                                    Failure = ex
                                    f.Close()
                                End Try
                            End Sub
        tm.Start()
    End Sub

    Friend Shared Failure As Exception
    Private Shared ReadOnly Waiting As New List(Of Timer)

    ''' <summary>Drops the answers that no dialog took, so that they do not reach the next test.</summary>
    Friend Shared Sub StopWaiting()
        For Each tm In Waiting
            tm.Dispose()
        Next
        Waiting.Clear()
        Failure = Nothing
    End Sub

    Friend Shared Sub Check()
        Dim ex = Failure
        Failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("While the dialog was open", ex)
    End Sub

    ''' <summary>Picks the grid row whose ID is id, then presses the dialog's button.</summary>
    Private Shared Sub Answer(ByVal id As Integer, ByVal button As String)
        WhenShown(Of Zoom)(Sub(z)
                               z.DG1.CurrentCell = z.DG1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id).Cells(0)
                               Press(z, button)
                           End Sub)
    End Sub

    Friend Shared Sub Press(ByVal f As Form, ByVal button As String)
        CType(Ctl(f, button), Button).PerformClick()
    End Sub

    ''' <summary>Presses the "..." of one of the register's fields, as the user clicks it.</summary>
    Private Shared Sub Lookup(ByVal f As frmRicambi, ByVal field As String)
        CType(Ctl(f, field), TBoxButton.TBoxButton).PressioneTasto()
        Check()
    End Sub

    <Test>
    Public Sub APickedRowComesBackIntoTheFieldWithItsDescription()
        Dim f As New frmRicambi
        Answer(2, "PickButton")
        Lookup(f, "UnitTextBoxButton")
        Assert.That(Ctl(f, "UnitTextBoxButton").Text, [Is].EqualTo("2"))
        Assert.That(Ctl(f, "UnitDescTextBox").Text, [Is].EqualTo("SKF"))

        Answer(2, "PickButton")
        Lookup(f, "CategoryTextBoxButton")
        Assert.That(Ctl(f, "CategoryTextBoxButton").Text, [Is].EqualTo("2"))
        Assert.That(Ctl(f, "CategLabel").Text, [Is].EqualTo("Filtri"))

        Answer(1, "PickButton")
        Lookup(f, "MarcaTextBoxButton")
        Assert.That(Ctl(f, "MarcaTextBoxButton").Text, [Is].EqualTo("1"))
        Assert.That(Ctl(f, "MarcaLabel").Text, [Is].EqualTo("Alfa"))

        Answer(2, "PickButton")
        Lookup(f, "SupplierIdTextBoxButton")
        Assert.That(Ctl(f, "SupplierIdTextBoxButton").Text, [Is].EqualTo("2"))
        Assert.That(Ctl(f, "SupplierNameTextBox").Text, [Is].EqualTo("Beta"))
        f.Dispose()
    End Sub

    <Test>
    Public Sub CancelLeavesTheFieldAsItWas()
        Dim f As New frmRicambi
        Ctl(f, "CategoryTextBoxButton").Text = "1"
        Ctl(f, "CategLabel").Text = "Cuscinetti"
        Answer(2, "ExitButton")
        Lookup(f, "CategoryTextBoxButton")
        Assert.That(Ctl(f, "CategoryTextBoxButton").Text, [Is].EqualTo("1"))
        Assert.That(Ctl(f, "CategLabel").Text, [Is].EqualTo("Cuscinetti"))
        f.Dispose()
    End Sub

    ' The unit field names "FrmMarche", which no class of the program is: there the button opens
    ' nothing and the lookup goes on.
    <Test>
    Public Sub TheEditButtonOpensTheNamedFormWhereItExists()
        Dim f As New frmRicambi
        WhenShown(Of Zoom)(Sub(z)
                               Press(z, "EditButton")
                               Press(z, "PickButton")
                           End Sub)
        Lookup(f, "UnitTextBoxButton")
        Assert.That(Ctl(f, "UnitTextBoxButton").Text, [Is].EqualTo("1"))

        Dim suppliers As Integer = -1
        WhenShown(Of frmFornitori)(Sub(s)
                                       Dim nav = s.Controls.OfType(Of BindingNavigator).Single
                                       suppliers = nav.BindingSource.Count
                                       nav.Items("ExitButton").PerformClick()
                                   End Sub)
        WhenShown(Of Zoom)(Sub(z)
                               Press(z, "EditButton")
                               Press(z, "ExitButton")
                           End Sub)
        Lookup(f, "MarcaTextBoxButton")
        Assert.That(suppliers, [Is].EqualTo(2))
        Assert.That(Ctl(f, "MarcaTextBoxButton").Text, [Is].Empty)
        f.Dispose()
    End Sub
End Class
