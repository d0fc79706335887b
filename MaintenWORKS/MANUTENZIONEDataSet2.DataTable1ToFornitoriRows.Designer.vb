Option Strict Off
Option Explicit On

Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isricmac_qtaxmacNull() As Boolean
            Return Me.IsNull(Me._table.ricmac_qtaxmacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setricmac_qtaxmacNull()
            Me(Me._table.ricmac_qtaxmacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isricmac_mac_idNull() As Boolean
            Return Me.IsNull(Me._table.ricmac_mac_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setricmac_mac_idNull()
            Me(Me._table.ricmac_mac_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUM_DescNull() As Boolean
            Return Me.IsNull(Me._table.UM_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUM_DescNull()
            Me(Me._table.UM_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_partnumNull() As Boolean
            Return Me.IsNull(Me._table.ric_partnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_partnumNull()
            Me(Me._table.ric_partnumColumn) = Global.System.Convert.DBNull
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
    Public Class ManutentoriRow
        Inherits Global.System.Data.DataRow
        
        Private _table As ManutentoriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,ManutentoriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manut_id() As Integer
            Get
                Return CType(Me(Me._table.manut_idColumn),Integer)
            End Get
            Set
                Me(Me._table.manut_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manut_nome() As String
            Get
                Return CType(Me(Me._table.manut_nomeColumn),String)
            End Get
            Set
                Me(Me._table.manut_nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manut_cognome() As String
            Get
                Return CType(Me(Me._table.manut_cognomeColumn),String)
            End Get
            Set
                Me(Me._table.manut_cognomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manut_livello() As Short
            Get
                Try 
                    Return CType(Me(Me._table.manut_livelloColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(16597), e)
                End Try
            End Get
            Set
                Me(Me._table.manut_livelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismanut_livelloNull() As Boolean
            Return Me.IsNull(Me._table.manut_livelloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmanut_livelloNull()
            Me(Me._table.manut_livelloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_causmovRow
        Inherits Global.System.Data.DataRow
        
        Private _table As tbl_causmovDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,tbl_causmovDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property causamov_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.causamov_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(16739), e)
                End Try
            End Get
            Set
                Me(Me._table.causamov_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property causamov_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.causamov_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(16877), e)
                End Try
            End Get
            Set
                Me(Me._table.causamov_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property causamov_varmag() As Short
            Get
                Try 
                    Return CType(Me(Me._table.causamov_varmagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(17019), e)
                End Try
            End Get
            Set
                Me(Me._table.causamov_varmagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscausamov_idNull() As Boolean
            Return Me.IsNull(Me._table.causamov_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcausamov_idNull()
            Me(Me._table.causamov_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscausamov_descNull() As Boolean
            Return Me.IsNull(Me._table.causamov_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcausamov_descNull()
            Me(Me._table.causamov_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscausamov_varmagNull() As Boolean
            Return Me.IsNull(Me._table.causamov_varmagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcausamov_varmagNull()
            Me(Me._table.causamov_varmagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RicambiRow
        Inherits Global.System.Data.DataRow
        
        Private _table As RicambiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,RicambiDataTable)
        End Sub
        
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
        Public Property ric_desc() As String
            Get
                Return CType(Me(Me._table.ric_descColumn),String)
            End Get
            Set
                Me(Me._table.ric_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_codint() As String
            Get
                Try 
                    Return CType(Me(Me._table.ric_codintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(17165), e)
                End Try
            End Get
            Set
                Me(Me._table.ric_codintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_um() As Short
            Get
                Try 
                    Return CType(Me(Me._table.ric_umColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(17292), e)
                End Try
            End Get
            Set
                Me(Me._table.ric_umColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_marca() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.ric_marcaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(17411), e)
                End Try
            End Get
            Set
                Me(Me._table.ric_marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_partnum() As String
            Get
                Try 
                    Return CType(Me(Me._table.ric_partnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(17536), e)
                End Try
            End Get
            Set
                Me(Me._table.ric_partnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_categ() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.ric_categColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(17666), e)
                End Try
            End Get
            Set
                Me(Me._table.ric_categColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_codintNull() As Boolean
            Return Me.IsNull(Me._table.ric_codintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_codintNull()
            Me(Me._table.ric_codintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_umNull() As Boolean
            Return Me.IsNull(Me._table.ric_umColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_umNull()
            Me(Me._table.ric_umColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_marcaNull() As Boolean
            Return Me.IsNull(Me._table.ric_marcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_marcaNull()
            Me(Me._table.ric_marcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_partnumNull() As Boolean
            Return Me.IsNull(Me._table.ric_partnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_partnumNull()
            Me(Me._table.ric_partnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_categNull() As Boolean
            Return Me.IsNull(Me._table.ric_categColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_categNull()
            Me(Me._table.ric_categColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FornitoriRow
        Inherits Global.System.Data.DataRow
        
        Private _table As FornitoriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,FornitoriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_id() As Short
            Get
                Return CType(Me(Me._table.for_idColumn),Short)
            End Get
            Set
                Me(Me._table.for_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_desc() As String
            Get
                Return CType(Me(Me._table.for_descColumn),String)
            End Get
            Set
                Me(Me._table.for_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_indir() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_indirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(17791), e)
                End Try
            End Get
            Set
                Me(Me._table.for_indirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_cap() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_capColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(17921), e)
                End Try
            End Get
            Set
                Me(Me._table.for_capColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_città() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_cittàColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(18046), e)
                End Try
            End Get
            Set
                Me(Me._table.for_cittàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_tel() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(18176), e)
                End Try
            End Get
            Set
                Me(Me._table.for_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_fax() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(18301), e)
                End Try
            End Get
            Set
                Me(Me._table.for_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_email() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(18426), e)
                End Try
            End Get
            Set
                Me(Me._table.for_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_web() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_webColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(18556), e)
                End Try
            End Get
            Set
                Me(Me._table.for_webColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_piva() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_pivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(18681), e)
                End Try
            End Get
            Set
                Me(Me._table.for_pivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_cfisc() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_cfiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(18808), e)
                End Try
            End Get
            Set
                Me(Me._table.for_cfiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_reftec() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_reftecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(18938), e)
                End Try
            End Get
            Set
                Me(Me._table.for_reftecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refmec_cel() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refmec_celColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(19070), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refmec_celColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refmec_email() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refmec_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(19210), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refmec_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refele() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refeleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(19354), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refeleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refele_tel() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refele_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(19486), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refele_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refele_email() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refele_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(19626), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refele_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refsoft() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refsoftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(19770), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refsoftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_refsoft_tel() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_refsoft_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.AppAssets.StringTable.GetString(19904), e)
                End Try
            End Get
            Set
                Me(Me._table.for_refsoft_telColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
