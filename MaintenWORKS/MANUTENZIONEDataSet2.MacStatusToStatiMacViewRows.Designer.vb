Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_macstatusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmacstatus_needhourNull()
            Me(Me._table.macstatus_needhourColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WorkDaysRow
        Inherits Global.System.Data.DataRow
        
        Private _table As WorkDaysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,WorkDaysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wd_sm_id() As Long
            Get
                Return CType(Me(Me._table.wd_sm_idColumn),Long)
            End Get
            Set
                Me(Me._table.wd_sm_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wd_lun() As Boolean
            Get
                Return CType(Me(Me._table.wd_lunColumn),Boolean)
            End Get
            Set
                Me(Me._table.wd_lunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wd_mar() As Boolean
            Get
                Return CType(Me(Me._table.wd_marColumn),Boolean)
            End Get
            Set
                Me(Me._table.wd_marColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wd_mer() As Boolean
            Get
                Return CType(Me(Me._table.wd_merColumn),Boolean)
            End Get
            Set
                Me(Me._table.wd_merColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wd_gio() As Boolean
            Get
                Return CType(Me(Me._table.wd_gioColumn),Boolean)
            End Get
            Set
                Me(Me._table.wd_gioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wd_ven() As Boolean
            Get
                Return CType(Me(Me._table.wd_venColumn),Boolean)
            End Get
            Set
                Me(Me._table.wd_venColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wd_sab() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.wd_sabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'workdays.wd_sab' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.wd_sabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wd_dom() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.wd_domColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'workdays.wd_dom' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.wd_domColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iswd_sabNull() As Boolean
            Return Me.IsNull(Me._table.wd_sabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setwd_sabNull()
            Me(Me._table.wd_sabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iswd_domNull() As Boolean
            Return Me.IsNull(Me._table.wd_domColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setwd_domNull()
            Me(Me._table.wd_domColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ManuPrevRow
        Inherits Global.System.Data.DataRow
        
        Private _table As ManuPrevDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,ManuPrevDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPrev_id() As Integer
            Get
                Return CType(Me(Me._table.MPrev_idColumn),Integer)
            End Get
            Set
                Me(Me._table.MPrev_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPrev_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.MPrev_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'manuprev.MPrev_desc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.MPrev_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPrev_descNull() As Boolean
            Return Me.IsNull(Me._table.MPrev_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPrev_descNull()
            Me(Me._table.MPrev_descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MACCHINERow
        Inherits Global.System.Data.DataRow
        
        Private _table As MACCHINEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,MACCHINEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_id() As Integer
            Get
                Return CType(Me(Me._table.mac_idColumn),Integer)
            End Get
            Set
                Me(Me._table.mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_desc() As String
            Get
                Return CType(Me(Me._table.mac_descColumn),String)
            End Get
            Set
                Me(Me._table.mac_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_stab() As Short
            Get
                Return CType(Me(Me._table.mac_stabColumn),Short)
            End Get
            Set
                Me(Me._table.mac_stabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_rep() As Short
            Get
                Return CType(Me(Me._table.mac_repColumn),Short)
            End Get
            Set
                Me(Me._table.mac_repColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_for() As Short
            Get
                Try 
                    Return CType(Me(Me._table.mac_forColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'macchine.mac_for' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.mac_forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_codfor() As String
            Get
                Try 
                    Return CType(Me(Me._table.mac_codforColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'macchine.mac_codfor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.mac_codforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_prod() As Short
            Get
                Try 
                    Return CType(Me(Me._table.mac_prodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'macchine.mac_prod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.mac_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_codprod() As String
            Get
                Try 
                    Return CType(Me(Me._table.mac_codprodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'macchine.mac_codprod' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.mac_codprodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_descfor() As String
            Get
                Try 
                    Return CType(Me(Me._table.mac_descforColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'macchine.mac_descfor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.mac_descforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_umfreqman() As Short
            Get
                Try 
                    Return CType(Me(Me._table.mac_umfreqmanColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'macchine.mac_umfreqman' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.mac_umfreqmanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_year() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.mac_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'macchine.mac_year' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.mac_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_forNull() As Boolean
            Return Me.IsNull(Me._table.mac_forColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_forNull()
            Me(Me._table.mac_forColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_codforNull() As Boolean
            Return Me.IsNull(Me._table.mac_codforColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_codforNull()
            Me(Me._table.mac_codforColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_prodNull() As Boolean
            Return Me.IsNull(Me._table.mac_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_prodNull()
            Me(Me._table.mac_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_codprodNull() As Boolean
            Return Me.IsNull(Me._table.mac_codprodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_codprodNull()
            Me(Me._table.mac_codprodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_descforNull() As Boolean
            Return Me.IsNull(Me._table.mac_descforColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_descforNull()
            Me(Me._table.mac_descforColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_umfreqmanNull() As Boolean
            Return Me.IsNull(Me._table.mac_umfreqmanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_umfreqmanNull()
            Me(Me._table.mac_umfreqmanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_yearNull() As Boolean
            Return Me.IsNull(Me._table.mac_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_yearNull()
            Me(Me._table.mac_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MPrevViewRow
        Inherits Global.System.Data.DataRow
        
        Private _table As MPrevViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,MPrevViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPrev_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.MPrev_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'MPrevView.MPrev_desc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.MPrev_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manmac_freq() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.manmac_freqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'MPrevView.manmac_freq' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.manmac_freqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manmac_mac_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.manmac_mac_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'MPrevView.manmac_mac_id' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.manmac_mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPrev_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.MPrev_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'MPrevView.MPrev_id' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.MPrev_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPrev_descNull() As Boolean
            Return Me.IsNull(Me._table.MPrev_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPrev_descNull()
            Me(Me._table.MPrev_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismanmac_freqNull() As Boolean
            Return Me.IsNull(Me._table.manmac_freqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmanmac_freqNull()
            Me(Me._table.manmac_freqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismanmac_mac_idNull() As Boolean
            Return Me.IsNull(Me._table.manmac_mac_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmanmac_mac_idNull()
            Me(Me._table.manmac_mac_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPrev_idNull() As Boolean
            Return Me.IsNull(Me._table.MPrev_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPrev_idNull()
            Me(Me._table.MPrev_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ManuPrevMacRow
        Inherits Global.System.Data.DataRow
        
        Private _table As ManuPrevMacDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,ManuPrevMacDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manmac_id() As Integer
            Get
                Return CType(Me(Me._table.manmac_idColumn),Integer)
            End Get
            Set
                Me(Me._table.manmac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manmac_mprev_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.manmac_mprev_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'manuprevmac.manmac_mprev_id' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.manmac_mprev_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manmac_mac_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.manmac_mac_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'manuprevmac.manmac_mac_id' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.manmac_mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manmac_freq() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.manmac_freqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'manuprevmac.manmac_freq' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.manmac_freqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismanmac_mprev_idNull() As Boolean
            Return Me.IsNull(Me._table.manmac_mprev_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmanmac_mprev_idNull()
            Me(Me._table.manmac_mprev_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismanmac_mac_idNull() As Boolean
            Return Me.IsNull(Me._table.manmac_mac_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmanmac_mac_idNull()
            Me(Me._table.manmac_mac_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismanmac_freqNull() As Boolean
            Return Me.IsNull(Me._table.manmac_freqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmanmac_freqNull()
            Me(Me._table.manmac_freqColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StatiMacViewRow
        Inherits Global.System.Data.DataRow
        
        Private _table As StatiMacViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,StatiMacViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sm_date_from() As Date
            Get
                Try 
                    Return CType(Me(Me._table.sm_date_fromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'StatiMacView.sm_date_from' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.sm_date_fromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property macstatus_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.macstatus_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore di 'StatiMacView.macstatus_desc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.macstatus_descColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
