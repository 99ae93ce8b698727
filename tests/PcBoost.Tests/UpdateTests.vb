Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports Pc_Boost

''' <summary>Needs the update host stand-in (stubs/updateserver) as http_proxy, as tests/run.sh starts it.</summary>
Public Class UpdateTests
    ''' <summary>
    ''' This is SendMessage with its Win32 signature, resolved from the named shared library.
    ''' </summary>
    <DllImport("libwinstub.so")>
    Private Shared Function SendMessage(hwnd As IntPtr, msg As Integer, wParam As IntPtr, lParam As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Reads the private _window field by reflection. If that field is renamed, GetField returns
    ''' Nothing and this throws. A nonzero reply to the message sent to its handle counts as
    ''' playing.
    ''' </summary>
    Private Shared Function Playing(clip As AnimationControl.AnimationControl) As Boolean
        Dim window As NativeWindow = GetType(AnimationControl.AnimationControl).GetField("_window", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(clip)
        Return SendMessage(window.Handle, &H400 + 104, IntPtr.Zero, IntPtr.Zero) <> IntPtr.Zero
    End Function

    ''' <summary>
    ''' Opens the update page, presses StButton52 and waits for Timer11 to go off, which marks the
    ''' check as finished. Directory.Delete throws when the folder is missing, so it must exist
    ''' before each call.
    ''' </summary>
    Private Shared Function CheckedForUpdates() As Form1
        Dim f As Form1 = MainWindow()
        ' The first check on a machine makes the download folder itself.
        IO.Directory.Delete(f.systemDrive & "temp\update", True)
        Fire(f.PictureBox22)
        Fire(f.StButton52)
        WaitFor(Function() Not f.Timer11.Enabled)
        Return f
    End Function

    <Fact>
    Sub CheckOffersOnlyUpdatesNewerThanTheInstalledOnes()
        OnUi(Sub()
                 Dim f As Form1 = CheckedForUpdates()
                 Assert.Equal("Checking.....2 updates available", f.Label91.Text)
                 Assert.Equal("Disk Doctor  Size :2MB", f.CheckBox81.Text)
                 Assert.Equal("Turbo RAM  Size :3MB", f.CheckBox71.Text)
                 Assert.False(f.GroupBox43.Visible)
                 Assert.NotNull(f.PictureBox60.Image)
                 ' The check leaves the animation playing; the install stops it.
                 Assert.True(Playing(f.AnimationControl1))
             End Sub)
    End Sub

    <Fact>
    Sub InstallDownloadsTheUpdatesAndRecordsTheirVersions()
        OnUi(Sub()
                 Dim f As Form1 = CheckedForUpdates()
                 ' The install counts as over only when StButton54 is enabled and
                 ' BackgroundWorker3 is idle, so the wait needs both.
                 Fire(f.StButton53)
                 Assert.True(f.Panel7.Visible)
                 WaitFor(Function() f.StButton54.Enabled AndAlso Not f.BackgroundWorker3.IsBusy)
                 Assert.Equal(" 100 %", f.Label89.Text)
                 Assert.Equal("All updates  are successfully downloaded and installed", f.Label88.Text)
                 ' Two of the three version values move up, matching the two updates the check
                 ' offers, while PCB 2 keeps 1000000.
                 Assert.Equal(1000001, Registry.GetValue(Root & "\Settings\Update", "PCB 1", Nothing))
                 Assert.Equal(1000002, Registry.GetValue(Root & "\Settings\Update", "PCB 3", Nothing))
                 Assert.Equal(1000000, Registry.GetValue(Root & "\Settings\Update", "PCB 2", Nothing))
                 ' The downloaded file lands in the folder that the check recreated.
                 Assert.True(IO.File.Exists(f.systemDrive & "temp\update\Update 8.exe"))
                 Assert.False(Playing(f.AnimationControl1))
             End Sub)
    End Sub

    <Fact>
    Sub AnimationOpensPlaysAndStopsItsClipAndTellsWhen()
        OnUi(Sub()
                 Dim clip As New AnimationControl.AnimationControl()
                 Dim started, stopped As Integer
                 AddHandler clip.OnAVIStarted, Sub() started += 1
                 AddHandler clip.OnAVIStopped, Sub() stopped += 1
                 ' Setting FileName alone starts playback without Play. The started and stopped
                 ' events arrive later, hence the waits.
                 clip.FileName = Folder & "Golden\Video1.avi"
                 Assert.True(Playing(clip))
                 WaitFor(Function() started = 1)
                 clip.Stop()
                 Assert.False(Playing(clip))
                 WaitFor(Function() stopped = 1)
                 ' With a missing file, Play and Stop raise neither event. After DoEvents flushes
                 ' pending messages, both counters are still 1.
                 clip.FileName = Folder & "Golden\Missing.avi"
                 clip.Play()
                 clip.Stop()
                 Assert.False(Playing(clip))
                 Application.DoEvents()
                 Assert.Equal((1, 1), (started, stopped))
             End Sub)
    End Sub

    <Fact>
    Sub FeedbackStoresItsValuesAndOpensTheSupportWindow()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.PictureBox22)
                 Fire(f.StButton2)
                 f.TextBox3.Text = "Tester"
                 f.TextBox4.Text = "tester@mail.example"
                 f.TextBox5.Text = "Works here"
                 ' StButton60 stores the comment and an integer status of 1, then opens Form2 in
                 ' mode 9 with Timer7 running.
                 Fire(f.StButton60)
                 Assert.Equal("Works here", Registry.GetValue(Root & "\Settings\Feedback", "comment", Nothing))
                 Assert.Equal(1, Registry.GetValue(Root & "\Settings\Feedback", "status", Nothing))
                 Dim support As Form2 = Application.OpenForms.OfType(Of Form2).Single()
                 Assert.Equal(9, support.mode)
                 Assert.True(support.Timer7.Enabled)
             End Sub)
    End Sub
End Class
