''' <summary>
''' Editor of the open plant's preventive-maintenance plans (MPREVTABLE). A caller may narrow
''' OpenMPrevView to one plan with a filter before ShowDialog. Exit answers Yes when at least one
''' change was saved, otherwise No.
''' </summary>
Public Class frmPreventive

    'Creo la DataTable dei piani
    Dim PlanTable As New DataTable()
    ' Creo il data adapter
    Dim DBAdapter As SqlServerCe.SqlCeDataAdapter

    Dim ModSaveFlag As Boolean = False

    Private Sub frmPreventive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetValue(ResourceName.PREVMAINT)
        IdLabel.Text = GetValue(ResourceName.ID_MAINT)
        TitleLabel.Text = GetValue(ResourceName.DESCRIZIONE)
        IntervalLabel.Text = GetValue(ResourceName.MAXHOURS)
        AddNewButton.Text = GetValue(ResourceName.NUOVO)

        DBAdapter = New SqlServerCe.SqlCeDataAdapter("SELECT * FROM MPREVTABLE WHERE Numero_Stabilimento = @PlantNum", Cnn)
        DBAdapter.SelectCommand.Parameters.AddWithValue("@PlantNum", AppDatabase.PlantNum)
        ' Il Command Builder prepara INSERT e UPDATE per il salvataggio
        Dim CmdBuild As New SqlServerCe.SqlCeCommandBuilder(DBAdapter)
        DBAdapter.Fill(PlanTable)
        ' The caller's filter, if any, applies as soon as the table is the source.
        OpenMPrevView.DataSource = PlanTable
        IdTextBox.DataBindings.Add("Text", OpenMPrevView, "Id_MPrev")
        ' The toolbar takes no focus, so the boxes write to the row as they are typed in.
        TitleTextBox.DataBindings.Add("Text", OpenMPrevView, "Titolo", False, DataSourceUpdateMode.OnPropertyChanged)
        IntervalTextBox.DataBindings.Add("Text", OpenMPrevView, "Intervallo", True, DataSourceUpdateMode.OnPropertyChanged)
    End Sub

    Private Sub AddNewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewButton.Click
        ' AddNew first ends the plan added before, so that new rows not saved yet count too; plan
        ' ids run across all plants.
        Dim NewPlan As DataRowView = OpenMPrevView.AddNew()
        Dim cmd As New SqlServerCe.SqlCeCommand("SELECT MAX(Id_MPrev) FROM MPREVTABLE", Cnn)
        Dim MaxId As Integer = Math.Max(Val(cmd.ExecuteScalar.ToString), Val(PlanTable.Compute("MAX(Id_MPrev)", "").ToString))
        NewPlan("Id_MPrev") = MaxId + 1
        NewPlan("Numero_Stabilimento") = AppDatabase.PlantNum
        ' The new plan is the last row; the boxes move to it.
        OpenMPrevView.MoveLast()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        OpenMPrevView.EndEdit()
        ' Under Mono the boxes write back each plan they show, which marks it changed: a plan whose
        ' values are all as loaded is no change.
        For Each Plan As DataRow In PlanTable.Select("", "", DataViewRowState.ModifiedCurrent)
            If PlanTable.Columns.Cast(Of DataColumn).All(Function(c) Plan(c).Equals(Plan(c, DataRowVersion.Original))) Then Plan.AcceptChanges()
        Next
        If PlanTable.GetChanges Is Nothing Then Exit Sub
        DBAdapter.Update(PlanTable)
        ModSaveFlag = True
        ' AddPreventiveFromZoom reloads the plan view and the schedule when this is set.
        AppDatabase.FlagMPrevAddMod = True
        MsgBox(GetValue(ResourceName.MSGDBUPDATE), vbInformation, GetValue(ResourceName.AVVISO))
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Yes tells the caller that at least one save succeeded while the form was open.
        If ModSaveFlag Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        Else
            Me.DialogResult = Windows.Forms.DialogResult.No
        End If
    End Sub

End Class
