Imports System.IO
Imports System.Timers
Imports System.Net
Imports System.ComponentModel
Imports System.Threading
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds up the byte length of every file in dir and, by recursion, in all of its
    ''' subdirectories. For example, a folder with files of 100 and 50 bytes and one subfolder
    ''' holding 30 bytes returns 180.
    ''' </summary>
    Private Function GetDirectorySize(ByVal dir As System.IO.DirectoryInfo) As Long
        Dim size As Long = 0
        ' Any error in this call, such as a folder that cannot be listed, jumps to Last. That
        ' makes this whole call return 0 and drops what it had summed so far.
        On Error GoTo Last
        Dim f As System.IO.FileInfo

        For Each f In dir.GetFiles()
            size += f.Length
        Next

        Dim d As System.IO.DirectoryInfo
        For Each d In dir.GetDirectories()
            ' Each nested call has its own error handler. An unreadable subfolder therefore adds 0
            ' here instead of stopping the parent's sum.
            size += GetDirectorySize(d)
        Next
        GetDirectorySize = size
        Exit Function
Last:
        GetDirectorySize = 0
        Exit Function
    End Function
    ''' <summary>
    ''' Runs on the UI thread for each progress report from BackgroundWorker1. It scales
    ''' PictureBox55 against the full width of PictureBox56; for example, a width of 200 at 40 %
    ''' gives 80.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, _
                                                  ByVal e As System.ComponentModel.ProgressChangedEventArgs) _
                                                  Handles BackgroundWorker1.ProgressChanged
        PictureBox55.Width = CInt(PictureBox56.Width * e.ProgressPercentage / 100) 'update progress
        Label80.Text = e.ProgressPercentage.ToString.Trim & " %" 'display percentage



        ' Copies the items gathered in bw.Items into ListBox3, then clears them. Each report adds
        ' only the items collected since the previous one.
        Dim s As Object
        For Each s In bw.Items
            ListBox3.Items.Add(s.ToString)
        Next
        bw.Items.Clear()
        ' Mirrors the same percentage on the window's taskbar button, on a scale of 0 to 100.
        Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressState(Microsoft.WindowsAPICodePack.Taskbar.TaskbarProgressBarState.Normal)
        Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressValue(
            e.ProgressPercentage, 100, Me.Handle())
        ' Re-enables StButton51 once 100 % is reported. RunWorkerCompleted does the same, so the
        ' button is enabled even when the work ends without reaching 100.
        If e.ProgressPercentage = 100 Then
            StButton51.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' Runs however the work ended. It re-enables the button and sets the taskbar progress back to
    ''' 0.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object,
                                                    ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
                                                    Handles BackgroundWorker1.RunWorkerCompleted
        StButton51.Enabled = True
        Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressValue(
            0, 100, Me.Handle())
    End Sub

    ''' <summary>
    ''' Clears the current view and then shows one group box, placed at 165, 82, according to
    ''' active. A value of 1 shows GroupBox52 and calls initsub, and 4 shows GroupBox66. Any other
    ''' value leaves nothing shown after clearall.
    ''' </summary>
    Private Sub StButton5_Click(sender As System.Object, e As System.EventArgs) Handles StButton5.Click
        clearall()
        setbtn(5)
        If active = 1 Then
            GroupBox52.Visible = True
            GroupBox52.Top = 82
            GroupBox52.Left = 165
            initsub()

        End If
        If active = 4 Then
            GroupBox66.Visible = True
            GroupBox66.Top = 82
            GroupBox66.Left = 165
        End If
    End Sub

    Private Sub StButton50_Click(sender As System.Object, e As System.EventArgs) Handles StButton50.Click
        ' Registry.SetValue creates the stealthcopy key if it is missing. Writing under
        ' HKEY_LOCAL_MACHINE needs rights to that hive.
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\stealthcopy", "enable", CheckBox67.Checked)
        Dim mode As Int16
        ' The mode is stored as 0 when RadioButton18 is selected and as 1 for any other choice.
        If RadioButton18.Checked Then
            mode = 0
        Else
            mode = 1
        End If
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\stealthcopy", "mode", mode)
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and scans the first DIRCP entries of DIRC, indices 0 to DIRCP - 1.
    ''' When DIRCP is 0 nothing is scanned.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Dim s As Int16
        For s = 1 To DIRCP
            listfiles(DIRC(s - 1))
        Next
    End Sub
    ''' <summary>
    ''' Goes depth first: it recurses into every subfolder before passing the files of the current
    ''' folder to ADDSUBDIR, so files in the deepest folders are handed over first.
    ''' </summary>
    Private Sub listfiles(ByVal dirs As String)
        Dim dir As String
        Try
            For Each dir In My.Computer.FileSystem.GetDirectories(
        dirs, FileIO.SearchOption.SearchTopLevelOnly)
                listfiles(dir)

            Next

        Catch ex As Exception

        End Try
        Dim file As String
        Try
            For Each file In My.Computer.FileSystem.GetFiles(
                dirs, FileIO.SearchOption.SearchTopLevelOnly, "*")
                ADDSUBDIR(file)
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets DIRCP back to 0 so the next scan starts with no folders queued, and records state 4 in
    ''' t9state.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        DIRCP = 0
        t9state = 4
    End Sub

    Private Sub StButton52_Click(sender As System.Object, e As System.EventArgs) Handles StButton52.Click
        ' The update check itself is done in stages by Timer11 once Panel6 is showing.
        If My.Computer.Network.IsAvailable Then
            Panel6.Visible = True
            Timer11.Enabled = True
        Else
            Form4.Label1.Text = "Your system is reporting no internet connetion.Plsese check your connection and try again"
            Form4.Show()
        End If
    End Sub

    ''' <summary>
    ''' Hides both update panels and blanks all 1000 slots of ulist, 0 through 999. The next check
    ''' parses into empty slots, because the parser appends to whatever a slot already holds.
    ''' </summary>
    Private Sub StButton54_Click(sender As System.Object, e As System.EventArgs) Handles StButton54.Click
        Panel6.Visible = False
        Panel7.Visible = False
        Dim x As Int16 = 0

        Do Until x > 999
            ulist(x) = ""
            x += 1
        Loop
        Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressValue(0, 100, Me.Handle())
    End Sub


    ''' <summary>
    ''' Shows one percentage on the taskbar, on Label89 and on the bar. The bar's width is per
    ''' percent of PictureBox66 minus 2 pixels; for example, a width of 302 at 50 gives 150. The
    ''' values 0 and 100 pick their own message before upcurrent is looked at. Otherwise upcurrent n
    ''' reports downloading update n while installing update n - 1.
    ''' </summary>
    Public Sub setper2(ByVal per As Int16)

        Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager.Instance.SetProgressValue(
            per, 100, Me.Handle())
        Label89.Text = Str(per) & " %"
        PictureBox63.Width = CInt(per * ((PictureBox66.Width - 2) / 100))
        If per = 0 Then
            Label88.Text = "Downloading updates"
        ElseIf per = 100 Then
            ' At 100 the animation stops and StButton54 becomes available to close the panels.
            AnimationControl1.Stop()
            Label88.Text = "All updates  are successfully downloaded and installed"
            StButton54.Enabled = True
        ElseIf upcurrent = 1 Then

            Label88.Text = "Downloading update 1...."
        ElseIf upcurrent = 2 Then
            Label88.Text = "Downloading update 2....Installing Update 1......"
        ElseIf upcurrent = 3 Then
            Label88.Text = "Downloading update 3....Installing Update 2......"
        ElseIf upcurrent = 4 Then
            Label88.Text = "Downloading update 4....Installing Update 3......"
        ElseIf upcurrent = 5 Then
            Label88.Text = "Downloading update 5....Installing Update 4......"
        End If
    End Sub

    ''' <summary>
    ''' Each of these checkbox handlers shows img(30) on its group box when checked and img(29) when
    ''' unchecked. The group box therefore always reflects the selection.
    ''' </summary>
    Private Sub CheckBox71_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox71.CheckedChanged
        If CheckBox71.Checked Then
            GroupBox44.BackgroundImage = img(30)
        Else
            GroupBox44.BackgroundImage = img(29)
        End If
    End Sub

    Private Sub CheckBox68_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox68.CheckedChanged
        If CheckBox68.Checked Then
            GroupBox43.BackgroundImage = img(30)
        Else
            GroupBox43.BackgroundImage = img(29)
        End If
    End Sub

    Private Sub CheckBox81_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox81.CheckedChanged
        If CheckBox81.Checked Then
            GroupBox48.BackgroundImage = img(30)
        Else
            GroupBox48.BackgroundImage = img(29)
        End If
    End Sub

    Private Sub CheckBox72_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox72.CheckedChanged
        If CheckBox72.Checked Then
            GroupBox45.BackgroundImage = img(30)
        Else
            GroupBox45.BackgroundImage = img(29)
        End If
    End Sub

    Private Sub CheckBox73_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox73.CheckedChanged
        If CheckBox73.Checked Then
            GroupBox46.BackgroundImage = img(30)
        Else
            GroupBox46.BackgroundImage = img(29)
        End If
    End Sub

    ''' <summary>
    ''' Clicking a group box flips its checkbox. That raises CheckedChanged, which also swaps the
    ''' background image, so the pair stays in step.
    ''' </summary>
    Private Sub GroupBox48_Click(sender As System.Object, e As System.EventArgs) Handles GroupBox48.Click
        If CheckBox81.Checked Then
            CheckBox81.Checked = False
        Else
            CheckBox81.Checked = True
        End If
    End Sub


    Private Sub GroupBox44_Click(sender As System.Object, e As System.EventArgs) Handles GroupBox44.Click
        If CheckBox71.Checked Then
            CheckBox71.Checked = False
        Else
            CheckBox71.Checked = True
        End If
    End Sub

    Private Sub GroupBox43_Click(sender As System.Object, e As System.EventArgs) Handles GroupBox43.Click
        If CheckBox68.Checked Then
            CheckBox68.Checked = False
        Else
            CheckBox68.Checked = True
        End If
    End Sub

    Private Sub GroupBox45_Click(sender As System.Object, e As System.EventArgs) Handles GroupBox45.Click
        If CheckBox72.Checked Then
            CheckBox72.Checked = False
        Else
            CheckBox72.Checked = True
        End If
    End Sub

    Private Sub GroupBox46_Click(sender As System.Object, e As System.EventArgs) Handles GroupBox46.Click
        If CheckBox73.Checked Then
            CheckBox73.Checked = False
        Else
            CheckBox73.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Returns the text between the first border and the next one after it. For s = "ab|cmd|x" and
    ''' border "|", the match is found at v1 = 3, then "c", "m" and "d" are collected until "|" is
    ''' seen again, giving "cmd". If no border is found, the outer loop runs to the end of s and
    ''' returns "".
    ''' </summary>
    Private Function getcommand(ByVal s As String, ByVal border As String) As String
        Dim out As String = ""
        Dim v1, v2, v3 As Int32

        v2 = Len(s)
        v3 = Len(border)
        v1 = 1
        Do
            Dim s1 As String = Mid(s, v1, v3)
            If s1 = border Then
                s1 = "zxfcg"
                Dim str1 As String
                ' Collects one character per pass and moves v1 forward. It checks whether a border
                ' starts right after that character before taking another.
                Do
                    str1 = Mid(s, v1 + v3, 1)
                    v1 = v1 + 1
                    out = out & str1
                    s1 = Mid(s, v1 + v3, v3)
                Loop Until s1 = border
            End If
            v1 = v1 + 1
        Loop Until v1 > v2 Or out <> ""
        s = out
        Return out
    End Function
    ''' <summary>
    ''' Works in two stages chosen by t11 and skips any tick while WebBrowser1 is busy. Stage 0
    ''' clears the previews and the temporary update folder, then moves to stage 2. Stage 2
    ''' downloads and parses the update list, shows up to five entries, then sets t11 back to 0 and
    ''' stops the timer.
    ''' </summary>
    Private Sub Timer11_Tick_1(sender As System.Object, e As System.EventArgs) Handles Timer11.Tick
        Dim c As Char
        Dim l As Int16
        Dim j, k As Int16
        AnimationControl1.FileName = installDirectory & "Golden\Video1.avi"
        If WebBrowser1.IsBusy Then Exit Sub
        If t11 = 0 Then
            t11 = 2
            ' The previews of an earlier check hold their files until disposed.
            For Each p As PictureBox In {PictureBox65, PictureBox60, PictureBox59, PictureBox61, PictureBox62}
                p.Image?.Dispose()
                p.Image = Nothing
            Next
            ' CreateDirectory does nothing if the folder already exists. This ensures the
            ' enumeration below has a folder to read.
            System.IO.Directory.CreateDirectory(systemDrive & "temp\update")
            ' Deletes every file left in the folder, such as images and installers from earlier
            ' runs, before new ones are downloaded.
            For Each foundFile As String In System.IO.Directory.EnumerateFiles(systemDrive & "temp\update")
                Kill(foundFile)
            Next
        ElseIf t11 = 2 Then
            Label91.Text = "Checking for available updates"
            Dim list As String = "http://updates.example/Updates.txt"
            If list = "" Then Exit Sub
            If My.Computer.FileSystem.FileExists(systemDrive & "temp\update\uinfo.txt") Then My.Computer.FileSystem.DeleteFile(systemDrive & "temp\update\uinfo.txt")
            My.Computer.Network.DownloadFile(list, systemDrive & "temp\update\uinfo.txt")
            list = My.Computer.FileSystem.ReadAllText(systemDrive & "temp\update\uinfo.txt")
            ' Takes the text between each pair of '#' marks as one slot of ulist; text outside a
            ' pair is ignored. The opening '#' is appended too and is cut off when the closing '#'
            ' arrives. For example, "#A##B#" yields "A" in slot 0 and "B" in slot 1.
            For Each c In list
                If c = "#" Then
                    If l = 0 Then
                        l = 1
                    Else
                        l = 0
                        ulist(j) = Strings.Right(ulist(j), Len(ulist(j)) - 1)
                        j = j + 1
                    End If
                End If
                If l = 1 Then ulist(j) = ulist(j) & c
            Next
            ' Records are seven consecutive slots: 0 is the name, 1 the preview image address, 2
            ' the size in MB, 3 the info text, 4 the download address, 5 a registry value name and
            ' 6 a version. A record whose version is not above the stored value (1000000 when none
            ' is stored) is removed by shifting later slots down by 7. Otherwise j moves on to the
            ' next record. For example, stored 3 keeps version 4 and drops version 3.
            j = 0
            Do Until ulist(j) = ""
                If Val(ulist(j + 6)) <= Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Update", ulist(j + 5), 1000000) Then
                    For k = j To 950
                        ulist(k) = ulist(k + 7)
                    Next
                Else
                    j = j + 7
                End If

            Loop
            ' Blanks everything from slot 35 on, so at most five records (5 × 7 slots) remain to
            ' be shown.
            For j = 35 To 955
                ulist(j) = ""
            Next
            j = 0
            ' Each of the five blocks handles the record starting at j, j + 7 and so on. It shows
            ' the name and size, downloads the preview to its own image file and loads it into
            ' that entry's picture box. Every later block overwrites Label91, so the last record
            ' found sets the final count.
            If ulist(j) <> "" Then
                Label91.Text = "Checking.....1 update available"
                GroupBox48.Visible = True
                GroupBox48.BackgroundImage = img(30)
                CheckBox81.Checked = True
                CheckBox81.Text = ulist(j) & "  Size :" & ulist(j + 2) & "MB"
                My.Computer.Network.DownloadFile(ulist(j + 1), systemDrive & "temp\update\image.png")
                PictureBox65.Image = Image.FromFile(systemDrive & "temp\update\image.png")
            Else
                ' With no records, the button becomes Finish and smode is set to 1. StButton53
                ' then closes the panels instead of installing.
                Label91.Text = "You have no updates available"
                StButton53.ButtonText = "Finish"
                smode = 1
            End If
            j = j + 7
            If ulist(j) <> "" Then
                Label91.Text = "Checking.....2 updates available"
                GroupBox44.Visible = True
                GroupBox44.BackgroundImage = img(30)
                CheckBox71.Checked = True
                CheckBox71.Text = ulist(j) & "  Size :" & ulist(j + 2) & "MB"
                My.Computer.Network.DownloadFile(ulist(j + 1), systemDrive & "temp\update\image1.png")
                PictureBox60.Image = Image.FromFile(systemDrive & "temp\update\image1.png")

            End If
            j = j + 7
            If ulist(j) <> "" Then
                Label91.Text = "Checking.....3 updates available"
                GroupBox43.Visible = True
                GroupBox43.BackgroundImage = img(30)
                CheckBox68.Checked = True
                CheckBox68.Text = ulist(j) & "  Size :" & ulist(j + 2) & "MB"
                My.Computer.Network.DownloadFile(ulist(j + 1), systemDrive & "temp\update\image2.png")
                PictureBox59.Image = Image.FromFile(systemDrive & "temp\update\image2.png")

            End If
            j = j + 7
            If ulist(j) <> "" Then
                Label91.Text = "Checking.....4 updates available"
                GroupBox45.Visible = True
                GroupBox45.BackgroundImage = img(30)
                CheckBox72.Checked = True
                CheckBox72.Text = ulist(j) & "  Size :" & ulist(j + 2) & "MB"
                My.Computer.Network.DownloadFile(ulist(j + 1), systemDrive & "temp\update\image3.png")
                PictureBox61.Image = Image.FromFile(systemDrive & "temp\update\image3.png")
            End If
            j = j + 7
            If ulist(j) <> "" Then
                Label91.Text = "Checking.....5 updates available"
                GroupBox46.Visible = True
                GroupBox46.BackgroundImage = img(30)
                CheckBox73.Checked = True
                CheckBox73.Text = ulist(j) & "  Size :" & ulist(j + 2) & "MB"
                My.Computer.Network.DownloadFile(ulist(j + 1), systemDrive & "temp\update\image4.png")
                PictureBox62.Image = Image.FromFile(systemDrive & "temp\update\image4.png")
            End If
            j = j + 7
            ' Returning to stage 0 makes the next check start by clearing the old previews and
            ' files.
            t11 = 0
            Timer11.Enabled = False
        End If

    End Sub

    Private Sub StButton53_Click(sender As System.Object, e As System.EventArgs) Handles StButton53.Click
        ' When there is nothing to install, the button acts exactly like StButton54.
        If smode = 1 Then
            StButton54_Click(sender, e)
            Exit Sub
        End If
        Panel6.Visible = False
        Panel7.Left = 6
        Panel7.Top = 49
        Panel7.Visible = True
        setper2(0)
        ' del points at the start of the next record in the list as it is compacted. Removing an
        ' unchecked record shifts the following one into del, so del stays put; keeping a record
        ' moves del on by 7. For example, with the first box off and the second on, record 2 moves
        ' to slots 0-6, its version is stored, and del becomes 7.
        Dim j, del As Int32
        del = 0
        ' The checkboxes are tested in the order their records were shown (81, 71, 68, 72, 73).
        ' Each must line up with the record currently at del.
        If CheckBox81.Checked = False Then
            For j = del To 950
                ulist(j) = ulist(j + 7)
            Next
        Else
            ' Stores the chosen record's version, parsed with Val, as a DWord under the name in
            ' slot 5. This is done before any download starts, and the stored value is what later
            ' checks compare against.
            If String.IsNullOrEmpty(ulist(del + 5)) = False Then Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Update", ulist(del + 5), Val(ulist(del + 6)), Microsoft.Win32.RegistryValueKind.DWord)
            del = del + 7
        End If
        If CheckBox71.Checked = False Then
            For j = del To 950
                ulist(j) = ulist(j + 7)
            Next
        Else
            If String.IsNullOrEmpty(ulist(del + 5)) = False Then Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Update", ulist(del + 5), Val(ulist(del + 6)), Microsoft.Win32.RegistryValueKind.DWord)
            del = del + 7
        End If
        If CheckBox68.Checked = False Then
            For j = del To 950
                ulist(j) = ulist(j + 7)
            Next
        Else
            If String.IsNullOrEmpty(ulist(del + 5)) = False Then Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Update", ulist(del + 5), Val(ulist(del + 6)), Microsoft.Win32.RegistryValueKind.DWord)
            del = del + 7
        End If
        If CheckBox72.Checked = False Then
            For j = del To 950
                ulist(j) = ulist(j + 7)
            Next
        Else
            If String.IsNullOrEmpty(ulist(del + 5)) = False Then Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Update", ulist(del + 5), Val(ulist(del + 6)), Microsoft.Win32.RegistryValueKind.DWord)
            del = del + 7
        End If
        If CheckBox73.Checked = False Then
            For j = del To 950
                ulist(j) = ulist(j + 7)
            Next
        Else
            If String.IsNullOrEmpty(ulist(del + 5)) = False Then Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Update", ulist(del + 5), Val(ulist(del + 6)), Microsoft.Win32.RegistryValueKind.DWord)
            del = del + 7
        End If
        AnimationControl1.Play(1000)
        ' The download and install run on BackgroundWorker3. Their progress comes back through
        ' ProgressChanged to setper2.
        BackgroundWorker3.RunWorkerAsync()
    End Sub

    Private Sub WebBrowser1_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        ' Cancelling stops links in the embedded browser from opening separate windows.
        e.Cancel = True
    End Sub

    Private Sub BackgroundWorker3_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        upcurrent = 0
        BackgroundWorker3.WorkerReportsProgress = True
        Try
            IO.Directory.CreateDirectory(systemDrive & "temp\update")
        Catch ex As Exception

        End Try


        ' Counts the remaining records. tci grows by 7 per record and j by 1, so two records give
        ' tci = 14 and j = 2. The download loop then visits i = 1 and 8, reading download
        ' addresses from slots 4 and 11.
        Dim tci, i, j As Int16
        i = 0
        j = 0

        While ulist(i) <> ""
            tci = tci + 7 : i = i + 7
            j = j + 1
        End While
        ' j is kept between 1 and 5 so the percentage formulas below never divide by 0.
        If j <= 0 Or j > 5 Then j = 1
        For i = 1 To tci Step 7
            upcurrent = upcurrent + 1
            Try
                ' Removes any installer of the same name first. FileMode.Create below would also
                ' overwrite it.
                My.Computer.FileSystem.DeleteFile(systemDrive & "temp\update\" & "Update" & Str(i) & ".exe")
            Catch ex As Exception

            End Try
            Dim local As String = systemDrive & "temp\update\" & "Update" & Str(i) & ".exe"
            Dim request As System.Net.HttpWebRequest
            Dim response As System.Net.HttpWebResponse
            Try
                request = System.Net.HttpWebRequest.Create(ulist(i + 3))
                response = request.GetResponse
            Catch ex As Exception

            End Try

            Dim iFileSize As Long = response.ContentLength

            Dim iExistLen As Int32 = 0
            Dim saveFileStream As System.IO.FileStream
            saveFileStream = New System.IO.FileStream(local, IO.FileMode.Create)

            ' The stopwatch runs only while chunks are being read and written. After five
            ' 4096-byte reads it covers 20480 bytes, so 20480 bytes in 0.5 s gives a speed of
            ' 40960 bytes per second.
            Dim timer As System.Diagnostics.Stopwatch = New System.Diagnostics.Stopwatch() 'calc download speed
            Dim speedMes As Double = -1
            Dim ct As Integer = 0

            Do Until False

                timer.Start()
                Dim iByteSize As Int32
                Dim byteBuffer(4095) As Byte
                ' Reads at most 4096 bytes per pass. A read of 0 bytes means the response stream
                ' has ended.
                iByteSize = response.GetResponseStream.Read(byteBuffer, 0, 4096)
                iExistLen = iExistLen + iByteSize
                Dim filePercent As Int16
                Dim totalPercent As Int16
                ' A server that sends no length gives -1, which leaves this file's share at 0.
                If iFileSize > 0 Then filePercent = (CLng(iExistLen) * 100) / iFileSize
                ' Completed records count fully and the current file adds its share. With j = 2,
                ' the second record (i = 8) starts at 7 / 14 × 100 = 50, and 60 % of its file adds
                ' 30, giving 80. The Int16 assignments round each step.
                totalPercent = CDbl(i - 1) / (j * 7) * 100
                totalPercent = totalPercent + (filePercent / j)
                BackgroundWorker3.ReportProgress(totalPercent)

                ' Progress for the final state of the file is reported before leaving the loop.
                If iByteSize = 0 Then

                    Exit Do

                End If
                saveFileStream.Write(byteBuffer, 0, iByteSize)
                timer.Stop()
                ct += 1
                If ct >= 5 Then
                    'save timer info
                    speedMes = 20480 / (CDbl(timer.ElapsedMilliseconds) / 1000)
                    timer.Reset()

                    ct = 0
                End If
            Loop

            ' Both streams are closed before the installer is started, so the file is fully
            ' written and no longer held open by this process.
            response.GetResponseStream.Close()
            saveFileStream.Close()
            Process.Start(systemDrive & "temp\update\" & "Update" & Str(i) & ".exe")
            ' Reports the share of records finished so far, for example 1 of 2 gives 50.
            BackgroundWorker3.ReportProgress(CDbl(upcurrent) / (j) * 100)
        Next
        ' The final 100 makes setper2 show the completed message and enable StButton54.
        BackgroundWorker3.ReportProgress(100)
    End Sub

    Private Sub BackgroundWorker3_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker3.ProgressChanged
        Dim percent As Int16 = e.ProgressPercentage
        ' setper2 is only given values from 0 to 100, even if the rounding above overshoots.
        If percent > 100 Then percent = 100
        setper2(percent)
    End Sub

    ''' <summary>
    ''' The five info buttons each show slot 6 (the version) and slot 3 (the info text) of their
    ''' record. The records start at 0, 7, 14, 21 and 28 in display order.
    ''' </summary>
    Private Sub StButton55_Click(sender As System.Object, e As System.EventArgs) Handles StButton55.Click
        Form4.Label1.Text = "Version :" & ulist(6) & " Info:" & ulist(3)
        Form4.Show()
    End Sub

    Private Sub StButton56_Click(sender As System.Object, e As System.EventArgs) Handles StButton56.Click
        Form4.Label1.Text = "Version :" & ulist(13) & " Info:" & ulist(10)
        Form4.Show()
    End Sub

    Private Sub StButton57_Click(sender As System.Object, e As System.EventArgs) Handles StButton57.Click
        Form4.Label1.Text = "Version :" & ulist(20) & " Info:" & ulist(17)
        Form4.Show()
    End Sub

    Private Sub StButton58_Click(sender As System.Object, e As System.EventArgs) Handles StButton58.Click
        Form4.Label1.Text = "Version :" & ulist(27) & " Info:" & ulist(24)
        Form4.Show()
    End Sub

    Private Sub StButton59_Click(sender As System.Object, e As System.EventArgs) Handles StButton59.Click
        Form4.Label1.Text = "Version :" & ulist(34) & " Info:" & ulist(31)
        Form4.Show()
    End Sub

    Private Sub StButton60_Click(sender As System.Object, e As System.EventArgs) Handles StButton60.Click
        If My.Computer.Network.IsAvailable Then
            ' The feedback text and a status of 1 are kept under the Feedback key before Form2 is
            ' opened with mode 9.
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "name", TextBox3.Text)
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "subject", TextBox4.Text)
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "comment", TextBox5.Text)
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "status", 1)
            Form2.mode = 9
            Form2.Show()
        Else
            Form4.Label1.Text = "Your system is reporting no internet connetion.Plsese check your connection and try again"
            Form4.Show()
        End If
    End Sub
    ''' <summary>
    ''' Loads the wallpaper settings into the controls. A change value of 1 means the theme folder,
    ''' 2 a selected image, and any other value a chosen folder; only that last choice enables
    ''' StButton61. The wallpaper list is then loaded and the first entry shown.
    ''' </summary>
    Private Sub initwallpaper()
        Dim d As Int16

        d = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "change", 1)
        If d = 1 Then
            RadioButton20.Checked = True : StButton61.Enabled = False : TextBox6.Text = "Theme folder"
        ElseIf d = 2 Then
            RadioButton22.Checked = True : StButton61.Enabled = False : TextBox6.Text = "Selected Image"
        Else
            RadioButton21.Checked = True : StButton61.Enabled = True : TextBox6.Text = "Currently selected folder"
        End If

        ' Registry values come back as stored. Defaults are used when a value is absent: "True"
        ' for report, index 3 for the delay and index 1 for the position.
        CheckBox74.Checked = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "report", "True")
        ComboBox7.SelectedIndex = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "delay", 3)
        ComboBox8.SelectedIndex = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "position", 1)
        wload()


        wIndex = 0
        wshow()


    End Sub
    ''' <summary>
    ''' Reads the values list0, list1 and so on until the first one that is missing. The names are
    ''' built with Str, which puts a leading space before a non-negative number, as in "list 0". The
    ''' If(..., "null") also covers the Nothing that GetValue returns when the key itself does not
    ''' exist.
    ''' </summary>
    Private Sub wload()
        Dim index As Int64 = 0
        While (If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "list" & Str(index), "null"), "null") <> "null")
            Dim d As String
            d = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "list" & Str(index), "null")
            ' The arrays grow by one slot for each value read, and every loaded entry starts
            ' enabled.
            ReDim Preserve wName(index), wEnabled(index)
            wName(index) = d

            wEnabled(index) = True


            index += 1
        End While

        ' Leaves eight spare slots after the last entry and marks the end with an empty name. For
        ' example, two values give arrays of 11 slots with wName(2) = "".
        ReDim Preserve wName(index + 8), wEnabled(index + 8)
        wName(index) = ""
    End Sub
    ''' <summary>
    ''' Returns the loaded image, or Nothing if the file cannot be read, since the exception is
    ''' swallowed and no return value is set.
    ''' </summary>
    Private Function getimage(ByVal filename As String) As Image
        Try

            getimage = Image.FromFile(filename)
        Catch ex As Exception

        End Try
    End Function
End Class
