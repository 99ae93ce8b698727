Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox34.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox34.Controls.Add(Me.TextBox6)
        Me.GroupBox34.Controls.Add(Me.GroupBox1)
        Me.GroupBox34.Controls.Add(Me.StButton63)
        Me.GroupBox34.Controls.Add(Me.StButton62)
        Me.GroupBox34.Controls.Add(Me.GroupBox49)
        Me.GroupBox34.Controls.Add(Me.RadioButton22)
        Me.GroupBox34.Controls.Add(Me.StButton61)
        Me.GroupBox34.Controls.Add(Me.RadioButton21)
        Me.GroupBox34.Controls.Add(Me.RadioButton20)
        Me.GroupBox34.Controls.Add(Me.PictureBox45)
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.Black
        Me.GroupBox34.Location = New System.Drawing.Point(830, 830)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox34.TabIndex = 56
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(8, 126)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(594, 20)
        Me.TextBox6.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.VScrollBar1)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 140)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(594, 204)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBox8.Location = New System.Drawing.Point(431, 181)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 16
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBox7.Location = New System.Drawing.Point(290, 181)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 15
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBox6.Location = New System.Drawing.Point(150, 181)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 14
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBox5.Location = New System.Drawing.Point(10, 181)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 13
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBox4.Location = New System.Drawing.Point(431, 86)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 12
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBox3.Location = New System.Drawing.Point(290, 86)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 11
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBox2.Location = New System.Drawing.Point(150, 86)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CheckBox1.Location = New System.Drawing.Point(10, 86)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScrollBar1.LargeChange = 1
        Me.VScrollBar1.Location = New System.Drawing.Point(567, 16)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(24, 185)
        Me.VScrollBar1.TabIndex = 8
        '
        'Button8
        '
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Location = New System.Drawing.Point(426, 108)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(134, 90)
        Me.Button8.TabIndex = 7
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Location = New System.Drawing.Point(286, 108)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(134, 90)
        Me.Button7.TabIndex = 6
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Location = New System.Drawing.Point(146, 108)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(134, 90)
        Me.Button6.TabIndex = 5
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Location = New System.Drawing.Point(6, 108)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(134, 90)
        Me.Button5.TabIndex = 4
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Location = New System.Drawing.Point(426, 13)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(134, 90)
        Me.Button4.TabIndex = 3
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(286, 13)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(134, 90)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(146, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(134, 90)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(6, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(134, 90)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StButton63
        '
        Me.StButton63.BackColor = System.Drawing.Color.Transparent
        Me.StButton63.ButtonText = "Select file"
        Me.StButton63.CornerRadius = 2
        Me.StButton63.Location = New System.Drawing.Point(238, 62)
        Me.StButton63.Name = "StButton63"
        Me.StButton63.Size = New System.Drawing.Size(104, 27)
        Me.StButton63.TabIndex = 10
        '
        'StButton62
        '
        Me.StButton62.BackColor = System.Drawing.Color.Transparent
        Me.StButton62.ButtonText = "Save"
        Me.StButton62.CornerRadius = 2
        Me.StButton62.Location = New System.Drawing.Point(238, 19)
        Me.StButton62.Name = "StButton62"
        Me.StButton62.Size = New System.Drawing.Size(104, 27)
        Me.StButton62.TabIndex = 9
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.CheckBox74)
        Me.GroupBox49.Controls.Add(Me.ComboBox8)
        Me.GroupBox49.Controls.Add(Me.Label96)
        Me.GroupBox49.Controls.Add(Me.ComboBox7)
        Me.GroupBox49.Controls.Add(Me.Label95)
        Me.GroupBox49.Location = New System.Drawing.Point(348, 12)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(254, 108)
        Me.GroupBox49.TabIndex = 8
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Settings"
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(10, 81)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(193, 17)
        Me.CheckBox74.TabIndex = 11
        Me.CheckBox74.Text = "Inform me when wallpaper changes"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.ItemHeight = 13
        Me.ComboBox8.Items.AddRange(New Object() {"Fill", "Fit", "Strech", "Tile", "Center"})
        Me.ComboBox8.Location = New System.Drawing.Point(119, 47)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(124, 21)
        Me.ComboBox8.TabIndex = 4
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 50)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(112, 13)
        Me.Label96.TabIndex = 3
        Me.Label96.Text = "Picture position          :"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"10 Seconds", "30 Seconds", "1 Minute", "5 Minutes", "10 Minutes", "15 Minutes", "30 Minutes", "1 Hours", "2 Hours", "5 Hours", "12 Hours", "1 Day", "1 Week", "1 Month"})
        Me.ComboBox7.Location = New System.Drawing.Point(119, 17)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(124, 21)
        Me.ComboBox7.TabIndex = 2
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 25)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(114, 13)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "Change picture every :"
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.ForeColor = System.Drawing.Color.Black
        Me.RadioButton22.Location = New System.Drawing.Point(8, 82)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton22.TabIndex = 7
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Always constant"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'StButton61
        '
        Me.StButton61.BackColor = System.Drawing.Color.Transparent
        Me.StButton61.ButtonText = "Select folder"
        Me.StButton61.CornerRadius = 2
        Me.StButton61.Location = New System.Drawing.Point(238, 93)
        Me.StButton61.Name = "StButton61"
        Me.StButton61.Size = New System.Drawing.Size(104, 27)
        Me.StButton61.TabIndex = 5
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton21.ForeColor = System.Drawing.Color.Black
        Me.RadioButton21.Location = New System.Drawing.Point(8, 103)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton21.TabIndex = 3
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "From the following selection"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.ForeColor = System.Drawing.Color.Black
        Me.RadioButton20.Location = New System.Drawing.Point(8, 61)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton20.TabIndex = 2
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "Change with theme"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'PictureBox45
        '
        Me.PictureBox45.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(175, 54)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 0
        Me.PictureBox45.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(20, 20)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'GroupBox35
        '
        Me.GroupBox35.AccessibleDescription = "920, 920"
        Me.GroupBox35.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox35.Controls.Add(Me.GroupBox37)
        Me.GroupBox35.Controls.Add(Me.GroupBox36)
        Me.GroupBox35.Controls.Add(Me.PictureBox46)
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox35.Location = New System.Drawing.Point(920, 920)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox35.TabIndex = 57
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Visible = False
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.ListBox4)
        Me.GroupBox37.Controls.Add(Me.Label71)
        Me.GroupBox37.Controls.Add(Me.Label70)
        Me.GroupBox37.Controls.Add(Me.PictureBox47)
        Me.GroupBox37.Controls.Add(Me.PictureBox48)
        Me.GroupBox37.Controls.Add(Me.StButton39)
        Me.GroupBox37.Controls.Add(Me.DriveListBox4)
        Me.GroupBox37.Controls.Add(Me.Label69)
        Me.GroupBox37.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox37.Location = New System.Drawing.Point(6, 54)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(598, 180)
        Me.GroupBox37.TabIndex = 2
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Defragment a drive"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(12, 47)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(574, 82)
        Me.ListBox4.TabIndex = 64
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(515, 155)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(74, 17)
        Me.Label71.TabIndex = 63
        Me.Label71.Text = "0 %"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(13, 159)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(72, 13)
        Me.Label70.TabIndex = 62
        Me.Label70.Text = "Eclipsed time:"
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.Location = New System.Drawing.Point(11, 134)
        Me.PictureBox47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(2, 20)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 61
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(11, 134)
        Me.PictureBox48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(575, 20)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 60
        Me.PictureBox48.TabStop = False
        '
        'StButton39
        '
        Me.StButton39.BackColor = System.Drawing.Color.Transparent
        Me.StButton39.ButtonText = "Start defragemntaion"
        Me.StButton39.CornerRadius = 4
        Me.StButton39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton39.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton39.Location = New System.Drawing.Point(429, 15)
        Me.StButton39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton39.Name = "StButton39"
        Me.StButton39.Size = New System.Drawing.Size(157, 27)
        Me.StButton39.TabIndex = 58
        '
        'DriveListBox4
        '
        Me.DriveListBox4.FormattingEnabled = True
        Me.DriveListBox4.Location = New System.Drawing.Point(193, 18)
        Me.DriveListBox4.Name = "DriveListBox4"
        Me.DriveListBox4.Size = New System.Drawing.Size(221, 21)
        Me.DriveListBox4.TabIndex = 7
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(8, 23)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(185, 13)
        Me.Label69.TabIndex = 6
        Me.Label69.Text = "Select the drive to be defragmented  :"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.StButton40)
        Me.GroupBox36.Controls.Add(Me.DriveListBox3)
        Me.GroupBox36.Controls.Add(Me.Label68)
        Me.GroupBox36.Controls.Add(Me.DriveListBox2)
        Me.GroupBox36.Controls.Add(Me.Label67)
        Me.GroupBox36.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox36.Controls.Add(Me.Label66)
        Me.GroupBox36.Controls.Add(Me.CheckBox64)
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox36.Location = New System.Drawing.Point(6, 235)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(598, 109)
        Me.GroupBox36.TabIndex = 1
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Scheduler settings"
        '
        'StButton40
        '
        Me.StButton40.BackColor = System.Drawing.Color.Transparent
        Me.StButton40.ButtonText = "Save Settings"
        Me.StButton40.CornerRadius = 4
        Me.StButton40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton40.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton40.Location = New System.Drawing.Point(431, 69)
        Me.StButton40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton40.Name = "StButton40"
        Me.StButton40.Size = New System.Drawing.Size(157, 27)
        Me.StButton40.TabIndex = 64
        '
        'DriveListBox3
        '
        Me.DriveListBox3.FormattingEnabled = True
        Me.DriveListBox3.Location = New System.Drawing.Point(211, 70)
        Me.DriveListBox3.Name = "DriveListBox3"
        Me.DriveListBox3.Size = New System.Drawing.Size(189, 21)
        Me.DriveListBox3.TabIndex = 6
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(7, 54)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(457, 13)
        Me.Label68.TabIndex = 5
        Me.Label68.Text = "Auto defragmentation enabled for system drives you can also select two more drive" & _
            "s from the list"
        '
        'DriveListBox2
        '
        Me.DriveListBox2.FormattingEnabled = True
        Me.DriveListBox2.Location = New System.Drawing.Point(16, 70)
        Me.DriveListBox2.Name = "DriveListBox2"
        Me.DriveListBox2.Size = New System.Drawing.Size(189, 21)
        Me.DriveListBox2.TabIndex = 4
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(355, 26)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(31, 13)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "Days"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(270, 24)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(79, 20)
        Me.NumericUpDown15.TabIndex = 2
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(222, 26)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(42, 13)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "Interval"
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CheckBox64.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox64.TabIndex = 0
        Me.CheckBox64.Text = "Enable auto defragmentation"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'PictureBox46
        '
        Me.PictureBox46.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(270, 54)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 0
        Me.PictureBox46.TabStop = False
        '
        'Timer10
        '
        Me.Timer10.Interval = 500
        '
        'GroupBox38
        '
        Me.GroupBox38.AccessibleDescription = "910, 910"
        Me.GroupBox38.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox38.Controls.Add(Me.GroupBox40)
        Me.GroupBox38.Controls.Add(Me.GroupBox39)
        Me.GroupBox38.Controls.Add(Me.PictureBox49)
        Me.GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox38.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox38.Location = New System.Drawing.Point(910, 910)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox38.TabIndex = 57
        Me.GroupBox38.TabStop = False
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Panel5)
        Me.GroupBox40.Controls.Add(Me.Panel1)
        Me.GroupBox40.Controls.Add(Me.Panel2)
        Me.GroupBox40.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox40.Location = New System.Drawing.Point(3, 49)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(604, 217)
        Me.GroupBox40.TabIndex = 3
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Disk Cleanup Wizard"
        '
        'Panel5
        '
        Me.Panel5.AccessibleDescription = "8, 9"
        Me.Panel5.Controls.Add(Me.Label80)
        Me.Panel5.Controls.Add(Me.Label81)
        Me.Panel5.Controls.Add(Me.PictureBox55)
        Me.Panel5.Controls.Add(Me.PictureBox56)
        Me.Panel5.Controls.Add(Me.StButton51)
        Me.Panel5.Controls.Add(Me.Label82)
        Me.Panel5.Controls.Add(Me.PictureBox54)
        Me.Panel5.Controls.Add(Me.ListBox3)
        Me.Panel5.Location = New System.Drawing.Point(531, 57)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(588, 198)
        Me.Panel5.TabIndex = 69
        Me.Panel5.Visible = False
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(520, 65)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(60, 18)
        Me.Label80.TabIndex = 70
        Me.Label80.Text = "0 %"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(174, 65)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(72, 13)
        Me.Label81.TabIndex = 69
        Me.Label81.Text = "Eclipsed time:"
        '
        'PictureBox55
        '
        Me.PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), System.Drawing.Image)
        Me.PictureBox55.Location = New System.Drawing.Point(176, 43)
        Me.PictureBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(2, 20)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 68
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.Image = CType(resources.GetObject("PictureBox56.Image"), System.Drawing.Image)
        Me.PictureBox56.Location = New System.Drawing.Point(175, 43)
        Me.PictureBox56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(404, 20)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox56.TabIndex = 67
        Me.PictureBox56.TabStop = False
        '
        'StButton51
        '
        Me.StButton51.BackColor = System.Drawing.Color.Transparent
        Me.StButton51.ButtonText = "Finish"
        Me.StButton51.CornerRadius = 4
        Me.StButton51.Enabled = False
        Me.StButton51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton51.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton51.Location = New System.Drawing.Point(460, 160)
        Me.StButton51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton51.Name = "StButton51"
        Me.StButton51.Size = New System.Drawing.Size(114, 27)
        Me.StButton51.TabIndex = 66
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(172, 24)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(89, 17)
        Me.Label82.TabIndex = 3
        Me.Label82.Text = "Deleting files"
        '
        'PictureBox54
        '
        Me.PictureBox54.Image = CType(resources.GetObject("PictureBox54.Image"), System.Drawing.Image)
        Me.PictureBox54.Location = New System.Drawing.Point(13, 20)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(155, 164)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox54.TabIndex = 0
        Me.PictureBox54.TabStop = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(176, 86)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.ScrollAlwaysVisible = True
        Me.ListBox3.Size = New System.Drawing.Size(400, 69)
        Me.ListBox3.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = "588,198,,,10,17"
        Me.Panel1.Controls.Add(Me.StButton46)
        Me.Panel1.Controls.Add(Me.DriveListBox6)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.PictureBox50)
        Me.Panel1.Location = New System.Drawing.Point(490, 143)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(588, 198)
        Me.Panel1.TabIndex = 65
        Me.Panel1.Visible = False
        '
        'StButton46
        '
        Me.StButton46.BackColor = System.Drawing.Color.Transparent
        Me.StButton46.ButtonText = "Next >>"
        Me.StButton46.CornerRadius = 4
        Me.StButton46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton46.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton46.Location = New System.Drawing.Point(464, 163)
        Me.StButton46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton46.Name = "StButton46"
        Me.StButton46.Size = New System.Drawing.Size(114, 27)
        Me.StButton46.TabIndex = 66
        '
        'DriveListBox6
        '
        Me.DriveListBox6.FormattingEnabled = True
        Me.DriveListBox6.Location = New System.Drawing.Point(310, 166)
        Me.DriveListBox6.Name = "DriveListBox6"
        Me.DriveListBox6.Size = New System.Drawing.Size(148, 21)
        Me.DriveListBox6.TabIndex = 65
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(172, 59)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(394, 72)
        Me.Label74.TabIndex = 4
        Me.Label74.Text = resources.GetString("Label74.Text")
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(172, 31)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(224, 17)
        Me.Label73.TabIndex = 3
        Me.Label73.Text = "Welcome to Disk Cleanup Wizard !"
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
        Me.PictureBox50.Location = New System.Drawing.Point(13, 20)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(155, 164)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 0
        Me.PictureBox50.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = "588,198,,,10,17"
        Me.Panel2.Controls.Add(Me.CheckBox80)
        Me.Panel2.Controls.Add(Me.CheckBox76)
        Me.Panel2.Controls.Add(Me.CheckBox77)
        Me.Panel2.Controls.Add(Me.CheckBox78)
        Me.Panel2.Controls.Add(Me.CheckBox79)
        Me.Panel2.Controls.Add(Me.StButton47)
        Me.Panel2.Controls.Add(Me.Label76)
        Me.Panel2.Controls.Add(Me.PictureBox51)
        Me.Panel2.Location = New System.Drawing.Point(590, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(588, 198)
        Me.Panel2.TabIndex = 66
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Checked = True
        Me.CheckBox80.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox80.Location = New System.Drawing.Point(175, 133)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox80.TabIndex = 72
        Me.CheckBox80.Text = "Cleanup RecycleBin"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Checked = True
        Me.CheckBox76.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox76.Location = New System.Drawing.Point(175, 110)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(203, 17)
        Me.CheckBox76.TabIndex = 70
        Me.CheckBox76.Tag = ""
        Me.CheckBox76.Text = "Delete files on the temporary directors"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Checked = True
        Me.CheckBox77.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox77.Location = New System.Drawing.Point(175, 90)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(165, 17)
        Me.CheckBox77.TabIndex = 69
        Me.CheckBox77.Text = "Delete temporary internet files"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Checked = True
        Me.CheckBox78.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox78.Location = New System.Drawing.Point(175, 71)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(144, 17)
        Me.CheckBox78.TabIndex = 68
        Me.CheckBox78.Text = "Delete offline WebPages"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Checked = True
        Me.CheckBox79.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox79.Location = New System.Drawing.Point(175, 51)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(180, 17)
        Me.CheckBox79.TabIndex = 67
        Me.CheckBox79.Text = "Delete downloaded program files"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'StButton47
        '
        Me.StButton47.BackColor = System.Drawing.Color.Transparent
        Me.StButton47.ButtonText = "Next >>"
        Me.StButton47.CornerRadius = 4
        Me.StButton47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton47.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton47.Location = New System.Drawing.Point(464, 163)
        Me.StButton47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton47.Name = "StButton47"
        Me.StButton47.Size = New System.Drawing.Size(114, 27)
        Me.StButton47.TabIndex = 66
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(172, 24)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(136, 17)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "Select your options !"
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.Location = New System.Drawing.Point(13, 20)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(155, 164)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.TabIndex = 0
        Me.PictureBox51.TabStop = False
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label135)
        Me.GroupBox39.Controls.Add(Me.StButton41)
        Me.GroupBox39.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox39.Controls.Add(Me.CheckBox66)
        Me.GroupBox39.Controls.Add(Me.Label72)
        Me.GroupBox39.Controls.Add(Me.CheckBox65)
        Me.GroupBox39.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox39.Location = New System.Drawing.Point(3, 266)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(604, 81)
        Me.GroupBox39.TabIndex = 2
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Scheduler"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(423, 28)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(31, 13)
        Me.Label135.TabIndex = 60
        Me.Label135.Text = "Days"
        '
        'StButton41
        '
        Me.StButton41.BackColor = System.Drawing.Color.Transparent
        Me.StButton41.ButtonText = "Save Settings"
        Me.StButton41.CornerRadius = 4
        Me.StButton41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton41.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton41.Location = New System.Drawing.Point(475, 49)
        Me.StButton41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton41.Name = "StButton41"
        Me.StButton41.Size = New System.Drawing.Size(114, 27)
        Me.StButton41.TabIndex = 59
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(295, 25)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(120, 20)
        Me.NumericUpDown16.TabIndex = 4
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(10, 48)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(177, 17)
        Me.CheckBox66.TabIndex = 3
        Me.CheckBox66.Text = "Inform me when cleanup started"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(213, 28)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(76, 13)
        Me.Label72.TabIndex = 2
        Me.Label72.Text = "Cleanup Every"
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(10, 25)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox65.TabIndex = 1
        Me.CheckBox65.Text = "Enable Scheduler"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'PictureBox49
        '
        Me.PictureBox49.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(181, 54)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 0
        Me.PictureBox49.TabStop = False
        '
        'GroupBox41
        '
        Me.GroupBox41.AccessibleDescription = "890"
        Me.GroupBox41.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox41.Controls.Add(Me.StButton50)
        Me.GroupBox41.Controls.Add(Me.RadioButton19)
        Me.GroupBox41.Controls.Add(Me.RadioButton18)
        Me.GroupBox41.Controls.Add(Me.Label83)
        Me.GroupBox41.Controls.Add(Me.CheckBox67)
        Me.GroupBox41.Controls.Add(Me.PictureBox57)
        Me.GroupBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox41.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox41.Location = New System.Drawing.Point(890, 890)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox41.TabIndex = 58
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Visible = False
        '
        'StButton50
        '
        Me.StButton50.BackColor = System.Drawing.Color.Transparent
        Me.StButton50.ButtonText = "Save settings"
        Me.StButton50.CornerRadius = 4
        Me.StButton50.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton50.Location = New System.Drawing.Point(454, 318)
        Me.StButton50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton50.Name = "StButton50"
        Me.StButton50.Size = New System.Drawing.Size(150, 27)
        Me.StButton50.TabIndex = 59
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(18, 76)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(130, 13)
        Me.Label83.TabIndex = 2
        Me.Label83.Text = "Select default copy mode "
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox67.Location = New System.Drawing.Point(21, 52)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox67.TabIndex = 1
        Me.CheckBox67.Text = "Enable stealth copy"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'PictureBox57
        '
        Me.PictureBox57.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(179, 54)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox57.TabIndex = 0
        Me.PictureBox57.TabStop = False
        '
        'GroupBox42
        '
        Me.GroupBox42.AccessibleDescription = "840, 840"
        Me.GroupBox42.AccessibleName = ""
        Me.GroupBox42.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox42.Controls.Add(Me.Panel7)
        Me.GroupBox42.Controls.Add(Me.Panel6)
        Me.GroupBox42.Controls.Add(Me.PictureBox64)
        Me.GroupBox42.Controls.Add(Me.Label85)
        Me.GroupBox42.Controls.Add(Me.Label84)
        Me.GroupBox42.Controls.Add(Me.StButton52)
        Me.GroupBox42.Controls.Add(Me.PictureBox58)
        Me.GroupBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox42.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox42.Location = New System.Drawing.Point(840, 840)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox42.TabIndex = 57
        Me.GroupBox42.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.Label87)
        Me.Panel7.Controls.Add(Me.AnimationControl1)
        Me.Panel7.Controls.Add(Me.Label89)
        Me.Panel7.Controls.Add(Me.Label90)
        Me.Panel7.Controls.Add(Me.PictureBox63)
        Me.Panel7.Controls.Add(Me.PictureBox66)
        Me.Panel7.Controls.Add(Me.Label88)
        Me.Panel7.Controls.Add(Me.StButton54)
        Me.Panel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New System.Drawing.Point(129, 23)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(593, 295)
        Me.Panel7.TabIndex = 64
        Me.Panel7.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(14, 13)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(281, 13)
        Me.Label87.TabIndex = 64
        Me.Label87.Text = "Please wait the files you are selected is being downloaded"
        '
        'AnimationControl1
        '
        Me.AnimationControl1.FileName = Nothing
        Me.AnimationControl1.Location = New System.Drawing.Point(82, -6)
        Me.AnimationControl1.Name = "AnimationControl1"
        Me.AnimationControl1.Size = New System.Drawing.Size(445, 133)
    End Sub
End Class
