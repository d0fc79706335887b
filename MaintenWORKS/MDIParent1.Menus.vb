' Menu and toolbar handlers for the MDI parent form. They create a new plant, open a plant, show
' or hide the toolbar and status bar, arrange or close the MDI children, and exit the application.
' Plant creation reads the next plant number from the main database on CnMain and writes a row for
' the new plant there. It then copies a database file under the startup folder to a file named
' after that number and runs a second statement on Cnn after Collegamento(counter). Opening a
' plant depends on shared state: the x flag, the PlantNum of the loaded plant, and the PlantLoad
' dialog's result.
Imports System.Data.SqlServerCe
Imports System.Data
Imports MaintenWORKS.Resources
Imports System.IO
Imports AppAssets
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so that handlers in this partial class can bind to their
    ''' events through Handles clauses.
    ''' </summary>
    Friend WithEvents SummaryColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents SideSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents MachineStateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MachineStatesButton As System.Windows.Forms.Button
    Friend WithEvents FieldLabel1 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel2 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel3 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel4 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel5 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel6 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel7 As System.Windows.Forms.Label
    Friend WithEvents StateNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents FieldLabel8 As System.Windows.Forms.Label
    Friend WithEvents SundayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents InputBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox3 As System.Windows.Forms.TextBox
    Friend WithEvents FieldLabel9 As System.Windows.Forms.Label
    Friend WithEvents SaturdayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FridayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ThursdayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents WednesdayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TuesdayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MondayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FieldLabel10 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel11 As System.Windows.Forms.Label
    Friend WithEvents StateDateBox As System.Windows.Forms.TextBox
    Friend WithEvents StateNameBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldLabel12 As System.Windows.Forms.Label
    Friend WithEvents DetailColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuItem110 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MachineDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents InputBox6 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox7 As System.Windows.Forms.TextBox
    Friend WithEvents FieldLabel13 As System.Windows.Forms.Label
    Friend WithEvents InputBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ManufacturerBox As TBoxButton.TBoxButton
    Friend WithEvents FilterBox As TBoxButton.TBoxButton
    Friend WithEvents FieldLabel14 As System.Windows.Forms.Label
    Friend WithEvents FieldLabel15 As System.Windows.Forms.Label
    Friend WithEvents MenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents AddSpareButton As System.Windows.Forms.Button
    Friend WithEvents RemoveSpareButton As System.Windows.Forms.Button
    Friend WithEvents SparesGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PreventiveSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents RemovePreventiveButton As System.Windows.Forms.Button
    Friend WithEvents AddPreventiveButton As System.Windows.Forms.Button
    Friend WithEvents PreventiveGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ReportColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuItem62 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The steps run in a fixed order: confirm, read the highest existing number, ask for a name,
    ''' insert into the main database, copy the file, then run the statement on Cnn. A No answer or
    ''' an empty name stops the process before anything is written.
    ''' </summary>
    Private Sub CreatePlant(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click, ToolButton4.Click, MenuItem6.Click
        Dim Query As New SqlCeCommand
        Dim dbfrom, CopyTo, value As String
        Dim risp, counter, Programma As Integer

        Dim DatiNumPlant As SqlCeDataReader

        risp = MsgBox(Resources.GetValue(ResourceName.NEWPLANTQ), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))

        If risp = vbNo Then Exit Sub

        ' ExecuteReader needs an open connection, so MainConnect is called before the query runs
        ' on CnMain.
        MainConnect()

        Query.Connection = CnMain

        Query.CommandText = StringTable.GetString(53816)

        DatiNumPlant = Query.ExecuteReader

        ' The new number is the first column plus one: a value of 7 gives plant 8. If there is no
        ' row, or the value is null (as an aggregate returns over an empty table), numbering
        ' starts at 1.
        If DatiNumPlant.Read AndAlso Not IsDBNull(DatiNumPlant.Item(0)) Then
            counter = DatiNumPlant.Item(0) + 1
        Else
            counter = 1
        End If
        ' The reader is closed before the same command is reused for ExecuteNonQuery on the same
        ' connection.
        DatiNumPlant.Close()

        ' InputBox returns an empty string on Cancel: then, as for an empty name, nothing is
        ' created.
        value = InputBox(Resources.GetValue(ResourceName.PLANTNAMEQ), Resources.GetValue(ResourceName.USERINPUT))
        ' CnMain is closed on this early exit as well, so the connection opened above is not left
        ' open.
        If value = "" Then
            CnMain.Close()
            Exit Sub
        End If

        ' Single quotes in the name are doubled so that a name such as O'Brien stays inside the
        ' SQL string literal instead of ending it.
        Query.CommandText = StringTable.GetString(53867) & counter.ToString & StringTable.GetString(12564) & value.Replace("'", "''") & StringTable.GetString(12571)

        Query.ExecuteNonQuery()
        CnMain.Close()

        dbfrom = Application.StartupPath & StringTable.GetString(53958)

        ' The target file name includes the counter, so each plant number gets its own copy of the
        ' source file.
        CopyTo = Application.StartupPath & StringTable.GetString(1989) & counter.ToString & StringTable.GetString(1994)

        ' The two-argument File.Copy does not overwrite, so a target file that already exists
        ' raises an exception here, after the row has already been inserted through CnMain.
        System.IO.File.Copy(dbfrom, CopyTo)


        ' Collegamento receives the new plant number. The next command runs on Cnn, which is
        ' closed once it finishes.
        Collegamento(counter)

        Query.Connection = Cnn

        ' The same quote doubling is applied here, so the name is written the same way in both
        ' statements.
        Query.CommandText = StringTable.GetString(53973) & counter & StringTable.GetString(12564) & value.Replace("'", "''") & StringTable.GetString(54078)

        Programma = Query.ExecuteNonQuery()
        Cnn.Close()

        ' The confirmation message ends with the new plant number so the user can see which number
        ' was assigned.
        MsgBox(Resources.GetValue(ResourceName.MSGDBCREATEDOK) & StringTable.GetString(54085) & counter, MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
    End Sub


    ''' <summary>
    ''' Nothing happens while x is False. If PlantNum is nonzero, a plant is already loaded and the
    ''' user must first agree to leave it.
    ''' </summary>
    Private Sub OpenPlant(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click, ToolButton5.Click

        Dim g As PlantLoad

        If x = False Then Exit Sub

        If PlantNum <> 0 Then

            Dim risp As Integer = MsgBox(Resources.GetValue(ResourceName.MSGQQUITPLANT), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If risp = vbNo Then Exit Sub

        End If

        g = New PlantLoad

        ' This form stays hidden while the PlantLoad dialog is modal. It becomes visible again
        ' only if the dialog returns something other than OK.
        Me.Visible = False


        ' An OK result closes this parent form, instead of showing it again.
        If g.ShowDialog = DialogResult.OK Then
            Close()

        Else : Me.Visible = True

        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here.
        g.Close()
        g.Dispose()
    End Sub


    Private Sub ExportToFile(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim saveFileDialog1 As New SaveFileDialog
        saveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveFileDialog1.Filter = StringTable.GetString(54096)
        If saveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim strFileName As String = saveFileDialog1.FileName


        End If
    End Sub
    Private Sub ExitApplication(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click

        ' Application.Exit closes every open form and ends the message loop, so child windows
        ' close with it.
        Application.Exit()


    End Sub


    Private Sub ToggleToolbar(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        ' The toolbar's visibility follows the menu item's Checked state as it stands when the
        ' click is handled.
        ToolStrip1.Visible = MenuItem17.Checked

    End Sub


    Private Sub ToggleStatusBar(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        ' This works the same way as the toolbar toggle: the status bar is shown exactly when
        ' MenuItem18 is checked.
        StatusStrip1.Visible = MenuItem18.Checked
    End Sub


    Private Sub ArrangeCascade(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem8.Click

        ' LayoutMdi rearranges only this form's MDI children, not any other top-level windows.
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub ArrangeTileVertical(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem9.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub ArrangeTileHorizontal(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem10.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIcons(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem4.Click

        ' ArrangeIcons moves only minimized children. Children that are open keep their positions.
        Me.LayoutMdi(MdiLayout.ArrangeIcons)

    End Sub

    Private Sub CloseAllChildren(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem5.Click
        Dim frmChild As Form
        ' MdiChildren returns an array, so closing a child inside the loop does not change the
        ' sequence being walked. A child that cancels its own closing stays open.
        For Each frmChild In Me.MdiChildren
            frmChild.Close()
        Next frmChild
    End Sub


End Class
