''' <summary>
''' Lets the user view, add and delete the dated states of the machine identified by StateMac_Id,
''' shown in StatiMacGrid and stored in the StatiMacchina table through AppDatabase.Cnn. Load fills
''' the grid from StatiMacchina joined with ProgrammaCicliMacchina. AddRowButton appends a row with
''' the next order number. Choosing state 2 in the combo column locks and clears the hour and cycle
''' cells. When the user leaves a new row, RowValidating checks it and asks whether to save it; a
''' refused row is dropped later by SelectionChanged through the RowToDiscard flag. Deletes go
''' straight to the database, and both saving and deleting set AppDatabase.FlagLastStateMod.
''' </summary>
Public Class frmMacState
    Public StateMac_Id As String
    Public Table As New DataTable
    Dim GridRowValidate As Boolean = False
    Dim SwitchStato As ComboBox
    Dim ComboSelected As Boolean = False
    Dim RowToDelete As Boolean = False
    Dim RowToDiscard As Boolean = False

    Private Sub frmMacState_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MacStatusAdapter.Fill(Me.MaintenanceData.tbl_macstatus)
        Me.MachineStatesAdapter.Fill(Me.MaintenanceData.StatiMacchina)
        Me.MacStatusSource.Filter = "IdMacchina="
        PopolaGriglia()


        ' The handler is attached here rather than with Handles so that KeyDown can detach it
        ' while it removes a row.
        AddHandler StatiMacGrid.RowValidating, New DataGridViewCellCancelEventHandler(AddressOf StatiMacGrid_RowValidating)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddRowButton.Click
        Dim MySqlCmda As New SqlServerCe.SqlCeCommand
        Dim MaxOrdine, LastRow As Integer
        Dim IndexRow As Object
        LastRow = 0

        ' The maximum is taken over the whole table, not only this machine, so every order number
        ' is unique across machines. Example: if the maximum is 7, the new row gets 8; on an empty
        ' table ExecuteScalar returns DBNull and the first row gets 1.
        AppDatabase.StrSQL = "select max([NumeroOrdine]) from [StatiMacchina]"
        MySqlCmda.Connection = AppDatabase.Cnn
        MySqlCmda.CommandText = AppDatabase.StrSQL

        IndexRow = MySqlCmda.ExecuteScalar
        If Not IsDBNull(IndexRow) Then
            MaxOrdine = CInt(IndexRow)
        Else
            MaxOrdine = 0
        End If

        ' RowCount is read before Rows.Add, so it is the index the new row takes. Example: with 3
        ' rows, the new row goes at index 3.
        If StatiMacGrid.RowCount = 0 Then
            LastRow = 0
        Else
            LastRow = StatiMacGrid.RowCount()
        End If

        ' The grid may have been left read-only by the last save in RowValidating, so it is
        ' reopened before the row is added.
        StatiMacGrid.ReadOnly = False
        StatiMacGrid.Rows.Add()
        StatiMacGrid.CurrentCell = StatiMacGrid.Rows(LastRow).Cells(0)
        StatiMacGrid.CurrentCell.Value = MaxOrdine + 1


    End Sub

    ''' <summary>
    ''' Only the combo in column 1 is remembered. CellValidating uses the flag and the saved control
    ''' to react to the state just picked.
    ''' </summary>
    Private Sub StatiMacGrid_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles StatiMacGrid.EditingControlShowing
        If StatiMacGrid.CurrentCell.ColumnIndex = 1 Then
            ComboSelected = True
            SwitchStato = e.Control
        End If

    End Sub

    ''' <summary>
    ''' Each failing check overwrites ErrorText, so only the last failure is shown, but any failure
    ''' cancels the move off the row.
    ''' </summary>
    Private Sub StatiMacGrid_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        Dim GridRow As New DataGridViewRow
        Dim MySqlCmda As New SqlServerCe.SqlCeCommand

        GridRow = StatiMacGrid.Rows(e.RowIndex)
        If GridRow.Cells(1).Value Is Nothing Then
            GridRow.ErrorText = Resources.GetValue(ResourceName.MSGSTATENOTSEL)
            e.Cancel = True
        End If
        If GridRow.Cells(2).Value Is Nothing Then
            GridRow.ErrorText = Resources.GetValue(ResourceName.MSGDATENOTSEL)
            e.Cancel = True
        End If
        If GridRow.Cells(3).Value Is Nothing Then
            GridRow.ErrorText = Resources.GetValue(ResourceName.MSGHDNOTSEL)
            e.Cancel = True
        End If
        ' This runs even when the hour cell was empty, and the comparison is late-bound on the
        ' cell's Object value.
        If GridRow.Cells(3).Value < 0 Or GridRow.Cells(3).Value > 24 Then
            GridRow.ErrorText = Resources.GetValue(ResourceName.MSGHDERROR)
            e.Cancel = True
        End If

        If e.Cancel Then
            Exit Sub
        End If
        ' Only a changed row triggers the save prompt. Answering No sets RowToDiscard, and
        ' SelectionChanged then removes the row.
        If StatiMacGrid.IsCurrentRowDirty Then
            ' Valore DialogResult
            Dim Answer As Integer = MsgBox(Resources.GetValue(ResourceName.MSGQSAVEMOD), vbYesNo, Resources.GetValue(ResourceName.DOMANDA))
            '   Chiudo la riga senza salvare  
            e.Cancel = False
            '   Salvo la riga e chiudo
            If Answer = vbYes Then
                ' MODIFICO LO STATO AVVISA IL PRIMA GRID VIEW
                AppDatabase.FlagLastStateMod = True
                ' Richiamo la riga corrente
                Dim NewDataRow As DataGridViewRow
                NewDataRow = StatiMacGrid.CurrentRow

                ' Aggiorno il DB
                AppDatabase.StrSQL = "INSERT INTO StatiMacchina (NumeroOrdine,IdMacchina,IdStato,DataStato,OraStato) VALUES (@NumeroOrdine,@IdMacchina,@IdStato,@DataStato,@OraStato)"


                MySqlCmda.CommandText = AppDatabase.StrSQL
                MySqlCmda.Connection = AppDatabase.Cnn
                MySqlCmda.Parameters.Clear()
                MySqlCmda.Parameters.AddWithValue("@NumeroOrdine", NewDataRow.Cells(0).Value)
                MySqlCmda.Parameters.AddWithValue("@IdMacchina", StateMac_Id)
                MySqlCmda.Parameters.AddWithValue("@IdStato", NewDataRow.Cells(1).Value)
                MySqlCmda.Parameters.AddWithValue("@DataStato", NewDataRow.Cells(2).Value)
                MySqlCmda.Parameters.AddWithValue("@OraStato", NewDataRow.Cells(3).Value)
                MySqlCmda.ExecuteNonQuery()

                ' For state 1, the seven cycle check boxes are written into the SQL text.
                ' CInt(True) is -1 in VB, so Math.Abs stores 1 for a ticked box and 0 for an
                ' unticked one. The cycle row's IdMacchina is the state's order number, the same
                ' key PopolaGriglia joins on.
                If NewDataRow.Cells(1).Value = 1 Then
                    ' Popolo il db di aggiornamento dello stato della macchina
                    AppDatabase.StrSQL = "INSERT INTO ProgrammaCicliMacchina (IdMacchina,Q5,Q10,Q20,Q50,X10,X20,X50) VALUES (@IdMacchina" _
                   & "," & Math.Abs(CInt(NewDataRow.Cells(4).Value)) _
                   & "," & Math.Abs(CInt(NewDataRow.Cells(5).Value)) _
                   & "," & Math.Abs(CInt(NewDataRow.Cells(6).Value)) _
                   & "," & Math.Abs(CInt(NewDataRow.Cells(7).Value)) _
                   & "," & Math.Abs(CInt(NewDataRow.Cells(8).Value)) _
                   & "," & Math.Abs(CInt(NewDataRow.Cells(9).Value)) _
                   & "," & Math.Abs(CInt(NewDataRow.Cells(10).Value)) _
                   & ")"

                    MySqlCmda.CommandText = AppDatabase.StrSQL
                    MySqlCmda.Connection = AppDatabase.Cnn
                    MySqlCmda.Parameters.Clear()
                    MySqlCmda.Parameters.AddWithValue("@IdMacchina", NewDataRow.Cells(0).Value)
                    MySqlCmda.ExecuteNonQuery()
                End If
                ' Once a state-2 row is saved, the red marking that CellValidating applied to its
                ' locked cells is removed.
                If NewDataRow.Cells(1).Value = 2 Then
                    For i = 3 To 10
                        NewDataRow.Cells(i).Style.BackColor = Color.Empty
                    Next
                End If
                ' The grid stays read-only until AddRowButton or a discarded row reopens it.
                StatiMacGrid.ReadOnly = True
                NewDataRow = Nothing
            Else
                RowToDiscard = True
            End If
        End If
    End Sub

    Private Sub StatiMacGrid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles StatiMacGrid.CellValidating
        ' Editing the date cell clears any error left on the row by RowValidating.
        If StatiMacGrid.IsCurrentCellDirty Then
            If StatiMacGrid.CurrentRow.Cells(2).Selected Then
                StatiMacGrid.CurrentRow.ErrorText = String.Empty
            End If
        End If


        If ComboSelected Then
            ComboSelected = False
            Dim GridRow As DataGridViewRow
            ' Seleziono la riga corrente
            GridRow = StatiMacGrid.CurrentRow
            ' State 2 forces the hour to 0, clears the seven cycle flags and marks all of them
            ' read-only and red. Any other state unlocks hours and cycles and ticks every cycle
            ' box.
            If SwitchStato.SelectedValue = 2 Then
                GridRow.Cells(3).Value = 0
                GridRow.Cells(3).ReadOnly = True
                GridRow.Cells(3).Style.BackColor = Color.Red
                For i = 4 To 10
                    GridRow.Cells(i).Value = False
                    GridRow.Cells(i).ReadOnly = True
                    GridRow.Cells(i).Style.BackColor = Color.Red
                Next
            Else
                For i = 3 To 10
                    GridRow.Cells(i).ReadOnly = False
                    GridRow.Cells(i).Style.BackColor = Color.Empty
                    If i > 3 Then
                        GridRow.Cells(i).Value = True
                    End If
                Next
            End If
            GridRow = Nothing
        End If
    End Sub


    ''' <summary>
    ''' The query is an inner join, so a state is listed only if a ProgrammaCicliMacchina row has
    ''' IdMacchina equal to that state's NumeroOrdine. Rows come in NumeroOrdine order.
    ''' </summary>
    Sub PopolaGriglia()
        Dim MySqlCmd As New SqlServerCe.SqlCeCommand
        Dim MySqlDr As SqlServerCe.SqlCeDataReader
        Dim i, k As Integer

        AppDatabase.StrSQL = "SELECT StatiMacchina.NumeroOrdine," _
        & "StatiMacchina.IdStato,StatiMacchina.DataStato,StatiMacchina.OraStato," _
        & "ProgrammaCicliMacchina.Q5,ProgrammaCicliMacchina.Q10,ProgrammaCicliMacchina.Q20," _
        & "ProgrammaCicliMacchina.Q50,ProgrammaCicliMacchina.X10," _
        & "ProgrammaCicliMacchina.X20,ProgrammaCicliMacchina.X50 " _
        & "FROM [StatiMacchina],[ProgrammaCicliMacchina] WITH(INDEX(ProgrammaIndex)) WHERE [StatiMacchina].[IdMacchina]=@IdMacchina AND [ProgrammaCicliMacchina].[IdMacchina]=[StatiMacchina].[NumeroOrdine] Order by NumeroOrdine"

        MySqlCmd.Connection = AppDatabase.Cnn
        MySqlCmd.CommandText = AppDatabase.StrSQL
        MySqlCmd.Parameters.AddWithValue("@IdMacchina", StateMac_Id)

        MySqlDr = MySqlCmd.ExecuteReader

        ' ripopolo la griglia con i dati
        k = 0
        While MySqlDr.Read()
            StatiMacGrid.Rows.Add()
            ' The eleven reader columns map one-to-one onto grid columns 0 to 10, in the SELECT
            ' order: order number, state, date, hour, then the seven cycle values.
            For i = 0 To 10
                StatiMacGrid.Rows(k).Cells(i).Value = MySqlDr.Item(i)
            Next
            k += 1
        End While
        MySqlDr.Close()
        MySqlCmd.Dispose()
    End Sub



    ''' <summary>
    ''' The refused row is assumed to be the last one, as AddRowButton always appends. Removing it
    ''' and reopening the grid happen here, after validation has finished, instead of inside
    ''' RowValidating.
    ''' </summary>
    Private Sub StatiMacGrid_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatiMacGrid.SelectionChanged
        If RowToDiscard Then
            RowToDiscard = False
            StatiMacGrid.Rows.RemoveAt(StatiMacGrid.Rows.Count - 1)
            StatiMacGrid.ReadOnly = False
        End If
    End Sub

    Private Sub DeleteRowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRowButton.Click
        Dim ReturnVal As Integer = 0
        Dim MySqlCmdd As New SqlServerCe.SqlCeCommand
        ReturnVal = MsgBox(Resources.GetValue(ResourceName.MSGQCONFIRMDEL), vbYesNo, Resources.GetValue(ResourceName.DOMANDA))
        If ReturnVal = vbYes Then
            ' The check comes after the prompt, so with no current row the user is asked but
            ' nothing happens.
            If StatiMacGrid.CurrentRow Is Nothing Then
                Exit Sub
            End If
            ' ELIMINO STATO AVVISA IL PRIMA GRID VIEW

            AppDatabase.FlagLastStateMod = True
            ' NumeroOrdine alone identifies the state row, because new numbers come from the
            ' table-wide maximum.
            AppDatabase.StrSQL = "DELETE FROM [StatiMacchina] WHERE (NumeroOrdine=@NumeroOrdine)"
            MySqlCmdd.CommandText = AppDatabase.StrSQL
            MySqlCmdd.Connection = AppDatabase.Cnn
            MySqlCmdd.Parameters.Clear()
            MySqlCmdd.Parameters.AddWithValue("@NumeroOrdine", StatiMacGrid.CurrentRow.Cells(0).Value)
            MySqlCmdd.ExecuteNonQuery()
            ' Only a state 1 has a cycle row, keyed by its order number, so only then is the
            ' second delete issued.
            If StatiMacGrid.CurrentRow.Cells(1).Value = 1 Then
                AppDatabase.StrSQL = "DELETE FROM [ProgrammaCicliMacchina] WHERE (IdMacchina=@IdMacchina)"
                MySqlCmdd.CommandText = AppDatabase.StrSQL
                MySqlCmdd.Connection = AppDatabase.Cnn
                MySqlCmdd.Parameters.Clear()
                MySqlCmdd.Parameters.AddWithValue("@IdMacchina", StatiMacGrid.CurrentRow.Cells(0).Value)
                MySqlCmdd.ExecuteNonQuery()
            End If
            StatiMacGrid.Rows.RemoveAt(StatiMacGrid.CurrentRow.Index)
        End If


    End Sub

    Private Sub ConfirmButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        ' Setting DialogResult closes the form when it is shown modally, and the caller gets OK.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub StatiMacGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StatiMacGrid.KeyDown
        ' Escape drops the last grid row. RowValidating is detached during the removal so the row
        ' being thrown away is neither checked nor offered for saving. VB matches the new delegate
        ' to the one attached in Load, because both use the same method on the same instance.
        If e.KeyCode = Keys.Escape AndAlso StatiMacGrid.Rows.Count > 0 Then
            RemoveHandler StatiMacGrid.RowValidating, New DataGridViewCellCancelEventHandler(AddressOf StatiMacGrid_RowValidating)
            StatiMacGrid.Rows.RemoveAt(StatiMacGrid.Rows.Count - 1)
            AddHandler StatiMacGrid.RowValidating, New DataGridViewCellCancelEventHandler(AddressOf StatiMacGrid_RowValidating)
        End If
    End Sub
End Class
