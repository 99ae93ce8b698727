' Runs a tools window whose tile panel slides sideways with the mouse, and whose tiles either hand
' work to Form1 or Form2 or run a tool here. Timers do the live work: one grows a used-space pie
' for the chosen drive, one redraws processor, memory and disk gauges from values read under the
' program's registry key, and one puts the saved Aero colours back after ten idle seconds. A file
' search runs on a BackgroundWorker that queues matching rows in bw1, and Timer9 moves them into
' ListView3. The shared t9state field decides how Timer9 handles those rows: 3 while the search
' runs, 4 once it ends, and 0 when idle.
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Threading
Imports System.IO
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.Devices
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the characters of source before the first s, or the whole string when s is absent:
    ''' splitfname("a.b", ".") gives "a", and splitfname("ab", ".") gives "ab".
    ''' </summary>
    Public Function splitfname(source As String, s As Char) As String
        Dim result As String = ""
        Dim c As Char
        For Each c In source
            If c = s Then Return result
            result += c
        Next
        Return result
    End Function

#Region "Form Movement"
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The check comes before the step, so the last tick can carry Left past -1035 by up to
        ' incr pixels; StButton2 sets the exact end position instead.
        If Panel1.Left > -1035 Then Panel1.Left = Panel1.Left - incr
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Panel1.Left < 0 Then Panel1.Left = Panel1.Left + incr
    End Sub

    Private Sub Form6_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        ' Column 400 is the neutral point: the pointer's distance from it sets the slide speed, so
        ' e.X of 720 gives 320 / 80 = 4 pixels per tick to the left. Only one of the two slide
        ' timers runs at a time, and at exactly 400 incr is 0, so Timer2 runs but nothing moves.
        If e.X > 400 Then
            incr = (e.X - 400) / 80
            Timer1.Enabled = True
            Timer2.Enabled = False
        Else
            incr = (400 - e.X) / 80
            Timer2.Enabled = True
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub StButton2_Click(sender As Object, e As EventArgs) Handles StButton2.Click
        Panel1.Left = -1035
    End Sub

    Private Sub StButton1_Click(sender As Object, e As EventArgs) Handles StButton1.Click
        Panel1.Left = 0
    End Sub
#End Region

#Region "Common"
    Private Sub StButton118_Click(sender As Object, e As EventArgs) Handles StButton118.Click
        ' Lines up Form1's left edge with this form's before closing; the tile handlers below call
        ' this after setting Form1 up.
        Form1.Left = Me.Left
        Me.Close()
    End Sub
#End Region

#Region "Cleanup"

    Private Sub StButton5_Click(sender As Object, e As EventArgs) Handles StButton5.Click
        Form1.activate6()
        ' The group box is placed at a fixed spot and made visible on Form1 before this form
        ' closes.
        Form1.GroupBox62.Top = 82
        Form1.GroupBox62.Left = 165
        Form1.GroupBox62.Visible = True
        StButton118_Click(sender, e)
    End Sub

    Private Sub StButton4_Click(sender As Object, e As EventArgs) Handles StButton4.Click
        Form1.activate6()
        Form1.GroupBox64.Top = 82
        Form1.GroupBox64.Left = 165
        Form1.GroupBox64.Visible = True
        StButton118_Click(sender, e)
    End Sub
#End Region

#Region "Defragment"
    Private Sub StButton6_Click(sender As Object, e As EventArgs) Handles StButton6.Click
        Form1.display(1)
        StButton118_Click(sender, e)
    End Sub
#End Region

