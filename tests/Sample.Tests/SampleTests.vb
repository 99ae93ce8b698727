Imports Microsoft.Win32

Public Class SampleTests
    <Fact>
    Sub StartWritesThisMachinesProcessorAndEnds()
        Dim program As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sample.exe")
        Using run As Process = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False})
            Assert.True(run.WaitForExit(60000))
            Assert.Equal(0, run.ExitCode)
        End Using
        Dim modelName As String = IO.File.ReadAllLines("/proc/cpuinfo").First(Function(l) l.StartsWith("model name")).Split(":"c)(1).Trim()
        Dim key As String = "HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor"
        Assert.Equal(modelName, Registry.GetValue(key, "Name", Nothing))
        Assert.True(Val(Registry.GetValue(key, "CPUSpeed", "0")) > 0)
        Assert.Equal("CPU0", Registry.GetValue(key, "Deviceid", Nothing))
    End Sub
End Class
