Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public active As Integer
    Public a As Integer
    Public acc As String

    Private Sub applaytheme(ByVal themename As String)

        If Not themename = "Default" Then
            applaytheme("Default")
            Form2.mode = 3
            Form2.Show()
        End If

        Dim ssitem, encod As String, x, PN As Short, selectedItem As String

        Dim doc As New Xml.XmlDocument

        selectedItem = themename

        Select Case selectedItem
            Case ""
                Exit Select
            Case Else
                ssitem = installDirectory & "Themes\" & selectedItem & "\"
                doc.Load(ssitem & "settings.xml")

                'Version 2000 analyizing
                Dim XMLnodeList As Xml.XmlElement
                XMLnodeList = doc.GetElementsByTagName("PcBoostTheme").Item(0)

                If Val(XMLnodeList.GetAttribute("version")) >= 2000 Then
                    Process.Start(ssitem + "settings.exe")

                    If Val(XMLnodeList.GetAttribute("version")) >= 3000 Then
                        Exit Select
                    End If
                End If

                'LOAD IN REGISTRY
                'OF WALLPAPER
                XMLnodeList = doc.GetElementsByTagName("Wallpaper").Item(0)
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "change", Val(XMLnodeList.GetAttribute("change")))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "report", XMLnodeList.GetAttribute("report"))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "delay", Val(XMLnodeList.GetAttribute("delay")))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "position", XMLnodeList.GetAttribute("position"))

                x = 0
                Do While XMLnodeList.HasAttribute("list" & x.ToString.Trim)
                    Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "list " & Str(x).Trim, ssitem & XMLnodeList.GetAttribute("list" & Str(x).Trim))
                    x = x + 1
                Loop
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "list " & Str(x).Trim, "null")
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "done", "False")

                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "current", 0)
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "lastchange", "6/23/2010 3:40:01 PM")

                'OF COLOR
                XMLnodeList = doc.GetElementsByTagName("color").Item(0)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Composition", Val(XMLnodeList.GetAttribute("areoenable")), Microsoft.Win32.RegistryValueKind.DWord)
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\color", "change", XMLnodeList.GetAttribute("change"))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\color", "stdcolor", XMLnodeList.GetAttribute("stdcolor"))

                DwmpGetColorizationParameters(defcolor)
                defcolor.ColorizationColorBalance = XMLnodeList.GetAttribute("ColorizationColorBalance")
                defcolor.ColorizationGlassReflectionIntensity = XMLnodeList.GetAttribute("ColorizationGlassReflectionIntensity")
                defcolor.ColorizationColor = XMLnodeList.GetAttribute("ColorizationColor")
                DwmpSetColorizationParameters(defcolor, True)
                custcolor = defcolor


                'OF LOGON
                XMLnodeList = doc.GetElementsByTagName("login").Item(0)
                Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\BootAnimation", "DisableStartupSound", XMLnodeList.GetAttribute("DisableStartupSound"))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "change", Val(XMLnodeList.GetAttribute("change")))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "report", XMLnodeList.GetAttribute("report"))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "delay", Val(XMLnodeList.GetAttribute("delay")))
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "style", Val(XMLnodeList.GetAttribute("style")))

                x = 0
                Do While XMLnodeList.HasAttribute("list" & x.ToString.Trim)
                    Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list " & Str(x).Trim, ssitem & XMLnodeList.GetAttribute("list" & Str(x).Trim))
                    x = x + 1
                Loop
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list " & Str(x).Trim, "null")
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "done", "False")

                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "current", 0)
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "lastchange", "6/23/2010 3:40:01 PM")

                'OF ADVANCED
                XMLnodeList = doc.GetElementsByTagName("advanced").Item(0)

                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarAnimations", Val(XMLnodeList.GetAttribute("TaskbarAnimations")), Microsoft.Win32.RegistryValueKind.DWord)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSizeMove", Val(XMLnodeList.GetAttribute("TaskbarSizeMove")), Microsoft.Win32.RegistryValueKind.DWord)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSmallIcons", Val(XMLnodeList.GetAttribute("TaskbarSmallIcons")), Microsoft.Win32.RegistryValueKind.DWord)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarGlomLevel", Val(XMLnodeList.GetAttribute("TaskbarGlomLevel")), Microsoft.Win32.RegistryValueKind.DWord)


                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", Val(XMLnodeList.GetAttribute("Start_ShowMyComputer")))
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", Val(XMLnodeList.GetAttribute("Start_ShowMyGames")))
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", Val(XMLnodeList.GetAttribute("Start_ShowMyDocs")))
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", Val(XMLnodeList.GetAttribute("Start_ShowControlPanel")))
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", Val(XMLnodeList.GetAttribute("Start_ShowDownloads")))

                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "ThumbnailLivePreviewHoverTime", Val(XMLnodeList.GetAttribute("ThumbnailLivePreviewHoverTime")), Microsoft.Win32.RegistryValueKind.DWord)


                'OF ICONS
                XMLnodeList = doc.GetElementsByTagName("icons").Item(0)

                If XMLnodeList.HasAttribute("Desktop") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{59031a47-3f72-44a7-89c5-5595fe6b30ee}\DefaultIcon", "", ssitem & XMLnodeList.GetAttribute("Desktop"))
                If XMLnodeList.HasAttribute("MyDocuments") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{450D8FBA-AD25-11D0-98A8-0800361B1103}\DefaultIcon", "", ssitem & XMLnodeList.GetAttribute("MyDocuments"))
                If XMLnodeList.HasAttribute("Computer") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{20D04FE0-3AEA-1069-A2D8-08002B30309D}\DefaultIcon", "", ssitem & XMLnodeList.GetAttribute("Computer"))
                If XMLnodeList.HasAttribute("Network") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{F02C1A0D-BE21-4350-88B0-7367FC96EF3C}\DefaultIcon", "", ssitem & XMLnodeList.GetAttribute("Network"))
                If XMLnodeList.HasAttribute("Recylebinempty") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon", "empty", ssitem & XMLnodeList.GetAttribute("Recylebinempty"))
                If XMLnodeList.HasAttribute("Recylebinfull") Then Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon", "full", ssitem & XMLnodeList.GetAttribute("Recylebinfull"))

                'drives
                For PN = 0 To DriveListBox5.Items.Count - 1

                    If XMLnodeList.HasAttribute(Strings.Left(DriveListBox5.Items(PN).ToString, 1)) Then
                        encod = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\DriveIcons\" + Strings.Left(DriveListBox5.Items(PN).ToString, 1) + "\DefaultIcon"
                        Registry.SetValue(encod, "", ssitem & XMLnodeList.GetAttribute(Strings.Left(DriveListBox5.Items(PN).ToString, 1)))
                    End If

                Next

                For PN = 0 To 99

                    If XMLnodeList.HasAttribute("ICON" & PN.ToString.Trim) Then

                        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Icons", PN.ToString.Trim, ssitem + XMLnodeList.GetAttribute("ICON" & PN.ToString.Trim))

                    End If

                Next


        End Select

        Form2.Close()

    End Sub



    Private Sub StButton93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton93.Click
        applaytheme(ComboBox12.SelectedItem)
    End Sub

    Private Sub StButton95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton95.Click

        StButton89_Click(sender, e)
        applaytheme("Default")

    End Sub
    Public onstatus As Short

    Private Sub StButton96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton96.Click
        On Error GoTo err
        acc = lvProcesses.SelectedItems(0).SubItems(1).Text
        Dim procs() As Process = System.Diagnostics.Process.GetProcesses
        For Each p As Process In procs
            If p.Id = Val(acc) Then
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

    Public time1 As TimeSpan
    Private Sub setper3(ByVal per As Short)
        PictureBox9.Width = PictureBox10.Width * per / 100
        Label115.Text = per.ToString.Trim & "%"

    End Sub
    Private Sub StButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton27.Click
        Dim i As Int16

        If RadioButton9.Checked = True Then i = 1
        If RadioButton10.Checked = True Then i = 2
        If RadioButton11.Checked = True Then i = 3

        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Level", i, Microsoft.Win32.RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Done", "False")
    End Sub

    Private Sub StButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton26.Click
        Dim i As Int16

        If RadioButton9.Checked = True Then i = 1
        If RadioButton10.Checked = True Then i = 2
        If RadioButton11.Checked = True Then i = 3
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Level", i, Microsoft.Win32.RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Tactive", CheckBox56.Checked)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Tvalue", NumericUpDown9.Value, Microsoft.Win32.RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Factive", CheckBox57.Checked)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Fvalue", NumericUpDown10.Value, Microsoft.Win32.RegistryValueKind.DWord)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Notify", CheckBox98.Checked)
    End Sub

    Private Sub StButton105_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StButton105.Click, tbutton1.Click
        activate6()
        GroupBox62.Top = 82
        GroupBox62.Left = 165
        GroupBox62.Visible = True
    End Sub

    Public Sub activate6()
        active = 6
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

        Using run As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
            For Each keyName In run.GetValueNames

                CheckedListBox1.Items.Add(keyName + " " + vbTab + "Location" + _
                Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", keyName, ""), True)

            Next
        End Using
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