#Region "Analyze"
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Dim drives As DriveInfo() = DriveInfo.GetDrives()
        Dim driveselected As Int16 = DriveListBox1.SelectedIndex
        ' Both sizes are divided by the same 1073741824, so the ratio is just free / total in
        ' percent, rounded into an Int16.
        Dim freePercent As Int16 = drives(driveselected).AvailableFreeSpace / 1073741824 / (drives(driveselected).TotalSize / 1073741824) * 100

        Dim g As Graphics = PictureBox2.CreateGraphics
        g.SmoothingMode = SmoothingMode.AntiAlias

        ' The full aqua disc is drawn again under the pink sweep on every tick, so the pink wedge
        ' grows one degree per tick clockwise from the top (270 degrees).
        g.FillPie(Brushes.Aqua, 0, 0, 105, 105, 0, 360)
        g.FillPie(Brushes.Pink, 0, 0, 105, 105, 270, pieSweep)
        pieSweep += 1
        ' lastSweep keeps the sweep so Timer5 can redraw the pie after pieSweep is reset to 0.
        lastSweep = pieSweep
        ' 100 - freePercent is the used share, and pieSweep * 100 / 360 turns the sweep into percent. With
        ' 25 free, the last sweep drawn is 270 degrees and pieSweep stops at 271.
        If 100 - freePercent < pieSweep * 100 / 360 Then
            Timer3.Enabled = False
            pieSweep = 0
        End If

        ' Graphics from CreateGraphics is not kept by the control, so a repaint wipes the pie;
        ' Timer5 draws it again from lastSweep.
        g.Dispose()
    End Sub
    Private Sub DriveListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DriveListBox1.SelectedIndexChanged

        Dim drives As DriveInfo() = DriveInfo.GetDrives()
        Dim driveselected As Int16 = DriveListBox1.SelectedIndex
        Dim totalGB, freeGB As Int16
        ' Sizes in whole GB are rounded into Int16 for the two labels.
        totalGB = drives(driveselected).TotalSize / 1073741824
        Label9.Text = "Total  :" & totalGB.ToString & " GB"

        freeGB = drives(driveselected).AvailableFreeSpace / 1073741824
        Label10.Text = "Free  :" & freeGB.ToString & " GB"

        ' Restarts the pie animation; pieSweep was reset to 0 if the last run finished, otherwise
        ' the sweep carries on from where it is.
        Timer3.Enabled = True
    End Sub
#End Region

