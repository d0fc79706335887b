Option Strict On
Public Class TBoxButton

#Region "Const&Delegates"
    ''' <summary>
    ''' Evento che viene generato quando viene premuto il bottone (senza dover premere INVIO nella casella di testo).
    ''' </summary>
    ''' <remarks></remarks>
    Public Event TastoPremuto()
#End Region

#Region "Properties"
    <System.ComponentModel.Category("Appearance"), _
        System.ComponentModel.Description("Testo che appare nella casella"), _
        System.ComponentModel.Bindable(True)> _
    Public Overrides Property Text() As String
        Get
            Return Me.TBox2.Text
        End Get
        Set(ByVal value As String)
            Me.TBox2.Text = value
        End Set
    End Property
#End Region

#Region "Methods"
    Sub New()
        Me.InitializeComponent()
        ' Under Mono an AutoSize control shrinks to its docked button and the box gets no width,
        ' so the control keeps the size its host gives it.
        Me.AutoSize = False
        Me.Height = 20
        Me.Panel1.Dock = DockStyle.Fill
        Btn.Height = Me.Panel1.Height - 10
        Me.TBox2.Height = Me.Panel1.Height
        Me.Btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn.Cursor = Cursors.Arrow
        Dim p As New Point
        p.X = 0
        p.Y = 1
        Me.TBox2.Location = p
        Me.Btn.Font = New Font("Arial", 6, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' Genera l'evento Tasto_Premuto
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PressioneTasto() Handles Btn.Click
        RaiseEvent TastoPremuto()
        ' This runs after every TastoPremuto handler returns, so focus ends in the box even if a
        ' handler moved it.
        TBox2.Focus()
    End Sub

    Private Sub TBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBox2.KeyPress
        ' Keystrokes land in the inner box, so without this the host's KeyPress handlers on this
        ' control never fire.
        Me.OnKeyPress(e)
    End Sub

    Private Sub TBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBox2.TextChanged
        ' Text reads the inner box, so this keeps TextChanged and binding on Text in step with
        ' typing.
        Me.OnTextChanged(e)
    End Sub
#End Region

End Class
