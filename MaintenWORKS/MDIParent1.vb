Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Data.Common
Imports System.Runtime.CompilerServices
Imports System.Management
Imports System.Xml.XPath
Partial Public Class MDIParent1
    Dim _isInitialized As Boolean = False

    Public LoadError As Integer = 0
    Private _errorCount As Integer = 0

#Region "INITIALIZETION"
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = My.Application.Info.Title + AppAssets.StringTable.GetString(9510) + My.Application.Info.Copyright
    End Sub

#End Region

End Class
