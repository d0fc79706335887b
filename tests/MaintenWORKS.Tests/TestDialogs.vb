''' <summary>
''' Answers the program's modal message boxes and input boxes during a test, in the order queued.
''' A DialogResult (or MsgBoxResult) answers a message box; a String fills an input box and presses
''' OK; Nothing presses an input box's Cancel. Each dialog answered is recorded in Seen as
''' "title|message".
''' </summary>
Public NotInheritable Class TestDialogs
    Private Shared ReadOnly Pending As New Queue(Of Object)
    Public Shared ReadOnly Seen As New List(Of String)
    Private Shared Ticker As Timer

    Public Shared Sub Answer(ParamArray answers() As Object)
        Pending.Clear()
        Seen.Clear()
        For Each a As Object In answers
            Pending.Enqueue(a)
        Next
        If Ticker Is Nothing Then
            Ticker = New Timer With {.Interval = 50}
            AddHandler Ticker.Tick, AddressOf Tick
        End If
        Ticker.Start()
    End Sub

    Public Shared ReadOnly Property Remaining As Integer
        Get
            Return Pending.Count
        End Get
    End Property

    Private Shared Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If Not f.Modal OrElse Not f.Visible OrElse f.Tag Is "answered" Then Continue For
            Dim isMessage As Boolean = f.GetType.FullName.Contains("MessageBox")
            Dim input As TextBox = f.Controls.OfType(Of TextBox).FirstOrDefault
            If Not isMessage AndAlso (f.GetType IsNot GetType(Form) OrElse input Is Nothing) Then Continue For
            Dim answer As Object = If(Pending.Count > 0, Pending.Dequeue(), Nothing)
            Dim field = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim message As String = If(field IsNot Nothing, CStr(field.GetValue(f)), f.Controls.OfType(Of Label).Select(Function(l) l.Text).FirstOrDefault)
            Seen.Add(f.Text & "|" & message)
            f.Tag = "answered"
            Dim wanted As DialogResult
            If isMessage Then
                wanted = If(answer Is Nothing, DialogResult.OK, CType(CInt(answer), DialogResult))
            ElseIf answer Is Nothing Then
                wanted = DialogResult.Cancel
            Else
                input.Text = CStr(answer)
                wanted = DialogResult.OK
            End If
            Dim button As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = wanted OrElse (b.DialogResult = DialogResult.None AndAlso b.Text = wanted.ToString))
            If button IsNot Nothing Then button.PerformClick() Else f.DialogResult = wanted
        Next
    End Sub
End Class
