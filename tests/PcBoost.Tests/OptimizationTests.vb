Imports System.IO
Imports System.ServiceProcess
Imports Microsoft.Win32
Imports Pc_Boost

Public Class OptimizationTests
    Private Shared Function Service(name As String) As ServiceController
        Return ServiceController.GetServices().Single(Function(s) s.ServiceName = name)
    End Function

    <Fact>
    Sub OneClickRunAppliesTheChoicesAndSkipMovesOn()
        Dim temp As String = Path.Combine(Path.GetTempPath(), "pcboost-oneclick")
        Directory.CreateDirectory(temp)
        File.WriteAllText(Path.Combine(temp, "junk.tmp"), "junk")
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "item 0", temp)
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "count", "1")
                 Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "KeepMe", "/bin/true")
                 Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "DropMe", "/bin/false")
                 If Service("Spooler").Status = ServiceControllerStatus.Stopped Then Service("Spooler").Start()
                 Fire(f.StButton105)
                 Assert.True(f.GroupBox62.Visible)
                 Fire(f.StButton104)
                 f.CheckedListBox3.SetItemChecked(f.CheckedListBox3.Items.IndexOf("Service name :Print Spooler"), False)
                 f.CheckedListBox1.SetItemChecked(f.CheckedListBox1.Items.Cast(Of String).ToList().FindIndex(Function(i) i.StartsWith("DropMe")), False)
                 Fire(f.StButton99)
                 Fire(f.StButton99)
                 Assert.True(f.Label124.Visible)
                 ' The registry step waits for the cleaner helpers, whose answer a running Mono process does not see.
                 WaitFor(Function() f.onstatus = 4)
                 Assert.Equal("75%", f.Label115.Text)
                 Fire(f.StButton102)
                 WaitFor(Function() f.StButton99.ButtonText = "Finish")
                 Assert.Equal("100%", f.Label115.Text)
                 Assert.Equal(ServiceControllerStatus.Stopped, Service("Spooler").Status)
                 Assert.Equal(ServiceControllerStatus.Running, Service("Themes").Status)
                 Dim run As String() = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").GetValueNames()
                 Assert.Contains("KeepMe", run)
                 Assert.DoesNotContain("DropMe", run)
                 Assert.False(File.Exists(Path.Combine(temp, "junk.tmp")))
                 Fire(f.StButton99)
                 Assert.False(f.Panel9.Visible)
             End Sub)
    End Sub

    <Fact>
    Sub OneClickStopEndsTheRunWhereItIs()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton105)
                 Fire(f.StButton104)
                 Fire(f.StButton99)
                 Fire(f.StButton99)
                 Fire(f.TimerOneClick, "OnTick")
                 Assert.Equal(2, f.onstatus)
                 Fire(f.StButton101)
                 Assert.False(f.TimerOneClick.Enabled)
                 Assert.False(f.Timer12.Enabled)
                 Assert.Equal("Finish", f.StButton99.ButtonText)
                 WaitFor(Function() Not f.BackgroundWorker5.IsBusy)
                 Threading.Thread.Sleep(500)
                 Application.DoEvents()
                 Assert.False(f.OneClickCleaner.IsBusy)
                 Assert.Empty(Application.OpenForms.OfType(Of Form2))
             End Sub)
    End Sub

    ''' <summary>Whether a process of this machine runs the named program.</summary>
    Private Shared Function Running(program As String) As Boolean
        For Each folder As String In Directory.GetDirectories("/proc")
            Try
                If File.ReadAllText(folder & "/cmdline").Contains(program) Then Return True
            Catch ex As IOException
            Catch ex As UnauthorizedAccessException
            End Try
        Next
        Return False
    End Function

    <Fact>
    Sub RegistryCleanupStartsBothCleanersAndClosesWhenBothAnswer()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Dim oneclick As String = Root & "\Settings\Oneclick"
                 Fire(f.StButton107)
                 Fire(f.StButton116)
                 Dim started As New HashSet(Of String)
                 WaitFor(Function()
                             For Each cleaner In {"Reg1.exe", "Reg2.exe"}
                                 If Running(cleaner) Then started.Add(cleaner)
                             Next
                             Return started.Count = 2
                         End Function)
                 Assert.Equal({"True", "True"}, {Registry.GetValue(oneclick, "Reg1", Nothing), Registry.GetValue(oneclick, "Reg2", Nothing)})
                 ' The cleaners' answers, as the program's own process would read them.
                 Registry.SetValue(oneclick, "Reg1", "False")
                 Assert.Single(Application.OpenForms.OfType(Of Form2))
                 Registry.SetValue(oneclick, "Reg2", "False")
                 WaitFor(Function() Not Application.OpenForms.OfType(Of Form2).Any())
             End Sub)
    End Sub

    <Fact>
    Sub GamesListOpensTheGameModeRuleList()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton103)
                 Fire(f.StButton111)
                 Assert.Equal("gamemode", f.pcur)
                 Assert.Single(Application.OpenForms.OfType(Of Form5))
             End Sub)
    End Sub

    <Fact>
    Sub ToolButtonsRunTheirModesToTheEnd()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton107)
                 If Service("UxSms").Status = ServiceControllerStatus.Running Then Service("UxSms").Stop()
                 Fire(f.StButton115)
                 WaitFor(Function() Not Application.OpenForms.OfType(Of Form2).Any())
                 Assert.Equal(0, Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "UseMachineCheck", Nothing))
                 Assert.Equal(ServiceControllerStatus.Running, Service("UxSms").Status)
                 Service("Themes").Stop()
                 Fire(f.StButton117)
                 WaitFor(Function() Not Application.OpenForms.OfType(Of Form2).Any())
                 Assert.All(ServiceController.GetServices(), Sub(s) Assert.Equal(ServiceControllerStatus.Running, s.Status))
             End Sub)
    End Sub
End Class
