' Handles the form's wallpaper, logon picture and window colour settings. Wallpaper candidates
' live in the parallel arrays wName and wEnabled: loaders fill and pad them, wshow pages through
' them eight at a time from wIndex, the thumbnail buttons and checkboxes edit wEnabled, and wsave
' writes the enabled names to the registry as a list ended by "null". Logon pictures live instead
' in ListView6, with their images in ImageList1. Each apply button stores a numeric change mode
' plus delay, report and position or style values under the program's Settings\Apperance key. The
' colour controls share the custcolor structure: a preset, slider or picked colour edits its
' fields and sends it through DwmpSetColorizationParameters, and affectcust copies it back into
' the controls.
Option Strict Off
Option Explicit On

Imports System.IO
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '___________________________________________WALLPAPER DES BUREAU________________________________________

    Private Sub wshow()
        ' Shows eight consecutive wallpaper slots starting at wIndex, one per thumbnail button,
        ' and copies their wEnabled flags into the eight checkboxes. Callers set wIndex first, and
        ' both arrays must reach wIndex + 7, which is why every loader pads or sizes them past the
        ' last real entry.
        Button1.BackgroundImage = getimage(wName(wIndex))
        Button2.BackgroundImage = getimage(wName(wIndex + 1))
        Button3.BackgroundImage = getimage(wName(wIndex + 2))
        Button4.BackgroundImage = getimage(wName(wIndex + 3))
        Button5.BackgroundImage = getimage(wName(wIndex + 4))
        Button6.BackgroundImage = getimage(wName(wIndex + 5))
        Button7.BackgroundImage = getimage(wName(wIndex + 6))
        Button8.BackgroundImage = getimage(wName(wIndex + 7))
        ' Setting Checked fires the matching CheckedChanged handler, which writes the same value
        ' back into wEnabled at the same slot, so drawing a page leaves the flags unchanged.
        CheckBox1.Checked = wEnabled(wIndex)
        CheckBox2.Checked = wEnabled(wIndex + 1)
        CheckBox3.Checked = wEnabled(wIndex + 2)
        CheckBox4.Checked = wEnabled(wIndex + 3)
        CheckBox5.Checked = wEnabled(wIndex + 4)
        CheckBox6.Checked = wEnabled(wIndex + 5)
        CheckBox7.Checked = wEnabled(wIndex + 6)
        CheckBox8.Checked = wEnabled(wIndex + 7)


        ' Counts names up to the first empty or unassigned slot, which marks the end of the list.
        ' The count then decides how many eight-picture pages the scrollbar offers.
        Dim cpt As Int16
        For Each lvl In wName
            If lvl <> "" Then
                cpt += 1
            Else : Exit For
            End If
        Next
        ' The division gives a Double that Option Strict Off converts with banker's rounding: 20
        ' names give 2.5, stored as 2, and 21 names give 2.625, stored as 3. VScrollBar1_Scroll
        ' multiplies the resulting page number by 8 to get back to a slot.
        VScrollBar1.Maximum = cpt / 8
    End Sub

    Private Sub wsave()

        ' Saves only enabled wallpapers and packs them into consecutive registry values. cpt walks
        ' every slot while cpt2 counts the values written, so no gaps remain where pictures were
        ' unchecked.
        Dim cpt, cpt2 As Long
        cpt = 0 : cpt2 = 0
        For Each lvl In wName
            If lvl <> "" Then
                If wEnabled(cpt) = True Then
                    ' Str puts a leading space before non-negative numbers, so the value names
                    ' come out as "list 0", "list 1" and so on, the same form the logon list uses.
                    Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "list" & Str(cpt2), lvl)
                    cpt2 += 1
                End If
                cpt += 1
            Else
                ' The first empty slot ends the list, and "null" is written right after the last
                ' saved entry. Example: A enabled, B disabled, C enabled, then "" gives list 0 =
                ' A, list 1 = C, list 2 = "null".
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "list" & Str(cpt2), "null")
                Exit For
            End If
        Next


    End Sub

    Private Sub StButton61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton61.Click
        ' Loads every picture file of the chosen folder as a wallpaper candidate, all enabled,
        ' then shows the first page.
        FolderBrowserDialog1.ShowDialog()
        Dim dirPath As String = FolderBrowserDialog1.SelectedPath
        TextBox6.Text = dirPath
        ' An empty path leaves the previous list and display as they were.
        If dirPath = "" Then Exit Sub
        Dim i As Int16 = 0, ext As String

        For Each file In Directory.GetFiles(dirPath)
            ' Because only the last three characters are compared, ".jpeg" files match as "peg".
            ' Lowercasing lets upper-case extensions through.
            ext = Strings.Right(file, 3)
            ext = LCase(ext)
            If ext = "jpg" Or ext = "bmp" Or ext = "peg" Or ext = "gif" Then
                ' Both arrays grow by one for each match, so a name and its flag always share an
                ' index.
                ReDim Preserve wName(i)
                ReDim Preserve wEnabled(i)
                wName(i) = file
                wEnabled(i) = True
                i += 1

            End If
        Next
        ' Eight spare slots past the end let wshow read up to wIndex + 7 on the first page while
        ' staying inside the arrays. Slot i is then cleared to mark the end for wshow and wsave.
        ' With 3 pictures, the arrays run 0 to 11 and slot 3 holds "".
        ReDim Preserve wName(i + 8)
        ReDim Preserve wEnabled(i + 8)
        wName(i) = ""
        wEnabled(i) = False

        ' Resetting to page 0 before drawing stops an old wIndex from pointing past the new,
        ' possibly shorter list.
        wIndex = 0
        wshow()

    End Sub

    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        StButton61.Enabled = RadioButton21.Checked
    End Sub

    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        StButton63.Enabled = RadioButton22.Checked
        GroupBox49.Enabled = Not RadioButton22.Checked
    End Sub

    Private Sub StButton62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton62.Click
        ' Applies the wallpaper settings. The checked radio button chooses the numeric "change"
        ' mode: 1 for RadioButton20, 2 for the single picture of RadioButton22, and otherwise 3
        ' for the folder collection. Modes 2 and 3 also write the enabled list through wsave and
        ' set "current" to 0.
        If RadioButton20.Checked Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "change", 1)
        ElseIf RadioButton22.Checked Then
            ' "done" is reset to "False" only in single-picture mode, just before the list is
            ' rewritten.
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "done", "False")
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "change", 2)
            wsave()
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "current", 0)
        Else
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper\Collection", "current", 0)
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "change", 3)
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "lastchange", "6/23/2010 3:40:01 PM")
            wsave()
        End If
        ' Delay, report and position are stored in every mode. The combo indexes are written as
        ' numbers and the checkbox as its Boolean.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "delay", ComboBox7.SelectedIndex)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "report", CheckBox74.Checked)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\Wallpaper", "position", ComboBox8.SelectedIndex)
        ' After wload runs, the view restarts at page 0 so that wIndex fits whatever list the
        ' arrays now hold.
        wload()
        wIndex = 0
        wshow()
    End Sub

    Private Sub VScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        ' The scrollbar value is a page number. Page 2, for example, sets wIndex to 16 and shows
        ' slots 16 to 23.
        wIndex = e.NewValue * 8
        wshow()
    End Sub

    Private Sub StButton63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton63.Click
        ' Any error, for example while drawing the chosen picture, jumps to the end label.
        On Error GoTo final
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.Filter = "All Picture files|*.jpg;*.bmp;*.gif;*.jpeg"
        OpenFileDialog1.ShowDialog()
        ' Replaces the whole list with one entry. ReDim without Preserve gives ten fresh slots, 0
        ' to 9, so slot 1 stays unassigned and ends the list for wshow and wsave, and wshow's
        ' reads up to index 7 stay in range.
        ReDim wName(9)
        ReDim wEnabled(9)
        wName(0) = OpenFileDialog1.FileName
        wEnabled(0) = True
        wIndex = 0
        wshow()
