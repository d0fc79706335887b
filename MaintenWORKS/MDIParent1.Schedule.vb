' Covers the department, asset and preventive-plan actions of the main window and builds the grid
' of maintenance due dates. DeleteSelectedReparto removes a department's ancillary assets,
' register entries and assets in one transaction, and AggiornaDatiMacchina shows the record behind
' a tree node. AggScadenziario drives the schedule: for each machine of the plant and each linked
' plan, it takes the latest register entry as a start. MacWorkHours2 then counts the working hours
' since that start, using PreviousMacFuncState and ReadMacState for states, LoadWorkDays for work
' days and HourPassed2/HourPassed for hours. The due date comes from the ManDueDay argument or
' from FutureDateCompute. All queries share AppDatabase.Cnn, and most build their text in
' AppDatabase.StrSQL, while work-day arrays are indexed by DayOfWeek, Sunday being 0.
Imports System.Data.SqlServerCe

Partial Public Class MDIParent1
    Inherits Form

    ''' <summary>
    ''' Expects AssetTree.SelectedNode.Tag to hold a Reparto; the tree and the machine, department
    ''' and DataTable1 tables are reloaded only after a successful commit.
    ''' </summary>
    Private Sub DeleteSelectedReparto(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem222.Click
        ' Holds the last step reached, and the error message shows it: 1 ancillary delete, 2 asset
        ' read, 3 register deletes, 4 asset delete, 5 commit and reload.
        Dim passo As Integer = 0
        Dim NodoSelez As String = AssetTree.SelectedNode.Text()

        Dim risp As Integer = MsgBox(Resources.GetValue(ResourceName.MSGQCONFIRMDEL) & "'" & _
        Resources.GetValue(ResourceName.MSGASSETLOST), vbYesNo, Resources.GetValue(ResourceName.DOMANDA))
        ' Answering No leaves the database untouched, since the transaction is begun only after
        ' this check.
        If risp = vbNo Then Exit Sub
        ' begin a transaction in ReadCommitted isolation level
        Dim trans As SqlCeTransaction = AppDatabase.Cnn.BeginTransaction(IsolationLevel.ReadCommitted)

        Dim cmdAncillary As SqlCeCommand
        Dim cmdDeleteMac As SqlCeCommand
        Dim cmdAsset As SqlCeCommand
        Dim drAsset As SqlCeDataReader
        Dim Rep As Reparto

        ' perform all commands within a transaction
        Try

            passo = 1
            Rep = AssetTree.SelectedNode.Tag
            AppDatabase.StrSQL = "DELETE FROM ANCILLARYASSETS WHERE IdRep=" & Rep.IdRep & " AND PLANTNUM=" & AppDatabase.PlantNum

            cmdAncillary = New SqlCeCommand(AppDatabase.StrSQL, AppDatabase.Cnn, trans)
            Dim retrowsAss As Integer = cmdAncillary.ExecuteNonQuery()
            passo = 2

            ' The department's asset ids are read before the Macchine rows go at step 4, because
            ' each id is needed to find that asset's MANUTMACCHINA entries.
            AppDatabase.StrSQL = "SELECT IdAsset" & _
            " FROM Macchine AS M" & _
            " WHERE IdRep=" & Rep.IdRep & " AND PLANTNUM=" & AppDatabase.PlantNum & " "


            cmdAsset = New SqlCeCommand(AppDatabase.StrSQL, AppDatabase.Cnn)

            drAsset = cmdAsset.ExecuteReader
            passo = 3
            ' One command serves every asset; its text, connection and transaction are set again
            ' on each pass of the loop.
            cmdDeleteMac = New SqlCeCommand
            ' delete Assets
            While drAsset.Read

                AppDatabase.StrSQL = "DELETE FROM MANUTMACCHINA" & _
                " WHERE IDMac=" & drAsset(0) & " AND PlantNum=" & AppDatabase.PlantNum & " "

                cmdDeleteMac.CommandText = AppDatabase.StrSQL
                cmdDeleteMac.Connection = AppDatabase.Cnn
                cmdDeleteMac.Transaction = trans

                Dim retrowsMacMan As Integer = cmdDeleteMac.ExecuteNonQuery()
            End While
            ' The reader over Macchine is closed before the same rows are deleted below.
            drAsset.Close()
            passo = 4
            AppDatabase.StrSQL = "DELETE FROM Macchine WHERE IdRep=" & Rep.IdRep & " AND PLANTNUM=" & AppDatabase.PlantNum

            Dim cmdDelAsset As New SqlCeCommand(AppDatabase.StrSQL, AppDatabase.Cnn, trans)
            Dim retrowsAsset As Integer = cmdDelAsset.ExecuteNonQuery()
            passo = 5

            ' Commit runs only after all three deletes succeed, so an exception at any earlier
            ' step reaches the Catch and the rollback undoes every delete together.
            trans.Commit()

            ' update the form
            MachineTableAdapter.Fill(DataSet1.MACCHINE)
            DepartmentTableAdapter.Fill(DataSet1.Reparto)
            DataTable1TableAdapter.Fill(DataSet1.DataTable1)
            TreeUpdate()

        Catch excp As Exception ' roll back the transaction
            ' Undoes whatever deletes had already run in this transaction.
            trans.Rollback()

            Dim ris As MsgBoxResult = MsgBox(Resources.GetValue(ResourceName.MSGERRORDEL) & _
            "'" & Resources.GetValue(ResourceName.STEPNUM) & "'" & passo, vbCritical, Resources.GetValue(ResourceName.ERRORE))

        End Try

    End Sub
    ''' <summary>
    ''' Chooses the tab and binding-source filters from the type of nodo.Tag: Macchine opens tab 2,
    ''' Reparto tab 1, Stabilimento tab 0. A Macchine tag is ignored while
    ''' AppDatabase.InserimentoMacchina is True, and any other tag changes nothing.
    ''' </summary>
    Public Sub AggiornaDatiMacchina(ByVal nodo As TreeNode)
        If TypeOf nodo.Tag Is Macchine And AppDatabase.InserimentoMacchina = False Then
            Dim mac As Macchine = nodo.Tag


            MainTabs.SelectTab(2)
            MachineBindingSource.Filter = "mac_id=" & mac.IdMac & " AND mac_stab=" & AppDatabase.PlantNum
            MaintenanceExecutionBindingSource.Filter = "IdMac=" & mac.IdMac.ToString
            ' These filters and the manufacturer description read the text of MachineCodeBox,
            ' FilterBox and ManufacturerBox rather than mac, so they use whatever those boxes show
            ' after the machine filter above.
            DataTable1BindingSource.Filter = "ricmac_mac_id=" & MachineCodeBox.Text
            PreventiveMaintenanceBindingSource.Filter = "manmac_mac_id=" & MachineCodeBox.Text
            ' With FilterBox empty, SpareBindingSource keeps its previous filter.
            If FilterBox.Text <> "" Then SpareBindingSource.Filter = "IdTipoOrdine=" & FilterBox.Text


            FieldLabel14.Text = AppDatabase.DescCostruttore(ManufacturerBox.Text)

            LastMacStateUpdate()


        End If

        If TypeOf nodo.Tag Is Reparto Then
            Dim Rep As Reparto = nodo.Tag
            MainTabs.SelectTab(1)
            DepartmentBindingSource.Filter = "Rep_id=" & Rep.IdRep & " AND Rep_stab=" & AppDatabase.PlantNum

        End If
        If TypeOf nodo.Tag Is Stabilimento Then
            MainTabs.SelectTab(0)
        End If

    End Sub
    ''' <summary>
    ''' State receives LastMacFuncState's first ByRef argument, the daily hours (ProdUscita), while
    ''' the returned status is discarded. So nonzero daily hours select the work display, with work
    ''' days loaded from Snum. With no entry, State stays 0 and data stays the default Date.
    ''' </summary>
    Public Sub LastMacStateUpdate()

        Dim data As DateTime
        Dim State As Integer, Snum As Integer
        ' Eight slots, 0 to 7; LoadWorkDays fills 0 to 6 by DayOfWeek.
        Dim WDays(7) As Boolean
        With Me
            ' CInt fails when MachineCodeBox does not hold an integer.
            .LastMacFuncState(State, CInt(MachineCodeBox.Text), Snum, data)
            If State <> 0 Then
                StateNameBox.Text = Resources.GetValue(ResourceName.WORKSTATE)
                StateDateBox.Text = data.ToShortDateString
                StateNumberBox.Text = State.ToString
                LoadWorkDays(Snum, WDays)
                MondayCheck.Checked = WDays(DayOfWeek.Monday)
                TuesdayCheck.Checked = WDays(DayOfWeek.Tuesday)
                WednesdayCheck.Checked = WDays(DayOfWeek.Wednesday)
                ThursdayCheck.Checked = WDays(DayOfWeek.Thursday)
                FridayCheck.Checked = WDays(DayOfWeek.Friday)
                SaturdayCheck.Checked = WDays(DayOfWeek.Saturday)
                SundayCheck.Checked = WDays(DayOfWeek.Sunday)
            Else
                StateNameBox.Text = Resources.GetValue(ResourceName.STOPSTATE)
                StateDateBox.Text = data.ToShortDateString
                StateNumberBox.Text = State.ToString
                MondayCheck.Checked = False
                TuesdayCheck.Checked = False
                WednesdayCheck.Checked = False
                ThursdayCheck.Checked = False
                FridayCheck.Checked = False
                SaturdayCheck.Checked = False
                SundayCheck.Checked = False

            End If
        End With
    End Sub
    ''' <summary>
    ''' Reads the STATUSWORKDAYS row of status SNum into WDays, indexed by DayOfWeek, so the array
    ''' needs at least seven slots. With no row it reports the status number and clears all seven
    ''' days.
    ''' </summary>
    Public Sub LoadWorkDays(ByVal SNum As Integer, ByRef WDays() As Boolean)

        Dim cmd As New SqlCeCommand
        Dim dr As SqlCeDataReader
        Dim i As Integer

        AppDatabase.StrSQL = "SELECT Monday, Tuesday, Wednesday, Thursday, Friday, Saturday, Sunday " & _
                            "FROM STATUSWORKDAYS WHERE STATUSNUM=" & SNum & " "
        cmd.Connection = AppDatabase.Cnn
        cmd.CommandText = AppDatabase.StrSQL
        dr = cmd.ExecuteReader
        If Not dr.Read Then
            Dim ris As MsgBoxResult = MsgBox(Resources.GetValue(ResourceName.ERRORON) & "'" & _
    "'" & Resources.GetValue(ResourceName.TABLE) & "'STATUSWORKDAYS'" & Resources.GetValue(ResourceName.STATE) & _
    "'" & SNum, vbCritical, Resources.GetValue(ResourceName.ERRORE))
            For i = 0 To 6
                WDays(i) = False
            Next
            dr.Close()
            Exit Sub
        End If
        'leggi dati giorni in ordine mon, tue, wed...a tab. è mon, mon, tue...
        For i = 0 To 5
            ' Column i lands in slot i+1, matching DayOfWeek: column 2 (Wednesday) goes to
            ' WDays(3), which is DayOfWeek.Wednesday.
            WDays(i + 1) = dr(i)
        Next
        ' Sunday is the last column.
        WDays(DayOfWeek.Sunday) = dr(6)
        dr.Close()

    End Sub


    ''' <summary>
    ''' Lets the user pick a preventive plan in a Zoom dialog over MPREVTABLE and, on Yes, links it
    ''' to the shown machine, then refreshes the plan grid and the schedule.
    ''' </summary>
    Private Sub AddPreventiveFromZoom(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPreventiveButton.Click
        Dim cmd As New SqlCeCommand
        Dim ris As DialogResult
        Dim NewChild As New Zoom
        With NewChild
            .Bindtable = "MPREVTABLE"
            .FieldID = "Id_MPrev"
            .FieldDesc = "Titolo"
            .EditForm = "frmPreventive"
            ris = .ShowDialog
        End With
        If ris = DialogResult.Yes Then
            ' The picked plan id is read from the dialog's grid here, before the dialog is closed
            ' and disposed below. The link is inserted only when AppDatabase.MPrevMac returns
            ' False for this machine and plan.
            If Not AppDatabase.MPrevMac(MachineCodeBox.Text, NewChild.DG1.CurrentRow.Cells(0).Value) Then
                ' The new row takes its id from AppDatabase.New_ManMac and always has TYPE 0.
                AppDatabase.StrSQL = "INSERT INTO MPREVMAC (IDMPREVMAC, IDMPREV, IDMAC, TYPE) VALUES (" & _
                AppDatabase.New_ManMac() & "," & _
                NewChild.DG1.CurrentRow.Cells(0).Value & "," & _
                CInt(MachineCodeBox.Text) & ", 0)"
                cmd.Connection = AppDatabase.Cnn
                cmd.CommandText = AppDatabase.StrSQL
                Dim RetRow As Integer = cmd.ExecuteNonQuery()
                ' The view is refilled and the machine filter set again so the new link shows, and
                ' AggScadenziario adds the plan to the schedule.
                PreventiveViewTableAdapter.Fill(DataSet1.MPrevView)
                PreventiveMaintenanceBindingSource.Filter = "manmac_mac_id=" & MachineCodeBox.Text
                PreventiveGrid.Refresh()
                AggScadenziario()
            End If
        End If

        NewChild.Close()
        NewChild.Dispose()
        NewChild = Nothing
        ' When AppDatabase.FlagMPrevAddMod is True, the plan view and schedule are refreshed once
        ' more and the flag is cleared, so it triggers a single refresh.
        If AppDatabase.FlagMPrevAddMod Then
            AppDatabase.FlagMPrevAddMod = False
            Dim retrows As Integer = PreventiveViewTableAdapter.Fill(DataSet1.MPrevView)
            PreventiveGrid.Refresh()
            AggScadenziario()
        End If
    End Sub


    ''' <summary>
    ''' Brings the main window to the front; MainForm_Load calls it once the copy is activated.
    ''' </summary>
    Private Sub AttivaForm()
        Me.Activate()
    End Sub

    Private Sub ShowAboutBox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim f As New AboutBox
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Opens frmPreventive on the plan whose Id_MPrev is in the first cell of the double-clicked
    ''' grid's current row.
    ''' </summary>
    Private Sub OpenPreventiveEditor(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PreventiveGrid.MouseDoubleClick

        Dim f As New frmPreventive
        Dim Rowin As Integer = PreventiveGrid.Rows(PreventiveGrid.CurrentRow.Index).Cells(0).Value
        Dim ris As DialogResult
        With f
            .OpenMPrevView.Filter = "Id_MPrev=" & Rowin.ToString

            ris = .ShowDialog
        End With
        ' vbYes has the same value as DialogResult.Yes, so this tests for a Yes result.
        If ris = vbYes Then
            Dim retrows As Integer = PreventiveViewTableAdapter.Fill(DataSet1.MPrevView)
            PreventiveMaintenanceBindingSource.Filter = "manmac_mac_id=" & MachineCodeBox.Text
            PreventiveGrid.Refresh()
        End If
        ' The schedule is rebuilt whatever the dialog returned.
        AggScadenziario()
        f.Dispose()

    End Sub

    ''' <summary>
    ''' Rebuilds the due-date grid from the database. For each plan it counts the hours worked since
    ''' the machine's latest register entry and stores a due date. When hours remain, the date is
    ''' projected from today; when the interval is used up, it is the day MacWorkHours2 reports
    ''' through ManDueDay. Rows without a date are hidden.
    ''' </summary>
    Public Sub AggScadenziario()

        Dim cmd As SqlCeCommand = New SqlCeCommand
        Dim cmdMac As SqlCeCommand = New SqlCeCommand
        Dim DataScad As String = ""
        Dim cmdLastState As New SqlCeCommand
        Dim DataUltimoStato As DateTime
        Dim LastDailyHours As Integer
        Dim drPlans As SqlCeDataReader, drMachines As SqlCeDataReader, drLastState As SqlCeDataReader

        Dim Tabella As New DataTable

        Try
            ' Columns take their names from resources, and rows are added by position, so the
            ' order here must match the Rows.Add arguments below.
            Dim col As DataColumn = Tabella.Columns.Add(Resources.GetValue(ResourceName.ID_ASSET), GetType(Int32))
            Dim col1 As DataColumn = Tabella.Columns.Add(Resources.GetValue(ResourceName.ASSET), GetType(String))
            Dim col2 As DataColumn = Tabella.Columns.Add(Resources.GetValue(ResourceName.ID_MAINT), GetType(Int32))
            Dim col3 As DataColumn = Tabella.Columns.Add(Resources.GetValue(ResourceName.PREVMAINT), GetType(String))
            Dim col4 As DataColumn = Tabella.Columns.Add(Resources.GetValue(ResourceName.DATALIMITE), GetType(DateTime))
            Tabella.Columns.Add(Resources.GetValue(ResourceName.MAXHOURS), GetType(Int32))
            Dim col6 As DataColumn = Tabella.Columns.Add(Resources.GetValue(ResourceName.WORKHOURS), GetType(Int32))

            ' DATALIMITE accepts DBNull so plans without a due date can still be stored.
            col4.AllowDBNull = True

            AppDatabase.StrSQL = "SELECT mac_id, mac_desc" & _
                            " FROM MACCHINE WHERE mac_stab=" & AppDatabase.PlantNum.ToString
            cmd.Connection = AppDatabase.Cnn
            cmd.CommandText = AppDatabase.StrSQL
            drMachines = cmd.ExecuteReader
            Dim idMac As Integer, idPrev As Integer, HoursDoneMac As Integer
            While drMachines.Read

                idMac = drMachines(0)
                ' Intervallo (drPlans(2)) is the plan's interval in working hours.
                AppDatabase.StrSQL = "SELECT MPREVTABLE.Id_MPrev, Titolo, Intervallo" & _
                    " FROM MPREVMAC, MPREVTABLE WHERE MPREVMAC.Id_MPrev=MPREVTABLE.Id_MPrev AND IdMac=" & idMac.ToString

                cmdMac.Connection = AppDatabase.Cnn
                cmdMac.CommandText = AppDatabase.StrSQL
                drPlans = cmdMac.ExecuteReader()
                While drPlans.Read

                    idPrev = drPlans(0)

                    'leggere ultima data impostata sul registro macchina
                    AppDatabase.StrSQL = "SELECT TOP 1 DataInizio, DataFine, AssetState.Codice FROM MANUTMACCHINA, assetstate WHERE" &
                    " manutmacchina.IdMac=" & idMac.ToString & " AND manutmacchina.PlantNum=" & AppDatabase.PlantNum.ToString &
                    " AND manutmacchina.PlantNum=assetstate.PLANTNUM AND manutmacchina.IdMacStatus=assetstate.Id" &
                    " ORDER BY Manutmacchina.DataInizio DESC"
                    cmdLastState.CommandText = AppDatabase.StrSQL
                    cmdLastState.Connection = AppDatabase.Cnn
                    drLastState = cmdLastState.ExecuteReader
                    ' Cleared for each plan; MacWorkHours2 may fill it through its ByRef ManDueDay
                    ' argument.
                    DataScad = ""
                    ' The count starts at the DataInizio of the machine's most recent register
                    ' entry of any state. With no entry or a null date it starts at 1/1/1900, so
                    ' every entry is taken.
                    If drLastState.Read AndAlso Not DBNull.Value.Equals(drLastState(0)) Then
                        DataUltimoStato = drLastState(0)

                    Else
                        DataUltimoStato = #1/1/1900#

                    End If
                    drLastState.Close()

                    ' A plan without Intervallo gets no due date.
                    If Not IsDBNull(drPlans(2)) Then
                        ' MacWorkHours2's Double result is rounded into the Integer HoursDoneMac.
                        ' Since Interval is passed, DataScad gets the last day still within the
                        ' interval.
                        HoursDoneMac = MacWorkHours2(DataUltimoStato, idMac, drPlans(2), DataScad)
                        ' While hours remain, the date is projected only when the latest state is
                        ' working (status 1) with positive daily hours. For example, 460 of 500
                        ' hours at 8 a day gives 5 days from today. Once the interval is reached,
                        ' DataScad keeps the date from MacWorkHours2.
                        If HoursDoneMac < drPlans(2) Then
                            ' The literals 0 and #1/1/1900# fill ByRef arguments, so their outputs
                            ' are dropped.
                            If LastMacFuncState(LastDailyHours, idMac, 0, #1/1/1900#) = 1 And LastDailyHours > 0 Then
                                DataScad = FutureDateCompute(LastDailyHours, HoursDoneMac, drPlans(2))
                            Else
                                DataScad = ""
                            End If


                        End If
                    Else
                        DataScad = ""
                    End If

                    ' A blank DataScad becomes DBNull; otherwise the DataTable converts the date
                    ' text to DateTime.
                    If DataScad = "" Then
                        Tabella.Rows.Add(idMac, drMachines(1).ToString, idPrev, drPlans(1).ToString, DBNull.Value, drPlans(2), HoursDoneMac)
                    Else

                        Tabella.Rows.Add(idMac, drMachines(1).ToString, idPrev, drPlans(1).ToString, DataScad, drPlans(2), HoursDoneMac)
                    End If

                End While
                drPlans.Close()
            End While
            drMachines.Close()
            ' The view drops rows with no due date and sorts ascending, so the earliest due plan
            ' comes first.
            Dim dv As New DataView(Tabella)
            dv.RowFilter = Resources.GetValue(ResourceName.DATALIMITE) & " is not null"
            DataGridView1.DataSource = dv
            ' Columns are addressed by index in the order they were added; column 3, the plan
            ' title, keeps its default sizing.
            DataGridView1.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.ColumnHeader
            DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            DataGridView1.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.ColumnHeader
            DataGridView1.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.ColumnHeader
            DataGridView1.Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            DataGridView1.Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            dv.Sort = Resources.GetValue(ResourceName.DATALIMITE) & " ASC"
        Catch Ex As Exception
            MsgBox(Resources.GetValue(ResourceName.ERRORON) & " AggScadenziario() : " & Ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Counts the working hours of MacID from its register entries dated on or after DataIniziale,
    ''' in ID_MANUTMAC order. Hours are summed between consecutive entries while the machine counts
    ''' as running, then from the last entry up to Now.
    ''' </summary>
    Public Function MacWorkHours(ByVal DataIniziale As Date, ByVal MacID As Integer, Optional ByVal Interval As Integer = 0, Optional ByRef ManDueDay As String = "") As Double
        ' Purpose : returns hour history
        Dim cmdMacState As New SqlCeCommand
        Dim drMacState As SqlCeDataReader
        Dim DataLast, DataNow As Date
        Dim StartOK As Boolean, WDays(6) As Boolean
        Dim HourToCountProductive As Double = 0, OpenStops As Integer
        Dim WHours As Integer, Snum As Integer, Scode As Integer
        StartOK = False
        OpenStops = 0


        AppDatabase.StrSQL = "SELECT AssetState.Codice, ManutMacchina.DataInizio, ManutMacchina.IdMacStatus," & _
         " AssetState.ProdUscita FROM ManutMacchina, AssetState WHERE" & _
         " ManutMacchina.PlantNum=AssetState.PlantNum AND ManutMacchina.IdMacStatus=AssetState.Id AND" & _
         " IdMac=" & MacID & " AND DataInizio>=#" & DataIniziale & "# ORDER BY ID_MANUTMAC ASC"

        cmdMacState.CommandText = AppDatabase.StrSQL
        cmdMacState.Connection = AppDatabase.Cnn
        ' Execute the command.
        drMacState = cmdMacState.ExecuteReader()
        Try
            While drMacState.Read()
                DataNow = drMacState(1)
                If StartOK Then
                    ' While hours remain within Interval, the remainder is passed so HourPassed
                    ' can set ManDueDay; after that, ManDueDay is left alone.
                    If Interval > HourToCountProductive Then
                        HourToCountProductive += HourPassed(DataLast, DataNow, WDays, WHours, Interval - HourToCountProductive, ManDueDay)
                    Else
                        HourToCountProductive += HourPassed(DataLast, DataNow, WDays, WHours)
                    End If
                End If
                ' A state with nonzero ProdUscita starts counting: Codice selects the work days
                ' and ProdUscita gives the daily hours.
                If drMacState(3) <> 0 Then
                    Me.LoadWorkDays(drMacState(0), WDays)
                    WHours = drMacState(3)
                    StartOK = True
                Else
                    StartOK = False
                    ' Status 3 opens a stop and 4 closes one; counting resumes when every open
                    ' stop is closed, with the hours and days in force before them. Any other
                    ' zero-ProdUscita state clears the hours and days.
                    If drMacState(2) = 3 Then
                        OpenStops += 1
                    ElseIf drMacState(2) = 4 Then
                        OpenStops -= 1
                        If OpenStops = 0 Then StartOK = True
                    Else
                        WHours = 0
                        For i As Integer = 0 To 6
                            WDays(i) = False
                        Next

                    End If
                End If
                DataLast = DataNow
                Scode = drMacState(2)
            End While
            DataNow = Now
            If StartOK Then
                ' When the last entry closed a stop, hours and days are reloaded only when
                ' LastMacFuncState returns 1.
                If Scode = 4 Then
                    If LastMacFuncState(WHours, MacID, Snum, #1/1/1900#) = 1 Then LoadWorkDays(Snum, WDays)
                End If
                If Interval > HourToCountProductive Then
                    HourToCountProductive += HourPassed(DataLast, DataNow, WDays, WHours, Interval - HourToCountProductive, ManDueDay)
                Else
                    HourToCountProductive += HourPassed(DataLast, DataNow, WDays, WHours)
                End If
            End If
        Catch
        End Try
        ' Any error is swallowed, so the hours counted up to it are returned. Format rounds them
        ' to two decimals before CDbl turns them back into a number.
        MacWorkHours = CDbl(Format(HourToCountProductive, "0.00"))
    End Function
    ''' <summary>
    ''' Counts working hours of MacID from DataIniziale up to Now. Counting starts with the state in
    ''' force before that day, then follows each later register entry: status 1 restarts counting
    ''' with its days and hours, and status 2 stops it.
    ''' </summary>
    Public Function MacWorkHours2(ByVal DataIniziale As Date, ByVal MacID As Integer, Optional ByVal Interval As Integer = 0, Optional ByRef ManDueDay As String = "") As Double

        Dim cmdMacState As New SqlCeCommand
        Dim DataLast, DataNow As Date
        Dim StartOK As Boolean, WDays(6) As Boolean
        Dim HourToCountProductive As Double = 0
        Dim WorkHours As Integer = 0
        Dim Snum As Integer
        StartOK = False


        ' The query reads from midnight of DataIniziale's day, so earlier entries of that day are
        ' read too, while counting starts at DataIniziale itself, through DataLast.
        Dim GiornoIniziale As New Date(DataIniziale.Year, DataIniziale.Month, DataIniziale.Day)

        Try
            AppDatabase.StrSQL = "SELECT AssetState.Codice, ManutMacchina.DataInizio, ManutMacchina.IdMacStatus," & _
             " AssetState.ProdUscita FROM ManutMacchina, AssetState WHERE" & _
             " ManutMacchina.PlantNum=AssetState.PlantNum AND ManutMacchina.IdMacStatus=AssetState.Id AND" & _
             " IdMac=" & MacID & " AND DataInizio>=#" & GiornoIniziale & "# ORDER BY ID_MANUTMAC ASC"

            cmdMacState.CommandText = AppDatabase.StrSQL
            cmdMacState.Connection = AppDatabase.Cnn
            ' Execute the command.
            Dim drMacState As SqlCeDataReader = cmdMacState.ExecuteReader()

            DataLast = DataIniziale
            ' get the work time of the last command
            Dim retstateMac As Integer = PreviousMacFuncState(WorkHours, Snum, MacID, DataIniziale)
            If WorkHours > 0 Then
                LoadWorkDays(Snum, WDays)
                StartOK = True
            End If
            Try
                While drMacState.Read()
                    DataNow = drMacState(1)
                    If StartOK Then
                        If Interval > HourToCountProductive Then
                            HourToCountProductive += HourPassed2(DataLast, DataNow, WDays, WorkHours, Interval - HourToCountProductive, ManDueDay)
                        Else
                            HourToCountProductive += HourPassed2(DataLast, DataNow, WDays, WorkHours)
                        End If
                    End If
                    ' Statuses other than 1 and 2 leave the counting and its hours and days as
                    ' they were.
                    Select Case drMacState(2)
                        Case 1
                            LoadWorkDays(drMacState(0), WDays)
                            WorkHours = drMacState(3)
                            StartOK = True
                        Case 2
                            StartOK = False
                    End Select

                    DataLast = DataNow
                End While
                ' A period still running is counted up to the present moment.
                DataNow = Now
                If StartOK Then
                    If Interval > HourToCountProductive Then
                        HourToCountProductive += HourPassed2(DataLast, DataNow, WDays, WorkHours, Interval - HourToCountProductive, ManDueDay)
                    Else
                        HourToCountProductive += HourPassed2(DataLast, DataNow, WDays, WorkHours)
                    End If
                End If
            Catch Ex As Exception
                ' Shows the error; the hours counted so far are still returned below.
                MsgBox(Resources.GetValue(ResourceName.ERRORON) & " MacWorkHours2: " & Ex.Message)
            End Try
            drMacState.Close()

            ' When the outer Try fails, this line is skipped and the function returns 0.
            MacWorkHours2 = CDbl(Format(HourToCountProductive, "0.00"))
        Catch Ex As Exception
            MsgBox(Resources.GetValue(ResourceName.ERRORON) & " MacWorkHours2: " & Ex.Message)
        End Try

    End Function
    ''' <summary>
    ''' The machine's latest state entry: returns its status (1 = working), and gives the state's daily
    ''' hours (ProdUscita), its Codice (the STATUSWORKDAYS row) and the entry's date. With no entry it
    ''' returns 0 and leaves the arguments as they were.
    ''' </summary>
    Public Function LastMacFuncState(ByRef WHours As Integer, ByVal MacID As Integer, ByRef SNum As Integer, ByRef StateDate As Date) As Integer
        ' With an empty Condition no @Before parameter is added, so StateDate is only an output.
        Return ReadMacState(WHours, MacID, SNum, StateDate, "")
    End Function

    ''' <summary>
    ''' The state in force before the day of DataIniziale, that is the last working (1) or stopped (2)
    ''' entry before it; entries of that day on are read by MacWorkHours2 itself. Returns its status;
    ''' only a working state gives its daily hours and Codice.
    ''' </summary>
    Public Function PreviousMacFuncState(ByRef WorkHours As Integer, ByRef SNum As Integer, ByVal MacID As Integer, ByVal DataIniziale As Date) As Integer
        Dim StateHours, StateNum As Integer
        ' @Before is bound to midnight of DataIniziale's day. The outputs go to locals first, so a
        ' stopped state leaves the caller's WorkHours and SNum unchanged.
        Dim State As Integer = ReadMacState(StateHours, MacID, StateNum, DataIniziale.Date, " AND ManutMacchina.IdMacStatus IN (1, 2) AND DataInizio<@Before")
        If State = 1 Then
            WorkHours = StateHours
            SNum = StateNum
        End If
        Return State
    End Function

    Private Function ReadMacState(ByRef WHours As Integer, ByVal MacID As Integer, ByRef SNum As Integer, ByRef StateDate As Date, ByVal Condition As String) As Integer
        Dim cmd As New SqlCeCommand
        ' Rows come in descending ID_MANUTMAC order, so the entry read is the one with the highest
        ' id, not necessarily the latest date.
        cmd.CommandText = "SELECT AssetState.Codice, ManutMacchina.DataInizio, ManutMacchina.IdMacStatus," & _
         " AssetState.ProdUscita FROM ManutMacchina, AssetState WHERE" & _
         " ManutMacchina.PlantNum=AssetState.PlantNum AND ManutMacchina.IdMacStatus=AssetState.Id AND" & _
         " IdMac=@MacID" & Condition & " ORDER BY ID_MANUTMAC DESC"
        cmd.Connection = AppDatabase.Cnn
        cmd.Parameters.AddWithValue("@MacID", MacID)
        If Condition <> "" Then cmd.Parameters.AddWithValue("@Before", StateDate)
        Dim dr As SqlCeDataReader = cmd.ExecuteReader
        ReadMacState = 0
        If dr.Read Then
            ' SNum gets Codice, StateDate gets DataInizio and WHours gets ProdUscita.
            SNum = dr(0)
            StateDate = dr(1)
            WHours = dr(3)
            ReadMacState = dr(2)
        End If
        dr.Close()
    End Function

    ''' <summary>
    ''' The hours still to work (Interval less HoursDone) at DailyHours a day, counted in days from
    ''' today: 10 hours left at 8 a day fall due the day after tomorrow.
    ''' </summary>
    Public Function FutureDateCompute(ByVal DailyHours As Integer, ByVal HoursDone As Integer, ByVal Interval As Object) As String
        ' DailyHours must be above 0; AggScadenziario checks this before calling. Ceiling turns
        ' part of a day into a whole one, so 10 hours left at 8 a day gives ceiling(1.25) = 2
        ' days. CStr gives the date in the current culture's short form.
        Return CStr(Today.AddDays(Math.Ceiling((CInt(Interval) - HoursDone) / DailyHours)))
    End Function

    ''' <summary>
    ''' HourPassed under the name MacWorkHours2 calls.
    ''' </summary>
    Public Function HourPassed2(ByVal Data1 As Date, ByVal Data2 As Date, ByVal WDays() As Boolean, ByVal WHours As Integer, Optional ByVal Interval As Integer = 0, Optional ByRef Mandueday As String = "") As Double
        Return HourPassed(Data1, Data2, WDays, WHours, Interval, Mandueday)
    End Function

    ''' <summary>
    ''' Counts the working hours from Data1 to Data2, counting only days marked True in WDays (by
    ''' DayOfWeek) and at most WHours a day. Days in between add full WHours, and the two end days
    ''' count within 08:00 to 17:00. Also sets Mandueday.
    ''' </summary>
    Public Function HourPassed(ByVal Data1 As Date, ByVal Data2 As Date, ByVal WDays() As Boolean, ByVal WHours As Integer, Optional ByVal Interval As Integer = 0, Optional ByRef Mandueday As String = "") As Double
        ' Purpose : counts the hours passed between two dates using the work daytime contained in a matrix parameter 'WorkDays' 
        ' Remark : this version is quicker because iterates for specified period not for total days
        Dim StDay As New Date
        Dim enDay As Date
        Dim DayHours As Double = 0
        Dim MinPasDay As Integer
        Dim WorkHoursCount As Double = 0
        ' set the time of extremes, calculate the first day partial hour pas
        StDay = DateSerial(Data1.Year, Data1.Month, Data1.Day)
        ' 17:00 ends the first day's window; when Data2 is earlier it takes its place, so a span
        ' within one day stops at Data2.
        StDay = DateAdd(DateInterval.Hour, 17, StDay)
        If StDay > Data2 Then
            StDay = Data2
        End If
        ' set the start day finishing time
        enDay = DateSerial(Data2.Year, Data2.Month, Data2.Day)
        ' The last-day part below counts from this 08:00. It is skipped when Data2 falls on
        ' Data1's day, so a span inside one day is counted only once, by the first-day part.
        enDay = DateAdd(DateInterval.Hour, 8, enDay)
        If WDays(Data1.DayOfWeek) And Data1 < StDay Then

            ' The first day counts from Data1 up to 17:00, or up to Data2 when that comes
            ' first, capped at WHours; a start at or after 17:00 counts nothing that day.
            ' Example: Data1 Monday 10:00, Data2 Wednesday 12:00, WHours 8, Monday to Friday
            ' working. That gives 7 h here, 8 h for Tuesday in the loop and 4 h from 08:00 to
            ' 12:00 on Wednesday, 19 h in all.
            MinPasDay = DateDiff(DateInterval.Minute, Data1, StDay, FirstDayOfWeek.Sunday)
            DayHours = MinPasDay / 60
            If DayHours > WHours Then
                WorkHoursCount += WHours
            Else
                WorkHoursCount += DayHours
            End If

        End If
        ' The loop starts on the day after Data1, at StDay's time of day. Since enDay is 08:00 of
        ' Data2's day, it takes only days before that one, adding full WHours on each working day.
        StDay = DateAdd(DateInterval.Day, 1, StDay)
        While StDay < enDay
            If WDays(StDay.DayOfWeek) Then
                WorkHoursCount += WHours
            End If
            ' Mandueday gets StDay as text, time of day included, on each day whose running total
            ' is still within Interval, so the last such day remains. With WHours 8, Interval 20
            ' and 7 h on the first day: Tuesday gives 15 and is kept, Wednesday gives 23 and is
            ' not. With the default Interval 0, it changes only while nothing has been counted.
            If WorkHoursCount <= Interval Then
                Mandueday = StDay
            End If

            ' increment one day
            StDay = DateAdd(DateInterval.Day, 1, StDay)
        End While

        ' calculates the last day hours
        If Data2.Date > Data1.Date Then

            ' An end before 08:00 counts nothing on its day.
            If WDays(Data2.DayOfWeek) And Data2 > enDay Then
                ' The last day counts from 08:00 with no 17:00 limit, capped at WHours: an end at
                ' 20:00 gives 12 h, cut to 8 when WHours is 8.
                MinPasDay = DateDiff(DateInterval.Minute, enDay, Data2, FirstDayOfWeek.Sunday)
                DayHours = MinPasDay / 60
                If DayHours > WHours Then
                    WorkHoursCount += WHours
                Else
                    WorkHoursCount += DayHours
                End If
            End If
        End If
        ' When Data2 is before Data1 the result is 0: the first-day part fails its test, and
        ' neither the loop nor the last-day part runs.
        HourPassed = WorkHoursCount
    End Function

End Class
