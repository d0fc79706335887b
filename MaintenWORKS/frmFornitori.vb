Public Class frmFornitori
    Public Choise As Boolean
    Public PressedButton As Integer
    Public Inserimento As Boolean
    Dim FlagIns As Boolean
    Dim FlagModUpdate As Boolean = False
    Public SelectId As Integer
    Private Sub frmFornitori_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TableAdapter.Fill(Me.DataSet.Fornitori)
        Inserimento = False
        If Not Me.Owner Is Nothing Then
            If Me.Owner.Name = "frmTabForn" Then
                If SelectId > 0 Then
                    ' SelectId holds a For_Id value, not a row index; Find turns it into a
                    ' position, so the table must be filled first.
                    Me.RecordSource.Position = Me.RecordSource.Find("For_Id", SelectId)
                End If
            End If
        End If
    End Sub

    ' Add a new record
    Private Sub AddNewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewButton.Click
        CheckSaveORQuit()
        Inserimento = True
        AddNewButton.Enabled = False
        ' Under Mono AddNew leaves the position on the old row, so it is moved to the new one.
        Me.RecordSource.Position = Me.RecordSource.IndexOf(Me.RecordSource.AddNew())
        ' The new id is the largest id plus one, so with ids 1, 2 and 12 this shows 13.
        Dim LastId As Object = Me.DataSet.Fornitori.Compute("MAX(For_Id)", "")
        IdTextBox.Text = If(IsDBNull(LastId), 1, LastId + 1)
        ExitButton.Enabled = False
        MovePreviousButton.Enabled = False
        MoveFirstButton.Enabled = False
    End Sub

    ' Delete Record
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        AddNewButton.Enabled = True
        ExitButton.Enabled = True
    End Sub

	Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SalvaRiga()
	End Sub

    ' Save record
    Public Sub SalvaRiga()
        AddNewButton.Enabled = True
        ' EndEdit commits the edit in the bound controls to the row; without it Update would not
        ' see the current edit. Under Mono EndEdit writes no box into the row, validation does.
        Me.ValidateChildren()
        Me.RecordSource.EndEdit()
        Me.TableAdapter.Update(Me.DataSet.Fornitori)
        FlagModUpdate = True
    End Sub

    Private Sub SaveButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            SalvaRiga()
            ' These run only if the save raised no exception, so a failed insert keeps navigation
            ' locked.
            ExitButton.Enabled = True
            MovePreviousButton.Enabled = True
            MoveFirstButton.Enabled = True
        Catch ex As Exception
            ' The message on the description shows when the error text names For_desc, in
            ' whatever case; any other failure shows its own text.
            If ex.Message.ToLower.Contains("for_desc") Then ' Description duplicated
                MsgBox(Resources.GetValue(ResourceName.MSGINSDESCSUPP), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.AVVISO))
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))
            End If
        End Try
        Inserimento = True
    End Sub

    ' Move to First record
    Private Sub MoveFirstButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveFirstButton.Click
        CheckSaveORQuit()
	End Sub

    ' Move previous record
    Private Sub MovePreviousButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MovePreviousButton.Click
        CheckSaveORQuit()
	End Sub

    ' Move next record
    Private Sub MoveNextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveNextButton.Click
        CheckSaveORQuit()
	End Sub

    ' Move last record
    Private Sub MoveLastButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveLastButton.Click
        CheckSaveORQuit()
	End Sub

    ' Under Mono EndEdit writes no box into the row: the box the user changed is written here, as
    ' leaving it would do.
    Private Sub CommitEditedBox()
        Dim EditedBox As TextBoxBase = TryCast(Me.ActiveControl, TextBoxBase)
        If EditedBox IsNot Nothing AndAlso EditedBox.Modified Then
            EditedBox.Modified = False
            For Each BoxBinding As Binding In EditedBox.DataBindings
                BoxBinding.WriteValue()
            Next
        End If
    End Sub

    ' Check XSave before New, Update, Delete, Move
    Private Function CheckSaveORQuit() As Boolean
        ' GetChanges returns Nothing when no row was added, changed or deleted, so the user is
        ' asked nothing. True comes back only after a save; answering No leaves the changes
        ' pending. The box being edited is committed first, so a changed row counts. Under Mono
        ' a box left after a save writes back its value, which marks the row changed: a supplier
        ' whose values are all as saved is no change.
        CommitEditedBox()
        Me.RecordSource.EndEdit()
        For Each Supplier As DataRow In Me.DataSet.Fornitori.Select("", "", DataViewRowState.ModifiedCurrent)
            If Me.DataSet.Fornitori.Columns.Cast(Of DataColumn).All(Function(c) Supplier(c).Equals(Supplier(c, DataRowVersion.Original))) Then Supplier.AcceptChanges()
        Next
        If Me.DataSet.Fornitori.GetChanges() Is Nothing Then
            Return False
        Else
            Dim AAnswer As Integer = MsgBox(Resources.GetValue(ResourceName.MSGQSAVEMOD), MsgBoxStyle.YesNo, Resources.GetValue(ResourceName.DOMANDA))
            If AAnswer = vbYes Then
                SalvaRiga()
                Return True
            End If
        End If
    End Function

    ' Exit
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        CheckSaveORQuit()
        ' FlagModUpdate tells the owner whether any save happened while the form was open.
        If Me.FlagModUpdate Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.No
        End If
    End Sub

    Private Sub WebTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebTextBox.DoubleClick
        If Not WebTextBox.Text = "" Then
            Process.Start(Me.WebTextBox.Text)
        End If
    End Sub

    ' Select with filter
    Private Sub FilterTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterTextBox.TextChanged
        ' Quotes are doubled so a typed ' cannot close the string literal in the filter
        ' expression. Like needs text, so the number id is compared as text.
        RecordSource.Filter = "Convert(For_ID, 'System.String') Like '%" + FilterTextBox.Text.Replace("'", "''") + "%'"
    End Sub

	Private Sub RefmecEmailTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefmecEmailTextBox.DoubleClick
		If Not Me.RefmecEmailTextBox.Text = "" Then
			Process.Start(String.Format("mailto:{0}", Me.RefmecEmailTextBox.Text))
		End If
	End Sub
End Class
