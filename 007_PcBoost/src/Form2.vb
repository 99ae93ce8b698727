' Runs one background job behind a small progress or splash window. The caller chooses the job by
' setting `mode` before the form loads. The jobs are: ending Explorer processes, packing a theme
' into an archive, unpacking and registering a theme, restarting the UxSms service after writing
' DWM registry values, starting stopped services, running two cleaner programs, or filling in and
' submitting a feedback web page. `regDir` and `installDirectory` are copied from Form1 at load,
' and `fname` and `xDoc` must be set by the caller first. Each job closes the form when it
' finishes, and the progress jobs report through the Windows taskbar.
Imports System.Collections.Specialized
Imports System.ComponentModel
Imports System.IO
Imports System.Security
Imports System.Security.Principal
Imports System.Security.AccessControl
Imports Microsoft.Win32
Imports System.ServiceProcess
Imports Microsoft.WindowsAPICodePack.Taskbar


Public Class Form2
    ''' <summary>
    ''' Registry path segment placed between "HKEY_LOCAL_MACHINE\" and "PC Boost\..." with no
    ''' separator added, so it must be empty or end with a backslash.
    ''' </summary>
    Public regDir As String
    ''' <summary>
    ''' Theme settings document used when packing (mode 4). It must contain PcBoostTheme, Wallpaper,
    ''' login and icons elements. Its file paths are rewritten in place to archive-relative names
    ''' before it is saved.
    ''' </summary>
    Public xDoc As New System.Xml.XmlDocument
    Public com As Integer

    Public i As String


    ''' <summary>
    ''' Chooses the job started in Form2_Load: 2 through 9 each start something specific, and any
    ''' other value only starts Timer1 and the Timer3 fade-in.
    ''' </summary>
    Public mode As Short
    ''' <summary>
    ''' Archive path: the file written when packing (mode 4), or the one read when unpacking (mode
    ''' 5). Its base name becomes the theme name.
    ''' </summary>
    Public fname As String
    Public installDirectory As String


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These copies are taken before any worker starts, because every registry path and
        ' component path below is built from them.
        regDir = Form1.regDir
        installDirectory = Form1.installDirectory
     
        i = 0
        ' Modes 3 to 9 show the form at full opacity at once. Only the default branch fades in
        ' through Timer3.
        If mode = 2 Then
            Timer4.Enabled = True
        ElseIf mode = 3 Then
            BackgroundWorker1.RunWorkerAsync()
            Me.Opacity = 1
        ElseIf mode = 4 Then
            BackgroundWorker2.RunWorkerAsync()
            Me.Opacity = 1
        ElseIf mode = 5 Then
            BackgroundWorker3.RunWorkerAsync()
            Me.Opacity = 1
        ElseIf mode = 6 Then
            BackgroundWorker4.RunWorkerAsync()
            Me.Opacity = 1
        ElseIf mode = 7 Then
            BackgroundWorker5.RunWorkerAsync()
            Me.Opacity = 1
        ElseIf mode = 8 Then
            BackgroundWorker7.RunWorkerAsync()
            Me.Opacity = 1
        ElseIf mode = 9 Then
            ' A missing status value reads as the default 0, so the whole application ends here
            ' unless feedback is pending. Timer7 writes 0 back after submitting.
            If Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "status", 0) = 0 Then
                End
            End If

            WebBrowser1.ScriptErrorsSuppressed = True
            WebBrowser1.Navigate("http://www.vendor.example/pc-boost-support.html")

            ' Timer7 drives the form fill and submit once the page has loaded. It starts from step
            ' 3, set at the end of this method.
            Timer7.Enabled = True
            Me.Opacity = 1
        Else
            Timer1.Enabled = True
            Timer3.Enabled = True
        End If


        ' Start step for the Timer7 sequence. Only mode 9 uses it.
        t1 = 3
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Fades out by 0.02 per tick, so from full opacity it closes after about 50 ticks.
        Me.Opacity = Me.Opacity - 0.02
        If Me.Opacity < 0.01 Then
            Me.Close()
        End If

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' About 50 ticks take the form from 0 to above 0.98, and then the timer stops itself.
        Me.Opacity = Me.Opacity + 0.02
        If Me.Opacity > 0.98 Then
            Timer3.Enabled = False
        End If
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick


        ' Tick 1 shows "Initializing". Tick 2 (i = 1) leaves the text unchanged, and ticks 3 to 5
        ' show the next three messages. From i = 5 on no branch matches, so the last message
        ' stays.
        If i = 0 Then
            Label1.Text = "Initializing"
        ElseIf i = 2 Then
            Label1.Text = "Deleting downloaded program files"
        ElseIf i = 3 Then
            Label1.Text = "Offline web pages"
        ElseIf i = 4 Then
            Label1.Text = "Temporary files and folders"
        End If

        i = i + 1

    End Sub

    ''' <summary>
    ''' 1 while PictureBox1 moves right and 0 while it moves left. Set only by Timer6.
    ''' </summary>
    Public movingRight As Short
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim allExplorerProcesses() As Process

        'check to see if Explorer is running and kill it
        On Error GoTo done
        allExplorerProcesses = Process.GetProcessesByName("explorer")

        ' Any failed Kill jumps to done, so the processes after the failing one are left running.
        For Each curExplorer As Process In allExplorerProcesses
            curExplorer.Kill()
        Next
