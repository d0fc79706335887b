Option Strict Off
Option Explicit On

Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_macstatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnmacstatus_id As Global.System.Data.DataColumn
        
        Private columnmacstatus_desc As Global.System.Data.DataColumn
        
        Private columnmacstatus_needhour As Global.System.Data.DataColumn
        
        Public Event tbl_macstatusRowChanging As tbl_macstatusRowChangeEventHandler
        
        Public Event tbl_macstatusRowChanged As tbl_macstatusRowChangeEventHandler
        
        Public Event tbl_macstatusRowDeleting As tbl_macstatusRowChangeEventHandler
        
        Public Event tbl_macstatusRowDeleted As tbl_macstatusRowChangeEventHandler
        
        Public Sub New()
            Me.TableName = "tbl_macstatus"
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

        Public ReadOnly Property macstatus_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmacstatus_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property macstatus_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmacstatus_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property macstatus_needhourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmacstatus_needhour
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_macstatusRow
            Get
                Return CType(Me.Rows(index),tbl_macstatusRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_macstatusRow(ByVal row As tbl_macstatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_macstatusRow(ByVal macstatus_id As Short, ByVal macstatus_desc As String, ByVal macstatus_needhour As Boolean) As tbl_macstatusRow
            Dim rowtbl_macstatusRow As tbl_macstatusRow = CType(Me.NewRow,tbl_macstatusRow)
            Dim columnValuesArray() As Object = New Object() {macstatus_id, macstatus_desc, macstatus_needhour}
            rowtbl_macstatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_macstatusRow)
            Return rowtbl_macstatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBymacstatus_id(ByVal macstatus_id As Short) As tbl_macstatusRow
            Return CType(Me.Rows.Find(New Object() {macstatus_id}),tbl_macstatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_macstatusDataTable = CType(MyBase.Clone,tbl_macstatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_macstatusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnmacstatus_id = MyBase.Columns("macstatus_id")
            Me.columnmacstatus_desc = MyBase.Columns("macstatus_desc")
            Me.columnmacstatus_needhour = MyBase.Columns("macstatus_needhour")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnmacstatus_id = New Global.System.Data.DataColumn("macstatus_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmacstatus_id)
            Me.columnmacstatus_desc = New Global.System.Data.DataColumn("macstatus_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmacstatus_desc)
            Me.columnmacstatus_needhour = New Global.System.Data.DataColumn("macstatus_needhour", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmacstatus_needhour)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmacstatus_id}, true))
            Me.columnmacstatus_id.AllowDBNull = false
            Me.columnmacstatus_id.Unique = true
            Me.columnmacstatus_desc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_macstatusRow() As tbl_macstatusRow
            Return CType(Me.NewRow,tbl_macstatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_macstatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_macstatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_macstatusRowChanged(Me, New tbl_macstatusRowChangeEvent(CType(e.Row,tbl_macstatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_macstatusRowChanging(Me, New tbl_macstatusRowChangeEvent(CType(e.Row,tbl_macstatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_macstatusRowDeleted(Me, New tbl_macstatusRowChangeEvent(CType(e.Row,tbl_macstatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_macstatusRowDeleting(Me, New tbl_macstatusRowChangeEvent(CType(e.Row,tbl_macstatusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_macstatusRow(ByVal row As tbl_macstatusRow)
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
            attribute2.FixedValue = "tbl_macstatusDataTable"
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
    Partial Public Class WorkDaysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnwd_sm_id As Global.System.Data.DataColumn
        
        Private columnwd_lun As Global.System.Data.DataColumn
        
        Private columnwd_mar As Global.System.Data.DataColumn
        
        Private columnwd_mer As Global.System.Data.DataColumn
        
        Private columnwd_gio As Global.System.Data.DataColumn
        
        Private columnwd_ven As Global.System.Data.DataColumn
        
        Private columnwd_sab As Global.System.Data.DataColumn
        
        Private columnwd_dom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WorkDays"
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
        Public ReadOnly Property wd_sm_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwd_sm_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wd_lunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwd_lun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wd_marColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwd_mar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wd_merColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwd_mer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wd_gioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwd_gio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wd_venColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwd_ven
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wd_sabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwd_sab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wd_domColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwd_dom
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WorkDaysRow
            Get
                Return CType(Me.Rows(index),WorkDaysRow)
            End Get
        End Property
        
        Public Event WorkDaysRowChanging As WorkDaysRowChangeEventHandler
        
        Public Event WorkDaysRowChanged As WorkDaysRowChangeEventHandler
        
        Public Event WorkDaysRowDeleting As WorkDaysRowChangeEventHandler
        
        Public Event WorkDaysRowDeleted As WorkDaysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWorkDaysRow(ByVal row As WorkDaysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWorkDaysRow(ByVal wd_sm_id As Long, ByVal wd_lun As Boolean, ByVal wd_mar As Boolean, ByVal wd_mer As Boolean, ByVal wd_gio As Boolean, ByVal wd_ven As Boolean, ByVal wd_sab As Boolean, ByVal wd_dom As Boolean) As WorkDaysRow
            Dim rowWorkDaysRow As WorkDaysRow = CType(Me.NewRow,WorkDaysRow)
            Dim columnValuesArray() As Object = New Object() {wd_sm_id, wd_lun, wd_mar, wd_mer, wd_gio, wd_ven, wd_sab, wd_dom}
            rowWorkDaysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWorkDaysRow)
            Return rowWorkDaysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBywd_sm_id(ByVal wd_sm_id As Long) As WorkDaysRow
            Return CType(Me.Rows.Find(New Object() {wd_sm_id}),WorkDaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WorkDaysDataTable = CType(MyBase.Clone,WorkDaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WorkDaysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnwd_sm_id = MyBase.Columns("wd_sm_id")
            Me.columnwd_lun = MyBase.Columns("wd_lun")
            Me.columnwd_mar = MyBase.Columns("wd_mar")
            Me.columnwd_mer = MyBase.Columns("wd_mer")
            Me.columnwd_gio = MyBase.Columns("wd_gio")
            Me.columnwd_ven = MyBase.Columns("wd_ven")
            Me.columnwd_sab = MyBase.Columns("wd_sab")
            Me.columnwd_dom = MyBase.Columns("wd_dom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnwd_sm_id = New Global.System.Data.DataColumn("wd_sm_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwd_sm_id)
            Me.columnwd_lun = New Global.System.Data.DataColumn("wd_lun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwd_lun)
            Me.columnwd_mar = New Global.System.Data.DataColumn("wd_mar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwd_mar)
            Me.columnwd_mer = New Global.System.Data.DataColumn("wd_mer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwd_mer)
            Me.columnwd_gio = New Global.System.Data.DataColumn("wd_gio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwd_gio)
            Me.columnwd_ven = New Global.System.Data.DataColumn("wd_ven", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwd_ven)
            Me.columnwd_sab = New Global.System.Data.DataColumn("wd_sab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwd_sab)
            Me.columnwd_dom = New Global.System.Data.DataColumn("wd_dom", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwd_dom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnwd_sm_id}, true))
            Me.columnwd_sm_id.AllowDBNull = false
            Me.columnwd_sm_id.Unique = true
            Me.columnwd_lun.AllowDBNull = false
            Me.columnwd_mar.AllowDBNull = false
            Me.columnwd_mer.AllowDBNull = false
            Me.columnwd_gio.AllowDBNull = false
            Me.columnwd_ven.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWorkDaysRow() As WorkDaysRow
            Return CType(Me.NewRow,WorkDaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WorkDaysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WorkDaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WorkDaysRowChanged(Me, New WorkDaysRowChangeEvent(CType(e.Row,WorkDaysRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WorkDaysRowChanging(Me, New WorkDaysRowChangeEvent(CType(e.Row,WorkDaysRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WorkDaysRowDeleted(Me, New WorkDaysRowChangeEvent(CType(e.Row,WorkDaysRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WorkDaysRowDeleting(Me, New WorkDaysRowChangeEvent(CType(e.Row,WorkDaysRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWorkDaysRow(ByVal row As WorkDaysRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
