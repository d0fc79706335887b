' Lets the user maintain spare-part records (Ricambi), each spare's supplier links
' (Fornitori_Ricambi) and its links to machines (Ricambi_Macchine), all held in one typed DataSet
' filled from a SQL Server Compact database by table adapters. Load fills every table, and each
' change of SpareIdBox text refilters the dependent binding sources to that spare, then refreshes
' lookup descriptions, control enabling and the picture. Pending edits are detected by ending the
' binding-source edit and calling GetChanges, and are written back with the matching adapter's
' Update; navigation and exit prompt to save or discard first. Pictures live on disk under the
' startup folder, per plant and spare id, with only their extension stored in Ric_rows.
Imports System.Data.SqlServerCe

Public Class frmRicambi

    ''' <summary>
    ''' ModSaveFlag becomes True after any save of Ricambi or Ricambi_Macchine. ExitButton turns it into
    ''' DialogResult Yes, otherwise No.
    ''' </summary>
    Private ModSaveFlag As Boolean = False
    ''' <summary>
    ''' Machine id supplied by the caller. When nonzero, SpareIdBox_TextChanged narrows the
    ''' spare-machine links to this machine, and ConfirmButton links the current spare to it; when
    ''' zero that filter is left untouched.
    ''' </summary>
    Public MacIDPub As Integer
    ''' <summary>
    ''' SelectId is a Ric_id, used only when the owner form is named "FrmRitorno" and the value is
    ''' positive.
    ''' </summary>
    Public SelectId As Integer

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' CheckSpareChanges also ends the pending edit, so a save runs only when Ricambi really has
    ''' added, modified or deleted rows; the Panel2 controls are switched back on in either case.
    ''' </summary>
    Private Sub SaveSpareButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSpareButton.Click
        'verifica se i dati sono stati modificati
        If CheckSpareChanges() Then
            ModSaveFlag = True
            Me.SpareBindingSource.EndEdit()
            ' Update sends every added, modified and deleted row of Ricambi to the database in one
            ' call.
            Me.SpareTableAdapter.Update(Me.DataSet.Ricambi)
            ' Panel2 may have been disabled as a whole by DeleteSpareButton_Click after the last
            ' spare was removed; a successful save is one of the places that turns it back on.
            MainSplitContainer.Panel2.Enabled = True
            MsgBox(Resources.GetValue(ResourceName.MSGSAVECHANGE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
        End If

        For Each ctrl As Control In MainSplitContainer.Panel2.Controls
            ctrl.Enabled = True
        Next

    End Sub

    ''' <summary>
    ''' All tables are filled before the owner check below, because Find can only locate a row once
    ''' Ricambi holds data.
    ''' </summary>
    Private Sub frmRicambi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable2TableAdapter.Fill(Me.DataSet.DataTable2)
        Me.SupplierSpareTableAdapter.Fill(Me.DataSet.Fornitori_Ricambi) 'PRELEVO DALLA TABELLA RELAZIONALE I RIFERIMENTI FORNITORE

        Me.MachineTableAdapter.Fill(Me.DataSet.MACCHINE)
        Me.SpareTableAdapter.Fill(Me.DataSet.Ricambi) 'PRENDE DATI NELLA TABELLA RICAMBI 
        Me.SpareMachineTableAdapter.Fill(Me.DataSet.Ricambi_Macchine)

        Me.SupplierTableAdapter.Fill(Me.DataSet.Fornitori)

        ' The preselection applies only when the form was shown with an owner whose Name is
        ' "FrmRitorno"; otherwise the binding source keeps its default position.
        If Not Owner Is Nothing Then
            If Owner.Name = "FrmRitorno" Then
                If SelectId > 0 Then                 'SELEZIONO IL RIGA SELEZIONATA IN FRM RITORNO
                    ' Find returns the list index of the row whose Ric_id equals SelectId, not
                    ' the id itself.
                    SpareBindingSource.Position = SpareBindingSource.Find("Ric_id", SelectId)
                End If
            End If
        End If

        ' With no spare at all, every control in both panels is disabled except New, Exit, the
        ' navigator and the split container itself, so the user can only create a first spare or
        ' leave; keeping the container enabled lets NewSpareButton_Click re-enable Panel1 later.
        If SpareBindingSource.Count = 0 Then

            For Each ctrl As Control In MainSplitContainer.Panel1.Controls
                ctrl.Enabled = False
            Next

            For Each ctrl As Control In MainSplitContainer.Panel2.Controls
                ctrl.Enabled = False
            Next

            Me.NewSpareButton.Enabled = True
            Me.ExitButton.Enabled = True
            Me.MainNavigator.Enabled = True
            Me.MainSplitContainer.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Requires SpareIdBox to hold a numeric id, since it goes through CInt. A nonzero result from
    ''' SparePresenceCheck for this machine, spare and plant means the link already exists, and
    ''' nothing is added.
    ''' </summary>
    Private Sub ConfirmButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        Dim ris As Integer = CInt(SpareMachineTableAdapter.SparePresenceCheck(MacIDPub, CInt(SpareIdBox.Text), CShort(AppDatabase.PlantNum)))

        'verifica che il ricambio non sia già collegato alla macchina
        If ris <> 0 Then
            MsgBox(Resources.GetValue(ResourceName.MSGSPAREEXIST), MsgBoxStyle.Exclamation, Resources.GetValue(ResourceName.ERRORE))
            Exit Sub
        End If

        ' On a modally shown form, setting DialogResult closes it once this handler returns; the
        ' link row below is still added and saved before that happens.
        DialogResult = System.Windows.Forms.DialogResult.Yes
        MainTabControl.SelectTab(1)

        ' The new link row is filled by column position, so the order 0 new id from New_Ric_Mac, 1
        ' spare id, 2 machine id, 3 constant 1, 4 plant number must match the Ricambi_Macchine
        ' column order.
        SpareMachineBindingSource.AddNew()
        With SpareMachineBindingSource.Current
            .Item(0) = AppDatabase.New_Ric_Mac()
            .Item(1) = CInt(SpareIdBox.Text)
            .Item(2) = MacIDPub
            .Item(3) = 1
            .Item(4) = AppDatabase.PlantNum
        End With
        ' EndEdit commits the new row into the table so that the Update after it finds it as an
        ' added row and inserts it.
        SpareMachineBindingSource.EndEdit()
        SpareMachineTableAdapter.Update(DataSet.Ricambi_Macchine)
    End Sub

    ''' <summary>
    ''' Both prompts run in turn, Ricambi first and the machine links second; ModSaveFlag may
    ''' already be True from an earlier save, so the caller receives Yes when anything was saved
    ''' during the form's life, not just here.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Ask4SaveRic()
        Ask4saveRicMac()

        If ModSaveFlag Then
            DialogResult = System.Windows.Forms.DialogResult.Yes
        Else
            DialogResult = System.Windows.Forms.DialogResult.No
        End If
    End Sub

    ''' <summary>
    ''' When the list is empty Load left Panel1 disabled, so its controls are turned on before the
    ''' new row is added.
    ''' </summary>
    Private Sub NewSpareButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewSpareButton.Click
        Dim Ris As Integer

        If SpareBindingSource.Count = 0 Then
            For Each ctrl As Control In MainSplitContainer.Panel1.Controls
                ctrl.Enabled = True
            Next
        End If


        ' Pending spare edits are settled before AddNew moves the current row; answering Yes saves
        ' without a confirmation message and re-enables Panel2.
        If CheckSpareChanges() Then
            Ris = MsgBox(Resources.GetValue(ResourceName.MSGQSAVEMOD), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))

            If Ris = MsgBoxResult.Yes Then
                SpareTableAdapter.Update(DataSet.Ricambi)
                MainSplitContainer.Panel2.Enabled = True
                ModSaveFlag = True
            Else
                ' Answering No rejects every pending change in the table, as Ask4SaveRic does.
                DataSet.Ricambi.RejectChanges()
            End If
        End If


        ' AddNew comes first and the id second, so the generated id and default description are
        ' written while the new row is current.
        SpareBindingSource.AddNew()

        ' Setting this text fires SpareIdBox_TextChanged, which refilters the dependent lists to
        ' the new id; the new id has no database row yet, so MainImageSet finds no extension and
        ' leaves the picture empty.
        SpareIdBox.Text = AppDatabase.New_Ric()

        ' Default description is the localized SPARE text, a space and the id; for id 57 it
        ' becomes that text followed by " 57".
        SpareDescBox.Text = Resources.GetValue(ResourceName.SPARE) + " " + SpareIdBox.Text

    End Sub

    Private Sub DataTable2GridView_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataTable2GridView.DefaultValuesNeeded
        ' Each new grid row gets a fresh id from New_Mov in its first cell before the user types
        ' anything.
        e.Row.Cells(0).Value = AppDatabase.New_Mov()

    End Sub

    Private Sub DataTable2GridView_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable2GridView.RowEnter
        If e.ColumnIndex = 2 Then

        End If

    End Sub

    Private Sub SaveSupplierButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveSupplierButton.Click
        SavesuppliersLinkMod()
    End Sub

    ''' <summary>
    ''' Nothing is deleted when the supplier code box is empty; otherwise, after confirmation, the
    ''' current link row is removed and the deletion is written at once.
    ''' </summary>
    Private Sub DeleteItemButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteItemButton.Click
        Dim ris As Integer

        If SupplierCodeTextBox.Text <> "" Then
            ris = MsgBox(Resources.GetValue(ResourceName.MSGQCONFLINKDEL), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If ris = MsgBoxResult.No Then Exit Sub
            SupplierSpareBindingSource.RemoveCurrent()
            SupplierSpareTableAdapter.Update(DataSet.Fornitori_Ricambi)
        End If

        ' Recomputes enabling from the remaining link count, so removing the last link leaves only
        ' the Add button and the supplier navigator usable.
        FornitoreRicambioAbilitaONOFF()
    End Sub

    Private Sub AddSupplierButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddSupplierButton.Click
        Dim f As New frmFornitori()

        ' The spare must be saved before a link is created, because the link row below stores the
        ' spare id from SpareIdBox.
        If CheckSpareChanges() Then
            MsgBox(Resources.GetValue(ResourceName.MSGSAVESPBEFSUP), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Resources.GetValue(ResourceName.AVVISO))
            Exit Sub
        End If

        Dim j As Integer
        Dim CanContinue As Boolean = True

        'La funzione verifica se le modifiche sono state salvate
        'e se il legame tra Fornitore e ricambio è stato cancellato
        Check4Suppliers(CanContinue)

        If CanContinue = False Then
            Exit Sub
        End If

        ' Add and the main navigator stay disabled while the new link is being edited, keeping the
        ' user on this spare until SavesuppliersLinkMod turns them back on.
        AddSupplierButton.Enabled = False
        MainNavigator.Enabled = False

        'questa parte di codice riabilita i comandi del raggruppamento
        For Each ctrl As Control In Me.MainTabControl.TabPages(0).Controls
            ctrl.Enabled = True
        Next

        For j = 0 To SupplierNavigator.Items.Count - 1
            SupplierNavigator.Items(j).Enabled = True
        Next

        '******************************************************************************************
        '     QUESTA SEZIONE CALCOLA IL CODICE FORNITORE DA INDICARE PER IL NUOVO RECORDS DEL LEGAME tra FORNITORE E SPARE COME DEFAULT +1
        '*******************************************************************************************

        SupplierSpareBindingSource.AddNew()
        ' Placeholder supplier id; it stays 0 when the picker below is cancelled.
        SupplierIdTextBoxButton.Text = 0
        Dim MaxForCod As Integer? = 0
        ' MaxValue returns a nullable Integer; Nothing means no link row exists yet, so numbering
        ' starts at 1.
        MaxForCod = SupplierSpareTableAdapter.MaxValue()
        If Not MaxForCod.HasValue Then
            SupplierCodeTextBox.Text = "1"
        Else
            ' Nullable arithmetic gives the next code, e.g. a current maximum of 12 puts "13" in
            ' the box.
            SupplierCodeTextBox.Text = 1 + MaxForCod  'Calcolo il numero codice fornitore
        End If

        With SupplierSpareBindingSource.Current
            ' Column 1 of the new link row receives the spare id, tying the link to the spare on
            ' screen.
            .Item(1) = CInt(SpareIdBox.Text)
        End With

        'Fine sezione 
        '****************************************************************

        Dim zf As Zoom = New Zoom()
        With zf
            .Bindtable = "Fornitori"
            .FieldID = "For_id"
            .FieldDesc = "For_desc"
            .EditForm = "frmFornitori"

            ' On Yes the chosen supplier's id is read from the first cell of the picker's current
            ' row and its name is looked up; the picker is closed and disposed either way.
            If .ShowDialog() = DialogResult.Yes Then
                SupplierIdTextBoxButton.Text = .DG1.CurrentRow.Cells(0).Value
                SupplierNameTextBox.Text = AppDatabase.DescCostruttore(.DG1.CurrentRow.Cells(0).Value)

            End If
            .Close()
            .Dispose()
        End With

    End Sub

    Private Sub UndoSupplierButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoSupplierButton.Click

        ' RejectChanges discards every pending change to Fornitori_Ricambi, including a link row
        ' just added by AddSupplierButton_Click and never saved.
        Me.SupplierSpareBindingSource.EndEdit()
        If CheckSupplierChanges() Then
            Dim ris = MsgBox(Resources.GetValue(ResourceName.MSGUNDOCHANGE), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If ris = MsgBoxResult.Yes Then
                DataSet.Fornitori_Ricambi.RejectChanges()
                MsgBox(Resources.GetValue(ResourceName.MSGUNDOCHANGE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
            End If
        End If
        FornitoreRicambioAbilitaONOFF()

    End Sub

    ''' <summary>
    ''' EndEdit pushes the current row's edits into the table first; GetChanges returns Nothing only
    ''' when no row is added, modified or deleted.
    ''' </summary>
    Public Function CheckSupplierChanges() As Boolean
        Dim ChangesExist As Boolean
        SupplierSpareBindingSource.EndEdit()
        'controlla se i dati sono stati  modificati
        If DataSet.Fornitori_Ricambi.GetChanges Is Nothing Then
            ChangesExist = False
        Else
            ChangesExist = True
        End If
        Return ChangesExist

    End Function

    ''' <summary>
    ''' Yes saves the links, Cancel warns and stops the caller through the ByRef flag.
    ''' </summary>
    Private Sub Check4Suppliers(ByRef CanContinue As Boolean)
        'esegue il controllo sul data grid fornitori collegati allo spare
        If CheckSupplierChanges() Then
            Dim ris = MsgBox(Resources.GetValue(ResourceName.MSGQSAVEMOD), MsgBoxStyle.YesNoCancel, Resources.GetValue(ResourceName.DOMANDA))
            ' Answering No leaves the changes pending and lets the caller continue.
            If ris = MsgBoxResult.Yes Then
                SavesuppliersLinkMod()
            ElseIf ris = MsgBoxResult.Cancel Then
                MsgBox(Resources.GetValue(ResourceName.MSGDELLINKSPARESUP), MsgBoxStyle.Exclamation, Resources.GetValue(ResourceName.AVVISO))
                CanContinue = False
            End If
        End If
    End Sub

    'Salva le modifiche relative al contesto tra spare e fornitori sul data grid
    Private Sub SavesuppliersLinkMod()

        ' With no current link row nothing is saved, and the Add button and main navigator keep
        ' their current state.
        If Me.SupplierSpareBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        Me.SupplierSpareBindingSource.EndEdit()
        SupplierSpareTableAdapter.Update(DataSet.Fornitori_Ricambi)
        ' Re-enables the two controls that AddSupplierButton_Click disabled while a new link was
        ' being entered.
        Me.MainNavigator.Enabled = True

        Me.AddSupplierButton.Enabled = True
    End Sub

    Private Sub DeleteSpareButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSpareButton.Click
        Dim ris As Integer
        Dim CtrlX As Control

        If SpareIdBox.Text = "" Then Exit Sub

        'verifica che lo spare sia legato o meno a macchine
        ris = SpareMachineTableAdapter.SpareUse(SpareIdBox.Text)
        If ris <> 0 Then
            MsgBox(Resources.GetValue(ResourceName.MSGRICLINKEDTO) + " " + "Asset N." + " " + CStr(ris) + " " + Resources.GetValue(ResourceName.ASSET), MsgBoxStyle.Exclamation, Resources.GetValue(ResourceName.ERRORE))
            Exit Sub

        End If

        If SpareIdBox.Text <> "" Then
            ris = MsgBox(Resources.GetValue(ResourceName.MSGQCONFIRMDEL), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If ris = MsgBoxResult.No Then Exit Sub
            ' Supplier links for this spare are deleted in the database first, the link table is
            ' updated, and only then is the spare row removed and saved.
            SupplierSpareTableAdapter.Supplier4SpareDelete(SpareIdBox.Text)
            SupplierSpareTableAdapter.Update(DataSet.Fornitori_Ricambi)
            SpareBindingSource.RemoveCurrent()
            SpareTableAdapter.Update(DataSet.Ricambi)
        End If

        ' Unlike Load, Panel2 is disabled as a whole here; NewSpareButton_Click does not undo
        ' this, so it stays off until a spare is saved through SaveSpareButton or the Yes path of
        ' NewSpareButton.
        If SpareBindingSource.Count = 0 Then

            For Each CtrlX In MainSplitContainer.Panel1.Controls
                CtrlX.Enabled = False
            Next

            Me.NewSpareButton.Enabled = True
            Me.ExitButton.Enabled = True
            Me.MainNavigator.Enabled = True
            Me.MainSplitContainer.Enabled = True
            Me.MainSplitContainer.Panel2.Enabled = False

        End If

    End Sub

    Private Sub UndoSpareButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoSpareButton.Click
        ' RejectChanges below restores every row of Ricambi to its last saved state and drops a
        ' new unsaved spare.
        SpareBindingSource.EndEdit()
        If CheckSpareChanges() Then
            Dim ris = MsgBox(Resources.GetValue(ResourceName.MSGQUNDOCHANGES), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))

            If ris = MsgBoxResult.Yes Then
                DataSet.Ricambi.RejectChanges()
                MsgBox(Resources.GetValue(ResourceName.MSGUNDOCHANGE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Besides reporting changes, calling this ends the current edit on SpareBindingSource, which
    ''' several handlers rely on before they save.
    ''' </summary>
    Public Function CheckSpareChanges() As Boolean

        Dim ModEsist As Boolean

        SpareBindingSource.EndEdit()

        If DataSet.Ricambi.GetChanges Is Nothing Then
            ModEsist = False
        Else
            ModEsist = True
        End If

        Return ModEsist

    End Function

    ''' <summary>
    ''' Same check as CheckSpareChanges, applied to the spare-machine links; it also ends the
    ''' pending edit on that binding source.
    ''' </summary>
    Public Function RicMacChanges() As Boolean

        Dim ChangesExist As Boolean

        SpareMachineBindingSource.EndEdit()
        If DataSet.Ricambi_Macchine.GetChanges Is Nothing Then
            ChangesExist = False
        Else
            ChangesExist = True
        End If

        Return ChangesExist

    End Function

    ''' <summary>
    ''' Answering No rejects every pending change in Ricambi. ModSaveFlag is set only when the user saves.
    ''' </summary>
    Public Sub Ask4SaveRic()
        If CheckSpareChanges() Then
            Dim ris1 = MsgBox(Resources.GetValue(ResourceName.MSGQSAVEMOD), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If ris1 = MsgBoxResult.Yes Then
                Me.SpareTableAdapter.Update(DataSet.Ricambi)
                MsgBox(Resources.GetValue(ResourceName.MSGSAVECHANGE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
                ModSaveFlag = True
            Else
                DataSet.Ricambi.RejectChanges()
                MsgBox(Resources.GetValue(ResourceName.MSGUNDOCHANGE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))

            End If
        End If
    End Sub


    ''' <summary>
    ''' Mirrors Ask4SaveRic for the spare-machine links: the question is prefixed by the
    ''' LINKASSETSPARE text on its own line, Yes saves and sets ModSaveFlag, No rejects every
    ''' pending link change.
    ''' </summary>
    Public Sub Ask4saveRicMac()
        If RicMacChanges() Then
            Dim ris1 = MsgBox(Resources.GetValue(ResourceName.LINKASSETSPARE) + vbCrLf + Resources.GetValue(ResourceName.MSGQSAVEMOD), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))

            If ris1 = MsgBoxResult.Yes Then
                Me.SpareMachineTableAdapter.Update(DataSet.Ricambi_Macchine)

                MsgBox(Resources.GetValue(ResourceName.MSGSAVECHANGE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))
                ModSaveFlag = True
            Else
                DataSet.Ricambi_Macchine.RejectChanges()
                MsgBox(Resources.GetValue(ResourceName.MSGUNDOCHANGE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))

            End If
        End If
    End Sub

    ''' <summary>
    ''' Any of the four spare navigation buttons triggers the save-or-discard prompt for pending
    ''' spare changes.
    ''' </summary>
    Private Sub SpareNavigation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstSpareButton.Click, PreviousSpareButton.Click, NextSpareButton.Click, LastSpareButton.Click
        Ask4SaveRic()
    End Sub

    ''' <summary>
    ''' This handler drives every dependent view from the shown spare id. For id 57 and machine 3
    ''' the filters become "mac_id =3 AND Ric_id = 57", "Ricfor_id = 57" for movements and supplier
    ''' links, and "Ric_id =57" for DataTable2.
    ''' </summary>
    Private Sub SpareIdBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpareIdBox.TextChanged
        ' The box is emptied when the last spare is deleted; then there is no id to filter on.
        If SpareIdBox.Text = "" Then Exit Sub

        If MacIDPub <> 0 Then
            SpareMachineBindingSource.Filter = "mac_id =" + CStr(MacIDPub) + " AND Ric_id = " + SpareIdBox.Text
        End If

        MovementBindingSource.Filter = "Ricfor_id = " + SpareIdBox.Text
        SupplierSpareBindingSource.Filter = "Ricfor_id = " + SpareIdBox.Text
        ' Runs after the supplier-link filter is set, because it reads that binding source's Count
        ' to decide what to enable.
        FornitoreRicambioAbilitaONOFF()

        ' The CInt round trip requires numeric text.
        DataTable2BindingSource.Filter = "Ric_id =" + CStr(CInt(SpareIdBox.Text))
        AggDesc()
        MainImageSet()

    End Sub

    ''' <summary>
    ''' The picture path is built from the plant number, the spare id and the extension stored in
    ''' Ric_rows, with no dot before the extension: plant 1, id 57 and extension "jpg" give
    ''' StartupPath\retail\Ricambi_Picture\1\57\spare_57_jpg, the same name LoadImageMenuItem_Click
    ''' writes.
    ''' </summary>
    Public Sub MainImageSet()

        Dim cmd As New SqlCeCommand()
        Dim SpareFile As String
        Dim DirN As String
        Dim FExt As String = ""

        AppDatabase.StrSQL = "select Ric_rows from ricambi where ric_id = @id"

        cmd.Connection = AppDatabase.Cnn
        cmd.CommandText = AppDatabase.StrSQL
        cmd.Parameters.AddWithValue("@id", CInt(SpareIdBox.Text))
        ' ExecuteScalar gives Nothing when no row matches and DBNull for a null column;
        ' Convert.ToString turns both into an empty string.
        FExt = Convert.ToString(cmd.ExecuteScalar)
        ' The previous spare's picture is released, so a spare without one shows none and the
        ' file it came from is no longer locked.
        If SparePictureBox.Image IsNot Nothing Then SparePictureBox.Image.Dispose()
        SparePictureBox.Image = Nothing
        ' A null Ric_rows reads as "", and in VB comparing a String with Nothing is a string
        ' comparison, so a null and an empty Ric_rows both skip loading.
        If FExt <> Nothing Then 'C'è immagine collegata
            DirN = Application.StartupPath + "\retail\Ricambi_Picture\" + AppDatabase.PlantNum.ToString + "\" + SpareIdBox.Text
            SpareFile = "spare_" + SpareIdBox.Text + "_" + FExt

            ' A stored extension whose file is missing leaves the picture empty.
            If System.IO.File.Exists(DirN + "\" + SpareFile) Then
                SparePictureBox.Image = Image.FromFile(DirN + "\" + SpareFile)

            End If
        End If


    End Sub

    ''' <summary>
    ''' Returns the first column of the first row whose id column equals Val, with the table and
    ''' column names supplied by the caller. stat becomes True on a match and False otherwise, but
    ''' an empty Val returns "" without touching stat, so the caller's value carries over.
    ''' </summary>
    Private Function ReturnDesc(ByVal Val As String, ByVal Bindtable As String, ByVal FieldID As String, ByVal FieldDesc As String, ByRef stat As Boolean) As String
        Dim Rs As String
        Dim cmd As New SqlCeCommand()
        Dim Rdr As SqlCeDataReader

        If Val = "" Then
            Rs = ""
        Else
            AppDatabase.StrSQL = "select " + FieldDesc + " from " + Bindtable + " where " + FieldID + " = @val"
            cmd.CommandText = AppDatabase.StrSQL
            cmd.Connection = AppDatabase.Cnn
            cmd.Parameters.AddWithValue("@val", Val)
            Rdr = cmd.ExecuteReader
            If Rdr.Read Then
                Rs = Rdr(0) 'Questo e il risultato di tipo stringa
                stat = True
            Else
                Rs = ""
                stat = False
            End If
            ' The reader is closed before returning so the shared connection is free for the next
            ' command.
            Rdr.Close()
        End If
        Return Rs
    End Function

    'Aggiorna il campo descrizione nella maschera principale 
    Public Sub AggDesc()
        ' One Stat variable is reused for three lookups; because an empty code leaves it
        ' unchanged, a blank category after a successful unit lookup keeps it True, and the label
        ' is "" anyway.
        Dim Stat As Boolean = False

        UnitDescTextBox.Text = ReturnDesc(UnitTextBoxButton.Text, "marche", "mark_id", "mark_desc", Stat)
        ' An unknown unit code clears the code box itself, e.g. typing 99 with no matching marche
        ' row empties it; for category and brand only the label is cleared.
        If Stat = False Then UnitTextBoxButton.Text = ""

        CategLabel.Text = ReturnDesc(CategoryTextBoxButton.Text, "categorie", "Cat_id", "Cat_desc", Stat)
        If Stat = False Then CategLabel.Text = ""

        ' The supplier name uses DescCostruttore rather than ReturnDesc, so it has no found flag
        ' and its box is never cleared here.
        SupplierNameTextBox.Text = AppDatabase.DescCostruttore(SupplierIdTextBoxButton.Text)

        MarcaLabel.Text = ReturnDesc(MarcaTextBoxButton.Text, "Fornitori", "For_id", "For_desc", Stat)
        If Stat = False Then MarcaLabel.Text = ""
    End Sub

    Private Sub AddDocButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddDocButton.Click
        MsgBox(Resources.GetValue(ResourceName.SYSINADVERTENZACARDSPARE), MsgBoxStyle.Information, Resources.GetValue(ResourceName.AVVISO))

    End Sub

    Private Sub SupplierIdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ZCostr As New Zoom

        With ZCostr
            .Bindtable = "Fornitori"
            .FieldID = "For_id"
            .FieldDesc = "For_desc"
            .EditForm = "frmFornitori"

            If .ShowDialog() = DialogResult.Yes Then
                SupplierIdTextBoxButton.Text = .DG1.CurrentRow.Cells(0).Value
            End If
            .Close()
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Raised by the custom text box's button; opens the Zoom picker on Marche and, on Yes, copies
    ''' code and description from the first two cells of the chosen row.
    ''' </summary>
    Private Sub UnitTextBoxButton_TastoPremuto() Handles UnitTextBoxButton.TastoPremuto
        Dim ZMarche As Zoom = New Zoom()

        With ZMarche
            .TopLevel = True
            .Bindtable = "Marche"
            .FieldID = "mark_id"
            .FieldDesc = "mark_desc"
            .EditForm = "FrmMarche"
            If .ShowDialog() = DialogResult.Yes Then
                UnitTextBoxButton.Text = .DG1.CurrentRow.Cells(0).Value.ToString
                UnitDescTextBox.Text = .DG1.CurrentRow.Cells(1).Value.ToString

            End If
            .Close()
            .Dispose()
        End With
    End Sub

    Private Sub UnitTextBoxButton_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitTextBoxButton.KeyDown
        ' Enter refreshes all descriptions at once, not just the unit's.
        If e.KeyValue = Windows.Forms.Keys.Enter Then
            AggDesc()
        End If
    End Sub

    Private Sub CategoryTextBoxButton_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CategoryTextBoxButton.KeyPress
        'Con il tasto Invio si aggiorna la descrizione della categoria
        Select Case e.KeyChar()
            Case Is = ControlChars.Cr
                ' Enter looks up the category description directly through DescCategoria.
                CategLabel.Text = AppDatabase.DescCategoria(CategoryTextBoxButton.Text)


        End Select
    End Sub

    Private Sub CategoryTextBoxButton_TastoPremuto() Handles CategoryTextBoxButton.TastoPremuto
        Dim Zcatsp As New Zoom

        With Zcatsp

            .Bindtable = "categorie"
            .FieldID = "Cat_id"
            .FieldDesc = "Cat_desc"
            .EditForm = "FrmMarche"

            If .ShowDialog() = DialogResult.Yes Then
                CategoryTextBoxButton.Text = .DG1.CurrentRow.Cells(0).Value.ToString

                ' AggDesc refreshes every description, which updates the category label for the
                ' code just chosen.
                Call AggDesc()


            End If
            .Close()
            .Dispose()
        End With


    End Sub

    Private Sub MarcaTextBoxButton_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MarcaTextBoxButton.KeyPress
        'Con il tasto Invio si aggiorna la descrizione del costruttore
        Select Case e.KeyChar()

            Case Is = ControlChars.Cr
                ' The brand code is looked up in the supplier table via DescCostruttore, the same
                ' table the picker below lists.
                MarcaLabel.Text = AppDatabase.DescCostruttore(MarcaTextBoxButton.Text)

        End Select
    End Sub

    Private Sub MarcaTextBoxButton_TastoPremuto() Handles MarcaTextBoxButton.TastoPremuto
        Dim ZCostr As New Zoom

        With ZCostr
            .Bindtable = "Fornitori"
            .FieldID = "For_id"
            .FieldDesc = "For_desc"
            .EditForm = "frmFornitori"

            If .ShowDialog() = DialogResult.Yes Then
                MarcaTextBoxButton.Text = .DG1.CurrentRow.Cells(0).Value.ToString

                MarcaLabel.Text = AppDatabase.DescCostruttore(MarcaTextBoxButton.Text)

            End If
            .Close()
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Supplier picker for the current link row; on Yes the id and its name are both filled in.
    ''' </summary>
    Private Sub SupplierIdTextBoxButton_TastoPremuto() Handles SupplierIdTextBoxButton.TastoPremuto
        Dim ZCostr As New Zoom

        With ZCostr
            .Bindtable = "Fornitori"
            .FieldID = "For_id"
            .FieldDesc = "For_desc"
            .EditForm = "frmFornitori"

            If .ShowDialog() = DialogResult.Yes Then
                SupplierIdTextBoxButton.Text = .DG1.CurrentRow.Cells(0).Value

                SupplierNameTextBox.Text = AppDatabase.DescCostruttore(SupplierIdTextBoxButton.Text)

            End If
            .Close()
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' The main navigator is always re-enabled. With no links, every control on every tab is
    ''' disabled, leaving only the Add button. The SupplierNavigator sits on the first tab, so it is
    ''' switched back on afterwards.
    ''' </summary>
    Public Sub FornitoreRicambioAbilitaONOFF()

        Dim y As Integer

        Me.MainNavigator.Enabled = True

        If SupplierSpareBindingSource.Count = 0 Then

            ' Covers every tab page, not only the one holding the supplier fields.
            For y = 0 To MainTabControl.TabCount - 1
                For Each ctrl As Control In Me.MainTabControl.TabPages(y).Controls
                    ctrl.Enabled = False
                Next
            Next

            For y = 0 To SupplierNavigator.Items.Count - 1
                SupplierNavigator.Items(y).Enabled = False
            Next

            Me.AddSupplierButton.Enabled = True
            Me.SupplierNavigator.Enabled = True

        Else
            'ABILITAZIONE CONTROLLI DEL RAGGRUPPAMENTO
            For y = 0 To MainTabControl.TabCount - 1
                For Each ctrl As Control In Me.MainTabControl.TabPages(y).Controls
                    ctrl.Enabled = True
                Next
            Next

            For y = 0 To SupplierNavigator.Items.Count - 1
                SupplierNavigator.Items(y).Enabled = True
            Next


        End If


    End Sub

    Private Sub SparePictureBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SparePictureBox.MouseClick
        ' Only a right click opens the image context menu.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Me.ImageContextMenu.Show()
        End If
    End Sub

    'Inserimento della immagine principale catalogo nuovo
    Private Sub LoadImageMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadImageMenuItem.Click 'SALVA IMMAGINE SELEZIONATA
        ' ris stays True unless the user declines to replace an existing file; when it turns False
        ' neither the shown picture nor Ric_rows change.
        Dim ris As Boolean = True
        Dim FConncmd As New SqlCeCommand

        ImageFileDialog.Title = Resources.GetValue(ResourceName.MSGSELMAINIMG)

        ImageFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Dim SelectedImmage As DialogResult = ImageFileDialog.ShowDialog()

        If SelectedImmage = Windows.Forms.DialogResult.OK Then

            'verifico che la directory esista
            Dim DirN As String
            Dim FN As String
            Dim FExists As Boolean

            DirN = Application.StartupPath + "\retail\Ricambi_Picture\" + AppDatabase.PlantNum.ToString + "\" + SpareIdBox.Text

            ' The per-plant, per-spare folder is created on first use so the copy below has a
            ' destination.
            If Not System.IO.Directory.Exists(DirN) Then
                System.IO.Directory.CreateDirectory(DirN)
            End If

            'SalvaFile
            Dim sp() As String
            ' The extension is the second dot-separated piece of the file name, lowercased below:
            ' "Pump.JPG" gives "jpg", so spare 57 is stored as "spare_57_jpg".
            sp = System.IO.Path.GetFileName(ImageFileDialog.FileName).Split("."c) 'prendiamo estensione immagine
            FN = "spare_" + SpareIdBox.Text + "_" + sp(1).ToLower 'imposta spare_cod_cod.ext
            FExists = System.IO.File.Exists(DirN + "\" + FN)
            If FExists = False Then
                System.IO.File.Copy(ImageFileDialog.FileName, DirN + "\" + FN)
            Else
                Dim z1 As Integer

                z1 = MsgBox(Resources.GetValue(ResourceName.MSGQCHNGEXIMG), MsgBoxStyle.Information + MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
                If z1 = MsgBoxResult.No Then
                    ris = False
                Else
                    ' The shown picture may have been loaded from this very file, so it is
                    ' disposed first to release it before the delete.
                    SparePictureBox.Image.Dispose()
                    System.IO.File.Delete(DirN + "\" + FN)
                    System.IO.File.Copy(ImageFileDialog.FileName, DirN + "\" + FN, True)

                End If
            End If
            'Fine salvafile
            If ris = True Then

                ' The picture shown is read from the chosen source file, not from the copy just
                ' written.
                SparePictureBox.Image = Image.FromFile(ImageFileDialog.FileName)
                AppDatabase.StrSQL = "SELECT  ric_rows FROM ricambi WHERE ric_id = @id"
                FConncmd.CommandText = AppDatabase.StrSQL
                FConncmd.Connection = AppDatabase.Cnn
                FConncmd.Parameters.AddWithValue("@id", CInt(SpareIdBox.Text))
                ' Both branches write the lowercased extension into Ric_rows for this spare;
                ' Parameters.Clear is needed because @id was already added for the select on the
                ' same command.
                If Convert.ToString(FConncmd.ExecuteScalar) = "" Then 'no immagine collegata a Codice
                    AppDatabase.StrSQL = "UPDATE ricambi SET ric_rows = @ext WHERE ric_id = @id"
                    FConncmd.CommandText = AppDatabase.StrSQL
                    FConncmd.Connection = AppDatabase.Cnn
                    FConncmd.Parameters.Clear()
                    FConncmd.Parameters.AddWithValue("@id", CInt(SpareIdBox.Text))
                    FConncmd.Parameters.AddWithValue("@ext", sp(1).ToLower())
                    FConncmd.ExecuteNonQuery()
                Else
                    'C'e un immagine collegata a codice quindi
                    'si effettua l'aggiornamento del record sul Databases
                    AppDatabase.StrSQL = "UPDATE ricambi SET Ric_rows = @ext WHERE ric_id = @id"
                    FConncmd.CommandText = AppDatabase.StrSQL
                    FConncmd.Connection = AppDatabase.Cnn
                    FConncmd.Parameters.Clear()
                    FConncmd.Parameters.AddWithValue("@ext", sp(1).ToLower)
                    FConncmd.Parameters.AddWithValue("@id", CInt(SpareIdBox.Text))
                    FConncmd.ExecuteNonQuery()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the stored picture with the shell's default handler for that file; nothing happens
    ''' when no extension is stored or the file is missing.
    ''' </summary>
    Private Sub ZoomImageMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomImageMenuItem.Click
        Dim cmd As New SqlCeCommand
        Dim SpareFile As String
        Dim DirN As String
        Dim FExt As String = ""


        AppDatabase.StrSQL = "select Ric_rows from ricambi where ric_id = @id"

        cmd.Connection = AppDatabase.Cnn
        cmd.CommandText = AppDatabase.StrSQL
        cmd.Parameters.AddWithValue("@id", CInt(SpareIdBox.Text))
        FExt = Convert.ToString(cmd.ExecuteScalar)
        If FExt <> Nothing Then 'C'è immagine collegata
            DirN = Application.StartupPath + "\retail\Ricambi_Picture\" + AppDatabase.PlantNum.ToString + "\" + SpareIdBox.Text
            SpareFile = "spare_" + SpareIdBox.Text + "_" + FExt

            If System.IO.File.Exists(DirN + "\" + SpareFile) Then
                Process.Start(DirN + "\" + SpareFile)

            End If
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
