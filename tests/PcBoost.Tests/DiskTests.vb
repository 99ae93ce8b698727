Imports System.IO
Imports Microsoft.Win32
Imports Pc_Boost

Public Class DiskTests
    Private Shared Function DiskSection() As Form1
        Dim f As Form1 = MainWindow()
        Fire(f.PictureBox21)
        Return f
    End Function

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
    Sub SearchFindsByKindAndDeleteTakesAFolderOffTheList()
        Dim dir As String = MadeFolder("pcboost-search", "report.jpg", "report.txt", "report.exe")
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 Fire(f.StButton2)
                 f.ListView4.Items.Add("/nowhere")
                 f.ListView4.Items.Add(dir)
                 f.ListView4.Items(0).Selected = True
                 Fire(f.StButton38)
                 Assert.Equal({dir}, f.ListView4.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                 f.TextBox2.Text = "report"
                 f.RadioButton13.Checked = True
                 Fire(f.StButton36)
                 WaitFor(Function() Not f.BackgroundWorker2.IsBusy AndAlso f.ListView3.Items.Count > 0)
                 Assert.Equal({Path.Combine(dir, "report.jpg")}, f.ListView3.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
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
                 f.CheckBox104.Checked = True
                 f.CheckBox106.Checked = True
                 Assert.Equal("<old file name> <folder name> <file number>", f.TextBox10.Text)
                 f.CheckBox104.Checked = False
                 Assert.Equal("<old file name> <file number>", f.TextBox10.Text)
                 Fire(f.StButton43)
                 Assert.True(f.Panel3.Visible)
                 f.RadioButton32.Checked = True
                 Fire(f.StButton43)
                 Assert.True(f.Panel4.Visible)
                 f.CheckBox103.Checked = True
                 f.ComboBox1.SelectedIndex = 1
                 Fire(f.StButton43)
                 WaitFor(Function() f.StButton43.ButtonText = "Finish")
                 Assert.Matches("^HOLIDAY PHOTO \[[0-2]\]\.jpg$", Path.GetFileName(Directory.GetFiles(Path.Combine(dir, "Pictures")).Single()))
                 Assert.Matches("^MY NOTES \[[0-2]\]\.txt$", Path.GetFileName(Directory.GetFiles(Path.Combine(dir, "Documents")).Single()))
                 Assert.Matches("^SONG \[[0-2]\]\.mp3$", Path.GetFileName(Directory.GetFiles(Path.Combine(dir, "Audio")).Single()))
                 Assert.False(File.Exists(Path.Combine(dir, "song.mp3")))
                 Fire(f.StButton44)
                 WaitFor(Function() Not f.StButton44.Visible)
                 Assert.Equal({"Holiday photo.jpg", "my notes.txt", "song.mp3"}, Directory.GetFiles(dir).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n))
                 Assert.Empty(Directory.GetDirectories(dir))
             End Sub)
    End Sub

    <Fact>
    Sub DefragmentationStartsTheHelperAndStopAborts()
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 Fire(f.StButton3)
                 Fire(f.StButton39)
                 Assert.Equal("Stop Defragementaion", f.StButton39.ButtonText)
                 Assert.Equal(1, Registry.GetValue(Root & "\Settings\Disk\defrag", "exestatus", Nothing))
                 Fire(f.Timer10, "OnTick")
                 Assert.StartsWith("Please wait Defragmentation", f.ListBox4.Items(0).ToString)
                 Fire(f.StButton39)
                 Fire(f.Timer10, "OnTick")
                 Assert.Equal("Defragmentation process aborted !", f.ListBox4.Items(f.ListBox4.Items.Count - 1).ToString)
                 Assert.Equal("Start Defragmentation", f.StButton39.ButtonText)
                 Assert.False(f.Timer10.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub CleanerEmptiesTheListedTemporaryFolders()
        Dim dir As String = MadeFolder("pcboost-clean", "junk1.tmp", "junk2.tmp")
        OnUi(Sub()
                 Dim f As Form1 = DiskSection()
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "item 0", dir)
                 Registry.SetValue(Root & "\Settings\Disk\clener\list", "count", "1")
                 Fire(f.StButton4)
                 Fire(f.StButton46)
                 Fire(f.StButton47)
                 WaitFor(Function() f.StButton51.Enabled AndAlso Not f.BackgroundWorker1.IsBusy)
                 Assert.False(File.Exists(Path.Combine(dir, "junk1.tmp")))
                 Assert.Contains("DELETING TEMPORORY FOLDER [0]", f.ListBox3.Items.Cast(Of String))
                 Assert.StartsWith("CLENING COMPLETED", f.ListBox3.Items.Cast(Of String).Last())
             End Sub)
    End Sub
End Class
