Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MANUTENZIONEDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    Private tableReparto As RepartoDataTable
    
    Private tableStabilimento As StabilimentoDataTable
    
    Private tableRicambi_Macchine As Ricambi_MacchineDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tableManutentori As ManutentoriDataTable
    
    Private tabletbl_causmov As tbl_causmovDataTable
    
    Private tableRicambi As RicambiDataTable
    
    Private tableFornitori As FornitoriDataTable
    
    Private tableFornitori_Ricambi As Fornitori_RicambiDataTable
    
    Private tableDataTable2 As DataTable2DataTable
    
    Private tabletbl_macstatus As tbl_macstatusDataTable
    
    Private tableWorkDays As WorkDaysDataTable
    
    Private tableManuPrev As ManuPrevDataTable
    
    Private tableMACCHINE As MACCHINEDataTable
    
    Private tableMPrevView As MPrevViewDataTable
    
    Private tableManuPrevMac As ManuPrevMacDataTable
    
    Private tableStatiMacView As StatiMacViewDataTable
    
    Private tableStatiMacchina As StatiMacchinaDataTable
    
    Private tableMPrevExec As MPrevExecDataTable
    
    Private tableMPrevExecView As MPrevExecViewDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitializeTables
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.BindTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Reparto")) Is Nothing) Then
                MyBase.Tables.Add(New RepartoDataTable(ds.Tables("Reparto")))
            End If
            If (Not (ds.Tables("Stabilimento")) Is Nothing) Then
                MyBase.Tables.Add(New StabilimentoDataTable(ds.Tables("Stabilimento")))
            End If
            If (Not (ds.Tables("Ricambi_Macchine")) Is Nothing) Then
                MyBase.Tables.Add(New Ricambi_MacchineDataTable(ds.Tables("Ricambi_Macchine")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("Manutentori")) Is Nothing) Then
                MyBase.Tables.Add(New ManutentoriDataTable(ds.Tables("Manutentori")))
            End If
            If (Not (ds.Tables("tbl_causmov")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_causmovDataTable(ds.Tables("tbl_causmov")))
            End If
            If (Not (ds.Tables("Ricambi")) Is Nothing) Then
                MyBase.Tables.Add(New RicambiDataTable(ds.Tables("Ricambi")))
            End If
            If (Not (ds.Tables("Fornitori")) Is Nothing) Then
                MyBase.Tables.Add(New FornitoriDataTable(ds.Tables("Fornitori")))
            End If
            If (Not (ds.Tables("Fornitori_Ricambi")) Is Nothing) Then
                MyBase.Tables.Add(New Fornitori_RicambiDataTable(ds.Tables("Fornitori_Ricambi")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("tbl_macstatus")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_macstatusDataTable(ds.Tables("tbl_macstatus")))
            End If
            If (Not (ds.Tables("WorkDays")) Is Nothing) Then
                MyBase.Tables.Add(New WorkDaysDataTable(ds.Tables("WorkDays")))
            End If
            If (Not (ds.Tables("ManuPrev")) Is Nothing) Then
                MyBase.Tables.Add(New ManuPrevDataTable(ds.Tables("ManuPrev")))
            End If
            If (Not (ds.Tables("MACCHINE")) Is Nothing) Then
                MyBase.Tables.Add(New MACCHINEDataTable(ds.Tables("MACCHINE")))
            End If
            If (Not (ds.Tables("MPrevView")) Is Nothing) Then
                MyBase.Tables.Add(New MPrevViewDataTable(ds.Tables("MPrevView")))
            End If
            If (Not (ds.Tables("ManuPrevMac")) Is Nothing) Then
                MyBase.Tables.Add(New ManuPrevMacDataTable(ds.Tables("ManuPrevMac")))
            End If
            If (Not (ds.Tables("StatiMacView")) Is Nothing) Then
                MyBase.Tables.Add(New StatiMacViewDataTable(ds.Tables("StatiMacView")))
            End If
            If (Not (ds.Tables("StatiMacchina")) Is Nothing) Then
                MyBase.Tables.Add(New StatiMacchinaDataTable(ds.Tables("StatiMacchina")))
            End If
            If (Not (ds.Tables("MPrevExec")) Is Nothing) Then
                MyBase.Tables.Add(New MPrevExecDataTable(ds.Tables("MPrevExec")))
            End If
            If (Not (ds.Tables("MPrevExecView")) Is Nothing) Then
                MyBase.Tables.Add(New MPrevExecViewDataTable(ds.Tables("MPrevExecView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTables
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reparto() As RepartoDataTable
        Get
            Return Me.tableReparto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stabilimento() As StabilimentoDataTable
        Get
            Return Me.tableStabilimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ricambi_Macchine() As Ricambi_MacchineDataTable
        Get
            Return Me.tableRicambi_Macchine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Manutentori() As ManutentoriDataTable
        Get
            Return Me.tableManutentori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_causmov() As tbl_causmovDataTable
        Get
            Return Me.tabletbl_causmov
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ricambi() As RicambiDataTable
        Get
            Return Me.tableRicambi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fornitori() As FornitoriDataTable
        Get
            Return Me.tableFornitori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fornitori_Ricambi() As Fornitori_RicambiDataTable
        Get
            Return Me.tableFornitori_Ricambi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return Me.tableDataTable2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_macstatus() As tbl_macstatusDataTable
        Get
            Return Me.tabletbl_macstatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkDays() As WorkDaysDataTable
        Get
            Return Me.tableWorkDays
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ManuPrev() As ManuPrevDataTable
        Get
            Return Me.tableManuPrev
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MACCHINE() As MACCHINEDataTable
        Get
            Return Me.tableMACCHINE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MPrevView() As MPrevViewDataTable
        Get
            Return Me.tableMPrevView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ManuPrevMac() As ManuPrevMacDataTable
        Get
            Return Me.tableManuPrevMac
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatiMacView() As StatiMacViewDataTable
        Get
            Return Me.tableStatiMacView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatiMacchina() As StatiMacchinaDataTable
        Get
            Return Me.tableStatiMacchina
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MPrevExec() As MPrevExecDataTable
        Get
            Return Me.tableMPrevExec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MPrevExecView() As MPrevExecViewDataTable
        Get
            Return Me.tableMPrevExecView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitializeTables
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MANUTENZIONEDataSet2 = CType(MyBase.Clone,MANUTENZIONEDataSet2)
        cln.BindTables
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Reparto")) Is Nothing) Then
                MyBase.Tables.Add(New RepartoDataTable(ds.Tables("Reparto")))
            End If
            If (Not (ds.Tables("Stabilimento")) Is Nothing) Then
                MyBase.Tables.Add(New StabilimentoDataTable(ds.Tables("Stabilimento")))
            End If
            If (Not (ds.Tables("Ricambi_Macchine")) Is Nothing) Then
                MyBase.Tables.Add(New Ricambi_MacchineDataTable(ds.Tables("Ricambi_Macchine")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("Manutentori")) Is Nothing) Then
                MyBase.Tables.Add(New ManutentoriDataTable(ds.Tables("Manutentori")))
            End If
            If (Not (ds.Tables("tbl_causmov")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_causmovDataTable(ds.Tables("tbl_causmov")))
            End If
            If (Not (ds.Tables("Ricambi")) Is Nothing) Then
                MyBase.Tables.Add(New RicambiDataTable(ds.Tables("Ricambi")))
            End If
            If (Not (ds.Tables("Fornitori")) Is Nothing) Then
                MyBase.Tables.Add(New FornitoriDataTable(ds.Tables("Fornitori")))
            End If
            If (Not (ds.Tables("Fornitori_Ricambi")) Is Nothing) Then
                MyBase.Tables.Add(New Fornitori_RicambiDataTable(ds.Tables("Fornitori_Ricambi")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("tbl_macstatus")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_macstatusDataTable(ds.Tables("tbl_macstatus")))
            End If
            If (Not (ds.Tables("WorkDays")) Is Nothing) Then
                MyBase.Tables.Add(New WorkDaysDataTable(ds.Tables("WorkDays")))
            End If
            If (Not (ds.Tables("ManuPrev")) Is Nothing) Then
                MyBase.Tables.Add(New ManuPrevDataTable(ds.Tables("ManuPrev")))
            End If
            If (Not (ds.Tables("MACCHINE")) Is Nothing) Then
                MyBase.Tables.Add(New MACCHINEDataTable(ds.Tables("MACCHINE")))
            End If
            If (Not (ds.Tables("MPrevView")) Is Nothing) Then
                MyBase.Tables.Add(New MPrevViewDataTable(ds.Tables("MPrevView")))
            End If
            If (Not (ds.Tables("ManuPrevMac")) Is Nothing) Then
                MyBase.Tables.Add(New ManuPrevMacDataTable(ds.Tables("ManuPrevMac")))
            End If
            If (Not (ds.Tables("StatiMacView")) Is Nothing) Then
                MyBase.Tables.Add(New StatiMacViewDataTable(ds.Tables("StatiMacView")))
            End If
            If (Not (ds.Tables("StatiMacchina")) Is Nothing) Then
                MyBase.Tables.Add(New StatiMacchinaDataTable(ds.Tables("StatiMacchina")))
            End If
            If (Not (ds.Tables("MPrevExec")) Is Nothing) Then
                MyBase.Tables.Add(New MPrevExecDataTable(ds.Tables("MPrevExec")))
            End If
            If (Not (ds.Tables("MPrevExecView")) Is Nothing) Then
                MyBase.Tables.Add(New MPrevExecViewDataTable(ds.Tables("MPrevExecView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTables
        Else
            Me.ReadXml(reader)
            Me.BindTables
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub BindTables()
        Me.BindTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub BindTables(ByVal initTable As Boolean)
        Me.tableReparto = CType(MyBase.Tables("Reparto"),RepartoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReparto) Is Nothing) Then
                Me.tableReparto.InitVars
            End If
        End If
        Me.tableStabilimento = CType(MyBase.Tables("Stabilimento"),StabilimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStabilimento) Is Nothing) Then
                Me.tableStabilimento.InitVars
            End If
        End If
        Me.tableRicambi_Macchine = CType(MyBase.Tables("Ricambi_Macchine"),Ricambi_MacchineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRicambi_Macchine) Is Nothing) Then
                Me.tableRicambi_Macchine.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tableManutentori = CType(MyBase.Tables("Manutentori"),ManutentoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManutentori) Is Nothing) Then
                Me.tableManutentori.InitVars
            End If
        End If
        Me.tabletbl_causmov = CType(MyBase.Tables("tbl_causmov"),tbl_causmovDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_causmov) Is Nothing) Then
                Me.tabletbl_causmov.InitVars
            End If
        End If
        Me.tableRicambi = CType(MyBase.Tables("Ricambi"),RicambiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRicambi) Is Nothing) Then
                Me.tableRicambi.InitVars
            End If
        End If
        Me.tableFornitori = CType(MyBase.Tables("Fornitori"),FornitoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFornitori) Is Nothing) Then
                Me.tableFornitori.InitVars
            End If
        End If
        Me.tableFornitori_Ricambi = CType(MyBase.Tables("Fornitori_Ricambi"),Fornitori_RicambiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFornitori_Ricambi) Is Nothing) Then
                Me.tableFornitori_Ricambi.InitVars
            End If
        End If
        Me.tableDataTable2 = CType(MyBase.Tables("DataTable2"),DataTable2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable2) Is Nothing) Then
                Me.tableDataTable2.InitVars
            End If
        End If
        Me.tabletbl_macstatus = CType(MyBase.Tables("tbl_macstatus"),tbl_macstatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_macstatus) Is Nothing) Then
                Me.tabletbl_macstatus.InitVars
            End If
        End If
        Me.tableWorkDays = CType(MyBase.Tables("WorkDays"),WorkDaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkDays) Is Nothing) Then
                Me.tableWorkDays.InitVars
            End If
        End If
        Me.tableManuPrev = CType(MyBase.Tables("ManuPrev"),ManuPrevDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManuPrev) Is Nothing) Then
                Me.tableManuPrev.InitVars
            End If
        End If
        Me.tableMACCHINE = CType(MyBase.Tables("MACCHINE"),MACCHINEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMACCHINE) Is Nothing) Then
                Me.tableMACCHINE.InitVars
            End If
        End If
        Me.tableMPrevView = CType(MyBase.Tables("MPrevView"),MPrevViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMPrevView) Is Nothing) Then
                Me.tableMPrevView.InitVars
            End If
        End If
        Me.tableManuPrevMac = CType(MyBase.Tables("ManuPrevMac"),ManuPrevMacDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManuPrevMac) Is Nothing) Then
                Me.tableManuPrevMac.InitVars
            End If
        End If
        Me.tableStatiMacView = CType(MyBase.Tables("StatiMacView"),StatiMacViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatiMacView) Is Nothing) Then
                Me.tableStatiMacView.InitVars
            End If
        End If
        Me.tableStatiMacchina = CType(MyBase.Tables("StatiMacchina"),StatiMacchinaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatiMacchina) Is Nothing) Then
                Me.tableStatiMacchina.InitVars
            End If
        End If
        Me.tableMPrevExec = CType(MyBase.Tables("MPrevExec"),MPrevExecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMPrevExec) Is Nothing) Then
                Me.tableMPrevExec.InitVars
            End If
        End If
        Me.tableMPrevExecView = CType(MyBase.Tables("MPrevExecView"),MPrevExecViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMPrevExecView) Is Nothing) Then
                Me.tableMPrevExecView.InitVars
            End If
        End If
    End Sub
    
End Class
