Option Strict Off
Option Explicit On

Partial Public Class MANUTENZIONEDataSet2
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property ric_idColumn As Global.System.Data.DataColumn
        Public Property ric_descColumn As Global.System.Data.DataColumn
        Public Property ric_codintColumn As Global.System.Data.DataColumn
        Public Property ricmac_qtaxmacColumn As Global.System.Data.DataColumn
        Public Property ricmac_mac_idColumn As Global.System.Data.DataColumn
        Public Property UM_DescColumn As Global.System.Data.DataColumn
        Public Property ric_partnumColumn As Global.System.Data.DataColumn
        Public Property for_descColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "DataTable1"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Friend Sub InitVars()
            Me.ric_idColumn = MyBase.Columns("ric_id")
            Me.ric_descColumn = MyBase.Columns("ric_desc")
            Me.ric_codintColumn = MyBase.Columns("ric_codint")
            Me.ricmac_qtaxmacColumn = MyBase.Columns("ricmac_qtaxmac")
            Me.ricmac_mac_idColumn = MyBase.Columns("ricmac_mac_id")
            Me.UM_DescColumn = MyBase.Columns("UM_Desc")
            Me.ric_partnumColumn = MyBase.Columns("ric_partnum")
            Me.for_descColumn = MyBase.Columns("for_desc")
        End Sub

        Private Sub InitClass()
            Me.ric_idColumn = MyBase.Columns.Add("ric_id", GetType(Integer))
            Me.ric_descColumn = MyBase.Columns.Add("ric_desc", GetType(String))
            Me.ric_codintColumn = MyBase.Columns.Add("ric_codint", GetType(String))
            Me.ricmac_qtaxmacColumn = MyBase.Columns.Add("ricmac_qtaxmac", GetType(Short))
            Me.ricmac_mac_idColumn = MyBase.Columns.Add("ricmac_mac_id", GetType(Integer))
            Me.UM_DescColumn = MyBase.Columns.Add("UM_Desc", GetType(String))
            Me.ric_partnumColumn = MyBase.Columns.Add("ric_partnum", GetType(String))
            Me.for_descColumn = MyBase.Columns.Add("for_desc", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable1Row)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class DataTable2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property ricmac_idColumn As Global.System.Data.DataColumn
        Public Property mac_idColumn As Global.System.Data.DataColumn
        Public Property mac_descColumn As Global.System.Data.DataColumn
        Public Property ricmac_qtaxmacColumn As Global.System.Data.DataColumn
        Public Property ricmac_ric_idColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "DataTable2"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Friend Sub InitVars()
            Me.ricmac_idColumn = MyBase.Columns("ricmac_id")
            Me.mac_idColumn = MyBase.Columns("mac_id")
            Me.mac_descColumn = MyBase.Columns("mac_desc")
            Me.ricmac_qtaxmacColumn = MyBase.Columns("ricmac_qtaxmac")
            Me.ricmac_ric_idColumn = MyBase.Columns("ricmac_ric_id")
        End Sub

        Private Sub InitClass()
            Me.ricmac_idColumn = MyBase.Columns.Add("ricmac_id", GetType(Integer))
            Me.mac_idColumn = MyBase.Columns.Add("mac_id", GetType(Integer))
            Me.mac_descColumn = MyBase.Columns.Add("mac_desc", GetType(String))
            Me.ricmac_qtaxmacColumn = MyBase.Columns.Add("ricmac_qtaxmac", GetType(Short))
            Me.ricmac_ric_idColumn = MyBase.Columns.Add("ricmac_ric_id", GetType(Integer))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable2Row)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Fornitori_RicambiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property ricfor_idColumn As Global.System.Data.DataColumn
        Public Property ric_idColumn As Global.System.Data.DataColumn
        Public Property for_idColumn As Global.System.Data.DataColumn
        Public Property for_codColumn As Global.System.Data.DataColumn
        Public Property for_descColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "Fornitori_Ricambi"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fornitori_RicambiDataTable = CType(MyBase.Clone,Fornitori_RicambiDataTable)
            cln.InitVars
            Return cln
        End Function

        Friend Sub InitVars()
            Me.ricfor_idColumn = MyBase.Columns("ricfor_id")
            Me.ric_idColumn = MyBase.Columns("ric_id")
            Me.for_idColumn = MyBase.Columns("for_id")
            Me.for_codColumn = MyBase.Columns("for_cod")
            Me.for_descColumn = MyBase.Columns("for_desc")
        End Sub

        Private Sub InitClass()
            Me.ricfor_idColumn = MyBase.Columns.Add("ricfor_id", GetType(Integer))
            Me.ric_idColumn = MyBase.Columns.Add("ric_id", GetType(Integer))
            Me.for_idColumn = MyBase.Columns.Add("for_id", GetType(Integer))
            Me.for_codColumn = MyBase.Columns.Add("for_cod", GetType(String))
            Me.for_descColumn = MyBase.Columns.Add("for_desc", GetType(String))
            Me.ricfor_idColumn.AllowDBNull = false
            Me.ric_idColumn.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fornitori_RicambiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fornitori_RicambiRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class MPrevExecDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property mpex_idColumn As Global.System.Data.DataColumn
        Public Property mpex_macman_idColumn As Global.System.Data.DataColumn
        Public Property mpex_teamColumn As Global.System.Data.DataColumn
        Public Property mpex_sparesColumn As Global.System.Data.DataColumn
        Public Property mpex_smid_startColumn As Global.System.Data.DataColumn
        Public Property mpex_smid_stopColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "MPrevExec"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Friend Sub InitVars()
            Me.mpex_idColumn = MyBase.Columns("mpex_id")
            Me.mpex_macman_idColumn = MyBase.Columns("mpex_macman_id")
            Me.mpex_teamColumn = MyBase.Columns("mpex_team")
            Me.mpex_sparesColumn = MyBase.Columns("mpex_spares")
            Me.mpex_smid_startColumn = MyBase.Columns("mpex_smid_start")
            Me.mpex_smid_stopColumn = MyBase.Columns("mpex_smid_stop")
        End Sub

        Private Sub InitClass()
            Me.mpex_idColumn = MyBase.Columns.Add("mpex_id", GetType(Integer))
            Me.mpex_macman_idColumn = MyBase.Columns.Add("mpex_macman_id", GetType(Integer))
            Me.mpex_teamColumn = MyBase.Columns.Add("mpex_team", GetType(Integer))
            Me.mpex_sparesColumn = MyBase.Columns.Add("mpex_spares", GetType(Integer))
            Me.mpex_smid_startColumn = MyBase.Columns.Add("mpex_smid_start", GetType(Integer))
            Me.mpex_smid_stopColumn = MyBase.Columns.Add("mpex_smid_stop", GetType(Integer))
            Me.mpex_idColumn.AllowDBNull = false
            Me.mpex_macman_idColumn.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MPrevExecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MPrevExecRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class MPrevViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property MPrev_descColumn As Global.System.Data.DataColumn
        Public Property manmac_freqColumn As Global.System.Data.DataColumn
        Public Property manmac_mac_idColumn As Global.System.Data.DataColumn
        Public Property MPrev_idColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "MPrevView"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Friend Sub InitVars()
            Me.MPrev_descColumn = MyBase.Columns("MPrev_desc")
            Me.manmac_freqColumn = MyBase.Columns("manmac_freq")
            Me.manmac_mac_idColumn = MyBase.Columns("manmac_mac_id")
            Me.MPrev_idColumn = MyBase.Columns("MPrev_id")
        End Sub

        Private Sub InitClass()
            Me.MPrev_descColumn = MyBase.Columns.Add("MPrev_desc", GetType(String))
            Me.manmac_freqColumn = MyBase.Columns.Add("manmac_freq", GetType(Integer))
            Me.manmac_mac_idColumn = MyBase.Columns.Add("manmac_mac_id", GetType(Integer))
            Me.MPrev_idColumn = MyBase.Columns.Add("MPrev_id", GetType(Integer))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MPrevViewRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MPrevViewRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ManuPrevMacDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property manmac_idColumn As Global.System.Data.DataColumn
        Public Property manmac_mprev_idColumn As Global.System.Data.DataColumn
        Public Property manmac_mac_idColumn As Global.System.Data.DataColumn
        Public Property manmac_freqColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "ManuPrevMac"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Friend Sub InitVars()
            Me.manmac_idColumn = MyBase.Columns("manmac_id")
            Me.manmac_mprev_idColumn = MyBase.Columns("manmac_mprev_id")
            Me.manmac_mac_idColumn = MyBase.Columns("manmac_mac_id")
            Me.manmac_freqColumn = MyBase.Columns("manmac_freq")
        End Sub

        Private Sub InitClass()
            Me.manmac_idColumn = MyBase.Columns.Add("manmac_id", GetType(Integer))
            Me.manmac_mprev_idColumn = MyBase.Columns.Add("manmac_mprev_id", GetType(Integer))
            Me.manmac_mac_idColumn = MyBase.Columns.Add("manmac_mac_id", GetType(Integer))
            Me.manmac_freqColumn = MyBase.Columns.Add("manmac_freq", GetType(Integer))
            Me.manmac_idColumn.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ManuPrevMacRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ManuPrevMacRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ManutentoriDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property manut_idColumn As Global.System.Data.DataColumn
        Public Property manut_nomeColumn As Global.System.Data.DataColumn
        Public Property manut_cognomeColumn As Global.System.Data.DataColumn
        Public Property manut_livelloColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "Manutentori"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Friend Sub InitVars()
            Me.manut_idColumn = MyBase.Columns("manut_id")
            Me.manut_nomeColumn = MyBase.Columns("manut_nome")
            Me.manut_cognomeColumn = MyBase.Columns("manut_cognome")
            Me.manut_livelloColumn = MyBase.Columns("manut_livello")
        End Sub

        Private Sub InitClass()
            Me.manut_idColumn = MyBase.Columns.Add("manut_id", GetType(Integer))
            Me.manut_nomeColumn = MyBase.Columns.Add("manut_nome", GetType(String))
            Me.manut_cognomeColumn = MyBase.Columns.Add("manut_cognome", GetType(String))
            Me.manut_livelloColumn = MyBase.Columns.Add("manut_livello", GetType(Short))
            Me.manut_idColumn.AllowDBNull = false
            Me.manut_nomeColumn.AllowDBNull = false
            Me.manut_cognomeColumn.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ManutentoriRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ManutentoriRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Ricambi_MacchineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property ricmac_idColumn As Global.System.Data.DataColumn
        Public Property ricmac_ric_idColumn As Global.System.Data.DataColumn
        Public Property ricmac_mac_idColumn As Global.System.Data.DataColumn
        Public Property ricmac_qtaxmacColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "Ricambi_Macchine"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ricambi_MacchineDataTable = CType(MyBase.Clone,Ricambi_MacchineDataTable)
            cln.InitVars
            Return cln
        End Function

        Friend Sub InitVars()
            Me.ricmac_idColumn = MyBase.Columns("ricmac_id")
            Me.ricmac_ric_idColumn = MyBase.Columns("ricmac_ric_id")
            Me.ricmac_mac_idColumn = MyBase.Columns("ricmac_mac_id")
            Me.ricmac_qtaxmacColumn = MyBase.Columns("ricmac_qtaxmac")
        End Sub

        Private Sub InitClass()
            Me.ricmac_idColumn = MyBase.Columns.Add("ricmac_id", GetType(Integer))
            Me.ricmac_ric_idColumn = MyBase.Columns.Add("ricmac_ric_id", GetType(Integer))
            Me.ricmac_mac_idColumn = MyBase.Columns.Add("ricmac_mac_id", GetType(Integer))
            Me.ricmac_qtaxmacColumn = MyBase.Columns.Add("ricmac_qtaxmac", GetType(Short))
            Me.ricmac_idColumn.AllowDBNull = false
            Me.ricmac_ric_idColumn.AllowDBNull = false
            Me.ricmac_mac_idColumn.AllowDBNull = false
            Me.ricmac_qtaxmacColumn.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ricambi_MacchineRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ricambi_MacchineRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class StatiMacViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property sm_date_fromColumn As Global.System.Data.DataColumn
        Public Property macstatus_descColumn As Global.System.Data.DataColumn
        Public Property sm_workdayhoursColumn As Global.System.Data.DataColumn
        Public Property sm_mac_idColumn As Global.System.Data.DataColumn
        Public Property sm_idColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "StatiMacView"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Friend Sub InitVars()
            Me.sm_date_fromColumn = MyBase.Columns("sm_date_from")
            Me.macstatus_descColumn = MyBase.Columns("macstatus_desc")
            Me.sm_workdayhoursColumn = MyBase.Columns("sm_workdayhours")
            Me.sm_mac_idColumn = MyBase.Columns("sm_mac_id")
            Me.sm_idColumn = MyBase.Columns("sm_id")
        End Sub

        Private Sub InitClass()
            Me.sm_date_fromColumn = MyBase.Columns.Add("sm_date_from", GetType(Date))
            Me.macstatus_descColumn = MyBase.Columns.Add("macstatus_desc", GetType(String))
            Me.sm_workdayhoursColumn = MyBase.Columns.Add("sm_workdayhours", GetType(Short))
            Me.sm_mac_idColumn = MyBase.Columns.Add("sm_mac_id", GetType(Integer))
            Me.sm_idColumn = MyBase.Columns.Add("sm_id", GetType(Integer))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatiMacViewRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatiMacViewRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class StatiMacchinaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Property sm_idColumn As Global.System.Data.DataColumn
        Public Property sm_mac_idColumn As Global.System.Data.DataColumn
        Public Property sm_macstatus_idColumn As Global.System.Data.DataColumn
        Public Property sm_date_fromColumn As Global.System.Data.DataColumn
        Public Property sm_workdayhoursColumn As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "StatiMacchina"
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

        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Friend Sub InitVars()
            Me.sm_idColumn = MyBase.Columns("sm_id")
            Me.sm_mac_idColumn = MyBase.Columns("sm_mac_id")
            Me.sm_macstatus_idColumn = MyBase.Columns("sm_macstatus_id")
            Me.sm_date_fromColumn = MyBase.Columns("sm_date_from")
            Me.sm_workdayhoursColumn = MyBase.Columns("sm_workdayhours")
        End Sub

        Private Sub InitClass()
            Me.sm_idColumn = MyBase.Columns.Add("sm_id", GetType(Integer))
            Me.sm_mac_idColumn = MyBase.Columns.Add("sm_mac_id", GetType(Integer))
            Me.sm_macstatus_idColumn = MyBase.Columns.Add("sm_macstatus_id", GetType(Short))
            Me.sm_date_fromColumn = MyBase.Columns.Add("sm_date_from", GetType(Date))
            Me.sm_workdayhoursColumn = MyBase.Columns.Add("sm_workdayhours", GetType(Short))
            Me.sm_idColumn.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatiMacchinaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatiMacchinaRow)
        End Function
    End Class

End Class
