Public Class Stabilimento
    Public Name As String
    Public Sub New(ByVal new_name As String)
        Name = new_name
    End Sub
End Class


Public Class Reparto
    Public Name As String
    Public IdRep As Integer
    Public Sub New(ByVal new_name As String, ByVal Id As Integer)
        Name = new_name
        IdRep = Id
    End Sub
End Class

Public Class Macchine
    Public Name As String
    Public IdMac As Integer
    Public Sub New(ByVal new_name As String, ByVal Id As Integer)
        Name = new_name
        IdMac = Id
    End Sub
End Class

''' <summary>
''' Grid column whose cells are CalendarCell, so values are edited as dates through
''' CalendarEditingControl.
''' </summary>
Public Class CalendarColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New CalendarCell())
    End Sub

    Public Overrides Property CellTemplate() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)
            ' Ensure that the cell used for the template is a CalendarCell.
            If value IsNot Nothing AndAlso Not value.GetType().IsAssignableFrom(GetType(CalendarCell)) Then
                Throw New InvalidCastException("Must be a CalendarCell")
            End If
            MyBase.CellTemplate = value

        End Set
    End Property
End Class

''' <summary>
''' Shows values as day/month/year whatever the machine culture is.
''' </summary>
Public Class CalendarCell
    Inherits DataGridViewTextBoxCell

    Public Sub New()
        ' Set up the default style.
        Me.Style.Format = "dd/MM/yyyy"
    End Sub
    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)

        ' Set the value of the editing control to the current cell value. Under Mono the text-box
        ' cell's own set-up would put its text box in place of the picker; there the grid hands the
        ' picker its grid, style and value itself after this call.
        If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
        ' The grid builds its editing control from EditType, so this cast matches the control
        ' it created.
        Dim ctl As AppAssets.CalendarEditingControl = CType(Me.DataGridView.EditingControl, AppAssets.CalendarEditingControl)
        ' An empty cell opens the editor on the current date rather than failing in CDate.
        If Me.Value Is Nothing Then
            ctl.Value = CDate(DefaultNewRowValue)
        Else
            ctl.Value = CDate(Me.Value)
        End If
    End Sub

    Public Overrides ReadOnly Property EditType() As Type
        Get
            ' Return the type of the editing contol that CalendarCell uses.
            Return GetType(AppAssets.CalendarEditingControl)
        End Get
    End Property

    Public Overrides ReadOnly Property ValueType() As Type
        Get
            ' Return the type of the value that CalendarCell contains.
            Return GetType(DateTime)
        End Get
    End Property

    ''' <summary>
    ''' This is read on every call, so each new row gets the moment it was created, time of day
    ''' included. The dd/MM/yyyy format hides the time.
    ''' </summary>
    Public Overrides ReadOnly Property DefaultNewRowValue() As Object
        Get
            ' Use the current date as the default value.
            Return DateTime.Now
        End Get
    End Property
End Class
