' Holds the program's shared database state: two SQL Server CE connections, the last SQL text and
' several flags. Collegamento opens a numbered plant file into Cnn, and MainConnect opens
' Data\Manutenzione.sdf into CnMain. The New_* functions derive the next key as MAX+1 over one
' table. MPrevMac, CheckMacSpare and the Desc* lookups read single values. None of these helpers
' opens Cnn, so Collegamento must succeed before any of them runs.
Imports System.Data.SqlServerCe
Imports System.Windows.Forms

Public Module AppDatabase

    Public NodeX As Long
    Public NodeY As Long
    ''' <summary>
    ''' Each helper overwrites this, so it holds only the most recent query text.
    ''' </summary>
    Public StrSQL As String
    Public Cnn As SqlCeConnection
    Public CnMain As SqlCeConnection
    Public dsGenerico As DataSet
    Public PercorsoSdf As String
    Public RegResult As DialogResult
    Public InserimentoMacchina As Boolean = False
    ''' <summary>
    ''' Scopes New_Mac to one department, so machine numbers restart per IDReparto.
    ''' </summary>
    Public PlantNum As Integer = 0
    Public TempoAttesaSplash As Integer = 2000
    Public x As Boolean = False
    Public FlagMPrevAddMod As Boolean = False
    Public FlagLastStateMod As Boolean = False

    ''' <summary>
    ''' Collegamento sets this before it tries to open, so it keeps the path even when the open
    ''' fails.
    ''' </summary>
    Public MANUTENZIONEConnectionString As String = ""

    ''' <summary>
    ''' Walks back from the end of the assembly path to the last directory separator and returns
    ''' the folder without it, so callers append "\Data\..." themselves.
    ''' </summary>
    Public Function GetAppPath() As String
        Dim charPath As Integer
        Dim CurPath As String
        CurPath = System.Reflection.Assembly.GetExecutingAssembly.Location
        charPath = CurPath.Length - 1
        ' The scan needs at least one separator in the path. For C:\App\Maint.exe it stops at
        ' index 6, and Substring(0, 6) gives C:\App.
        While Not (CurPath.Substring(charPath, 1) = IO.Path.DirectorySeparatorChar)
            charPath -= 1
        End While
        Return CurPath.Substring(0, charPath)
    End Function

    Public Function New_Mac() As Integer
        ' The department number is pasted into the SQL text rather than passed as a parameter.
        StrSQL = "SELECT MAX(IDMAC) FROM AI_Macchine Where IDReparto = " & CType(PlantNum, String)
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        ' MAX over no rows yields DBNull, which IsNumeric rejects, so an empty department starts
        ' at 1. Otherwise the query runs a second time and adds one, so a highest IDMAC of 7 gives
        ' 8.
        If Not IsNumeric(cmd.ExecuteScalar) Then
            New_Mac = 1
        Else
            New_Mac = cmd.ExecuteScalar + 1
        End If
    End Function

    Public Function New_For() As Integer
        StrSQL = "SELECT MAX(ID_Fornitore) FROM AI_Fornitori"
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ID_For As Object = cmd.ExecuteScalar
        ' MAX always returns one row, NULL when the table is empty, so the check is against DBNull
        ' rather than Nothing. A highest ID of 41 gives 42 through late-bound addition.
        If ID_For Is DBNull.Value Then
            New_For = 1
        Else
            New_For = ID_For + 1
        End If
    End Function

    Public Function New_Ric() As Integer
        StrSQL = "SELECT max(Id_RICAMBIO) from AI_RICAMBI"
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ID_ric As Object = cmd.ExecuteScalar
        ' Here the result goes through CInt before the increment, unlike the late-bound sums in
        ' the sibling functions.
        If Not IsDBNull(ID_ric) Then
            New_Ric = CInt(ID_ric) + 1
        Else
            New_Ric = 1
        End If
    End Function

    Public Function New_Ric_Mac() As Integer
        ' This is a counter separate from New_Ric's, so the same number can appear in AI_RICAMBI
        ' and in AI_RICAMBI_MACCHINA.
        StrSQL = "SELECT MAX(ID_RICAMBIO) from AI_RICAMBI_MACCHINA"
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ID_ric_mac As Object = cmd.ExecuteScalar
        If ID_ric_mac Is DBNull.Value Then
            New_Ric_Mac = 1
        Else
            New_Ric_Mac = ID_ric_mac + 1
        End If
    End Function

    Public Function New_Mov() As Integer
        ' Gives the next movement record number, or 1 for an empty table.
        StrSQL = "SELECT MAX(ID_RECORD) from AI_MOVIMENTI"
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ID_Mov As Object = cmd.ExecuteScalar
        If ID_Mov Is DBNull.Value Then
            New_Mov = 1
        Else
            New_Mov = ID_Mov + 1
        End If
    End Function

    Public Function New_ManMac() As Integer
        ' Gives the next key for a machine-to-plan link row.
        StrSQL = "SELECT MAX(IDMPREVMAC) from MPREVMAC"
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ID_manMac As Object = cmd.ExecuteScalar
        If ID_manMac Is DBNull.Value Then
            New_ManMac = 1
        Else
            New_ManMac = ID_manMac + 1
        End If
    End Function

    Public Function New_ManuTeam() As Integer
        ' The same MAX+1 rule over AI_MAN_TEAM, with its own sequence.
        StrSQL = "SELECT MAX(ID_RECORD) from AI_MAN_TEAM"
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ID_manMac As Object = cmd.ExecuteScalar
        If ID_manMac Is DBNull.Value Then
            New_ManuTeam = 1
        Else
            New_ManuTeam = ID_manMac + 1
        End If
    End Function


    Public Function New_SpareList() As Integer
        ' Numbers PartList by IDSPARELIST, while CheckMacSpare matches rows of that table by
        ' IdList.
        StrSQL = "SELECT MAX(IDSPARELIST) from PartList"
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ID_SpareList As Object = cmd.ExecuteScalar
        If ID_SpareList Is DBNull.Value Then
            New_SpareList = 1
        Else
            New_SpareList = ID_SpareList + 1
        End If
    End Function

    ''' <summary>
    ''' ExecuteScalar returns Nothing only when no MPREVMAC row links this machine and plan.
    ''' </summary>
    Public Function MPrevMac(ByVal MK As Integer, ByVal MT As Integer) As Boolean
        ' MT is matched to IDMPREV and MK to IDMAC, so MPrevMac(5, 2) looks for plan 2 on machine
        ' 5.
        StrSQL = "SELECT IDMPREVMAC FROM MPREVMAC WHERE IDMPREV = " & MT.ToString & " AND IDMAC = " & MK.ToString
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ReadDesc As Object = cmd.ExecuteScalar
        If ReadDesc Is Nothing Then
            MPrevMac = False
        Else
            MPrevMac = True
        End If
    End Function

    Public Function CheckMacSpare(ByVal MK As Integer, ByVal SP As Integer) As Boolean
        StrSQL = "SELECT LTRIM(RTRIM(SpareComment)) AS DESCRIZ FROM PartList WHERE IdMacchina = " & MK.ToString & " AND IdList = " & SP.ToString
        Dim cmd As SqlCeCommand = New SqlCeCommand(StrSQL, Cnn)
        Dim ReadDesc As Object = cmd.ExecuteScalar
        ' A matching row whose SpareComment is NULL returns DBNull, not Nothing, so the result is
        ' still True. Only a missing row gives False.
        If ReadDesc Is Nothing Then
            CheckMacSpare = False
        Else
            CheckMacSpare = True
        End If
    End Function

    Public Function DescCostruttore(ByVal IDProduttore As String) As Object
        Dim cmd As SqlCeCommand = New SqlCeCommand()
        Dim result As Object
        ' An empty ID skips the query entirely.
        If IDProduttore = "" Then
            DescCostruttore = ""
        Else
            StrSQL = "Select For_desc from Fornitori where For_id=@IDProduttore"
            cmd.CommandText = StrSQL
            cmd.Parameters.AddWithValue("@IDProduttore", IDProduttore)
            cmd.Connection = Cnn
            result = cmd.ExecuteScalar()
            ' Nothing means no Fornitori row has that For_id, so an unknown supplier maps to an
            ' empty string.
            If result Is Nothing Then
                DescCostruttore = ""
            Else
                DescCostruttore = CStr(result)
            End If
        End If
    End Function

    Public Function DescCategoria(ByVal IDCategoria As String) As Object
        Dim cmd As SqlCeCommand = New SqlCeCommand()
        ' There is no empty-ID shortcut here, so an empty string is sent as the parameter value. A
        ' miss still returns an empty string.
        StrSQL = "Select Cat_desc From categorie where Cat_id  = @IDCategoria"
        cmd.CommandText = StrSQL
        cmd.Parameters.AddWithValue("@IDCategoria", IDCategoria)
        cmd.Connection = Cnn
        Dim result As Object = cmd.ExecuteScalar()
        If result Is Nothing Then
            DescCategoria = ""
        Else
            DescCategoria = CType(result, String)
        End If
    End Function

    Public Function MainConnect() As Boolean
        Dim cmd As New SqlCeCommand
        Dim adp As New SqlCeDataAdapter
        Dim rcv As New DialogResult
        ' The main file lives in the Data subfolder, while plant files sit directly beside the
        ' assembly.
        PercorsoSdf = GetAppPath() & "\Data\Manutenzione.sdf"
        CnMain = New SqlCeConnection("Data Source=" & PercorsoSdf & "")
        Try
            CnMain.Open()
        Catch ex As Exception
            ' On failure CnMain stays assigned but unopened, and the caller only sees False.
            MsgBox(Resources.GetValue(ResourceName.CONNECTERROR), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' DBNum picks the file, so 3 opens "\maint_DB_3.sdf", the file the new-plant code made. Cnn
    ''' is replaced, and every numbering and lookup function in this module then runs against
    ''' that file.
    ''' </summary>
    Public Function Collegamento(ByVal DBNum As Integer) As Boolean
        PercorsoSdf = GetAppPath() & "\maint_DB_" & DBNum & ".sdf"
        Dim CnnString As String = "Data Source=" & PercorsoSdf & ""
        MANUTENZIONEConnectionString = CnnString
        Cnn = New SqlCeConnection(CnnString)
        Try
            Cnn.Open()
        Catch ex As Exception
            ' The message shows the full path that was tried, so a wrong plant number can be
            ' spotted.
            MsgBox(Resources.GetValue(ResourceName.CONNECTERROR) & vbLf & vbCr & Resources.GetValue(ResourceName.DBPATH) & vbLf & vbCr & "#" & PercorsoSdf, MsgBoxStyle.Exclamation, Resources.GetValue(ResourceName.ERRORE))
            Return False
        End Try
        Return True
    End Function

End Module
