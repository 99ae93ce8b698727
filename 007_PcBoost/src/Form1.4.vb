' Drives several pages of a system-tuning window. It polls the registry for memory and disk
' figures and draws them as bars, a pie and scrolling graphs. It saves page settings to registry
' keys under regDir. ADDSUBDIR filters files and queues bar-separated records in bw1, which Timer9
' moves into ListView3. Defragmentation is handed to DefragAll.exe, and both sides talk through
' the Disk\defrag values exestatus, exeper and exemsg, which Timer10 polls until status 3 or 4;
' the cleaner runs on BackgroundWorker1. The graphs are drawn straight onto picture boxes with
' CreateGraphics and redrawn on each tick.
Imports Microsoft.Win32
Imports System.IO
Imports System.Security.Permissions
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does no work beyond switching itself off once active is no longer 3.
    ''' </summary>
    Private Sub Timer5_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        If (active <> 3) Then
            Timer5.Enabled = False
        End If
    End Sub
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If (active = 3) Then
            ' Everything below is drawn only while active is 3, and the graphics object is
            ' disposed at the end of the tick.
            Dim graphic As Graphics = PictureBox36.CreateGraphics()
            graphic.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim usedPercent As Long
            ' Val turns the registry text into a number. The free figure becomes a used
            ' percentage: with Fvmemory 1024 and Tvmemory 4096, 1024 * 100 / 4096 = 25 free, so 75
            ' % used.
            usedPercent = Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory", "Fvmemory", a))
            ' The total must be nonzero, since dividing by zero gives infinity or NaN, which
            ' cannot be stored in a Long.
            usedPercent = usedPercent * 100 / Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory", "Tvmemory", a))
            usedPercent = 100 - usedPercent
            Label28.Text = Str(usedPercent) & " %"
            ' The bar is 460 pixels wide at 100 %, so 75 % gives 75 * 460 / 100 = 345.
            PictureBox33.Width = (usedPercent * 460) / 100
            usedPercent = Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory", "Fram", a))
            usedPercent = usedPercent * 100 / Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory", "Tram", a))
            usedPercent = 100 - usedPercent
            Label31.Text = Str(usedPercent) & " %"
            PictureBox39.Width = (usedPercent * 460) / 100
            Dim avg As Short
            Dim i As Short
            Dim lastx As Short
            Dim lasty As Short
            ' Shifts the history one slot left, dropping the oldest sample, and sums the shifted
            ' values for the average shown in Label37.
            For i = 0 To 48
                usagehm(i) = usagehm(i + 1)
                avg = avg + usagehm(i)
            Next
            ' The division gives a Double, which is rounded when stored in the Short avg.
            avg = avg / 48
            Label37.Text = Str(avg) & " %"
            ' usedPercent holds the physical memory percentage at this point (Fram/Tram), so the history
            ' graph charts RAM, not virtual memory.
            usagehm(48) = usedPercent

            ' img(23) is drawn first as the background, so each tick starts from the same picture.
            graphic.DrawImage(img(23), 0, 0)

            ' Plots the samples as a polyline with points 10 pixels apart over a 77-pixel high
            ' area: 100 % maps to y = 0 at the top and 0 % to y = 77 at the bottom.
            For i = 0 To 48
                Dim x1, y1 As Short
                x1 = i * 10
                y1 = 77 - ((usagehm(i) * 77) / 100)
                ' The line starts at the first sample.
                If i = 0 Then lastx = x1 : lasty = y1
                graphic.DrawLine(Drawing.Pens.Aquamarine, lastx, lasty, x1, y1)
                lastx = x1
                lasty = y1
            Next

            graphic.Dispose()
            If (active <> 2) Then
                Timer2.Enabled = False
            End If
        End If
    End Sub
    Private Sub StButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton29.Click
        Form4.Label1.Text = "Maximum working set determines the maximum private memory usage of a process.If you reduce this Physical memory usage of that process will be reduces"
        Form4.Label1.Top = 53
        Form4.Label1.Left = 12
        Form4.Show()
    End Sub
    ''' <summary>
    ''' pcur is set before Form5 is shown, and StButton31 does the same with minram. The values
    ''' match the key names that StButton30 and StButton33 save under.
    ''' </summary>
    Private Sub StButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton28.Click
        pcur = "maxram"
        Form5.Show()
    End Sub
    Private Sub StButton31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton31.Click
        pcur = "minram"
        Form5.Show()
    End Sub
    Private Sub StButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton30.Click
        ' Registry.SetValue stores the Decimal from NumericUpDown11 as a string value, because it
        ' is not an Integer. The check boxes are stored as the text True or False.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\maxram", "Value", NumericUpDown11.Value)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\maxram", "Enable", CheckBox60.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\maxram", "Egame", CheckBox59.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\maxram", "Notify", CheckBox58.Checked.ToString)
    End Sub
    Private Sub StButton33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton33.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\minram", "Value", NumericUpDown12.Value)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\minram", "Enable", CheckBox63.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\minram", "Egame", CheckBox62.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\minram", "Notify", CheckBox61.Checked.ToString)
    End Sub
    Private Sub StButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton32.Click
        Form4.Label1.Text = "Minimum working set determines the minimum private memory usage of a process.If you reduce this Physical memory usage of that process will be reduces"
        Form4.Label1.Top = 53
        Form4.Label1.Left = 12
        Form4.Show()
    End Sub
    ''' <summary>
    ''' Animates the disk pie one degree per tick, starting from 270 (the top). It stops once the
    ''' swept share passes the used percentage. With freespace = 40, it stops when pieSweep reaches 217,
    ''' which is just over 60 %. pieSweep is then reset so the next run starts from zero.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        Dim graphic As Graphics = PictureBox42.CreateGraphics()
        graphic.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' The full circle is repainted before the sector, so each tick redraws the pie from
        ' scratch.
        graphic.FillPie(Brushes.Aqua, 0, 0, 150, 150, 0, 360)
        graphic.FillPie(Brushes.Pink, 0, 0, 150, 150, 270, pieSweep)
        pieSweep = pieSweep + 1
        If (100 - freespace < ((pieSweep * 100) / 360)) Then
            Timer7.Enabled = False
            pieSweep = 0
        End If
        graphic.Dispose()
    End Sub
    Private Sub DriveListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DriveListBox1.SelectedIndexChanged
        loaddisk()
    End Sub
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        Dim graphic As Graphics = PictureBox43.CreateGraphics()
        graphic.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Dim index As Short
        Dim hi As Integer
        Dim wd As Integer
        Dim disk_letter As String
        hi = PictureBox43.Height
        wd = PictureBox43.Width
        Dim i As Short
        Dim rea As Integer
        Dim writ As Integer
        ' Each polygon has 150 sample points plus two corners, index 150 at the bottom right and
        ' 151 at the bottom left, which close the shape along the base.
        Dim poly1(151) As Point
        Dim poly2(151) As Point
        index = DriveListBox1.SelectedIndex
        ' The history of every listed drive advances on each tick, not just the selected one, so
        ' switching drives shows a current graph. Each drive's row keeps 150 samples, oldest at 0
        ' and newest at 149, and a missing registry value counts as 0.
        For i = 0 To DriveListBox1.Items.Count - 1
            disk_letter = Microsoft.VisualBasic.Left(DriveListBox1.Items(i).ToString, 1)
            rea = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\Status", disk_letter & "R", 0)
            writ = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\Status", disk_letter & "W", 0)
            Dim j As Short
            For j = 0 To 148
                read(i, j) = read(i, j + 1)
                write(i, j) = write(i, j + 1)
            Next
            read(i, 149) = rea
            write(i, 149) = writ
        Next
        ' Only the selected drive is drawn, and only while active is 4.
        If (active = 4) Then
            Label56.Text = "Read :" & Str(read(index, 149)) & "%"
            Label59.Text = "Write :" & Str(write(index, 149)) & "%"
            graphic.DrawImage(img(23), 0, 0)
            Dim ls As Short
            For ls = 0 To 149
                ' X spreads the samples over the width, so with wd = 300 the samples are 2 pixels
                ' apart.
                poly1(ls).X = ls * (wd / 150)
                poly1(ls).Y = hi - (hi / 100) * write(index, ls)
            Next

            For ls = 0 To 149
                poly2(ls).X = ls * (wd / 150)
                ' The read area is stacked on top of the write area. With hi = 100, write 20 and
                ' read 30, the write outline is at y = 80 and the stacked outline at y = 50, so
                ' the cyan band between them shows the read share.
                poly2(ls).Y = hi - (hi / 100) * (read(index, ls) + write(index, ls))
            Next
            poly1(151).X = 0
            poly1(151).Y = hi
            poly1(150).X = wd
            poly1(150).Y = hi

            poly2(151).X = 0
            poly2(151).Y = hi
            poly2(150).X = wd
            poly2(150).Y = hi

            ' Cyan is filled first and pink second, so the pink write area covers the lower part
            ' of the stacked shape.
            graphic.FillPolygon(Brushes.Cyan, poly2)
            graphic.FillPolygon(Brushes.Pink, poly1)
        End If
        graphic.Dispose()

    End Sub
    Private Sub StButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton37.Click
        ' The path is cleared first because the dialog result is not checked, so a cancelled
        ' dialog leaves the path empty and nothing is added.
        FolderBrowserDialog1.SelectedPath = ""
        FolderBrowserDialog1.ShowDialog()
        Dim loc As String
        loc = FolderBrowserDialog1.SelectedPath
        If (loc <> "") Then
            ListView4.Items.Add(loc)
        End If
    End Sub
    ''' <summary>
    ''' Queues a file in bw1 only if it passes every active filter. Each test has the form Not
    ''' checked Or condition, so a filter whose control is unchecked lets every file through.
    ''' </summary>
    Private Sub ADDSUBDIR(ByVal fileName As String)

        Dim score As Short
        score = compare(fileName, TextBox2.Text)
        ' The name match score must be 90 or more.
        If (score > 89) Then
            Dim nfi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(fileName)
            '  code for check the file size
            If (Not (CheckBox70.Checked)) Or ((nfi.Length > NumericUpDown13.Value * sizeUnit) And nfi.Length < (NumericUpDown14.Value * sizeUnit)) Then

                ' Unlike the size test, both date bounds are inclusive.
                If (Not (CheckBox69.Checked)) Or ((nfi.LastWriteTime >= DateTimePicker1.Value) And (nfi.LastWriteTime <= DateTimePicker2.Value)) Then

                    Dim tstr As String 'check the file type
                    ' The type is taken from the last three characters of the path, in lower
                    ' case, as Windows names ignore letter case.
                    tstr = LCase(Microsoft.VisualBasic.Right(fileName, 3))

                    ' Each type filter narrows the results only when its radio button is checked;
                    ' with none checked, every extension passes.
                    If (Not (RadioButton16.Checked)) Or (tstr = "doc" Or tstr = "pts" Or tstr = "txt" Or tstr = "pdf" Or tstr = "psd" Or tstr = "dat") Then

                        If (Not (RadioButton15.Checked)) Or (tstr = "mp4" Or tstr = "mov" Or tstr = "dat" Or tstr = "mov" Or tstr = "avi" Or tstr = "mki") Then

                            If (Not (RadioButton14.Checked)) Or (tstr = "mp3" Or tstr = "wav") Then

                                If (Not (RadioButton13.Checked)) Or (tstr = "jpg" Or tstr = "png" Or tstr = "bmp" Or tstr = "psd" Or tstr = "gif" Or tstr = "tif") Then

                                    If (Not (RadioButton12.Checked)) Or (tstr = "exe") Then
                                        Dim sizeKB As Long
                                        ' The division gives a Double, which is rounded into the
                                        ' Long, so 1536 bytes becomes 1.5 and is stored as 2.
                                        sizeKB = nfi.Length / 1024

                                        ' Each record is "score|path|size|date|" with a trailing
                                        ' bar, which no Windows path holds. splits depends on that
                                        ' trailing bar to cut out each field.
                                        bw1.Items.Add(Str(score) + "|" + fileName + "|" + Str(sizeKB) + "|" + nfi.LastWriteTime.ToString + "|")
                                    End If
                                End If
                            End If
                        End If

                    End If

                End If
            End If
        End If
    End Sub
    Private Sub StButton36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton36.Click

        ' A failed read demand is caught and ignored, so the search goes ahead either way.
        Dim p As New FileIOPermission(PermissionState.None)
        p.AllFiles = FileIOPermissionAccess.Read
        Try
            p.Demand()
        Catch ex As System.Security.SecurityException
        End Try

        ' Nothing starts if no folder is listed or a search is already running.
        If (ListView4.Items.Count = 0) Or BackgroundWorker2.IsBusy Then Exit Sub

        Label65.Text = "Initialising...."
        GroupBox33.Visible = False
        ListView3.Items.Clear()

        DIRCP = 0
        Dim i As Short
        ' The folder paths are copied into DIRC, with DIRCP counting them, before the worker
        ' starts.
        For i = 0 To ListView4.Items.Count - 1
            DIRC(DIRCP) = ListView4.Items(i).SubItems(0).Text
            DIRCP = DIRCP + 1
        Next
        BackgroundWorker2.RunWorkerAsync()
        ' Setting t9state to 3 lets Timer9 start moving queued results into ListView3.
        t9state = 3
    End Sub
    Private Sub TextBox2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        ' GroupBox33 opens when the search box gets focus; starting a search hides it again.
        GroupBox33.Visible = True
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
    End Sub
    Private Sub StButton35_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton35.Click
        GroupBox33.Visible = Not (GroupBox33.Visible)
    End Sub
    ''' <summary>
    ''' Returns the field at the zero-based index of a bar-separated record. The collected text
    ''' includes the closing bar, which Left removes. For example, splits("95|C:\a.txt|2|", 1)
    ''' returns "C:\a.txt". The field must exist and end with a bar; otherwise Len(rstr) - 1 is -1
    ''' and Left raises an error.
    ''' </summary>
    Private Function splits(ByVal s As String, ByVal index As Short) As String
        Dim ch As Char
        Dim rstr As String = ""
        Dim i As Short
        ' Scanning does not stop once the field is collected, so each call reads the whole record,
        ' and Timer9 makes four calls for each record.
        For Each ch In s
            If (i = index) Then
                rstr = rstr + ch
            End If
            If (ch = "|") Then
                i = i + 1
            End If

        Next
        Return Microsoft.VisualBasic.Left(rstr, Len(rstr) - 1)
    End Function
    Private Sub Timer9_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick

        Dim record As String
        Dim i As Short
        ' State 3 moves each batch of results while the search runs. State 4 does a last move,
        ' shows the final count and returns to 0. The rows of each batch leave bw1 once moved, so
        ' no row is added twice, and rows that the search adds meanwhile wait for the next tick.
        If (t9state = 3) Then
            Label65.Text = "Searching .." & Str(ListView3.Items.Count) + " Files found so far...."
            Dim copied As Short = bw1.Items.Count
            For i = 0 To copied - 1
                record = bw1.Items(i).ToString
                ' The columns are score, path, size in KB and date, in record order.
                With ListView3.Items.Add(splits(record, 0))
                    .SubItems.Add(splits(record, 1))
                    .SubItems.Add(splits(record, 2))
                    .SubItems.Add(splits(record, 3))
                End With
            Next
            ' Removal runs from the last moved row downward, so the indexes of the rows still to
            ' be removed do not shift.
            For i = copied - 1 To 0 Step -1
                bw1.Items.RemoveAt(i)
            Next
        End If
        If (t9state = 4) Then
            Label65.Text = "Searching .." & Str(ListView3.Items.Count) + " Files found so far...."
            For i = 0 To bw1.Items.Count - 1
                record = bw1.Items(i).ToString

                With ListView3.Items.Add(splits(record, 0))
                    .SubItems.Add(splits(record, 1))
                    .SubItems.Add(splits(record, 2))
                    .SubItems.Add(splits(record, 3))
                End With

            Next
            bw1.Items.Clear()
            Label65.Text = "Search complete " + Str(ListView3.Items.Count) + " Files found"
            t9state = 0
        End If
    End Sub
    Private Sub CheckBox70_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox70.CheckedChanged
        ' The size limits can be edited only while the size filter used by ADDSUBDIR is switched
        ' on.
        NumericUpDown13.Enabled = (CheckBox70.Checked)
        NumericUpDown14.Enabled = (CheckBox70.Checked)
    End Sub
    Private Sub CheckBox69_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox69.CheckedChanged
        ' The date limits can be edited only while the date filter used by ADDSUBDIR is switched
        ' on.
        DateTimePicker1.Enabled = (CheckBox69.Checked)
        DateTimePicker2.Enabled = (CheckBox69.Checked)
    End Sub
    ''' <summary>
    ''' Cycles the size unit through KB, MB, GB and bytes. Any other sizeUnit value resets the unit to
    ''' KB.
    ''' </summary>
    Private Sub Label62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62.Click
        If (sizeUnit = 1024) Then
            sizeUnit = 1024 * 1024
            Label62.Text = "MB"
        ElseIf (sizeUnit = (1024 * 1024)) Then
            sizeUnit = 1024 * 1024 * 1024
            Label62.Text = "GB"
        ElseIf (sizeUnit = (1024 * 1024 * 1024)) Then
            sizeUnit = 1
            Label62.Text = "B"
        Else
            sizeUnit = 1024
            Label62.Text = "KB"
        End If
    End Sub

    Private Sub ListView3_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView3.ColumnClick
        ' Sort orders the rows by the ListView's current Sorting setting and any
        ' ListViewItemSorter set on it.
        ListView3.Sort()
    End Sub
    Private Sub StButton39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton39.Click
        ' dmode 0 means no run is in progress, so the click starts one; otherwise it asks the
        ' running one to stop.
        If (dmode = 0) Then
            setper(0)
            StButton39.ButtonText = "Stop Defragementaion"
            dmode = 1
            ListBox4.Items.Clear()
            Dim driveL As String
            ' The drive is cut to its letter and colon, then upper-cased, so a Drive value
            ' starting with c: is stored as C:\.
            driveL = Microsoft.VisualBasic.Left(DriveListBox4.Drive.ToString, 2)
            driveL = UCase(driveL) & "\"
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "exedrive", driveL)
            ' exestatus 1 and exeper 0 are written before the program starts, so the first Timer10
            ' tick sees the starting state rather than a value left from an earlier run.
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "exestatus", 1)
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "exeper", 0)
            ' Process.Start returns without waiting, and progress comes back only through the
            ' registry values that Timer10 polls.
            Process.Start(installDirectory & "Components\DefragAll.exe")
            t10 = 0
            Timer10.Enabled = True
        Else
            StButton39.ButtonText = "Start Defragementaion"
            ' exestatus 4 is the code Timer10 reports as aborted, so the next tick logs the abort
            ' and switches the timer off.
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "exestatus", 4)
            dmode = 0
        End If
    End Sub
    Private Sub setper(ByVal per As Short)
        ' Shows progress in three places: the taskbar button through TaskbarManager, the label and
        ' the bar width. With PictureBox48 402 pixels wide, each percent is 4 pixels, so 50 %
        ' gives 200.
        TaskbarManager.Instance.SetProgressValue(per, 100, Me.Handle)
        Label71.Text = Str(per) & " %"
        PictureBox47.Width = per * ((PictureBox48.Width - 2) / 100)
    End Sub
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        Dim status As Long
        ' Status 1 means starting, 2 running, 3 finished and 4 aborted; any other value only
        ' updates the progress.
        status = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "exestatus", 1)
        If (status = 1) Then
            ' A line is added on every tick while the status stays 1 or 2, so the log grows each
            ' tick.
            ListBox4.Items.Add("Please wait Defragmentation process is beging started.........")
            setper(0)
        ElseIf (status = 2) Then
            ListBox4.Items.Add(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "exemsg", "Defragmentation process is started"))
            Dim secx As Short
            ' The elapsed seconds are half the tick count: t10 = 9 gives 4.5, which rounds to 4 in
            ' the Short.
            secx = t10 / 2
            Label70.Text = "Eclipsed time:" & Str(secx) & " sec"
        ElseIf (status = 3) Then
            ListBox4.Items.Add("Defragmentation process successfully completed")
            t10 = 0
            StButton39.ButtonText = "Start Defragmentation"
            dmode = 0
            Timer10.Enabled = False
        ElseIf (status = 4) Then
            ListBox4.Items.Add("Defragmentation process aborted !")
            t10 = 0
            StButton39.ButtonText = "Start Defragmentation"
            dmode = 0
            Timer10.Enabled = False
        End If
        ' exeper is read after the status branch on every tick, including the last one.
        status = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "exeper", 0)
        setper(status)
        t10 = t10 + 1
        ' Selecting the last item keeps the newest line in view.
        ListBox4.SelectedIndex = (ListBox4.Items.Count - 1)
    End Sub
    Private Sub StButton40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton40.Click
        ' Drive list indexes, not letters, are stored for drive1 and drive2, so the saved values
        ' depend on the order of the drive lists. Booleans and Decimals are stored as strings.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "drive1", DriveListBox2.SelectedIndex)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "drive2", DriveListBox3.SelectedIndex)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "delay", NumericUpDown15.Value)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "senable", CheckBox64.Checked)
    End Sub
    Private Sub StButton41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton41.Click
        ' These settings live under the key path spelled clener\shedule, and any code that reads
        ' them must use the same spelling.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\shedule", "enable", CheckBox65.Checked)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\shedule", "inform", CheckBox66.Checked)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\shedule", "delay", NumericUpDown16.Value)
    End Sub
    Private Sub StButton46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton46.Click
        ' Panel1, Panel2 and Panel5 are pages shown one at a time at the same place. StButton47
        ' moves on to Panel5 and starts the clean, and StButton51 returns to Panel1.
        Panel1.Visible = False
        Panel2.Visible = True
        Panel2.Top = 10
        Panel2.Left = 17
    End Sub
    Private Sub StButton47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton47.Click

        Panel2.Visible = False
        Panel5.Visible = True
        Panel5.Top = 10
        Panel5.Left = 17
        ' RunWorkerAsync throws if BackgroundWorker1 is still busy from an earlier run.
        BackgroundWorker1.RunWorkerAsync()

    End Sub
    Private Sub StButton51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton51.Click
        Panel5.Visible = False
        Panel1.Visible = True
        Panel1.Top = 10
        Panel1.Left = 17
        ' Clearing the log and the progress leaves the page ready for the next clean.
        ListBox3.Items.Clear()
        Label80.Text = "0 %"
        PictureBox55.Width = 0
    End Sub

    Private Sub setper1(ByVal per As Short)
        TaskbarManager.Instance.SetProgressValue(per, 100, Me.Handle)
        Label80.Text = Str(per) & " %"
        ' The width scales with PictureBox56, so 100 % fills its full width.
        PictureBox55.Width = per * (PictureBox56.Width / 100)
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' WorkerReportsProgress is set before the first ReportProgress call, which would throw
        ' otherwise.
        BackgroundWorker1.WorkerReportsProgress = True

        ' The three programs are started without waiting for them to finish.
        Process.Start(installDirectory & "Components\Clean1.exe")
        Process.Start(installDirectory & "Components\Clean2.exe")
        Process.Start(installDirectory & "Components\Clean3.exe")
        BackgroundWorker1.ReportProgress(1)
        Dim maxcount As String
        Dim frsize As Long
        Dim tsize As Long
        ' count and the item N values list the folders to empty. A count of 3 reads item 0, item 1
        ' and item 2, and each missing item falls back to :\temp.
        maxcount = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\list", "count", 0)
        If (CheckBox76.Checked = True) Then  ' Deleting temp folder
            bw.Items.Add("DELETING TEMPORORY FOLDERS")
            Dim dir_current As String
            Dim direct As DirectoryInfo
            Dim i As Short
            Dim temp As Short
            For i = 0 To maxcount - 1
                dir_current = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\list", "item " & i.ToString.Trim, ":\temp")
                direct = My.Computer.FileSystem.GetDirectoryInfo(dir_current)
                ' tsize adds each folder's size as measured before deldir runs, so the final total
                ' also counts files that deldir leaves in place.
                frsize = GetDirectorySize(direct)
                tsize = tsize + frsize
                ' The size is shown in whole MB, so 3145728 bytes shows as 3.
                temp = Str(frsize / (1024 * 1024))
                bw.Items.Add("DELETING TEMPORORY FOLDER [" & temp.ToString & "]")
                deldir(dir_current)
                ' Progress within the folder list stays below 40, the step reported after it.
                If (i < 39) Then
                    BackgroundWorker1.ReportProgress(i)
                End If
            Next
        End If

        ' The fixed steps 40, 50, 60, 80 and 100 are reported after each section whether or not it
        ' ran.
        BackgroundWorker1.ReportProgress(40)

        If (CheckBox77.Checked = True) Then
            Dim dir_current As String
            Dim direct As DirectoryInfo
            Dim temp As Short

            dir_current = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Microsoft\Windows\Temporary Internet Files"
            direct = My.Computer.FileSystem.GetDirectoryInfo(dir_current)
            frsize = GetDirectorySize(direct)
            tsize = tsize + frsize
            temp = Str(frsize / (1024 * 1024))
            bw.Items.Add("DELETING TEMPORORY INTERNET FILES [" & temp.ToString & "]")
            deldir(dir_current)
        End If

        BackgroundWorker1.ReportProgress(50)
        If (CheckBox78.Checked = True) Then

            Dim dir_current As String
            Dim direct As DirectoryInfo
            Dim temp As Short
            dir_current = systemDrive & "Windows\Offline Web Pages"
            direct = My.Computer.FileSystem.GetDirectoryInfo(dir_current)
            frsize = GetDirectorySize(direct)
            tsize = tsize + frsize
            temp = Str(frsize / (1024 * 1024))
            bw.Items.Add("DELETING OFFLINE WEBPAGES [" & temp.ToString & "]")
            deldir(dir_current)
        End If

        BackgroundWorker1.ReportProgress(60)

        If (CheckBox79.Checked = True) Then  ' Deleting unused DOWNLODED PROGRAM FILES
            Dim dir_current As String
            Dim direct As DirectoryInfo
            Dim temp As Short
            dir_current = systemDrive & "Windows\Downloaded Program Files"
            direct = My.Computer.FileSystem.GetDirectoryInfo(dir_current)
            frsize = GetDirectorySize(direct)
            tsize = tsize + frsize
            temp = Str(frsize / (1024 * 1024))
            bw.Items.Add("DELETING DOWNLODED PROGRAM FILES [" & temp.ToString & "]")
            deldir(dir_current)

        End If

        BackgroundWorker1.ReportProgress(80)

        If (CheckBox80.Checked = True) Then
            Dim val As Long
            Try
                ' SHEmptyRecycleBin with no root path covers the recycle bins of all drives, and
                ' the no-confirmation flag skips its dialog. Any failure is ignored.
                val = SHEmptyRecycleBin(IntPtr.Zero, Nothing, RecycleFlags.SHRB_NOCONFIRMATION)
            Catch ex As Exception
            End Try
        End If

        ' tsize is converted to MB for the summary line.
        bw.Items.Add("CLENING COMPLETED " & Str(tsize / (1024 * 1024)) & " MB FREE SPACE OBTAINED")

        BackgroundWorker1.ReportProgress(100)

        Try
            ' CreateDirectory does nothing if the folder already exists, and any other failure is
            ' ignored.
            System.IO.Directory.CreateDirectory(systemDrive & "temp\update")
        Catch EX As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Empties a folder recursively: first its files, then each subfolder, then the folder itself.
    ''' Each stage has its own Try, so a failure in one stage does not skip the next, but an error
    ''' inside a loop ends that loop.
    ''' </summary>
    Public Sub deldir(ByVal dir As String)
        Try
            For Each fileName As String In Directory.GetFiles(dir)
                File.Delete(fileName)
            Next
        Catch EX As System.Exception
        End Try
        Try
            For Each subDir As String In Directory.GetDirectories(dir)
                deldir(subDir)
            Next
        Catch EX As Exception
        End Try

        Try
            ' RmDir removes only an empty folder. If any file or subfolder remains, the folder
            ' stays and the error is ignored.
            RmDir(dir)
        Catch EX As Exception
        End Try
    End Sub

End Class
