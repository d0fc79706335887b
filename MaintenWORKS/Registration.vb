Imports System.Threading
Imports System.IO
Imports System.Globalization
Imports TBoxButton
Imports System.Data.SqlServerCe
Imports System.Management

''' <summary>
''' Runs the activation check at startup and, when it fails, lets the user type a serial. The
''' constructor opens the shared database connection in AppDatabase.CnMain and reads the stored
''' serial and random number. It then builds a machine code from the database file's creation time,
''' the OS and baseboard serials and that number. The code's reversed MD5 hash, itself reversed, is
''' kept in Cripted, and its first 16 characters are the expected serial. A match sets AppDatabase.x
''' and closes the form; otherwise RegPlant shows the dialog and OkButton_Click checks the typed
''' parts against Cripted.
''' </summary>
Public Class Registration
    Private Cripted As String
    Private Num As Integer
    Public Err As Boolean
    Public Sub New()

        ' Questa chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
        Dim TripleDESClass As TripleDES
        Dim Result As Integer
        Dim Key() As Byte
        Dim EncrStr As String
        Dim DecrStr As String
        Dim RndNum As Integer
        Dim rnd As New Random
        Dim Idx As Integer
        Dim Pos As Integer
        Dim Cmd As New SqlCeCommand
        Dim Ta As New SqlCeDataAdapter
        Dim ActCode As String

        Dim Risposta As DialogResult = Windows.Forms.DialogResult.None
        Err = False
        Dim TempoAttivazione As DateTime


        Me.BringToFront()

        ActCode = TBox.LoadTBoxXmlStoredRes(Ctls.DispName.StartingAct)

        ' Only en-US and it-IT have resources, so any other UI culture is replaced by it-IT before
        ' labels are loaded.
        If Not CultureInfo.CurrentUICulture.Name = "en-US" And Not CultureInfo.CurrentUICulture.Name = "it-IT" Then
            MsgBox("Lingua " & CultureInfo.CurrentUICulture.Name & " non supportata. Default: it-IT", MsgBoxStyle.Information, "Messaggio")
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("it-IT")
        End If

        Dim ActText = Resources.GetValue(ResourceName.ACTIVINSTRUCTIONS).Replace("{%actcode}", ActCode)
        Me.InstructionsBox.Text = ActText


        Me.PrepEmailButton.Text = Resources.GetValue(ResourceName.BTNPREPEMAIL)
        Me.InstIdLabel.Text = Resources.GetValue(ResourceName.INSTIDCODE)
        Me.SerialIdLabel.Text = Resources.GetValue(ResourceName.SERIDCODE)
        ' Every later read and write in this class uses the connection opened here, so it must be
        ' set up before LeggiSerialeSDF runs.
        AppDatabase.PercorsoSdf = AppDatabase.GetAppPath() + "\Data\MaintenWORKS.sdf"

        Dim Ad As String
        Ad = "Data Source=" + AppDatabase.PercorsoSdf + ";Password=YOUR_DB_PASSWORD;Max Database Size=64"
        AppDatabase.CnMain = New SqlCeConnection(Ad)

        Try
            AppDatabase.CnMain.Open()
        Catch ex As Exception
            Dim rs As Microsoft.VisualBasic.MsgBoxResult
            rs = MsgBox(Resources.GetValue(ResourceName.DBCONNERR), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))


        End Try

        Dim Fi As New FileInfo(AppDatabase.PercorsoSdf)


        ' The file's creation time is part of the machine code, so copying or recreating the
        ' database file changes the expected serial.
        TempoAttivazione = Fi.CreationTime

        Dim cpu As String = QuerySystemSerial()
        Dim MB As String = QueryHardwareSerial()

        ' Setting Err makes RegPlant skip the dialog and return True.
        If MB Is String.Empty And cpu = ";" Then
            MsgBox(Resources.GetValue(ResourceName.MSGWINMGMSRV), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))
            Err = True
            Exit Sub

        End If
        Dim ActSerial As String = "6500-98EF-C30A-6200"

        Dim SNInserito As Boolean = False
        Dim SerCode As String
        SerCode = ""

        ' Num receives the Active column; SerCode and RndNum drive the match test and the code
        ' below.
        LeggiSerialeSDF(SerCode, Num, RndNum)

        If Not SerCode = "" And Not SerCode = Nothing Then
            SNInserito = True
        End If

        Dim ByteConv As New System.Text.UTF8Encoding()
        TripleDESClass = New TripleDES
        ' Random.Next excludes its upper bound, so Idx and a new RndNum fall in 1 to 254.
        Idx = rnd.Next(1, 255)
        ' Byte 23 of the key is set from Idx, and Idx is appended as the last field of the install
        ' id.
        TripleDESClass.Key(23) = CByte(Idx)
        ' Storing a new number on first run keeps the machine code the same on later starts. A
        ' zero row count from the update clears AppDatabase.x.
        If RndNum = Nothing Or RndNum = 0 Then
            RndNum = rnd.Next(1, 255)
            SalvaRndSDF(RndNum, Result)
            If Result = Nothing Then
                AppDatabase.x = False
            End If
        End If

        ' The fields are not zero-padded, so minute 5 and hour 14 contribute "514" to the start of
        ' the code.
        Dim Codice As String = TempoAttivazione.Minute.ToString() + TempoAttivazione.Hour.ToString() + cpu + TempoAttivazione.Year.ToString() + TempoAttivazione.Month.ToString() + TempoAttivazione.Day.ToString() + TempoAttivazione.Second.ToString() + MB + RndNum.ToString

        ' The code is reversed before hashing and the hash is reversed after, so Cripted is the
        ' hash string read backwards.
        Cripted = AppAssets.Md5Hasher.HashString(StrReverse(Codice))
        Cripted = StrReverse(Cripted)

        Dim InstIdStr As String = ""

        ' The encrypted bytes of the machine code are what the user sends as the install id.
        Key = TripleDESClass.Encrypt(Codice)
        EncrStr = TripleDESClass.Decrypt(Key)

        DecrStr = AppAssets.Md5Hasher.HashString(StrReverse(EncrStr))

        DecrStr = StrReverse(DecrStr)


        ' Pos starts at 0, so the id lists every byte. For example, bytes 12 and 200 with Idx 7
        ' give "12-200-7".
        While Not Pos = Key.Length
            InstIdStr = InstIdStr & CStr(Key(Pos)) & "-"
            Pos = Pos + 1
        End While
        InstIdStr = InstIdStr & CStr(Idx)
        Me.InstallIdBox.Text = InstIdStr

        If SNInserito Then

            ' A stored serial must equal the whole 16-character prefix. A match marks the copy
            ' active and closes the form before it is ever shown.
            If SerCode = Cripted.Substring(0, 16) Then
                AppDatabase.x = True
                Me.Close()
            Else
                Dim rs As Microsoft.VisualBasic.MsgBoxResult

                rs = MsgBox(Resources.GetValue(ResourceName.MSGSNINVALID), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))
            End If

        End If

    End Sub



    ''' <summary>
    ''' Shows this dialog when the constructor left the copy not activated. True when the check
    ''' could not run (Err), and PlantLoad then ends the program.
    ''' </summary>
    Public Function RegPlant() As Boolean
        If Not (Err Or AppDatabase.x) Then ShowDialog()
        Return Err
    End Function

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Dim SN As String = "6500-98EF-C30A-6200"

        System.Threading.Thread.Sleep(10000)

        Dim res As Integer

        ' The four boxes are compared in order with consecutive 4-character slices of Cripted,
        ' covering characters 0 to 15. Any mismatch falls through to the No result below.
        If Me.SerialPart1Box.Text = Cripted.Substring(0, 4) Then
            If Me.SerialPart2Box.Text = Cripted.Substring(4, 4) Then
                If Me.SerialPart3Box.Text = Cripted.Substring(8, 4) Then
                    If Me.SerialPart4Box.Text = Cripted.Substring(12, 4) Then
                        AppDatabase.x = True
                        ' The serial is marked active first, then cleared again if the update
                        ' touched no row, so a failed save leaves the copy inactive.
                        SalvaSerialeSDF(Cripted.Substring(0, 16), res)
                        If res = Nothing Then
                            AppDatabase.x = False
                            DialogResult = Windows.Forms.DialogResult.No
                        Else
                            DialogResult = Windows.Forms.DialogResult.Yes
                        End If

                        Me.Close()
                        Exit Sub
                    End If
                End If
            End If
        End If

        DialogResult = Windows.Forms.DialogResult.No
        Me.Close()

    End Sub

    ''' <summary>
    ''' Cancelling clears the activation flag so the caller sees an inactive copy.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        AppDatabase.x = False
        DialogResult = Windows.Forms.DialogResult.No
        Me.Close()

    End Sub
    ''' <summary>
    ''' Returns the Product of the last baseboard instance WMI reports, or an empty string when
    ''' there is none.
    ''' </summary>
    Friend Function QueryHardwareSerial() As String
        Dim mbInfo As String = String.Empty

        Dim mosearcher As New SelectQuery("select * from Win32_BaseBoard")
        Try

            Dim searcher As New System.Management.ManagementObjectSearcher(mosearcher)

            For Each queryObj As ManagementObject In searcher.Get()
                mbInfo = queryObj("Product").ToString()
            Next

            Return mbInfo
        Catch er As Exception
            Return CStr(mbInfo = ";")
        End Try

    End Function

    ''' <summary>
    ''' Keeps the ProcessorId of the first processor that supplies one. Later instances are skipped
    ''' because ProcId is no longer empty.
    ''' </summary>
    Friend Function GetMacAddress() As String
        Dim mc As New ManagementClass("Win32_processor")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim ProcId As String = String.Empty
        For Each mo As ManagementObject In moc
            If ProcId.Equals(String.Empty) Then

                If mo("ProcessorId") Then

                    ProcId = mo("ProcessorId").ToString()
                End If

                mo.Dispose()
            End If
            ProcId = ProcId.Replace("/-//", String.Empty)
        Next

        Return ProcId

    End Function

    ''' <summary>
    ''' Looks up one logical disk by drive letter, C by default, and returns its volume serial.
    ''' </summary>
    Friend Function GetVolumeSerial(Optional ByVal DriveLettera As String = "C") As String

        Dim disk As New ManagementObject( _
                 String.Format("win32_logicaldisk.deviceid=""{0}:""", DriveLettera))

        disk.Get()

        Return disk("VolumeSerialNumber").ToString()
    End Function

    ''' <summary>
    ''' Returns the SerialNumber of the last operating system instance WMI reports.
    ''' </summary>
    Friend Function QuerySystemSerial() As String
        Dim WInfo As String = String.Empty
        Dim mosearcher As New SelectQuery("select * from Win32_OperatingSystem")

        Try
            Dim searcher As New System.Management.ManagementObjectSearcher(mosearcher)

            For Each queryObj As ManagementObject In searcher.Get()
                WInfo = queryObj("SerialNumber").ToString()
            Next

            Return WInfo
        Catch er As Exception
            Return CStr(WInfo = ";")
        End Try

    End Function

    ''' <summary>
    ''' Writes the serial to RegCode in every Business row. Result is the affected row count, so 0
    ''' means nothing was saved. Execution happens outside the Try, so its errors reach the caller.
    ''' </summary>
    Public Sub SalvaSerialeSDF(ByVal Seriale As String, ByRef Result As Integer)

        Dim sCmd As String = Nothing
        sCmd = "Update Business Set RegCode = @RegCode"
        Dim Cmd As New SqlCeCommand
        Try
            With Cmd
                .Connection = AppDatabase.CnMain
                .CommandText = sCmd
                .Parameters.AddWithValue("@RegCode", Seriale)
            End With
        Catch
            Dim rs As Microsoft.VisualBasic.MsgBoxResult
            rs = MsgBox(Resources.GetValue(ResourceName.MSGACTFAIL), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))

        End Try

        Result = Cmd.ExecuteNonQuery

    End Sub

    ''' <summary>
    ''' Stores the random number the same way, in the rndnum column of every Business row.
    ''' </summary>
    Public Sub SalvaRndSDF(ByVal Casuale As Integer, ByRef Result As Integer)

        Dim sCmd As String = Nothing
        sCmd = "Update Business Set rndnum = @rndnum;"
        Dim Cmd As New SqlCeCommand
        Try
            With Cmd
                .Connection = AppDatabase.CnMain
                .CommandText = sCmd
                .Parameters.AddWithValue("@rndnum", Casuale)
            End With
        Catch
            Dim rs As Microsoft.VisualBasic.MsgBoxResult
            rs = MsgBox(Resources.GetValue(ResourceName.MSGACTFAIL), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))
        End Try

        Result = Cmd.ExecuteNonQuery

    End Sub


    ''' <summary>
    ''' Reads only the first Business row, taking RegCode, Active and rndnum by position 0, 1 and 2.
    ''' </summary>
    Public Sub LeggiSerialeSDF(ByRef Seriale As String, ByRef Attivo As Integer, ByRef Casuale As Integer)
        Dim sCmd As String = Nothing
        sCmd = "Select RegCode,Active,rndnum From Business"
        Dim Cmd As New SqlCeCommand
        Try
            With Cmd
                .Connection = AppDatabase.CnMain
                .CommandText = sCmd
            End With
        Catch
            MsgBox(Resources.GetValue(ResourceName.MSGACTFAIL), MsgBoxStyle.Critical, Resources.GetValue(ResourceName.ERRORE))
        End Try
        Dim Rs1 As SqlCeDataReader = Cmd.ExecuteReader
        Rs1.Read()

        Seriale = Rs1(0)
        Attivo = Rs1(1)
        Casuale = Rs1(2)


    End Sub

    ''' <summary>
    ''' Opens a mailto URI with the default mail handler, putting the install id in the body.
    ''' </summary>
    Private Sub PrepEmailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrepEmailButton.Click

        Dim emailprogram As New Process

        emailprogram.StartInfo.FileName = "mailto:support@vendor.example?Subject=MaintenWorks%20Act%20code&Body=Numero di installazione: " & InstallIdBox.Text

        Dim iRC As Boolean
        iRC = emailprogram.Start

    End Sub

    ''' <summary>
    ''' Switching culture before ChangeLang makes Resources return the English strings.
    ''' </summary>
    Private Sub FirstLanguageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstLanguageButton.Click
        System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("en-US")
        ChangeLang()
    End Sub

    Private Sub SecondLanguageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondLanguageButton.Click

        System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("it-IT")
        ChangeLang()
    End Sub

    ''' <summary>
    ''' Repeats the constructor's labelling and also sets the window title, so the form can be
    ''' relabelled after a culture change.
    ''' </summary>
    Private Sub ChangeLang()

        Me.Text = Resources.GetValue(ResourceName.ACTIVATION)

        Dim ActCode = TBox.LoadTBoxXmlStoredRes(Ctls.DispName.StartingAct)

        Dim ActText = Resources.GetValue(ResourceName.ACTIVINSTRUCTIONS).Replace("{%actcode}", ActCode)
        Me.InstructionsBox.Text = ActText
        Me.PrepEmailButton.Text = Resources.GetValue(ResourceName.BTNPREPEMAIL)
        Me.InstIdLabel.Text = Resources.GetValue(ResourceName.INSTIDCODE)
        Me.SerialIdLabel.Text = Resources.GetValue(ResourceName.SERIDCODE)

    End Sub
End Class
