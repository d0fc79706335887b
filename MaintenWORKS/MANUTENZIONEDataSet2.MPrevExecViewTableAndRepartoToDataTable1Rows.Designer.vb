Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MPrevExecViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnmpex_id As Global.System.Data.DataColumn
        
        Private columnmanmac_mprev_id As Global.System.Data.DataColumn
        
        Private columnMPrev_desc As Global.System.Data.DataColumn
        
        Private columnsm_date_from As Global.System.Data.DataColumn
        
        Private columnsm_date_from1 As Global.System.Data.DataColumn
        
        Private columnmanmac_mac_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.AppAssets.StringTable.GetString(13307)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mpex_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmpex_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property manmac_mprev_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanmac_mprev_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MPrev_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPrev_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sm_date_fromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsm_date_from
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sm_date_from1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsm_date_from1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property manmac_mac_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanmac_mac_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MPrevExecViewRow
            Get
                Return CType(Me.Rows(index),MPrevExecViewRow)
            End Get
        End Property
        
        Public Event MPrevExecViewRowChanging As MPrevExecViewRowChangeEventHandler
        
        Public Event MPrevExecViewRowChanged As MPrevExecViewRowChangeEventHandler
        
        Public Event MPrevExecViewRowDeleting As MPrevExecViewRowChangeEventHandler
        
        Public Event MPrevExecViewRowDeleted As MPrevExecViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMPrevExecViewRow(ByVal row As MPrevExecViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMPrevExecViewRow(ByVal mpex_id As Integer, ByVal manmac_mprev_id As Integer, ByVal MPrev_desc As String, ByVal sm_date_from As Date, ByVal sm_date_from1 As Date, ByVal manmac_mac_id As Integer) As MPrevExecViewRow
            Dim rowMPrevExecViewRow As MPrevExecViewRow = CType(Me.NewRow,MPrevExecViewRow)
            Dim columnValuesArray() As Object = New Object() {mpex_id, manmac_mprev_id, MPrev_desc, sm_date_from, sm_date_from1, manmac_mac_id}
            rowMPrevExecViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMPrevExecViewRow)
            Return rowMPrevExecViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MPrevExecViewDataTable = CType(MyBase.Clone,MPrevExecViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MPrevExecViewDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnmpex_id = MyBase.Columns("mpex_id")
            Me.columnmanmac_mprev_id = MyBase.Columns("manmac_mprev_id")
            Me.columnMPrev_desc = MyBase.Columns("MPrev_desc")
            Me.columnsm_date_from = MyBase.Columns("sm_date_from")
            Me.columnsm_date_from1 = MyBase.Columns("sm_date_from1")
            Me.columnmanmac_mac_id = MyBase.Columns("manmac_mac_id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnmpex_id = New Global.System.Data.DataColumn("mpex_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmpex_id)
            Me.columnmanmac_mprev_id = New Global.System.Data.DataColumn("manmac_mprev_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanmac_mprev_id)
            Me.columnMPrev_desc = New Global.System.Data.DataColumn("MPrev_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPrev_desc)
            Me.columnsm_date_from = New Global.System.Data.DataColumn("sm_date_from", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_date_from)
            Me.columnsm_date_from1 = New Global.System.Data.DataColumn("sm_date_from1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_date_from1)
            Me.columnmanmac_mac_id = New Global.System.Data.DataColumn("manmac_mac_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanmac_mac_id)
            Me.columnmpex_id.ReadOnly = true
            Me.columnmanmac_mprev_id.ReadOnly = true
            Me.columnMPrev_desc.ReadOnly = true
            Me.columnMPrev_desc.MaxLength = 100
            Me.columnsm_date_from.ReadOnly = true
            Me.columnsm_date_from1.ReadOnly = true
            Me.columnmanmac_mac_id.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMPrevExecViewRow() As MPrevExecViewRow
            Return CType(Me.NewRow,MPrevExecViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MPrevExecViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MPrevExecViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MPrevExecViewRowChangedEvent) Is Nothing) Then
                RaiseEvent MPrevExecViewRowChanged(Me, New MPrevExecViewRowChangeEvent(CType(e.Row,MPrevExecViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MPrevExecViewRowChangingEvent) Is Nothing) Then
                RaiseEvent MPrevExecViewRowChanging(Me, New MPrevExecViewRowChangeEvent(CType(e.Row,MPrevExecViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MPrevExecViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent MPrevExecViewRowDeleted(Me, New MPrevExecViewRowChangeEvent(CType(e.Row,MPrevExecViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MPrevExecViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent MPrevExecViewRowDeleting(Me, New MPrevExecViewRowChangeEvent(CType(e.Row,MPrevExecViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMPrevExecViewRow(ByVal row As MPrevExecViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MANUTENZIONEDataSet2 = New MANUTENZIONEDataSet2
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MPrevExecViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RepartoRow
        Inherits Global.System.Data.DataRow
        
        Private _table As RepartoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,RepartoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rep_id() As Short
            Get
                Return CType(Me(Me._table.Rep_idColumn),Short)
            End Get
            Set
                Me(Me._table.Rep_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rep_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.Rep_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rep_desc' nella tabella 'Reparto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.Rep_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rep_stab() As Short
            Get
                Return CType(Me(Me._table.Rep_stabColumn),Short)
            End Get
            Set
                Me(Me._table.Rep_stabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRep_descNull() As Boolean
            Return Me.IsNull(Me._table.Rep_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRep_descNull()
            Me(Me._table.Rep_descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StabilimentoRow
        Inherits Global.System.Data.DataRow
        
        Private _table As StabilimentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,StabilimentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stb_id() As Short
            Get
                Return CType(Me(Me._table.stb_idColumn),Short)
            End Get
            Set
                Me(Me._table.stb_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stb_desc() As String
            Get
                Return CType(Me(Me._table.stb_descColumn),String)
            End Get
            Set
                Me(Me._table.stb_descColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ricambi_MacchineRow
        Inherits Global.System.Data.DataRow
        
        Private _table As Ricambi_MacchineDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,Ricambi_MacchineDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_id() As Integer
            Get
                Return CType(Me(Me._table.ricmac_idColumn),Integer)
            End Get
            Set
                Me(Me._table.ricmac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_ric_id() As Integer
            Get
                Return CType(Me(Me._table.ricmac_ric_idColumn),Integer)
            End Get
            Set
                Me(Me._table.ricmac_ric_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_mac_id() As Integer
            Get
                Return CType(Me(Me._table.ricmac_mac_idColumn),Integer)
            End Get
            Set
                Me(Me._table.ricmac_mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_qtaxmac() As Short
            Get
                Return CType(Me(Me._table.ricmac_qtaxmacColumn),Short)
            End Get
            Set
                Me(Me._table.ricmac_qtaxmacColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        
        Private _table As DataTable1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,DataTable1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.ric_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ric_id' nella tabella 'DataTable1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.ric_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.ric_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ric_desc' nella tabella 'DataTable1' è DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ric_codint' nella tabella 'DataTable1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.ric_codintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_qtaxmac() As Short
            Get
                Try 
                    Return CType(Me(Me._table.ricmac_qtaxmacColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ricmac_qtaxmac' nella tabella 'DataTable1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.ricmac_qtaxmacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ricmac_mac_id() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.ricmac_mac_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ricmac_mac_id' nella tabella 'DataTable1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.ricmac_mac_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UM_Desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.UM_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UM_Desc' nella tabella 'DataTable1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.UM_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ric_partnum() As String
            Get
                Try 
                    Return CType(Me(Me._table.ric_partnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ric_partnum' nella tabella 'DataTable1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.ric_partnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property for_desc() As String
            Get
                Try 
                    Return CType(Me(Me._table.for_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'for_desc' nella tabella 'DataTable1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.for_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_idNull() As Boolean
            Return Me.IsNull(Me._table.ric_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_idNull()
            Me(Me._table.ric_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_descNull() As Boolean
            Return Me.IsNull(Me._table.ric_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_descNull()
            Me(Me._table.ric_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isric_codintNull() As Boolean
            Return Me.IsNull(Me._table.ric_codintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setric_codintNull()
            Me(Me._table.ric_codintColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
