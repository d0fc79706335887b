Option Strict Off
Option Explicit On

Namespace MANUTENZIONEDataSet2TableAdapters

    '''<summary>
    '''The connection and commands of a table adapter over one table of the plant database, whose
    '''columns have the names of the typed table: the SELECT of its columns and, when the table is
    '''given, the INSERT, UPDATE and DELETE of its rows by the first column.
    '''</summary>
    Public MustInherit Class PlainTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _selectText As String
        Private ReadOnly _tableName As String
        Private ReadOnly _columns() As String
        Private _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction

        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal selectText As String, ByVal tableName As String, ByVal ParamArray columns() As String)
            _selectText = If(selectText, "SELECT " & String.Join(", ", columns) & " FROM " & tableName)
            _tableName = tableName
            _columns = columns
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (_adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return _adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (_connection Is Nothing) Then
                    _connection = New Global.System.Data.SqlServerCe.SqlCeConnection(Global.MaintenWORKS.My.MySettings.Default.MANUTENZIONEConnectionString)
                End If
                Return _connection
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeConnection)
                _connection = value
                For Each command As Global.System.Data.SqlServerCe.SqlCeCommand In Me.Commands
                    command.Connection = value
                Next
            End Set
        End Property

        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeTransaction)
                _transaction = value
                For Each command As Global.System.Data.SqlServerCe.SqlCeCommand In Me.Commands
                    command.Transaction = value
                Next
            End Set
        End Property

        Private Function Commands() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Return (From command In {Adapter.SelectCommand, Adapter.InsertCommand, Adapter.UpdateCommand, Adapter.DeleteCommand}
                    Where command IsNot Nothing).ToArray
        End Function

        Private Sub InitAdapter()
            _adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter
            _adapter.SelectCommand = Me.NewCommand(_selectText)
            If (_tableName Is Nothing) Then
                Return
            End If
            Dim key As String = "Original_" & _columns(0)
            Dim where As String = " WHERE ([" & _columns(0) & "] = @" & key & ")"
            _adapter.InsertCommand = Me.NewCommand("INSERT INTO [" & _tableName & "] ([" & String.Join("], [", _columns) & "]) VALUES (@" & String.Join(", @", _columns) & ")", _columns)
            _adapter.UpdateCommand = Me.NewCommand("UPDATE [" & _tableName & "] SET " & String.Join(", ", From c In _columns Select "[" & c & "] = @" & c) & where, _columns.Concat({key}).ToArray)
            _adapter.DeleteCommand = Me.NewCommand("DELETE FROM [" & _tableName & "]" & where, key)
        End Sub

        ' A parameter @x takes the current value of column x of the row, @Original_x its original value.
        Private Function NewCommand(ByVal text As String, ByVal ParamArray parameters() As String) As Global.System.Data.SqlServerCe.SqlCeCommand
            Dim command As New Global.System.Data.SqlServerCe.SqlCeCommand(text, Me.Connection)
            For Each name As String In parameters
                Dim original As Boolean = name.StartsWith("Original_")
                command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@" & name, Global.System.Data.SqlDbType.Variant, 0, Global.System.Data.ParameterDirection.Input, True, 0, 0,
                    If(original, name.Substring(9), name), If(original, Global.System.Data.DataRowVersion.Original, Global.System.Data.DataRowVersion.Current), Nothing))
            Next
            Return command
        End Function

        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    Public Class FornitoriTableAdapter
        Inherits PlainTableAdapter

        Public Sub New()
            MyBase.New(Nothing, "Fornitori", "for_id", "for_desc", "for_indir", "for_cap", "for_città", "for_tel", "for_fax", "for_email",
                "for_web", "for_piva", "for_cfisc", "for_reftec", "for_refmec_cel", "for_refmec_email", "for_refele", "for_refele_tel",
                "for_refele_email", "for_refsoft", "for_refsoft_tel", "for_refsoft_email", "for_refcom", "for_refcom_tel",
                "for_refcom_email", "for_provincia", "for_costruttore")
        End Sub

        Public Function Fill(ByVal dataTable As MANUTENZIONEDataSet2.FornitoriDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class

    Public Class StabilimentoTableAdapter
        Inherits PlainTableAdapter

        Public Sub New()
            MyBase.New(Nothing, "Stabilimento", "stb_id", "stb_desc")
        End Sub

        Public Function Fill(ByVal dataTable As MANUTENZIONEDataSet2.StabilimentoDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class

    Public Class tbl_macstatusTableAdapter
        Inherits PlainTableAdapter

        Public Sub New()
            MyBase.New(Nothing, "tbl_macstatus", "macstatus_id", "macstatus_desc", "macstatus_needhour")
        End Sub

        Public Function Fill(ByVal dataTable As MANUTENZIONEDataSet2.tbl_macstatusDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''The preventive plans (MPREVTABLE) linked to the machines (MPREVMAC), read only.
    '''</summary>
    Public Class MPrevViewTableAdapter
        Inherits PlainTableAdapter

        Public Sub New()
            MyBase.New("SELECT MPREVTABLE.Titolo AS MPrev_desc, MPREVTABLE.Intervallo AS manmac_freq, MPREVMAC.IDMAC AS manmac_mac_id, MPREVTABLE.Id_MPrev AS MPrev_id" &
                " FROM MPREVMAC INNER JOIN MPREVTABLE ON MPREVMAC.IDMPREV = MPREVTABLE.Id_MPrev", Nothing)
        End Sub

        Public Function Fill(ByVal dataTable As MANUTENZIONEDataSet2.MPrevViewDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class

    Public Class ManuPrevMacTableAdapter
        Inherits PlainTableAdapter

        Public Sub New()
            MyBase.New(Nothing, "ManuPrevMac", "manmac_id", "manmac_mprev_id", "manmac_mac_id", "manmac_freq")
        End Sub
    End Class

    Public Class ManutentoriTableAdapter
        Inherits PlainTableAdapter

        Public Sub New()
            MyBase.New(Nothing, "Manutentori", "manut_id", "manut_nome", "manut_cognome", "manut_livello")
        End Sub
    End Class

    Public Class tbl_causmovTableAdapter
        Inherits PlainTableAdapter

        Public Sub New()
            MyBase.New(Nothing, "tbl_causmov", "causamov_id", "causamov_desc", "causamov_varmag")
        End Sub
    End Class
End Namespace
