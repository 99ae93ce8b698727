' Stand-in for WMI (System.Management), a Windows service that is not here (and whose searcher Mono
' does not implement). It answers Win32_Processor from the processors the kernel reports in
' /proc/cpuinfo, one object per physical processor; other classes are not served.
Imports System.Collections.ObjectModel
Imports System.IO

Namespace System.Management
    Public Class ManagementObjectSearcher
        Private ReadOnly className As String

        Public Sub New(ByVal scope As String, ByVal queryString As String)
            className = queryString.Substring(queryString.ToUpperInvariant().IndexOf(" FROM ") + 6).Trim()
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            If Not className.Equals("Win32_Processor", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException(className & " is not served here.")
            Dim processors As New List(Of ManagementObject)
            Dim seen As New HashSet(Of String)
            ' Blocks of "key : value" lines, one block a logical processor.
            For Each block As String In File.ReadAllText("/proc/cpuinfo").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim info As New Dictionary(Of String, String)
                For Each line As String In block.Split(ChrW(10))
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then info(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                Dim socket As String = If(info.ContainsKey("physical id"), info("physical id"), "0")
                If seen.Add(socket) Then processors.Add(Processor(info, "CPU" & socket))
            Next
            Return New ManagementObjectCollection(processors)
        End Function

        Private Shared Function Processor(ByVal info As Dictionary(Of String, String), ByVal deviceId As String) As ManagementObject
            Dim family As Integer = Val(Find(info, "cpu family"))
            Dim model As Integer = Val(Find(info, "model"))
            Dim stepping As Integer = Val(Find(info, "stepping"))
            ' The CPUID signature: stepping, model and family with their extended parts.
            Dim signature As Integer = stepping Or ((model And 15) << 4) Or (Math.Min(family, 15) << 8) Or ((model >> 4) << 16) Or (Math.Max(family - 15, 0) << 20)
            Dim p As New ManagementObject()
            p.properties("Availability") = CUShort(3)
            p.properties("CpuStatus") = CUShort(1)
            p.properties("Caption") = Find(info, "vendor_id").Replace("GenuineIntel", "Intel64").Replace("AuthenticAMD", "AMD64") & " Family " & family & " Model " & model & " Stepping " & stepping
            p.properties("CurrentClockSpeed") = CUInt(Math.Round(Val(Find(info, "cpu MHz"))))
            p.properties("DeviceID") = deviceId
            p.properties("Level") = CUShort(family)
            p.properties("Name") = Find(info, "model name")
            p.properties("ProcessorId") = signature.ToString("X16")
            p.properties("ProcessorType") = CUShort(3)
            p.properties("SystemName") = Environment.MachineName
            Return p
        End Function

        Private Shared Function Find(ByVal info As Dictionary(Of String, String), ByVal key As String) As String
            Return If(info.ContainsKey(key), info(key), "")
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits ReadOnlyCollection(Of ManagementObject)

        Friend Sub New(ByVal objects As IList(Of ManagementObject))
            MyBase.New(objects)
        End Sub
    End Class

    Public Class ManagementObject
        Friend ReadOnly properties As New Dictionary(Of String, Object)

        ''' <summary>The value of a property, Nothing when it has none.</summary>
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                properties.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property
    End Class
End Namespace
