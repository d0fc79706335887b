' Stand-in for System.Management (WMI), which Mono does not implement (its New SelectQuery throws
' NotImplementedException). It holds only the members Registration calls, and answers the WMI
' classes Registration asks for from this machine's own information:
'   Win32_BaseBoard.Product            /sys/class/dmi/id/board_name
'   Win32_OperatingSystem.SerialNumber /etc/machine-id
'   Win32_Processor.ProcessorId        vendor, family, model and stepping in /proc/cpuinfo
'   Win32_LogicalDisk.VolumeSerialNumber (DeviceID "C:") device number of the root file system in /proc/self/mountinfo
' A class whose source this machine lacks has no instances.
Namespace System.Management

    Public Class SelectQuery
        Friend ReadOnly ClassName As String

        ' "select * from Win32_BaseBoard" or a bare class name.
        Public Sub New(ByVal queryOrClassName As String)
            Dim Words() As String = Split(queryOrClassName.Trim)
            ClassName = Words(UBound(Words))
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly Query As SelectQuery

        Public Sub New(ByVal query As SelectQuery)
            Me.Query = query
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return MachineInfo.Instances(Query.ClassName)
        End Function
    End Class

    Public Class ManagementClass
        Private ReadOnly ClassName As String

        Public Sub New(ByVal path As String)
            ClassName = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Return MachineInfo.Instances(ClassName)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Implements IDisposable
        Private ReadOnly Path As String
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New()
        End Sub

        ' A path such as win32_logicaldisk.deviceid="C:".
        Public Sub New(ByVal path As String)
            Me.Path = path
        End Sub

        ' Loads the instance of the path's class whose key property has the path's value.
        Public Sub [Get]()
            Dim Dot As Integer = Path.IndexOf("."c)
            Dim Eq As Integer = Path.IndexOf("="c)
            Dim Key As String = Path.Substring(Dot + 1, Eq - Dot - 1)
            For Each Instance As ManagementObject In MachineInfo.Instances(Path.Substring(0, Dot))
                If String.Equals(CStr(Instance(Key)), Path.Substring(Eq + 1).Trim(""""c), StringComparison.OrdinalIgnoreCase) Then
                    For Each P As KeyValuePair(Of String, Object) In Instance.Properties
                        Properties(P.Key) = P.Value
                    Next
                    Return
                End If
            Next
            Throw New ArgumentException("Not found: " & Path)
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Properties(propertyName)
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Friend Module MachineInfo

        Function Instances(ByVal className As String) As ManagementObjectCollection
            Dim Result As New ManagementObjectCollection
            Dim Value As String = Nothing
            Select Case className.ToLowerInvariant
                Case "win32_baseboard"
                    Value = ReadLine("/sys/class/dmi/id/board_name")
                    If Value IsNot Nothing Then Result.Add(Instance("Product", Value))
                Case "win32_operatingsystem"
                    Value = ReadLine("/etc/machine-id")
                    If Value IsNot Nothing Then Result.Add(Instance("SerialNumber", Value))
                Case "win32_processor"
                    For Each Field As String In {"vendor_id", "cpu family", "model", "stepping"}
                        Dim Found As String = CpuInfoField(Field)
                        If Found IsNot Nothing Then Value = If(Value Is Nothing, "", Value & "-") & Found
                    Next
                    If Value IsNot Nothing Then Result.Add(Instance("ProcessorId", Value))
                Case "win32_logicaldisk"
                    ' Fields of a mountinfo line: id, parent, major:minor, root, mount point, ...
                    For Each Line As String In IO.File.ReadAllLines("/proc/self/mountinfo")
                        Dim Fields() As String = Split(Line)
                        If Fields(4) = "/" Then
                            Dim Dev() As String = Split(Fields(2), ":")
                            Value = (CInt(Dev(0)) * 65536 + CInt(Dev(1))).ToString("X8")
                        End If
                    Next
                    If Value IsNot Nothing Then
                        Dim Disk As ManagementObject = Instance("VolumeSerialNumber", Value)
                        Disk.Properties("DeviceID") = "C:"
                        Result.Add(Disk)
                    End If
            End Select
            Return Result
        End Function

        Private Function Instance(ByVal name As String, ByVal value As String) As ManagementObject
            Instance = New ManagementObject
            Instance.Properties(name) = value
        End Function

        Private Function ReadLine(ByVal file As String) As String
            If Not IO.File.Exists(file) Then Return Nothing
            Return IO.File.ReadAllText(file).Trim
        End Function

        ' The value of the first "name : value" line of /proc/cpuinfo with this name.
        Private Function CpuInfoField(ByVal name As String) As String
            For Each Line As String In IO.File.ReadAllLines("/proc/cpuinfo")
                Dim Colon As Integer = Line.IndexOf(":"c)
                If Colon > 0 AndAlso Line.Substring(0, Colon).Trim = name Then Return Line.Substring(Colon + 1).Trim
            Next
            Return Nothing
        End Function
    End Module
End Namespace
