Imports System.Globalization
Imports System.Data.SqlServerCe

Public Class GenericEdit

    Public GenBindTable As String
    Public GenFormName As String
    Public GenColumnNames(10) As String

    'Creo il dataset
    Dim DSTable As New DataSet()
    'Creo la DataTable di comodo
    Dim GenTable As New DataTable()
    'Creo il BindingSource
    Dim SourceTable As New BindingSource()
    ' Creo il data adapter
    Dim DBAdapter As New SqlCeDataAdapter()

    Dim InitialFlag As Boolean = False
    Dim ModSaveFlag As Boolean = False

    Private Sub GenericEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Imposto la stringa di comando SQL
        StrSQL = "SELECT * FROM " & GenBindTable
        'Eseguo la query verso il database
        QueryDatabase(StrSQL)
        'Aggancio la griglia al BindingSource (after the query: under Mono the grid makes its
        'columns only when it is bound)
        GenericDgv.DataSource = SourceTable
        For I = 0 To GenericDgv.ColumnCount - 1
            With GenericDgv.Columns(I)
                'Copio l'header dalla stringa corrispondente
                .HeaderText = GenColumnNames(I)
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            End With
        Next
        'Ridefinisco il Title della Form
        Me.Text = GenFormName
        ' IDs are assigned by GenADD_Click, so users cannot edit them.
        GenericDgv.Columns(0).ReadOnly = True
        ' Mono's grid never raises RowValidating; there leaving the row runs the same check.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            AddHandler GenericDgv.RowLeave, Sub(s, ev) GenericDGV_RowValidating(s, New DataGridViewCellCancelEventArgs(ev.ColumnIndex, ev.RowIndex))
        End If

    End Sub
    Private Sub QueryDatabase(ByVal strQuery As String)
        Try
            ' Creo l'Adapter con la connessione e la stringa di comando
            DBAdapter = New SqlCeDataAdapter(strQuery, Cnn)
            ' Creo il Command Builder
            Dim CmdBuild As New SqlCeCommandBuilder(DBAdapter)
            'Imposto la localizzazione dei dati
            GenTable.Locale = CultureInfo.InvariantCulture
            ' Eseguo la Query e salvo il risultato nel Dataset
            DBAdapter.Fill(DSTable, "GendTable")
            ' Assegno al GenTable il displaymember del dataset
            GenTable = DSTable.Tables("GendTable")
            ' Assegno al SourceTable la sorgente dati del GenTable
            SourceTable.DataSource = GenTable
            'Autoformatto l'ampiezza delle colonne
            GenericDgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCellsExceptHeader)
        Catch myException As SqlCeException
            MessageBox.Show(GetValue(ResourceName.CONNECTERROR))
            Exit Sub
        End Try
    End Sub
    Private Sub GenADD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Dim NewRecord As DataRow
        NewRecord = DSTable.Tables("GendTable").NewRow
        DSTable.Tables("GendTable").Rows.Add(NewRecord)
        ' Suppresses the save prompt while the new row is being placed, because moving the current
        ' cell raises RowValidating on the previous row while the added row already counts as a
        ' change.
        InitialFlag = True
        ' Column 1 is used because column 0 holds the read-only ID; the last grid row is the one
        ' just added, since users cannot add rows themselves.
        GenericDgv.CurrentCell = GenericDgv(1, GenericDgv.RowCount - 1)
        ' The ID is the largest ID stored or already added here plus one, for example 41 gives 42
        ' and a second row before the save 43; an empty table gives 1.
        Dim AddedMax As Object = DSTable.Tables("GendTable").Compute("MAX([" & DSTable.Tables("GendTable").Columns(0).ColumnName & "])", "")
        NewRecord(0) = Math.Max(GetMaxIndex(), If(IsDBNull(AddedMax), 0, CInt(AddedMax))) + 1
        InitialFlag = False
    End Sub
    ''' <summary>
    ''' Assumes the table's first column (Colid 1) is the ID; returns 0 when the table has no rows.
    ''' </summary>
    Private Function GetMaxIndex() As Integer
        'Questa routine considera che il primo campo della tabella sia l'ID e lo restituisce
        Dim cmd As New SqlCeCommand
        StrSQL = "Select top 1 name from syscolumns where id = (select id from sysobjects where name = @TableName)" & _
                " and Colid = 1"
        cmd.CommandText = StrSQL
        cmd.Connection = Cnn
        cmd.Parameters.AddWithValue("@TableName", GenBindTable)

        Dim reader As SqlCeDataReader = cmd.ExecuteReader
        reader.Read()

        Dim PrimaryKey As String = CStr(reader(0))
        reader.Close()
        StrSQL = "SELECT MAX(" & PrimaryKey & ") from " & GenBindTable
        cmd.CommandText = StrSQL
        cmd.Connection = Cnn

        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader(0)) Then
            GetMaxIndex = 0
        Else
            GetMaxIndex = CInt(reader(0))
        End If
        reader.Close()
        cmd.Dispose()

    End Function
    Private Sub GenericDGV_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles _
        GenericDgv.RowValidating
        Dim response As Integer
        SourceTable.EndEdit()
        If Not DSTable.GetChanges Is Nothing And Not InitialFlag Then
            Try
                response = MsgBox(GetValue(ResourceName.MSGQSAVEMOD), _
                             vbYesNo, GetValue(ResourceName.DOMANDA))
                If response = vbYes Then
                    'Update the DataBase
                    DBAdapter.Update(DSTable, "GendTable")
                    ModSaveFlag = True
                    MsgBox(GetValue(ResourceName.MSGDBUPDATE), _
                        vbInformation, GetValue(ResourceName.AVVISO))
                Else
                    ' Declining discards every pending change in the dataset, including an added
                    ' row.
                    DSTable.RejectChanges()
                    GenericDgv.Refresh()
                    Exit Sub
                End If
            Catch myException As System.Exception
                ' A failed save keeps focus on the row so it can be completed.
                e.Cancel = True
                MsgBox(GetValue(ResourceName.MSGFIELDNOTSET), MsgBoxStyle.Exclamation, GetValue(ResourceName.ERRORE))
                Exit Sub
            End Try
        End If
    End Sub
    Private Sub ExitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Yes tells the caller that at least one save succeeded during this session.
        If ModSaveFlag Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Exit Sub
        Else
            Me.DialogResult = Windows.Forms.DialogResult.No
        End If
    End Sub
End Class
