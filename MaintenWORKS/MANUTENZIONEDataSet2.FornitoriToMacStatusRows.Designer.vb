Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FornitoriRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refsoft_email() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refsoft_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(20046), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refsoft_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refcom() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refcomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(20192), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refcomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refcom_tel() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refcom_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(20324), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refcom_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refcom_email() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refcom_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(20464), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refcom_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_provincia() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_provinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(20608), e)
                End Try
            End Get
            Set
                Me(Me._table.for_provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_costruttore() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.for_costruttoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(20746), e)
                End Try
            End Get
            Set
                Me(Me._table.for_costruttoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_indirNull() As Boolean
            Return Me.IsNull(Me._table.for_indirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_indirNull()
            Me(Me._table.for_indirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_capNull() As Boolean
            Return Me.IsNull(Me._table.for_capColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_capNull()
            Me(Me._table.for_capColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_cittàNull() As Boolean
            Return Me.IsNull(Me._table.for_cittàColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_cittàNull()
            Me(Me._table.for_cittàColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_telNull() As Boolean
            Return Me.IsNull(Me._table.for_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_telNull()
            Me(Me._table.for_telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_faxNull() As Boolean
            Return Me.IsNull(Me._table.for_faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_faxNull()
            Me(Me._table.for_faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_emailNull() As Boolean
            Return Me.IsNull(Me._table.for_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_emailNull()
            Me(Me._table.for_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_webNull() As Boolean
            Return Me.IsNull(Me._table.for_webColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_webNull()
            Me(Me._table.for_webColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_pivaNull() As Boolean
            Return Me.IsNull(Me._table.for_pivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_pivaNull()
            Me(Me._table.for_pivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_cfiscNull() As Boolean
            Return Me.IsNull(Me._table.for_cfiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_cfiscNull()
            Me(Me._table.for_cfiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_reftecNull() As Boolean
            Return Me.IsNull(Me._table.for_reftecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_reftecNull()
            Me(Me._table.for_reftecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refmec_celNull() As Boolean
            Return Me.IsNull(Me._table.for_refmec_celColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refmec_celNull()
            Me(Me._table.for_refmec_celColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refmec_emailNull() As Boolean
            Return Me.IsNull(Me._table.for_refmec_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refmec_emailNull()
            Me(Me._table.for_refmec_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refeleNull() As Boolean
            Return Me.IsNull(Me._table.for_refeleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refeleNull()
            Me(Me._table.for_refeleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refele_telNull() As Boolean
            Return Me.IsNull(Me._table.for_refele_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refele_telNull()
            Me(Me._table.for_refele_telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refele_emailNull() As Boolean
            Return Me.IsNull(Me._table.for_refele_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refele_emailNull()
            Me(Me._table.for_refele_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refsoftNull() As Boolean
            Return Me.IsNull(Me._table.for_refsoftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refsoftNull()
            Me(Me._table.for_refsoftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refsoft_telNull() As Boolean
            Return Me.IsNull(Me._table.for_refsoft_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refsoft_telNull()
            Me(Me._table.for_refsoft_telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refsoft_emailNull() As Boolean
            Return Me.IsNull(Me._table.for_refsoft_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refsoft_emailNull()
            Me(Me._table.for_refsoft_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refcomNull() As Boolean
            Return Me.IsNull(Me._table.for_refcomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refcomNull()
            Me(Me._table.for_refcomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refcom_telNull() As Boolean
            Return Me.IsNull(Me._table.for_refcom_telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refcom_telNull()
            Me(Me._table.for_refcom_telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_refcom_emailNull() As Boolean
            Return Me.IsNull(Me._table.for_refcom_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_refcom_emailNull()
            Me(Me._table.for_refcom_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_provinciaNull() As Boolean
            Return Me.IsNull(Me._table.for_provinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_provinciaNull()
            Me(Me._table.for_provinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_costruttoreNull() As Boolean
            Return Me.IsNull(Me._table.for_costruttoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_costruttoreNull()
            Me(Me._table.for_costruttoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Fornitori_RicambiRow
        Inherits Global.System.Data.DataRow
        
        Private _table As Fornitori_RicambiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,Fornitori_RicambiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricfor_id() As Integer
            Get
                Return CType(Me(Me._table.ricfor_idColumn),Integer)
            End Get
            Set
                Me(Me._table.ricfor_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_id() As Integer
            Get
                Return CType(Me(Me._table.ric_idColumn),Integer)
            End Get
            Set
                Me(Me._table.ric_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.for_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(20888), e)
                End Try
            End Get
            Set
                Me(Me._table.for_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_cod() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_codColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(21028), e)
                End Try
            End Get
            Set
                Me(Me._table.for_codColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(21170), e)
                End Try
            End Get
            Set
                Me(Me._table.for_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_idNull() As Boolean
            Return Me.IsNull(Me._table.for_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_idNull()
            Me(Me._table.for_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_codNull() As Boolean
            Return Me.IsNull(Me._table.for_codColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_codNull()
            Me(Me._table.for_codColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfor_descNull() As Boolean
            Return Me.IsNull(Me._table.for_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfor_descNull()
            Me(Me._table.for_descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable2Row
        Inherits Global.System.Data.DataRow
        
        Private _table As DataTable2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,DataTable2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.ricmac_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(21314), e)
                End Try
            End Get
            Set
                Me(Me._table.ricmac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.mac_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(21446), e)
                End Try
            End Get
            Set
                Me(Me._table.mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.mac_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(21571), e)
                End Try
            End Get
            Set
                Me(Me._table.mac_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_qtaxmac() As Short
            Get
                Try 
                    Return CType(Me(Me._table.ricmac_qtaxmacColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(21701), e)
                End Try
            End Get
            Set
                Me(Me._table.ricmac_qtaxmacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_ric_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.ricmac_ric_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(21843), e)
                End Try
            End Get
            Set
                Me(Me._table.ricmac_ric_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isricmac_idNull() As Boolean
            Return Me.IsNull(Me._table.ricmac_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setricmac_idNull()
            Me(Me._table.ricmac_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_idNull() As Boolean
            Return Me.IsNull(Me._table.mac_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_idNull()
            Me(Me._table.mac_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_descNull() As Boolean
            Return Me.IsNull(Me._table.mac_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_descNull()
            Me(Me._table.mac_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isricmac_qtaxmacNull() As Boolean
            Return Me.IsNull(Me._table.ricmac_qtaxmacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setricmac_qtaxmacNull()
            Me(Me._table.ricmac_qtaxmacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isricmac_ric_idNull() As Boolean
            Return Me.IsNull(Me._table.ricmac_ric_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setricmac_ric_idNull()
            Me(Me._table.ricmac_ric_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_macstatusRow
        Inherits Global.System.Data.DataRow
        
        Private _table As tbl_macstatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,tbl_macstatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property macstatus_id() As Short
            Get
                Return CType(Me(Me._table.macstatus_idColumn),Short)
            End Get
            Set
                Me(Me._table.macstatus_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property macstatus_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.macstatus_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(21983), e)
                End Try
            End Get
            Set
                Me(Me._table.macstatus_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property macstatus_needhour() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.macstatus_needhourColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(22131), e)
                End Try
            End Get
            Set
                Me(Me._table.macstatus_needhourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismacstatus_descNull() As Boolean
            Return Me.IsNull(Me._table.macstatus_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmacstatus_descNull()
            Me(Me._table.macstatus_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismacstatus_needhourNull() As Boolean
            Return Me.IsNull(Me._table.macstatus_needhourColumn)
        End Function
        
    End Class
    
End Class
