' Sets up a settings and appearance window from registry values and the current colorization, and
' previews themes stored on disk. On load, the processor name, the color track bars, the theme
' list and the timers are filled from the registry under Form1.regDir and from
' DwmpGetColorizationParameters, which writes into custcolor. loadtheme reads a theme folder's
' settings.xml and fills the author label, the wallpaper and login previews and the color swatch.
Imports Microsoft.Win32

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label36.Text = Registry.GetValue("HKEY_LOCAL_MACHINE\" + Form1.regDir + "PC Boost\Settings\Processor", "Name", "Processor Name")
        ' From here on, a failing line is skipped and the next one runs. The registry read above
        ' still throws. An empty drive list or theme list at SelectedIndex = 0 therefore leaves
        ' the timers and version label set anyway.
        On Error Resume Next
        incr = 1

        DriveListBox1.SelectedIndex = 0
        ' The balance and color track bars below read custcolor, so they must come after this call
        ' fills it.
        DwmpGetColorizationParameters(custcolor)
        defcolor = custcolor
        TrackBar4.Value = CInt(custcolor.ColorizationColorBalance)
        ' The outer FromArgb forces alpha to 255, so the stored alpha is dropped and the three
        ' track bars only carry R, G and B. The inner one takes only the RGB part, which from
        ' alpha 0x80 up would not fit an Integer.
        StButton10.BaseColor = Color.FromArgb(255, Color.FromArgb(CInt(custcolor.ColorizationColor And &HFFFFFF)))
        TrackBar1.Value = StButton10.BaseColor.R
        TrackBar2.Value = StButton10.BaseColor.G
        TrackBar3.Value = StButton10.BaseColor.B
        lastchange = Now
        ComboBox12.Items.Clear()
        ' With no themes listed, the combo stays empty and the SelectedIndex below errors and is
        ' skipped.
        Dim lp As Short = 0
        ' Theme names sit in values list0, list1, … and reading stops at the first missing one, or
        ' at once without the key, so the numbering must be contiguous; a gap hides every later
        ' entry.
        Do Until If(Registry.GetValue("HKEY_LOCAL_MACHINE\" + Form1.regDir + "PC Boost\Settings\Apperance\theme", "list" & lp.ToString.Trim, "null"), "null") = "null"
            ComboBox12.Items.Add(Registry.GetValue("HKEY_LOCAL_MACHINE\" + Form1.regDir + "PC Boost\Settings\Apperance\theme", "list" & lp.ToString.Trim, "null"))
            lp = lp + 1
        Loop
        ComboBox12.SelectedIndex = 0
        Timer1.Enabled = True
        incr = 5
        Label32.Text = "Version :" & Application.ProductVersion
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' The theme folder must hold a settings.xml with PcBoostTheme, Wallpaper, login and color
    ''' elements. Item(0) gives Nothing for an absent tag, and with no error handler here, the
    ''' following HasAttribute call throws back to the caller.
    ''' </summary>
    Private Sub loadtheme(ByVal name As String)
        Dim loadxml As New Xml.XmlDocument
        Dim defimg As Image = Form1.img(24)
        ' The path ends in a backslash, so file names from the XML are joined to it as paths
        ' relative to the theme folder.
        Dim dir As String = Form1.installDirectory & "\Themes\" & name & "\"
        loadxml.Load(dir & "settings.xml")
        Dim xmlnode As Xml.XmlElement
        xmlnode = loadxml.GetElementsByTagName("PcBoostTheme").Item(0)
        If xmlnode.HasAttribute("author") Then
            Label23.Text = "Author  : " & xmlnode.GetAttribute("author")
        Else
            Label23.Text = "Author  : Unknown"
        End If

        ' The four wallpaper slots take attributes list0 to list3. Any slot without its attribute
        ' shows Form1.img(24) instead.
        xmlnode = loadxml.GetElementsByTagName("Wallpaper").Item(0)
        If xmlnode.HasAttribute("list0") Then
            PictureBox78.Image = Image.FromFile(dir & xmlnode.GetAttribute("list0"))
        Else
            PictureBox78.Image = defimg
        End If
        If xmlnode.HasAttribute("list1") Then
            PictureBox77.Image = Image.FromFile(dir & xmlnode.GetAttribute("list1"))
        Else
            PictureBox77.Image = defimg
        End If
        If xmlnode.HasAttribute("list2") Then
            PictureBox76.Image = Image.FromFile(dir & xmlnode.GetAttribute("list2"))
        Else
            PictureBox76.Image = defimg
        End If
        If xmlnode.HasAttribute("list3") Then
            PictureBox75.Image = Image.FromFile(dir & xmlnode.GetAttribute("list3"))
        Else
            PictureBox75.Image = defimg
        End If
        xmlnode = loadxml.GetElementsByTagName("login").Item(0)
        If xmlnode.HasAttribute("list0") Then
            PictureBox79.Image = Image.FromFile(dir & xmlnode.GetAttribute("list0"))
        Else
            PictureBox79.Image = defimg
        End If

        xmlnode = loadxml.GetElementsByTagName("color").Item(0)
        ' Val reads the leading number in the attribute and accepts &H hex, while a missing
        ' attribute gives 0 and so a black swatch. A value that is negative or above the UInt32
        ' range fails on assignment.
        Dim tmp As UInt32 = Val(xmlnode.GetAttribute("ColorizationColor"))
        ' The swatch takes the RGB part; the alpha byte is replaced by 255 below.
        tmp = tmp And &HFFFFFF
        StButton94.BaseColor = Color.FromArgb(255, Color.FromArgb(tmp))

        Dim img(6) As Image


        ' Each of the six icon slots starts from the Default theme's file. The attribute checks
        ' below replace only the slots the theme names, passing the value through splitfname with
        ' a comma first.
        img(0) = Image.FromFile(Form1.installDirectory & "\Themes\Default\Desktop.png")
        img(1) = Image.FromFile(Form1.installDirectory & "\Themes\Default\Documents.png")
        img(2) = Image.FromFile(Form1.installDirectory & "\Themes\Default\Drive.png")
        img(3) = Image.FromFile(Form1.installDirectory & "\Themes\Default\Folder.png")
        img(4) = Image.FromFile(Form1.installDirectory & "\Themes\Default\Mycomputer.png")
        img(5) = Image.FromFile(Form1.installDirectory & "\Themes\Default\Recycle.png")
        If xmlnode.HasAttribute("Desktop") Then
            img(0) = Image.FromFile(dir & splitfname(xmlnode.GetAttribute("Desktop"), ","c))
        End If

        If xmlnode.HasAttribute("MyDocuments") Then
            img(1) = Image.FromFile(dir & splitfname(xmlnode.GetAttribute("MyDocuments"), ","c))
        End If

        If xmlnode.HasAttribute("ICON8") Then
            img(2) = Image.FromFile(dir & splitfname(xmlnode.GetAttribute("ICON8"), ","c))
        End If
        If xmlnode.HasAttribute("ICON3") Then
            img(3) = Image.FromFile(dir & splitfname(xmlnode.GetAttribute("ICON3"), ","c))
        End If

        If xmlnode.HasAttribute("Computer") Then
            img(4) = Image.FromFile(dir & splitfname(xmlnode.GetAttribute("Computer"), ","c))
        End If


        If xmlnode.HasAttribute("Recylebinempty") Then
            img(5) = Image.FromFile(dir & splitfname(xmlnode.GetAttribute("Recylebinempty"), ","c))
        End If

    End Sub

End Class