final:
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clicking a thumbnail toggles its checkbox, and the checkbox handler then records the
        ' change in wEnabled.
        CheckBox1.Checked = Not CheckBox1.Checked
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CheckBox2.Checked = Not CheckBox2.Checked
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CheckBox3.Checked = Not CheckBox3.Checked
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CheckBox4.Checked = Not CheckBox4.Checked
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CheckBox5.Checked = Not CheckBox5.Checked
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        CheckBox6.Checked = Not CheckBox6.Checked
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        CheckBox7.Checked = Not CheckBox7.Checked
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        CheckBox8.Checked = Not CheckBox8.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Each checkbox owns a fixed offset from wIndex, so the flag it writes belongs to
        ' whichever page is showing: CheckBox1 on page 2 writes slot 16.
        wEnabled(wIndex) = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        wEnabled(wIndex + 1) = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        wEnabled(wIndex + 2) = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        wEnabled(wIndex + 3) = CheckBox4.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        wEnabled(wIndex + 4) = CheckBox5.Checked
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        wEnabled(wIndex + 5) = CheckBox6.Checked
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        wEnabled(wIndex + 6) = CheckBox7.Checked
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        ' CheckBox8 covers the last of the eight shown slots, wIndex + 7, which the loaders'
        ' padding keeps inside the arrays.
        wEnabled(wIndex + 7) = CheckBox8.Checked
    End Sub

    '______________________________________BRANCHEMENT_________________________________

    Private Sub StButton65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton65.Click
        ' Applies the logon settings. The startup-sound flag goes to the Windows LogonUI key as 1
        ' when CheckBox83 is ticked and 0 otherwise. The checked radio button then chooses the
        ' "change" mode: 1, 2 for a single picture, 4, or otherwise 3 for the checked pictures of
        ' ListView6.
        Dim i, k, j As Int16

        If CheckBox83.Checked Then j = 1 Else j = 0
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\BootAnimation", "DisableStartupSound", j)


        If RadioButton25.Checked Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "change", 1)
        ElseIf RadioButton23.Checked Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "done", "False")
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "done", "False")
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "change", 2)
            ' With no picture chosen the stored one stays. The "null" in "list 1" ends the
            ' one-entry list.
            If ListView6.Items.Count > 0 Then Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list 0", ListView6.Items(0).Text)
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list 1", "null")
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "current", 0)
        ElseIf RadioButton26.Checked Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "done", "False")
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "change", 4)
        Else
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "change", 3)
            ' Uses the same packing as wsave: i visits every item, k counts the values written,
            ' and "null" follows the last one. Example: A checked, B unchecked, C checked gives
            ' list 0 = A, list 1 = C, list 2 = "null".
            i = 0 : k = 0
            While i < Me.ListView6.Items.Count()
                If Me.ListView6.Items(i).Checked = True Then
                    Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list" & Str(k), Me.ListView6.Items(i).Text)
                    k += 1
                End If
                i += 1
            End While
            Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon\Collection", "list" & Str(k), "null")
        End If

        ' As for the wallpaper, delay, report and style are stored whatever the mode.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "delay", ComboBox10.SelectedIndex)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "report", CheckBox82.Checked)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\logon", "style", ComboBox9.SelectedIndex)

    End Sub

    Private Sub StButton64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton64.Click
        ' Picks one logon picture and replaces the list with it. The image list and the list view
        ' are both cleared first, so the new item can use image index 0. If reading the file
        ' fails, the error jump leaves both lists empty.
        On Error GoTo final
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.Filter = "All Picture files|*.png;*.jpg;*.bmp;*.gif;*.jpeg"
        OpenFileDialog1.ShowDialog()
        ImageList1.Images.Clear()
        Me.ListView6.Items.Clear()
        ImageList1.Images.Add(Image.FromFile(OpenFileDialog1.FileName))
        ListView6.Items.Add(OpenFileDialog1.FileName, 0)
        Me.ListView6.Items(0).Checked = True
        ' Return leaves before the label, so execution reaches final only through an error.
        Return
