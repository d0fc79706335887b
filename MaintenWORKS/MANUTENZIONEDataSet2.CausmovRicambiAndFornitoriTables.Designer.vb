Option Strict Off
Option Explicit On

Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_causmovDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncausamov_id As Global.System.Data.DataColumn
        
        Private columncausamov_desc As Global.System.Data.DataColumn
        
        Private columncausamov_varmag As Global.System.Data.DataColumn
        
        Public Event tbl_causmovRowChanging As tbl_causmovRowChangeEventHandler
        
        Public Event tbl_causmovRowChanged As tbl_causmovRowChangeEventHandler
        
        Public Sub New()
            Me.TableName = "tbl_causmov"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property causamov_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncausamov_id
            End Get
        End Property

        Public ReadOnly Property causamov_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncausamov_desc
            End Get
        End Property

        Public ReadOnly Property causamov_varmagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncausamov_varmag
            End Get
        End Property
        
        Public Event tbl_causmovRowDeleting As tbl_causmovRowChangeEventHandler
        
        Public Event tbl_causmovRowDeleted As tbl_causmovRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_causmovRow(ByVal row As tbl_causmovRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_causmovRow(ByVal causamov_id As Integer, ByVal causamov_desc As String, ByVal causamov_varmag As Short) As tbl_causmovRow
            Dim rowtbl_causmovRow As tbl_causmovRow = CType(Me.NewRow,tbl_causmovRow)
            Dim columnValuesArray() As Object = New Object() {causamov_id, causamov_desc, causamov_varmag}
            rowtbl_causmovRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_causmovRow)
            Return rowtbl_causmovRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_causmovDataTable = CType(MyBase.Clone,tbl_causmovDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_causmovDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncausamov_id = MyBase.Columns("causamov_id")
            Me.columncausamov_desc = MyBase.Columns("causamov_desc")
            Me.columncausamov_varmag = MyBase.Columns("causamov_varmag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncausamov_id = New Global.System.Data.DataColumn("causamov_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncausamov_id)
            Me.columncausamov_desc = New Global.System.Data.DataColumn("causamov_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncausamov_desc)
            Me.columncausamov_varmag = New Global.System.Data.DataColumn("causamov_varmag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncausamov_varmag)
            Me.columncausamov_desc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_causmovRow() As tbl_causmovRow
            Return CType(Me.NewRow,tbl_causmovRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_causmovRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_causmovRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_causmovRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_causmovRowChanged(Me, New tbl_causmovRowChangeEvent(CType(e.Row,tbl_causmovRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_causmovRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_causmovRowChanging(Me, New tbl_causmovRowChangeEvent(CType(e.Row,tbl_causmovRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_causmovRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_causmovRowDeleted(Me, New tbl_causmovRowChangeEvent(CType(e.Row,tbl_causmovRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_causmovRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_causmovRowDeleting(Me, New tbl_causmovRowChangeEvent(CType(e.Row,tbl_causmovRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_causmovRow(ByVal row As tbl_causmovRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MANUTENZIONEDataSet2 = New MANUTENZIONEDataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_causmovDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RicambiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnric_id As Global.System.Data.DataColumn
        
        Private columnric_desc As Global.System.Data.DataColumn
        
        Private columnric_codint As Global.System.Data.DataColumn
        
        Private columnric_um As Global.System.Data.DataColumn
        
        Private columnric_marca As Global.System.Data.DataColumn
        
        Private columnric_partnum As Global.System.Data.DataColumn
        
        Private columnric_categ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ricambi"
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
        Public ReadOnly Property ric_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnric_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ric_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnric_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ric_codintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnric_codint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ric_umColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnric_um
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ric_marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnric_marca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ric_partnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnric_partnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ric_categColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnric_categ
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RicambiRow
            Get
                Return CType(Me.Rows(index),RicambiRow)
            End Get
        End Property
        
        Public Event RicambiRowChanging As RicambiRowChangeEventHandler
        
        Public Event RicambiRowChanged As RicambiRowChangeEventHandler
        
        Public Event RicambiRowDeleting As RicambiRowChangeEventHandler
        
        Public Event RicambiRowDeleted As RicambiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRicambiRow(ByVal row As RicambiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRicambiRow(ByVal ric_id As Integer, ByVal ric_desc As String, ByVal ric_codint As String, ByVal ric_um As Short, ByVal ric_marca As Integer, ByVal ric_partnum As String, ByVal ric_categ As Integer) As RicambiRow
            Dim rowRicambiRow As RicambiRow = CType(Me.NewRow,RicambiRow)
            Dim columnValuesArray() As Object = New Object() {ric_id, ric_desc, ric_codint, ric_um, ric_marca, ric_partnum, ric_categ}
            rowRicambiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRicambiRow)
            Return rowRicambiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByric_id(ByVal ric_id As Integer) As RicambiRow
            Return CType(Me.Rows.Find(New Object() {ric_id}),RicambiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RicambiDataTable = CType(MyBase.Clone,RicambiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RicambiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnric_id = MyBase.Columns("ric_id")
            Me.columnric_desc = MyBase.Columns("ric_desc")
            Me.columnric_codint = MyBase.Columns("ric_codint")
            Me.columnric_um = MyBase.Columns("ric_um")
            Me.columnric_marca = MyBase.Columns("ric_marca")
            Me.columnric_partnum = MyBase.Columns("ric_partnum")
            Me.columnric_categ = MyBase.Columns("ric_categ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnric_id = New Global.System.Data.DataColumn("ric_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnric_id)
            Me.columnric_desc = New Global.System.Data.DataColumn("ric_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnric_desc)
            Me.columnric_codint = New Global.System.Data.DataColumn("ric_codint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnric_codint)
            Me.columnric_um = New Global.System.Data.DataColumn("ric_um", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnric_um)
            Me.columnric_marca = New Global.System.Data.DataColumn("ric_marca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnric_marca)
            Me.columnric_partnum = New Global.System.Data.DataColumn("ric_partnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnric_partnum)
            Me.columnric_categ = New Global.System.Data.DataColumn("ric_categ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnric_categ)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnric_id}, true))
            Me.columnric_id.AllowDBNull = false
            Me.columnric_id.Unique = true
            Me.columnric_desc.AllowDBNull = false
            Me.columnric_desc.MaxLength = 100
            Me.columnric_codint.MaxLength = 10
            Me.columnric_partnum.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRicambiRow() As RicambiRow
            Return CType(Me.NewRow,RicambiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RicambiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RicambiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RicambiRowChangedEvent) Is Nothing) Then
                RaiseEvent RicambiRowChanged(Me, New RicambiRowChangeEvent(CType(e.Row,RicambiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RicambiRowChangingEvent) Is Nothing) Then
                RaiseEvent RicambiRowChanging(Me, New RicambiRowChangeEvent(CType(e.Row,RicambiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RicambiRowDeletedEvent) Is Nothing) Then
                RaiseEvent RicambiRowDeleted(Me, New RicambiRowChangeEvent(CType(e.Row,RicambiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RicambiRowDeletingEvent) Is Nothing) Then
                RaiseEvent RicambiRowDeleting(Me, New RicambiRowChangeEvent(CType(e.Row,RicambiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRicambiRow(ByVal row As RicambiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MANUTENZIONEDataSet2 = New MANUTENZIONEDataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RicambiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FornitoriDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnfor_id As Global.System.Data.DataColumn
        
        Private columnfor_desc As Global.System.Data.DataColumn
        
        Private columnfor_indir As Global.System.Data.DataColumn
        
        Private columnfor_cap As Global.System.Data.DataColumn
        
        Private columnfor_città As Global.System.Data.DataColumn
        
        Private columnfor_tel As Global.System.Data.DataColumn
        
        Private columnfor_fax As Global.System.Data.DataColumn
        
        Private columnfor_email As Global.System.Data.DataColumn
        
        Private columnfor_web As Global.System.Data.DataColumn
        
        Private columnfor_piva As Global.System.Data.DataColumn
        
        Private columnfor_cfisc As Global.System.Data.DataColumn
        
        Private columnfor_reftec As Global.System.Data.DataColumn
        
        Private columnfor_refmec_cel As Global.System.Data.DataColumn
        
        Private columnfor_refmec_email As Global.System.Data.DataColumn
        
        Private columnfor_refele As Global.System.Data.DataColumn
        
        Private columnfor_refele_tel As Global.System.Data.DataColumn
        
        Private columnfor_refele_email As Global.System.Data.DataColumn
        
        Private columnfor_refsoft As Global.System.Data.DataColumn
        
        Private columnfor_refsoft_tel As Global.System.Data.DataColumn
        
        Private columnfor_refsoft_email As Global.System.Data.DataColumn
        
        Private columnfor_refcom As Global.System.Data.DataColumn
        
        Private columnfor_refcom_tel As Global.System.Data.DataColumn
        
        Private columnfor_refcom_email As Global.System.Data.DataColumn
        
        Private columnfor_provincia As Global.System.Data.DataColumn
        
        Private columnfor_costruttore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Fornitori"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property for_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_id
            End Get
        End Property

        Public ReadOnly Property for_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_desc
            End Get
        End Property

        Public ReadOnly Property for_indirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_indir
            End Get
        End Property

        Public ReadOnly Property for_capColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_cap
            End Get
        End Property

        Public ReadOnly Property for_cittàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_città
            End Get
        End Property

        Public ReadOnly Property for_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_tel
            End Get
        End Property

        Public ReadOnly Property for_faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_fax
            End Get
        End Property

        Public ReadOnly Property for_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_email
            End Get
        End Property

        Public ReadOnly Property for_webColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_web
            End Get
        End Property

        Public ReadOnly Property for_pivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_piva
            End Get
        End Property

        Public ReadOnly Property for_cfiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_cfisc
            End Get
        End Property

        Public ReadOnly Property for_reftecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_reftec
            End Get
        End Property

        Public ReadOnly Property for_refmec_celColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refmec_cel
            End Get
        End Property

        Public ReadOnly Property for_refmec_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refmec_email
            End Get
        End Property

        Public ReadOnly Property for_refeleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refele
            End Get
        End Property

        Public ReadOnly Property for_refele_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refele_tel
            End Get
        End Property

        Public ReadOnly Property for_refele_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refele_email
            End Get
        End Property

        Public ReadOnly Property for_refsoftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refsoft
            End Get
        End Property

        Public ReadOnly Property for_refsoft_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refsoft_tel
            End Get
        End Property

        Public ReadOnly Property for_refsoft_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refsoft_email
            End Get
        End Property

        Public ReadOnly Property for_refcomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refcom
            End Get
        End Property

        Public ReadOnly Property for_refcom_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refcom_tel
            End Get
        End Property

        Public ReadOnly Property for_refcom_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_refcom_email
            End Get
        End Property

        Public ReadOnly Property for_provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_provincia
            End Get
        End Property

        Public ReadOnly Property for_costruttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfor_costruttore
            End Get
        End Property

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FornitoriDataTable = CType(MyBase.Clone,FornitoriDataTable)
            cln.InitVars
            Return cln
        End Function

        Friend Sub InitVars()
            Me.columnfor_id = MyBase.Columns("for_id")
            Me.columnfor_desc = MyBase.Columns("for_desc")
            Me.columnfor_indir = MyBase.Columns("for_indir")
            Me.columnfor_cap = MyBase.Columns("for_cap")
            Me.columnfor_città = MyBase.Columns("for_città")
            Me.columnfor_tel = MyBase.Columns("for_tel")
            Me.columnfor_fax = MyBase.Columns("for_fax")
            Me.columnfor_email = MyBase.Columns("for_email")
            Me.columnfor_web = MyBase.Columns("for_web")
            Me.columnfor_piva = MyBase.Columns("for_piva")
            Me.columnfor_cfisc = MyBase.Columns("for_cfisc")
            Me.columnfor_reftec = MyBase.Columns("for_reftec")
            Me.columnfor_refmec_cel = MyBase.Columns("for_refmec_cel")
            Me.columnfor_refmec_email = MyBase.Columns("for_refmec_email")
            Me.columnfor_refele = MyBase.Columns("for_refele")
            Me.columnfor_refele_tel = MyBase.Columns("for_refele_tel")
            Me.columnfor_refele_email = MyBase.Columns("for_refele_email")
            Me.columnfor_refsoft = MyBase.Columns("for_refsoft")
            Me.columnfor_refsoft_tel = MyBase.Columns("for_refsoft_tel")
            Me.columnfor_refsoft_email = MyBase.Columns("for_refsoft_email")
            Me.columnfor_refcom = MyBase.Columns("for_refcom")
            Me.columnfor_refcom_tel = MyBase.Columns("for_refcom_tel")
            Me.columnfor_refcom_email = MyBase.Columns("for_refcom_email")
            Me.columnfor_provincia = MyBase.Columns("for_provincia")
            Me.columnfor_costruttore = MyBase.Columns("for_costruttore")
        End Sub

        Private Sub InitClass()
            Me.columnfor_id = MyBase.Columns.Add("for_id", GetType(Short))
            Me.columnfor_desc = MyBase.Columns.Add("for_desc", GetType(String))
            Me.columnfor_indir = MyBase.Columns.Add("for_indir", GetType(String))
            Me.columnfor_cap = MyBase.Columns.Add("for_cap", GetType(String))
            Me.columnfor_città = MyBase.Columns.Add("for_città", GetType(String))
            Me.columnfor_tel = MyBase.Columns.Add("for_tel", GetType(String))
            Me.columnfor_fax = MyBase.Columns.Add("for_fax", GetType(String))
            Me.columnfor_email = MyBase.Columns.Add("for_email", GetType(String))
            Me.columnfor_web = MyBase.Columns.Add("for_web", GetType(String))
            Me.columnfor_piva = MyBase.Columns.Add("for_piva", GetType(String))
            Me.columnfor_cfisc = MyBase.Columns.Add("for_cfisc", GetType(String))
            Me.columnfor_reftec = MyBase.Columns.Add("for_reftec", GetType(String))
            Me.columnfor_refmec_cel = MyBase.Columns.Add("for_refmec_cel", GetType(String))
            Me.columnfor_refmec_email = MyBase.Columns.Add("for_refmec_email", GetType(String))
            Me.columnfor_refele = MyBase.Columns.Add("for_refele", GetType(String))
            Me.columnfor_refele_tel = MyBase.Columns.Add("for_refele_tel", GetType(String))
            Me.columnfor_refele_email = MyBase.Columns.Add("for_refele_email", GetType(String))
            Me.columnfor_refsoft = MyBase.Columns.Add("for_refsoft", GetType(String))
            Me.columnfor_refsoft_tel = MyBase.Columns.Add("for_refsoft_tel", GetType(String))
            Me.columnfor_refsoft_email = MyBase.Columns.Add("for_refsoft_email", GetType(String))
            Me.columnfor_refcom = MyBase.Columns.Add("for_refcom", GetType(String))
            Me.columnfor_refcom_tel = MyBase.Columns.Add("for_refcom_tel", GetType(String))
            Me.columnfor_refcom_email = MyBase.Columns.Add("for_refcom_email", GetType(String))
            Me.columnfor_provincia = MyBase.Columns.Add("for_provincia", GetType(String))
            Me.columnfor_costruttore = MyBase.Columns.Add("for_costruttore", GetType(Boolean))
            Me.columnfor_id.AllowDBNull = false
            Me.columnfor_desc.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FornitoriRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FornitoriRow)
        End Function
    End Class
    
End Class
