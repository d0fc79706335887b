''' <summary>
''' The date cells of the machine-state grid: a CalendarColumn edits its dates with the picker.
''' </summary>
<TestFixture, Apartment(System.Threading.ApartmentState.STA)>
Public Class MacStateTests

    ''' <summary>
    ''' One CalendarColumn, no new-row placeholder, hosted on a shown form so the grid can start an
    ''' editing control; each test closes that form in Finally.
    ''' </summary>
    Private Shared Function GridWithDates(ByVal ParamArray dates() As Object) As DataGridView
        Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False}
        grid.Columns.Add(New CalendarColumn With {.Name = "DateColumn"})
        For Each d As Object In dates
            grid.Rows.Add(New Object() {d})
        Next
        Dim host As New Form
        host.Controls.Add(grid)
        host.Show()
        Return grid
    End Function

    <Test>
    Public Sub EditingADateCell_ShowsThePickerOnTheCellDate_AndStoresTheDatePicked()
        Dim grid = GridWithDates(New Date(2020, 3, 5))
        Try
            grid.CurrentCell = grid(0, 0)
            Assert.That(grid.BeginEdit(True), [Is].True)
            Dim picker = TryCast(grid.EditingControl, AppAssets.CalendarEditingControl)
            Assert.That(picker, [Is].Not.Null)
            Assert.That(picker.Visible, [Is].True)
            Assert.That(picker.Value.Date, [Is].EqualTo(New Date(2020, 3, 5)))

            picker.Value = New Date(2021, 7, 9)
            Assert.That(grid.EndEdit(), [Is].True)
            Assert.That(grid(0, 0).Value, [Is].EqualTo(New Date(2021, 7, 9)))
            ' The stored Date of 9 July 2021 is shown day first.
            Assert.That(grid(0, 0).FormattedValue, [Is].EqualTo("09/07/2021"))
        Finally
            grid.FindForm().Close()
        End Try
    End Sub

    <Test>
    Public Sub EditingAnEmptyDateCell_OpensThePickerOnToday()
        ' The array becomes the whole ParamArray, giving one row whose cell is Nothing.
        Dim grid = GridWithDates(New Object() {Nothing})
        Try
            grid.CurrentCell = grid(0, 0)
            grid.BeginEdit(True)
            Dim picker = CType(grid.EditingControl, AppAssets.CalendarEditingControl)
            Assert.That(picker.Value.Date, [Is].EqualTo(Date.Today))
            ' Cancelling leaves the cell empty instead of storing today's date.
            grid.CancelEdit()
        Finally
            grid.FindForm().Close()
        End Try
    End Sub
End Class