#Region "Autocolorize"
    ''' <summary>
    ''' Sequential layout keeps the seven UInt32 fields in declaration order when the structure is
    ''' passed to the colorization call.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure DwmColorParams
        Dim ColorizationColor As UInt32
        Dim ColorizationAfterglow As UInt32
        Dim ColorizationColorBalance As UInt32
        Dim ColorizationAfterglowBalance As UInt32
        Dim ColorizationBlurBalance As UInt32
        Dim ColorizationGlassReflectionIntensity As UInt32
        Dim ColorizationOpaqueBlend As UInt32
    End Structure

    Private Sub TrackBar4_Scroll(sender As Object, e As EventArgs) Handles TrackBar4.Scroll
        custcolor.ColorizationColorBalance = TrackBar4.Value
        Dim temp As Int16
        ' Afterglow balance is the slider value less 6, floored at 0, and blur balance takes what
        ' is left of 100. A value of 50 gives afterglow 44 and blur 6; a value of 2 gives
        ' afterglow 0 and blur 98.
        temp = TrackBar4.Value - 6
        If temp < 0 Then temp = 0
        custcolor.ColorizationAfterglowBalance = temp
        temp = 100 - (temp + TrackBar4.Value)
        If temp < 0 Then temp = 0
        If temp > 100 Then temp = 100
        custcolor.ColorizationBlurBalance = temp
        DwmpSetColorizationParameters(custcolor, True)
        ' lastchange is the time Timer4 measures from; every slider handler stamps it.
        lastchange = Now
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The preview button always shows full alpha, while the value sent on uses TrackBar4 as
        ' its top byte.
        StButton10.BaseColor = Color.FromArgb(255, TrackBar1.Value, TrackBar2.Value, TrackBar3.Value)
        Dim temp As UInt32
        ' Packs the four slider values into 0xAARRGGBB, with TrackBar4 as the top byte. TrackBar4
        ' = 50, red 255, green 0, blue 0 gives ((50 * 256 + 255) * 256 + 0) * 256 + 0 = 855572480.
        temp = TrackBar4.Value
        temp = temp * 256 + TrackBar1.Value
        temp = temp * 256 + TrackBar2.Value
        temp = temp * 256 + TrackBar3.Value
        custcolor.ColorizationColor = temp
        custcolor.ColorizationAfterglow = temp
        DwmpSetColorizationParameters(custcolor, True)
        lastchange = Now
    End Sub

    Private Sub TrackBar3_Scroll(sender As Object, e As EventArgs) Handles TrackBar3.Scroll
        ' Same packing as the TrackBar1 handler, so any of the three colour sliders yields the
        ' same colour value.
        StButton10.BaseColor = Color.FromArgb(255, TrackBar1.Value, TrackBar2.Value, TrackBar3.Value)
        Dim temp As UInt32
        temp = TrackBar4.Value
        temp = temp * 256 + TrackBar1.Value
        temp = temp * 256 + TrackBar2.Value
        temp = temp * 256 + TrackBar3.Value
        custcolor.ColorizationColor = temp
        custcolor.ColorizationAfterglow = temp
        DwmpSetColorizationParameters(custcolor, True)
        lastchange = Now
    End Sub

    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll

        ' Same packing as the TrackBar1 handler.
        StButton10.BaseColor = Color.FromArgb(255, TrackBar1.Value, TrackBar2.Value, TrackBar3.Value)
        Dim temp As UInt32
        temp = TrackBar4.Value
        temp = temp * 256 + TrackBar1.Value
        temp = temp * 256 + TrackBar2.Value
        temp = temp * 256 + TrackBar3.Value
        custcolor.ColorizationColor = temp
        custcolor.ColorizationAfterglow = temp
        DwmpSetColorizationParameters(custcolor, True)
        lastchange = Now
    End Sub

    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ' Once more than 10 seconds pass since the last slider move, defcolor is applied again on
        ' every tick, not only once.
        If DateDiff(DateInterval.Second, lastchange, Now) > 10 Then
            DwmpSetColorizationParameters(defcolor, True)
        End If
    End Sub

    Private Sub StButton9_Click(sender As Object, e As EventArgs) Handles StButton9.Click
        ' DwmColorParams is a structure, so this stores a copy; later slider moves change
        ' custcolor but not the saved colours that Timer4 falls back to.
        defcolor = custcolor
    End Sub

#End Region

#Region "Performance"

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        Dim g As Graphics = PictureBox25.CreateGraphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim t As Int16  'Display the values retriieved
        ' Val reads the leading number of the stored text, and a missing value falls back to "0".
        t = Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Processor", "Usage", "0"))
        Label20.Text = Str(t) & " %"
        Label37.Text = "Current Usage :" & Str(t) & " %"
        ' The bar is 167 pixels wide at 100 percent, so 50 percent gives about 83.
        PictureBox55.Width = t / 100 * 167
        ' The same cut-offs of 30 and 70 pick the status image for the memory and disk gauges
        ' below.
        If t < 30 Then
            PictureBox10.Image = Form1.img(1)
        ElseIf t < 70 Then
            PictureBox10.Image = Form1.img(0)
        Else
            PictureBox10.Image = Form1.img(2)
        End If
        Dim i, avg As Int16
        ' Shifts the history one slot left so usageh(55) can take the newest sample; the loop
        ' reads usageh(i + 1) up to index 56, so usageh needs at least 57 slots.
        For i = 0 To 55
            usageh(i) = usageh(i + 1)
            avg += usageh(i)
        Next
        avg = avg / 55
        usageh(55) = t
        g.DrawImage(Form1.img(23), 0, 0)

        Dim x1, x2, y1, y2 As Int16
        For i = 0 To 55
            x1 = i * 5
            ' Samples sit 5 pixels apart, and usage maps onto a 130-pixel height with 0 at the
            ' bottom: 50 percent gives y = 65.
            y1 = 130 - usageh(i) * 130 / 100
            ' The line starts at the first sample.
            If i = 0 Then x2 = x1 : y2 = y1
            g.DrawLine(Pens.Aquamarine, x2, y2, x1, y1)
            x2 = x1
            y2 = y1
        Next

        g.Dispose()
        '''''''''''''''''''second
        Dim y As Long
        y = Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Memory", "Fram", "0"))
        ' Fram is the free share of Tram, and the used share is what remains: Fram 2048 with Tram
        ' 8192 gives 25 free, so 75 used.
        y = y * 100 / Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Memory", "Tram", "0"))
        y = 100 - y
        Label16.Text = Str(y) & " %"
        ' The vertical bar grows upward, since its bottom edge stays at 371 while its height is
        ' 1.55 pixels per percent.
        PictureBox5.Height = y * 1.55
        PictureBox5.Top = 371 - y * 1.55
        PictureBox12.Width = y / 100 * 167
        Label38.Text = "Current Usage :" & Str(y) & "%"
        If y < 30 Then
            PictureBox15.Image = Form1.img(1)
        ElseIf y < 70 Then
            PictureBox15.Image = Form1.img(0)
        Else
            PictureBox15.Image = Form1.img(2)
        End If
        ''''''''''''''''''''''''''''''''''third
        Dim fr, ft As Int16
        fr = Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Disk\Status", "CR", 0)
        ft = Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Disk\Status", "CW", 0)
        ' ft becomes the sum of the pair and fr stays the first value, both then turned from
        ' percent into degrees. With CR 20 and CW 30, pink covers 180 degrees and cyan is drawn
        ' over its first 72.
        ft = ft + fr
        fr = fr / 100 * 360
        ft = ft / 100 * 360
        Dim total As Int16
        ' total starts at the Int16 default of 0 and adds each pie's combined sweep in degrees.
        total = total + ft
        g = PictureBox16.CreateGraphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.FillPie(Brushes.Violet, 0, 0, 58, 58, 0, 360)
        g.FillPie(Brushes.Pink, 0, 0, 58, 58, 270, ft)
        g.FillPie(Brushes.Cyan, 0, 0, 58, 58, 270, fr)

        g.Dispose()
        fr = Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Disk\Status", "DR", 0)
        ft = Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Disk\Status", "DW", 0)
        ' Same sweep calculation for the DR and DW pair.
        ft = ft + fr
        fr = fr / 100 * 360
        ft = ft / 100 * 360
        total = total + ft
        g = PictureBox17.CreateGraphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.FillPie(Brushes.Violet, 0, 0, 58, 58, 0, 360)
        g.FillPie(Brushes.Pink, 0, 0, 58, 58, 270, ft)
        g.FillPie(Brushes.Cyan, 0, 0, 58, 58, 270, fr)

        g.Dispose()
        fr = Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Disk\Status", "ER", 0)
        ft = Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Disk\Status", "EW", 0)
        ' Same sweep calculation for the ER and EW pair.
        ft = ft + fr
        fr = fr / 100 * 360
        ft = ft / 100 * 360
        total = total + ft
        g = PictureBox18.CreateGraphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.FillPie(Brushes.Violet, 0, 0, 58, 58, 0, 360)
        g.FillPie(Brushes.Pink, 0, 0, 58, 58, 270, ft)
        g.FillPie(Brushes.Cyan, 0, 0, 58, 58, 270, fr)

        g.Dispose()
        ' total holds degrees of the three pies; the cut-offs below are percent.
        y = total / 3 * 100 / 360
        If y < 30 Then
            PictureBox19.Image = Form1.img(1)
        ElseIf y < 70 Then
            PictureBox19.Image = Form1.img(0)
        Else
            PictureBox19.Image = Form1.img(2)
        End If
        '''''''''''''''''''''''''''''''''''fourth
        Dim g3 As Graphics
        g3 = PictureBox2.CreateGraphics
        g3.SmoothingMode = SmoothingMode.AntiAlias


        g3.FillPie(Brushes.Aqua, 0, 0, 105, 105, 0, 360)
        ' Redraws the drive pie at its last sweep, so it shows again after a repaint wipes it.
        g3.FillPie(Brushes.Pink, 0, 0, 105, 105, 270, lastSweep)
        g3.Dispose()
    End Sub
#End Region

#Region "Clean Registry"
    Private Sub StButton7_Click(sender As Object, e As EventArgs) Handles StButton7.Click
        Form1.display(2)
        StButton118_Click(sender, e)
    End Sub

#End Region

#Region "Control Panel"
    Private Sub StButton8_Click(sender As Object, e As EventArgs) Handles StButton8.Click
        Form1.display(3)
        StButton118_Click(sender, e)
    End Sub
#End Region

#Region "Switch Theme"
    Private Sub ComboBox12_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox12.SelectedIndexChanged
        ' Each new selection loads that theme by its item text at once.
        loadtheme(ComboBox12.SelectedItem.ToString)
    End Sub

    Private Sub StButton11_Click(sender As Object, e As EventArgs) Handles StButton11.Click
        ' Unlike the other tiles, this one leaves the form open after handing the theme name to
        ' Form1.
        Form1.themenames = ComboBox12.SelectedItem
        Form1.display(4)
    End Sub

#End Region

#Region "Registry Clean"
    Private Sub StButton12_Click(sender As Object, e As EventArgs) Handles StButton12.Click
        ' Form2's mode is set before Show.
        Form2.mode = 8
        Form2.Show()
    End Sub
#End Region

#Region "Aero"
    Private Sub StButton13_Click(sender As Object, e As EventArgs) Handles StButton13.Click
        Form2.mode = 6
        Form2.Show()
    End Sub
#End Region

#Region "Windows Def"
    Private Sub StButton14_Click(sender As Object, e As EventArgs) Handles StButton14.Click
        Form2.mode = 7
        Form2.Show()
    End Sub
#End Region

#Region "RAM boost"
    Private Sub StButton15_Click(sender As Object, e As EventArgs) Handles StButton15.Click
        ' Each level button writes the level as a DWORD and Done as the string "False" under
        ' HKEY_LOCAL_MACHINE; without write rights to that key SetValue throws.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Memory\RAMBoost", "Level", 1, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Memory\RAMBoost", "Done", "False")
    End Sub

    Private Sub StButton16_Click(sender As Object, e As EventArgs) Handles StButton16.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Memory\RAMBoost", "Level", 2, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Memory\RAMBoost", "Done", "False")
    End Sub

    Private Sub StButton17_Click(sender As Object, e As EventArgs) Handles StButton17.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Memory\RAMBoost", "Level", 3, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Memory\RAMBoost", "Done", "False")
    End Sub

#End Region

#Region "Search Files"

    ''' <summary>
    ''' DIRC must have a slot for every drive. While a search is still running the button starts
    ''' no second one.
    ''' </summary>
    Private Sub StButton18_Click(sender As Object, e As EventArgs) Handles StButton18.Click
        If BackgroundWorker1.IsBusy Then Exit Sub
        DIRCP = 0
        ListView3.Items.Clear()
        Dim i As Int16
        For i = 0 To FileIO.FileSystem.Drives.Count - 1
            DIRC(DIRCP) = FileIO.FileSystem.Drives(i).Name

            DIRCP += 1
        Next
        BackgroundWorker1.RunWorkerAsync()
        ' RunWorkerCompleted is raised on this UI thread, so it cannot run before this handler
        ' returns; t9state is always 3 first and then 4, even for a search that ends at once.
        t9state = 3
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim i As Int16

        ' DIRC slots 0 to DIRCP - 1 hold the drive roots, each searched in turn.
        For i = 1 To DIRCP
            listfiles(DIRC(i - 1))
        Next
    End Sub
    ''' <summary>
    ''' Searches depth-first, subfolders before this folder's files. Folders that cannot be listed,
    ''' and linked folders, are passed over silently. A failed GetDirectories still lets the files of
    ''' that folder be tried.
    ''' </summary>
    Private Sub listfiles(dirs As String)
        Try
            For Each foundDirectory As String _
             In My.Computer.FileSystem.GetDirectories(dirs, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly)
                ' Passing over reparse points keeps the recursion from following junctions that
                ' lead back up the tree.
                If (File.GetAttributes(foundDirectory) And FileAttributes.ReparsePoint) = 0 Then listfiles(foundDirectory)
            Next
        Catch ex As Exception

        End Try
        '''''''''''''''''''''''files
        Try
            For Each foundfile As String In My.Computer.FileSystem.GetFiles(dirs, _
                           Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*")
                ADDSUBDIR(foundfile)
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ADDSUBDIR(fileName As String)
        Dim score As Int16
        score = compare(fileName, TextBox1.Text)
        ' A file is listed only when at least 90 percent of the query's prefix appears in its
        ' path. For a 10-letter query, 9 letters give 90 and pass; for a 7-letter one, 6 letters
        ' give 86 and fail.
        If score > 89 Then
            Dim info As FileInfo = My.Computer.FileSystem.GetFileInfo(fileName)
            Dim sizeKB As Long
            ' Dividing by 1024 gives a Double that rounds into the Long, so 1536 bytes give 2 KB.
            sizeKB = info.Length / 1024

            ' The line is score, path, size in KB and last write time, each followed by a bar,
            ' which no Windows path holds, because splits drops the final character of whatever
            ' field it returns.
            bw1.Items.Add(Str(score) & "|" & fileName & "|" & Str(sizeKB) & "|" & info.LastWriteTime.ToString & "|")
        End If
    End Sub
    ''' <summary>
    ''' Scores, case-insensitively, the longest prefix of query found anywhere in text, as a percentage
    ''' of query's length. With "REPORT.TXT" and "PORT" it gives 100; with "PORX" it gives 75. An empty
    ''' query, or a query longer than text, scores 0.
    ''' </summary>
    Function compare(text As String, query As String) As Int16
        text = UCase(text)
        query = UCase(query)
        compare = 0
        ' i runs only over the start positions where the full query would fit: a 10-letter text
        ' and a 4-letter query give positions 1 to 7.
        For i = 1 To (Len(text) + 1) - Len(query)
            For p = 1 To Len(query)
                If Mid(text, i, p) = Strings.Left(query, p) Then
                    If compare < p / Len(query) * 100 Then
                        ' The Double ratio is rounded into the Int16 result, so 2 of 3 letters
                        ' give 67.
                        compare = p / Len(query) * 100
                    End If
                End If
            Next
        Next
    End Function
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' DIRCP goes back to 0 so no drive list is left for a later run; StButton18 fills it
        ' again.
        DIRCP = 0
        ' State 4 tells Timer9 to move the last rows and then go idle.
        t9state = 4

    End Sub

    ''' <summary>
    ''' Returns the zero-based field index of a bar-separated line. Each field is collected with
    ''' its closing bar, which the last step drops, so every field, the last included, must end in
    ''' a bar. If index names no field, Strings.Left gets length -1 and throws.
    ''' </summary>
    Private Function splits(s As String, index As Int16) As String
        Dim c As Char
        splits = ""
        Dim i As Int16
        For Each c In s
            If i = index Then splits += c
            If c = "|" Then
                i += 1
            End If
        Next
        ' "a|b|" with index 1 collects "b|", and this step leaves "b".
        splits = Strings.Left(splits, Len(splits) - 1)
    End Function
    Private Sub Timer9_Tick(sender As Object, e As EventArgs) Handles Timer9.Tick
        If t9state = 3 Then
            Dim i As Int16
            ' Only the rows copied here leave bw1; rows that the search adds meanwhile wait for
            ' the next tick.
            Dim copied As Int16 = bw1.Items.Count
            For i = 0 To copied - 1
                Dim record As String
                record = bw1.Items(i).ToString
                ' The row's columns follow the queued line: score, path, size and time. Str gives
                ' positive numbers a leading space, so the score shows as " 100".
                Dim row As ListViewItem = ListView3.Items.Add(splits(record, 0))
                row.SubItems.Add(splits(record, 1))
                row.SubItems.Add(splits(record, 2))
                row.SubItems.Add(splits(record, 3))
                row = Nothing
            Next
            ' Rows are removed from the end back to the start so the lower indices stay valid, and
            ' rows added after the copy are kept.
            For i = copied - 1 To 0 Step -1
                bw1.Items.RemoveAt(i)
            Next
        End If

        If t9state = 4 Then
            Dim i As Int16
            For i = 0 To bw1.Items.Count - 1
                Dim record As String
                record = bw1.Items(i).ToString
                Dim row As ListViewItem = ListView3.Items.Add(splits(record, 0))
                row.SubItems.Add(splits(record, 1))
                row.SubItems.Add(splits(record, 2))
                row.SubItems.Add(splits(record, 3))
                row = Nothing
            Next
            ' Clearing bw1 and moving to state 0 means later ticks do nothing until the next
            ' search.
            bw1.Items.Clear()
            t9state = 0
        End If
    End Sub
#End Region

#Region "MInClose"
    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub StButton19_Click(sender As Object, e As EventArgs) Handles StButton19.Click
        End
    End Sub

    Private Sub StButton20_Click(sender As Object, e As EventArgs) Handles StButton20.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region

#Region "Update"
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        ' Pointing at this box stops both slide timers, so the panel halts until the next mouse
        ' move over the form starts one again.
        Timer1.Enabled = False
        Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' Cycles frame through 1, 2, 3 and back to 0. Each step gives one box img(3), img(4) or img(5),
    ''' and the others show img(0), img(1) or img(2).
    ''' </summary>
    Private Sub Timer6_Tick(sender As Object, e As EventArgs) Handles Timer6.Tick
        frame += 1
        If frame = 1 Then
            PictureBox8.Image = Form1.img(3)
            PictureBox7.Image = Form1.img(1)
            PictureBox6.Image = Form1.img(2)
        End If
        If frame = 2 Then
            PictureBox8.Image = Form1.img(0)
            PictureBox7.Image = Form1.img(4)
            PictureBox6.Image = Form1.img(2)
        End If
        If frame = 3 Then
            PictureBox8.Image = Form1.img(0)
            PictureBox7.Image = Form1.img(1)
            PictureBox6.Image = Form1.img(5)
            ' Resetting to 0 here makes the next tick step to frame 1 again.
            frame = 0
        End If
    End Sub
    Private Sub StButton3_Click(sender As Object, e As EventArgs) Handles StButton3.Click
        ' Hands option 7 to Form1 and then closes this form the same way as the other tiles.
        Form1.display(7)
        StButton118_Click(sender, e)
    End Sub

#End Region

End Class
