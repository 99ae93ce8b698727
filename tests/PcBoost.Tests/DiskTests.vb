Imports System.IO
Imports Microsoft.Win32
Imports Pc_Boost

Public Class DiskTests
    ''' <summary>
    ''' Opens the main window and moves to the disk section. NavigationTests pairs PictureBox21 with
    ''' GroupBox27 as section 4.
    ''' </summary>
    Private Shared Function DiskSection() As Form1
        Dim f As Form1 = MainWindow()
        Fire(f.PictureBox21)
        Return f
    End Function

    ''' <summary>
    ''' Builds a fresh temp folder by name, first deleting any earlier copy together with its
    ''' contents so that old files never reach a test. It writes each listed file with its own name
    ''' as the contents and returns the folder path.
    ''' </summary>
    Private Shared Function MadeFolder(name As String, ParamArray files() As String) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), name)
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Directory.CreateDirectory(dir)
        For Each file In files
            IO.File.WriteAllText(Path.Combine(dir, file), file)
        Next
        Return dir
    End Function

    <Fact>
    Sub DiskStatusShowsTheDrivesSizesAndItsFreeShare()
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 ' The size labels are compared with the first drive that DriveInfo lists.
                 Dim drive As DriveInfo = DriveInfo.GetDrives()(0)
                 ' Substring(1) skips the label's first character, and Val reads the number after
                 ' it. The total in GiB (2^30 bytes) must lie within one below the real value, so
                 ' a 476.9 GiB drive passes when the label shows 476.
                 Assert.InRange(Val(f.Label53.Text.Substring(1)), drive.TotalSize / 1073741824 - 1, drive.TotalSize / 1073741824)
                 ' Free space can change while the test runs, so one GiB either way is allowed.
                 Assert.InRange(Val(f.Label52.Text.Substring(1)), drive.AvailableFreeSpace / 1073741824 - 1, drive.AvailableFreeSpace / 1073741824 + 1)
                 ' The pie sweeps the used share, one degree a tick.
                 Dim degrees As Integer = 0
                 ' Each tick counts as one degree, until the timer turns itself off.
                 Do While f.Timer7.Enabled
                     Fire(f.Timer7, "OnTick")
                     degrees += 1
                 Loop
                 ' Dividing by 3.6 turns degrees into percent. With 40 % free the timer should
                 ' tick about 216 times, which is 60 %, and the result must be within one point of
                 ' the used share.
                 Assert.InRange(degrees / 3.6, 99 - 100 * drive.AvailableFreeSpace / drive.TotalSize, 101 - 100 * drive.AvailableFreeSpace / drive.TotalSize)
             End Sub)
    End Sub

    <Fact>
    Sub SearchFindsByKindAndDeleteTakesAFolderOffTheList()
        Dim dir As String = MadeFolder("pcboost-search", "report.jpg", "report2.JPG", "report.txt", "report.exe")
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 Fire(f.StButton2)
                 ' A folder that does not exist and the real one are listed. Removing the selected
                 ' first entry must leave only the real folder.
                 f.ListView4.Items.Add("/nowhere")
                 f.ListView4.Items.Add(dir)
                 f.ListView4.Items(0).Selected = True
                 Fire(f.StButton38)
                 Assert.Equal({dir}, f.ListView4.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                 f.TextBox2.Text = "report"
                 ' The kind chosen by RadioButton13 must match both .jpg and .JPG, while .txt and
                 ' .exe files with the same base name stay out, so the extension match ignores
                 ' case.
                 f.RadioButton13.Checked = True
                 Fire(f.StButton36)
                 Fire(f.StButton36) ' while the first search runs
                 ' The wait needs both an idle worker and at least one listed result before the
                 ' list is read.
                 WaitFor(Function() Not f.BackgroundWorker2.IsBusy AndAlso f.ListView3.Items.Count > 0)
                 ' Sorting the found paths makes the check independent of the order in which the
                 ' search adds them.
                 Assert.Equal({Path.Combine(dir, "report.jpg"), Path.Combine(dir, "report2.JPG")}, f.ListView3.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).OrderBy(Function(n) n))
             End Sub)
    End Sub

    <Fact>
    Sub ArrangeSortsByKindWithThePatternAndRollbackPutsFilesBack()
        Dim dir As String = MadeFolder("pcboost-arrange", "Holiday photo.jpg", "my notes.txt", "song.mp3")
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 Fire(f.StButton5)
                 Assert.True(f.GroupBox66.Visible)
                 f.TextBox9.Text = dir
                 ' TextBox10 is rebuilt from the pattern checkboxes. CheckBox104 puts the <folder
                 ' name> token between the old name and the number, and unchecking it removes only
                 ' that token.
                 f.CheckBox104.Checked = True
                 f.CheckBox106.Checked = True
                 Assert.Equal("<old file name> <folder name> <file number>", f.TextBox10.Text)
                 f.CheckBox104.Checked = False
                 Assert.Equal("<old file name> <file number>", f.TextBox10.Text)
                 ' StButton43 steps through the wizard: first to Panel3, then, with RadioButton32
                 ' chosen, to Panel4. A third press starts the arrangement.
                 Fire(f.StButton43)
                 Assert.True(f.Panel3.Visible)
                 f.RadioButton32.Checked = True
                 Fire(f.StButton43)
                 Assert.True(f.Panel4.Visible)
                 f.CheckBox103.Checked = True
                 f.ComboBox1.SelectedIndex = 1
                 f.CheckBox104.Checked = True
                 Fire(f.StButton43)
                 ' The button text changing to Finish marks the end of the run.
                 WaitFor(Function() f.StButton43.ButtonText = "Finish")
                 ' Each file lands in a folder for its kind. Its name is upper-cased, followed by
                 ' a number from 0 to 2 in any order, the folder name in brackets and the original
                 ' extension.
                 Assert.Matches("^HOLIDAY PHOTO \[[0-2]\] \[Pictures\]\.jpg$", Path.GetFileName(Directory.GetFiles(Path.Combine(dir, "Pictures")).Single()))
                 Assert.Matches("^MY NOTES \[[0-2]\] \[Documents\]\.txt$", Path.GetFileName(Directory.GetFiles(Path.Combine(dir, "Documents")).Single()))
                 Assert.Matches("^SONG \[[0-2]\] \[Audio\]\.mp3$", Path.GetFileName(Directory.GetFiles(Path.Combine(dir, "Audio")).Single()))
                 ' The files are moved, not copied, so the originals are gone from the top folder.
                 Assert.False(File.Exists(Path.Combine(dir, "song.mp3")))
                 Fire(f.StButton44)
                 Fire(f.StButton44) ' while the first rollback runs
                 ' The rollback is over once StButton44 hides. It must restore the three original
                 ' names at the top and leave no kind folders behind.
                 WaitFor(Function() Not f.StButton44.Visible)
                 Assert.Equal({"Holiday photo.jpg", "my notes.txt", "song.mp3"}, Directory.GetFiles(dir).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n))
                 Assert.Empty(Directory.GetDirectories(dir))
             End Sub)
    End Sub

    <Fact>
    Sub ArrangeInPlaceRenamesEachFileInItsOwnFolder()
        Dim dir As String = MadeFolder("pcboost-inplace")
        ' 2048 bytes give the file a 2KB size tag.
        File.WriteAllBytes(Path.Combine(dir, "beach.png"), New Byte(2047) {})
        ' A file without an extension, in a folder whose name has a dot.
        Directory.CreateDirectory(Path.Combine(dir, "v1.2"))
        ' 1024 bytes give a 1KB tag.
        File.WriteAllBytes(Path.Combine(dir, "v1.2", "notes"), New Byte(1023) {})
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 Fire(f.StButton5)
                 f.TextBox9.Text = dir
                 ' With CheckBox107 and RadioButton1, each file is renamed where it lies, with its
                 ' size in KB in brackets before the extension.
                 f.CheckBox107.Checked = True
                 Fire(f.StButton43)
                 f.RadioButton1.Checked = True
                 Fire(f.StButton43)
                 Fire(f.StButton43)
                 WaitFor(Function() f.StButton43.ButtonText = "Finish")
                 Assert.Equal({"beach [2KB].png"}, Directory.GetFiles(dir).Select(Function(p) Path.GetFileName(p)))
                 ' The file without an extension gets the tag at the end, and the dot in v1.2 is
                 ' not taken as the start of an extension.
                 Assert.Equal({"notes [1KB]"}, Directory.GetFiles(Path.Combine(dir, "v1.2")).Select(Function(p) Path.GetFileName(p)))
                 Fire(f.StButton44)
                 WaitFor(Function() Not f.StButton44.Visible)
                 Assert.Equal({"beach.png"}, Directory.GetFiles(dir).Select(Function(p) Path.GetFileName(p)))
                 ' Rollback must restore both names, including the one in the subfolder.
                 Assert.Equal({"notes"}, Directory.GetFiles(Path.Combine(dir, "v1.2")).Select(Function(p) Path.GetFileName(p)))
             End Sub)
    End Sub

    <Fact>
    Sub DefragmentationStartsTheHelperStopAbortsAndTheHelpersEndCompletes()
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 ' StButton3 opens the defragmentation panel. The first StButton39 press starts
                 ' the run and records exestatus 1.
                 Fire(f.StButton3)
                 Fire(f.StButton39)
                 Assert.Equal("Stop Defragementaion", f.StButton39.ButtonText)
                 Assert.Equal(1, Registry.GetValue(Root & "\Settings\Disk\defrag", "exestatus", Nothing))
                 ' The first tick puts the wait message at the top of ListBox4.
                 Fire(f.Timer10, "OnTick")
                 Assert.StartsWith("Please wait Defragmentation", f.ListBox4.Items(0).ToString)
                 ' A second press aborts the run. The next tick appends the abort line, resets the
                 ' button text and stops Timer10.
                 Fire(f.StButton39)
                 Fire(f.Timer10, "OnTick")
                 Assert.Equal("Defragmentation process aborted !", f.ListBox4.Items(f.ListBox4.Items.Count - 1).ToString)
                 Assert.Equal("Start Defragmentation", f.StButton39.ButtonText)
                 Assert.False(f.Timer10.Enabled)
                 ' The helper's answer at the end, as the program's own process would read it.
                 Fire(f.StButton39)
                 ' On the next tick, exestatus 3 with exeper 100 is read as a finished run, which
                 ' gives the success line and a 100 % label.
                 Registry.SetValue(Root & "\Settings\Disk\defrag", "exestatus", 3)
                 Registry.SetValue(Root & "\Settings\Disk\defrag", "exeper", 100)
                 Fire(f.Timer10, "OnTick")
                 Assert.Equal("Defragmentation process successfully completed", f.ListBox4.Items(f.ListBox4.Items.Count - 1).ToString)
                 Assert.Equal(" 100 %", f.Label71.Text)
                 Assert.False(f.Timer10.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub CleanerEmptiesTheListedTemporaryFoldersAndAddsUpWhatItFreed()
        ' The third entry is a folder that does not exist.
        Dim dirs() As String = {MadeFolder("pcboost-clean1"), MadeFolder("pcboost-clean2"), "/nowhere"}
        ' The 3 MiB and 1 MiB junk files add up to the 4 MB reported at the end.
        File.WriteAllBytes(Path.Combine(dirs(0), "junk1.tmp"), New Byte(3 * 1024 * 1024 - 1) {})
        File.WriteAllBytes(Path.Combine(dirs(1), "junk2.tmp"), New Byte(1024 * 1024 - 1) {})
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 For i = 0 To 2
                     ' The entries are stored as "item 0" to "item 2", with the count as text,
                     ' before the cleaner panel opens.
                     Registry.SetValue(Root & "\Settings\Disk\clener\list", "item " & i, dirs(i))
                 Next
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "count", "3")
                 Fire(f.StButton4)
                 Fire(f.StButton46)
                 Fire(f.StButton47)
                 ' The run is over once StButton51 is enabled again and the worker is idle.
                 WaitFor(Function() f.StButton51.Enabled AndAlso Not f.BackgroundWorker1.IsBusy)
                 Assert.False(File.Exists(Path.Combine(dirs(0), "junk1.tmp")))
                 ' The folder that does not exist still gets its own log line, and it adds nothing
                 ' to the 4 MB total. The log strings are matched as the program writes them.
                 Assert.Contains("DELETING TEMPORORY FOLDER [3]", f.ListBox3.Items.Cast(Of String))
                 Assert.Equal("CLENING COMPLETED  4 MB FREE SPACE OBTAINED", f.ListBox3.Items.Cast(Of String).Last())
             End Sub)
    End Sub

    <Fact>
    Sub CleanerScheduleReadsBackAsSaved()
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 Fire(f.StButton4)
                 ' One box is turned on and one off, so saving with StButton41 and reopening with
                 ' StButton4 is checked for both values.
                 f.CheckBox65.Checked = True
                 f.CheckBox66.Checked = False
                 Fire(f.StButton41)
                 Fire(f.StButton4)
                 Assert.True(f.CheckBox65.Checked)
                 Assert.False(f.CheckBox66.Checked)
             End Sub)
    End Sub
End Class
