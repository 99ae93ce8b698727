' Stand-in for WMI (System.Management), a Windows service that is not here (and whose searcher Mono
' does not implement). It answers Win32_Processor from the processors the kernel reports in
' /proc/cpuinfo (CPUID fields on x86, the main ID register's fields on Arm), one object per physical
' processor; other classes are not served. What the machine does not report stays empty or 0.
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
            Dim x86 As Boolean = info.ContainsKey("cpu family")
            Dim family As Integer = Val(Find(info, If(x86, "cpu family", "CPU architecture")))
            Dim model As Integer = Val(Find(info, "model"))
            Dim stepping As Integer = Val(Find(info, "stepping"))
            ' The CPUID signature: stepping, model and family with their extended parts.
            Dim signature As Integer = stepping Or ((model And 15) << 4) Or (Math.Min(family, 15) << 8) Or ((model >> 4) << 16) Or (Math.Max(family - 15, 0) << 20)
            Dim p As New ManagementObject()
            p.properties("Availability") = CUShort(3)
            p.properties("CpuStatus") = CUShort(1)
            If x86 Then
                p.properties("Caption") = Find(info, "vendor_id").Replace("GenuineIntel", "Intel64").Replace("AuthenticAMD", "AMD64") & " Family " & family & " Model " & model & " Stepping " & stepping
                p.properties("ProcessorId") = signature.ToString("X16")
            Else
                p.properties("Caption") = "ARMv" & family & " Family " & family & " Model " & Find(info, "CPU part") & " Revision " & Val(Find(info, "CPU revision"))
                p.properties("ProcessorId") = SysValue("regs/identification/midr_el1").Replace("0x", "").ToUpperInvariant()
            End If
            ' The kernel's current clock where it gives one (x86), else the highest clock cpufreq knows.
            Dim mhz As Double = Val(Find(info, "cpu MHz"))
            If mhz = 0 Then mhz = Val(SysValue("cpufreq/cpuinfo_max_freq")) / 1000
            p.properties("CurrentClockSpeed") = CUInt(Math.Round(mhz))
            p.properties("DeviceID") = deviceId
            p.properties("Level") = CUShort(family)
            p.properties("Name") = If(info.ContainsKey("model name"), info("model name"), ModelName())
            p.properties("ProcessorType") = CUShort(3)
            p.properties("SystemName") = Environment.MachineName
            Return p
        End Function

        ''' <summary>A value of the first processor under /sys/devices/system/cpu/cpu0, "" where the kernel has none.</summary>
        Private Shared Function SysValue(ByVal name As String) As String
            Dim path As String = "/sys/devices/system/cpu/cpu0/" & name
            Return If(File.Exists(path), File.ReadAllText(path).Trim(), "")
        End Function

        ''' <summary>The model name that lscpu makes of the implementer and part (Arm kernels give no name).</summary>
        Private Shared Function ModelName() As String
            Dim start As New Diagnostics.ProcessStartInfo("lscpu") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            start.EnvironmentVariables("LC_ALL") = "C"
            Using lscpu As Diagnostics.Process = Diagnostics.Process.Start(start)
                Dim line As String = lscpu.StandardOutput.ReadToEnd().Split(ChrW(10)).FirstOrDefault(Function(l) l.StartsWith("Model name:"))
                lscpu.WaitForExit()
                Dim name As String = If(line Is Nothing, "", line.Substring(11).Trim())
                Return If(name = "-", "", name)
            End Using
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
