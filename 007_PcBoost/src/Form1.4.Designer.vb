Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'PictureBox36
        '
        Me.PictureBox36.Size = New System.Drawing.Size(474, 77)
        Me.PictureBox36.TabIndex = 0
        Me.PictureBox36.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(14, 217)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(84, 13)
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "Virtual memory  :"
        '
        'GroupBox23
        '
        Me.GroupBox23.AccessibleDescription = "980, 980"
        Me.GroupBox23.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox23.Controls.Add(Me.CheckBox98)
        Me.GroupBox23.Controls.Add(Me.StButton27)
        Me.GroupBox23.Controls.Add(Me.StButton26)
        Me.GroupBox23.Controls.Add(Me.Label40)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox23.Controls.Add(Me.CheckBox57)
        Me.GroupBox23.Controls.Add(Me.Label30)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox23.Controls.Add(Me.CheckBox56)
        Me.GroupBox23.Controls.Add(Me.RadioButton11)
        Me.GroupBox23.Controls.Add(Me.RadioButton10)
        Me.GroupBox23.Controls.Add(Me.RadioButton9)
        Me.GroupBox23.Controls.Add(Me.Label29)
        Me.GroupBox23.Controls.Add(Me.PictureBox37)
        Me.GroupBox23.Location = New System.Drawing.Point(980, 980)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox23.TabIndex = 52
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Visible = False
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox98.Location = New System.Drawing.Point(12, 146)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(177, 17)
        Me.CheckBox98.TabIndex = 13
        Me.CheckBox98.Text = "Notify me when RAM is boosted"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'StButton27
        '
        Me.StButton27.BackColor = System.Drawing.Color.Transparent
        Me.StButton27.ButtonText = "Boost RAM"
        Me.StButton27.CornerRadius = 3
        Me.StButton27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton27.Location = New System.Drawing.Point(378, 317)
        Me.StButton27.Name = "StButton27"
        Me.StButton27.Size = New System.Drawing.Size(110, 27)
        Me.StButton27.TabIndex = 12
        '
        'StButton26
        '
        Me.StButton26.BackColor = System.Drawing.Color.Transparent
        Me.StButton26.ButtonText = "Save"
        Me.StButton26.CornerRadius = 3
        Me.StButton26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton26.Location = New System.Drawing.Point(494, 317)
        Me.StButton26.Name = "StButton26"
        Me.StButton26.Size = New System.Drawing.Size(110, 27)
        Me.StButton26.TabIndex = 11
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(327, 121)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(15, 13)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "%"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.Location = New System.Drawing.Point(270, 117)
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown10.TabIndex = 9
        Me.NumericUpDown10.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox57.Location = New System.Drawing.Point(12, 120)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(223, 17)
        Me.CheckBox57.TabIndex = 8
        Me.CheckBox57.Text = "Auto Boost RAM when free RAM is below"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(272, 96)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 13)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "min"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Location = New System.Drawing.Point(213, 91)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown9.TabIndex = 6
        Me.NumericUpDown9.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox56.Location = New System.Drawing.Point(12, 93)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(181, 17)
        Me.CheckBox56.TabIndex = 5
        Me.CheckBox56.Text = "Auto Boost RAM at time intervals"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(300, 60)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton11.TabIndex = 4
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Maximum"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(230, 60)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton10.TabIndex = 3
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Best"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(160, 60)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton9.TabIndex = 2
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Good"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(9, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "RAM Boost Level         ;"
        '
        'PictureBox37
        '
        Me.PictureBox37.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(159, 45)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 0
        Me.PictureBox37.TabStop = False
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'GroupBox24
        '
        Me.GroupBox24.AccessibleDescription = "940,940"
        Me.GroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox24.Controls.Add(Me.PictureBox38)
        Me.GroupBox24.Controls.Add(Me.GroupBox26)
        Me.GroupBox24.Controls.Add(Me.GroupBox25)
        Me.GroupBox24.Location = New System.Drawing.Point(940, 940)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox24.TabIndex = 53
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Visible = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(-6, 2)
        Me.PictureBox38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(172, 46)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 4
        Me.PictureBox38.TabStop = False
        '
        'GroupBox26
        '
        Me.GroupBox26.BackgroundImage = CType(resources.GetObject("GroupBox26.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox26.Controls.Add(Me.Label42)
        Me.GroupBox26.Controls.Add(Me.StButton31)
        Me.GroupBox26.Controls.Add(Me.StButton32)
        Me.GroupBox26.Controls.Add(Me.StButton33)
        Me.GroupBox26.Controls.Add(Me.CheckBox61)
        Me.GroupBox26.Controls.Add(Me.CheckBox62)
        Me.GroupBox26.Controls.Add(Me.CheckBox63)
        Me.GroupBox26.Location = New System.Drawing.Point(7, 101)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox26.Size = New System.Drawing.Size(595, 62)
        Me.GroupBox26.TabIndex = 3
        Me.GroupBox26.TabStop = False
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown12.Location = New System.Drawing.Point(325, 14)
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown12.TabIndex = 8
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(248, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(79, 13)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "Default value  :"
        '
        'StButton31
        '
        Me.StButton31.BackColor = System.Drawing.Color.Transparent
        Me.StButton31.ButtonText = "View List"
        Me.StButton31.CornerRadius = 3
        Me.StButton31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton31.Location = New System.Drawing.Point(480, 23)
        Me.StButton31.Name = "StButton31"
        Me.StButton31.Size = New System.Drawing.Size(110, 27)
        Me.StButton31.TabIndex = 5
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox61.Location = New System.Drawing.Point(250, 39)
        Me.CheckBox61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox61.TabIndex = 2
        Me.CheckBox61.Text = "Notify me when the action is being taken"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox62.Location = New System.Drawing.Point(21, 39)
        Me.CheckBox62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(204, 17)
        Me.CheckBox62.TabIndex = 1
        Me.CheckBox62.Text = "Exclude the process on the games list"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox63.ForeColor = System.Drawing.Color.Black
        Me.CheckBox63.Location = New System.Drawing.Point(6, 14)
        Me.CheckBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(201, 20)
        Me.CheckBox63.TabIndex = 0
        Me.CheckBox63.Text = "Limit the minimum working set"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.BackgroundImage = CType(resources.GetObject("GroupBox25.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox25.Controls.Add(Me.Label41)
        Me.GroupBox25.Controls.Add(Me.StButton28)
        Me.GroupBox25.Controls.Add(Me.StButton29)
        Me.GroupBox25.Controls.Add(Me.StButton30)
        Me.GroupBox25.Controls.Add(Me.CheckBox58)
        Me.GroupBox25.Controls.Add(Me.CheckBox59)
        Me.GroupBox25.Controls.Add(Me.CheckBox60)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 35)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox25.Size = New System.Drawing.Size(595, 62)
        Me.GroupBox25.TabIndex = 2
        Me.GroupBox25.TabStop = False
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown11.Location = New System.Drawing.Point(326, 17)
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(81, 20)
        Me.NumericUpDown11.TabIndex = 7
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(248, 17)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(79, 13)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "Default value  :"
        '
        'StButton28
        '
        Me.StButton28.BackColor = System.Drawing.Color.Transparent
        Me.StButton28.ButtonText = "View List"
        Me.StButton28.CornerRadius = 3
        Me.StButton28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton28.Location = New System.Drawing.Point(480, 23)
        Me.StButton28.Name = "StButton28"
        Me.StButton28.Size = New System.Drawing.Size(110, 27)
        Me.StButton28.TabIndex = 5
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox58.Location = New System.Drawing.Point(250, 39)
        Me.CheckBox58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox58.TabIndex = 2
        Me.CheckBox58.Text = "Notify me when the action is being taken"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox59.Location = New System.Drawing.Point(21, 39)
        Me.CheckBox59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(204, 17)
        Me.CheckBox59.TabIndex = 1
        Me.CheckBox59.Text = "Exclude the process on the games list"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox60.ForeColor = System.Drawing.Color.Black
        Me.CheckBox60.Location = New System.Drawing.Point(6, 14)
        Me.CheckBox60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(188, 20)
        Me.CheckBox60.TabIndex = 0
        Me.CheckBox60.Text = "Limit Maximum Working set"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.AccessibleDescription = "940, 940"
        Me.GroupBox27.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox27.Controls.Add(Me.Label59)
        Me.GroupBox27.Controls.Add(Me.Label58)
        Me.GroupBox27.Controls.Add(Me.Label57)
        Me.GroupBox27.Controls.Add(Me.Label56)
        Me.GroupBox27.Controls.Add(Me.PictureBox43)
        Me.GroupBox27.Controls.Add(Me.Label50)
        Me.GroupBox27.Controls.Add(Me.Label51)
        Me.GroupBox27.Controls.Add(Me.Label52)
        Me.GroupBox27.Controls.Add(Me.Label53)
        Me.GroupBox27.Controls.Add(Me.Label54)
        Me.GroupBox27.Controls.Add(Me.Label55)
        Me.GroupBox27.Controls.Add(Me.Label49)
        Me.GroupBox27.Controls.Add(Me.Label48)
        Me.GroupBox27.Controls.Add(Me.Label47)
        Me.GroupBox27.Controls.Add(Me.Label46)
        Me.GroupBox27.Controls.Add(Me.Label45)
        Me.GroupBox27.Controls.Add(Me.Label44)
        Me.GroupBox27.Controls.Add(Me.DriveListBox1)
        Me.GroupBox27.Controls.Add(Me.PictureBox42)
        Me.GroupBox27.Controls.Add(Me.Label43)
        Me.GroupBox27.Controls.Add(Me.PictureBox41)
        Me.GroupBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.Location = New System.Drawing.Point(940, 940)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox27.TabIndex = 54
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(133, 210)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(47, 13)
        Me.Label59.TabIndex = 21
        Me.Label59.Text = "Read :%"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Pink
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(110, 210)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(13, 13)
        Me.Label58.TabIndex = 20
        Me.Label58.Text = "  "
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Cyan
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(17, 210)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 19
        Me.Label57.Text = "  "
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(36, 210)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(47, 13)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "Read :%"
        '
        'PictureBox43
        '
        Me.PictureBox43.Location = New System.Drawing.Point(15, 234)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(578, 105)
        Me.PictureBox43.TabIndex = 17
        Me.PictureBox43.TabStop = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(140, 165)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(182, 13)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Select the drive  to show the status  :"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(140, 145)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(182, 13)
        Me.Label51.TabIndex = 15
        Me.Label51.Text = "Select the drive  to show the status  :"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(140, 125)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(182, 13)
        Me.Label52.TabIndex = 14
        Me.Label52.Text = "Select the drive  to show the status  :"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(140, 105)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(182, 13)
        Me.Label53.TabIndex = 13
        Me.Label53.Text = "Select the drive  to show the status  :"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(140, 85)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(182, 13)
        Me.Label54.TabIndex = 12
        Me.Label54.Text = "Select the drive  to show the status  :"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(140, 65)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(182, 13)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "Select the drive  to show the status  :"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(11, 165)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(68, 13)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "Creation time"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(11, 145)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(82, 13)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "Original location"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(11, 125)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(63, 13)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "Free  space"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(11, 105)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(54, 13)
        Me.Label46.TabIndex = 7
        Me.Label46.Text = "Total Size"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(11, 85)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(63, 13)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "File System "
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(11, 65)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(95, 13)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "Drive letter [Name]"
        '
        'DriveListBox1
        '
        Me.DriveListBox1.FormattingEnabled = True
        Me.DriveListBox1.Location = New System.Drawing.Point(358, 19)
        Me.DriveListBox1.Name = "DriveListBox1"
        Me.DriveListBox1.Size = New System.Drawing.Size(246, 21)
        Me.DriveListBox1.TabIndex = 4
        '
        'PictureBox42
        '
        Me.PictureBox42.Location = New System.Drawing.Point(377, 57)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(193, 166)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 3
        Me.PictureBox42.TabStop = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(170, 25)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(182, 13)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Select the drive  to show the status  :"
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(163, 54)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 0
        Me.PictureBox41.TabStop = False
        '
        'Timer7
        '
        Me.Timer7.Interval = 10
        '
        'Timer8
        '
        Me.Timer8.Enabled = True
        Me.Timer8.Interval = 500
        '
        'GroupBox28
        '
        Me.GroupBox28.AccessibleDescription = "930, 930"
        Me.GroupBox28.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox28.Controls.Add(Me.Label65)
        Me.GroupBox28.Controls.Add(Me.StButton36)
        Me.GroupBox28.Controls.Add(Me.StButton35)
        Me.GroupBox28.Controls.Add(Me.GroupBox33)
        Me.GroupBox28.Controls.Add(Me.ListView3)
        Me.GroupBox28.Controls.Add(Me.TextBox2)
        Me.GroupBox28.Controls.Add(Me.StButton34)
        Me.GroupBox28.Controls.Add(Me.PictureBox44)
        Me.GroupBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.Location = New System.Drawing.Point(930, 930)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox28.TabIndex = 55
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(7, 323)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(56, 13)
        Me.Label65.TabIndex = 62
        Me.Label65.Text = "Ready......"
        '
        'StButton36
        '
        Me.StButton36.BackColor = System.Drawing.Color.Transparent
        Me.StButton36.ButtonText = "Search"
        Me.StButton36.CornerRadius = 3
        Me.StButton36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton36.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton36.Location = New System.Drawing.Point(477, 16)
        Me.StButton36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton36.Name = "StButton36"
        Me.StButton36.Size = New System.Drawing.Size(107, 27)
        Me.StButton36.TabIndex = 60
        '
        'StButton35
        '
        Me.StButton35.BackColor = System.Drawing.Color.Transparent
        Me.StButton35.BaseColor = System.Drawing.Color.DarkRed
        Me.StButton35.ButtonText = ""
        Me.StButton35.CornerRadius = 3
        Me.StButton35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton35.ForeColor = System.Drawing.Color.Transparent
        Me.StButton35.GlowColor = System.Drawing.Color.Red
        Me.StButton35.Location = New System.Drawing.Point(573, 16)
        Me.StButton35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton35.Name = "StButton35"
        Me.StButton35.Size = New System.Drawing.Size(31, 27)
        Me.StButton35.TabIndex = 61
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.CheckBox69)
        Me.GroupBox33.Controls.Add(Me.GroupBox31)
        Me.GroupBox33.Controls.Add(Me.GroupBox32)
        Me.GroupBox33.Controls.Add(Me.GroupBox29)
        Me.GroupBox33.Controls.Add(Me.GroupBox30)
        Me.GroupBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox33.Location = New System.Drawing.Point(3, 46)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(603, 268)
        Me.GroupBox33.TabIndex = 60
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Advanced search"
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(265, 19)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox69.TabIndex = 60
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label64)
        Me.GroupBox31.Controls.Add(Me.Label63)
        Me.GroupBox31.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox31.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.Location = New System.Drawing.Point(261, 19)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(337, 45)
        Me.GroupBox31.TabIndex = 58
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "   Date Modified"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.Label64.Location = New System.Drawing.Point(186, 20)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 13)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "To"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.Label63.Location = New System.Drawing.Point(7, 20)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 13)
        Me.Label63.TabIndex = 2
        Me.Label63.Text = "From"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Enabled = False
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(208, 18)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(112, 20)
        Me.DateTimePicker2.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(61, 18)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(112, 20)
        Me.DateTimePicker1.TabIndex = 0
        Me.DateTimePicker1.Value = New Date(1900, 8, 7, 14, 43, 0, 0)
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.StButton38)
        Me.GroupBox32.Controls.Add(Me.StButton37)
        Me.GroupBox32.Controls.Add(Me.ListView4)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(587, 140)
        Me.GroupBox32.TabIndex = 59
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Date Modified"
        '
        'StButton38
        '
        Me.StButton38.BackColor = System.Drawing.Color.Transparent
        Me.StButton38.ButtonText = "Delete"
        Me.StButton38.CornerRadius = 3
        Me.StButton38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton38.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton38.Location = New System.Drawing.Point(495, 54)
        Me.StButton38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton38.Name = "StButton38"
        Me.StButton38.Size = New System.Drawing.Size(78, 27)
        Me.StButton38.TabIndex = 25
        '
        'StButton37
        '
        Me.StButton37.BackColor = System.Drawing.Color.Transparent
        Me.StButton37.ButtonText = "Add"
        Me.StButton37.CornerRadius = 3
        Me.StButton37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton37.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton37.Location = New System.Drawing.Point(495, 21)
        Me.StButton37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton37.Name = "StButton37"
        Me.StButton37.Size = New System.Drawing.Size(78, 27)
        Me.StButton37.TabIndex = 24
        '
        'ListView4
        '
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9})
        Me.ListView4.Location = New System.Drawing.Point(5, 19)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(484, 115)
        Me.ListView4.TabIndex = 0
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Locations"
        Me.ColumnHeader9.Width = 477
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.RadioButton17)
        Me.GroupBox29.Controls.Add(Me.RadioButton16)
        Me.GroupBox29.Controls.Add(Me.RadioButton15)
        Me.GroupBox29.Controls.Add(Me.RadioButton14)
        Me.GroupBox29.Controls.Add(Me.RadioButton13)
        Me.GroupBox29.Controls.Add(Me.RadioButton12)
        Me.GroupBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.Location = New System.Drawing.Point(7, 66)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(591, 45)
        Me.GroupBox29.TabIndex = 56
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "File type"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Checked = True
        Me.RadioButton17.Location = New System.Drawing.Point(418, 19)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(167, 17)
        Me.RadioButton17.TabIndex = 5
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "All files  (including system files)"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(326, 19)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton16.TabIndex = 4
        Me.RadioButton16.Tag = "Documents"
        Me.RadioButton16.Text = "Documents"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(258, 19)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton15.TabIndex = 3
        Me.RadioButton15.Text = "Videos"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(189, 19)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.Text = "Music"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(105, 19)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton13.TabIndex = 1
        Me.RadioButton13.Text = "Pictures"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(12, 19)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.Text = "Applications"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.CheckBox70)
        Me.GroupBox30.Controls.Add(Me.Label62)
        Me.GroupBox30.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox30.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox30.Controls.Add(Me.Label61)
        Me.GroupBox30.Controls.Add(Me.Label60)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(248, 45)
        Me.GroupBox30.TabIndex = 57
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "   File Size"
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(4, 0)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox70.TabIndex = 61
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Enabled = False
        Me.NumericUpDown14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown14.Location = New System.Drawing.Point(138, 18)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(76, 20)
        Me.NumericUpDown14.TabIndex = 3
        Me.NumericUpDown14.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Enabled = False
        Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown13.Location = New System.Drawing.Point(32, 18)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {1024, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(76, 20)
        Me.NumericUpDown13.TabIndex = 2
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(113, 21)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(27, 13)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "Max"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(8, 21)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 13)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Min"
        '
        'ListView3
        '
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView3.Location = New System.Drawing.Point(6, 46)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(597, 268)
        Me.ListView3.TabIndex = 59
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "MS"
        Me.ColumnHeader5.Width = 30
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Location"
        Me.ColumnHeader6.Width = 360
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "File size (KB)"
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Date modified"
        Me.ColumnHeader8.Width = 120
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(167, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(304, 20)
        Me.TextBox2.TabIndex = 57
        '
        'StButton34
        '
        Me.StButton34.BackColor = System.Drawing.Color.Transparent
        Me.StButton34.ButtonText = "Save Search results"
        Me.StButton34.CornerRadius = 3
        Me.StButton34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton34.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton34.Location = New System.Drawing.Point(461, 319)
        Me.StButton34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton34.Name = "StButton34"
        Me.StButton34.Size = New System.Drawing.Size(142, 27)
        Me.StButton34.TabIndex = 22
        '
        'PictureBox44
        '
        Me.PictureBox44.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(165, 54)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 0
        Me.PictureBox44.TabStop = False
        '
        'Timer9
        '
        Me.Timer9.Enabled = True
        Me.Timer9.Interval = 500
        '
        'GroupBox34
        '
        Me.GroupBox34.AccessibleDescription = "830,830"
    End Sub

End Class
