''' <summary>
''' Lookup dialog: lists FieldID and FieldDesc of Bindtable. Picking a row answers Yes and leaves
''' it as the grid's current row, with the ID in cell 0 and the description in cell 1.
''' </summary>
Public Class Zoom

    Public Bindtable As String
    Public FieldID As String
    Public FieldDesc As String
    ''' <summary>Class name of the form that edits Bindtable, opened by EditButton.</summary>
    Public EditForm As String

    'Creo la DataTable di comodo
    Dim ZoomTable As New DataTable()

    Private Sub Zoom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Bindtable
        QueryDatabase()
        DG1.Columns(1).HeaderText = GetValue(ResourceName.DESCRIZIONE)
    End Sub

    Private Sub QueryDatabase()
        ' The table and the field names are identifiers, so they are written into the command.
        Dim DBAdapter As New SqlServerCe.SqlCeDataAdapter("SELECT " & FieldID & ", " & FieldDesc & " FROM " & Bindtable, Cnn)
        ZoomTable.Clear()
        DBAdapter.Fill(ZoomTable)
        DG1.DataSource = ZoomTable
    End Sub

    Private Sub PickButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PickButton.Click, DG1.CellDoubleClick
        ' Yes always comes with a current row, which the caller reads.
        If DG1.CurrentRow Is Nothing Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub EditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        ' A name with no form behind it gives Nothing, and the button does nothing.
        Dim f As Form = ObjectFinder.CreateForm(EditForm)
        If f Is Nothing Then Exit Sub
        f.ShowDialog()
        f.Dispose()
        ' The list is read again, so rows added or changed in the edit form show up here.
        QueryDatabase()
    End Sub

End Class
