' Lists plants from the main database in a grid and lets the user either open one or create a new
' one that gets its own database file. On load, MainConnect opens CnMain and, while PlantNum is 0,
' registration runs first. PopulateGrid then fills the shared adapter, dataset and binding source
' fields that feed the grid. Creating a plant picks the next point number, copies a template .sdf
' to maint_DB_N.sdf and inserts the plant row in the main database. It then reloads the grid,
' opens the new file through PlantDbconnect and writes the plant row there too.
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Globalization
Imports System.Threading
Public Class PlantLoad
    Dim BindingSource1 As New BindingSource
    Dim Dataadapter1 As New SqlCeDataAdapter
    Dim Datatable1 As New DataTable
    ''' <summary>
    ''' Dataset1 keeps its "PLANT" table between fills, and each Fill adds rows to it, so the table
    ''' must be cleared before a reload or the grid would show every plant twice.
    ''' </summary>
    Dim Dataset1 As New DataSet

    Private Sub PlantLoad_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim CmdLc As New SqlCeCommand
        Dim DA1 As New SqlCeDataAdapter
        Dim DR As DialogResult = Nothing
        Dim Reg As Object = Nothing

        Try
            ' When the main connection fails, loading stops before the grid is filled or
            ' configured.
            If MainConnect() = False Then Exit Sub
            ' The registration path runs only while PlantNum is 0.
            If PlantNum = 0 Then

                Thread.Sleep(TempoAttesaSplash)
                Try
                    Reg = New Registration
                Catch ex As Exception
                    MessageBox.Show(ex.Message & vbCrLf & ex.TargetSite.ToString & vbCrLf & Convert.ToString(ex.InnerException) & vbCrLf & ex.GetType.ToString & vbCrLf & ex.Data.ToString, _
                       "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Application.Exit()
                End Try
                ' When RegPlant is True, the application ends here instead of listing plants.
                If Reg.RegPlant = True Then
                    Application.Exit()
                    Exit Sub
                End If
                ' When the flag tested here is True, the result counts as Yes and the registration
                ' dialog's own result is ignored.
                If x = True Then
                    RegResult = DialogResult.Yes
                Else
                    RegResult = Reg.DialogResult
                End If
                ' Registration pointed CnMain at MaintenWORKS.sdf; the plants are listed from Manutenzione.sdf.
                If MainConnect() = False Then Exit Sub
            End If
            ' The splash screen runs on its own thread, so its Dispose is marshalled there through
            ' Invoke before the process ends with exit code 1.
            If RegResult = DialogResult.No Then
                If My.Application.SplashScreen IsNot Nothing Then
                    Dim stop_splash As New StartupCallback(AddressOf My.Application.SplashScreen.Dispose)
                    Dim bg = My.Application.SplashScreen.Invoke(stop_splash)
                End If

                System.Environment.Exit(1)
            End If

            ' The id comes first and becomes column 0 ("N"), and the alias makes the name column
            ' 1, which both the header setup and ApplyTexts rely on.
            StrSQL = "select Plant.id,Plant.name as 'descrizione' FROM Plant"
            PopulateGrid(StrSQL)
            ' Bound once the BindingSource holds the table: Mono's grid makes no columns for a
            ' data source set on the BindingSource after the binding.
            PlantDataGrid.DataSource = BindingSource1
            With PlantDataGrid
                .Columns(0).HeaderText = "N"
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.ColumnHeader
                .Columns(1).HeaderText = Resources.GetValue(ResourceName.DESCRIZIONE)
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End With
            ' The main connection is closed after loading, and BtnPlantNEW_Click reopens it
            ' through MainConnect.
            CnMain.Close()
            ' With no rows, CurrentRow would be Nothing when Open is clicked, so the button is
            ' disabled.
            If PlantDataGrid.RowCount = 0 Then
                OpenButton.Enabled = False
            End If

        Catch ex As Exception
            Dim dr2 As DialogResult
            dr2 = MessageBox.Show(ex.Message & vbCrLf & ex.TargetSite.ToString & vbCrLf & Convert.ToString(ex.InnerException) & vbCrLf & ex.GetType.ToString & vbCrLf & ex.Data.ToString, _
               "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub PopulateGrid(sql As String)
        Try
            ' A new adapter is built on CnMain on every call, while the dataset and binding source
            ' stay the same objects across calls.
            Dataadapter1 = New SqlCeDataAdapter(sql, CnMain)
            Dim CommandBuilder1 As New SqlCeCommandBuilder(Dataadapter1)
            Dataadapter1.Fill(Dataset1, "PLANT")
            Datatable1 = Dataset1.Tables("PLANT")

            BindingSource1.DataSource = Datatable1
            PlantDataGrid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCellsExceptHeader)
        Catch ex As SqlCeException
            Dim dr2 As DialogResult
            dr2 = MessageBox.Show(Resources.GetValue(ResourceName.CONNECTERROR))
        End Try
    End Sub


    Private Sub BtnPlantOpen_Click(sender As Object, e As EventArgs) Handles OpenButton.Click
        ' The value in column 0 (Plant.id) becomes the selected plant for the MDI window.
        PlantNum = PlantDataGrid.CurrentRow.Cells().Item(0).Value
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Dim MDI As New MaintenWORKS.MDIParent1
        Me.Hide()
        MDI.Show()
        ' When LoadError is 1, the MDI window failed to load, so this form comes back for another
        ' choice and the MDI window is discarded.
        If MDI.LoadError = 1 Then
            Me.Show()
            MDI.Close()
            MDI.Dispose()
        Else

            Me.Close()
            Me.Dispose()

        End If
    End Sub

    Private Sub BtnPlantNEW_Click(sender As Object, e As EventArgs) Handles NewButton.Click
        Dim CmdLc As New SqlCeCommand
        Dim sourceDB As String, MaxPoint As Object, NewPlantNum As Integer
        Dim outFile As String, KeepOldDB As Boolean = False
        Dim DBNuovo As String, NewPlantName As String

        Dim result = MsgBox(Resources.GetValue(ResourceName.NEWPLANTQ), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
        If result = MsgBoxResult.No Then Exit Sub

        Dim newconnect As Boolean = MainConnect()
        CmdLc.Connection = CnMain


        ' MAX(point) is DBNull on an empty table, which gives plant 1. With points up to 3, the
        ' new plant is 4.
        CmdLc.CommandText = "select MAX(point) from Plant"
        MaxPoint = CmdLc.ExecuteScalar
        If IsDBNull(MaxPoint) Then
            NewPlantNum = 1
        Else
            NewPlantNum = CInt(MaxPoint) + 1

        End If


        Me.Visible = False
        NewPlantName = InputBox(Resources.GetValue(ResourceName.PLANTNAMEQ), Resources.GetValue(ResourceName.USERINPUT))
        ' InputBox gives an empty string on Cancel: then, as for an empty name, nothing is created.
        If NewPlantName = "" Then
            CnMain.Close()
            Me.Visible = True
            Exit Sub
        End If

        ' For plant 4, the template maint_DB_1000.sdf is copied to maint_DB_4.sdf in the
        ' application folder.
        sourceDB = GetAppPath() & "\maint_DB_1000.sdf"
        DBNuovo = GetAppPath() & "\maint_DB_" & NewPlantNum.ToString & ".sdf"


        ' Yes keeps the existing file and only updates its name (KeepOldDB True). No moves it to
        ' .sdf_redeleted and puts a template copy in its place.
        If File.Exists(DBNuovo) Then

            result = MsgBox(Resources.GetValue(ResourceName.MSGDBEXISTS) & "maint_DB_" & NewPlantNum.ToString & _
                            ".sdf, deve essere cancallato prima di poter creare un nuovo archivio" & vbCrLf & Resources.GetValue(ResourceName.MSGQDBCONNECT), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If result = MsgBoxResult.Yes Then
                Dim reply As MsgBoxResult = MsgBox(Resources.GetValue(ResourceName.MSGDBCONNOK), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
                KeepOldDB = True
            Else
                Dim reply As MsgBoxResult = MsgBox(Resources.GetValue(ResourceName.MSGDBEXREN) & "maint_DB_" & NewPlantNum.ToString & ".sdf_redeleted", MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
                outFile = GetAppPath() & "\maint_DB_" & NewPlantNum.ToString & ".sdf_redeleted"

                ' File.Copy here does not overwrite, so an existing backup aborts the creation
                ' before any file is touched.
                If File.Exists(outFile) Then
                    Dim responser As MsgBoxResult = MsgBox(Resources.GetValue(ResourceName.BACKUPFILE) & "maint_DB_" & NewPlantNum.ToString & _
                                                           ".sdf_redeleted " & Resources.GetValue(ResourceName.EXISTS) & vbCrLf & _
                                                           Resources.GetValue(ResourceName.MOVEORDELETE) & vbCrLf & Resources.GetValue(ResourceName.REPEATDBCREATE), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))

                    CnMain.Close()
                    Me.Visible = True
                    Exit Sub
                End If

                ' The order matters: the old file is backed up, then removed, then replaced with
                ' the template.
                File.Copy(DBNuovo, outFile)
                File.Delete(DBNuovo)
                File.Copy(sourceDB, DBNuovo)
            End If
        Else
            File.Copy(sourceDB, DBNuovo)
        End If


        ' The point is a computed integer concatenated into the SQL, while the user-typed name
        ' goes in as a parameter.
        CmdLc.CommandText = "INSERT INTO Plant(point, name) VALUES(" & NewPlantNum.ToString & ", @name)"
        CmdLc.Parameters.AddWithValue("@name", NewPlantName)
        CmdLc.ExecuteNonQuery()

        ' Clearing first stops the Fill in PopulateGrid from appending a second copy of the
        ' existing rows.
        Dataset1.Tables("PLANT").Clear()


        StrSQL = "select Plant.id,Plant.name as 'descrizione' FROM Plant"

        PopulateGrid(StrSQL)
        OpenButton.Enabled = True
        Me.Visible = True

        CnMain.Close()

        ' This sets PercorsoSdf and Cnn to the new plant's own database file.
        Dim plantConnect As Boolean = PlantDbconnect(NewPlantNum)


        CmdLc.Connection = Cnn

        ' A fresh template copy gets a new Plant row whose id equals the plant number, while a
        ' kept file has its existing row renamed. Both statements reuse the @name parameter still
        ' held by CmdLc from the main insert.
        If KeepOldDB = False Then

            CmdLc.CommandText = "INSERT INTO Plant(id, name) VALUES(" & NewPlantNum & ", @name)"

            Dim CrPlantID As Integer = CmdLc.ExecuteNonQuery()
        Else
            CmdLc.CommandText = "Update Plant set name = @name WHERE Id = " & NewPlantNum.ToString & ""

            Dim CrPlantID As Integer = CmdLc.ExecuteNonQuery()
        End If
        Cnn.Close()
    End Sub

    Private Function PlantDbconnect(PlantN As Integer) As Boolean
        ' PercorsoSdf is assigned before the open attempt, so after a failure it still names the
        ' missing file shown in the message.
        PercorsoSdf = GetAppPath() & "\maint_DB_" & PlantN & ".sdf"
        Cnn = New SqlCeConnection("Data Source=" & PercorsoSdf & ";")
        Try
            Cnn.Open()
        Catch ex As Exception
            Dim reply As MsgBoxResult = MsgBox(Resources.GetValue(ResourceName.MSGDBMISSING) & Resources.GetValue(ResourceName.DBPATH) & ": " & PercorsoSdf, MsgBoxStyle.Exclamation, Resources.GetValue(ResourceName.ERRORE))
            Return False
        End Try
        Return True
    End Function

    Private Sub FirstLanguageButton_Click(sender As Object, e As EventArgs) Handles FirstLanguageButton.Click
        ' Sets the UI culture on the current thread and then refreshes the form title and the
        ' description column header.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("it-IT")
        ApplyTexts()
    End Sub

    Private Sub SecondLanguageButton_Click(sender As Object, e As EventArgs) Handles SecondLanguageButton.Click
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("en-US")
        ApplyTexts()
    End Sub

    ''' <summary>
    ''' Builds a ComponentResourceManager for PlantLoad and applies the resources stored under each
    ''' top-level control's name for the given culture. Nested child controls are not visited.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal lang As String)
        For Each c As Control In Me.Controls
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlantLoad))
            resources.ApplyResources(c, c.Name, New CultureInfo(lang))
        Next c
    End Sub

    Private Sub ApplyTexts()
        Me.Text = Resources.GetValue(ResourceName.FTSELPLANT)
        PlantDataGrid.Columns(1).HeaderText = Resources.GetValue(ResourceName.DESCRIZIONE)
    End Sub

    ''' <summary>
    ''' Has the same parameterless shape as Dispose, so the splash screen's Dispose can be passed to
    ''' Invoke on the splash thread.
    ''' </summary>
    Private Delegate Sub StartupCallback()
End Class
