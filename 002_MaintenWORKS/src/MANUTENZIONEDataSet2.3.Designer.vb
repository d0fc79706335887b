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
        
        Public Event tbl_causmovRowChanged As tbl_causmovRowChangeEventHandler
        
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
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_causmovDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me.columncausamov_id = MyBase.Columns("causamov_id")
            Me.columncausamov_desc = MyBase.Columns("causamov_desc")
            Me.columncausamov_varmag = MyBase.Columns("causamov_varmag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub BuildSchema()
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
            Me.BuildSchema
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
            Me.BindColumns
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
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RicambiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me.columnric_id = MyBase.Columns("ric_id")
            Me.columnric_desc = MyBase.Columns("ric_desc")
            Me.columnric_codint = MyBase.Columns("ric_codint")
            Me.columnric_um = MyBase.Columns("ric_um")
            Me.columnric_marca = MyBase.Columns("ric_marca")
            Me.columnric_partnum = MyBase.Columns("ric_partnum")
            Me.columnric_categ = MyBase.Columns("ric_categ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub BuildSchema()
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
        
    End Class
    
End Class
