Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds a section number; activate6 sets it to 6 before rebuilding the side buttons.
    ''' </summary>
    Public active As Integer
    Public a As Integer
    ''' <summary>
    ''' Text of the second column of the selected process row. StButton96_Click compares it through
    ''' Val with each running process Id.
    ''' </summary>
    Public processId As String

    ''' <summary>
    ''' Applies a named theme by reading Themes\&lt;name&gt;\settings.xml under installDirectory and
    ''' writing its values into the registry and the DWM colorization. Any name other than Default
    ''' first applies Default through a nested call, so every theme starts from the default values.
    ''' Form2 is then shown in mode 3 while the work runs and is closed at the end. If an expected
    ''' element is absent, GetElementsByTagName(...).Item(0) gives Nothing and the next GetAttribute
    ''' throws, which is not caught here.
    ''' </summary>
    Private Sub applaytheme(ByVal themename As String)

        ' Default is applied before Form2 is shown because the nested call ends with Form2.Close;
        ' showing it first would close it again straight away.
        If Not themename = "Default" Then
            applaytheme("Default")
            Form2.mode = 3
            Form2.Show()
        End If

        ' x counts the numbered list attributes in the wallpaper and logon sections, and index
        ' walks the drive list and the icon slots.
        Dim themeFolder, driveKey As String, x, index As Short

        Dim doc As New Xml.XmlDocument

        Select Case themename
            ' A Nothing name, as when the combo box has no selection, also lands here, because VB
            ' compares Nothing as equal to an empty string. Nothing is loaded, and Form2 is still
            ' closed.
            Case ""
                Exit Select
            Case Else
                themeFolder = installDirectory & "Themes\" & themename & "\"
                ' Load throws if settings.xml is missing or malformed, and nothing below runs in
                ' that case.
                doc.Load(themeFolder & "settings.xml")

                'Version 2000 analyizing
                Dim xmlnode As Xml.XmlElement
                xmlnode = doc.GetElementsByTagName("PcBoostTheme").Item(0)

                ' Val gives 0 for a missing or non-numeric version, so such themes take the full
                ' XML path. At 2000 or above the theme's settings.exe is started without waiting
                ' for it. At 3000 or above the XML sections are skipped entirely. For example,
                ' version 2500 runs the executable and still applies every section below.
                If Val(xmlnode.GetAttribute("version")) >= 2000 Then
                    Process.Start(themeFolder + "settings.exe")

                    If Val(xmlnode.GetAttribute("version")) >= 3000 Then
                        Exit Select
                    End If
                End If

                'LOAD IN REGISTRY
                'OF WALLPAPER
                xmlnode = doc.GetElementsByTagName("Wallpaper").Item(0)
                ' Val returns a Double. When no value kind is passed, SetValue stores a
                ' non-Integer as a string value, so change and delay end up as text such as "1".
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "change", Val(xmlnode.GetAttribute("change")))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "report", xmlnode.GetAttribute("report"))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "delay", Val(xmlnode.GetAttribute("delay")))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "position", xmlnode.GetAttribute("position"))

                ' Copies list0, list1 and so on while each consecutive attribute exists, writing
                ' values named "list 0", "list 1" with the theme folder prefixed. A gap ends the
                ' list, so list0 and list2 without list1 copy only list0. Str adds a leading space
                ' for positive numbers, and Trim removes it so both name forms match.
                x = 0
                Do While xmlnode.HasAttribute("list" & x.ToString.Trim)
                    Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "list " & Str(x).Trim, themeFolder & xmlnode.GetAttribute("list" & Str(x).Trim))
                    x = x + 1
                Loop
                ' Writes a "null" entry after the last copied item to mark the end. For example,
                ' list0 and list1 give "list 0", "list 1" and then "list 2" = null.
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "list " & Str(x).Trim, "null")
                ' done is reset to False, and current is set to 0, the index of the first entry
                ' written above. lastchange gets a fixed timestamp string.
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "done", "False")

                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "current", 0)
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "lastchange", "6/23/2010 3:40:01 PM")

                'OF COLOR
                xmlnode = doc.GetElementsByTagName("color").Item(0)
                ' The value kind is given as DWord, so the Double from Val is converted to a DWORD
                ' instead of being stored as text.
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Composition", Val(xmlnode.GetAttribute("areoenable")), Microsoft.Win32.RegistryValueKind.DWord)
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\color", "change", xmlnode.GetAttribute("change"))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\color", "stdcolor", xmlnode.GetAttribute("stdcolor"))

                ' Reads the live colorization into defcolor first, so any fields the XML does not
                ' set keep their current values. Three fields are then overwritten from attribute
                ' strings, converted implicitly to the field types, and the result is applied with
                ' True.
                DwmpGetColorizationParameters(defcolor)
                defcolor.ColorizationColorBalance = xmlnode.GetAttribute("ColorizationColorBalance")
                defcolor.ColorizationGlassReflectionIntensity = xmlnode.GetAttribute("ColorizationGlassReflectionIntensity")
                defcolor.ColorizationColor = xmlnode.GetAttribute("ColorizationColor")
                DwmpSetColorizationParameters(defcolor, True)
                custcolor = defcolor


                'OF LOGON
                xmlnode = doc.GetElementsByTagName("login").Item(0)
                ' DisableStartupSound is written as the raw attribute string under the system-wide
                ' logon animation key.
                Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\BootAnimation", "DisableStartupSound", xmlnode.GetAttribute("DisableStartupSound"))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "change", Val(xmlnode.GetAttribute("change")))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "report", xmlnode.GetAttribute("report"))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "delay", Val(xmlnode.GetAttribute("delay")))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "style", Val(xmlnode.GetAttribute("style")))

                ' Same numbered-list pattern as the wallpaper section, with a "null" terminator
                ' and a reset current index.
                x = 0
                Do While xmlnode.HasAttribute("list" & x.ToString.Trim)
                    Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list " & Str(x).Trim, themeFolder & xmlnode.GetAttribute("list" & Str(x).Trim))
                    x = x + 1
                Loop
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list " & Str(x).Trim, "null")
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "done", "False")

                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "current", 0)
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "lastchange", "6/23/2010 3:40:01 PM")

                'OF ADVANCED
                xmlnode = doc.GetElementsByTagName("advanced").Item(0)

                ' These taskbar values pass DWord explicitly, so they are stored as numbers.
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarAnimations", Val(xmlnode.GetAttribute("TaskbarAnimations")), Microsoft.Win32.RegistryValueKind.DWord)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSizeMove", Val(xmlnode.GetAttribute("TaskbarSizeMove")), Microsoft.Win32.RegistryValueKind.DWord)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSmallIcons", Val(xmlnode.GetAttribute("TaskbarSmallIcons")), Microsoft.Win32.RegistryValueKind.DWord)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarGlomLevel", Val(xmlnode.GetAttribute("TaskbarGlomLevel")), Microsoft.Win32.RegistryValueKind.DWord)


                ' Unlike the taskbar values, these Start menu values pass no value kind, so the
                ' Double from Val is written as a string value.
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", Val(xmlnode.GetAttribute("Start_ShowMyComputer")))
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", Val(xmlnode.GetAttribute("Start_ShowMyGames")))
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", Val(xmlnode.GetAttribute("Start_ShowMyDocs")))
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", Val(xmlnode.GetAttribute("Start_ShowControlPanel")))
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", Val(xmlnode.GetAttribute("Start_ShowDownloads")))

                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "ThumbnailLivePreviewHoverTime", Val(xmlnode.GetAttribute("ThumbnailLivePreviewHoverTime")), Microsoft.Win32.RegistryValueKind.DWord)


                'OF ICONS
                xmlnode = doc.GetElementsByTagName("icons").Item(0)

                ' Each icon is written only when its attribute exists. An empty value name targets
                ' the key's default value. The recycle bin key receives separate empty and full
                ' values.
                If xmlnode.HasAttribute("Desktop") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{59031a47-3f72-44a7-89c5-5595fe6b30ee}\DefaultIcon", "", themeFolder & xmlnode.GetAttribute("Desktop"))
                If xmlnode.HasAttribute("MyDocuments") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{450D8FBA-AD25-11D0-98A8-0800361B1103}\DefaultIcon", "", themeFolder & xmlnode.GetAttribute("MyDocuments"))
                If xmlnode.HasAttribute("Computer") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{20D04FE0-3AEA-1069-A2D8-08002B30309D}\DefaultIcon", "", themeFolder & xmlnode.GetAttribute("Computer"))
                If xmlnode.HasAttribute("Network") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{F02C1A0D-BE21-4350-88B0-7367FC96EF3C}\DefaultIcon", "", themeFolder & xmlnode.GetAttribute("Network"))
                If xmlnode.HasAttribute("Recylebinempty") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon", "empty", themeFolder & xmlnode.GetAttribute("Recylebinempty"))
                If xmlnode.HasAttribute("Recylebinfull") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon", "full", themeFolder & xmlnode.GetAttribute("Recylebinfull"))

                'drives
                For index = 0 To DriveListBox5.Items.Count - 1

                    If xmlnode.HasAttribute(Strings.Left(DriveListBox5.Items(index).ToString, 1)) Then
                        driveKey = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\DriveIcons\" + Strings.Left(DriveListBox5.Items(index).ToString, 1) + "\DefaultIcon"
                        Registry.SetValue(driveKey, "", themeFolder & xmlnode.GetAttribute(Strings.Left(DriveListBox5.Items(index).ToString, 1)))
                    End If

                Next

                ' Only the slots ICON0 to ICON99 are checked. Each one found becomes a Shell Icons
                ' value named "0" to "99", and higher numbers are ignored.
                For index = 0 To 99

                    If xmlnode.HasAttribute("ICON" & index.ToString.Trim) Then

                        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Icons", index.ToString.Trim, themeFolder + xmlnode.GetAttribute("ICON" & index.ToString.Trim))

                    End If

                Next


        End Select

        ' Reached on every path that does not throw, including the empty name and themes of
        ' version 3000 or above.
        Form2.Close()

    End Sub



    Private Sub StButton93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton93.Click
        ' SelectedItem is converted to String for the call.
        applaytheme(ComboBox12.SelectedItem)
    End Sub

    Private Sub StButton95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton95.Click

        ' Runs StButton89's handler first, then reapplies the Default theme.
        StButton89_Click(sender, e)
        applaytheme("Default")

    End Sub
    ''' <summary>
    ''' Set to 1 when the one-click optimization starts in StButton104_Click.
    ''' </summary>
    Public onstatus As Short

    Private Sub StButton96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton96.Click
        ' Any error jumps to err and shows the Form4 message. This covers an empty selection,
        ' where SelectedItems(0) throws, and a Kill that fails partway.
        On Error GoTo err
        processId = lvProcesses.SelectedItems(0).SubItems(1).Text
        Dim procs() As Process = System.Diagnostics.Process.GetProcesses
        For Each p As Process In procs
            ' Val of non-numeric text gives 0, so an unparsable cell matches only a process whose
            ' Id is 0.
            If p.Id = Val(processId) Then
                p.Kill()
            End If
        Next

        Exit Sub
