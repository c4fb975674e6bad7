' Stand-in for Windows Management Instrumentation (WMI), which Linux does not have. It answers
' the two WQL queries that the program sends from what this machine shows: the memory and the
' system's name from /proc/meminfo and /etc/os-release, and a memory module whose serial number
' is the machine's id from /etc/machine-id, or the machine's name where that id is missing or
' empty (no SMBIOS memory devices are exposed here).
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Linq

Public Class ManagementObjectSearcher
    Private ReadOnly query As String

    Public Sub New(queryString As String)
        query = queryString
    End Sub

    ''' <summary>
    ''' The objects of the WMI class named after FROM; none for a class this stand-in does not know.
    ''' </summary>
    Public Function [Get]() As ManagementObjectCollection
        Dim results As New ManagementObjectCollection
        Dim found As New ManagementObject
        Select Case query.Substring(query.ToUpperInvariant.LastIndexOf(" FROM ") + 6).Trim
            Case "Win32_OperatingSystem"
                ' MemTotal is given in kilobytes, as WMI gives TotalVisibleMemorySize.
                found("TotalVisibleMemorySize") = CULng(LineValue("/proc/meminfo", "MemTotal:").Split(" "c)(0))
                found("Caption") = LineValue("/etc/os-release", "PRETTY_NAME=").Trim(""""c)
                results.Add(found)
            Case "Win32_PhysicalMemory"
                ' A machine with no id gives its name, never an empty serial number, which the
                ' licence check would take as matching no key file.
                Const machineId As String = "/etc/machine-id"
                Dim serial = If(File.Exists(machineId), File.ReadAllText(machineId).Trim, "")
                found("SerialNumber") = If(serial = "", Environment.MachineName, serial)
                results.Add(found)
        End Select
        Return results
    End Function

    ''' <summary>
    ''' What follows name on the first line of the file that starts with it.
    ''' </summary>
    Private Shared Function LineValue(fileName As String, name As String) As String
        Return File.ReadLines(fileName).First(Function(line) line.StartsWith(name)).Substring(name.Length).Trim
    End Function
End Class

Public Class ManagementObjectCollection
    Inherits Collection(Of ManagementObject)
End Class

''' <summary>
''' One WMI object: its properties by name.
''' </summary>
Public Class ManagementObject
    Inherits Dictionary(Of String, Object)
End Class