final:  End Sub

    Private Sub StButton66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton66.Click
        ' Fills ListView6 with up to nine pictures from a chosen folder, all checked. ImageList1
        ' and the view are cleared together and filled in step, so item i always shows image i. An
        ' unusable path, such as an empty one, makes Directory.GetFiles throw and ends at final
        ' with both lists empty.
        On Error GoTo final
        ImageList1.Images.Clear()
        Me.ListView6.Items.Clear()
        FolderBrowserDialog1.ShowDialog()
        Dim dirPath As String = Me.FolderBrowserDialog1.SelectedPath
        Me.TextBox7.Text = dirPath
        Dim i As Int16 = 0, ext As String

        For Each file In Directory.GetFiles(dirPath)
            ' Lowercased, as the wallpaper loader does, so "JPG" matches too.
            ext = LCase(Strings.Right(file, 3))
            ' Unlike the wallpaper loader, this one also accepts png, matching the filter used by
            ' StButton64.
            If ext = "jpg" Or ext = "bmp" Or ext = "png" Or ext = "peg" Or ext = "gif" Then
                ImageList1.Images.Add(Image.FromFile(file))
                Me.ListView6.Items.Add(file, i)
                Me.ListView6.Items(i).Checked = True
                i += 1
                ' i counts the pictures added, so the ninth match ends the scan.
                If i = 9 Then Exit For
            End If

        Next
        Me.ListView6.Refresh()
        Return
