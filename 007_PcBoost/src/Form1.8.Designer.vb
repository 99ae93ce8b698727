Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label117.Location = New System.Drawing.Point(15, 162)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(580, 34)
        Me.Label117.TabIndex = 61
        Me.Label117.Text = "One click optimization help you to increase your pc performance to the optimum. T" & _
            "his is include cleaning your hard disks ,remove registry errors, handling windows" & _
            " servicers etc.." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(15, 196)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(376, 13)
        Me.Label118.TabIndex = 60
        Me.Label118.Text = "Click on the Check for update button to begin One Click Optimization..............."
        '
        'StButton104
        '
        Me.StButton104.BackColor = System.Drawing.Color.Transparent
        Me.StButton104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.StButton104.BaseColor = System.Drawing.Color.Transparent
        Me.StButton104.ButtonText = "Optimize"
        Me.StButton104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton104.GlowColor = System.Drawing.Color.Gold
        Me.StButton104.Location = New System.Drawing.Point(172, 236)
        Me.StButton104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton104.Name = "StButton104"
        Me.StButton104.Size = New System.Drawing.Size(212, 51)
        Me.StButton104.TabIndex = 59
        '
        'PictureBox94
        '
        Me.PictureBox94.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(291, 54)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox94.TabIndex = 0
        Me.PictureBox94.TabStop = False
        '
        'StButton105
        '
        Me.StButton105.BackColor = System.Drawing.Color.Transparent
        Me.StButton105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton105.BaseColor = System.Drawing.Color.Transparent
        Me.StButton105.ButtonColor = System.Drawing.Color.Gainsboro
        Me.StButton105.ButtonText = Nothing
        Me.StButton105.CornerRadius = 0
        Me.StButton105.ForeColor = System.Drawing.Color.Transparent
        Me.StButton105.GlowColor = System.Drawing.Color.Gold
        Me.StButton105.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton105.Image = CType(resources.GetObject("StButton105.Image"), System.Drawing.Image)
        Me.StButton105.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton105.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton105.Location = New System.Drawing.Point(795, 81)
        Me.StButton105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton105.Name = "StButton105"
        Me.StButton105.Size = New System.Drawing.Size(20, 40)
        Me.StButton105.TabIndex = 75
        Me.StButton105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimerOneClick
        '
        Me.TimerOneClick.Interval = 200
        '
        'Timer12
        '
        Me.Timer12.Interval = 1000
        '
        'StButton103
        '
        Me.StButton103.BackColor = System.Drawing.Color.Transparent
        Me.StButton103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton103.BaseColor = System.Drawing.Color.Transparent
        Me.StButton103.ButtonColor = System.Drawing.Color.Gainsboro
        Me.StButton103.ButtonText = Nothing
        Me.StButton103.CornerRadius = 0
        Me.StButton103.ForeColor = System.Drawing.Color.Transparent
        Me.StButton103.GlowColor = System.Drawing.Color.Gold
        Me.StButton103.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton103.Image = CType(resources.GetObject("StButton103.Image"), System.Drawing.Image)
        Me.StButton103.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton103.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton103.Location = New System.Drawing.Point(795, 120)
        Me.StButton103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton103.Name = "StButton103"
        Me.StButton103.Size = New System.Drawing.Size(20, 40)
        Me.StButton103.TabIndex = 77
        Me.StButton103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox64
        '
        Me.GroupBox64.AccessibleDescription = "840, 840"
        Me.GroupBox64.AccessibleName = ""
        Me.GroupBox64.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox64.Controls.Add(Me.PictureBox17)
        Me.GroupBox64.Controls.Add(Me.Label137)
        Me.GroupBox64.Controls.Add(Me.Label138)
        Me.GroupBox64.Controls.Add(Me.StButton111)
        Me.GroupBox64.Controls.Add(Me.PictureBox89)
        Me.GroupBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox64.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox64.Location = New System.Drawing.Point(1400, 1400)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(606, 358)
        Me.GroupBox64.TabIndex = 78
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(216, 49)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(110, 107)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 62
        Me.PictureBox17.TabStop = False
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(15, 162)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(580, 34)
        Me.Label137.TabIndex = 61
        Me.Label137.Text = "Game mode allows the games to run on optimal performance by enhancing the system " & _
            "components and hardware resources." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(15, 196)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(402, 13)
        Me.Label138.TabIndex = 60
        Me.Label138.Text = "Game mode will be automatically activated when application in this list will laun" & _
            "ched." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'StButton111
        '
        Me.StButton111.BackColor = System.Drawing.Color.Transparent
        Me.StButton111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.StButton111.BaseColor = System.Drawing.Color.Transparent
        Me.StButton111.ButtonText = "Games List"
        Me.StButton111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton111.GlowColor = System.Drawing.Color.Gold
        Me.StButton111.Location = New System.Drawing.Point(172, 236)
        Me.StButton111.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton111.Name = "StButton111"
        Me.StButton111.Size = New System.Drawing.Size(212, 51)
        Me.StButton111.TabIndex = 59
        '
        'PictureBox89
        '
        Me.PictureBox89.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(148, 54)
        Me.PictureBox89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox89.TabIndex = 0
        Me.PictureBox89.TabStop = False
        '
        'StButton107
        '
        Me.StButton107.BackColor = System.Drawing.Color.Transparent
        Me.StButton107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton107.BaseColor = System.Drawing.Color.Transparent
        Me.StButton107.ButtonColor = System.Drawing.Color.Gainsboro
        Me.StButton107.ButtonText = Nothing
        Me.StButton107.CornerRadius = 0
        Me.StButton107.ForeColor = System.Drawing.Color.Transparent
        Me.StButton107.GlowColor = System.Drawing.Color.Gold
        Me.StButton107.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton107.Image = CType(resources.GetObject("StButton107.Image"), System.Drawing.Image)
        Me.StButton107.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton107.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton107.Location = New System.Drawing.Point(795, 159)
        Me.StButton107.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton107.Name = "StButton107"
        Me.StButton107.Size = New System.Drawing.Size(20, 40)
        Me.StButton107.TabIndex = 79
        Me.StButton107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox65
        '
        Me.GroupBox65.AccessibleDescription = "1300,1300"
        Me.GroupBox65.AccessibleName = ""
        Me.GroupBox65.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox65.Controls.Add(Me.StButton117)
        Me.GroupBox65.Controls.Add(Me.StButton116)
        Me.GroupBox65.Controls.Add(Me.PictureBox15)
        Me.GroupBox65.Controls.Add(Me.Label133)
        Me.GroupBox65.Controls.Add(Me.Label134)
        Me.GroupBox65.Controls.Add(Me.StButton115)
        Me.GroupBox65.Controls.Add(Me.PictureBox16)
        Me.GroupBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox65.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox65.Location = New System.Drawing.Point(1300, 1300)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox65.TabIndex = 85
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Visible = False
        '
        'StButton117
        '
        Me.StButton117.BackColor = System.Drawing.Color.Transparent
        Me.StButton117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.StButton117.BaseColor = System.Drawing.Color.Transparent
        Me.StButton117.ButtonText = "Restore  all system services"
        Me.StButton117.CornerRadius = 5
        Me.StButton117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton117.GlowColor = System.Drawing.Color.Gold
        Me.StButton117.Location = New System.Drawing.Point(336, 234)
        Me.StButton117.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton117.Name = "StButton117"
        Me.StButton117.Size = New System.Drawing.Size(190, 28)
        Me.StButton117.TabIndex = 66
        '
        'StButton116
        '
        Me.StButton116.BackColor = System.Drawing.Color.Transparent
        Me.StButton116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.StButton116.BaseColor = System.Drawing.Color.Transparent
        Me.StButton116.ButtonText = "Registry Cleanup"
        Me.StButton116.CornerRadius = 5
        Me.StButton116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton116.GlowColor = System.Drawing.Color.Gold
        Me.StButton116.Location = New System.Drawing.Point(208, 285)
        Me.StButton116.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton116.Name = "StButton116"
        Me.StButton116.Size = New System.Drawing.Size(190, 28)
        Me.StButton116.TabIndex = 65
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(216, 49)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(110, 107)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 62
        Me.PictureBox15.TabStop = False
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(15, 162)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(580, 34)
        Me.Label133.TabIndex = 61
        Me.Label133.Text = "Extra tool available on this menu will allow you to perform custom operations incl" & _
            "uding display error correction operation restoring default settings etc.." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(15, 196)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(601, 26)
        Me.Label134.TabIndex = 60
        Me.Label134.Text = "Every tool available in this will capable of dynamically improving. So If you need" & _
            " any extra tools contact as through feedbacks.." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'StButton115
        '
        Me.StButton115.BackColor = System.Drawing.Color.Transparent
        Me.StButton115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.StButton115.BaseColor = System.Drawing.Color.Transparent
        Me.StButton115.ButtonText = "Force Enable Aero"
        Me.StButton115.CornerRadius = 5
        Me.StButton115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton115.GlowColor = System.Drawing.Color.Gold
        Me.StButton115.Location = New System.Drawing.Point(53, 234)
        Me.StButton115.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton115.Name = "StButton115"
        Me.StButton115.Size = New System.Drawing.Size(190, 28)
        Me.StButton115.TabIndex = 59
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(122, 54)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 0
        Me.PictureBox16.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.AccessibleDescription = "18, 409"
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox23.Location = New System.Drawing.Point(152, 101)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(10, 240)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 86
        Me.PictureBox23.TabStop = False
        '
        'StButton118
        '
        Me.StButton118.BackColor = System.Drawing.Color.Transparent
        Me.StButton118.BaseColor = System.Drawing.Color.Transparent
        Me.StButton118.ButtonColor = System.Drawing.Color.Silver
        Me.StButton118.ButtonText = Nothing
        Me.StButton118.CornerRadius = 4
        Me.StButton118.ForeColor = System.Drawing.Color.Transparent
        Me.StButton118.GlowColor = System.Drawing.Color.Gold
        Me.StButton118.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton118.Image = CType(resources.GetObject("StButton118.Image"), System.Drawing.Image)
        Me.StButton118.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton118.ImageSize = New System.Drawing.Size(100, 50)
        Me.StButton118.Location = New System.Drawing.Point(22, 345)
        Me.StButton118.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton118.Name = "StButton118"
        Me.StButton118.Size = New System.Drawing.Size(114, 54)
        Me.StButton118.TabIndex = 87
        Me.StButton118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox66
        '
        Me.GroupBox66.AccessibleDescription = "1610,1610"
        Me.GroupBox66.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox66.Controls.Add(Me.StButton45)
        Me.GroupBox66.Controls.Add(Me.StButton44)
        Me.GroupBox66.Controls.Add(Me.Panel12)
        Me.GroupBox66.Controls.Add(Me.Panel4)
        Me.GroupBox66.Controls.Add(Me.Panel3)
        Me.GroupBox66.Controls.Add(Me.StButton43)
        Me.GroupBox66.Controls.Add(Me.StButton42)
        Me.GroupBox66.Controls.Add(Me.TextBox9)
        Me.GroupBox66.Controls.Add(Me.PictureBox52)
        Me.GroupBox66.Controls.Add(Me.Label75)
        Me.GroupBox66.Controls.Add(Me.PictureBox24)
        Me.GroupBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox66.ForeColor = System.Drawing.Color.Black
        Me.GroupBox66.Location = New System.Drawing.Point(1610, 1610)
        Me.GroupBox66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox66.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox66.TabIndex = 88
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = " "
        Me.GroupBox66.Visible = False
        '
        'StButton45
        '
        Me.StButton45.BackColor = System.Drawing.Color.Transparent
        Me.StButton45.ButtonText = "View Folder"
        Me.StButton45.CornerRadius = 2
        Me.StButton45.Location = New System.Drawing.Point(386, 314)
        Me.StButton45.Name = "StButton45"
        Me.StButton45.Size = New System.Drawing.Size(106, 27)
        Me.StButton45.TabIndex = 62
        '
        'StButton44
        '
        Me.StButton44.BackColor = System.Drawing.Color.Transparent
        Me.StButton44.ButtonText = "Rollback"
        Me.StButton44.CornerRadius = 2
        Me.StButton44.Location = New System.Drawing.Point(274, 314)
        Me.StButton44.Name = "StButton44"
        Me.StButton44.Size = New System.Drawing.Size(106, 27)
        Me.StButton44.TabIndex = 61
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label146)
        Me.Panel12.Controls.Add(Me.StButton124)
        Me.Panel12.Controls.Add(Me.Label145)
        Me.Panel12.Controls.Add(Me.StButton123)
        Me.Panel12.Controls.Add(Me.Label144)
        Me.Panel12.Controls.Add(Me.StButton122)
        Me.Panel12.Controls.Add(Me.Label143)
        Me.Panel12.Controls.Add(Me.StButton121)
        Me.Panel12.Controls.Add(Me.Label142)
        Me.Panel12.Controls.Add(Me.StButton120)
        Me.Panel12.Controls.Add(Me.PictureBox53)
        Me.Panel12.Controls.Add(Me.Label139)
        Me.Panel12.Controls.Add(Me.PictureBox90)
        Me.Panel12.Controls.Add(Me.Label140)
        Me.Panel12.Controls.Add(Me.Label141)
        Me.Panel12.Location = New System.Drawing.Point(186, 18)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(602, 253)
        Me.Panel12.TabIndex = 60
        Me.Panel12.Visible = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(66, 170)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(92, 13)
        Me.Label146.TabIndex = 36
        Me.Label146.Text = "Final verification..."
        '
        'StButton124
        '
        Me.StButton124.BackColor = System.Drawing.Color.Transparent
        Me.StButton124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton124.BaseColor = System.Drawing.Color.Red
        Me.StButton124.ButtonText = Nothing
        Me.StButton124.CornerRadius = 6
        Me.StButton124.ForeColor = System.Drawing.Color.Transparent
        Me.StButton124.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton124.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton124.Location = New System.Drawing.Point(45, 170)
        Me.StButton124.Name = "StButton124"
        Me.StButton124.Size = New System.Drawing.Size(14, 14)
        Me.StButton124.TabIndex = 35
        Me.StButton124.TabStop = False
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(66, 145)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(132, 13)
        Me.Label145.TabIndex = 34
        Me.Label145.Text = "Moving files and settings..."
        '
        'StButton123
        '
        Me.StButton123.BackColor = System.Drawing.Color.Transparent
        Me.StButton123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton123.BaseColor = System.Drawing.Color.Red
        Me.StButton123.ButtonText = Nothing
        Me.StButton123.CornerRadius = 6
        Me.StButton123.ForeColor = System.Drawing.Color.Transparent
        Me.StButton123.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton123.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton123.Location = New System.Drawing.Point(45, 144)
        Me.StButton123.Name = "StButton123"
        Me.StButton123.Size = New System.Drawing.Size(14, 14)
        Me.StButton123.TabIndex = 33
        Me.StButton123.TabStop = False
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(66, 120)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(212, 13)
        Me.Label144.TabIndex = 32
        Me.Label144.Text = "Computing and creating directory structure.."
        '
        'StButton122
        '
        Me.StButton122.BackColor = System.Drawing.Color.Transparent
        Me.StButton122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton122.BaseColor = System.Drawing.Color.Red
        Me.StButton122.ButtonText = Nothing
        Me.StButton122.CornerRadius = 6
        Me.StButton122.ForeColor = System.Drawing.Color.Transparent
        Me.StButton122.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton122.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton122.Location = New System.Drawing.Point(45, 119)
        Me.StButton122.Name = "StButton122"
        Me.StButton122.Size = New System.Drawing.Size(14, 14)
        Me.StButton122.TabIndex = 31
        Me.StButton122.TabStop = False
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(66, 95)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(245, 13)
        Me.Label143.TabIndex = 30
        Me.Label143.Text = "Checking file properties and space requirements...."
        '
        'StButton121
        '
        Me.StButton121.BackColor = System.Drawing.Color.Transparent
        Me.StButton121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton121.BaseColor = System.Drawing.Color.Aqua
        Me.StButton121.ButtonText = Nothing
        Me.StButton121.CornerRadius = 6
        Me.StButton121.ForeColor = System.Drawing.Color.Transparent
        Me.StButton121.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton121.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton121.Location = New System.Drawing.Point(45, 93)
        Me.StButton121.Name = "StButton121"
        Me.StButton121.Size = New System.Drawing.Size(14, 14)
        Me.StButton121.TabIndex = 29
        Me.StButton121.TabStop = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(66, 70)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(109, 13)
        Me.Label142.TabIndex = 28
        Me.Label142.Text = "Checking file system.."
        '
        'StButton120
        '
        Me.StButton120.BackColor = System.Drawing.Color.Transparent
        Me.StButton120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton120.BaseColor = System.Drawing.Color.LawnGreen
        Me.StButton120.ButtonText = Nothing
        Me.StButton120.CornerRadius = 6
        Me.StButton120.ForeColor = System.Drawing.Color.Transparent
        Me.StButton120.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton120.ImageSize = New System.Drawing.Size(20, 20)
        Me.StButton120.Location = New System.Drawing.Point(45, 69)
        Me.StButton120.Name = "StButton120"
        Me.StButton120.Size = New System.Drawing.Size(14, 14)
        Me.StButton120.TabIndex = 27
        Me.StButton120.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), System.Drawing.Image)
        Me.PictureBox53.Location = New System.Drawing.Point(11, 218)
        Me.PictureBox53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(223, 20)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox53.TabIndex = 25
        Me.PictureBox53.TabStop = False
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(562, 221)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(37, 17)
        Me.Label139.TabIndex = 26
        Me.Label139.Text = "88 %"
        '
        'PictureBox90
        '
        Me.PictureBox90.Image = CType(resources.GetObject("PictureBox90.Image"), System.Drawing.Image)
        Me.PictureBox90.Location = New System.Drawing.Point(11, 218)
        Me.PictureBox90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(544, 20)
        Me.PictureBox90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox90.TabIndex = 24
        Me.PictureBox90.TabStop = False
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(17, 34)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(217, 13)
        Me.Label140.TabIndex = 10
        Me.Label140.Text = "Please wait your request is been processed.."
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(5, 5)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(90, 17)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "Processing..."
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.CheckBox109)
        Me.Panel4.Controls.Add(Me.CheckBox108)
        Me.Panel4.Controls.Add(Me.Label136)
        Me.Panel4.Controls.Add(Me.CheckBox107)
        Me.Panel4.Controls.Add(Me.CheckBox106)
        Me.Panel4.Controls.Add(Me.CheckBox105)
        Me.Panel4.Controls.Add(Me.CheckBox104)
        Me.Panel4.Controls.Add(Me.TextBox10)
        Me.Panel4.Controls.Add(Me.Label79)
        Me.Panel4.Controls.Add(Me.CheckBox102)
        Me.Panel4.Controls.Add(Me.CheckBox103)
        Me.Panel4.Controls.Add(Me.CheckBox100)
        Me.Panel4.Controls.Add(Me.CheckBox101)
        Me.Panel4.Controls.Add(Me.Label78)
        Me.Panel4.Location = New System.Drawing.Point(41, 29)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(602, 253)
        Me.Panel4.TabIndex = 59
        Me.Panel4.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"lowercase", "UPPERCASE", "Sentance case", "Capitalize Each Word"})
        Me.ComboBox1.Location = New System.Drawing.Point(219, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox1.TabIndex = 19
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(16, 220)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(133, 17)
        Me.CheckBox109.TabIndex = 18
        Me.CheckBox109.Text = "Create a copy of folder"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(16, 200)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(228, 17)
        Me.CheckBox108.TabIndex = 17
        Me.CheckBox108.Text = "Use recommended customization to folders"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(5, 151)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(120, 17)
        Me.Label136.TabIndex = 16
        Me.Label136.Text = "Additional options"
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(495, 110)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox107.TabIndex = 15
        Me.CheckBox107.Text = "File size"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(407, 110)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox106.TabIndex = 14
        Me.CheckBox106.Text = "File number"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(298, 110)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox105.TabIndex = 13
        Me.CheckBox105.Text = "Modification date"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(208, 110)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox104.TabIndex = 12
        Me.CheckBox104.Text = "Folder Name"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(115, 82)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(440, 20)
        Me.TextBox10.TabIndex = 11
        Me.TextBox10.Text = "<old file name>"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(17, 85)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(94, 13)
        Me.Label79.TabIndex = 10
        Me.Label79.Text = "New File Name    :"
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(16, 59)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(176, 17)
        Me.CheckBox102.TabIndex = 9
        Me.CheckBox102.Text = "Remove Symbols from file name"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(16, 36)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(197, 17)
        Me.CheckBox103.TabIndex = 8
        Me.CheckBox103.Text = "Apply special casing to the file name"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(16, 180)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox100.TabIndex = 7
        Me.CheckBox100.Text = "Delete all unwanted files"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Checked = True
        Me.CheckBox101.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox101.Location = New System.Drawing.Point(115, 110)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox101.TabIndex = 6
        Me.CheckBox101.Text = "Old file name"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(5, 5)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(119, 17)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "Select file options"
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = "2, 55"
        Me.Panel3.Controls.Add(Me.RadioButton2)
        Me.Panel3.Controls.Add(Me.RadioButton1)
        Me.Panel3.Controls.Add(Me.RadioButton35)
        Me.Panel3.Controls.Add(Me.RadioButton34)
        Me.Panel3.Controls.Add(Me.RadioButton33)
        Me.Panel3.Controls.Add(Me.RadioButton32)
        Me.Panel3.Controls.Add(Me.RadioButton31)
        Me.Panel3.Controls.Add(Me.Label77)
        Me.Panel3.Location = New System.Drawing.Point(2, 55)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(602, 253)
        Me.Panel3.TabIndex = 58
        Me.Panel3.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(16, 208)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(158, 17)
        Me.RadioButton2.TabIndex = 9
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Keep all file in a single folder"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 185)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(237, 17)
        Me.RadioButton1.TabIndex = 8
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Don't Make any change in directory structure"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(16, 140)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(184, 17)
        Me.RadioButton35.TabIndex = 5
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "According to file modification date"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(16, 115)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(166, 17)
        Me.RadioButton34.TabIndex = 4
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "According to file creation date"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(16, 90)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(239, 17)
        Me.RadioButton33.TabIndex = 3
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "According to file extension [.exe,.txt.doc etx..]"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(16, 65)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(306, 17)
        Me.RadioButton32.TabIndex = 2
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "According to file type [Audio,Video,Image,Documents..etc..]"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(16, 40)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(320, 17)
        Me.RadioButton31.TabIndex = 1
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "According to file size [Tiny,Small,Medium,Large,Huge,Gigantic]"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(5, 5)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(137, 17)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "Select folder options"
        '
        'StButton43
        '
        Me.StButton43.BackColor = System.Drawing.Color.Transparent
        Me.StButton43.ButtonText = "Next > >"
        Me.StButton43.CornerRadius = 2
        Me.StButton43.Location = New System.Drawing.Point(498, 314)
        Me.StButton43.Name = "StButton43"
        Me.StButton43.Size = New System.Drawing.Size(106, 27)
        Me.StButton43.TabIndex = 57
        '
        'StButton42
        '
        Me.StButton42.BackColor = System.Drawing.Color.Transparent
        Me.StButton42.ButtonText = "Select Folder"
        Me.StButton42.CornerRadius = 2
        Me.StButton42.Location = New System.Drawing.Point(392, 260)
        Me.StButton42.Name = "StButton42"
        Me.StButton42.Size = New System.Drawing.Size(160, 27)
        Me.StButton42.TabIndex = 56
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(72, 262)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(314, 23)
        Me.TextBox9.TabIndex = 27
        Me.TextBox9.Text = "d:\"
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.Location = New System.Drawing.Point(225, 44)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(129, 124)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabIndex = 26
        Me.PictureBox52.TabStop = False
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(126, 164)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(338, 93)
        Me.Label75.TabIndex = 25
        Me.Label75.Text = resources.GetString("Label75.Text")
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(178, 54)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 24
        Me.PictureBox24.TabStop = False
        '
        'Timer13
        '
        Me.Timer13.Enabled = True
        Me.Timer13.Interval = 3000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lime
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(817, 457)
        Me.Controls.Add(Me.GroupBox66)
        Me.Controls.Add(Me.StButton118)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.GroupBox65)
        Me.Controls.Add(Me.StButton113)
        Me.Controls.Add(Me.StButton112)
        Me.Controls.Add(Me.StButton110)
        Me.Controls.Add(Me.StButton109)
        Me.Controls.Add(Me.StButton108)
        Me.Controls.Add(Me.StButton107)
        Me.Controls.Add(Me.GroupBox64)
        Me.Controls.Add(Me.StButton103)
        Me.Controls.Add(Me.StButton100)
        Me.Controls.Add(Me.StButton105)
        Me.Controls.Add(Me.GroupBox62)
        Me.Controls.Add(Me.GroupBox60)
        Me.Controls.Add(Me.GroupBox56)

    End Sub

End Class
