' Switches the main window between section pages and handles the processor-rule panels of Form1.
' Each navigation button (StButton1 to StButton4) runs clearall and setbtn, then uses the shared
' field active (1 to 6) to pick one group box. It moves that box to Top 82, Left 165, shows it and
' fills it, often from values under HKEY_LOCAL_MACHINE\regDir\PC Boost\Settings. For active 6 it
' forwards to another button's click handler instead. The save buttons write the processor rules
' back to the same tree as "True"/"False" strings and numbers, which the loaders read again with
' CBool and CDec. Help buttons reuse Form4 as a message box, the rule buttons set pcur before
' opening Form5, and Timer4 keeps refreshing the process list only while active is 2.
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.Security.Principal
Imports System.Media
Imports System.ServiceProcess
Imports System.Collections.ObjectModel
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Runtime.InteropServices


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the first page of whichever section active selects. Branches 2 and 3 enable Timer2 and
    ''' Timer6 after their first fill. Branch 5 sets five option boxes to checked, hides GroupBox43
    ''' to GroupBox46 and zeroes t11 every time the page opens, so earlier choices on that page are
    ''' not kept.
    ''' </summary>
    Private Sub StButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton1.Click
        setbtn(1)
        clearall()
        ' The branches are separate If blocks testing one value of active, so only one of them
        ' matches unless a routine called inside a branch changes active.
        If active = 1 Then
            GroupBox60.Top = 82
            GroupBox60.Left = 165
            GroupBox60.Visible = True
            inittheme()
        End If
        If active = 2 Then
            GroupBox10.Top = 82
            GroupBox10.Left = 165
            GroupBox10.Visible = True
            processorstatus()
            Timer2.Enabled = True
        End If
        If active = 3 Then
            GroupBox21.Top = 82
            GroupBox21.Left = 165
            GroupBox21.Visible = True
            Timer6.Enabled = True
            ramstatus()
        End If
        If active = 4 Then
            GroupBox27.Top = 82
            GroupBox27.Left = 165
            GroupBox27.Visible = True
            loaddisk()
        End If
        If active = 5 Then
            GroupBox42.Top = 82
            GroupBox42.Left = 165
            GroupBox42.Visible = True
            CheckBox68.Checked = True
            CheckBox71.Checked = True
            CheckBox72.Checked = True
            CheckBox73.Checked = True
            CheckBox81.Checked = True
            GroupBox43.Visible = False
            GroupBox44.Visible = False
            GroupBox45.Visible = False
            GroupBox46.Visible = False
            GroupBox44.Visible = False
            t11 = 0
        End If
        ' Section 6 has no panel of its own here; the click is forwarded with the same sender and
        ' arguments to StButton105_Click.
        If active = 6 Then
            StButton105_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Second page of each section; unlike StButton1_Click, clearall runs before setbtn here.
    ''' Branch 2 fills the process list with EnumProcesses and then enables Timer4, whose tick
    ''' repeats that call. Branch 3 does the same with ramlist and Timer5. The pages for sections 4
    ''' and 5 are only shown, with nothing loaded.
    ''' </summary>
    Private Sub StButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton2.Click
        clearall()
        setbtn(2)
        If active = 1 Then
            GroupBox34.Top = 82
            GroupBox34.Left = 165
            GroupBox34.Visible = True
            initwallpaper()
        End If
        If active = 2 Then
            GroupBox12.Top = 82
            GroupBox12.Left = 165
            GroupBox12.Visible = True
            EnumProcesses()
            Timer4.Enabled = True
        End If
        If active = 3 Then
            GroupBox20.Top = 82
            GroupBox20.Left = 165
            GroupBox20.Visible = True
            ramlist()
            Timer5.Enabled = True
        End If
        If active = 4 Then
            GroupBox28.Top = 82
            GroupBox28.Left = 165
            GroupBox28.Visible = True
        End If
        If active = 5 Then
            GroupBox47.Top = 82
            GroupBox47.Left = 165
            GroupBox47.Visible = True
        End If
        ' As in StButton1_Click, section 6 is handled by another button's handler, here
        ' StButton103_Click.
        If active = 6 Then
            StButton103_Click(sender, e)
        End If
    End Sub

    Private Sub StButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton6.Click
        ' SelectedItems(0) throws when no process is selected. The handler then jumps to noSelection,
        ' which closes Form3 and shows the hint.
        On Error GoTo noSelection
        ' The second column of the selected row is passed to Form3 through processId.
        processId = lvProcesses.SelectedItems(0).SubItems(1).Text
        Form3.Show()
        Exit Sub