done:

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Me.Close()

    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Dim theme As String = ""
        ' Must be enabled before the first ReportProgress call below, which would otherwise throw.
        BackgroundWorker2.WorkerReportsProgress = True
        Dim a As Char
        ' Keeps only the text after the last backslash and before the first dot. For example,
        ' "C:\Out\Blue.ptheme" gives "Blue". A dot in a folder name ends the scan early.
        For Each a In fname
            If a = "\" Then
                theme = ""
            ElseIf a = "." Then
                Exit For
            Else
                theme = theme & a
            End If
        Next
        BackgroundWorker2.ReportProgress(5)

        ' The existing staging folder and the old archive share one Try. If the folder delete
        ' fails, the archive is not removed.
        Dim tempDirectory As String = "c:\temp\" & theme
        If Directory.Exists(tempDirectory) = True Then
            Try
                Directory.Delete(tempDirectory, True)
                Kill(fname)
            Catch
            End Try
        End If
        Directory.CreateDirectory(tempDirectory)

        ' The theme name goes into the document so the unpacking side can find the subfolder by
        ' the same name.
        Dim xRoot As System.Xml.XmlElement = xDoc.GetElementsByTagName("PcBoostTheme").Item(0)
        xRoot.SetAttribute("name", theme)

        xRoot = xDoc.GetElementsByTagName("Wallpaper").Item(0)
        Dim c As Short = 0
        Dim filepath As String
        ' Reads list0, list1, … until the first missing index. For example, list0 =
        ' "C:\Pics\sea.jpg" is copied as Wall_0_sea.jpg, and the attribute becomes
        ' "Wall_0_sea.jpg". The index prefix keeps equal file names from different folders apart.
        Do While (xRoot.HasAttribute("list" & c.ToString.Trim))
            filepath = xRoot.GetAttribute("list" & c.ToString.Trim)
            theme = ""
            For Each a In filepath
                If a = "\" Or a = "/" Then
                    theme = ""
                Else
                    theme = theme & a
                End If
            Next
            FileCopy(filepath, tempDirectory & "\Wall_" & c.ToString.Trim & "_" & theme)
            xRoot.SetAttribute("list" & c.ToString.Trim, "Wall_" & c.ToString.Trim & "_" & theme)
            c = c + 1
        Loop

        BackgroundWorker2.ReportProgress(35)
        ' Same numbering and renaming as the wallpapers, with a Login_ prefix.
        xRoot = xDoc.GetElementsByTagName("login").Item(0)
        c = 0
        Do While (xRoot.HasAttribute("list" & c.ToString.Trim))
            filepath = xRoot.GetAttribute("list" & c.ToString.Trim)
            theme = ""

            For Each a In filepath
                If a = "\" Or a = "/" Then
                    theme = ""
                Else
                    theme = theme & a
                End If
            Next
            FileCopy(filepath, tempDirectory & "\Login_" & c.ToString.Trim & "_" & theme)
            xRoot.SetAttribute("list" & c.ToString.Trim, "Login_" & c.ToString.Trim & "_" & theme)
            c = c + 1
        Loop

        BackgroundWorker2.ReportProgress(55)
        xRoot = xDoc.GetElementsByTagName("icons").Item(0)
        Dim iconNames(7) As String
        iconNames(0) = "Desktop"
        iconNames(1) = "MyDocuments"
        iconNames(2) = "Computer"
        iconNames(3) = "Network"
        iconNames(4) = "Recylebinempty"
        iconNames(5) = "Recylebinfull"
        Dim afterComma As Boolean
        For c = 0 To 5
            theme = ""
            Dim data As String = ""
            afterComma = False
            ' Splits a value such as "C:\ico\a.ico,3" at commas. The text before the first comma
            ' is the source file, and everything after it (commas dropped) is kept as data. The
            ' result is a copy of a.ico and an attribute value of "a.ico,3".
            If (xRoot.HasAttribute(iconNames(c))) Then
                filepath = xRoot.GetAttribute(iconNames(c))
                For Each a In filepath
                    If (a = ",") Then
                        afterComma = True
                    ElseIf (afterComma = False) Then
                        theme = theme & a
                    ElseIf (afterComma = True) Then
                        data = data & a
                    End If
                Next

                filepath = ""
                For Each a In theme
                    If (a <> "\" And a <> "/") Then
                        filepath = filepath & a
                    Else
                        filepath = ""
                    End If
                Next
                FileCopy(theme, tempDirectory & "\" & filepath)
                xRoot.SetAttribute(iconNames(c), filepath & "," & data.Trim)

            End If
        Next

        ' Same copy and rewrite for attributes named by a single character with codes 0 to 125.
        For c = 0 To 125
            theme = ""
            Dim data As String = ""
            afterComma = False
            If (xRoot.HasAttribute(Chr(c))) Then
                filepath = xRoot.GetAttribute(Chr(c))
                For Each a In filepath
                    If (a = ",") Then
                        afterComma = True
                    ElseIf (afterComma = False) Then
                        theme = theme & a
                    ElseIf (afterComma = True) Then
                        data = data & a
                    End If
                Next

                filepath = ""
                For Each a In theme
                    If (a <> "\" And a <> "/") Then
                        filepath = filepath & a
                    Else
                        filepath = ""
                    End If
                Next
                FileCopy(theme, tempDirectory & "\" & filepath)
                xRoot.SetAttribute(Chr(c), filepath & "," & data.Trim)

            End If
        Next
        BackgroundWorker2.ReportProgress(75)

        ' Same again for ICON0 through ICON100. Unlike the list attributes, gaps in the numbering
        ' are allowed here.
        For c = 0 To 100
            theme = ""
            Dim data As String = ""
            afterComma = False
            If (xRoot.HasAttribute("ICON" & c.ToString.Trim)) Then
                filepath = xRoot.GetAttribute("ICON" & c.ToString.Trim)
                For Each a In filepath
                    If (a = ",") Then
                        afterComma = True
                    ElseIf (afterComma = False) Then
                        theme = theme & a
                    ElseIf (afterComma = True) Then
                        data = data & a
                    End If
                Next

                filepath = ""
                For Each a In theme
                    If (a <> "\" And a <> "/") Then
                        filepath = filepath & a
                    Else
                        filepath = ""
                    End If
                Next
                FileCopy(theme, tempDirectory & "\" & filepath)
                xRoot.SetAttribute("ICON" & c.ToString.Trim, filepath & "," & data.Trim)

            End If
        Next
        BackgroundWorker2.ReportProgress(85)
        ' Saved into the staging folder before compression so the rewritten settings.xml is part
        ' of the archive.
        xDoc.Save(tempDirectory & "\settings.xml")

        BackgroundWorker2.ReportProgress(90)
        ' The whole staging folder, named after the theme, is compressed into fname. Disposing at
        ' End Using finishes the archive.
        Using oZipper As New CompressedFolder(fname)

            oZipper.CompressFile(tempDirectory)

        End Using
        BackgroundWorker2.ReportProgress(100)
    End Sub


    ''' <summary>
    ''' Shows the worker's 5–100 milestones as the taskbar progress for this window.
    ''' </summary>
    Private Sub BackgroundWorker2_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker2.ProgressChanged
        TaskbarManager.Instance.SetProgressValue(e.ProgressPercentage, 100, Me.Handle)
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        ' Clears the taskbar progress before the window goes away.
        TaskbarManager.Instance.SetProgressValue(0, 100, Me.Handle)
        Me.Close()
    End Sub

    

    Private Sub BackgroundWorker3_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        BackgroundWorker3.WorkerReportsProgress = True
        Dim theme As String = ""
        Dim a As Char
        For Each a In fname
            If a = "\" Then
                theme = ""
            ElseIf a = "." Then
                Exit For
            Else
                theme = theme & a
            End If
        Next

        BackgroundWorker3.ReportProgress(10)

        Dim cf, sf As CompressedFolder
        Dim file As String
        ' With an empty fname nothing is extracted or registered, but the completed handler still
        ' runs.
        If (fname <> "") Then
            cf = New CompressedFolder(fname)
            ' The archive is expected to hold a subfolder named after the theme, which matches how
            ' mode 4 packs the staging folder.
            sf = cf.OpenSubFolder(theme)
            Dim sc As StringCollection = sf.GetFiles
            ' Any existing copy of the theme is removed first. A failed delete is ignored, and
            ' extraction then writes over what remains.
            If (Directory.Exists(installDirectory & "\Themes\" & theme)) Then
                Try
                    Directory.Delete(installDirectory & "\Themes\" & theme, True)
                    Directory.CreateDirectory(installDirectory & "\Themes\" & theme)
                Catch ex As Exception
                End Try
            Else
                Directory.CreateDirectory(installDirectory & "\Themes\" & theme)
            End If

            Dim C As Short
            For C = 0 To sc.Count - 1
                file = sf.GetFiles.Item(C)
                ' Percent before each file. With 4 files the reports are 0, 25, 50 and 75, then
                ' 100 after registration.
                BackgroundWorker3.ReportProgress((C / sc.Count) * 100)
                sf.ExtractFile(file, installDirectory & "\Themes\" & theme)
            Next

            ' The registry theme list is list0, list1, … ending at a "null" value or a missing one
            ' (a missing value reads as "null"). If the theme is already listed, registration is
            ' skipped.
            C = 0

            'theme mapping

            Do While If(Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\theme", ("list" & C.ToString.Trim), "null"), "null") <> "null"
                If (Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\theme", ("list" & C.ToString.Trim), "null") = theme) Then
                    GoTo outside
                End If
                C = C + 1

            Loop
            ' Writes the theme into the terminator slot and moves "null" one slot on. For example,
            ' list0 = Default and list1 = null become list1 = Blue and list2 = null.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\theme", ("list" & C.ToString.Trim), theme)
            C = C + 1
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\theme", ("list" & C.ToString.Trim), "null")
outside:
            BackgroundWorker3.ReportProgress(100)
        End If

    End Sub

    Private Sub BackgroundWorker3_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker3.ProgressChanged
        TaskbarManager.Instance.SetProgressValue(e.ProgressPercentage, 100, Me.Handle)
    End Sub

    Private Sub BackgroundWorker3_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        TaskbarManager.Instance.SetProgressValue(0, 100, Me.Handle)
        ' Form1 reloads its theme list, which now includes the new registry entry, before this
        ' form closes.
        Form1.inittheme()
        Me.Close()

    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Runs on each tick to keep this window focused and top-level.
        Me.Focus()
        Me.SetTopLevel(True)

    End Sub

    Private Sub BackgroundWorker4_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker4.DoWork
        ' Turns off the three DWM values for the current user before the UxSms service is stopped
        ' and started again below.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "UseMachineCheck", 0)
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Blur", 0)
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Animations", 0)

listServices:
        ' Errors from Stop are ignored. The wait that follows decides whether to go on.
        For Each oService As ServiceController In ServiceController.GetServices()

            If oService.ServiceName = "UxSms" Then

                Try
                    oService.Stop()
                Catch ex As Exception

                End Try
                Try
                    ' Waits up to 30 seconds. A timeout throws, which leads to the Exit For below.
                    oService.WaitForStatus(ServiceControllerStatus.Stopped, TimeSpan.FromSeconds(30))
                Catch ex As Exception
                    ' A service that does not stop keeps running and is not restarted.
                    Exit For
                End Try

                ' If the status is not yet Stopped, the whole service scan starts over rather than
                ' calling Start too early.
                If oService.Status <> ServiceControllerStatus.Stopped Then GoTo listServices
                Try

                    oService.Start()
                Catch ex As Exception

                End Try
            End If

        Next

    End Sub

    Private Sub BackgroundWorker4_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker4.ProgressChanged

    End Sub

    Private Sub BackgroundWorker4_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker4.RunWorkerCompleted
        Me.Close()

    End Sub

    Private Sub BackgroundWorker5_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker5.DoWork
        ' Only services in the Stopped state are touched. Services that fail to start, for example
        ' disabled ones, are skipped silently.
        For Each oService As ServiceController In ServiceController.GetServices()
            If oService.Status = ServiceControllerStatus.Stopped Then
                Try
                    oService.Start()
                Catch ex As Exception

                End Try
            End If
        Next

    End Sub



    Private Sub BackgroundWorker5_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker5.RunWorkerCompleted
        Me.Close()

    End Sub

    Private Sub BackgroundWorker7_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker7.DoWork
        ' Both flags are set to True and both cleaners started once; the loop ends only when both
        ' values read back as "False".
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Oneclick", "Reg1", "True")
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Oneclick", "Reg2", "True")


            ' Both programs run without waiting on their processes. Completion is signalled only
            ' by the registry flags checked in the loop below.
            System.Diagnostics.Process.Start(installDirectory & "\Components\Reg1.exe")
            System.Diagnostics.Process.Start(installDirectory & "\Components\Reg2.exe")
        Do
        Loop Until Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Oneclick", "Reg1", "False") = "False" And Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Oneclick", "Reg2", "True") = "False"
        

    End Sub

    Private Sub BackgroundWorker7_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker7.RunWorkerCompleted
        Me.Close()

    End Sub

    ''' <summary>
    ''' Moves the picture 1 px per tick between Left 20 and 375. It starts at 199 with movingRight 0, so it
    ''' first moves left.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' The equality checks depend on the 1 px step. From 199 the picture reaches 20 after 179
        ' ticks, then 375 after another 355.
        If PictureBox1.Left = 20 Then
            movingRight = 1
        ElseIf PictureBox1.Left = 375 Then
            movingRight = 0
        End If

        If movingRight = 1 Then
            PictureBox1.Left = PictureBox1.Left + 1
        Else
            PictureBox1.Left = PictureBox1.Left - 1
        End If


    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' A failure at any step jumps past the t1 increment, so the same step is tried again on
        ' the next tick.
        On Error GoTo nextTick
        ' While the page is still loading, the step counter does not advance.
        If WebBrowser1.IsBusy = True Then Exit Sub

        ' Step 3 fills name, e-mail and comment from the Feedback registry values. Fixed defaults
        ' are used where a value is missing, and each field is focused before it is set.
        If t1 = 3 Then
            WebBrowser1.Document.GetElementById("hcb_form_name").DomElement.focus()
            WebBrowser1.Document.GetElementById("hcb_form_name").DomElement.value = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "name", "Anonymous")
            WebBrowser1.Document.GetElementById("hcb_form_email").DomElement.focus()
            WebBrowser1.Document.GetElementById("hcb_form_email").DomElement.value = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "subject", "noid@mail.example")

            WebBrowser1.Document.GetElementById("hcb_form_content").DomElement.focus()
            WebBrowser1.Document.GetElementById("hcb_form_content").DomElement.value = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "comment", "Great work well")
        ElseIf t1 = 4 Then
            WebBrowser1.Document.GetElementById("hcb_submit").DomElement.click()
            ' Resetting status to 0 makes the next mode 9 start end the program in Form2_Load
            ' instead of sending again.
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Feedback", "status", 0)
        ElseIf t1 = 5 Then
            ' Step 5 closes the form one tick after submitting, giving the post time to start.
            ' Ticks after that do nothing.
            Me.Close()
        End If
        t1 = t1 + 1
nextTick:


    End Sub
    ''' <summary>
    ''' Step counter for Timer7, set to 3 in Form2_Load. The steps run 3 (fill), 4 (submit) and 5
    ''' (close).
    ''' </summary>
    Dim t1 As Short
End Class
