Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StatiMacViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_workdayhours() As Short
            Get
                Try 
                    Return CType(Me(Me._table.sm_workdayhoursColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(24807), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_workdayhoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_mac_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.sm_mac_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(24955), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.sm_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(25091), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_date_fromNull() As Boolean
            Return Me.IsNull(Me._table.sm_date_fromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_date_fromNull()
            Me(Me._table.sm_date_fromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismacstatus_descNull() As Boolean
            Return Me.IsNull(Me._table.macstatus_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmacstatus_descNull()
            Me(Me._table.macstatus_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_workdayhoursNull() As Boolean
            Return Me.IsNull(Me._table.sm_workdayhoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_workdayhoursNull()
            Me(Me._table.sm_workdayhoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_mac_idNull() As Boolean
            Return Me.IsNull(Me._table.sm_mac_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_mac_idNull()
            Me(Me._table.sm_mac_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_idNull() As Boolean
            Return Me.IsNull(Me._table.sm_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_idNull()
            Me(Me._table.sm_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatiMacchinaRow
        Inherits Global.System.Data.DataRow
        
        Private _table As StatiMacchinaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,StatiMacchinaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_id() As Integer
            Get
                Return CType(Me(Me._table.sm_idColumn),Integer)
            End Get
            Set
                Me(Me._table.sm_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_mac_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.sm_mac_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(25218), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_macstatus_id() As Short
            Get
                Try 
                    Return CType(Me(Me._table.sm_macstatus_idColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(25356), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_macstatus_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_date_from() As Date
            Get
                Try 
                    Return CType(Me(Me._table.sm_date_fromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(25506), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_date_fromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_workdayhours() As Short
            Get
                Try 
                    Return CType(Me(Me._table.sm_workdayhoursColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(25650), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_workdayhoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_mac_idNull() As Boolean
            Return Me.IsNull(Me._table.sm_mac_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_mac_idNull()
            Me(Me._table.sm_mac_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_macstatus_idNull() As Boolean
            Return Me.IsNull(Me._table.sm_macstatus_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_macstatus_idNull()
            Me(Me._table.sm_macstatus_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_date_fromNull() As Boolean
            Return Me.IsNull(Me._table.sm_date_fromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_date_fromNull()
            Me(Me._table.sm_date_fromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_workdayhoursNull() As Boolean
            Return Me.IsNull(Me._table.sm_workdayhoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_workdayhoursNull()
            Me(Me._table.sm_workdayhoursColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MPrevExecRow
        Inherits Global.System.Data.DataRow
        
        Private _table As MPrevExecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,MPrevExecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mpex_id() As Integer
            Get
                Return CType(Me(Me._table.mpex_idColumn),Integer)
            End Get
            Set
                Me(Me._table.mpex_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mpex_macman_id() As Integer
            Get
                Return CType(Me(Me._table.mpex_macman_idColumn),Integer)
            End Get
            Set
                Me(Me._table.mpex_macman_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mpex_team() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.mpex_teamColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(25800), e)
                End Try
            End Get
            Set
                Me(Me._table.mpex_teamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mpex_spares() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.mpex_sparesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(25930), e)
                End Try
            End Get
            Set
                Me(Me._table.mpex_sparesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mpex_smid_start() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.mpex_smid_startColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(26064), e)
                End Try
            End Get
            Set
                Me(Me._table.mpex_smid_startColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mpex_smid_stop() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.mpex_smid_stopColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(26206), e)
                End Try
            End Get
            Set
                Me(Me._table.mpex_smid_stopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismpex_teamNull() As Boolean
            Return Me.IsNull(Me._table.mpex_teamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmpex_teamNull()
            Me(Me._table.mpex_teamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismpex_sparesNull() As Boolean
            Return Me.IsNull(Me._table.mpex_sparesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmpex_sparesNull()
            Me(Me._table.mpex_sparesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismpex_smid_startNull() As Boolean
            Return Me.IsNull(Me._table.mpex_smid_startColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmpex_smid_startNull()
            Me(Me._table.mpex_smid_startColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismpex_smid_stopNull() As Boolean
            Return Me.IsNull(Me._table.mpex_smid_stopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmpex_smid_stopNull()
            Me(Me._table.mpex_smid_stopColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MPrevExecViewRow
        Inherits Global.System.Data.DataRow
        
        Private _table As MPrevExecViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,MPrevExecViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mpex_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.mpex_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(26346), e)
                End Try
            End Get
            Set
                Me(Me._table.mpex_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manmac_mprev_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.manmac_mprev_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(26480), e)
                End Try
            End Get
            Set
                Me(Me._table.manmac_mprev_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPrev_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.MPrev_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(26630), e)
                End Try
            End Get
            Set
                Me(Me._table.MPrev_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_date_from() As Date
            Get
                Try 
                    Return CType(Me(Me._table.sm_date_fromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(26770), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_date_fromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_date_from1() As Date
            Get
                Try 
                    Return CType(Me(Me._table.sm_date_from1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(26914), e)
                End Try
            End Get
            Set
                Me(Me._table.sm_date_from1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manmac_mac_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.manmac_mac_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(27060), e)
                End Try
            End Get
            Set
                Me(Me._table.manmac_mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismpex_idNull() As Boolean
            Return Me.IsNull(Me._table.mpex_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmpex_idNull()
            Me(Me._table.mpex_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismanmac_mprev_idNull() As Boolean
            Return Me.IsNull(Me._table.manmac_mprev_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmanmac_mprev_idNull()
            Me(Me._table.manmac_mprev_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPrev_descNull() As Boolean
            Return Me.IsNull(Me._table.MPrev_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPrev_descNull()
            Me(Me._table.MPrev_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_date_fromNull() As Boolean
            Return Me.IsNull(Me._table.sm_date_fromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_date_fromNull()
            Me(Me._table.sm_date_fromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issm_date_from1Null() As Boolean
            Return Me.IsNull(Me._table.sm_date_from1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsm_date_from1Null()
            Me(Me._table.sm_date_from1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismanmac_mac_idNull() As Boolean
            Return Me.IsNull(Me._table.manmac_mac_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmanmac_mac_idNull()
            Me(Me._table.manmac_mac_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RepartoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As RepartoRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RepartoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RepartoRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StabilimentoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As StabilimentoRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StabilimentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StabilimentoRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ricambi_MacchineRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As Ricambi_MacchineRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Ricambi_MacchineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Ricambi_MacchineRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As DataTable1Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataTable1Row
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ManutentoriRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ManutentoriRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ManutentoriRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ManutentoriRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_causmovRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tbl_causmovRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_causmovRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_causmovRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Partial Public Class RicambiRowChangeEvent
        Inherits Global.System.EventArgs
        
    End Class
    
End Class