noSelection:
        Form3.Close()
        Form4.Label1.Text = "Please select a valid process from available process list"
        Form4.Label1.Top = 73
        Form4.Label1.Left = 52
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Empties lvProcesses before EnumProcesses runs, unlike the Timer4 tick, which calls
    ''' EnumProcesses on the list as it stands.
    ''' </summary>
    Private Sub StButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton7.Click
        lvProcesses.Items.Clear()
        EnumProcesses()
    End Sub

    ''' <summary>
    ''' Restores the colour page from the registry and the current DWM colorization. The "change"
    ''' value picks the mode radio button: 1, which is also the default when only the value is
    ''' missing, selects RadioButton27. A value of 2 selects RadioButton28 plus the stored preset, 3
    ''' selects RadioButton29, and anything else selects RadioButton30. When the whole key is
    ''' missing, GetValue returns Nothing, CShort gives 0, and the page opens in the RadioButton30
    ''' mode.
    ''' </summary>
    Private Sub intcolor()
        ' An empty object passed as sender to the handlers that are called directly below.
        Dim notusedb As Object = New Object
        Dim e As New EventArgs()
        ' From here on, any error is skipped and the next statement runs. A bad registry value, a
        ' failed DWM call or a TrackBar value outside its range leaves that control as it was, and
        ' the rest of the page still loads.
        On Error Resume Next
        Dim type As Short = CShort(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\color", "change", 1))
        Dim preset As Short = CShort(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\color", "stdcolor", 3))
        If type = 1 Then
            ' Calling the handler directly makes its code run even when the radio button was
            ' already checked, since setting Checked to its current value raises no CheckedChanged
            ' event.
            RadioButton27.Checked = True
            RadioButton27_CheckedChanged(notusedb, e)
        ElseIf type = 2 Then
            ' Mode 2 also applies a stored preset; when the stdcolor value is missing, its default
            ' of 3 runs StButton69_Click.
            RadioButton28.Checked = True
            RadioButton28_CheckedChanged(notusedb, e)
            ' Preset numbers map to the buttons that store them (9 is StButton75, 16 is
            ' StButton82). Any number outside 1 to 16 applies no preset.
            If preset = 1 Then
                StButton67_Click(notusedb, e)
            ElseIf preset = 2 Then
                StButton68_Click(notusedb, e)
            ElseIf preset = 3 Then
                StButton69_Click(notusedb, e)
            ElseIf preset = 4 Then
                StButton70_Click(notusedb, e)
            ElseIf preset = 5 Then
                StButton71_Click(notusedb, e)
            ElseIf preset = 6 Then
                StButton72_Click(notusedb, e)
            ElseIf preset = 7 Then
                StButton73_Click(notusedb, e)
            ElseIf preset = 8 Then
                StButton74_Click(notusedb, e)
            ElseIf preset = 9 Then
                StButton75_Click(notusedb, e)
            ElseIf preset = 10 Then
                StButton76_Click(notusedb, e)
            ElseIf preset = 11 Then
                StButton77_Click(notusedb, e)
            ElseIf preset = 12 Then
                StButton78_Click(notusedb, e)
            ElseIf preset = 13 Then
                StButton79_Click(notusedb, e)
            ElseIf preset = 14 Then
                StButton80_Click(notusedb, e)
            ElseIf preset = 15 Then
                StButton81_Click(notusedb, e)
            ElseIf preset = 16 Then
                StButton82_Click(notusedb, e)
            End If
        ElseIf type = 3 Then
            RadioButton29.Checked = True
            RadioButton29_CheckedChanged(notusedb, e)
        Else
            RadioButton30.Checked = True
            RadioButton30_CheckedChanged(notusedb, e)
        End If
        ' Fills defcolor with the current colorization parameters. custcolor starts from that
        ' value, so the trackbars and swatch below show the live DWM state rather than anything
        ' read from the registry.
        DwmpGetColorizationParameters(defcolor)
        custcolor = defcolor
        ' The balance and reflection fields go straight into the trackbars. A field outside a
        ' trackbar's Minimum to Maximum range makes the assignment fail, and On Error Resume Next
        ' skips it.
        TrackBar2.Value = CInt(custcolor.ColorizationColorBalance)
        TrackBar3.Value = CInt(custcolor.ColorizationGlassReflectionIntensity)
        ' The inner FromArgb takes only the RGB part of the colorization colour, which from alpha
        ' 0x80 up would not fit an Integer. The outer call sets alpha 255 so the swatch is opaque:
        ' alpha 0x6B with RGB 116,184,252 is shown as a solid 116,184,252.
        PictureBox71.BackColor = Color.FromArgb(255, Color.FromArgb(CInt(custcolor.ColorizationColor And &HFFFFFF)))
        StButton83.BaseColor = Color.FromArgb(255, Color.FromArgb(CInt(custcolor.ColorizationColor And &HFFFFFF)))
        ' Shows the swatch's opaque colour as text, for example "[ R:116 G:184 B:252 ]" for the
        ' colour in the comment above.
        Label103.Text = "[ R:" + PictureBox71.BackColor.R.ToString + " G:" + PictureBox71.BackColor.G.ToString + " B:" + PictureBox71.BackColor.B.ToString + " ]"
    End Sub

    ''' <summary>
    ''' Third page of each section. Section 1 opens the colour page only when the DWM Composition
    ''' value is non-zero; otherwise it shows the aero message and falls back to the first page.
    ''' </summary>
    Private Sub StButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton3.Click
        clearall()
        setbtn(3)
        If active = 1 Then
            ' A missing value returns the default "0", and a missing key returns Nothing. Both
            ' compare equal to 0 under late binding, so either case takes the message branch.
            If Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Composition", "0") = 0 Then
                ' Only the text of Form4.Label1 is set here, so the label keeps the Top and Left
                ' from its last use. StButton1_Click runs before Form4.Show, so the first page is
                ' already in place when the message appears.
                Form4.Label1.Text = "Windows aero seems to be disabled ,Please run Force Enable aero in Toolbox"
                StButton1_Click(sender, e)
                Form4.Show()
            Else
                GroupBox53.Top = 82
                GroupBox53.Left = 165
                GroupBox53.Visible = True
                intcolor()
            End If
        End If
        If active = 2 Then
            GroupBox13.Top = 82
            GroupBox13.Left = 165
            GroupBox13.Visible = True
            restri()
        End If
        If active = 3 Then
            GroupBox24.Top = 82
            GroupBox24.Left = 165
            GroupBox24.Visible = True
            restriram()
        End If
        If active = 4 Then
            GroupBox35.Top = 82
            GroupBox35.Left = 165
            GroupBox35.Visible = True
            ' The first drive box always resets to its first entry. For the two scheduled drives,
            ' the current index is the fallback, so a missing value leaves that selection
            ' unchanged. A stored index beyond the list makes the assignment throw.
            DriveListBox4.SelectedIndex = 0
            DriveListBox2.SelectedIndex = CInt(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "drive1", DriveListBox2.SelectedIndex))
            DriveListBox3.SelectedIndex = CInt(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "drive2", DriveListBox3.SelectedIndex))
            NumericUpDown15.Value = CDec(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "delay", 0))
            ' senable is stored as the string "True" or "False", and CBool turns it back into a
            ' Boolean; a missing value reads as unchecked.
            CheckBox64.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\defrag", "senable", "False"))
        End If
        ' Section 6 is forwarded to StButton107_Click.
        If active = 6 Then
            StButton107_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' StButton9, 12, 15, 18 and 21 each reuse Form4 as a message box. Each sets the text, places
    ''' Label1 at Left 12 and Top 53 or 63, then shows the form.
    ''' </summary>
    Private Sub StButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton9.Click
        Form4.Label1.Text = "Affinity of a process means the number of processor cores of a processor that can used to a process. Higher affinity gives higher performance to the application"
        Form4.Label1.Top = 53
        Form4.Label1.Left = 12
        Form4.Show()
    End Sub

    Private Sub StButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton12.Click
        Form4.Label1.Text = "Priority of a process means the priority given to process in processor query list. Higher priority gives higher performance to the application but it decrease the performance of other applications"
        Form4.Label1.Top = 53
        Form4.Label1.Left = 12
        Form4.Show()
    End Sub

    Private Sub StButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton15.Click
        Form4.Label1.Text = "Total process time of a process means how much processor is used by the process till the process is start."
        Form4.Label1.Top = 63
        Form4.Label1.Left = 12
        Form4.Show()
    End Sub

    Private Sub StButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton18.Click
        Form4.Label1.Text = "CPU Usage means how much % of processor is used by the process.Higher usage value gives higher performance to the application but it decrease the performance of other applications"
        Form4.Label1.Top = 53
        Form4.Label1.Left = 12
        Form4.Show()
    End Sub

    Private Sub StButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton21.Click
        Form4.Label1.Text = "Any process added in this list will be blocked by the PC booster when it start."
        Form4.Label1.Top = 63
        Form4.Label1.Left = 12
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Each of the five Enable boxes (CheckBox37, 42, 45, 48 and 51) switches its rule's group box
    ''' between background img(29) when checked and img(30) when not. These are the boxes whose
    ''' state StButton8, 13, 16, 19 and 22 save as Enable.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If CheckBox37.Checked = True Then
            GroupBox14.BackgroundImage = img(29)
        Else
            GroupBox14.BackgroundImage = img(30)
        End If
    End Sub

    Private Sub CheckBox42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox42.CheckedChanged
        If CheckBox42.Checked = True Then
            GroupBox15.BackgroundImage = img(29)
        Else
            GroupBox15.BackgroundImage = img(30)
        End If
    End Sub

    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        If CheckBox45.Checked = True Then
            GroupBox16.BackgroundImage = img(29)
        Else
            GroupBox16.BackgroundImage = img(30)
        End If
    End Sub

    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If CheckBox48.Checked = True Then
            GroupBox17.BackgroundImage = img(29)
        Else
            GroupBox17.BackgroundImage = img(30)
        End If
    End Sub

    Private Sub CheckBox51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox51.CheckedChanged
        If CheckBox51.Checked = True Then
            GroupBox18.BackgroundImage = img(29)
        Else
            GroupBox18.BackgroundImage = img(30)
        End If
    End Sub

    ''' <summary>
    ''' Each rule button stores its mode in the shared pcur before showing Form5. The five strings,
    ''' Affinity, Priority, TTime, Usage and Kill, are the same names as the subkeys under
    ''' Settings\Processor that the matching save buttons write.
    ''' </summary>
    Private Sub StButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton10.Click
        pcur = "Affinity"
        Form5.Show()
    End Sub

    Private Sub StButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton11.Click
        pcur = "Priority"
        Form5.Show()
    End Sub

    Private Sub StButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton14.Click
        pcur = "TTime"
        Form5.Show()
    End Sub

    Private Sub StButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton17.Click
        pcur = "Usage"
        Form5.Show()
    End Sub

    Private Sub StButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton20.Click
        pcur = "Kill"
        Form5.Show()
    End Sub

    ''' <summary>
    ''' Saves the affinity rule. Value is passed as an Integer, so SetValue writes a DWORD holding
    ''' the DomainUpDown index, or -1 when nothing is selected. The flags are stored through
    ''' ToString as "True" or "False" strings. SetValue creates a missing key, and it throws if the
    ''' process may not write under HKEY_LOCAL_MACHINE.
    ''' </summary>
    Private Sub StButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton8.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Affinity", "Value", DomainUpDown1.SelectedIndex)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Affinity", "Enable", CheckBox37.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Affinity", "Egame", CheckBox38.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Affinity", "Notify", CheckBox39.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Same layout as the affinity save, under the Priority subkey. Here Egame comes from
    ''' CheckBox41 and Notify from CheckBox40.
    ''' </summary>
    Private Sub StButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton13.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Priority", "Value", DomainUpDown2.SelectedIndex)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Priority", "Enable", CheckBox42.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Priority", "Egame", CheckBox41.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Priority", "Notify", CheckBox40.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Str turns the text box content into a number string with a leading space for non-negative
    ''' values, so 20 is stored as " 20". Text that is not a number makes Str throw.
    ''' </summary>
    Private Sub StButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton16.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\TTime", "Value", Str(TextBox1.Text))
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\TTime", "Enable", CheckBox45.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\TTime", "Egame", CheckBox44.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\TTime", "Notify", CheckBox43.Checked.ToString)
    End Sub

    ''' <summary>
    ''' The usage limit is stored as text, not as a DWORD; for example, 75 is written as " 75" with
    ''' Str's leading space.
    ''' </summary>
    Private Sub StButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton19.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Usage", "Value", Str(NumericUpDown4.Value))
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Usage", "Enable", CheckBox48.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Usage", "Egame", CheckBox47.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Usage", "Notify", CheckBox46.Checked.ToString)
    End Sub

    ''' <summary>
    ''' The kill rule has no Value, so only its three flags are saved.
    ''' </summary>
    Private Sub StButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton22.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Kill", "Enable", CheckBox51.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Kill", "Egame", CheckBox50.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Kill", "Notify", CheckBox49.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Fills the logon page. CheckBox83 is checked only when DisableStartupSound is exactly 1; a
    ''' missing key gives Nothing, which CShort turns into 0. The stored "change" mode then picks
    ''' the radio button. For every mode other than 1 and 4, the method rebuilds ListView6 and
    ''' ImageList1 from the stored picture paths.
    ''' </summary>
    Private Sub initlogon()
        Dim value1 As Short = CShort(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\BootAnimation", "DisableStartupSound", 0))
        If value1 = 1 Then
            CheckBox83.Checked = True
        Else
            CheckBox83.Checked = False
        End If
        ' Both lists are emptied together, so the image indexes given to the new items start again
        ' at 0.
        ListView6.Items.Clear()
        ImageList1.Images.Clear()
        Dim value As Short
        Dim p As String
        Dim sc As Rectangle
        Dim ratio As Double
        Dim sz As Size
        ' Thumbnails are 200 pixels wide and keep the working area's aspect ratio. A working area
        ' of 1920 by 1040 gives a ratio of 0.5417 and a height of CInt(108.33), which is 108.
        sc = Screen.PrimaryScreen.WorkingArea
        ratio = CDbl(sc.Height) / CDbl(Screen.PrimaryScreen.WorkingArea.Width)
        sz.Width = 200
        sz.Height = CInt(200.0 * ratio)
        ImageList1.ImageSize = sz
        value = CShort(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "change", 1))
        If value = 1 Then
            RadioButton25.Checked = True
            TextBox6.Text = "Theme default"
        ElseIf value = 2 Then
            RadioButton23.Checked = True
            TextBox6.Text = "Selected Image"
            p = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list 0", ""))
            ' If the stored path can't be loaded, Image.FromFile throws, and the method ends
            ' before the settings at its end are read.
            ImageList1.Images.Add(Image.FromFile(p))
            ListView6.Items.Add(p, 0)
            ListView6.Items(0).Checked = True
            StButton66.Enabled = False
        ElseIf value = 4 Then
            RadioButton26.Checked = True
        Else
            StButton64.Enabled = False
            RadioButton24.Checked = True
            TextBox6.Text = "Currently selected folder"
            Dim x As Short
            x = 0
            ' Str puts a leading space before non-negative numbers, so Str(0) gives " 0" and the
            ' value names are "list 0", "list 1" and so on, the same name read in the single-image
            ' branch. The loop stops at the first missing number or key, so the entries must run
            ' without gaps from "list 0". A stored path that is literally "null" also ends the list.
            While If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list" & Str(x), "null"), "null") <> "null"
                p = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list" & Str(x), "null"))
                ' The second argument is the item's image index in ImageList1, and it matches the
                ' item's position x, as each picture is added just before its item.
                ImageList1.Images.Add(Image.FromFile(p))
                ListView6.Items.Add(p, CInt(x))
                ListView6.Items(CInt(x)).Checked = True
                x += 1
            End While
        End If
        ' The report flag is a "True"/"False" string. The two combo boxes take stored indexes, and
        ' an index beyond their item count makes the assignment throw.
        CheckBox82.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "report", "True"))
        ComboBox10.SelectedIndex = CInt(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "delay", 3))
        ComboBox9.SelectedIndex = CInt(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "style", 1))
    End Sub

    ''' <summary>
    ''' Fourth page of each section. Section 1 goes through initlogon, while sections 2, 3 and 4
    ''' load their controls from the registry, each value with a default used when it is missing.
    ''' There is no branch for sections 5 and 6, so for them only clearall and setbtn run.
    ''' </summary>
    Private Sub StButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton4.Click
        clearall()
        setbtn(4)
        If active = 1 Then
            GroupBox50.Top = 82
            GroupBox50.Left = 165
            GroupBox50.Visible = True
            initlogon()
        End If
        If active = 2 Then
            GroupBox19.Top = 82
            GroupBox19.Left = 165
            GroupBox19.Visible = True

            ' These defaults (False, False, True, False, 50, 50) are the values StButton25
            ' restores. StButton23 saves these six controls under the same value names.
            CheckBox52.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Enable1", "False"))
            CheckBox53.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Enable2", "False"))
            CheckBox54.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Enable3", "True"))
            CheckBox55.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Enable4", "False"))
            NumericUpDown5.Value = CDec(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Value1", 50))
            NumericUpDown6.Value = CDec(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Value2", 50))
        End If
        If active = 3 Then
            GroupBox23.Top = 82
            GroupBox23.Left = 165
            GroupBox23.Visible = True
            Dim level As Short
            level = CShort(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Level", 1))
            ' Only levels 1 to 3 select a radio button; any other stored level leaves the three
            ' buttons as they were.
            If level = 1 Then
                RadioButton9.Checked = True
            End If
            If level = 2 Then
                RadioButton10.Checked = True
            End If
            If level = 3 Then
                RadioButton11.Checked = True
            End If
            CheckBox56.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Tactive", "False"))
            NumericUpDown9.Value = CDec(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Tvalue", 15))
            CheckBox57.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Factive", "False"))
            NumericUpDown10.Value = CDec(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Fvalue", 80))
            CheckBox98.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Memory\RAMBoost", "Notify", "True"))
        End If
        If active = 4 Then
            GroupBox38.Top = 82
            GroupBox38.Left = 165
            GroupBox38.Visible = True
            CheckBox65.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\shedule", "enable", "False"))
            CheckBox66.Checked = CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\shedule", "inform", "True"))
            ' A NumericUpDown throws ArgumentOutOfRangeException when Value exceeds Maximum.
            ' Raising Maximum to 1000 first lets stored delays of up to 1000 load.
            NumericUpDown16.Maximum = 1000
            NumericUpDown16.Value = CDec(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\shedule", "delay", 0))
            Panel1.Visible = True
            Panel1.Top = 10
            Panel1.Left = 17
        End If
    End Sub

    ''' <summary>
    ''' Writes the six processor settings that StButton4_Click reads. The NumericUpDown values are
    ''' Decimal, neither Integer nor String, so SetValue stores them as text through ToString, for
    ''' example "50", which CDec reads back.
    ''' </summary>
    Private Sub StButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton23.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Enable1", CheckBox52.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Enable2", CheckBox53.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Enable3", CheckBox54.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Enable4", CheckBox55.Checked.ToString)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Value1", NumericUpDown5.Value)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor\Settings", "Value2", NumericUpDown6.Value)
    End Sub

    ''' <summary>
    ''' Resets the processor settings on screen only; nothing is written to the registry until
    ''' StButton23 is pressed.
    ''' </summary>
    Private Sub StButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton25.Click
        CheckBox52.Checked = False
        CheckBox53.Checked = False
        CheckBox54.Checked = True
        CheckBox55.Checked = False
        NumericUpDown5.Value = 50
        NumericUpDown6.Value = 50
    End Sub

    ''' <summary>
    ''' Refreshes the process list on each tick, then switches the timer off once active no longer
    ''' equals 2. The check comes after the refresh, so one more EnumProcesses runs after the user
    ''' leaves the section. StButton2_Click turns the timer on again.
    ''' </summary>
    Private Sub Timer4_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        EnumProcesses()
        If active <> 2 Then
            Timer4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The box holds seconds and Interval takes milliseconds, so 3 becomes 3000 and 0.5 becomes
    ''' 500. Timer.Interval must be at least 1, so a box value of 0 makes the assignment throw.
    ''' </summary>
    Private Sub NumericUpDown7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        Timer4.Interval = NumericUpDown7.Value * 1000
    End Sub


End Class
