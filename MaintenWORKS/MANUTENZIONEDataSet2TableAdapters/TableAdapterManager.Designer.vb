Namespace MANUTENZIONEDataSet2TableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microso"& _ 
        "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _repartoTableAdapter As RepartoTableAdapter
        
        Private _stabilimentoTableAdapter As StabilimentoTableAdapter
        
        Private _ricambi_MacchineTableAdapter As Ricambi_MacchineTableAdapter
        
        Private _manutentoriTableAdapter As ManutentoriTableAdapter
        
        Private _tbl_causmovTableAdapter As tbl_causmovTableAdapter
        
        Private _ricambiTableAdapter As RicambiTableAdapter
        
        Private _fornitoriTableAdapter As FornitoriTableAdapter
        
        Private _fornitori_RicambiTableAdapter As Fornitori_RicambiTableAdapter
        
        Private _tbl_macstatusTableAdapter As tbl_macstatusTableAdapter
        
        Private _workDaysTableAdapter As WorkDaysTableAdapter
        
        Private _manuPrevTableAdapter As ManuPrevTableAdapter
        
        Private _mACCHINETableAdapter As MACCHINETableAdapter
        
        Private _manuPrevMacTableAdapter As ManuPrevMacTableAdapter
        
        Private _statiMacchinaTableAdapter As StatiMacchinaTableAdapter
        
        Private _mPrevExecTableAdapter As MPrevExecTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As System.Data.IDbConnection
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RepartoTableAdapter() As RepartoTableAdapter
            Get
                Return Me._repartoTableAdapter
            End Get
            Set
                Me._repartoTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property StabilimentoTableAdapter() As StabilimentoTableAdapter
            Get
                Return Me._stabilimentoTableAdapter
            End Get
            Set
                Me._stabilimentoTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Ricambi_MacchineTableAdapter() As Ricambi_MacchineTableAdapter
            Get
                Return Me._ricambi_MacchineTableAdapter
            End Get
            Set
                Me._ricambi_MacchineTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ManutentoriTableAdapter() As ManutentoriTableAdapter
            Get
                Return Me._manutentoriTableAdapter
            End Get
            Set
                Me._manutentoriTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tbl_causmovTableAdapter() As tbl_causmovTableAdapter
            Get
                Return Me._tbl_causmovTableAdapter
            End Get
            Set
                Me._tbl_causmovTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RicambiTableAdapter() As RicambiTableAdapter
            Get
                Return Me._ricambiTableAdapter
            End Get
            Set
                Me._ricambiTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property FornitoriTableAdapter() As FornitoriTableAdapter
            Get
                Return Me._fornitoriTableAdapter
            End Get
            Set
                Me._fornitoriTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Fornitori_RicambiTableAdapter() As Fornitori_RicambiTableAdapter
            Get
                Return Me._fornitori_RicambiTableAdapter
            End Get
            Set
                Me._fornitori_RicambiTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tbl_macstatusTableAdapter() As tbl_macstatusTableAdapter
            Get
                Return Me._tbl_macstatusTableAdapter
            End Get
            Set
                Me._tbl_macstatusTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WorkDaysTableAdapter() As WorkDaysTableAdapter
            Get
                Return Me._workDaysTableAdapter
            End Get
            Set
                Me._workDaysTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ManuPrevTableAdapter() As ManuPrevTableAdapter
            Get
                Return Me._manuPrevTableAdapter
            End Get
            Set
                Me._manuPrevTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MACCHINETableAdapter() As MACCHINETableAdapter
            Get
                Return Me._mACCHINETableAdapter
            End Get
            Set
                Me._mACCHINETableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ManuPrevMacTableAdapter() As ManuPrevMacTableAdapter
            Get
                Return Me._manuPrevMacTableAdapter
            End Get
            Set
                Me._manuPrevMacTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property StatiMacchinaTableAdapter() As StatiMacchinaTableAdapter
            Get
                Return Me._statiMacchinaTableAdapter
            End Get
            Set
                Me._statiMacchinaTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50"& _ 
            "a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MPrevExecTableAdapter() As MPrevExecTableAdapter
            Get
                Return Me._mPrevExecTableAdapter
            End Get
            Set
                Me._mPrevExecTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._repartoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._repartoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._repartoTableAdapter.Connection
                End If
                If ((Not (Me._stabilimentoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stabilimentoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stabilimentoTableAdapter.Connection
                End If
                If ((Not (Me._ricambi_MacchineTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ricambi_MacchineTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ricambi_MacchineTableAdapter.Connection
                End If
                If ((Not (Me._manutentoriTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._manutentoriTableAdapter.Connection) Is Nothing)) Then
                    Return Me._manutentoriTableAdapter.Connection
                End If
                If ((Not (Me._tbl_causmovTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tbl_causmovTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tbl_causmovTableAdapter.Connection
                End If
                If ((Not (Me._ricambiTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ricambiTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ricambiTableAdapter.Connection
                End If
                If ((Not (Me._fornitoriTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fornitoriTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fornitoriTableAdapter.Connection
                End If
                If ((Not (Me._fornitori_RicambiTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fornitori_RicambiTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fornitori_RicambiTableAdapter.Connection
                End If
                If ((Not (Me._tbl_macstatusTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tbl_macstatusTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tbl_macstatusTableAdapter.Connection
                End If
                If ((Not (Me._workDaysTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._workDaysTableAdapter.Connection) Is Nothing)) Then
                    Return Me._workDaysTableAdapter.Connection
                End If
                If ((Not (Me._manuPrevTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._manuPrevTableAdapter.Connection) Is Nothing)) Then
                    Return Me._manuPrevTableAdapter.Connection
                End If
                If ((Not (Me._mACCHINETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mACCHINETableAdapter.Connection) Is Nothing)) Then
                    Return Me._mACCHINETableAdapter.Connection
                End If
                If ((Not (Me._manuPrevMacTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._manuPrevMacTableAdapter.Connection) Is Nothing)) Then
                    Return Me._manuPrevMacTableAdapter.Connection
                End If
                If ((Not (Me._statiMacchinaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._statiMacchinaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._statiMacchinaTableAdapter.Connection
                End If
                If ((Not (Me._mPrevExecTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mPrevExecTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mPrevExecTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._repartoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stabilimentoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ricambi_MacchineTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._manutentoriTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tbl_causmovTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ricambiTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fornitoriTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fornitori_RicambiTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tbl_macstatusTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._workDaysTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._manuPrevTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mACCHINETableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._manuPrevMacTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._statiMacchinaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mPrevExecTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As MANUTENZIONEDataSet2, ByVal allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow), ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._mACCHINETableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.MACCHINE.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mACCHINETableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._manuPrevTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.ManuPrev.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._manuPrevTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tbl_macstatusTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.tbl_macstatus.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tbl_macstatusTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._workDaysTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.WorkDays.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._workDaysTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mPrevExecTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.MPrevExec.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mPrevExecTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._statiMacchinaTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.StatiMacchina.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._statiMacchinaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._manuPrevMacTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.ManuPrevMac.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._manuPrevMacTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._manutentoriTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Manutentori.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._manutentoriTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tbl_causmovTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.tbl_causmov.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tbl_causmovTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._repartoTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Reparto.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._repartoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._stabilimentoTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Stabilimento.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._stabilimentoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ricambi_MacchineTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Ricambi_Macchine.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ricambi_MacchineTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fornitori_RicambiTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Fornitori_Ricambi.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fornitori_RicambiTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ricambiTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Ricambi.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ricambiTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fornitoriTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Fornitori.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fornitoriTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As MANUTENZIONEDataSet2, ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._mACCHINETableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.MACCHINE.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mACCHINETableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._manuPrevTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.ManuPrev.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._manuPrevTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tbl_macstatusTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.tbl_macstatus.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tbl_macstatusTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._workDaysTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.WorkDays.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._workDaysTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mPrevExecTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.MPrevExec.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mPrevExecTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._statiMacchinaTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.StatiMacchina.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._statiMacchinaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._manuPrevMacTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.ManuPrevMac.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._manuPrevMacTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._manutentoriTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Manutentori.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._manutentoriTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tbl_causmovTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.tbl_causmov.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tbl_causmovTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._repartoTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Reparto.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._repartoTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._stabilimentoTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Stabilimento.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._stabilimentoTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ricambi_MacchineTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Ricambi_Macchine.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ricambi_MacchineTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fornitori_RicambiTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Fornitori_Ricambi.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fornitori_RicambiTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ricambiTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Ricambi.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ricambiTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fornitoriTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Fornitori.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fornitoriTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As MANUTENZIONEDataSet2, ByVal allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._fornitoriTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Fornitori.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fornitoriTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ricambiTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Ricambi.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ricambiTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fornitori_RicambiTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Fornitori_Ricambi.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fornitori_RicambiTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ricambi_MacchineTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Ricambi_Macchine.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ricambi_MacchineTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._stabilimentoTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Stabilimento.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._stabilimentoTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._repartoTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Reparto.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._repartoTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tbl_causmovTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.tbl_causmov.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tbl_causmovTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._manutentoriTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Manutentori.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._manutentoriTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._manuPrevMacTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.ManuPrevMac.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._manuPrevMacTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._statiMacchinaTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.StatiMacchina.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._statiMacchinaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mPrevExecTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.MPrevExec.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mPrevExecTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._workDaysTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.WorkDays.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._workDaysTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tbl_macstatusTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.tbl_macstatus.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tbl_macstatusTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._manuPrevTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.ManuPrev.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._manuPrevTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mACCHINETableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.MACCHINE.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mACCHINETableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As System.Data.DataRow, ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As MANUTENZIONEDataSet2) As Integer
            If (dataSet Is Nothing) Then
                Throw New System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._repartoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._repartoTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._stabilimentoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stabilimentoTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._ricambi_MacchineTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ricambi_MacchineTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._manutentoriTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._manutentoriTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._tbl_causmovTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tbl_causmovTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._ricambiTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ricambiTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._fornitoriTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fornitoriTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._fornitori_RicambiTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fornitori_RicambiTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._tbl_macstatusTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tbl_macstatusTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._workDaysTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._workDaysTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._manuPrevTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._manuPrevTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._mACCHINETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mACCHINETableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._manuPrevMacTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._manuPrevMacTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._statiMacchinaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._statiMacchinaTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            If ((Not (Me._mPrevExecTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mPrevExecTableAdapter.Connection) = false)) Then
                Throw New System.ArgumentException("All TableAdapters managed by a given TableAdapterManager must use the sam"& _ 
                        "e connection string.")
            End If
            Dim workConnection As System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New System.ApplicationException("TableAdapterManager contains no connection information. Set each TableA"& _ 
                        "dapterManager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And System.Data.ConnectionState.Broken)  _
                        = System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New System.ApplicationException("The transaction cannot begin. The current data connection does not suppo"& _ 
                        "rt transactions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As System.Collections.Generic.List(Of System.Data.Common.DataAdapter) = New System.Collections.Generic.List(Of System.Data.Common.DataAdapter)()
            Dim revertConnections As System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection) = New System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._repartoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._repartoTableAdapter, Me._repartoTableAdapter.Connection)
                    Me._repartoTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._repartoTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._repartoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._repartoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._repartoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stabilimentoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stabilimentoTableAdapter, Me._stabilimentoTableAdapter.Connection)
                    Me._stabilimentoTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._stabilimentoTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._stabilimentoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stabilimentoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stabilimentoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ricambi_MacchineTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ricambi_MacchineTableAdapter, Me._ricambi_MacchineTableAdapter.Connection)
                    Me._ricambi_MacchineTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._ricambi_MacchineTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ricambi_MacchineTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ricambi_MacchineTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ricambi_MacchineTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._manutentoriTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._manutentoriTableAdapter, Me._manutentoriTableAdapter.Connection)
                    Me._manutentoriTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._manutentoriTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._manutentoriTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._manutentoriTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._manutentoriTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tbl_causmovTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tbl_causmovTableAdapter, Me._tbl_causmovTableAdapter.Connection)
                    Me._tbl_causmovTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._tbl_causmovTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tbl_causmovTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tbl_causmovTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tbl_causmovTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ricambiTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ricambiTableAdapter, Me._ricambiTableAdapter.Connection)
                    Me._ricambiTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._ricambiTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ricambiTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ricambiTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ricambiTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fornitoriTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fornitoriTableAdapter, Me._fornitoriTableAdapter.Connection)
                    Me._fornitoriTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._fornitoriTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fornitoriTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fornitoriTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fornitoriTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fornitori_RicambiTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fornitori_RicambiTableAdapter, Me._fornitori_RicambiTableAdapter.Connection)
                    Me._fornitori_RicambiTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._fornitori_RicambiTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fornitori_RicambiTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fornitori_RicambiTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fornitori_RicambiTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tbl_macstatusTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tbl_macstatusTableAdapter, Me._tbl_macstatusTableAdapter.Connection)
                    Me._tbl_macstatusTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._tbl_macstatusTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tbl_macstatusTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tbl_macstatusTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tbl_macstatusTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._workDaysTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._workDaysTableAdapter, Me._workDaysTableAdapter.Connection)
                    Me._workDaysTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._workDaysTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._workDaysTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._workDaysTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._workDaysTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._manuPrevTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._manuPrevTableAdapter, Me._manuPrevTableAdapter.Connection)
                    Me._manuPrevTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._manuPrevTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._manuPrevTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._manuPrevTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._manuPrevTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mACCHINETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mACCHINETableAdapter, Me._mACCHINETableAdapter.Connection)
                    Me._mACCHINETableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._mACCHINETableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._mACCHINETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mACCHINETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mACCHINETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._manuPrevMacTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._manuPrevMacTableAdapter, Me._manuPrevMacTableAdapter.Connection)
                    Me._manuPrevMacTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._manuPrevMacTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._manuPrevMacTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._manuPrevMacTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._manuPrevMacTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._statiMacchinaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._statiMacchinaTableAdapter, Me._statiMacchinaTableAdapter.Connection)
                    Me._statiMacchinaTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._statiMacchinaTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._statiMacchinaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._statiMacchinaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._statiMacchinaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mPrevExecTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mPrevExecTableAdapter, Me._mPrevExecTableAdapter.Connection)
                    Me._mPrevExecTableAdapter.Connection = CType(workConnection,System.Data.SqlServerCe.SqlCeConnection)
                    Me._mPrevExecTableAdapter.Transaction = CType(workTransaction,System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._mPrevExecTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mPrevExecTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mPrevExecTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._repartoTableAdapter) Is Nothing) Then
                    Me._repartoTableAdapter.Connection = CType(revertConnections(Me._repartoTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._repartoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stabilimentoTableAdapter) Is Nothing) Then
                    Me._stabilimentoTableAdapter.Connection = CType(revertConnections(Me._stabilimentoTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._stabilimentoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ricambi_MacchineTableAdapter) Is Nothing) Then
                    Me._ricambi_MacchineTableAdapter.Connection = CType(revertConnections(Me._ricambi_MacchineTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._ricambi_MacchineTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._manutentoriTableAdapter) Is Nothing) Then
                    Me._manutentoriTableAdapter.Connection = CType(revertConnections(Me._manutentoriTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._manutentoriTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tbl_causmovTableAdapter) Is Nothing) Then
                    Me._tbl_causmovTableAdapter.Connection = CType(revertConnections(Me._tbl_causmovTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._tbl_causmovTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ricambiTableAdapter) Is Nothing) Then
                    Me._ricambiTableAdapter.Connection = CType(revertConnections(Me._ricambiTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._ricambiTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fornitoriTableAdapter) Is Nothing) Then
                    Me._fornitoriTableAdapter.Connection = CType(revertConnections(Me._fornitoriTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._fornitoriTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fornitori_RicambiTableAdapter) Is Nothing) Then
                    Me._fornitori_RicambiTableAdapter.Connection = CType(revertConnections(Me._fornitori_RicambiTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._fornitori_RicambiTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tbl_macstatusTableAdapter) Is Nothing) Then
                    Me._tbl_macstatusTableAdapter.Connection = CType(revertConnections(Me._tbl_macstatusTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._tbl_macstatusTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._workDaysTableAdapter) Is Nothing) Then
                    Me._workDaysTableAdapter.Connection = CType(revertConnections(Me._workDaysTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._workDaysTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._manuPrevTableAdapter) Is Nothing) Then
                    Me._manuPrevTableAdapter.Connection = CType(revertConnections(Me._manuPrevTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._manuPrevTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mACCHINETableAdapter) Is Nothing) Then
                    Me._mACCHINETableAdapter.Connection = CType(revertConnections(Me._mACCHINETableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._mACCHINETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._manuPrevMacTableAdapter) Is Nothing) Then
                    Me._manuPrevMacTableAdapter.Connection = CType(revertConnections(Me._manuPrevMacTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._manuPrevMacTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._statiMacchinaTableAdapter) Is Nothing) Then
                    Me._statiMacchinaTableAdapter.Connection = CType(revertConnections(Me._statiMacchinaTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._statiMacchinaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mPrevExecTableAdapter) Is Nothing) Then
                    Me._mPrevExecTableAdapter.Connection = CType(revertConnections(Me._mPrevExecTableAdapter),System.Data.SqlServerCe.SqlCeConnection)
                    Me._mPrevExecTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As System.Data.DataRow, ByVal relation As System.Data.DataRelation, ByVal childFirst As Boolean)
            System.Array.Sort(Of System.Data.DataRow)(rows, New RowHierarchyComparer(relation, childFirst))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Used to sort self-referenced table's rows
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Class RowHierarchyComparer
            Inherits Object
            Implements System.Collections.Generic.IComparer(Of System.Data.DataRow)
            
            Private _relation As System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal relation As System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Function IsChildAndParent(ByVal child As System.Data.DataRow, ByVal parent As System.Data.DataRow) As Boolean
                Dim newParent As System.Data.DataRow = child.GetParentRow(Me._relation, System.Data.DataRowVersion.[Default])
                Do While ((Not (newParent) Is Nothing)  _
                            AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                            AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                    newParent = newParent.GetParentRow(Me._relation, System.Data.DataRowVersion.[Default])
                Loop
                If (newParent Is Nothing) Then
                    newParent = child.GetParentRow(Me._relation, System.Data.DataRowVersion.Original)
                    Do While ((Not (newParent) Is Nothing)  _
                                AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                                AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                        newParent = newParent.GetParentRow(Me._relation, System.Data.DataRowVersion.Original)
                    Loop
                End If
                If Object.ReferenceEquals(newParent, parent) Then
                    Return true
                End If
                Return false
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Compare(ByVal row1 As System.Data.DataRow, ByVal row2 As System.Data.DataRow) As Integer Implements System.Collections.Generic.IComparer(Of System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                
                ' Is row1 the child or grandchild of row2
                If Me.IsChildAndParent(row1, row2) Then
                    Return Me._childFirst
                End If
                
                ' Is row2 the child or grandchild of row1
                If Me.IsChildAndParent(row2, row1) Then
                    Return (-1 * Me._childFirst)
                End If
                Return 0
            End Function
        End Class
    End Class
End Namespace
