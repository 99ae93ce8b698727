Imports Microsoft.Win32

Public Class SampleTests
    <Fact>
    Sub StartWritesThisMachinesProcessorAndEnds()
        Dim program As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sample.exe")
        ' Runs the built Sample.exe under mono from the test's own folder. WaitForExit returns
        ' False after 60 seconds, which fails the test instead of hanging it.
        Using run As Process = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False})
            Assert.True(run.WaitForExit(60000))
            Assert.Equal(0, run.ExitCode)
        End Using
        ' This machine's processor as lscpu describes it, on x86 and Arm alike.
        Dim start As New ProcessStartInfo("lscpu") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        ' LC_ALL=C keeps lscpu's labels in English. The wanted line then starts with "Model
        ' name:", whose 11 characters Substring(11) removes before trimming.
        start.EnvironmentVariables("LC_ALL") = "C"
        Dim lscpu As String = Process.Start(start).StandardOutput.ReadToEnd()
        Dim modelName As String = lscpu.Split(ChrW(10)).First(Function(l) l.StartsWith("Model name:")).Substring(11).Trim()
        Dim key As String = "HKEY_LOCAL_MACHINE\SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor"
        Assert.Equal(modelName, Registry.GetValue(key, "Name", Nothing))
        Assert.Matches("^[0-9]+$", Registry.GetValue(key, "CPUSpeed", Nothing))
        Assert.Equal("CPU0", Registry.GetValue(key, "Deviceid", Nothing))
    End Sub
End Class
