Imports Microsoft.Win32
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Pc_Boost

Public Class NavigationTests
    <Fact>
    Sub EachSectionIconOpensItsFirstPanel()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 ' Each tuple holds a section icon, the first panel it must show, and whether
                 ' StButton5 is visible there. The order fixes the active numbers 1 to 5.
                 Dim sections = {(f.PictureBox18, f.GroupBox60, True), (f.PictureBox19, f.GroupBox10, False), (f.PictureBox20, f.GroupBox21, False), (f.PictureBox21, f.GroupBox27, True), (f.PictureBox22, f.GroupBox42, False)}
                 For n = 1 To 5
                     Fire(sections(n - 1).Item1)
                     Assert.Equal(n, f.active)
                     Assert.True(sections(n - 1).Item2.Visible)
                     Assert.Equal(sections(n - 1).Item3, f.StButton5.Visible)
                     ' Every section switch leaves StButton1 gold.
                     Assert.Equal(Color.Gold, f.StButton1.BaseColor)
                 Next
                 ' StButton2 changes the panel within section 5: GroupBox47 replaces GroupBox42,
                 ' StButton2 turns gold and StButton1 turns transparent.
                 Fire(f.StButton2)
                 Assert.True(f.GroupBox47.Visible)
                 Assert.False(f.GroupBox42.Visible)
                 Assert.Equal(Color.Gold, f.StButton2.BaseColor)
                 Assert.Equal(Color.Transparent, f.StButton1.BaseColor)
             End Sub)
    End Sub

    <Fact>
    Sub ProcessorStatusShowsTheStoredProcessorAndStopsElsewhere()
        OnUi(Sub()
                 ' The name is stored before MainWindow runs, so it must be read at startup.
                 ' Timer2 is running right after the window opens.
                 Registry.SetValue(Root & "\Settings\Processor", "Name", "Test Processor 9000")
                 Dim f As Form1 = MainWindow()
                 Assert.Contains("Test Processor 9000", f.Label14.Text)
                 Assert.True(f.Timer2.Enabled)
                 ' After a move to the RAM section, one Timer2 tick is enough for the timer to
                 ' stop itself.
                 Fire(f.PictureBox20)
                 Fire(f.Timer2, "OnTick")
                 Assert.False(f.Timer2.Enabled)
             End Sub)
    End Sub

    <Fact>
    Sub RestrictionsListEachProcessorOnceAndReadTheSavedAffinityBack()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 ' With noprocessors 2, the list is All CPU followed by one entry per processor.
                 ' Pressing StButton3 twice checks that the list is not filled twice.
                 Registry.SetValue(Root & "\Settings\Processor", "noprocessors", "2")
                 Fire(f.StButton3)
                 Fire(f.StButton3)
                 Assert.Equal({"All CPU", "CPU 1", "CPU 2"}, f.DomainUpDown1.Items.Cast(Of String))
                 ' Index 1 is saved with StButton8 and must come back as the shown text when the
                 ' panel reopens.
                 f.DomainUpDown1.SelectedIndex = 1
                 Fire(f.StButton8)
                 Fire(f.StButton3)
                 Assert.Equal("CPU 1", f.DomainUpDown1.Text)
             End Sub)
    End Sub

    <Fact>
    Sub RamStatusShowsTheStoredMemoryAndHowMuchIsUsed()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Dim memory As String = Root & "\Settings\Memory"
                 ' The values are divided by 1024, so 4096000 gives 4000 MB and 1536000 gives 1500
                 ' MB. The label text is matched exactly, spacing included.
                 Registry.SetValue(memory, "Tram", "4096000")
                 Registry.SetValue(memory, "Fram", "1024000")
                 Registry.SetValue(memory, "Tvmemory", "2048000")
                 Registry.SetValue(memory, "Fvmemory", "1536000")
                 Fire(f.PictureBox20)
                 Assert.Equal("Total RAM memory          : 4000 MB", f.Label36.Text)
                 Assert.Equal("Avilble virtual memory      : 1500 MB", f.Label32.Text)
                 ' One Timer6 tick fills the bars. With 1024000 free of 4096000, 75 % is used, and
                 ' the second figure reads 25 %. Each bar is 4.6 pixels per percent, so 75 gives
                 ' 345 and 25 gives 115.
                 Fire(f.Timer6, "OnTick")
                 Assert.Equal(" 75 %", f.Label31.Text)
                 Assert.Equal(345, f.PictureBox39.Width)
                 Assert.Equal(" 25 %", f.Label28.Text)
                 Assert.Equal(115, f.PictureBox33.Width)
             End Sub)
    End Sub

    <Fact>
    Sub RamBoostSavesItsSettingsAndRequestsABoost()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Dim boost As String = Root & "\Settings\Memory\RAMBoost"
                 Fire(f.PictureBox20)
                 Fire(f.StButton4)
                 ' RadioButton11 gives level 3 and RadioButton9 gives level 1. Level and Tvalue
                 ' are stored as numbers, and Tactive as the text True.
                 f.RadioButton11.Checked = True
                 f.CheckBox56.Checked = True
                 f.NumericUpDown9.Value = 30
                 Fire(f.StButton26)
                 Assert.Equal(3, Registry.GetValue(boost, "Level", Nothing))
                 Assert.Equal("True", Registry.GetValue(boost, "Tactive", Nothing))
                 Assert.Equal(30, Registry.GetValue(boost, "Tvalue", Nothing))
                 ' Starting from Done = True, a new request with StButton27 must write Done back
                 ' to False and set Level to 1.
                 Registry.SetValue(boost, "Done", "True")
                 f.RadioButton9.Checked = True
                 Fire(f.StButton27)
                 Assert.Equal(1, Registry.GetValue(boost, "Level", Nothing))
                 Assert.Equal("False", Registry.GetValue(boost, "Done", Nothing))
             End Sub)
    End Sub

    <Fact>
    Sub ToolbarOpensAboutAndTheDashboardWhichBringsTheWindowBack()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton112)
                 ' Assert.Single also rules out a second About window.
                 Assert.Single(Application.OpenForms.OfType(Of FormAbout))
                 Fire(f.StButton118)
                 Dim dashboard As Form6 = Application.OpenForms.OfType(Of Form6).Single()
                 ' Opening the dashboard moves the main window to Left 10000. The dashboard's own
                 ' StButton118 puts it back at the dashboard's Left.
                 Assert.Equal(10000, f.Left)
                 Fire(dashboard.StButton118)
                 Assert.Equal(dashboard.Left, f.Left)
             End Sub)
    End Sub

    <Fact>
    Sub ThumbnailButtonsReachTheirSections()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 ' ClickButton throws KeyNotFoundException until thumbnail buttons exist for the
                 ' handle, so the click is retried until one goes through. Button 1 must lead to
                 ' section 6, and button 3 to section 5.
                 WaitFor(Function()
                             Try
                                 TaskbarManager.Instance.ThumbnailToolBars.ClickButton(f.Handle, 1)
                                 Return True
                             Catch ex As KeyNotFoundException
                                 Return False
                             End Try
                         End Function)
                 Assert.Equal(6, f.active)
                 Assert.True(f.GroupBox64.Visible)
                 TaskbarManager.Instance.ThumbnailToolBars.ClickButton(f.Handle, 3)
                 Assert.Equal(5, f.active)
             End Sub)
    End Sub

    <Fact>
    Sub DisplayOpensTheDefragmentPanelForForm6()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 ' display takes a panel number rather than a section number: 1 lands in section 4
                 ' with GroupBox35 shown.
                 f.display(1)
                 Assert.Equal(4, f.active)
                 Assert.True(f.GroupBox35.Visible)
             End Sub)
    End Sub

    <Fact>
    Sub RuleListIsSavedAndReadBack()
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.PictureBox19)
                 Fire(f.StButton3)
                 Fire(f.StButton10)
                 Dim editor As Form5 = Application.OpenForms.OfType(Of Form5).Single()
                 ' The editor list is emptied so that the double-clicked process becomes its only
                 ' entry. Its path in column 1 is what must survive the save.
                 editor.ListView1.Items.Clear()
                 editor.lvProcesses.Items(0).Selected = True
                 Fire(editor.lvProcesses, "OnDoubleClick")
                 Dim path As String = editor.ListView1.Items(0).SubItems(1).Text
                 ' A list saved for the first time has no key yet.
                 Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\RalviVex Softwares\PC Boost\Settings\Processor\" & f.pcur & "\List", False)
                 Fire(editor.StButton3)
                 editor.Close()
                 ' Reopening the editor must show exactly the one saved entry, stored under the
                 ' current pcur key.
                 Fire(f.StButton10)
                 editor = Application.OpenForms.OfType(Of Form5).Single()
                 Assert.Equal(path, editor.ListView1.Items.Cast(Of ListViewItem).Single().SubItems(1).Text)
             End Sub)
    End Sub
End Class
