Imports System.IO
Imports System.IO.Compression
Imports Microsoft.Win32
Imports Pc_Boost

''' <summary>
''' Drives the appearance section of Form1 and checks its work in the registry, in theme files on
''' disk and in the colour the compositor reports.
''' </summary>
Public Class AppearanceTests
    ''' <summary>
    ''' Theme names are read from the values list0, list1 and so on under this key; a value of
    ''' "null" ends the list, so list0 "Default" followed by list1 "null" gives exactly one theme.
    ''' </summary>
    Const Themes As String = Root & "\Settings\Apperance\theme"
    ''' <summary>
    ''' The default value ("") of this key holds the desktop icon as "path,index"; the recycle bin
    ''' key below is read through its "empty" and "full" values.
    ''' </summary>
    Const DesktopIcon As String = "HKEY_CURRENT_USER\Software\Classes\CLSID\{59031a47-3f72-44a7-89c5-5595fe6b30ee}\DefaultIcon"
    Public Const RecycleBinIcon As String = "HKEY_CURRENT_USER\Software\Classes\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon"

    ''' <summary>
    ''' Every test starts here: it opens the main window and fires PictureBox18 before touching any
    ''' appearance control.
    ''' </summary>
    Private Function AppearanceSection() As Form1
        Dim f As Form1 = MainWindow()
        Fire(f.PictureBox18)
        Return f
    End Function

    <Fact>
    Sub ThemeListAndPreview()
        OnUi(Sub()
                 Dim f As Form1 = AppearanceSection()
                 ' Before StButton1 runs, the theme combo is empty and Panel13 covers the section,
                 ' so the values written next are what fills the list.
                 Assert.Empty(f.ComboBox12.Items)
                 Assert.True(f.Panel13.Visible)
                 Registry.SetValue(Themes, "list0", "Default")
                 Registry.SetValue(Themes, "list1", "null")
                 Fire(f.StButton1)
                 Assert.Equal("Default", f.ComboBox12.SelectedItem)
                 Assert.False(f.Panel13.Visible)
                 Assert.Equal("Author  : PC Boost", f.Label109.Text)
                 Assert.Equal(160, f.PictureBox78.Image.Width)
                 ' Assert.Same checks that the preview shows the very Image object held in
                 ' img(24), not just an equal picture.
                 Assert.Same(f.img(24), f.PictureBox77.Image)
                 Assert.NotNull(f.PictureBox81.Image)
             End Sub)
    End Sub

    <Fact>
    Sub ApplyingDefaultWritesItsWallpapersAndColour()
        OnUi(Sub()
                 Dim f As Form1 = AppearanceSection()
                 Fire(f.StButton95)
                 ' Applying Default writes its wallpaper as "list 0" and closes the collection
                 ' with "null" in "list 1", the same end marker the theme list uses.
                 Assert.Equal(Folder & "Themes\Default\Wallpaper.jpg", Registry.GetValue(Root & "\Settings\Apperance\Wallpaper\Collection", "list 0", Nothing))
                 Assert.Equal("null", Registry.GetValue(Root & "\Settings\Apperance\Wallpaper\Collection", "list 1", Nothing))
                 Assert.Equal("1", Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Composition", Nothing))
                 ' Besides the value, the kind must be DWord, so writing Composition as a string
                 ' would fail here.
                 Assert.Equal(RegistryValueKind.DWord, Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\DWM").GetValueKind("Composition"))
                 Assert.Equal(Folder & "Themes\Default\rempty.ico, 0", Registry.GetValue(RecycleBinIcon, "empty", Nothing))
                 Assert.Equal(Folder & "Themes\Default\rfull.ico, 0", Registry.GetValue(RecycleBinIcon, "full", Nothing))
                 Dim colour As New Form1.DwmColorParams
                 Form1.DwmpGetColorizationParameters(colour)
                 ' This is the colour Default applies; the export test below expects the same
                 ' number to be saved in the theme's settings.xml.
                 Assert.Equal(1802811644UI, colour.ColorizationColor)
                 Assert.Equal(50UI, colour.ColorizationGlassReflectionIntensity)
             End Sub)
    End Sub

    <Fact>
    Sub ExportThenImportRoundTripsTheTheme()
        Dim work As String = Path.Combine(Path.GetTempPath(), "pcboost-theme")
        ' Clearing the work folder lets the File.Copy calls below, which do not overwrite, succeed
        ' on a second run.
        If Directory.Exists(work) Then Directory.Delete(work, True)
        ' Export stages the theme in c:\temp, which a Windows machine has.
        Directory.CreateDirectory(work & "/c:/temp")
        ' With the current directory at work, a relative c:/temp resolves to the folder made just
        ' above it.
        Directory.SetCurrentDirectory(work)
        ' An installed Roundtrip theme from an earlier run is removed so that the import below is
        ' what creates it.
        If Directory.Exists(Folder & "Themes/Roundtrip") Then Directory.Delete(Folder & "Themes/Roundtrip", True)
        ' Pictures and an icon of the user's own, chosen in the file dialogs.
        File.Copy(Folder & "Themes/Default/Wallpaper.jpg", work & "/birch.jpg")
        File.Copy(Folder & "Themes/Default/Logon.jpg", work & "/dawn.jpg")
        File.Copy(Folder & "Themes/Default/desktop.ico", work & "/mine.ico")
        OnUi(Sub()
                 Dim f As Form1 = AppearanceSection()
                 Fire(f.StButton95)
                 ' Default's wallpaper already sits in "list 0", so birch becomes the second
                 ' wallpaper and "list 2" = "null" ends the list at two.
                 Registry.SetValue(Root & "\Settings\Apperance\Wallpaper\Collection", "list 1", work & "/birch.jpg")
                 Registry.SetValue(Root & "\Settings\Apperance\Wallpaper\Collection", "list 2", "null")
                 Registry.SetValue(Root & "\Settings\Apperance\logon\Collection", "list 0", work & "/dawn.jpg")
                 Registry.SetValue(DesktopIcon, "", work & "/mine.ico,0")
                 ' The path handed to the next dialog becomes the export file, and its name
                 ' without extension, Roundtrip, becomes the folder inside the zip.
                 AnswerNextDialog(work & "/Roundtrip.theme7")
                 Fire(f.StButton90)
                 ' The test waits until no Form2 is open before it reads the zip.
                 WaitFor(Function() Not Application.OpenForms.OfType(Of Form2).Any())
                 Using zip As ZipArchive = ZipFile.OpenRead(work & "/Roundtrip.theme7")
                     ' Exported pictures are named by kind, index and original file name: list 1
                     ' "birch.jpg" becomes Wall_1_birch.jpg and logon list 0 "dawn.jpg" becomes
                     ' Login_0_dawn.jpg; the icon keeps its own name.
                     For Each entry In {"settings.xml", "Wall_0_Wallpaper.jpg", "Wall_1_birch.jpg", "Login_0_dawn.jpg", "mine.ico"}
                         Assert.NotNull(zip.GetEntry("Roundtrip/" & entry))
                     Next
                 End Using
                 ' Emptying the theme list means a Roundtrip entry in the combo afterwards can
                 ' only come from the import.
                 Registry.SetValue(Themes, "list0", "null")
                 AnswerNextDialog(work & "/Roundtrip.theme7")
                 Fire(f.StButton91)
                 WaitFor(Function() Not Application.OpenForms.OfType(Of Form2).Any())
                 Assert.Equal("Roundtrip", f.ComboBox12.SelectedItem)
                 Assert.Equal("Date     : " & Today.ToShortDateString, f.Label110.Text)
                 Dim doc As New Xml.XmlDocument
                 doc.Load(Folder & "Themes/Roundtrip/settings.xml")
                 ' settings.xml refers to the renamed copies and to the icon by file name with its
                 ' ",0" index, not by the paths under work.
                 Assert.Equal("Wall_1_birch.jpg", doc.SelectSingleNode("//Wallpaper/@list1").Value)
                 Assert.Equal("mine.ico,0", doc.SelectSingleNode("//icons/@Desktop").Value)
                 ' This is the colour StButton95 applied from Default, so the export saves the
                 ' current colour.
                 Assert.Equal("1802811644", doc.SelectSingleNode("//color/@ColorizationColor").Value)
                 Assert.True(File.Exists(Folder & "Themes/Roundtrip/Login_0_dawn.jpg"))
             End Sub)
    End Sub

    <Fact>
    Sub ColourPresetReachesTheCompositorIsSavedAndReopensMarked()
        OnUi(Sub()
                 Dim f As Form1 = AppearanceSection()
                 ' With Composition 0, StButton3 shows GroupBox60 instead of GroupBox53; setting
                 ' it back to 1 and firing again restores GroupBox53.
                 Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Composition", 0)
                 Fire(f.StButton3)
                 Assert.False(f.GroupBox53.Visible)
                 Assert.True(f.GroupBox60.Visible)
                 Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Composition", 1)
                 Fire(f.StButton3)
                 Assert.True(f.GroupBox53.Visible)
                 f.RadioButton28.Checked = True
                 Fire(f.StButton82)
                 Assert.Equal("[ R:85 G:85 B:85 ]", f.Label103.Text)
                 Dim colour As New Form1.DwmColorParams
                 Form1.DwmpGetColorizationParameters(colour)
                 ' 2153076053 is 0x80555555: each of the low three bytes is 0x55 = 85, matching
                 ' the R, G and B in the label, and the top byte is 0x80.
                 Assert.Equal(2153076053UI, colour.ColorizationColor)
                 Fire(f.StButton85)
                 Assert.Equal("2153076053", Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationColor", Nothing).ToString)
                 Assert.Equal("16", Registry.GetValue(Root & "\Settings\Apperance\color", "stdcolor", Nothing).ToString)
                 f.PictureBox71.BackColor = Color.Maroon ' as the designer leaves it in a new window
                 ' Reopening marks the saved preset: StButton82's edge turns red and PictureBox71
                 ' takes 85,85,85 again, while the colour read back below shows the compositor
                 ' still holds the same value.
                 Fire(f.StButton3)
                 Assert.Equal(Color.Red, f.StButton82.BaseColor)
                 Assert.Equal(Color.FromArgb(85, 85, 85), f.PictureBox71.BackColor)
                 Form1.DwmpGetColorizationParameters(colour)
                 Assert.Equal(2153076053UI, colour.ColorizationColor)
             End Sub)
    End Sub

    ''' <summary>Runs a statement in another process, which sees what the helper programs wrote.</summary>
    Private Shared Function Outside(statement As String) As String
        ' All output is read before WaitForExit, so a child that fills its output pipe cannot
        ' block while the test waits for it to end.
        Dim shell As Process = Process.Start(New ProcessStartInfo("csharp", "-e '" & statement & "'") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim answer As String = shell.StandardOutput.ReadToEnd().Trim()
        shell.WaitForExit()
        Return answer
    End Function

    <Fact>
    Sub ChangeIconHasTheHelperWriteItsIconUnderTheKey()
        ' Both values start as "old" on disk, where other processes read them.
        Dim keys() As RegistryKey = {Registry.CurrentUser.CreateSubKey(DesktopIcon.Substring(18)), Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Icons")}
        ' The test expects Desktop's icon in the key's default value and Hard disk's icon in the
        ' Shell Icons value "8", in the order of the items fired below.
        Dim names() As String = {"", "8"}
        For i = 0 To 1
            keys(i).SetValue(names(i), "old")
            keys(i).Flush()
        Next
        OnUi(Sub()
                 Dim f As Form1 = AppearanceSection()
                 Fire(f.StButton5)
                 For Each item In {"Desktop", "Hard disk"}
                     f.ComboBox11.SelectedItem = item
                     Fire(f.StButton88)
                 Next
             End Sub)
        ' The expected value is the full path of Default's desktop.ico followed by ", 0".
        Dim icon As String = Path.GetFullPath(Folder & "Themes/Default/desktop.ico") & ", 0"
        For i = 0 To 1
            ' The key name goes into a verbatim C# string, so its backslashes need no escaping;
            ' each doubled quote gives one quote in the statement.
            Dim read As String = "print(Microsoft.Win32.Registry.GetValue(@""" & keys(i).Name & """, """ & names(i) & """, """"));"
            ' The helper may write after OnUi returns, so each read is polled up to 60 times, 500
            ' ms apart (about 30 seconds); the final Assert reads once more so a failure shows the
            ' last value seen.
            For attempt = 1 To 60
                If Outside(read) = icon Then Exit For
                Threading.Thread.Sleep(500)
            Next
            Assert.Equal(icon, Outside(read))
        Next
    End Sub

    <Fact>
    Sub WallpaperLogonAndTaskbarSettingsAreReadBackAsSaved()
        OnUi(Sub()
                 Dim f As Form1 = AppearanceSection()
                 ' For each page, the values are saved, StButton1 switches away and the page's
                 ' button reopens it, so the asserts check what was reloaded rather than controls
                 ' left as they were set.
                 Fire(f.StButton2)
                 f.RadioButton22.Checked = True
                 f.ComboBox7.SelectedIndex = 5
                 f.ComboBox8.SelectedIndex = 3
                 f.CheckBox74.Checked = False
                 Fire(f.StButton62)
                 Fire(f.StButton1)
                 Fire(f.StButton2)
                 Assert.True(f.RadioButton22.Checked)
                 Assert.Equal(5, f.ComboBox7.SelectedIndex)
                 Assert.Equal(3, f.ComboBox8.SelectedIndex)
                 Assert.False(f.CheckBox74.Checked)

                 Fire(f.StButton4)
                 f.RadioButton26.Checked = True
                 f.CheckBox83.Checked = True
                 f.ComboBox10.SelectedIndex = 6
                 f.ComboBox9.SelectedIndex = 2
                 Fire(f.StButton65)
                 Fire(f.StButton1)
                 Fire(f.StButton4)
                 Assert.True(f.RadioButton26.Checked)
                 Assert.True(f.CheckBox83.Checked)
                 Assert.Equal(6, f.ComboBox10.SelectedIndex)
                 Assert.Equal(2, f.ComboBox9.SelectedIndex)
                 ' Single picture mode without a picture saves the rest.
                 f.RadioButton23.Checked = True
                 f.ListView6.Items.Clear()
                 f.ComboBox10.SelectedIndex = 4
                 Fire(f.StButton65)
                 ' The delay is stored as the chosen index, 4, and read back as an Integer.
                 Assert.Equal(4, Registry.GetValue(Root & "\Settings\Apperance\logon", "delay", Nothing))
                 ' Folder mode shows a thumbnail for each stored picture.
                 Registry.SetValue(Root & "\Settings\Apperance\logon", "change", 3)
                 Registry.SetValue(Root & "\Settings\Apperance\logon\Collection", "list 0", Folder & "Themes/Default/Wallpaper.jpg")
                 Registry.SetValue(Root & "\Settings\Apperance\logon\Collection", "list 1", Folder & "Themes/Default/Logon.jpg")
                 Registry.SetValue(Root & "\Settings\Apperance\logon\Collection", "list 2", "null")
                 Fire(f.StButton4)
                 Assert.Equal(2, f.ListView6.Items.Count)
                 Assert.Equal(2, f.ListView6.LargeImageList.Images.Count)
                 ' A chosen folder gives its pictures, whatever the case of their extension.
                 Dim pictures As String = Path.Combine(Path.GetTempPath(), "pcboost-logon")
                 Directory.CreateDirectory(pictures)
                 ' Copies overwrite here, so reruns into the same temp folder do not fail;
                 ' Night.JPG and day.jpg differ only in the case of their extensions.
                 File.Copy(Folder & "Themes/Default/Logon.jpg", Path.Combine(pictures, "Night.JPG"), True)
                 File.Copy(Folder & "Themes/Default/Logon.jpg", Path.Combine(pictures, "day.jpg"), True)
                 f.FolderBrowserDialog1.SelectedPath = pictures
                 ' With no path given, the folder dialog is answered with the SelectedPath set
                 ' just above.
                 AnswerNextDialog()
                 Fire(f.StButton66)
                 Assert.Equal(2, f.ListView6.Items.Count)

                 Fire(f.StButton5)
                 f.CheckBox86.Checked = True
                 f.CheckBox85.Checked = False
                 f.NumericUpDown18.Value = 300
                 Fire(f.StButton86)
                 Fire(f.StButton1)
                 Fire(f.StButton5)
                 Assert.True(f.CheckBox86.Checked)
                 Assert.False(f.CheckBox85.Checked)
                 ' NumericUpDown.Value is a Decimal, so the expected value is written as 300D for
                 ' the two to compare equal.
                 Assert.Equal(300D, f.NumericUpDown18.Value)
                 ' Start menu items: menu alone, icon alone, neither.
                 Dim choices = {(f.CheckBox89, f.CheckBox88, True, False), (f.CheckBox90, f.CheckBox94, False, True), (f.CheckBox91, f.CheckBox95, False, False)}
                 For Each c In choices
                     c.Item1.Checked = c.Item3
                     c.Item2.Checked = c.Item4
                 Next
                 Fire(f.StButton86)
                 Fire(f.StButton1)
                 Fire(f.StButton5)
                 ' The states are compared in order as pairs, so a swap between the menu and icon
                 ' boxes of any item fails the test.
                 Assert.Equal(choices.Select(Function(c) (c.Item3, c.Item4)), choices.Select(Function(c) (c.Item1.Checked, c.Item2.Checked)))
                 ' Change Icon with no item chosen does nothing.
                 f.ComboBox11.SelectedIndex = -1
                 ' No assertion follows: the step passes as long as firing StButton88 with nothing
                 ' selected does not fail.
                 Fire(f.StButton88)
             End Sub)
    End Sub
End Class
