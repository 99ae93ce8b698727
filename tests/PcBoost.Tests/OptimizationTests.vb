Imports System.IO
Imports System.ServiceProcess
Imports Microsoft.Win32
Imports Pc_Boost

Public Class OptimizationTests
    ''' <summary>
    ''' Looks a service up by exact, case-sensitive name. Single throws if no service or more than
    ''' one service matches, so a missing service fails the test here.
    ''' </summary>
    Private Shared Function Service(name As String) As ServiceController
        Return ServiceController.GetServices().Single(Function(s) s.ServiceName = name)
    End Function

    <Fact>
    Sub OneClickRunAppliesTheChoicesAndSkipMovesOn()
        ' This is a folder holding one file that becomes the cleaner's only list entry, so the
        ' final File.Exists check can show that the run cleaned it.
        Dim temp As String = Path.Combine(Path.GetTempPath(), "pcboost-oneclick")
        Directory.CreateDirectory(temp)
        File.WriteAllText(Path.Combine(temp, "junk.tmp"), "junk")
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 ' Entries are numbered "item N" values, with the count beside them stored as a
                 ' string, the same shape the setup tests assert.
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "item 0", temp)
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "count", "1")
                 ' Both startup entries are identical except that DropMe is unchecked before the
                 ' run. Afterwards KeepMe must remain and DropMe must be gone.
                 Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "KeepMe", "/bin/true")
                 Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "DropMe", "/bin/false")
                 ' Starting Spooler first makes the later Stopped assertion prove that the run
                 ' stopped it, not that it was already stopped.
                 If Service("Spooler").Status = ServiceControllerStatus.Stopped Then Service("Spooler").Start()
                 ' The assertions after the run show that an unchecked entry is the one acted on:
                 ' the unchecked Spooler ends Stopped and the unchecked DropMe leaves the Run key.
                 Fire(f.StButton105)
                 Assert.True(f.GroupBox62.Visible)
                 Fire(f.StButton104)
                 f.CheckedListBox3.SetItemChecked(f.CheckedListBox3.Items.IndexOf("Service name :Print Spooler"), False)
                 ' The match is by prefix, so any text the list shows after the value name does
                 ' not matter. If nothing matches, FindIndex gives -1 and SetItemChecked throws.
                 f.CheckedListBox1.SetItemChecked(f.CheckedListBox1.Items.Cast(Of String).ToList().FindIndex(Function(i) i.StartsWith("DropMe")), False)
                 ' Two presses of StButton99 start the run. The same button later reads Finish,
                 ' and one more press then hides Panel9.
                 Fire(f.StButton99)
                 Fire(f.StButton99)
                 Assert.True(f.Label124.Visible)
                 ' The registry step waits for the cleaner helpers, whose answer a running Mono process does not see.
                 WaitFor(Function() f.onstatus = 4)
                 ' With onstatus at 4 the bar reads 75%. Pressing StButton102 at this point moves
                 ' the run on to Finish and 100%.
                 Assert.Equal("75%", f.Label115.Text)
                 Fire(f.StButton102)
                 WaitFor(Function() f.StButton99.ButtonText = "Finish")
                 Assert.Equal("100%", f.Label115.Text)
                 Assert.Equal(ServiceControllerStatus.Stopped, Service("Spooler").Status)
                 ' Themes was not unchecked, so it must still be running.
                 Assert.Equal(ServiceControllerStatus.Running, Service("Themes").Status)
                 Dim run As String() = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").GetValueNames()
                 Assert.Contains("KeepMe", run)
                 Assert.DoesNotContain("DropMe", run)
                 Assert.False(File.Exists(Path.Combine(temp, "junk.tmp")))
                 ' A press after Finish closes the run's panel.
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
                 ' Fire calls the timer's protected OnTick, giving exactly one tick on demand
                 ' instead of waiting for the interval. That single tick takes onstatus to 2.
                 Fire(f.TimerOneClick, "OnTick")
                 Assert.Equal(2, f.onstatus)
                 ' StButton101 stops the run: both timers are off at once and the button already
                 ' reads Finish.
                 Fire(f.StButton101)
                 Assert.False(f.TimerOneClick.Enabled)
                 Assert.False(f.Timer12.Enabled)
                 Assert.Equal("Finish", f.StButton99.ButtonText)
                 ' Work already started ends in the background. The wait, the pause and DoEvents
                 ' let its completion messages reach this thread before the cleaner and Form2 are
                 ' checked.
                 WaitFor(Function() Not f.BackgroundWorker5.IsBusy)
                 Threading.Thread.Sleep(500)
                 Application.DoEvents()
                 Assert.False(f.OneClickCleaner.IsBusy)
                 Assert.Empty(Application.OpenForms.OfType(Of Form2))
                 ' The bar still ends at 100%, even though the run stopped at onstatus 2.
                 Assert.Equal("100%", f.Label115.Text)
             End Sub)
    End Sub

    <Fact>
    Sub OneClickStopDuringCleaningKeepsTheBarAtTheEnd()
        ' Folder temp holds 4000 empty files so that its cleaning lasts long enough to be stopped
        ' midway. Folder later, listed after it, must survive because the stop comes first.
        Dim temp As String = Path.Combine(Path.GetTempPath(), "pcboost-stop")
        Dim later As String = temp & "-later"
        Directory.CreateDirectory(later)
        File.WriteAllText(Path.Combine(later, "junk.tmp"), "junk")
        Directory.CreateDirectory(temp)
        ' 0 To 3999 writes 4000 files, the same range the wait below scans.
        For i As Integer = 0 To 3999
            File.WriteAllText(Path.Combine(temp, i & ".tmp"), "")
        Next
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "item 0", temp)
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "item 1", later)
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "count", "2")
                 Fire(f.StButton105)
                 Fire(f.StButton104)
                 Fire(f.StButton99)
                 Fire(f.StButton99)
                 ' Waits until onstatus is 3 and at least one file of temp has gone, which shows
                 ' the cleaner is inside that folder when the stop comes.
                 WaitFor(Function() f.onstatus = 3 AndAlso Enumerable.Range(0, 4000).Any(Function(i) Not File.Exists(Path.Combine(temp, i & ".tmp"))))
                 Fire(f.StButton101)
                 Assert.Equal("100%", f.Label115.Text)
                 ' The cleaner ends the folder it is in and reports it, too late to move the bar.
                 WaitFor(Function() Not f.OneClickCleaner.IsBusy)
                 Application.DoEvents()
                 Assert.Equal("100%", f.Label115.Text)
                 ' The folder the cleaner was in is removed whole, while the next listed folder is
                 ' left untouched.
                 Assert.False(Directory.Exists(temp))
                 Assert.True(Directory.Exists(later))
                 Assert.Empty(Application.OpenForms.OfType(Of Form2))
             End Sub)
    End Sub

    ''' <summary>
    ''' These are libc's Linux inotify calls, which report file events in a watched directory. The
    ''' test uses them to see which programs get opened.
    ''' </summary>
    Private Declare Function inotify_init1 Lib "libc" (flags As Integer) As Integer
    Private Declare Function inotify_add_watch Lib "libc" (watch As Integer, folder As String, mask As Integer) As Integer
    ''' <summary>
    ''' read returns the C ssize_t as an IntPtr.
    ''' </summary>
    Private Declare Function read Lib "libc" (watch As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    Private Declare Function close Lib "libc" (watch As Integer) As Integer

    ''' <summary>
    ''' Names of the files that were opened in the watched folder since the last call. The kernel
    ''' keeps every open (IN_OPEN) until it is read, so none is missed, however short its program runs.
    ''' </summary>
    Private Shared Function Opened(watch As Integer) As List(Of String)
        Dim names As New List(Of String), buffer(4095) As Byte
        ' Under IN_NONBLOCK an empty queue makes read return -1. The negative count skips the
        ' loop, so an empty list comes back.
        Dim count As Integer = read(watch, buffer, New IntPtr(buffer.Length)).ToInt32()
        Dim at As Integer = 0
        Do While at < count
            ' Each record is an inotify_event: four 4-byte fields (wd, mask, cookie, len) followed
            ' by len bytes of NUL-padded name. So len is at offset 12 and the name starts at 16; a
            ' 16-byte name puts the next record at 32.
            Dim length As Integer = BitConverter.ToInt32(buffer, at + 12)
            names.Add(Text.Encoding.UTF8.GetString(buffer, at + 16, length).TrimEnd(ChrW(0)))
            at += 16 + length
        Loop
        Return names
    End Function

    ''' <summary>
    ''' Watches the Components folder while StButton116 runs to see Reg1.exe and Reg2.exe opened,
    ''' then writes their Oneclick flags in their place.
    ''' </summary>
    <Fact>
    Sub RegistryCleanupStartsBothCleanersAndClosesWhenBothAnswer()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Dim oneclick As String = Root & "\Settings\Oneclick"
                 Fire(f.StButton107)
                 ' The watch is set before the press, so an open that happens at once is still
                 ' queued.
                 Dim watch As Integer = inotify_init1(&H800) ' IN_NONBLOCK
                 inotify_add_watch(watch, Folder & "Components", &H20) ' IN_OPEN
                 Fire(f.StButton116)
                 Dim started As New HashSet(Of String)
                 ' Each read drains the queue, so names are gathered into started across polls
                 ' until both have appeared.
                 WaitFor(Function()
                             started.UnionWith(Opened(watch))
                             Return started.IsSupersetOf({"Reg1.exe", "Reg2.exe"})
                         End Function)
                 close(watch)
                 Assert.Equal({"True", "True"}, {Registry.GetValue(oneclick, "Reg1", Nothing), Registry.GetValue(oneclick, "Reg2", Nothing)})
                 ' The cleaners' answers, as the program's own process would read them.
                 Registry.SetValue(oneclick, "Reg1", "False")
                 ' With only Reg1 answered, Form2 stays open. It closes only once Reg2 is also
                 ' "False".
                 Assert.Single(Application.OpenForms.OfType(Of Form2))
                 Registry.SetValue(oneclick, "Reg2", "False")
                 WaitFor(Function() Not Application.OpenForms.OfType(Of Form2).Any())
             End Sub)
    End Sub

    <Fact>
    Sub GamesListOpensTheGameModeRuleList()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 ' StButton103 then StButton111 set pcur to "gamemode" and open exactly one Form5.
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
                 ' UxSms is stopped first so that the check below shows StButton115 starting it
                 ' again. Form2 closing marks the end of that run.
                 If Service("UxSms").Status = ServiceControllerStatus.Running Then Service("UxSms").Stop()
                 Fire(f.StButton115)
                 WaitFor(Function() Not Application.OpenForms.OfType(Of Form2).Any())
                 ' The DWM value is compared as the integer 0, not a string.
                 Assert.Equal(0, Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "UseMachineCheck", Nothing))
                 Assert.Equal(ServiceControllerStatus.Running, Service("UxSms").Status)
                 ' Themes is stopped before StButton117, but the check afterwards covers every
                 ' service ServiceController lists. The run must therefore leave all of them
                 ' Running.
                 Service("Themes").Stop()
                 Fire(f.StButton117)
                 WaitFor(Function() Not Application.OpenForms.OfType(Of Form2).Any())
                 Assert.All(ServiceController.GetServices(), Sub(s) Assert.Equal(ServiceControllerStatus.Running, s.Status))
             End Sub)
    End Sub
End Class
