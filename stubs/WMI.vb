' Stand-in for System.Management (WMI): Mono's System.Management throws NotImplementedException.
' Only the Win32_Processor query that CPUInfos makes is answered, from this machine's
' /proc/cpuinfo (one object per physical processor) and Environment.ProcessorCount.

Imports System.IO

Namespace Global.System.Management

    Public Class ManagementObjectSearcher

        Private ReadOnly query As String

        Public Sub New(queryString As String)
            query = queryString
        End Sub

        ''' <summary>Les processeurs de cette machine ; toute autre requête ne rend rien.</summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim result As New ManagementObjectCollection
            ' Any query not naming Win32_Processor returns an empty collection here, whereas WMI
            ' answers queries on any class.
            If query.IndexOf("Win32_Processor", StringComparison.OrdinalIgnoreCase) < 0 Then Return result

            ' Une section de /proc/cpuinfo par processeur logique, regroupées par "physical id".
            Dim sections As New List(Of Dictionary(Of String, String))
            If File.Exists("/proc/cpuinfo") Then
                Dim current As Dictionary(Of String, String) = Nothing
                For Each line As String In File.ReadAllLines("/proc/cpuinfo")
                    Dim i As Integer = line.IndexOf(":"c)
                    If i < 0 Then current = Nothing : Continue For
                    If current Is Nothing Then current = New Dictionary(Of String, String) : sections.Add(current)
                    current(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
                Next
            End If
            For Each socket In sections.GroupBy(Function(s) If(s.ContainsKey("physical id"), s("physical id"), "0"))
                Dim first As Dictionary(Of String, String) = socket.First()
                Dim cpu As New ManagementObject
                cpu.Properties("Name") = Value(first, "model name", "")
                cpu.Properties("Manufacturer") = Value(first, "vendor_id", "")
                cpu.Properties("NumberOfLogicalProcessors") = CUInt(socket.Count())
                cpu.Properties("NumberOfCores") = CUInt(Value(first, "cpu cores", socket.Count().ToString()))
                ' This takes the first logical processor's current cpu MHz, while WMI's
                ' MaxClockSpeed is the processor's maximum speed.
                cpu.Properties("MaxClockSpeed") = CUInt(Math.Round(Val(Value(first, "cpu MHz", "0"))))
                result.Add(cpu)
            Next
            If result.Count = 0 Then
                Dim cpu As New ManagementObject
                cpu.Properties("Name") = ""
                cpu.Properties("Manufacturer") = ""
                cpu.Properties("NumberOfLogicalProcessors") = CUInt(Environment.ProcessorCount)
                cpu.Properties("NumberOfCores") = CUInt(Environment.ProcessorCount)
                cpu.Properties("MaxClockSpeed") = 0UI
                result.Add(cpu)
            End If
            Return result
        End Function

        Private Shared Function Value(section As Dictionary(Of String, String), key As String, defaultValue As String) As String
            Return If(section.ContainsKey(key), section(key), defaultValue)
        End Function

    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject

        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                ' An unknown name throws KeyNotFoundException here, while WMI throws
                ' ManagementException.
                Return Properties(propertyName)
            End Get
        End Property

    End Class

End Namespace
