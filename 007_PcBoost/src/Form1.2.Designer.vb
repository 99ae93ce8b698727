Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'StButton21
        '
        Me.StButton21.Size = New System.Drawing.Size(22, 22)
        Me.StButton21.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.StButton21, "Info")
        '
        'StButton22
        '
        Me.StButton22.BackColor = System.Drawing.Color.Transparent
        Me.StButton22.BaseColor = System.Drawing.Color.Cyan
        Me.StButton22.ButtonText = Nothing
        Me.StButton22.CornerRadius = 3
        Me.StButton22.Image = CType(resources.GetObject("StButton22.Image"), System.Drawing.Image)
        Me.StButton22.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton22.Location = New System.Drawing.Point(454, 14)
        Me.StButton22.Name = "StButton22"
        Me.StButton22.Size = New System.Drawing.Size(22, 22)
        Me.StButton22.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.StButton22, "Save")
        '
        'StButton29
        '
        Me.StButton29.BackColor = System.Drawing.Color.Transparent
        Me.StButton29.BackgroundImage = CType(resources.GetObject("StButton29.BackgroundImage"), System.Drawing.Image)
        Me.StButton29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton29.BaseColor = System.Drawing.Color.Aqua
        Me.StButton29.ButtonText = Nothing
        Me.StButton29.CornerRadius = 3
        Me.StButton29.Image = CType(resources.GetObject("StButton29.Image"), System.Drawing.Image)
        Me.StButton29.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton29.Location = New System.Drawing.Point(426, 14)
        Me.StButton29.Name = "StButton29"
        Me.StButton29.Size = New System.Drawing.Size(22, 22)
        Me.StButton29.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.StButton29, "Info")
        '
        'StButton30
        '
        Me.StButton30.BackColor = System.Drawing.Color.Transparent
        Me.StButton30.BaseColor = System.Drawing.Color.Cyan
        Me.StButton30.ButtonText = Nothing
        Me.StButton30.CornerRadius = 3
        Me.StButton30.Image = CType(resources.GetObject("StButton30.Image"), System.Drawing.Image)
        Me.StButton30.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton30.Location = New System.Drawing.Point(454, 14)
        Me.StButton30.Name = "StButton30"
        Me.StButton30.Size = New System.Drawing.Size(22, 22)
        Me.StButton30.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.StButton30, "Save")
        '
        'StButton32
        '
        Me.StButton32.BackColor = System.Drawing.Color.Transparent
        Me.StButton32.BackgroundImage = CType(resources.GetObject("StButton32.BackgroundImage"), System.Drawing.Image)
        Me.StButton32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton32.BaseColor = System.Drawing.Color.Aqua
        Me.StButton32.ButtonText = Nothing
        Me.StButton32.CornerRadius = 3
        Me.StButton32.Image = CType(resources.GetObject("StButton32.Image"), System.Drawing.Image)
        Me.StButton32.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton32.Location = New System.Drawing.Point(426, 14)
        Me.StButton32.Name = "StButton32"
        Me.StButton32.Size = New System.Drawing.Size(22, 22)
        Me.StButton32.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.StButton32, "Info")
        '
        'StButton33
        '
        Me.StButton33.BackColor = System.Drawing.Color.Transparent
        Me.StButton33.BaseColor = System.Drawing.Color.Cyan
        Me.StButton33.ButtonText = Nothing
        Me.StButton33.CornerRadius = 3
        Me.StButton33.Image = CType(resources.GetObject("StButton33.Image"), System.Drawing.Image)
        Me.StButton33.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton33.Location = New System.Drawing.Point(454, 14)
        Me.StButton33.Name = "StButton33"
        Me.StButton33.Size = New System.Drawing.Size(22, 22)
        Me.StButton33.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.StButton33, "Save")
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(220, 22)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(21, 13)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "KB"
        Me.ToolTip1.SetToolTip(Me.Label62, "Click here to change the unit")
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(165, 76)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton18.TabIndex = 3
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "Turbo"
        Me.ToolTip1.SetToolTip(Me.RadioButton18, "Turbo mode ultimately utilize disk to increase speed as maximum as possilble.trbo" & _
        " mode may" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " decrement performance of other applications using the disk ")
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(224, 76)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton19.TabIndex = 4
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "Stealth"
        Me.ToolTip1.SetToolTip(Me.RadioButton19, "Stealth mode automatically pause when other requests are waiting.The stealth mode" & _
        " will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "decrease speed but performance of other programs will be improved")
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(15, 328)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(202, 17)
        Me.RadioButton30.TabIndex = 56
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "Change automatically with wallpaper  "
        Me.ToolTip1.SetToolTip(Me.RadioButton30, "(Pc Boost automatically calculate the average color and other factors remain unch" & _
        "anges)")
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(8, 20)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox89.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.CheckBox89, "Show as menu")
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(8, 40)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox90.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.CheckBox90, "Show as menu")
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(8, 60)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox91.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.CheckBox91, "Show as menu")
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox92.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.CheckBox92, "Show as menu")
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(8, 100)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox93.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CheckBox93, "Show as menu")
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(26, 99)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(172, 17)
        Me.CheckBox97.TabIndex = 11
        Me.CheckBox97.Text = "Show Downloads in start menu"
        Me.ToolTip1.SetToolTip(Me.CheckBox97, "Show as menu")
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(26, 79)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(182, 17)
        Me.CheckBox96.TabIndex = 10
        Me.CheckBox96.Text = "Show Control Panel in start menu"
        Me.ToolTip1.SetToolTip(Me.CheckBox96, "Show as menu")
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(26, 59)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(190, 17)
        Me.CheckBox95.TabIndex = 9
        Me.CheckBox95.Text = "Show My Documents in start menu"
        Me.ToolTip1.SetToolTip(Me.CheckBox95, "Show as menu")
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(26, 39)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox94.TabIndex = 8
        Me.CheckBox94.Text = "Show Games in start menu"
        Me.ToolTip1.SetToolTip(Me.CheckBox94, "Show as menu")
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(26, 19)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(181, 17)
        Me.CheckBox88.TabIndex = 2
        Me.CheckBox88.Text = "Show My Computer in start menu"
        Me.ToolTip1.SetToolTip(Me.CheckBox88, "Show as menu")
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'PictureBox75
        '
        Me.PictureBox75.Location = New System.Drawing.Point(15, 68)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(185, 132)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox75.TabIndex = 34
        Me.PictureBox75.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox75, "Wallpapers")
        '
        'PictureBox76
        '
        Me.PictureBox76.Location = New System.Drawing.Point(40, 78)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(185, 132)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox76.TabIndex = 35
        Me.PictureBox76.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox76, "Wallpapers")
        '
        'PictureBox77
        '
        Me.PictureBox77.Location = New System.Drawing.Point(65, 88)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(185, 132)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox77.TabIndex = 36
        Me.PictureBox77.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox77, "Wallpapers")
        '
        'PictureBox78
        '
        Me.PictureBox78.Location = New System.Drawing.Point(90, 98)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(185, 132)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox78.TabIndex = 37
        Me.PictureBox78.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox78, "Wallpapers")
        '
        'PictureBox79
        '
        Me.PictureBox79.Location = New System.Drawing.Point(319, 140)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(124, 89)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox79.TabIndex = 42
        Me.PictureBox79.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox79, "Login Window Background")
        '
        'PictureBox80
        '
        Me.PictureBox80.Location = New System.Drawing.Point(294, 129)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(124, 89)
        Me.PictureBox80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox80.TabIndex = 41
        Me.PictureBox80.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox80, "Login Window Background")
        '
        'StButton92
        '
        Me.StButton92.BackColor = System.Drawing.Color.Transparent
        Me.StButton92.ButtonText = "Get More "
        Me.StButton92.CornerRadius = 3
        Me.StButton92.Location = New System.Drawing.Point(249, 18)
        Me.StButton92.Name = "StButton92"
        Me.StButton92.Size = New System.Drawing.Size(114, 27)
        Me.StButton92.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.StButton92, "Check for more themes on net")
        '
        'StButton91
        '
        Me.StButton91.BackColor = System.Drawing.Color.Transparent
        Me.StButton91.ButtonText = "Import"
        Me.StButton91.CornerRadius = 3
        Me.StButton91.Location = New System.Drawing.Point(367, 18)
        Me.StButton91.Name = "StButton91"
        Me.StButton91.Size = New System.Drawing.Size(114, 27)
        Me.StButton91.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.StButton91, "Import Themes")
        '
        'StButton90
        '
        Me.StButton90.BackColor = System.Drawing.Color.Transparent
        Me.StButton90.ButtonText = "Export"
        Me.StButton90.CornerRadius = 3
        Me.StButton90.Location = New System.Drawing.Point(485, 18)
        Me.StButton90.Name = "StButton90"
        Me.StButton90.Size = New System.Drawing.Size(114, 27)
        Me.StButton90.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.StButton90, "Export currently applied settings")
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(290, 70)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(167, 16)
        Me.Label109.TabIndex = 45
        Me.Label109.Text = "Author  :"
        Me.ToolTip1.SetToolTip(Me.Label109, "Username of author who created the theme")
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(290, 98)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(171, 17)
        Me.Label110.TabIndex = 46
        Me.Label110.Text = "Date     :"
        Me.ToolTip1.SetToolTip(Me.Label110, "Date at which theme created")
        '
        'PictureBox81
        '
        Me.PictureBox81.Location = New System.Drawing.Point(475, 68)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox81.TabIndex = 47
        Me.PictureBox81.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox81, "Icons")
        '
        'PictureBox83
        '
        Me.PictureBox83.Location = New System.Drawing.Point(513, 68)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox83.TabIndex = 48
        Me.PictureBox83.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox83, "Icons")
        '
        'PictureBox84
        '
        Me.PictureBox84.Location = New System.Drawing.Point(551, 68)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox84.TabIndex = 49
        Me.PictureBox84.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox84, "Icons")
        '
        'PictureBox85
        '
        Me.PictureBox85.Location = New System.Drawing.Point(475, 103)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox85.TabIndex = 50
        Me.PictureBox85.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox85, "Icons")
        '
        'PictureBox86
        '
        Me.PictureBox86.Location = New System.Drawing.Point(513, 103)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox86.TabIndex = 51
        Me.PictureBox86.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox86, "Icons")
        '
        'PictureBox87
        '
        Me.PictureBox87.Location = New System.Drawing.Point(551, 103)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox87.TabIndex = 52
        Me.PictureBox87.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox87, "Icons")
        '
        'StButton94
        '
        Me.StButton94.BackColor = System.Drawing.Color.Transparent
        Me.StButton94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton94.BaseColor = System.Drawing.Color.Maroon
        Me.StButton94.ButtonColor = System.Drawing.Color.Gray
        Me.StButton94.ButtonText = ""
        Me.StButton94.CornerRadius = 4
        Me.StButton94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton94.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton94.GlowColor = System.Drawing.Color.WhiteSmoke
        Me.StButton94.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton94.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton94.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton94.Location = New System.Drawing.Point(489, 152)
        Me.StButton94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton94.Name = "StButton94"
        Me.StButton94.Size = New System.Drawing.Size(69, 68)
        Me.StButton94.TabIndex = 53
        Me.StButton94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton94, "Aero color")
        '
        'StButton95
        '
        Me.StButton95.BackColor = System.Drawing.Color.Transparent
        Me.StButton95.BaseColor = System.Drawing.Color.Silver
        Me.StButton95.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton95.ButtonText = ""
        Me.StButton95.CornerRadius = 3
        Me.StButton95.ForeColor = System.Drawing.Color.Gainsboro
        Me.StButton95.Image = CType(resources.GetObject("StButton95.Image"), System.Drawing.Image)
        Me.StButton95.Location = New System.Drawing.Point(206, 18)
        Me.StButton95.Name = "StButton95"
        Me.StButton95.Size = New System.Drawing.Size(38, 27)
        Me.StButton95.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.StButton95, "Restore Windows Defaults")
        '
        'StButton99
        '
        Me.StButton99.BackColor = System.Drawing.Color.Transparent
        Me.StButton99.ButtonText = "Next >>"
        Me.StButton99.CornerRadius = 3
        Me.StButton99.Location = New System.Drawing.Point(466, 149)
        Me.StButton99.Name = "StButton99"
        Me.StButton99.Size = New System.Drawing.Size(114, 27)
        Me.StButton99.TabIndex = 75
        Me.ToolTip1.SetToolTip(Me.StButton99, "Export currently applied settings")
        '
        'StButton102
        '
        Me.StButton102.BackColor = System.Drawing.Color.Transparent
        Me.StButton102.BaseColor = System.Drawing.Color.Transparent
        Me.StButton102.ButtonColor = System.Drawing.Color.LimeGreen
        Me.StButton102.ButtonText = ""
        Me.StButton102.CornerRadius = 3
        Me.StButton102.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton102.Image = CType(resources.GetObject("StButton102.Image"), System.Drawing.Image)
        Me.StButton102.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton102.Location = New System.Drawing.Point(440, 12)
        Me.StButton102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton102.Name = "StButton102"
        Me.StButton102.Size = New System.Drawing.Size(28, 27)
        Me.StButton102.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.StButton102, "Skip this task")
        '
        'StButton100
        '
        Me.StButton100.BackColor = System.Drawing.Color.Transparent
        Me.StButton100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton100.BaseColor = System.Drawing.Color.Transparent
        Me.StButton100.ButtonColor = System.Drawing.Color.Gainsboro
        Me.StButton100.ButtonText = Nothing
        Me.StButton100.CornerRadius = 2
        Me.StButton100.ForeColor = System.Drawing.Color.Transparent
        Me.StButton100.GlowColor = System.Drawing.Color.Gold
        Me.StButton100.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton100.Image = CType(resources.GetObject("StButton100.Image"), System.Drawing.Image)
        Me.StButton100.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton100.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton100.Location = New System.Drawing.Point(795, 399)
        Me.StButton100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton100.Name = "StButton100"
        Me.StButton100.Size = New System.Drawing.Size(20, 40)
        Me.StButton100.TabIndex = 76
        Me.StButton100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton100, "Close")
        '
        'StButton108
        '
        Me.StButton108.BackColor = System.Drawing.Color.Transparent
        Me.StButton108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton108.BaseColor = System.Drawing.Color.Transparent
        Me.StButton108.ButtonColor = System.Drawing.Color.Gainsboro
        Me.StButton108.ButtonText = Nothing
        Me.StButton108.CornerRadius = 0
        Me.StButton108.ForeColor = System.Drawing.Color.Transparent
        Me.StButton108.GlowColor = System.Drawing.Color.Gold
        Me.StButton108.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton108.Image = CType(resources.GetObject("StButton108.Image"), System.Drawing.Image)
        Me.StButton108.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton108.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton108.Location = New System.Drawing.Point(795, 199)
        Me.StButton108.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton108.Name = "StButton108"
        Me.StButton108.Size = New System.Drawing.Size(20, 40)
        Me.StButton108.TabIndex = 80
        Me.StButton108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton108, "Apperance tools")
        '
        'StButton109
        '
        Me.StButton109.BackColor = System.Drawing.Color.Transparent
        Me.StButton109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton109.BaseColor = System.Drawing.Color.Transparent
        Me.StButton109.ButtonColor = System.Drawing.Color.Gainsboro
        Me.StButton109.ButtonText = Nothing
        Me.StButton109.CornerRadius = 0
        Me.StButton109.ForeColor = System.Drawing.Color.Transparent
        Me.StButton109.GlowColor = System.Drawing.Color.Gold
        Me.StButton109.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton109.Image = CType(resources.GetObject("StButton109.Image"), System.Drawing.Image)
        Me.StButton109.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton109.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton109.Location = New System.Drawing.Point(794, 239)
        Me.StButton109.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton109.Name = "StButton109"
        Me.StButton109.Size = New System.Drawing.Size(20, 40)
        Me.StButton109.TabIndex = 81
        Me.StButton109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton109, "Processor Tools")
        '
        'StButton110
        '
        Me.StButton110.BackColor = System.Drawing.Color.Transparent
        Me.StButton110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton110.BaseColor = System.Drawing.Color.Transparent
        Me.StButton110.ButtonColor = System.Drawing.Color.Gainsboro
        Me.StButton110.ButtonText = Nothing
        Me.StButton110.CornerRadius = 0
        Me.StButton110.ForeColor = System.Drawing.Color.Transparent
        Me.StButton110.GlowColor = System.Drawing.Color.Gold
        Me.StButton110.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton110.Image = CType(resources.GetObject("StButton110.Image"), System.Drawing.Image)
        Me.StButton110.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton110.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton110.Location = New System.Drawing.Point(795, 279)
        Me.StButton110.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton110.Name = "StButton110"
        Me.StButton110.Size = New System.Drawing.Size(20, 40)
        Me.StButton110.TabIndex = 82
        Me.StButton110.Tag = ""
        Me.StButton110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton110, "Memory Tools")
        '
        'StButton112
        '
        Me.StButton112.BackColor = System.Drawing.Color.Transparent
        Me.StButton112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton112.BaseColor = System.Drawing.Color.Transparent
        Me.StButton112.ButtonColor = System.Drawing.Color.Gainsboro
        Me.StButton112.ButtonText = Nothing
        Me.StButton112.CornerRadius = 0
        Me.StButton112.ForeColor = System.Drawing.Color.Transparent
        Me.StButton112.GlowColor = System.Drawing.Color.Gold
        Me.StButton112.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton112.Image = CType(resources.GetObject("StButton112.Image"), System.Drawing.Image)
        Me.StButton112.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton112.ImageSize = New System.Drawing.Size(16, 16)
        Me.StButton112.Location = New System.Drawing.Point(795, 320)
        Me.StButton112.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton112.Name = "StButton112"
        Me.StButton112.Size = New System.Drawing.Size(20, 40)
        Me.StButton112.TabIndex = 83
        Me.StButton112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton112, "About PC Boost")
        '
        'StButton113
        '
        Me.StButton113.BackColor = System.Drawing.Color.Transparent
        Me.StButton113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton113.BaseColor = System.Drawing.Color.Transparent
        Me.StButton113.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton113.ButtonText = Nothing
        Me.StButton113.CornerRadius = 0
        Me.StButton113.ForeColor = System.Drawing.Color.Transparent
        Me.StButton113.GlowColor = System.Drawing.Color.Gold
        Me.StButton113.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton113.Image = CType(resources.GetObject("StButton113.Image"), System.Drawing.Image)
        Me.StButton113.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton113.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton113.Location = New System.Drawing.Point(795, 359)
        Me.StButton113.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton113.Name = "StButton113"
        Me.StButton113.Size = New System.Drawing.Size(20, 40)
        Me.StButton113.TabIndex = 84
        Me.StButton113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton113, "Minimize")
        '
        'GroupBox10
        '
        Me.GroupBox10.AccessibleDescription = "849, 465"
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.PictureBox30)
        Me.GroupBox10.Controls.Add(Me.Label18)
        Me.GroupBox10.Controls.Add(Me.PictureBox8)
        Me.GroupBox10.Controls.Add(Me.PictureBox7)
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Controls.Add(Me.Label17)
        Me.GroupBox10.Controls.Add(Me.Label15)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.Label4)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.PictureBox6)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Controls.Add(Me.Label14)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Location = New System.Drawing.Point(849, 465)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox10.TabIndex = 43
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Visible = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(173, 45)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 24
        Me.PictureBox30.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(562, 218)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 16)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "88 %"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(100, 215)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(194, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 22
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(100, 215)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(460, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 21
        Me.PictureBox7.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(260, 178)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 13)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Processor Name  :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(260, 158)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 13)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Processor Name  :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(20, 178)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Processor Name  :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Processor Name  :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Processor Name  :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Processor Name  :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Processor Name  :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Processor Name  :"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(440, 49)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(150, 144)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 9
        Me.PictureBox6.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label20)
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.Controls.Add(Me.PictureBox25)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(8, 244)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Size = New System.Drawing.Size(588, 87)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Usage History"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label20.Location = New System.Drawing.Point(22, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 31)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "22 %"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(8, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(103, 15)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Average Usage"
        '
        'PictureBox25
        '
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(116, 9)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(474, 77)
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(14, 217)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(81, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Current Usage :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(20, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Processor Name  :"
        '
        'StButton1
        '
        Me.StButton1.BackColor = System.Drawing.Color.Transparent
        Me.StButton1.BaseColor = System.Drawing.Color.Transparent
        Me.StButton1.ButtonText = "   CPU Status"
        Me.StButton1.CornerRadius = 4
        Me.StButton1.ForeColor = System.Drawing.Color.NavajoWhite
        Me.StButton1.GlowColor = System.Drawing.Color.Gold
        Me.StButton1.Location = New System.Drawing.Point(10, 121)
        Me.StButton1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton1.Name = "StButton1"
        Me.StButton1.Size = New System.Drawing.Size(150, 34)
        Me.StButton1.TabIndex = 13
        Me.StButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton2
        '
        Me.StButton2.BackColor = System.Drawing.Color.Transparent
        Me.StButton2.BaseColor = System.Drawing.Color.Transparent
        Me.StButton2.ButtonText = "   Process List"
        Me.StButton2.CornerRadius = 4
        Me.StButton2.ForeColor = System.Drawing.Color.NavajoWhite
        Me.StButton2.GlowColor = System.Drawing.Color.Gold
        Me.StButton2.Location = New System.Drawing.Point(10, 162)
        Me.StButton2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton2.Name = "StButton2"
        Me.StButton2.Size = New System.Drawing.Size(150, 34)
        Me.StButton2.TabIndex = 44
        Me.StButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton3
        '
        Me.StButton3.BackColor = System.Drawing.Color.Transparent
        Me.StButton3.BaseColor = System.Drawing.Color.Transparent
        Me.StButton3.ButtonText = "   Notifications"
        Me.StButton3.CornerRadius = 4
        Me.StButton3.ForeColor = System.Drawing.Color.NavajoWhite
        Me.StButton3.GlowColor = System.Drawing.Color.Gold
        Me.StButton3.Location = New System.Drawing.Point(10, 206)
        Me.StButton3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton3.Name = "StButton3"
        Me.StButton3.Size = New System.Drawing.Size(150, 34)
        Me.StButton3.TabIndex = 45
        Me.StButton3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton4
        '
        Me.StButton4.BackColor = System.Drawing.Color.Transparent
        Me.StButton4.BaseColor = System.Drawing.Color.Yellow
        Me.StButton4.ButtonColor = System.Drawing.Color.Blue
        Me.StButton4.ButtonText = "    jghjgdhjd"
        Me.StButton4.CornerRadius = 4
        Me.StButton4.ForeColor = System.Drawing.Color.NavajoWhite
        Me.StButton4.GlowColor = System.Drawing.Color.Gold
        Me.StButton4.Location = New System.Drawing.Point(10, 249)
        Me.StButton4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton4.Name = "StButton4"
        Me.StButton4.Size = New System.Drawing.Size(150, 34)
        Me.StButton4.TabIndex = 14
        Me.StButton4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton5
        '
        Me.StButton5.BackColor = System.Drawing.Color.Transparent
        Me.StButton5.BaseColor = System.Drawing.Color.Transparent
        Me.StButton5.ButtonText = Nothing
        Me.StButton5.CornerRadius = 4
        Me.StButton5.ForeColor = System.Drawing.Color.NavajoWhite
        Me.StButton5.GlowColor = System.Drawing.Color.Gold
        Me.StButton5.Location = New System.Drawing.Point(10, 292)
        Me.StButton5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton5.Name = "StButton5"
        Me.StButton5.Size = New System.Drawing.Size(150, 34)
        Me.StButton5.TabIndex = 14
        Me.StButton5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.AccessibleDescription = "1900, 1900"
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.StButton96)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Controls.Add(Me.StButton7)
        Me.GroupBox12.Controls.Add(Me.StButton6)
        Me.GroupBox12.Controls.Add(Me.lvProcesses)
        Me.GroupBox12.Controls.Add(Me.PictureBox26)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Location = New System.Drawing.Point(1900, 1900)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox12.TabIndex = 46
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Visible = False
        '
        'StButton96
        '
        Me.StButton96.BackColor = System.Drawing.Color.Transparent
        Me.StButton96.BaseColor = System.Drawing.Color.Sienna
        Me.StButton96.ButtonText = "End Process"
        Me.StButton96.CornerRadius = 3
        Me.StButton96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton96.GlowColor = System.Drawing.Color.Coral
        Me.StButton96.Location = New System.Drawing.Point(266, 318)
        Me.StButton96.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton96.Name = "StButton96"
        Me.StButton96.Size = New System.Drawing.Size(110, 27)
        Me.StButton96.TabIndex = 6
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(109, 320)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown7.TabIndex = 5
        Me.NumericUpDown7.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(11, 323)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Refresh rate (sec)  :"
        '
        'StButton7
        '
        Me.StButton7.BackColor = System.Drawing.Color.Transparent
        Me.StButton7.BaseColor = System.Drawing.Color.Sienna
        Me.StButton7.ButtonText = "Refresh"
        Me.StButton7.CornerRadius = 3
    End Sub

End Class