final:  End Sub

    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        StButton64.Enabled = RadioButton23.Checked
    End Sub

    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        GroupBox51.Enabled = RadioButton24.Checked
        StButton66.Enabled = RadioButton24.Checked
    End Sub

    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.CheckedChanged
        ' The handler runs on both check and uncheck, so leaving this mode enables all three
        ' controls again.
        GroupBox51.Enabled = Not RadioButton26.Checked
        StButton66.Enabled = Not RadioButton26.Checked
        StButton64.Enabled = Not RadioButton26.Checked
    End Sub

    '___________________________________________________AFFECTCOULEUR____________________________
    Private Sub StButton84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton84.Click
        ' Applies a colour picked in the dialog to the preview, the label and custcolor, and sends
        ' it at once.
        ColorDialog1.ShowDialog()
        StButton83.BaseColor = ColorDialog1.Color
        PictureBox71.BackColor = ColorDialog1.Color

        Label103.Text = "[ R:" & CStr(ColorDialog1.Color.R) & " G:" & CStr(ColorDialog1.Color.G) & " B:" & CStr(ColorDialog1.Color.B) & " ]"


        Dim c As UInteger
        ' Builds a 32-bit value with TrackBar2.Value in the top byte, then red, green and blue.
        ' Example: a track value of 50 with pure red gives 50 × 16777216 + 255 × 65536 =
        ' 855572480, which is &H32FF0000.
        c = TrackBar2.Value : c = c * 256 + ColorDialog1.Color.R : c = c * 256 + ColorDialog1.Color.G : c = c * 256 + ColorDialog1.Color.B

        ' Colour and afterglow get the same value, as every preset below also sets them.
        custcolor.ColorizationColor = c
        custcolor.ColorizationAfterglow = c
        DwmpSetColorizationParameters(custcolor, True)
    End Sub


    Private Sub RadioButton28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.CheckedChanged
        GroupBox54.Enabled = Me.RadioButton28.Checked
    End Sub

    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged
        GroupBox55.Enabled = Me.RadioButton29.Checked
    End Sub

    Private Sub RadioButton27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.CheckedChanged
        If Me.RadioButton27.Enabled = True Then
            GroupBox55.Enabled = False
            GroupBox54.Enabled = False
        End If

    End Sub
    '__________________________________________________________REGLAGE AERO____________________________
    Private Sub StButton67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton67.Click
        ' Every preset button follows one pattern: clear all highlights, mark itself red, load
        ' fixed colour and balance values into custcolor, send it, record its number in STDCOLOR,
        ' and let affectcust copy the result back into the controls. The glass reflection
        ' intensity keeps its previous value.
        clearbutton()
        StButton67.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1802811644
        custcolor.ColorizationAfterglowBalance = 43
        custcolor.ColorizationBlurBalance = 49
        custcolor.ColorizationColor = 1802811644
        custcolor.ColorizationColorBalance = 8
        DwmpSetColorizationParameters(custcolor, True)
        ' STDCOLOR numbers follow the buttons, from 1 for StButton67 up to 16 for StButton82.
        STDCOLOR = 1
        affectcust()
    End Sub

    Private Sub StButton68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton68.Click
        clearbutton()
        StButton68.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 2818590381
        custcolor.ColorizationAfterglowBalance = 11
        custcolor.ColorizationBlurBalance = 33
        custcolor.ColorizationColor = 2818590381
        custcolor.ColorizationColorBalance = 56
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 2
        affectcust()
    End Sub

    Private Sub StButton69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton69.Click
        clearbutton()
        StButton69.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 2150813133
        custcolor.ColorizationAfterglowBalance = 32
        custcolor.ColorizationBlurBalance = 44
        custcolor.ColorizationColor = 2150813133
        custcolor.ColorizationColorBalance = 24
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 3
        affectcust()
    End Sub

    Private Sub StButton70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton70.Click
        clearbutton()
        StButton70.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1712629248
        custcolor.ColorizationAfterglowBalance = 45
        custcolor.ColorizationBlurBalance = 50
        custcolor.ColorizationColor = 1712629248
        custcolor.ColorizationColorBalance = 5
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 4
        affectcust()
    End Sub

    Private Sub StButton71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton71.Click
        clearbutton()
        StButton71.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1721227575
        custcolor.ColorizationAfterglowBalance = 45
        custcolor.ColorizationBlurBalance = 50
        custcolor.ColorizationColor = 1721227575
        custcolor.ColorizationColorBalance = 5
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 5
        affectcust()
    End Sub

    Private Sub StButton72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton72.Click
        clearbutton()
        StButton72.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1425726478
        custcolor.ColorizationAfterglowBalance = 35
        custcolor.ColorizationBlurBalance = 60
        custcolor.ColorizationColor = 1425726478
        custcolor.ColorizationColorBalance = 5
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 6
        affectcust()
    End Sub

    Private Sub StButton73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton73.Click
        clearbutton()
        StButton73.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 2164235264
        custcolor.ColorizationAfterglowBalance = 32
        custcolor.ColorizationBlurBalance = 44
        custcolor.ColorizationColor = 2164235264
        custcolor.ColorizationColorBalance = 24
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 7
        affectcust()
    End Sub

    Private Sub StButton74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton74.Click
        clearbutton()
        StButton74.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 2832076559
        custcolor.ColorizationAfterglowBalance = 11
        custcolor.ColorizationBlurBalance = 33
        custcolor.ColorizationColor = 2832076559
        custcolor.ColorizationColorBalance = 56
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 8
        affectcust()
    End Sub

    Private Sub StButton75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton75.Click
        clearbutton()
        StButton75.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1425865980
        custcolor.ColorizationAfterglowBalance = 35
        custcolor.ColorizationBlurBalance = 60
        custcolor.ColorizationColor = 1425865980
        custcolor.ColorizationColorBalance = 5
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 9
        affectcust()
    End Sub

    Private Sub StButton76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton76.Click
        clearbutton()
        StButton76.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 2823756571
        custcolor.ColorizationAfterglowBalance = 11
        custcolor.ColorizationBlurBalance = 33
        custcolor.ColorizationColor = 2823756571
        custcolor.ColorizationColorBalance = 56
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 10
        affectcust()
    End Sub

    Private Sub StButton77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton77.Click
        clearbutton()
        StButton77.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1721271372
        custcolor.ColorizationAfterglowBalance = 45
        custcolor.ColorizationBlurBalance = 50
        custcolor.ColorizationColor = 1721271372
        custcolor.ColorizationColorBalance = 5
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 11
        affectcust()
    End Sub

    Private Sub StButton78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton78.Click
        clearbutton()
        StButton78.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1384995476
        custcolor.ColorizationAfterglowBalance = 34
        custcolor.ColorizationBlurBalance = 61
        custcolor.ColorizationColor = 1384995476
        custcolor.ColorizationColorBalance = 5
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 12
        affectcust()
    End Sub

    Private Sub StButton79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton79.Click
        clearbutton()
        StButton79.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 2238593953
        custcolor.ColorizationAfterglowBalance = 29
        custcolor.ColorizationBlurBalance = 40
        custcolor.ColorizationColor = 2238593953
        custcolor.ColorizationColorBalance = 29
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 13
        affectcust()
    End Sub

    Private Sub StButton80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton80.Click
        clearbutton()
        StButton80.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1895614456
        custcolor.ColorizationAfterglowBalance = 40
        custcolor.ColorizationBlurBalance = 48
        custcolor.ColorizationColor = 1895614456
        custcolor.ColorizationColorBalance = 12
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 14
        affectcust()
    End Sub

    Private Sub StButton81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton81.Click
        clearbutton()
        StButton81.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 1727987865
        custcolor.ColorizationAfterglowBalance = 45
        custcolor.ColorizationBlurBalance = 50
        custcolor.ColorizationColor = 1727987865
        custcolor.ColorizationColorBalance = 5
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 15
        affectcust()
    End Sub

    Private Sub StButton82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton82.Click
        clearbutton()
        StButton82.BaseColor = Color.Red
        custcolor.ColorizationAfterglow = 2153076053
        custcolor.ColorizationAfterglowBalance = 32
        custcolor.ColorizationBlurBalance = 44
        custcolor.ColorizationColor = 2153076053
        custcolor.ColorizationColorBalance = 24
        DwmpSetColorizationParameters(custcolor, True)
        STDCOLOR = 16
        affectcust()
    End Sub

    Private Sub affectcust()
        ' Errors are skipped line by line. A value outside a trackbar's Minimum to Maximum range
        ' makes setting Value throw; that bar then keeps its old position while the other controls
        ' still update.
        On Error Resume Next
        TrackBar2.Value = CInt(custcolor.ColorizationColorBalance)
        TrackBar3.Value = CInt(custcolor.ColorizationGlassReflectionIntensity)
        ' The mask drops the top byte, so CInt cannot overflow and only red, green and blue
        ' remain. The outer FromArgb then forces full opacity. Example: &H32FF0000 masks to
        ' &HFF0000, an opaque pure red.
        PictureBox71.BackColor = Color.FromArgb(255, Color.FromArgb(CInt(custcolor.ColorizationColor And &HFFFFFF)))
        StButton83.BaseColor = Color.FromArgb(255, Color.FromArgb(CInt(custcolor.ColorizationColor And &HFFFFFF)))
        ' The RGB label is read back from the preview colour, so it always agrees with what
        ' PictureBox71 shows.
        Label103.Text = "[ R:" & PictureBox71.BackColor.R.ToString() & " G:" & PictureBox71.BackColor.G.ToString() & " B:" & PictureBox71.BackColor.B.ToString() & " ]"
    End Sub

    Private Sub clearbutton()
        ' Resets all sixteen preset buttons before one is highlighted red, so only the chosen
        ' preset stands out.
        StButton67.BaseColor = Color.Transparent
        StButton68.BaseColor = Color.Transparent
        StButton69.BaseColor = Color.Transparent
        StButton70.BaseColor = Color.Transparent
        StButton71.BaseColor = Color.Transparent
        StButton72.BaseColor = Color.Transparent
        StButton73.BaseColor = Color.Transparent
        StButton74.BaseColor = Color.Transparent
        StButton75.BaseColor = Color.Transparent
        StButton76.BaseColor = Color.Transparent
        StButton77.BaseColor = Color.Transparent
        StButton78.BaseColor = Color.Transparent
        StButton79.BaseColor = Color.Transparent
        StButton80.BaseColor = Color.Transparent
        StButton81.BaseColor = Color.Transparent
        StButton82.BaseColor = Color.Transparent
    End Sub

    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        ' Changes only the reflection intensity and sends custcolor again immediately.
        custcolor.ColorizationGlassReflectionIntensity = CUInt(TrackBar3.Value)
        DwmpSetColorizationParameters(custcolor, True)
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        ' Derives three balances from one slider. Colour balance is the slider value, afterglow is
        ' six less but never below 0, and blur takes what remains of 100, clamped to 0 to 100.
        custcolor.ColorizationColorBalance = CUInt(TrackBar2.Value)
        Dim bal As Int16 = CShort(TrackBar2.Value - 6)
        If bal < 0 Then bal = 0
        custcolor.ColorizationAfterglowBalance = CUInt(bal)
        ' Examples: 30 gives afterglow 24 and blur 100 - 54 = 46. 4 gives afterglow 0 and blur 96.
        ' 60 gives afterglow 54 and a blur of -14, clamped to 0.
        bal = CShort(100 - (bal + TrackBar2.Value))
        If bal < 0 Then bal = 0
        If bal > 100 Then bal = 100
        custcolor.ColorizationBlurBalance = CUInt(bal)
        DwmpSetColorizationParameters(custcolor, True)
    End Sub

    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.CheckedChanged
        ' The handler runs on both check and uncheck, so both groups become usable again once
        ' another option is chosen.
        GroupBox54.Enabled = Not RadioButton30.Checked
        GroupBox55.Enabled = Not RadioButton30.Checked
    End Sub
End Class
