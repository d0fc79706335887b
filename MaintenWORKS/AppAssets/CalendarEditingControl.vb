Namespace Global.AppAssets
    ''' <summary>
    ''' Date picker that CalendarCell shows while a grid date is being edited. The date picked goes
    ''' back to the grid through the formatted value.
    ''' </summary>
    Public Class CalendarEditingControl
        Inherits DateTimePicker
        Implements IDataGridViewEditingControl

        ''' <summary>
        ''' The grid hosting this editor. It is Nothing until the grid sets
        ''' EditingControlDataGridView, so OnValueChanged must check it before use.
        ''' </summary>
        Private GridView As DataGridView
        ''' <summary>
        ''' OnValueChanged sets this, and the grid reads and resets it through
        ''' EditingControlValueChanged. It starts False, so an editor opened and closed with no
        ''' change reports no edit.
        ''' </summary>
        Private ValueIsChanged As Boolean = False
        Private RowIndexNum As Integer

        Public Sub New()
            ' The Short format shows the same culture short date pattern that the formatted value
            ' getter returns, so the text on screen matches what goes back to the grid.
            Me.Format = DateTimePickerFormat.Short
        End Sub

        Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                ' The time part of Value is dropped, so a cell only ever receives a date.
                Return Me.Value.ToShortDateString()
            End Get
            Set(ByVal value As Object)
                ' A non-string value is ignored and the current date stays. A string that
                ' DateTime.Parse cannot read in the current culture throws FormatException. A
                ' different date raises ValueChanged, which marks the edit as changed.
                If TypeOf value Is String Then
                    Me.Value = DateTime.Parse(CStr(value))
                End If
            End Set
        End Property

        ''' <summary>
        ''' The context is ignored, so every error context gets the same short date string.
        ''' </summary>
        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return EditingControlFormattedValue
        End Function

        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            ' Only the font, calendar text colour and month background come from the cell style.
            ' Alignment and the picker's own box colours keep their defaults.
            Me.Font = dataGridViewCellStyle.Font
            Me.CalendarForeColor = dataGridViewCellStyle.ForeColor
            Me.CalendarMonthBackground = dataGridViewCellStyle.BackColor
        End Sub

        Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return RowIndexNum
            End Get
            Set(ByVal value As Integer)
                RowIndexNum = value
            End Set
        End Property

        ' The picker keeps the arrow and paging keys, which change the day, month and year.
        Public Function EditingControlWantsInputKey(ByVal key As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            ' Masking with Keys.KeyCode strips the modifier flags, so Shift+Up is still kept by
            ' the picker. Any other key goes to the picker only when the grid does not claim it.
            Select Case key And Keys.KeyCode
                Case Keys.Left, Keys.Up, Keys.Down, Keys.Right, Keys.Home, Keys.End, Keys.PageDown, Keys.PageUp
                    Return True
                Case Else
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        ''' <summary>
        ''' There is no text selection to prepare, so selectAll is ignored.
        ''' </summary>
        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        End Sub

        Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                ' A changed date never changes the editor's size or place.
                Return False
            End Get
        End Property

        Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                Return GridView
            End Get
            Set(ByVal value As DataGridView)
                GridView = value
            End Set
        End Property

        Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return ValueIsChanged
            End Get
            Set(ByVal value As Boolean)
                ValueIsChanged = value
            End Set
        End Property

        Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        ' Tells the grid the cell changed, so the date picked is stored when the edit ends. The
        ' cell sets the first date before the grid is handed over (under Mono).
        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            ValueIsChanged = True
            If GridView IsNot Nothing Then GridView.NotifyCurrentCellDirty(True)
            ' The base call comes last, so ValueChanged subscribers see the cell already marked
            ' dirty.
            MyBase.OnValueChanged(eventargs)
        End Sub
    End Class
End Namespace
