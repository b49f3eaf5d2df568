' Stand-in for WMI (System.Management), which Windows provides and Mono only stubs out. It holds
' just the members that ZALVOTO calls and answers their queries from this machine's own data:
' /proc, /etc/os-release and the DMI data under /sys. A class whose source is absent yields no
' object, but for the board. Only used where the program is not built on Windows.

''' <summary>Runs one WQL query: SELECT ... FROM class [WHERE Property='value'].</summary>
Public Class ManagementObjectSearcher
    Inherits ComponentModel.Component

    Private ReadOnly query As String

    Public Sub New(queryString As String)
        query = queryString
    End Sub

    Public Function [Get]() As ManagementObjectCollection
        Dim className = Text.RegularExpressions.Regex.Match(query, "FROM\s+(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value
        Dim where = Text.RegularExpressions.Regex.Match(query, "WHERE\s+(\w+)\s*=\s*'([^']*)'", Text.RegularExpressions.RegexOptions.IgnoreCase)
        Dim found As IEnumerable(Of ManagementObject) = Instances(className.ToLowerInvariant())
        ' WMI compares strings without regard to case.
        If where.Success Then found = found.Where(Function(o) String.Equals(CStr(o(where.Groups(1).Value)), where.Groups(2).Value, StringComparison.OrdinalIgnoreCase))
        Return New ManagementObjectCollection(found.ToList())
    End Function

    Private Shared Iterator Function Instances(className As String) As IEnumerable(Of ManagementObject)
        Select Case className
            Case "win32_operatingsystem"
                Dim memory = IO.File.ReadAllLines("/proc/meminfo").ToDictionary(Function(l) l.Split(":"c)(0), Function(l) CULng(l.Split(":"c)(1).Trim().Split(" "c)(0)))
                Dim release = IO.File.ReadAllLines("/etc/os-release").Where(Function(l) l.Contains("=")).ToDictionary(Function(l) l.Split("="c)(0), Function(l) l.Substring(l.IndexOf("="c) + 1).Trim(""""c))
                Yield New ManagementObject(New Dictionary(Of String, Object) From {
                    {"TotalVisibleMemorySize", memory("MemTotal")},
                    {"FreePhysicalMemory", memory("MemAvailable")},
                    {"Caption", release("PRETTY_NAME")},
                    {"OSArchitecture", If(Environment.Is64BitOperatingSystem, "64-bit", "32-bit")}})
            Case "win32_processor"
                Dim cpuinfo = IO.File.ReadAllLines("/proc/cpuinfo")
                Dim name = Field(cpuinfo, "model name")
                ' Arm's /proc/cpuinfo names no model; lscpu reads it from the CPU's own IDs.
                If name Is Nothing Then name = Field(Run("lscpu").Split(ChrW(10)), "Model name")
                If name Is Nothing Then Return
                ' One instance per socket, as WMI gives.
                Dim sockets = Math.Max(1, cpuinfo.Where(Function(l) l.StartsWith("physical id")).Distinct().Count())
                For i = 1 To sockets
                    Yield New ManagementObject(New Dictionary(Of String, Object) From {{"Name", name}})
                Next
            Case "win32_physicalmemory"
                If Not IO.Directory.Exists("/sys/firmware/dmi/entries") Then Return
                For Each entry In IO.Directory.GetDirectories("/sys/firmware/dmi/entries", "17-*")
                    ' SMBIOS memory device: size in MB (or KB with bit 15) at 0x0C, 0x7FFF meaning
                    ' that the extended size in MB at 0x1C holds it; 0 is an empty slot, FFFF unknown.
                    Dim raw = IO.File.ReadAllBytes(IO.Path.Combine(entry, "raw"))
                    Dim size As ULong = BitConverter.ToUInt16(raw, &HC)
                    If size = 0 OrElse size = &HFFFF Then Continue For
                    Dim capacity As ULong
                    If size = &H7FFF Then
                        capacity = (BitConverter.ToUInt32(raw, &H1C) And &H7FFFFFFFUI) * 1048576UL
                    ElseIf (size And &H8000UL) <> 0 Then
                        capacity = (size And &H7FFFUL) * 1024UL
                    Else
                        capacity = size * 1048576UL
                    End If
                    Yield New ManagementObject(New Dictionary(Of String, Object) From {{"Capacity", capacity}})
                Next
            Case "win32_baseboard"
                ' As in WMI, the board is there even where it names no maker or product (often so
                ' in virtual machines): those values are then Nothing.
                Yield New ManagementObject(New Dictionary(Of String, Object) From {{"Manufacturer", Dmi("board_vendor")}, {"Product", Dmi("board_name")}})
            Case "win32_bios"
                Dim version = Dmi("bios_version")
                If version IsNot Nothing Then Yield New ManagementObject(New Dictionary(Of String, Object) From {{"SMBIOSBIOSVersion", version}})
            Case "win32_process"
                For Each folder In IO.Directory.GetDirectories("/proc")
                    Dim pid As UInteger
                    If Not UInteger.TryParse(IO.Path.GetFileName(folder), pid) Then Continue For
                    Dim name As String
                    Try
                        name = IO.File.ReadAllText(IO.Path.Combine(folder, "comm")).TrimEnd(ChrW(10))
                    Catch ex As IO.IOException
                        Continue For ' ended since the listing
                    End Try
                    Yield New ManagementObject(New Dictionary(Of String, Object) From {{"Name", name}, {"ProcessId", pid}})
                Next
        End Select
    End Function

    ''' <summary>The value of the first "key : value" line with this key, or Nothing.</summary>
    Private Shared Function Field(lines As IEnumerable(Of String), key As String) As String
        Dim line = lines.FirstOrDefault(Function(l) l.Split(":"c)(0).Trim() = key)
        Return If(line Is Nothing, Nothing, line.Substring(line.IndexOf(":"c) + 1).Trim())
    End Function

    Private Shared Function Dmi(name As String) As String
        Dim path = "/sys/class/dmi/id/" & name
        Return If(IO.File.Exists(path), IO.File.ReadAllText(path).Trim(), Nothing)
    End Function

    Private Shared Function Run(program As String) As String
        Try
            Using process = Diagnostics.Process.Start(New ProcessStartInfo(program) With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Return process.StandardOutput.ReadToEnd()
            End Using
        Catch ex As ComponentModel.Win32Exception
            Return "" ' not installed
        End Try
    End Function

End Class

Public Class ManagementObjectCollection
    Inherits ObjectModel.ReadOnlyCollection(Of ManagementObject)
    Implements IDisposable

    Friend Sub New(objects As IList(Of ManagementObject))
        MyBase.New(objects)
    End Sub

    ' Holds nothing to release here: the objects are plain values.
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class

Public Class ManagementObject

    Private ReadOnly properties As Dictionary(Of String, Object)

    Friend Sub New(values As Dictionary(Of String, Object))
        properties = New Dictionary(Of String, Object)(values, StringComparer.OrdinalIgnoreCase)
    End Sub

    Default Public ReadOnly Property Item(propertyName As String) As Object
        Get
            Return properties(propertyName)
        End Get
    End Property

    ''' <summary>
    ''' Win32_Process.GetOwner, the one method called: the owner's user name goes into args(0) and
    ''' the domain, for a local account the computer's name, into args(1). Returns 0 for success.
    ''' </summary>
    Public Function InvokeMethod(methodName As String, args As Object()) As Object
        Dim status = IO.File.ReadAllLines("/proc/" & Me("ProcessId").ToString() & "/status")
        Dim uid = status.First(Function(l) l.StartsWith("Uid:")).Split(ChrW(9))(1)
        Dim account = IO.File.ReadAllLines("/etc/passwd").Select(Function(l) l.Split(":"c)).FirstOrDefault(Function(f) f(2) = uid)
        args(0) = If(account Is Nothing, uid, account(0))
        args(1) = Environment.MachineName
        Return 0UI
    End Function

End Class
