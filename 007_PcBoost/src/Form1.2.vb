' Part of the main form that animates a colour fan, scores how well a query prefix matches text,
' and fills labels, list views and controls from drives, running processes and registry settings
' under "PC Boost\Settings" below regDir in HKEY_LOCAL_MACHINE. Draw keeps its colour cycle in the
' cl2 to cl5 fields between calls. Each call moves the cycle by one step. ramlist and
' EnumProcesses both replace the shared processes list, so it holds whichever ran last. loaddisk
' starts Timer7 and clearall stops it while hiding the page group boxes. restri and restriram copy
' stored values into check boxes, spin boxes and a text box.
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports Microsoft.WindowsAPICodePack.Taskbar

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AnimationControl1 As AnimationControl.AnimationControl
    Friend WithEvents Timer13 As System.Windows.Forms.Timer

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Runs on Shown rather than at load, because the window's taskbar button must exist before
        ' thumbnail buttons can be attached to its handle.
        TaskbarManager.Instance.ThumbnailToolBars.AddButtons(Me.Handle, New ThumbnailToolBarButton() {tbutton1, tbutton2, tbutton3, tbutton4})
    End Sub
    Sub Draw(ByVal g As Graphics)

        ' cl5 picks which channel is stepped down by 10. A channel moves on to the next state only
        ' when it lands exactly on 0, so the channels must stay multiples of 10.
        If cl5 = 2 Then
            cl2 = cl2 - 10
            If cl2 = 0 Then
                cl5 = 3
            End If

        ElseIf cl5 = 3 Then
            cl3 = cl3 - 10
            If cl3 = 0 Then
                cl5 = 0
            End If
        ElseIf cl5 = 4 Then
            cl4 = cl4 - 10
            If cl4 = 0 Then
                cl5 = 0
            End If
        End If

        ' The first channel below 250 is raised by 10 and cl5 is pointed at the channel before it.
        ' For example, with cl2 = 250 and cl3 = 240, cl3 becomes 250 and cl5 becomes 2. On the
        ' next call cl2 drops to 240 and is then raised straight back to 250. Color.FromArgb
        ' throws if any channel leaves 0 to 255.
        If cl2 < 250 Then
            cl2 = cl2 + 10

        ElseIf cl3 < 250 Then
            cl3 = cl3 + 10
            cl5 = 2
        ElseIf cl4 < 250 Then
            cl4 = cl4 + 10
            cl5 = 3
        Else
            cl2 = (cl3 = cl4) = 0
        End If
        Dim r, fc As Integer

        g.SmoothingMode = SmoothingMode.AntiAlias
        ' r is the drawing height and f scales the 300-unit vertical span to it. For example, a
        ' client height of 305 gives r = 300 and f = 1.
        r = Me.ClientRectangle.Height - 5
        fc = 300
        Dim f As Single = r / fc
        ' The Empty end colours are replaced by InterpolationColors. Only the band near 15 percent
        ' along the 45 degree axis shows the current colour at alpha 150, and it fades to
        ' transparent by the midpoint.
        Dim b As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, _
          Color.Empty, _
          Color.Empty, 45.0F)

        Dim scrollcolor As New ColorBlend


        scrollcolor.Colors = New Color() {Color.Transparent, Color.FromArgb(150, cl2, cl3, cl4), Color.Transparent, Color.Transparent, Color.Transparent}
        scrollcolor.Positions = New Single() {0.0F, 0.15F, 0.5F, 0.7F, 1.0F}

        b.InterpolationColors = scrollcolor
        Dim p As New Pen(b)
        Dim i As Integer
        ' Draws 76 lines, for i = 0, 4, up to 300, each from the left edge at height (300 - i) * f
        ' to the bottom edge at x = 300 - i. With f = 1 and i = 100, the line runs from (0, 200)
        ' to (200, 300). Together the lines outline a curved fan in the lower left corner.
        For i = 0 To fc Step 4
            g.DrawLine(p, 0, (fc - i) * f, fc - i, fc * f)
        Next
        ' The pen and brush are created on every call, so both are disposed here before returning.
        p.Dispose()
        b.Dispose()
    End Sub
    ''' <summary>
    ''' Returns, as a rounded percentage, the longest prefix of query found anywhere in text, ignoring
    ''' case. For example, text "NOTEPAD" and query "NOTX" match on "NOT", giving 75. If query is empty or
    ''' longer than text, the loops do not run and the result is 0.
    ''' </summary>
    Function compare(ByVal text As String, ByVal query As String) As Short
        Dim best As Short = 0
        text = UCase(text)
        query = UCase(query)
        Dim x, y As Integer
        ' x runs only over start positions where the whole query would fit. For text "ABCDE" and
        ' query "DEX", x is 1 to 3, so the "DE" at position 4 is never tried and the result is 0.
        For x = 1 To Len(text) + 1 - Len(query)
            For y = 1 To Len(query)
                If Mid(text, x, y) = Microsoft.VisualBasic.Left(query, y) Then
                    ' The unrounded percentage is tested first, so best changes only when a longer
                    ' prefix gives a strictly higher score.
                    If best < (y / Len(query)) * 100 Then
                        best = Math.Round((y / Len(query)) * 100)
                    End If
                End If
            Next
        Next
        Return best
    End Function
    Public Sub clearall()
        ' Stops Timer7, which loaddisk starts, so hiding the pages also halts whatever that timer
        ' drives.
        Timer7.Enabled = False
        GroupBox10.Visible = False
        GroupBox12.Visible = False
        GroupBox13.Visible = False
        GroupBox19.Visible = False
        GroupBox20.Visible = False
        GroupBox21.Visible = False
        GroupBox23.Visible = False
        GroupBox24.Visible = False
        GroupBox27.Visible = False
        GroupBox28.Visible = False
        GroupBox35.Visible = False
        GroupBox38.Visible = False
        GroupBox41.Visible = False
        GroupBox66.Visible = False
        GroupBox42.Visible = False
        GroupBox47.Visible = False
        GroupBox34.Visible = False
        GroupBox50.Visible = False
        GroupBox53.Visible = False
        GroupBox52.Visible = False
        GroupBox60.Visible = False
        GroupBox62.Visible = False
        GroupBox64.Visible = False
        GroupBox65.Visible = False
    End Sub
    Private Sub loaddisk()
        ' Any failing line, such as an unready drive or a selected index of -1, is skipped and
        ' execution goes on. Timer7 is still enabled at the end.
        On Error Resume Next
        pieSweep = 0
        freespace = 0
        Dim Drive() As IO.DriveInfo
        Dim dn As Short = 0
        Drive = IO.DriveInfo.GetDrives()
        ' The list box index is used directly as an index into GetDrives, so the two must list
        ' drives in the same order.
        dn = DriveListBox1.SelectedIndex

        Label55.Text = ": " + Drive(dn).Name + "[" + Drive(dn).VolumeLabel + "]"
        Label54.Text = ": " + Drive(dn).DriveFormat
        ' Str puts a leading space before positive numbers, and Left keeps 5 characters of that.
        ' For example, 465.76 GB is shown as " 465.".
        Label53.Text = ":" + Microsoft.VisualBasic.Left(Str(Drive(dn).TotalSize / 1073741824), 5) + " GB"
        Label52.Text = ":" + Microsoft.VisualBasic.Left(Str(Drive(dn).AvailableFreeSpace / 1073741824), 5) + " GB"
        Label51.Text = ": " + Drive(dn).RootDirectory.ToString
        Label50.Text = ": " + Drive(dn).RootDirectory.CreationTime.ToString
        ' The GB divisions cancel, leaving free space over total space as a rounded percent. For
        ' example, 100 GB free of 400 GB gives 25.
        freespace = Math.Round(((Drive(dn).AvailableFreeSpace / 1073741824) / (Drive(dn).TotalSize / 1073741824) * 100))
        Timer7.Enabled = True
    End Sub
    Public Sub ramlist()
        Dim processTime, _
            privilegedTime, _
            userTime, _
            totalTime, _
            totalPrivilegedTime, _
            totalUserTime As TimeSpan
        Dim privilegedPercent, _
            userPercent As String
        Dim interval As String
        Dim intv As Long
        Try
            processes = New SortedList(Of String, Process)  'Optimization
            ListView1.Items.Clear()

            ' Get the system/runtime information.
            Dim currentProcess As Process = Nothing
            Dim myProcessArray As Process() = Process.GetProcesses()

            For Each currentProcess In myProcessArray
                Try
                    ' Keys are process Ids as strings. A duplicate key throws and that process is
                    ' skipped by the inner Catch.
                    processes.Add(currentProcess.Id.ToString, currentProcess) 'Optimization

                    privilegedTime = currentProcess.PrivilegedProcessorTime
                    userTime = currentProcess.UserProcessorTime
                    processTime = currentProcess.TotalProcessorTime
                    totalTime = totalTime.Add(processTime)
                    totalPrivilegedTime = totalPrivilegedTime.Add(privilegedTime)
                    totalUserTime = totalUserTime.Add(userTime)
                    ' The tick counts are divided as Double, so a process with zero total time
                    ' gives NaN or infinity instead of an exception.
                    userPercent = (userTime.Ticks / processTime.Ticks).ToString("#0%")
                    privilegedPercent = (privilegedTime.Ticks / processTime.Ticks).ToString("#0%")
                    interval = FormatTimeSpan(processTime)
                    Dim drow As ListViewItem
                    drow = ListView1.Items.Add(currentProcess.ProcessName + " (0x" + Hex(currentProcess.Id).ToLower + ")")
                    With drow
                        .SubItems.Add(currentProcess.Id.ToString)
                        ' Bytes are divided by 1024 squared and rounded into a Long. For example,
                        ' 5,500,000 bytes is shown as 5 MB.
                        intv = currentProcess.WorkingSet64 / 1024 ^ 2
                        .SubItems.Add(Str(intv) + " MB")
                        intv = currentProcess.VirtualMemorySize64 / 1024 ^ 2
                        .SubItems.Add(Str(intv) + " MB")
                        intv = currentProcess.PrivateMemorySize64 / 1024 ^ 2
                        .SubItems.Add(Str(intv) + " MB")
                        intv = currentProcess.PagedMemorySize64 / 1024 ^ 2
                        .SubItems.Add(Str(intv) + " MB")
                        intv = currentProcess.MaxWorkingSet.ToInt64 / 1024 ^ 2
                        .SubItems.Add(Str(intv) + " MB")
                    End With
                    ' Only the process with Id 388 gets its minimum working set raised to 400 MB.
                    ' A failure here is caught after its row has already been added.
                    If currentProcess.Id = 388 Then
                        currentProcess.MinWorkingSet = CType(400 * 1024 * 1024, IntPtr)
                    End If
                Catch e1 As Exception
                End Try
            Next

            Exit Sub
        Catch ex As Exception
        End Try


    End Sub
    Private Sub ramstatus()
        Dim Value As String
        Dim amount As Long
        ' GetValue returns "5120" only when the key exists but the value is missing. Dividing by
        ' 1024 and rounding into a Long turns 5120 into 5 MB and 8388608 into 8192 MB.
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory", "Tram", "5120")
        amount = Val(Value) / 1024
        Label36.Text = "Total RAM memory          :" + Str(amount) + " MB"
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory", "Fram", "5120")
        amount = Val(Value) / 1024
        Label35.Text = "Avilble RAM memory        :" + Str(amount) + " MB"
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory", "Tvmemory", "5120")
        amount = Val(Value) / 1024
        Label34.Text = "Total virtual memory         :" + Str(amount) + " MB"
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory", "Fvmemory", "5120")
        amount = Val(Value) / 1024
        Label32.Text = "Avilble virtual memory      :" + Str(amount) + " MB"
    End Sub
    Private Function FormatTimeSpan(interval As TimeSpan) As String
        ' Produces days.hours:minutes:seconds, each padded to two digits and with fractions of a
        ' second dropped. For example, 1 day 2 h 3 min 4 s gives "01.02:03:04". A count of 100
        ' days or more keeps all its digits.
        Return interval.Days.ToString("00") + "." + interval.Hours.ToString("00") + ":" + interval.Minutes.ToString("00") + ":" + interval.Seconds.ToString("00")

    End Function
    Private Sub EnumProcesses()
        Dim processTime, _
            privilegedTime, _
            userTime, _
            totalTime, _
            totalPrivilegedTime, _
            totalUserTime As TimeSpan
        Dim privilegedPercent, _
            userPercent As String
        Dim interval As String
        Dim value As Int16
        Try
            processes = New SortedList(Of String, Process)  'Optimization
            lvProcesses.Items.Clear()

            ' Get the system/runtime information.
            Dim currentProcess As Process = Nothing
            Dim myProcessArray As Process() = Process.GetProcesses()

            For Each currentProcess In myProcessArray
                Try
                    ' Like ramlist, this replaces the shared processes list, so it holds whichever
                    ' of the two methods ran last.
                    processes.Add(currentProcess.Id.ToString, currentProcess) 'Optimization

                    privilegedTime = currentProcess.PrivilegedProcessorTime
                    userTime = currentProcess.UserProcessorTime
                    processTime = currentProcess.TotalProcessorTime
                    totalTime = totalTime.Add(processTime)
                    totalPrivilegedTime = totalPrivilegedTime.Add(privilegedTime)
                    totalUserTime = totalUserTime.Add(userTime)
                    userPercent = (userTime.Ticks / processTime.Ticks).ToString("#0%")
                    privilegedPercent = (privilegedTime.Ticks / processTime.Ticks).ToString("#0%")
                    interval = FormatTimeSpan(processTime)
                    Dim drow As ListViewItem
                    drow = lvProcesses.Items.Add(currentProcess.ProcessName + " (0x" + Hex(currentProcess.Id).ToLower + ")")
                    ' Reads a per-process value stored under the process Id. The default is "1". A
                    ' number above the Int16 range throws, and the inner Catch then leaves this
                    ' row with only its name.
                    value = Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\List", currentProcess.Id.ToString, "1"))
                    With drow
                        .SubItems.Add(currentProcess.Id.ToString)
                        .SubItems.Add(Str(value) + "%")
                        .SubItems.Add(currentProcess.Threads.Count.ToString)
                        .SubItems.Add(interval)
                        ' PriorityClass and ProcessorAffinity can throw for processes this one may
                        ' not query. The inner Catch then keeps the row, but only with the columns
                        ' added before the failure.
                        .SubItems.Add(currentProcess.PriorityClass.ToString)
                        .SubItems.Add(currentProcess.ProcessorAffinity.ToString)
                    End With
                Catch e1 As Exception
                End Try
            Next
            Exit Sub
        Catch ex As Exception
        End Try

    End Sub
    Private Sub restriram()
        Dim Value As String
        ' If() substitutes the fallback when GetValue returns Nothing, which happens when the key
        ' itself is missing.
        Value = If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\maxram", "Enable", "False"), "False")
        ' A missing key gives the default. The string is converted to Boolean, so only text such
        ' as "True" or "False" works. Other text throws, and nothing here catches it.
        CheckBox60.Checked = Value
        Value = If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\maxram", "Egame", "True"), "True")
        CheckBox59.Checked = Value
        Value = If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\maxram", "Notify", "False"), "False")
        CheckBox58.Checked = Value

        Value = If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\minram", "Enable", "False"), "False")
        CheckBox63.Checked = Value
        Value = If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\minram", "Egame", "True"), "True")
        CheckBox62.Checked = Value
        Value = If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\minram", "Notify", "False"), "False")
        CheckBox61.Checked = Value

        ' The stored value must lie within the spin box's Minimum and Maximum, or the Value
        ' assignment throws.
        a = If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\maxram", "Value", 1), 1)
        NumericUpDown11.Value = a

        a = If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\minram", "Value", 1), 1)
        NumericUpDown12.Value = a

    End Sub
    Private Sub restri()
        Dim Value As String
        Dim i As Short

        ' No fallback is applied here, so a missing key passes Nothing on to the Boolean
        ' conversion.
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Affinity", "Enable", "False")
        CheckBox37.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Affinity", "Egame", "True")
        CheckBox38.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Affinity", "Notify", "False")
        CheckBox39.Checked = Value

        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Priority", "Enable", "False")
        CheckBox42.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Priority", "Egame", "True")
        CheckBox41.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Priority", "Notify", "False")
        CheckBox40.Checked = Value

        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\TTime", "Enable", "False")
        CheckBox45.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\TTime", "Egame", "True")
        CheckBox44.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\TTime", "Notify", "False")
        CheckBox43.Checked = Value

        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Usage", "Enable", "False")
        CheckBox48.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Usage", "Egame", "True")
        CheckBox47.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Usage", "Notify", "False")
        CheckBox46.Checked = Value

        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Kill", "Enable", "False")
        CheckBox51.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Kill", "Egame", "True")
        CheckBox50.Checked = Value
        Value = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Kill", "Notify", "True")
        CheckBox49.Checked = Value

        ' The list is filled anew on each opening; Mono keeps the old index through Clear.
        DomainUpDown1.SelectedIndex = -1
        DomainUpDown1.Items.Clear()
        DomainUpDown1.Items.Add("All CPU")
        ' Reads the processor count, which must be a number. The loop adds "CPU 1" to "CPU n"
        ' after "All CPU", because Str adds a leading space. Index 0 therefore means all
        ' processors and index k means CPU k.
        i = Int(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor", "noprocessors", "1"))
        Dim j As Int16
        For j = 1 To i Step 1
            DomainUpDown1.Items.Add("CPU" + Str(j))
        Next
        ' The stored affinity index, 0 by default, selects an entry of that list. It must be below
        ' the number of items added above, or setting SelectedIndex throws.
        i = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Affinity", "Value", 0)
        DomainUpDown1.SelectedIndex = i

        i = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Priority", "Value", 3)
        DomainUpDown2.SelectedIndex = i

        i = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\TTime", "Value", 3)
        ' Str adds a leading space, so the default 3 is shown as " 3".
        TextBox1.Text = Str(i)

        i = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Usage", "Value", 1)
        NumericUpDown4.Value = i

    End Sub

End Class