err:
        Form4.Label1.Text = "Please select a valid process from available process list"
        Form4.Label1.Top = 73
        Form4.Label1.Left = 52
        Form4.Show()

    End Sub

    ''' <summary>
    ''' Time of day captured when the one-click optimization starts.
    ''' </summary>
    Public time1 As TimeSpan
    Private Sub setper3(ByVal per As Short)
        ' Scales PictureBox9 to a percentage of PictureBox10's width. For example, per 50 with a
        ' width of 200 gives 100. The Double result is rounded to the Integer width.
        PictureBox9.Width = PictureBox10.Width * per / 100
        Label115.Text = per.ToString.Trim & "%"

    End Sub
    Private Sub StButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton27.Click
        Dim i As Int16

        ' If none of the three radio buttons is checked, i stays 0 and 0 is written as the level.
        If RadioButton9.Checked = True Then i = 1
        If RadioButton10.Checked = True Then i = 2
        If RadioButton11.Checked = True Then i = 3

        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Level", i, Microsoft.Win32.RegistryValueKind.DWord)
        ' Only the level is saved here, with Done reset to False. StButton26 saves the full set.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Done", "False")
    End Sub

    Private Sub StButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton26.Click
        Dim i As Int16

        If RadioButton9.Checked = True Then i = 1
        If RadioButton10.Checked = True Then i = 2
        If RadioButton11.Checked = True Then i = 3
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Level", i, Microsoft.Win32.RegistryValueKind.DWord)
        ' Checked booleans are passed without a value kind, so they are stored as the strings True
        ' or False. The Decimal values from NumericUpDown are converted to DWORDs.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Tactive", CheckBox56.Checked)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Tvalue", NumericUpDown9.Value, Microsoft.Win32.RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Factive", CheckBox57.Checked)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Fvalue", NumericUpDown10.Value, Microsoft.Win32.RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Notify", CheckBox98.Checked)
    End Sub

    ''' <summary>
    ''' Handles both StButton105 and tbutton1. It rebuilds the side buttons through activate6 before
    ''' placing GroupBox62 at a fixed position.
    ''' </summary>
    Private Sub StButton105_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StButton105.Click, tbutton1.Click
        activate6()
        GroupBox62.Top = 82
        GroupBox62.Left = 165
        GroupBox62.Visible = True
    End Sub

    Public Sub activate6()
        active = 6
        ' clearall runs before the visibility and text changes, so the settings below are the last
        ' ones applied.
        clearall()
        StButton1.Visible = True
        StButton2.Visible = True
        StButton3.Visible = True
        StButton4.Visible = False
        StButton5.Visible = False
        StButton1.ButtonText = "   Optimization"
        StButton2.ButtonText = "   Game mode"
        StButton3.ButtonText = "   Tools"
    End Sub

    ''' <summary>
    ''' Starts the one-click wizard and fills both pages at once. CheckedListBox3 gets four question
    ''' items plus every service whose ServiceName is not a substring of TextBox8's text. Because
    ''' the match is by substring, a name contained inside a listed longer name is also excluded.
    ''' All items start checked.
    ''' </summary>
    Private Sub StButton104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton104.Click
        Panel9.Visible = True
        TimerOneClick.Enabled = True
        Timer12.Enabled = True
        onstatus = 1
        time1 = Now.TimeOfDay
        CheckedListBox3.Items.Clear()
        CheckedListBox3.Items.Add("Are you using internet.", True)
        CheckedListBox3.Items.Add("Are you using Network (LAN,WiFi etc).", True)
        CheckedListBox3.Items.Add("Are you using printer.", True)
        CheckedListBox3.Items.Add("Are you want to use parental controls in any user accounts.", True)
        For Each objService As System.ServiceProcess.ServiceController In System.ServiceProcess.ServiceController.GetServices
            If TextBox8.Text.Contains(objService.ServiceName) Then
            Else
                CheckedListBox3.Items.Add("Service name :" & objService.DisplayName, True)
            End If
        Next
        CheckedListBox1.Items.Clear()
        Dim keyName As String

        ' OpenSubKey returns Nothing when the key is absent, and GetValueNames would then throw.
        Using run As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
            For Each keyName In run.GetValueNames

                ' Each entry shows the value name, a tab, and "Location" followed directly by the
                ' command read again from the same Run key.
                CheckedListBox1.Items.Add(keyName + " " + vbTab + "Location" + _
                Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", keyName, ""), True)

            Next
        End Using
        ' Page one shows the services list. The startup list and the wait label stay hidden until
        ' Next is pressed.
        Label121.Text = "System Services"
        Label122.Text = "System services are running on system .Removing unwanted services will increase system performance"
        CheckedListBox3.Visible = True
        CheckedListBox1.Visible = False
        Label124.Visible = False
        StButton99.ButtonText = "Next >>"
        StButton99.Visible = True
    End Sub

    Private Sub StButton100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton100.Click
        End
    End Sub

    ''' <summary>
    ''' Steps the wizard from the services page to the startup page, then to a waiting state that
    ''' hides the button. The Finish branch applies only once both lists are hidden and the button
    ''' text reads Finish, and it closes the wizard panel.
    ''' </summary>
    Private Sub StButton99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton99.Click

        If CheckedListBox3.Visible = True Then
            CheckedListBox3.Visible = False
            CheckedListBox1.Visible = True
        ElseIf CheckedListBox1.Visible = True Then
            Label121.Text = "Information collected"
            Label122.Text = "Please Wait until One Click Optimization complete...."
            StButton99.Visible = False
            Label124.Visible = True
            CheckedListBox1.Visible = False
        ElseIf StButton99.ButtonText = "Finish" Then
            Panel9.Visible = False
        End If

    End Sub

End Class
