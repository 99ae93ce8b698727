Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton7.GlowColor = System.Drawing.Color.Coral
        Me.StButton7.Location = New System.Drawing.Point(380, 318)
        Me.StButton7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton7.Name = "StButton7"
        Me.StButton7.Size = New System.Drawing.Size(110, 27)
        Me.StButton7.TabIndex = 3
        Me.StButton6.BackColor = System.Drawing.Color.Transparent
        Me.StButton6.BaseColor = System.Drawing.Color.Sienna
        Me.StButton6.ButtonText = "View Details"
        Me.StButton6.CornerRadius = 3
        Me.StButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton6.GlowColor = System.Drawing.Color.MediumTurquoise
        Me.StButton6.Location = New System.Drawing.Point(494, 318)
        Me.StButton6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton6.Name = "StButton6"
        Me.StButton6.Size = New System.Drawing.Size(110, 27)
        Me.StButton6.TabIndex = 2
        '
        'lvProcesses
        '
        Me.lvProcesses.AllowColumnReorder = True
        Me.lvProcesses.BackColor = System.Drawing.SystemColors.Window
        Me.lvProcesses.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chProcessName, Me.chPID, Me.Usage, Me.Threds, Me.cdProcessorTime, Me.cdPriv, Me.chUser})
        Me.lvProcesses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvProcesses.FullRowSelect = True
        Me.lvProcesses.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvProcesses.Location = New System.Drawing.Point(8, 49)
        Me.lvProcesses.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lvProcesses.Name = "lvProcesses"
        Me.lvProcesses.Size = New System.Drawing.Size(596, 262)
        Me.lvProcesses.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvProcesses.TabIndex = 1
        Me.lvProcesses.UseCompatibleStateImageBehavior = False
        Me.lvProcesses.View = System.Windows.Forms.View.Details
        '
        'chProcessName
        '
        Me.chProcessName.Name = "chProcessName"
        Me.chProcessName.Text = "Process Name"
        Me.chProcessName.Width = 200
        '
        'chPID
        '
        Me.chPID.Name = "chPID"
        Me.chPID.Text = "Process ID"
        Me.chPID.Width = 75
        '
        'Usage
        '
        Me.Usage.Text = "Usage"
        Me.Usage.Width = 50
        '
        'Threds
        '
        Me.Threds.Text = "Threads"
        '
        'cdProcessorTime
        '
        Me.cdProcessorTime.Name = "cdProcessorTime"
        Me.cdProcessorTime.Text = "Processor Time"
        Me.cdProcessorTime.Width = 95
        '
        'cdPriv
        '
        Me.cdPriv.Name = "cdPriv"
        Me.cdPriv.Text = "Priority"
        Me.cdPriv.Width = 50
        '
        'chUser
        '
        Me.chUser.Name = "chUser"
        Me.chUser.Text = "Affinity"
        Me.chUser.Width = 50
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(-6, 2)
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(166, 46)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 0
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(-6, 2)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(172, 46)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 0
        Me.PictureBox27.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.BackgroundImage = CType(resources.GetObject("GroupBox14.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox14.Controls.Add(Me.DomainUpDown1)
        Me.GroupBox14.Controls.Add(Me.Label21)
        Me.GroupBox14.Controls.Add(Me.StButton10)
        Me.GroupBox14.Controls.Add(Me.StButton9)
        Me.GroupBox14.Controls.Add(Me.StButton8)
        Me.GroupBox14.Controls.Add(Me.CheckBox39)
        Me.GroupBox14.Controls.Add(Me.CheckBox38)
        Me.GroupBox14.Controls.Add(Me.CheckBox37)
        Me.GroupBox14.Location = New System.Drawing.Point(9, 36)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Size = New System.Drawing.Size(595, 62)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown1.Location = New System.Drawing.Point(324, 15)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.Size = New System.Drawing.Size(96, 20)
        Me.DomainUpDown1.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(248, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(79, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Default value  :"
        '
        'StButton10
        '
        Me.StButton10.BackColor = System.Drawing.Color.Transparent
        Me.StButton10.ButtonText = "View List"
        Me.StButton10.CornerRadius = 3
        Me.StButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton10.Location = New System.Drawing.Point(480, 23)
        Me.StButton10.Name = "StButton10"
        Me.StButton10.Size = New System.Drawing.Size(110, 27)
        Me.StButton10.TabIndex = 5
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox39.Location = New System.Drawing.Point(250, 39)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox39.TabIndex = 2
        Me.CheckBox39.Text = "Notify me when the action is begin taken"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox38.Location = New System.Drawing.Point(21, 39)
        Me.CheckBox38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(204, 17)
        Me.CheckBox38.TabIndex = 1
        Me.CheckBox38.Text = "Exclude the process on the games list"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox37.ForeColor = System.Drawing.Color.Black
        Me.CheckBox37.Location = New System.Drawing.Point(6, 14)
        Me.CheckBox37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(202, 20)
        Me.CheckBox37.TabIndex = 0
        Me.CheckBox37.Text = "Limit the affinity of the process"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.GroupBox15)
        Me.GroupBox13.Controls.Add(Me.GroupBox16)
        Me.GroupBox13.Controls.Add(Me.GroupBox17)
        Me.GroupBox13.Controls.Add(Me.GroupBox18)
        Me.GroupBox13.Controls.Add(Me.PictureBox27)
        Me.GroupBox13.Location = New System.Drawing.Point(950, 950)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox13.TabIndex = 47
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Visible = False
        '
        'GroupBox15
        '
        Me.GroupBox15.BackgroundImage = CType(resources.GetObject("GroupBox15.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox15.Controls.Add(Me.DomainUpDown2)
        Me.GroupBox15.Controls.Add(Me.Label23)
        Me.GroupBox15.Controls.Add(Me.StButton11)
        Me.GroupBox15.Controls.Add(Me.StButton12)
        Me.GroupBox15.Controls.Add(Me.StButton13)
        Me.GroupBox15.Controls.Add(Me.CheckBox40)
        Me.GroupBox15.Controls.Add(Me.CheckBox41)
        Me.GroupBox15.Controls.Add(Me.CheckBox42)
        Me.GroupBox15.Location = New System.Drawing.Point(9, 97)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Size = New System.Drawing.Size(595, 62)
        Me.GroupBox15.TabIndex = 2
        Me.GroupBox15.TabStop = False
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown2.Items.Add("Realtime")
        Me.DomainUpDown2.Items.Add("High")
        Me.DomainUpDown2.Items.Add("Above normal")
        Me.DomainUpDown2.Items.Add("Normal")
        Me.DomainUpDown2.Items.Add("Below normal")
        Me.DomainUpDown2.Items.Add("Low")
        Me.DomainUpDown2.Location = New System.Drawing.Point(324, 14)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.Size = New System.Drawing.Size(96, 20)
        Me.DomainUpDown2.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(248, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(79, 13)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Default value  :"
        '
        'StButton11
        '
        Me.StButton11.BackColor = System.Drawing.Color.Transparent
        Me.StButton11.ButtonText = "View List"
        Me.StButton11.CornerRadius = 3
        Me.StButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton11.Location = New System.Drawing.Point(480, 23)
        Me.StButton11.Name = "StButton11"
        Me.StButton11.Size = New System.Drawing.Size(110, 27)
        Me.StButton11.TabIndex = 5
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox40.Location = New System.Drawing.Point(250, 39)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox40.TabIndex = 2
        Me.CheckBox40.Text = "Notify me when the action is being taken"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox41.Location = New System.Drawing.Point(21, 39)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(204, 17)
        Me.CheckBox41.TabIndex = 1
        Me.CheckBox41.Text = "Exclude the process on the games list"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox42.ForeColor = System.Drawing.Color.Black
        Me.CheckBox42.Location = New System.Drawing.Point(6, 14)
        Me.CheckBox42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(205, 20)
        Me.CheckBox42.TabIndex = 0
        Me.CheckBox42.Text = "Limit the priority of the process"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.BackgroundImage = CType(resources.GetObject("GroupBox16.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox16.Controls.Add(Me.Label26)
        Me.GroupBox16.Controls.Add(Me.TextBox1)
        Me.GroupBox16.Controls.Add(Me.Label24)
        Me.GroupBox16.Controls.Add(Me.StButton14)
        Me.GroupBox16.Controls.Add(Me.StButton15)
        Me.GroupBox16.Controls.Add(Me.StButton16)
        Me.GroupBox16.Controls.Add(Me.CheckBox43)
        Me.GroupBox16.Controls.Add(Me.CheckBox44)
        Me.GroupBox16.Controls.Add(Me.CheckBox45)
        Me.GroupBox16.Location = New System.Drawing.Point(9, 158)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox16.Size = New System.Drawing.Size(595, 62)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(398, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 13)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "Sec"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(326, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(248, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 13)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Default value  :"
        '
        'StButton14
        '
        Me.StButton14.BackColor = System.Drawing.Color.Transparent
        Me.StButton14.ButtonText = "View List"
        Me.StButton14.CornerRadius = 3
        Me.StButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton14.Location = New System.Drawing.Point(480, 23)
        Me.StButton14.Name = "StButton14"
        Me.StButton14.Size = New System.Drawing.Size(110, 27)
        Me.StButton14.TabIndex = 5
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox43.Location = New System.Drawing.Point(250, 39)
        Me.CheckBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox43.TabIndex = 2
        Me.CheckBox43.Text = "Notify me when the action is being taken"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox44.Location = New System.Drawing.Point(21, 39)
        Me.CheckBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(204, 17)
        Me.CheckBox44.TabIndex = 1
        Me.CheckBox44.Text = "Exclude the process on the games list"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox45.ForeColor = System.Drawing.Color.Black
        Me.CheckBox45.Location = New System.Drawing.Point(6, 14)
        Me.CheckBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(242, 20)
        Me.CheckBox45.TabIndex = 0
        Me.CheckBox45.Text = "Limit the process time of the process"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.BackgroundImage = CType(resources.GetObject("GroupBox17.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox17.Controls.Add(Me.Label25)
        Me.GroupBox17.Controls.Add(Me.StButton17)
        Me.GroupBox17.Controls.Add(Me.StButton18)
        Me.GroupBox17.Controls.Add(Me.StButton19)
        Me.GroupBox17.Controls.Add(Me.CheckBox46)
        Me.GroupBox17.Controls.Add(Me.CheckBox47)
        Me.GroupBox17.Controls.Add(Me.CheckBox48)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 219)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox17.Size = New System.Drawing.Size(595, 62)
        Me.GroupBox17.TabIndex = 4
        Me.GroupBox17.TabStop = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(329, 14)
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown4.TabIndex = 7
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(248, 17)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 13)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "Default value  :"
        '
        'StButton17
        '
        Me.StButton17.BackColor = System.Drawing.Color.Transparent
        Me.StButton17.ButtonText = "View List"
        Me.StButton17.CornerRadius = 3
        Me.StButton17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton17.Location = New System.Drawing.Point(480, 23)
        Me.StButton17.Name = "StButton17"
        Me.StButton17.Size = New System.Drawing.Size(110, 27)
        Me.StButton17.TabIndex = 5
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox46.Location = New System.Drawing.Point(250, 39)
        Me.CheckBox46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox46.TabIndex = 2
        Me.CheckBox46.Text = "Notify me when the action is being taken"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox47.Location = New System.Drawing.Point(21, 39)
        Me.CheckBox47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(204, 17)
        Me.CheckBox47.TabIndex = 1
        Me.CheckBox47.Text = "Exclude the process on the games list"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox48.ForeColor = System.Drawing.Color.Black
        Me.CheckBox48.Location = New System.Drawing.Point(6, 14)
        Me.CheckBox48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(203, 20)
        Me.CheckBox48.TabIndex = 0
        Me.CheckBox48.Text = "Limit the usage of the process"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackgroundImage = CType(resources.GetObject("GroupBox18.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox18.Controls.Add(Me.StButton20)
        Me.GroupBox18.Controls.Add(Me.StButton21)
        Me.GroupBox18.Controls.Add(Me.StButton22)
        Me.GroupBox18.Controls.Add(Me.CheckBox49)
        Me.GroupBox18.Controls.Add(Me.CheckBox50)
        Me.GroupBox18.Controls.Add(Me.CheckBox51)
        Me.GroupBox18.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox18.Size = New System.Drawing.Size(595, 62)
        Me.GroupBox18.TabIndex = 5
        Me.GroupBox18.TabStop = False
        '
        'StButton20
        '
        Me.StButton20.BackColor = System.Drawing.Color.Transparent
        Me.StButton20.ButtonText = "View List"
        Me.StButton20.CornerRadius = 3
        Me.StButton20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton20.Location = New System.Drawing.Point(480, 23)
        Me.StButton20.Name = "StButton20"
        Me.StButton20.Size = New System.Drawing.Size(110, 27)
        Me.StButton20.TabIndex = 5
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox49.Location = New System.Drawing.Point(250, 39)
        Me.CheckBox49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox49.TabIndex = 2
        Me.CheckBox49.Text = "Notify me when the action is being taken"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox50.Location = New System.Drawing.Point(21, 39)
        Me.CheckBox50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(204, 17)
        Me.CheckBox50.TabIndex = 1
        Me.CheckBox50.Text = "Exclude the process on the games list"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox51.ForeColor = System.Drawing.Color.Black
        Me.CheckBox51.Location = New System.Drawing.Point(6, 14)
        Me.CheckBox51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(117, 20)
        Me.CheckBox51.TabIndex = 0
        Me.CheckBox51.Text = "Kill the process"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.AccessibleDescription = "801, 492"
        Me.GroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox19.Controls.Add(Me.StButton25)
        Me.GroupBox19.Controls.Add(Me.StButton23)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox19.Controls.Add(Me.CheckBox55)
        Me.GroupBox19.Controls.Add(Me.CheckBox54)
        Me.GroupBox19.Controls.Add(Me.CheckBox53)
        Me.GroupBox19.Controls.Add(Me.CheckBox52)
        Me.GroupBox19.Controls.Add(Me.PictureBox29)
        Me.GroupBox19.Location = New System.Drawing.Point(801, 492)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox19.TabIndex = 48
        Me.GroupBox19.TabStop = False
        '
        'StButton25
        '
        Me.StButton25.BackColor = System.Drawing.Color.Transparent
        Me.StButton25.ButtonText = "Defalut"
        Me.StButton25.CornerRadius = 3
        Me.StButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton25.Location = New System.Drawing.Point(494, 317)
        Me.StButton25.Name = "StButton25"
        Me.StButton25.Size = New System.Drawing.Size(110, 27)
        Me.StButton25.TabIndex = 9
        '
        'StButton23
        '
        Me.StButton23.BackColor = System.Drawing.Color.Transparent
        Me.StButton23.ButtonText = "Save"
        Me.StButton23.CornerRadius = 3
        Me.StButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton23.Location = New System.Drawing.Point(378, 317)
        Me.StButton23.Name = "StButton23"
        Me.StButton23.Size = New System.Drawing.Size(110, 27)
        Me.StButton23.TabIndex = 4
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(223, 112)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown6.TabIndex = 7
        Me.NumericUpDown6.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown6.Visible = False
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(223, 91)
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown5.TabIndex = 6
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Visible = False
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox55.Location = New System.Drawing.Point(14, 73)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(203, 17)
        Me.CheckBox55.TabIndex = 5
        Me.CheckBox55.Text = "Detect and inform me all new process"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox54.Location = New System.Drawing.Point(13, 53)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(293, 17)
        Me.CheckBox54.TabIndex = 4
        Me.CheckBox54.Text = "Detect and inform me when a process is stop responding"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox53.Location = New System.Drawing.Point(13, 112)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(212, 17)
        Me.CheckBox53.TabIndex = 3
        Me.CheckBox53.Text = "Limit maximum number of process into  :"
        Me.CheckBox53.UseVisualStyleBackColor = True
        Me.CheckBox53.Visible = False
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox52.Location = New System.Drawing.Point(13, 92)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(212, 17)
        Me.CheckBox52.TabIndex = 2
        Me.CheckBox52.Text = "Limit maximum usage of processor into :"
        Me.CheckBox52.UseVisualStyleBackColor = True
        Me.CheckBox52.Visible = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(173, 45)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 1
        Me.PictureBox29.TabStop = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 5000
        '
        'Timer5
        '
        Me.Timer5.Interval = 5000
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox20.Controls.Add(Me.ListView1)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox20.Controls.Add(Me.Label27)
        Me.GroupBox20.Controls.Add(Me.StButton24)
        Me.GroupBox20.Controls.Add(Me.PictureBox31)
        Me.GroupBox20.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox20.Location = New System.Drawing.Point(1000, 1000)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox20.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox20.TabIndex = 50
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Visible = False
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader22, Me.ColumnHeader32, Me.ColumnHeader42, Me.ColumnHeader52, Me.ColumnHeader62, Me.ColumnHeader72})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(8, 46)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(593, 271)
        Me.ListView1.TabIndex = 6
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Process Name"
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "P ID"
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "RAM Usage"
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "Virtual Memory"
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "Private Memory"
        '
        'ColumnHeader62
        '
        Me.ColumnHeader62.Text = "Paged Memory"
        Me.ColumnHeader62.Width = 99
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "Max RAM Available"
        Me.ColumnHeader72.Width = 97
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(109, 320)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown8.TabIndex = 5
        Me.NumericUpDown8.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(11, 323)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 13)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Refresh rate (sec)  :"
        '
        'StButton24
        '
        Me.StButton24.BackColor = System.Drawing.Color.Transparent
        Me.StButton24.BaseColor = System.Drawing.Color.Sienna
        Me.StButton24.ButtonText = "Refresh"
        Me.StButton24.CornerRadius = 3
        Me.StButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton24.GlowColor = System.Drawing.Color.Coral
        Me.StButton24.Location = New System.Drawing.Point(492, 318)
        Me.StButton24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton24.Name = "StButton24"
        Me.StButton24.Size = New System.Drawing.Size(110, 27)
        Me.StButton24.TabIndex = 3
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(-6, 2)
        Me.PictureBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(166, 46)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 0
        Me.PictureBox31.TabStop = False
        '
        'GroupBox21
        '
        Me.GroupBox21.AccessibleDescription = "990, 990"
        Me.GroupBox21.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox21.Controls.Add(Me.Label31)
        Me.GroupBox21.Controls.Add(Me.PictureBox39)
        Me.GroupBox21.Controls.Add(Me.PictureBox40)
        Me.GroupBox21.Controls.Add(Me.Label33)
        Me.GroupBox21.Controls.Add(Me.PictureBox32)
        Me.GroupBox21.Controls.Add(Me.Label28)
        Me.GroupBox21.Controls.Add(Me.PictureBox33)
        Me.GroupBox21.Controls.Add(Me.PictureBox34)
        Me.GroupBox21.Controls.Add(Me.Label32)
        Me.GroupBox21.Controls.Add(Me.Label34)
        Me.GroupBox21.Controls.Add(Me.Label35)
        Me.GroupBox21.Controls.Add(Me.Label36)
        Me.GroupBox21.Controls.Add(Me.PictureBox35)
        Me.GroupBox21.Controls.Add(Me.GroupBox22)
        Me.GroupBox21.ForeColor = System.Drawing.Color.Black
        Me.GroupBox21.Location = New System.Drawing.Point(990, 990)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox21.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox21.TabIndex = 51
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(562, 189)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 16)
        Me.Label31.TabIndex = 32
        Me.Label31.Text = "88 %"
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(100, 186)
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(194, 20)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 31
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(100, 186)
        Me.PictureBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(460, 20)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 30
        Me.PictureBox40.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(14, 188)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(83, 13)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "RAM Usage     :"
        '
        'PictureBox32
        '
        Me.PictureBox32.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(201, 45)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 24
        Me.PictureBox32.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(562, 218)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 16)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "88 %"
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(100, 215)
        Me.PictureBox33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(194, 20)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 22
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(100, 215)
        Me.PictureBox34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(460, 20)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 21
        Me.PictureBox34.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(20, 143)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 13)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "Processor Name  :"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(20, 118)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(94, 13)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Processor Name  :"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(20, 92)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(94, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Processor Name  :"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(20, 65)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(126, 13)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "Available RAM Memory  :"
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(439, 49)
        Me.PictureBox35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(108, 101)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 9
        Me.PictureBox35.TabStop = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label37)
        Me.GroupBox22.Controls.Add(Me.Label38)
        Me.GroupBox22.Controls.Add(Me.PictureBox36)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(8, 244)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox22.Size = New System.Drawing.Size(588, 87)
        Me.GroupBox22.TabIndex = 12
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "RAM Usage"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label37.Location = New System.Drawing.Point(22, 44)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(79, 31)
        Me.Label37.TabIndex = 25
        Me.Label37.Text = "22 %"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(8, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 15)
        Me.Label38.TabIndex = 24
        Me.Label38.Text = "Average Usage"
        '
        'PictureBox36
        '
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(116, 9)
        Me.PictureBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox36.Name = "PictureBox36"
    End Sub
End Class
