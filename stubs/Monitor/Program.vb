' Stand-in for the background monitor of PC Boost, a part that is not here: it measures this machine
' once, as the kernel reports it, and writes what the monitor leaves for the main program under
' Settings\Memory (Tram, Fram, Tvmemory, Fvmemory in KB) and Settings\Processor (Usage in %,
' noprocessors). Run it before PC Boost: a running Mono process reads each registry key once.
Imports System.IO
Imports System.Threading
Imports Microsoft.Win32

Module Program
    Const Settings As String = "HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\"

    Private Function Meminfo(ByVal name As String) As Long
        For Each line As String In File.ReadAllLines("/proc/meminfo")
            If line.StartsWith(name & ":") Then Return CLng(Val(line.Substring(name.Length + 1)))
        Next
        Return 0
    End Function

    ''' <summary>Busy and total jiffies of all processors, from the first line of /proc/stat.</summary>
    Private Function Jiffies() As Long()
        Dim fields() As Long = File.ReadAllLines("/proc/stat")(0).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Skip(1).Select(Function(f) CLng(f)).ToArray()
        Return {fields.Sum() - fields(3) - fields(4), fields.Sum()}
    End Function

    Sub Main()
        Registry.SetValue(Settings & "Memory", "Tram", Meminfo("MemTotal").ToString)
        Registry.SetValue(Settings & "Memory", "Fram", Meminfo("MemAvailable").ToString)
        Registry.SetValue(Settings & "Memory", "Tvmemory", (Meminfo("MemTotal") + Meminfo("SwapTotal")).ToString)
        Registry.SetValue(Settings & "Memory", "Fvmemory", (Meminfo("MemAvailable") + Meminfo("SwapFree")).ToString)
        Dim before() As Long = Jiffies()
        Thread.Sleep(500)
        Dim after() As Long = Jiffies()
        Registry.SetValue(Settings & "Processor", "Usage", CInt(100 * (after(0) - before(0)) / Math.Max(1, after(1) - before(1))).ToString)
        Registry.SetValue(Settings & "Processor", "noprocessors", Environment.ProcessorCount.ToString)
    End Sub
End Module
