Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.ComponentModel
Imports System.Security.AccessControl


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' VB bounds are upper indices, so each array holds one more slot than declared: lis(1000) has
    ''' 1001 entries, 0 to 1000.
    ''' </summary>
    Public lis(1000) As String
    Public lisa(1000) As Boolean
    Public logonlist(500) As String
    Public logonlistact(500) As Boolean
    Public walllist(500) As String
    Public walllistact(500) As Boolean
    ''' <summary>
    ''' Int16 counts stop at 32767; a larger value overflows.
    ''' </summary>
    Public usageh(500) As Int16
    Public img(60) As Image
    Public usagehm(500) As Int16
    Private read(10, 150) As Int16
    Private write(10, 150) As Int16
    Public bw1 As New ListBox
    Dim DIRC(99999) As String
    Public bw As New ListBox
    Public ulist(1000) As String
    Private values(10) As UInteger
    Private defcolor As New DwmColorParams
    Private custcolor As New DwmColorParams
    Public imagelist2 As New ImageList
    Private IsFormBeingDragged As Boolean = False
    Private statustext(5) As String
    ''' <summary>
    ''' These initializers run before InitializeComponent in New, so Icon here is the form's icon
    ''' before any designer setting applies.
    ''' </summary>
    Private WithEvents tbutton1 As New ThumbnailToolBarButton(Icon, "One Click Optimization")
    Private WithEvents tbutton2 As New ThumbnailToolBarButton(Icon, "Game mode")
    Private WithEvents tbutton3 As New ThumbnailToolBarButton(Icon, "Tools")
    Private WithEvents tbutton4 As New ThumbnailToolBarButton(Icon, "Update")

    ' Colour channels and the falling channel of the animated background that Draw paints.
    Private cl2, cl3, cl4, cl5 As Integer
    ' Sweep of the disk pie (Timer7) and the free share of the selected drive (loaddisk).
    Private pieSweep As Short
    Private freespace As Short
    Private processes As SortedList(Of String, Process)
    ' The processor rule list that Form5 edits, a subkey of Settings\Processor.
    Public pcur As String
    Dim t9state As Short
    Dim DIRCP As Short
    Dim t10 As Integer
    Dim dmode As Short
    Dim t11 As Short
    Dim smode As Short
    Dim upcurrent As Integer
    ' Size unit of the file search; Label62_Click cycles it.
    Dim sizeUnit As Long = 1024
    ' The wallpaper page: first slot shown, and the collection with its ticks.
    Dim wIndex As Integer
    Dim wName() As String
    Dim wEnabled() As Boolean
    ' The theme that Form6 asks display(4) to switch to.
    Public themenames As String
    Private dragOffset As Point

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        regDir = "SOFTWARE\RalviVex Softwares\"
        ' The setup writes its own folder, which holds PcBoost and its data, as Location.
        installDirectory = Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost", "Location", Application.StartupPath & "\")
        systemDrive = Environment.GetEnvironmentVariable("SystemDrive") & "\"
        For Each i As Integer In {0, 1, 2, 3, 4, 5, 23, 24, 27, 29, 30}
            img(i) = getimage(installDirectory & "Images\img" & i & ".png")
        Next
        For Each list As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox In {DriveListBox1, DriveListBox2, DriveListBox3, DriveListBox4, DriveListBox5, DriveListBox6}
            If list.Items.Count > 0 Then list.SelectedIndex = 0
        Next
        ' The designer parks the window off screen; it opens centred on the processor section.
        Left = (Screen.PrimaryScreen.WorkingArea.Width - Width) \ 2
        Top = (Screen.PrimaryScreen.WorkingArea.Height - Height) \ 2
        PictureBox19_Click(sender, e)
    End Sub

    ''' <summary>Raises the section icon under the mouse; the others rest on their line.</summary>
    Private Sub hover(ByVal icon As PictureBox)
        For Each p As PictureBox In {PictureBox18, PictureBox19, PictureBox20, PictureBox21, PictureBox22}
            p.Top = If(p Is icon, 8, 12)
        Next
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
        hover(Nothing)
        ' The window has no border: dragging its background with the left button moves it.
        If e.Button = MouseButtons.Left Then
            If Not IsFormBeingDragged Then
                IsFormBeingDragged = True
                dragOffset = e.Location
            End If
            Location = New Point(Left + e.X - dragOffset.X, Top + e.Y - dragOffset.Y)
        Else
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub PictureBox18_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox18.MouseMove, PictureBox19.MouseMove, PictureBox20.MouseMove, PictureBox21.MouseMove, PictureBox22.MouseMove
        hover(sender)
    End Sub

    ''' <summary>
    ''' Makes section n active, as activate6 does for section 6: the side buttons take its
    ''' captions, those it has no use for hide, and its first panel opens.
    ''' </summary>
    Private Sub opensection(ByVal n As Integer, ByVal ParamArray captions() As String)
        active = n
        clearall()
        Dim buttons() As SemitransparentForm.StButton = {StButton1, StButton2, StButton3, StButton4, StButton5}
        For i As Integer = 0 To 4
            buttons(i).Visible = i < captions.Length
            If i < captions.Length Then buttons(i).ButtonText = captions(i)
        Next
        StButton1_Click(StButton1, EventArgs.Empty)
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click, StButton108.Click
        opensection(1, "   Themes", "   Wallpaper", "   Aero colour", "   Logon screen", "   Taskbar and icons")
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click, StButton109.Click
        opensection(2, "   CPU Status", "   Process List", "   Restrictions", "   Settings")
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click, StButton110.Click
        opensection(3, "   RAM Status", "   Process List", "   Restrictions", "   RAM Boost")
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        opensection(4, "   Disk Status", "   File Search", "   Defragment", "   Disk Cleaner", "   Folder Arrange")
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click, tbutton4.Click
        opensection(5, "   Updates", "   Feedback")
    End Sub

    ''' <summary>Marks side button n as the chosen one.</summary>
    Private Sub setbtn(ByVal n As Integer)
        Dim buttons() As SemitransparentForm.StButton = {StButton1, StButton2, StButton3, StButton4, StButton5}
        For i As Integer = 0 To 4
            buttons(i).BaseColor = If(i = n - 1, Color.Gold, Color.Transparent)
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Using g As Graphics = CreateGraphics()
            Draw(g)
        End Using
    End Sub

    ''' <summary>Fills the processor status panel from what is stored under Settings\Processor.</summary>
    Private Sub processorstatus()
        Dim key As String = "HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor"
        Label14.Text = "Processor Name  : " & Registry.GetValue(key, "Name", "")
        Label1.Text = "Caption  : " & Registry.GetValue(key, "Caption", "")
        Label2.Text = "Clock speed  : " & Registry.GetValue(key, "CPUSpeed", "") & " MHz"
        Label3.Text = "Device ID  : " & Registry.GetValue(key, "Deviceid", "")
        Label5.Text = "Level  : " & Registry.GetValue(key, "Level", "")
        Label4.Text = "Processor ID  : " & Registry.GetValue(key, "Processorid", "")
        Label15.Text = "Type  : " & Registry.GetValue(key, "Type", "")
        Label17.Text = "Availability  : " & Registry.GetValue(key, "Avillability", "")
        Label16.Text = "Status  : " & Registry.GetValue(key, "Status", "")
        Dim t As Short = Val(Registry.GetValue(key, "Usage", "0"))
        Label18.Text = Str(t) & " %"
        PictureBox8.Width = (t * 460) / 100
    End Sub

    ''' <summary>
    ''' Refreshes the processor panel and its usage history each second while section 2 is active,
    ''' as Timer6 does for memory.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If active <> 2 Then
            Timer2.Enabled = False
            Exit Sub
        End If
        processorstatus()
        Dim i, avg, lastx, lasty As Short
        For i = 0 To 48
            usageh(i) = usageh(i + 1)
            avg = avg + usageh(i)
        Next
        avg = avg / 48
        Label20.Text = Str(avg) & " %"
        usageh(48) = Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Processor", "Usage", "0"))
        Using graphic As Graphics = PictureBox25.CreateGraphics()
            graphic.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            graphic.DrawImage(img(23), 0, 0)
            For i = 0 To 48
                Dim x1 As Short = i * 10
                Dim y1 As Short = 77 - ((usageh(i) * 77) / 100)
                graphic.DrawLine(Pens.Aquamarine, lastx, lasty, x1, y1)
                lastx = x1
                lasty = y1
            Next
        End Using
    End Sub

    Private Sub StButton103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton103.Click, tbutton2.Click
        activate6()
        GroupBox64.Top = 82
        GroupBox64.Left = 165
        GroupBox64.Visible = True
    End Sub

    Private Sub StButton107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton107.Click, tbutton3.Click
        activate6()
        GroupBox65.Top = 82
        GroupBox65.Left = 165
        GroupBox65.Visible = True
    End Sub

    Private Sub StButton112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton112.Click
        FormAbout.Show()
    End Sub

    Private Sub StButton113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton113.Click
        WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Opens the tool dashboard where this window stands and parks this one off screen; Form6's
    ''' StButton118 brings it back to Form6's position.
    ''' </summary>
    Private Sub StButton118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton118.Click
        Form6.Top = Top
        Form6.Left = Left
        Form6.Show()
        Left = 10000
    End Sub

    ''' <summary>
    ''' Opens, for Form6, the panel of tool n: 1 defragment, 2 registry cleanup, 3 control panel
    ''' (taskbar, start menu and icons), 4 switch theme (applies themenames), 7 update.
    ''' </summary>
    Public Sub display(ByVal n As Integer)
        Select Case n
            Case 1
                PictureBox21_Click(Me, EventArgs.Empty)
                StButton3_Click(StButton3, EventArgs.Empty)
            Case 2
                StButton107_Click(Me, EventArgs.Empty)
            Case 3
                PictureBox18_Click(Me, EventArgs.Empty)
                StButton5_Click(StButton5, EventArgs.Empty)
            Case 4
                PictureBox18_Click(Me, EventArgs.Empty)
                ComboBox12.SelectedItem = themenames
                applaytheme(themenames)
            Case 7
                PictureBox22_Click(Me, EventArgs.Empty)
        End Select
    End Sub

    ''' <summary>Lists the installed themes (theme values list0, list1, ... up to "null") and selects the first.</summary>
    Public Sub inittheme()
        ComboBox12.Items.Clear()
        Dim lp As Short = 0
        Do Until If(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\theme", "list" & lp.ToString.Trim, "null"), "null") = "null"
            ComboBox12.Items.Add(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\theme", "list" & lp.ToString.Trim, "null"))
            lp = lp + 1
        Loop
        ' With no theme installed Panel13 covers the preview with its hint.
        Panel13.Visible = ComboBox12.Items.Count = 0
        If ComboBox12.Items.Count > 0 Then ComboBox12.SelectedIndex = 0
    End Sub

    ''' <summary>Previews the selected theme from its settings.xml, as Form6's loadtheme does.</summary>
    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        Dim dir As String = installDirectory & "Themes\" & ComboBox12.SelectedItem & "\"
        Dim doc As New Xml.XmlDocument
        doc.Load(dir & "settings.xml")
        Dim node As Xml.XmlElement = doc.GetElementsByTagName("PcBoostTheme").Item(0)
        Label109.Text = "Author  : " & If(node.HasAttribute("author"), node.GetAttribute("author"), "Unknown")
        Label110.Text = "Date     : " & IO.File.GetLastWriteTime(dir & "settings.xml").ToShortDateString
        node = doc.GetElementsByTagName("Wallpaper").Item(0)
        Dim pictures() As PictureBox = {PictureBox78, PictureBox77, PictureBox76, PictureBox75}
        For i As Integer = 0 To 3
            pictures(i).Image = If(node.HasAttribute("list" & i), getimage(dir & node.GetAttribute("list" & i)), img(24))
        Next
        node = doc.GetElementsByTagName("login").Item(0)
        PictureBox79.Image = If(node.HasAttribute("list0"), getimage(dir & node.GetAttribute("list0")), img(24))
        PictureBox80.Image = If(node.HasAttribute("list1"), getimage(dir & node.GetAttribute("list1")), img(24))
        node = doc.GetElementsByTagName("color").Item(0)
        StButton94.BaseColor = Color.FromArgb(255, Color.FromArgb(CInt(Val(node.GetAttribute("ColorizationColor")) Mod 16777216)))
        ' The Default theme's pictures stand for every icon the theme leaves out.
        node = doc.GetElementsByTagName("icons").Item(0)
        Dim icons() As PictureBox = {PictureBox81, PictureBox83, PictureBox84, PictureBox85, PictureBox86, PictureBox87}
        Dim names() As String = {"Desktop", "MyDocuments", "ICON8", "ICON3", "Computer", "Recylebinempty"}
        Dim defaults() As String = {"Desktop", "Documents", "Drive", "Folder", "Mycomputer", "Recycle"}
        For i As Integer = 0 To 5
            icons(i).Image = getimage(installDirectory & "Themes\Default\" & defaults(i) & ".png")
            If node.HasAttribute(names(i)) Then icons(i).Image = getimage(dir & node.GetAttribute(names(i)).Split(","c)(0))
        Next
    End Sub

    ''' <summary>Adds to the theme root an element with the values of key that are set, as attributes.</summary>
    Private Function themeElement(ByVal doc As Xml.XmlDocument, ByVal name As String, ByVal key As String, ByVal ParamArray values() As String) As Xml.XmlElement
        Dim node As Xml.XmlElement = doc.DocumentElement.AppendChild(doc.CreateElement(name))
        For Each value As String In values
            Dim data As Object = Registry.GetValue(key, value, Nothing)
            If data IsNot Nothing Then node.SetAttribute(value, data.ToString)
        Next
        Return node
    End Function

    ''' <summary>Copies a collection's "list 0", "list 1", ... up to "null" into listN attributes.</summary>
    Private Sub themeList(ByVal node As Xml.XmlElement, ByVal key As String)
        Dim x As Short = 0
        Do Until If(Registry.GetValue(key, "list " & x.ToString.Trim, "null"), "null") = "null"
            node.SetAttribute("list" & x.ToString.Trim, Registry.GetValue(key, "list " & x.ToString.Trim, "null"))
            x = x + 1
        Loop
    End Sub

    ''' <summary>
    ''' Export currently applied settings: the settings now in force, in the settings.xml format
    ''' that applaytheme reads, go to Form2 (mode 4), which packs them with their pictures and icons.
    ''' </summary>
    Private Sub StButton90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton90.Click
        Dim key As String = "HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Apperance\"
        Dim advanced As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
        Dim doc As New Xml.XmlDocument
        Dim root As Xml.XmlElement = doc.AppendChild(doc.CreateElement("PcBoostTheme"))
        root.SetAttribute("version", "1000")
        root.SetAttribute("author", Environment.UserName)
        themeList(themeElement(doc, "Wallpaper", key & "Wallpaper", "change", "report", "delay", "position"), key & "Wallpaper\Collection")
        Dim node As Xml.XmlElement = themeElement(doc, "color", key & "color", "change", "stdcolor")
        node.SetAttribute("areoenable", Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "Composition", 1))
        Dim current As New DwmColorParams
        DwmpGetColorizationParameters(current)
        node.SetAttribute("ColorizationColor", current.ColorizationColor)
        node.SetAttribute("ColorizationColorBalance", current.ColorizationColorBalance)
        node.SetAttribute("ColorizationGlassReflectionIntensity", current.ColorizationGlassReflectionIntensity)
        node = themeElement(doc, "login", key & "logon", "change", "report", "delay", "style")
        node.SetAttribute("DisableStartupSound", Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\BootAnimation", "DisableStartupSound", 0))
        themeList(node, key & "logon\Collection")
        themeElement(doc, "advanced", advanced, "TaskbarAnimations", "TaskbarSizeMove", "TaskbarSmallIcons", "TaskbarGlomLevel", "Start_ShowMyComputer", "Start_ShowMyGames", "Start_ShowMyDocs", "Start_ShowControlPanel", "Start_ShowDownloads", "ThumbnailLivePreviewHoverTime")
        node = themeElement(doc, "icons", advanced)
        Dim clsid As String = "HKEY_CURRENT_USER\Software\Classes\CLSID\{"
        Dim icons(,) As String = {{"Desktop", "59031a47-3f72-44a7-89c5-5595fe6b30ee"}, {"MyDocuments", "450D8FBA-AD25-11D0-98A8-0800361B1103"}, {"Computer", "20D04FE0-3AEA-1069-A2D8-08002B30309D"}, {"Network", "F02C1A0D-BE21-4350-88B0-7367FC96EF3C"}, {"Recylebinempty", "645FF040-5081-101B-9F08-00AA002F954E"}, {"Recylebinfull", "645FF040-5081-101B-9F08-00AA002F954E"}}
        For i As Integer = 0 To 5
            ' The recycle bin keeps its two icons in the values "empty" and "full".
            Dim data As Object = Registry.GetValue(clsid & icons(i, 1) & "}\DefaultIcon", If(i < 4, "", If(i = 4, "empty", "full")), Nothing)
            If data IsNot Nothing Then node.SetAttribute(icons(i, 0), data)
        Next
        For Each drive As Object In DriveListBox5.Items
            Dim data As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\DriveIcons\" & Strings.Left(drive.ToString, 1) & "\DefaultIcon", "", Nothing)
            If data IsNot Nothing Then node.SetAttribute(Strings.Left(drive.ToString, 1), data)
        Next
        For i As Integer = 0 To 99
            Dim data As Object = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Icons", i.ToString, Nothing)
            If data IsNot Nothing Then node.SetAttribute("ICON" & i, data)
        Next
        SaveFileDialog1.Filter = "Pc Boost Windows 7 Themes(*.theme7)|*.theme7"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Form2.xDoc = doc
            ' Form2 takes the theme name after the last backslash of fname.
            Form2.fname = SaveFileDialog1.FileName.Replace("/", "\")
            Form2.mode = 4
            Form2.Show()
        End If
    End Sub

    ''' <summary>Import Themes: Form2 (mode 5) unpacks the theme into Themes\name and lists it.</summary>
    Private Sub StButton91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton91.Click
        OpenFileDialog1.Filter = "Pc Boost Windows 7 Themes(*.theme7)|*.theme7"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Form2.fname = OpenFileDialog1.FileName.Replace("/", "\")
            Form2.mode = 5
            Form2.Show()
        End If
    End Sub

#Region "One Click Optimization"
    ''' <summary>
    ''' Runs the optimization once StButton99 has collected the choices: onstatus 1 waits for them,
    ''' 2 applies the service and startup choices (BackgroundWorker5), 3 cleans the temporary
    ''' folders (OneClickCleaner), 4 cleans the registry (Form2 mode 8), 5 is done.
    ''' </summary>
    Private Sub TimerOneClick_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerOneClick.Tick
        If onstatus = 1 And Label124.Visible Then
            ' Unchecked services, with the services behind the four questions, and unchecked startup entries.
            Dim stops As New List(Of String)
            Dim asked() As String = {"Dnscache", "LanmanWorkstation", "Spooler", "WPCSvc"}
            For i As Integer = 0 To CheckedListBox3.Items.Count - 1
                If Not CheckedListBox3.GetItemChecked(i) Then stops.Add(If(i < 4, asked(i), CheckedListBox3.Items(i).ToString.Replace("Service name :", "")))
            Next
            Dim removes As New List(Of String)
            For i As Integer = 0 To CheckedListBox1.Items.Count - 1
                If Not CheckedListBox1.GetItemChecked(i) Then removes.Add(Split(CheckedListBox1.Items(i).ToString, " " & vbTab)(0))
            Next
            onstatus = 2
            Label120.Text = "Optimizing system services and startup programs"
            BackgroundWorker5.RunWorkerAsync(New String() {String.Join(vbTab, stops), String.Join(vbTab, removes)})
        ElseIf (onstatus = 2 And Not BackgroundWorker5.IsBusy) Or (onstatus = 3 And Not OneClickCleaner.IsBusy) Or (onstatus = 4 And Not Form2.Visible) Then
            nexttask()
        End If
    End Sub

    ''' <summary>Starts the task after the current one: temporary files, registry, then the end of the run.</summary>
    Private Sub nexttask()
        onstatus = onstatus + 1
        If onstatus = 3 Then
            Label120.Text = "Cleaning temporary files"
            OneClickCleaner.RunWorkerAsync()
        ElseIf onstatus = 4 Then
            setper3(75)
            Label120.Text = "Cleaning registry"
            Form2.mode = 8
            Form2.Show()
        Else
            setper3(100)
            Label120.Text = "One Click Optimization completed"
            TimerOneClick.Enabled = False
            Timer12.Enabled = False
            Label122.Text = "One Click Optimization completed."
            StButton99.ButtonText = "Finish"
            StButton99.Visible = True
        End If
    End Sub

    ''' <summary>Shows the time since the optimization started.</summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        Label123.Text = FormatTimeSpan(Now.TimeOfDay - time1)
    End Sub

    ''' <summary>Skip this task: the run goes on with the next task without waiting for this one.</summary>
    Private Sub StButton102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton102.Click
        If onstatus = 2 Then
            nexttask()
        ElseIf onstatus = 3 Then
            OneClickCleaner.CancelAsync()
            nexttask()
        ElseIf onstatus = 4 Then
            Form2.Close()
        End If
    End Sub

    ''' <summary>Stop: the run ends where it is, as after its last task; no later task starts.</summary>
    Private Sub StButton101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton101.Click
        If onstatus = 3 Then OneClickCleaner.CancelAsync()
        If onstatus = 4 Then Form2.Close()
        onstatus = 4
        nexttask()
    End Sub

    ''' <summary>Stops the services named in the first argument and removes the startup entries named in the second.</summary>
    Private Sub BackgroundWorker5_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker5.DoWork
        BackgroundWorker5.WorkerReportsProgress = True
        Dim stops() As String = Split(e.Argument(0), vbTab)
        For Each objService As System.ServiceProcess.ServiceController In System.ServiceProcess.ServiceController.GetServices
            If Array.IndexOf(stops, objService.ServiceName) >= 0 Or Array.IndexOf(stops, objService.DisplayName) >= 0 Then
                Try
                    objService.Stop()
                Catch ex As Exception
                End Try
            End If
        Next
        BackgroundWorker5.ReportProgress(25)
        Using run As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            For Each keyName As String In Split(e.Argument(1), vbTab)
                If keyName <> "" Then run.DeleteValue(keyName, False)
            Next
        End Using
        BackgroundWorker5.ReportProgress(50)
    End Sub

    Private Sub BackgroundWorker5_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker5.ProgressChanged
        If onstatus <> 2 Then Exit Sub ' a report after Stop or Skip comes too late for the bar
        setper3(e.ProgressPercentage)
        TaskbarManager.Instance.SetProgressValue(e.ProgressPercentage, 100, Me.Handle)
    End Sub

    ''' <summary>Empties the temporary folders of the disk cleaner's list, as BackgroundWorker1 does.</summary>
    Private Sub OneClickCleaner_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles OneClickCleaner.DoWork
        OneClickCleaner.WorkerReportsProgress = True
        OneClickCleaner.WorkerSupportsCancellation = True
        Dim maxcount As Short = Val(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\list", "count", 0))
        For i As Short = 0 To maxcount - 1
            If OneClickCleaner.CancellationPending Then Exit For
            deldir(Registry.GetValue("HKEY_LOCAL_MACHINE\" & regDir & "PC Boost\Settings\Disk\clener\list", "item " & i.ToString.Trim, ":\temp"))
            OneClickCleaner.ReportProgress(50 + 25 * (i + 1) / maxcount)
        Next
    End Sub

    Private Sub OneClickCleaner_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles OneClickCleaner.ProgressChanged
        If onstatus <> 3 Then Exit Sub ' a report after Stop or Skip comes too late for the bar
        setper3(e.ProgressPercentage)
        TaskbarManager.Instance.SetProgressValue(e.ProgressPercentage, 100, Me.Handle)
    End Sub
#End Region

    Private Sub StButton111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton111.Click
        pcur = "gamemode"
        Form5.Show()
    End Sub

    Private Sub StButton115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton115.Click
        Form2.mode = 6
        Form2.Show()
    End Sub

    Private Sub StButton116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton116.Click
        Form2.mode = 8
        Form2.Show()
    End Sub

    Private Sub StButton117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton117.Click
        Form2.mode = 7
        Form2.Show()
    End Sub

#Region "Disk"
    ''' <summary>Delete: takes the selected folder off the search list.</summary>
    Private Sub StButton38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton38.Click
        If ListView4.SelectedIndices.Count > 0 Then
            ListView4.Items.Remove(ListView4.Items(ListView4.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>Select Folder: the folder the wizard arranges.</summary>
    Private Sub StButton42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton42.Click
        FolderBrowserDialog1.SelectedPath = TextBox9.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBox9.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>Puts the token of a ticked name part into the new-name pattern, and takes it out when unticked.</summary>
    Private Sub CheckBox101_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox101.CheckedChanged, CheckBox104.CheckedChanged, CheckBox105.CheckedChanged, CheckBox106.CheckedChanged, CheckBox107.CheckedChanged
        Dim token As String = New Dictionary(Of Object, String) From {{CheckBox101, "<old file name>"}, {CheckBox104, "<folder name>"}, {CheckBox105, "<modification date>"}, {CheckBox106, "<file number>"}, {CheckBox107, "<file size>"}}(sender)
        If sender.Checked Then
            If Not TextBox10.Text.Contains(token) Then TextBox10.Text = (TextBox10.Text & " " & token).Trim
        Else
            TextBox10.Text = TextBox10.Text.Replace(token, "").Replace("  ", " ").Trim
        End If
    End Sub

    ''' <summary>Next: folder options (Panel3), file options (Panel4), then the arrangement (Panel12); Finish starts again.</summary>
    Private Sub StButton43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton43.Click
        If StButton43.ButtonText = "Finish" Then
            Panel12.Visible = False
            StButton44.Visible = False
            StButton45.Visible = False
            StButton43.ButtonText = "Next > >"
        ElseIf Panel3.Visible Then
            Panel3.Visible = False
            Panel4.Visible = True
        ElseIf Panel4.Visible Then
            Panel4.Visible = False
            Panel12.Visible = True
            StButton43.Enabled = False
            cSelectedIndex = ComboBox1.SelectedIndex
            BackgroundArrange.RunWorkerAsync()
        Else
            Panel3.Visible = True
        End If
    End Sub
#End Region
End Class
