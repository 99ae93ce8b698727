Imports Microsoft.Win32
Imports Pc_Boost

Public Class DashboardTests
    <Fact>
    Sub DashboardToolsRun()
        OnUi(Sub()
                 ' The processor name is written before the dashboard opens, and the dashboard's
                 ' Label36 must show it word for word.
                 Registry.SetValue(Root & "\Settings\Processor", "Name", "Dashboard Processor")
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton118)
                 Dim d As Form6 = Application.OpenForms.OfType(Of Form6).Single()
                 Assert.Equal("Dashboard Processor", d.Label36.Text)
                 ' After one Timer3 tick pieSweep must be 1, so its starting value plus one step
                 ' has to come to exactly 1.
                 Fire(d.Timer3, "OnTick")
                 Assert.Equal(1, d.pieSweep)
                 ' Scrolling to 200 must reach the system colorization. Bits 16 to 23 of
                 ' ColorizationColor, shifted down and masked with 255, must read back 200, and
                 ' the other channels are not checked.
                 d.TrackBar1.Value = 200
                 Fire(d.TrackBar1, "OnScroll")
                 Dim colour As New Form6.DwmColorParams
                 Form6.DwmpGetColorizationParameters(colour)
                 Assert.Equal(200UI, (colour.ColorizationColor >> 16) And 255UI)
                 ' StButton16 must store RAM boost level 2 under the same RAMBoost key that the
                 ' main window's boost panel writes.
                 Fire(d.StButton16)
                 Assert.Equal(2, Registry.GetValue(Root & "\Settings\Memory\RAMBoost", "Level", Nothing))
                 ' Disks at 20 % (read and write 10 % each) are in light use.
                 For Each value In {"CR", "CW", "DR", "DW", "ER", "EW"}
                     Registry.SetValue(Root & "\Settings\Disk\Status", value, 10)
                 Next
                 ' With all six status values at 10, Timer5 must put f.img(1) in PictureBox19.
                 ' Assert.Same requires the very image object held by the main window, not an
                 ' equal copy.
                 Fire(d.Timer5, "OnTick")
                 Assert.Same(f.img(1), d.PictureBox19.Image)
             End Sub)
    End Sub

    <Fact>
    Sub SearchFindsAFileInAFolderUnderTheDrive()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "pcboost-dashboard")
        IO.Directory.CreateDirectory(dir)
        ' The needle file sits directly in the temp folder and is empty. It is searched for by its
        ' name without the extension.
        IO.File.WriteAllText(dir & "/pcboostneedle.txt", "")
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton118)
                 Dim d As Form6 = Application.OpenForms.OfType(Of Form6).Single()
                 d.TextBox1.Text = "pcboostneedle"
                 Fire(d.StButton18)
                 Fire(d.StButton18) ' while the first search runs
                 ' The worker must be idle before the Timer9 tick, because the results are only
                 ' checked after that tick.
                 WaitFor(Function() Not d.BackgroundWorker1.IsBusy, 600)
                 Fire(d.Timer9, "OnTick")
                 ' The expected path keeps the forward slash used when the file was written, so
                 ' the listed text must match that exact string.
                 Assert.Contains(dir & "/pcboostneedle.txt", d.ListView3.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
             End Sub)
    End Sub

    <Fact>
    Sub SwitchThemeAppliesTheChosenThemeAndStaysOnTheDashboard()
        Dim theme As String = Folder & "Themes/Dash"
        ' Dash is rebuilt from Default on every run. Deleting it first keeps File.Copy, which does
        ' not overwrite, from failing on files left from an earlier run.
        If IO.Directory.Exists(theme) Then IO.Directory.Delete(theme, True)
        IO.Directory.CreateDirectory(theme)
        For Each file In IO.Directory.GetFiles(Folder & "Themes/Default")
            IO.File.Copy(file, theme & "/" & IO.Path.GetFileName(file))
        Next
        ' Swapping one number in settings.xml makes Dash differ from Default, and that same number
        ' is later expected as the colorization color.
        IO.File.WriteAllText(theme & "/settings.xml", IO.File.ReadAllText(theme & "/settings.xml").Replace("1802811644", "1425865980"))
        OnUi(Sub()
                 Dim f As Form1 = MainWindow()
                 ' The theme list names Dash first and "null" second, and it is written before the
                 ' dashboard opens.
                 Registry.SetValue(Root & "\Settings\Apperance\theme", "list0", "Dash")
                 Registry.SetValue(Root & "\Settings\Apperance\theme", "list1", "null")
                 Fire(f.StButton118)
                 Dim d As Form6 = Application.OpenForms.OfType(Of Form6).Single()
                 ' Before switching, StButton94's base color must have RGB FCFCFC. The mask drops
                 ' the alpha byte.
                 Assert.Equal(&HFCFCFC, d.StButton94.BaseColor.ToArgb() And &HFFFFFF)
                 Fire(d.StButton11)
                 ' The stored paths use backslashes, even though the theme folder was built with
                 ' forward slashes.
                 Assert.Equal(Folder & "Themes\Dash\Wallpaper.jpg", Registry.GetValue(Root & "\Settings\Apperance\Wallpaper\Collection", "list 0", Nothing))
                 Assert.Equal(Folder & "Themes\Dash\Logon.jpg", Registry.GetValue(Root & "\Settings\Apperance\logon\Collection", "list 0", Nothing))
                 Dim colour As New Form6.DwmColorParams
                 Form6.DwmpGetColorizationParameters(colour)
                 Assert.Equal(1425865980UI, colour.ColorizationColor)
                 Assert.Equal(Folder & "Themes\Dash\rempty.ico, 0", Registry.GetValue(AppearanceTests.RecycleBinIcon, "empty", Nothing))
                 ' Applying the theme must neither close the dashboard nor bring the main window
                 ' back from Left 10000.
                 Assert.True(d.Visible)
                 Assert.Equal(10000, f.Left)
             End Sub)
    End Sub
End Class
