Option Strict Off
Option Explicit On

Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RicambiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _ricambiRow As RicambiRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RicambiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._ricambiRow = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RicambiRow
            Get
                Return Me._ricambiRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FornitoriRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _fornitoriRow As FornitoriRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FornitoriRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._fornitoriRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FornitoriRow
            Get
                Return Me._fornitoriRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Fornitori_RicambiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _fornitoriRicambiRow As Fornitori_RicambiRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Fornitori_RicambiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._fornitoriRicambiRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Fornitori_RicambiRow
            Get
                Return Me._fornitoriRicambiRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _dataTable2Row As DataTable2Row
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._dataTable2Row = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataTable2Row
            Get
                Return Me._dataTable2Row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_macstatusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _macStatusRow As tbl_macstatusRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_macstatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._macStatusRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_macstatusRow
            Get
                Return Me._macStatusRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WorkDaysRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _workDaysRow As WorkDaysRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As WorkDaysRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._workDaysRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As WorkDaysRow
            Get
                Return Me._workDaysRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ManuPrevRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _manuPrevRow As ManuPrevRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ManuPrevRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._manuPrevRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ManuPrevRow
            Get
                Return Me._manuPrevRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MACCHINERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _machineRow As MACCHINERow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MACCHINERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._machineRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MACCHINERow
            Get
                Return Me._machineRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MPrevViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _mPrevViewRow As MPrevViewRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MPrevViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._mPrevViewRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MPrevViewRow
            Get
                Return Me._mPrevViewRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ManuPrevMacRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _manuPrevMacRow As ManuPrevMacRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ManuPrevMacRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._manuPrevMacRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ManuPrevMacRow
            Get
                Return Me._manuPrevMacRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatiMacViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _statiMacViewRow As StatiMacViewRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StatiMacViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._statiMacViewRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StatiMacViewRow
            Get
                Return Me._statiMacViewRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatiMacchinaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _statiMacchinaRow As StatiMacchinaRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StatiMacchinaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._statiMacchinaRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StatiMacchinaRow
            Get
                Return Me._statiMacchinaRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MPrevExecRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _mPrevExecRow As MPrevExecRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MPrevExecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._mPrevExecRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MPrevExecRow
            Get
                Return Me._mPrevExecRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MPrevExecViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _mPrevExecViewRow As MPrevExecViewRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MPrevExecViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._mPrevExecViewRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MPrevExecViewRow
            Get
                Return Me._mPrevExecViewRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub DataTable1RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable1RowChangeEvent)
    
    Public Delegate Sub DataTable2RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable2RowChangeEvent)
    
    Public Delegate Sub FornitoriRowChangeEventHandler(ByVal sender As Object, ByVal e As FornitoriRowChangeEvent)
    
    Public Delegate Sub Fornitori_RicambiRowChangeEventHandler(ByVal sender As Object, ByVal e As Fornitori_RicambiRowChangeEvent)
    
    Public Delegate Sub MACCHINERowChangeEventHandler(ByVal sender As Object, ByVal e As MACCHINERowChangeEvent)
    
    Public Delegate Sub MPrevExecRowChangeEventHandler(ByVal sender As Object, ByVal e As MPrevExecRowChangeEvent)
    
    Public Delegate Sub MPrevExecViewRowChangeEventHandler(ByVal sender As Object, ByVal e As MPrevExecViewRowChangeEvent)
    
    Public Delegate Sub MPrevViewRowChangeEventHandler(ByVal sender As Object, ByVal e As MPrevViewRowChangeEvent)
    
    Public Delegate Sub ManuPrevMacRowChangeEventHandler(ByVal sender As Object, ByVal e As ManuPrevMacRowChangeEvent)
    
    Public Delegate Sub ManuPrevRowChangeEventHandler(ByVal sender As Object, ByVal e As ManuPrevRowChangeEvent)
    
    Public Delegate Sub ManutentoriRowChangeEventHandler(ByVal sender As Object, ByVal e As ManutentoriRowChangeEvent)
    
    Public Delegate Sub RepartoRowChangeEventHandler(ByVal sender As Object, ByVal e As RepartoRowChangeEvent)
    
    Public Delegate Sub RicambiRowChangeEventHandler(ByVal sender As Object, ByVal e As RicambiRowChangeEvent)
    
    Public Delegate Sub Ricambi_MacchineRowChangeEventHandler(ByVal sender As Object, ByVal e As Ricambi_MacchineRowChangeEvent)
    
    Public Delegate Sub StabilimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As StabilimentoRowChangeEvent)
    
    Public Delegate Sub StatiMacViewRowChangeEventHandler(ByVal sender As Object, ByVal e As StatiMacViewRowChangeEvent)
    
    Public Delegate Sub StatiMacchinaRowChangeEventHandler(ByVal sender As Object, ByVal e As StatiMacchinaRowChangeEvent)
    
    Public Delegate Sub WorkDaysRowChangeEventHandler(ByVal sender As Object, ByVal e As WorkDaysRowChangeEvent)
    
    Public Delegate Sub tbl_causmovRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_causmovRowChangeEvent)
    
    Public Delegate Sub tbl_macstatusRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_macstatusRowChangeEvent)
End Class
