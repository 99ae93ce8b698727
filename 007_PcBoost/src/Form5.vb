' Lets the user keep a list of folders and executable files in the registry under
' HKEY_LOCAL_MACHINE, at a key path built from Form1.regDir and Form1.pcur and ending in \List. On
' load the form first fills lvProcesses with the running processes, then rebuilds ListView1 from
' the saved values. Entries come from a folder dialog, an .exe file dialog, or a double-click on a
' process row that has a path, and can be removed one at a time. Nothing is written until
' StButton3_Click rebuilds the key from ListView1, so closing the form drops any unsaved edits.
Imports Microsoft.Win32

Public Class Form5

#Region "lvProcesses"

    ''' <summary>
    ''' Keyed by the process id as decimal text and rebuilt on each enumeration, so keys sort as
    ''' strings ("10" before "9"); adding a duplicate key throws, and the per-process Catch swallows
    ''' that.
    ''' </summary>
    Private processes As Generic.SortedList(Of String, Process)

    Private Const NAProcess As String = "N/A"
    Private Const TotalProcess As String = "_Total (0x0)"
    Private Const IdleProcess As String = "Idle"
    Private Const SystemProcess As String = "System"

    ''' <summary>
    ''' Two-digit fields with the fractional second dropped, e.g. 1 day 2 h 3 min 4.7 s gives
    ''' "01.02:03:04"; 100 days or more shows three day digits.
    ''' </summary>
    Private Function FormatTimeSpan(ByVal interval As TimeSpan) As String
        Return interval.Days.ToString("00") + "." + _
            interval.Hours.ToString("00") + ":" + _
            interval.Minutes.ToString("00") + ":" + _
            interval.Seconds.ToString("00")
    End Function


    ''' <summary>
    ''' One row per process: name with lowercase hex id, decimal id, total CPU time and executable
    ''' path; CPU times are also summed over every process whose times could be read.
    ''' </summary>
    Private Sub EnumProcesses()
        Dim kernelTimeInfo, userTimeInfo, totalProcessorTimeInfo As TimeSpan
        Dim totalTimeInfo, totalUserTimeInfo, totalKernelTimeInfo As TimeSpan
        Dim totalTime, userModeTime, kernelModeTime As String
        Try

            Me.processes = New Generic.SortedList(Of String, Process)()
            lvProcesses.Items.Clear()
            Dim allProcesses As Process() = Process.GetProcesses()
            Dim proc As Process
            For Each proc In allProcesses
                ' Reading times or the main module can throw for some processes, and a throw
                ' abandons only this process. If a time read fails, the process gets no row;
                ' MainModule is read after the row is added.
                Try
                    Me.processes.Add(proc.Id.ToString(), proc)
                    kernelTimeInfo = proc.PrivilegedProcessorTime
                    userTimeInfo = proc.UserProcessorTime
                    totalProcessorTimeInfo = proc.TotalProcessorTime
                    totalTimeInfo = totalTimeInfo.Add(totalProcessorTimeInfo)
                    totalKernelTimeInfo = totalKernelTimeInfo.Add(kernelTimeInfo)
                    totalUserTimeInfo = totalUserTimeInfo.Add(userTimeInfo)
                    Dim userPercent, kernelPercent, processorTime As String
                    ' Ticks are Long and / yields a Double, so a process with zero total time
                    ' gives NaN here rather than an exception.
                    userPercent = (userTimeInfo.Ticks / totalProcessorTimeInfo.Ticks).ToString("#0%")
                    kernelPercent = (kernelTimeInfo.Ticks / totalProcessorTimeInfo.Ticks).ToString("#0%")
                    processorTime = FormatTimeSpan(totalProcessorTimeInfo)
                    ' Same "name (0xid)" shape as TotalProcess, e.g. id 4660 is shown as
                    ' "(0x1234)".
                    Dim item As ListViewItem = lvProcesses.Items.Add(proc.ProcessName + " (0x" + Hex(proc.Id).ToLower() + ")")
                    With item
                        .SubItems.Add(proc.Id.ToString())
                        .SubItems.Add(processorTime)
                        ' The path column stays empty where the executable cannot be read.
                        .SubItems.Add("")
                        .SubItems(3).Text = proc.MainModule.FileName
                    End With
                Catch expProc As System.Exception
                End Try
            Next
            ' With no readable process the total is zero and these ratios become NaN rather than
            ' throwing.
            userModeTime = (totalUserTimeInfo.Ticks / totalTimeInfo.Ticks).ToString("#0%")
            kernelModeTime = (totalKernelTimeInfo.Ticks / totalTimeInfo.Ticks).ToString("#0%")
            totalTime = FormatTimeSpan(totalTimeInfo)
        Catch exc As System.Exception
            MsgBox(exc.Message, MsgBoxStyle.Critical, exc.Source)
        End Try

    End Sub
#End Region

    Dim mits As ListView.ListViewItemCollection
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EnumProcesses()
        Dim arr As String
        Dim i, cnt As Int16
        ' Count holds whatever Str wrote on save (e.g. " 3") and converts to Int16; a missing
        ' value or key gives 0.
        cnt = Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Processor\" & Form1.pcur & "\List", "Count", 0)
        ' Runs cnt + 1 times, reading item 1 to item cnt+1; the read past the last entry returns
        ' the default 0, whose first character is neither F nor f, so it adds nothing.
        For i = 0 To cnt
            ' Str puts a leading space before a positive number, so names read "item 1", "item 2";
            ' the save code builds them the same way.
            arr = Registry.GetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Processor\" & Form1.pcur & "\List", "item" & Str(i + 1), 0)
            ' The first character marks the kind (F folder, f file) and the rest is the path; a
            ' prefix change here must match StButton3_Click.
            If Microsoft.VisualBasic.Left(arr, 1) = "F" Then
                Dim fb As System.Windows.Forms.ListViewItem = ListView1.Items.Add("Folder")
                arr = Microsoft.VisualBasic.Right(arr, Len(arr) - 1)
                fb.SubItems.Add(arr)
                fb = Nothing
            ElseIf Microsoft.VisualBasic.Left(arr, 1) = "f" Then
                Dim fls As System.Windows.Forms.ListViewItem = ListView1.Items.Add("File")
                arr = Microsoft.VisualBasic.Right(arr, Len(arr) - 1)
                fls.SubItems.Add(arr)
                fls = Nothing
            End If
        Next

        With Me.StButton6
            .GlowColor = Color.Coral
            .BaseColor = Color.Sienna
            .ForeColor = Color.White
            .Cursor = Cursors.Hand
        End With
        With Me.StButton2
            .GlowColor = Color.Coral
            .BaseColor = Color.Sienna
            .ForeColor = Color.White
            .Cursor = Cursors.Hand
        End With
        With Me.StButton3
            .GlowColor = Color.Coral
            .BaseColor = Color.Sienna
            .ForeColor = Color.White
            .Cursor = Cursors.Hand
        End With
        With Me.StButton4
            .GlowColor = Color.Coral
            .BaseColor = Color.Sienna
            .ForeColor = Color.White
            .Cursor = Cursors.Hand
        End With
        With Me.StButton5
            .GlowColor = Color.Coral
            .BaseColor = Color.Sienna
            .ForeColor = Color.White
            .Cursor = Cursors.Hand
        End With
        With Me.Label1
            .BackColor = Color.Transparent
            .ForeColor = Color.Black
        End With
        With Me.Label2
            .BackColor = Color.Transparent
            .ForeColor = Color.Black
        End With
        With Me.Label3
            .BackColor = Color.Transparent
            .ForeColor = Color.Black
        End With
    End Sub

    ''' <summary>
    ''' Both StButton1 and StButton2 close the form without saving the list.
    ''' </summary>
    Private Sub StButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton2.Click
        Me.Close()
    End Sub

    Private Sub StButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton1.Click
        Me.Close()
    End Sub

    Private Sub FolderBrowserDialog1_HelpRequest(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog1.HelpRequest

    End Sub

    Private Sub StButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton5.Click
        ' Clearing SelectedPath first means a cancelled dialog leaves it empty, so the check below
        ' adds nothing on cancel.
        FolderBrowserDialog1.SelectedPath = ""
        FolderBrowserDialog1.ShowDialog()
        Dim brow As String
        brow = FolderBrowserDialog1.SelectedPath
        If Not (brow = "") Then
            Dim fb As System.Windows.Forms.ListViewItem = ListView1.Items.Add("Folder")
            fb.SubItems.Add(brow)
            fb = Nothing
        End If
    End Sub

    Private Sub StButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton6.Click
        ' Resetting FileName keeps a cancel from re-adding the previous pick; the filter offers
        ' only .exe files.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.Filter = "Executable files|*.exe"
        OpenFileDialog1.ShowDialog()

        Dim brow As String
        brow = Me.OpenFileDialog1.FileName
        If Not (brow = "") Then
            Dim fl As System.Windows.Forms.ListViewItem = ListView1.Items.Add("File")
            fl.SubItems.Add(brow)
            fl = Nothing
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub lvProcesses_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvProcesses.DoubleClick
        Dim pl As Int16
        Dim brow As String
        ' Uses the first selected row; column 3 is empty for processes whose executable could not
        ' be read, and those are skipped. Duplicates are allowed here and dropped on save.
        pl = lvProcesses.SelectedIndices(0)
        brow = lvProcesses.Items(pl).SubItems(3).Text
        If Not (brow = "") Then
            Dim fl As System.Windows.Forms.ListViewItem = ListView1.Items.Add("File")
            fl.SubItems.Add(brow)
            fl = Nothing
        End If
    End Sub

    Private Sub lvProcesses_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvProcesses.SelectedIndexChanged

    End Sub

    Private Sub StButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton4.Click
        If ListView1.SelectedIndices.Count > 0 Then
            ' Only the first of the selected rows is removed.
            ListView1.Items().Remove(ListView1.Items().Item(ListView1.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' Writes each distinct path once, numbered in list order, then Count.
    ''' </summary>
    Private Sub StButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton3.Click
        Dim i As Int16, tt As Int16
        Dim cntn As Int16

        ' The key is deleted and recreated so that values left over from a longer earlier list do
        ' not survive. A list that was never saved has no key to delete.
        Registry.LocalMachine.DeleteSubKeyTree("" & Form1.regDir & "PC Boost\Settings\Processor\" & Form1.pcur & "\List", False)
        Registry.LocalMachine.CreateSubKey("" & Form1.regDir & "PC Boost\Settings\Processor\" & Form1.pcur & "\List")

        cntn = 0
        ' A row is skipped when an earlier row has the same path text, so the first occurrence and
        ' its kind win; cntn grows only for kept rows, so numbering has no gaps. E.g. rows A, B, A
        ' write item 1 = A, item 2 = B and Count " 2".
        For tt = 0 To ListView1.Items.Count - 1
            For i = 0 To tt - 1
                If ListView1.Items(tt).SubItems(1).Text = ListView1.Items(i).SubItems(1).Text Then
                    GoTo nextRow
                End If
            Next
            cntn += 1
            If ListView1.Items(tt).SubItems(0).Text = "Folder" Then
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Processor\" & Form1.pcur & "\List", "item" & Str(cntn), "F" & ListView1.Items(tt).SubItems(1).Text)
            End If
            If ListView1.Items(tt).SubItems(0).Text = "File" Then
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Processor\" & Form1.pcur & "\List", "item" & Str(cntn), "f" & ListView1.Items(tt).SubItems(1).Text)
            End If
nextRow:
        Next
        ' Count is stored as Str's text with its leading space; the load code converts it back to
        ' a number.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & Form1.regDir & "PC Boost\Settings\Processor\" & Form1.pcur & "\List", "Count", Str(cntn))

    End Sub
End Class
