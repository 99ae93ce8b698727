' Applies the program's appearance tweaks by writing Explorer, DWM and shell-icon settings to the
' registry. initsub loads the taskbar, start-menu and hover-time controls from the same values
' that StButton86 saves and StButton89 resets, and StButton89 calls initsub last so the controls
' show the reset state. The two icon buttons make sure the target key exists and then hand its
' path to the external Components\Icon change.exe, which does the writing. The color button saves
' custcolor to the DWM key and copies it into defcolor, which GroupBox53's hide handler re-applies
' through DwmpSetColorizationParameters.
Imports System.ServiceProcess
Imports AnimationControl
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports Microsoft.WindowsAPICodePack.Shell

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path fragment placed between HKEY_LOCAL_MACHINE\ and "PC Boost\"; it has to be empty or end
    ''' in a backslash, e.g. "SOFTWARE\" gives HKEY_LOCAL_MACHINE\SOFTWARE\PC
    ''' Boost\Settings\Apperance\color.
    ''' </summary>
    Public regDir As String
    ''' <summary>
    ''' Folder prefix joined with no separator to "Components\Icon change.exe" and
    ''' "Themes\Default\*.ico", so it needs a trailing backslash.
    ''' </summary>
    Public installDirectory As String

    ''' <summary>
    ''' Bound by ordinal through EntryPoint rather than by name; the parameter structure goes ByRef,
    ''' so the native call reads the caller's fields directly. GroupBox53's hide handler is the
    ''' caller here.
    ''' </summary>
    <DllImport("dwmapi.dll", EntryPoint:="#131")> Public Shared Function DwmpSetColorizationParameters(ByRef dcpParams As DwmColorParams, ByVal someBool As Boolean) As Integer

    End Function
    <DllImport("dwmapi.dll", EntryPoint:="#127")> Public Shared Function DwmpGetColorizationParameters(ByRef dcpParams As DwmColorParams) As Integer

    End Function
    <DllImport("shell32.dll", CharSet:=CharSet.Unicode)> Private Shared Function SHEmptyRecycleBin(ByVal hwnd As IntPtr, ByVal pszRootPath As String, ByVal dwFlags As RecycleFlags) As Integer

    End Function
    Public e As EventArgs


    ''' <summary>
    ''' Saved unchanged as the "stdcolor" value when the color settings are stored; nothing in this
    ''' file assigns it.
    ''' </summary>
    Public STDCOLOR As Int16
    ''' <summary>
    ''' Writes each custcolor field to its same-named value under the user's DWM key, then records
    ''' which of the four color radio buttons is chosen and STDCOLOR under the program's own HKLM
    ''' settings key.
    ''' </summary>
    Private Sub StButton85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton85.Click

        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationAfterglow", custcolor.ColorizationAfterglow)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationAfterglowBalance", custcolor.ColorizationAfterglowBalance)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationBlurBalance", custcolor.ColorizationBlurBalance)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationColor", custcolor.ColorizationColor)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationColorBalance", custcolor.ColorizationColorBalance)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationGlassReflectionIntensity", custcolor.ColorizationGlassReflectionIntensity)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationOpaqueBlend", custcolor.ColorizationOpaqueBlend)



        ' _color starts at 0, so with none of the four radio buttons checked the saved "change"
        ' value is 0; otherwise RadioButton27 to RadioButton30 give 1 to 4 in that order.
        Dim _color As UShort
        If RadioButton27.Checked = True Then
            _color = 1
        ElseIf RadioButton28.Checked = True Then
            _color = 2
        ElseIf RadioButton29.Checked = True Then
            _color = 3
        ElseIf RadioButton30.Checked = True Then
            _color = 4
        End If
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\color", "change", _color)
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\color", "stdcolor", STDCOLOR)

        ' After this, hiding GroupBox53 re-applies the colors just saved instead of whatever
        ' defcolor held before.
        defcolor = custcolor

    End Sub

    Private Sub GroupBox53_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox53.VisibleChanged

        ' Runs on every visibility change but acts only when the box becomes hidden; the
        ' ColorizationColor check skips the DWM call while defcolor holds a color of 0.
        If GroupBox53.Visible = False And defcolor.ColorizationColor <> 0 Then DwmpSetColorizationParameters(defcolor, True)

    End Sub

    ''' <summary>
    ''' Fills the taskbar, start-menu and hover-time controls from the Explorer Advanced key,
    ''' reading the same value names that StButton86 writes.
    ''' </summary>
    Private Sub initsub()
        ' A missing value falls back to the default 0 and a missing key makes GetValue return
        ' Nothing; both read as unchecked, while any nonzero number, such as a TaskbarGlomLevel of
        ' 2, reads as checked.
        CheckBox84.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarAnimations", 0)
        CheckBox85.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSizeMove", 0)
        CheckBox86.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSmallIcons", 0)
        CheckBox87.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarGlomLevel", 0)
        'start menu
        ' Each box reads back the value that the save writes for it: 1 for the menu alone, 2 for
        ' the icon (with or without the menu), 0 for neither.
        CheckBox89.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", 0) = 1
        CheckBox90.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", 0) = 1
        CheckBox91.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", 0) = 1
        CheckBox92.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", 0) = 1
        CheckBox93.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", 0) = 1


        ' Example: when StButton86 saved both Computer boxes checked, Start_ShowMyComputer is 2,
        ' so on reload CheckBox88 is checked and CheckBox89 is not.
        CheckBox88.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", 0) = 2
        CheckBox94.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", 0) = 2
        CheckBox95.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", 0) = 2
        CheckBox96.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", 0) = 2
        CheckBox97.Checked = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", 0) = 2

        ' The stored number is assigned as is, so a value outside NumericUpDown18's Minimum to
        ' Maximum range makes the control throw ArgumentOutOfRangeException.
        NumericUpDown18.Value = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "ThumbnailLivePreviewHoverTime", 0)
    End Sub

    ''' <summary>
    ''' Sets a custom icon for the drive chosen in DriveListBox5 by preparing its DriveIcons key in
    ''' HKLM and launching the icon helper on it.
    ''' </summary>
    Private Sub StButton87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton87.Click

        Dim _dir As String
        Dim pointername As String = ""
        Dim ch As Char
        Dim i As Integer
        ' Needs a selected drive; with none, ToString on Nothing throws before any registry work.
        Dim name As String = DriveListBox5.SelectedItem.ToString
        ' Drops every space so the name reaches the helper as one argument, e.g. an item "c:
        ' [Disk]" becomes "c:[Disk]".
        For i = 0 To name.Length - 1
            ch = name.Chars(i)
            If ch <> " " Then
                pointername = pointername & ch
            End If
        Next
        ' Only the first character of the item, the drive letter, names the subkey, e.g.
        ' ...\DriveIcons\c\DefaultIcon for the item above.
        _dir = "SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\DriveIcons\" & Microsoft.VisualBasic.Left(DriveListBox5.SelectedItem.ToString, 1) & "\DefaultIcon"
        ' Creating the key here means it already exists when the helper opens it; Close releases
        ' the handle at once because nothing is written through it.
        Registry.LocalMachine.CreateSubKey(_dir).Close()
        ' The key path is wrapped in quotes so it stays one argument whatever it contains.
        Process.Start(installDirectory + "Components\Icon change.exe", pointername & " ""HKEY_LOCAL_MACHINE\" & _dir & """")
    End Sub

    ''' <summary>
    ''' Saves the checkbox and hover-time settings. Each start-menu item has a menu box and an icon
    ''' box folded into one value: both or icon only give 2, menu only 1, neither 0; e.g. CheckBox92
    ''' checked alone sets Start_ShowControlPanel to 1.
    ''' </summary>
    Private Sub StButton86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton86.Click

        'taskbar
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarAnimations", Val(CheckBox84.Checked), RegistryValueKind.DWord)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSizeMove", Val(CheckBox85.Checked), RegistryValueKind.DWord)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSmallIcons", Val(CheckBox86.Checked), RegistryValueKind.DWord)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarGlomLevel", Val(CheckBox87.Checked), RegistryValueKind.DWord)

        'start menu
        If CheckBox89.Checked = True And CheckBox88.Checked = True Then 'icon&menu
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", 2)
        ElseIf CheckBox89.Checked = True Then 'menu only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", 1)
        ElseIf CheckBox88.Checked = True Then 'icon only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", 2)
        Else
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", 0)
        End If
        If CheckBox90.Checked = True And CheckBox94.Checked = True Then 'icon&menu
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", 2)
        ElseIf CheckBox90.Checked = True Then 'menu only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", 1)
        ElseIf CheckBox94.Checked = True Then 'icon only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", 2)
        Else
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", 0)
        End If

        If CheckBox91.Checked = True And CheckBox95.Checked = True Then 'icon&menu
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", 2)
        ElseIf CheckBox91.Checked = True Then 'menu only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", 1)
        ElseIf CheckBox95.Checked = True Then 'icon only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", 2)
        Else
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", 0)
        End If
        If CheckBox92.Checked = True And CheckBox96.Checked = True Then 'icon&menu
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", 2)
        ElseIf CheckBox92.Checked = True Then 'menu only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", 1)
        ElseIf CheckBox96.Checked = True Then 'icon only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", 2)
        Else
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", 0)
        End If
        If CheckBox93.Checked = True And CheckBox97.Checked = True Then 'icon&menu
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", 2)
        ElseIf CheckBox93.Checked = True Then 'menu only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", 1)
        ElseIf CheckBox97.Checked = True Then 'icon only
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", 2)
        Else
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", 0)
        End If

        'flip3D
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "ThumbnailLivePreviewHoverTime", Val(NumericUpDown18.Value), RegistryValueKind.DWord)

        ' mode is set before Show so it is already in place when Form2 appears.
        Form2.mode = 3
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Changes the icon for the shell item chosen in ComboBox11, using one of two registry layouts
    ''' depending on which list the item is in.
    ''' </summary>
    Private Sub StButton88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton88.Click

        Dim clsid As String = ""

        Dim pointername As String = ""
        Dim ch As Char
        Dim i As Integer
        ' With no item selected there is nothing to change.
        If ComboBox11.SelectedItem Is Nothing Then Exit Sub
        ' Spaces are removed from the item text so it reaches the helper as one argument, e.g.
        ' "Recylebin full" becomes "Recylebinfull".
        Dim name As String = ComboBox11.SelectedItem.ToString
        For i = 0 To name.Length - 1
            ch = name.Chars(i)
            If ch <> " " Then
                pointername = pointername & ch
            End If
        Next
        'type1
        If ComboBox11.SelectedItem = "Desktop" Then
            clsid = "{59031a47-3f72-44a7-89c5-5595fe6b30ee}"
        End If
        If ComboBox11.SelectedItem = "My Documents" Then
            clsid = "{450D8FBA-AD25-11D0-98A8-0800361B1103}"
        End If
        If ComboBox11.SelectedItem = "Computer" Then
            clsid = "{20D04FE0-3AEA-1069-A2D8-08002B30309D}"

        End If
        If ComboBox11.SelectedItem = "Network" Then
            clsid = "{F02C1A0D-BE21-4350-88B0-7367FC96EF3C}"

        End If
        If ComboBox11.SelectedItem = "Recylebin empty" Then
            clsid = "{645FF040-5081-101B-9F08-00AA002F954E}"

        End If
        If ComboBox11.SelectedItem = "Recylebin full" Then
            clsid = "{645FF040-5081-101B-9F08-00AA002F954E}"

        End If
        ' The Exit Sub ends the method here, so an item that is in both lists, such as Computer,
        ' never reaches the icon-index table below.
        If clsid <> "" Then
            Dim _dir As String
            _dir = "Software\Classes\CLSID\" & clsid & "\DefaultIcon"
            ' The CLSID DefaultIcon key is created under HKCU, not HKLM, so only the current
            ' user's classes are changed.
            Registry.CurrentUser.CreateSubKey(_dir).Close()


            Process.Start(installDirectory + "Components\Icon change.exe", pointername & " ""HKEY_CURRENT_USER\" & _dir & """")
            Exit Sub
        End If
        ' Items that are in neither list leave iconIndex empty and the method ends without
        ' launching the helper.
        Dim iconIndex As String = ""
        If ComboBox11.SelectedItem = "Floppy 3.5" Then
            iconIndex = "6"
        End If
        If ComboBox11.SelectedItem = "Floppy 5.25" Then
            iconIndex = "5"
        End If
        If ComboBox11.SelectedItem = "Hard disk" Then
            iconIndex = "8"
        End If
        If ComboBox11.SelectedItem = "cd rom" Then
            iconIndex = "11"
        End If
        If ComboBox11.SelectedItem = "Computer" Then
            iconIndex = "15"
        End If
        If ComboBox11.SelectedItem = "DVD-ROM" Then
            iconIndex = "59"
        End If
        If ComboBox11.SelectedItem = "Audio-CD" Then
            iconIndex = "40"
        End If
        If ComboBox11.SelectedItem = "Removable Disk Drive" Then
            iconIndex = "7"
        End If
        If ComboBox11.SelectedItem = "Network drive" Then
            iconIndex = "9"
        End If
        If ComboBox11.SelectedItem = "Network drive offliine" Then
            iconIndex = "10"
        End If
        If ComboBox11.SelectedItem = "RAM drive" Then
            iconIndex = "12"
        End If
        If ComboBox11.SelectedItem = "User Account Control" Then
            iconIndex = "77"
        End If
        If ComboBox11.SelectedItem = "Entire Network" Then
            iconIndex = "13"
        End If
        If ComboBox11.SelectedItem = "Network Computer" Then
            iconIndex = "15"
        End If
        If ComboBox11.SelectedItem = "Folder (Closed)" Then
            iconIndex = "3"
        End If
        If ComboBox11.SelectedItem = "Floder (open)" Then
            iconIndex = "4"
        End If
        If iconIndex <> "" Then
            Dim _dir As String
            _dir = "SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Icons"
            ' The Shell Icons key is shared by all these items; the index passed to the helper
            ' picks which entry inside it is changed.
            Registry.LocalMachine.CreateSubKey(_dir).Close()

            ' The helper receives the space-free item name, the full key path in quotes, and the
            ' Shell Icons value name, separated by spaces.
            Process.Start(installDirectory + "Components\Icon change.exe", pointername & " ""HKEY_LOCAL_MACHINE\" & _dir & """ " & iconIndex)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Restores the default taskbar, start-menu, hover-time and icon settings, removes the custom
    ''' drive and shell icon keys, and then reloads the controls.
    ''' </summary>
    Private Sub StButton89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton89.Click
        ' Any failing step, such as an access error on HKLM or a missing key, is skipped and the
        ' next statement runs, so the remaining defaults and the initsub reload still happen.
        On Error Resume Next
        'taskbar
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarAnimations", 1, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSizeMove", 0, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarSmallIcons", 0, RegistryValueKind.DWord)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "TaskbarGlomLevel", 0, RegistryValueKind.DWord)
        'start menu
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyComputer", 1)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyGames", 1)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowMyDocs", 1)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowControlPanel", 1)
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "Start_ShowDownloads", 1)
        'flip3D
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "ThumbnailLivePreviewHoverTime", 500)


        'icon change
        Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{59031a47-3f72-44a7-89c5-5595fe6b30ee}\DefaultIcon", "", installDirectory + "Themes\Default\desktop.ico, 0")
        ' Each default icon points at a file under Themes\Default with ", 0" after the path,
        ' following the same "path, index" form for every entry.
        Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{450D8FBA-AD25-11D0-98A8-0800361B1103}\DefaultIcon", "", installDirectory + "Themes\Default\mydocuments.ico, 0")
        Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{20D04FE0-3AEA-1069-A2D8-08002B30309D}\DefaultIcon", "", installDirectory + "Themes\Default\mycomputer.ico, 0")
        Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{F02C1A0D-BE21-4350-88B0-7367FC96EF3C}\DefaultIcon", "", installDirectory + "Themes\Default\network.ico, 0")
        ' The recycle bin keeps its two icons in the values "empty" and "full".
        Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon", "empty", installDirectory + "Themes\Default\rempty.ico, 0")
        Registry.SetValue("HKEY_CURRENT_USER\Software\Classes\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon", "full", installDirectory + "Themes\Default\rfull.ico, 0")

        ' DeleteSubKeyTree throws when the key does not exist, as after a reset with no custom
        ' icons; On Error Resume Next carries on past it to the next delete.
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\DriveIcons")
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Icons")

        ' Reloads the controls last so they show the values just written; with every start-menu
        ' value set to 1, only the menu boxes end up checked.
        initsub()
    End Sub

End Class
