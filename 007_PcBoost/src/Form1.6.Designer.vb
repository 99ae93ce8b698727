Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        AnimationControl1.TabIndex = 71
        Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(511, 153)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(74, 17)
        Label89.TabIndex = 69
        Label89.Text = "0 %"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New System.Drawing.Point(9, 157)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(72, 13)
        Label90.TabIndex = 68
        Label90.Text = "Eclipsed time:"
        PictureBox63.Image = CType(resources.GetObject("PictureBox63.Image"), System.Drawing.Image)
        PictureBox63.Location = New System.Drawing.Point(7, 132)
        PictureBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        PictureBox63.Name = "PictureBox63"
        PictureBox63.Size = New System.Drawing.Size(2, 20)
        PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox63.TabIndex = 67
        PictureBox63.TabStop = False
        PictureBox66.Image = CType(resources.GetObject("PictureBox66.Image"), System.Drawing.Image)
        PictureBox66.Location = New System.Drawing.Point(7, 132)
        PictureBox66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        PictureBox66.Name = "PictureBox66"
        PictureBox66.Size = New System.Drawing.Size(575, 20)
        PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox66.TabIndex = 66
        PictureBox66.TabStop = False
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.Location = New System.Drawing.Point(9, 187)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(131, 13)
        Label88.TabIndex = 65
        Label88.Text = "Downloading updates......."
        StButton54.BackColor = System.Drawing.Color.Transparent
        StButton54.ButtonText = "Finish"
        StButton54.CornerRadius = 3
        StButton54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StButton54.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        StButton54.Location = New System.Drawing.Point(436, 262)
        StButton54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton54.Name = "StButton54"
        StButton54.Size = New System.Drawing.Size(154, 27)
        StButton54.TabIndex = 63
        Panel6.Controls.Add(Label91)
        Panel6.Controls.Add(Me.GroupBox46)
        Panel6.Controls.Add(Me.GroupBox45)
        Panel6.Controls.Add(Me.GroupBox44)
        Panel6.Controls.Add(Me.GroupBox43)
        Panel6.Controls.Add(Me.StButton53)
        Panel6.Controls.Add(Me.Label86)
        Panel6.Controls.Add(Me.GroupBox48)
        Panel6.Location = New System.Drawing.Point(6, 49)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(598, 295)
        Panel6.TabIndex = 63
        Panel6.Visible = False
        Label91.AutoSize = True
        Label91.Location = New System.Drawing.Point(5, 267)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(208, 13)
        Label91.TabIndex = 67
        Label91.Text = "Connecting to RalviVex Software's server....."
        Me.GroupBox46.BackgroundImage = CType(resources.GetObject("GroupBox46.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox46.Controls.Add(Me.StButton59)
        Me.GroupBox46.Controls.Add(Me.PictureBox62)
        Me.GroupBox46.Controls.Add(Me.CheckBox73)
        Me.GroupBox46.Location = New System.Drawing.Point(4, 200)
        Me.GroupBox46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox46.Size = New System.Drawing.Size(588, 41)
        Me.GroupBox46.TabIndex = 66
        Me.GroupBox46.TabStop = False
        StButton59.BackColor = System.Drawing.Color.Transparent
        StButton59.BaseColor = System.Drawing.Color.Transparent
        StButton59.ButtonText = ""
        StButton59.CornerRadius = 3
        StButton59.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StButton59.Image = CType(resources.GetObject("StButton59.Image"), System.Drawing.Image)
        StButton59.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        StButton59.Location = New System.Drawing.Point(554, 11)
        StButton59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton59.Name = "StButton59"
        StButton59.Size = New System.Drawing.Size(28, 27)
        StButton59.TabIndex = 72
        PictureBox62.Image = CType(resources.GetObject("PictureBox62.Image"), System.Drawing.Image)
        PictureBox62.Location = New System.Drawing.Point(3, 2)
        PictureBox62.Name = "PictureBox62"
        PictureBox62.Size = New System.Drawing.Size(37, 37)
        PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox62.TabIndex = 1
        PictureBox62.TabStop = False
        CheckBox73.AutoSize = True
        CheckBox73.Checked = True
        CheckBox73.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox73.ForeColor = System.Drawing.Color.Black
        CheckBox73.Location = New System.Drawing.Point(48, 14)
        CheckBox73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        CheckBox73.Name = "CheckBox73"
        CheckBox73.Size = New System.Drawing.Size(201, 20)
        CheckBox73.TabIndex = 0
        CheckBox73.Text = "Limit the minimum working set"
        CheckBox73.UseVisualStyleBackColor = True
        Me.GroupBox45.BackgroundImage = CType(resources.GetObject("GroupBox45.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox45.Controls.Add(Me.StButton58)
        Me.GroupBox45.Controls.Add(Me.PictureBox61)
        Me.GroupBox45.Controls.Add(Me.CheckBox72)
        Me.GroupBox45.Location = New System.Drawing.Point(4, 155)
        Me.GroupBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox45.Size = New System.Drawing.Size(588, 41)
        Me.GroupBox45.TabIndex = 65
        Me.GroupBox45.TabStop = False
        StButton58.BackColor = System.Drawing.Color.Transparent
        StButton58.BaseColor = System.Drawing.Color.Transparent
        StButton58.ButtonText = ""
        StButton58.CornerRadius = 3
        StButton58.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StButton58.Image = CType(resources.GetObject("StButton58.Image"), System.Drawing.Image)
        StButton58.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        StButton58.Location = New System.Drawing.Point(554, 10)
        StButton58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton58.Name = "StButton58"
        StButton58.Size = New System.Drawing.Size(28, 27)
        StButton58.TabIndex = 71
        PictureBox61.Image = CType(resources.GetObject("PictureBox61.Image"), System.Drawing.Image)
        PictureBox61.Location = New System.Drawing.Point(3, 2)
        PictureBox61.Name = "PictureBox61"
        PictureBox61.Size = New System.Drawing.Size(37, 37)
        PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox61.TabIndex = 1
        PictureBox61.TabStop = False
        CheckBox72.AutoSize = True
        CheckBox72.Checked = True
        CheckBox72.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox72.ForeColor = System.Drawing.Color.Black
        CheckBox72.Location = New System.Drawing.Point(48, 14)
        CheckBox72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        CheckBox72.Name = "CheckBox72"
        CheckBox72.Size = New System.Drawing.Size(201, 20)
        CheckBox72.TabIndex = 0
        CheckBox72.Text = "Limit the minimum working set"
        CheckBox72.UseVisualStyleBackColor = True
        Me.GroupBox44.BackgroundImage = CType(resources.GetObject("GroupBox44.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox44.Controls.Add(Me.StButton56)
        Me.GroupBox44.Controls.Add(Me.PictureBox60)
        Me.GroupBox44.Controls.Add(Me.CheckBox71)
        Me.GroupBox44.Location = New System.Drawing.Point(4, 67)
        Me.GroupBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox44.Size = New System.Drawing.Size(588, 41)
        Me.GroupBox44.TabIndex = 64
        Me.GroupBox44.TabStop = False
        StButton56.BackColor = System.Drawing.Color.Transparent
        StButton56.BaseColor = System.Drawing.Color.Transparent
        StButton56.ButtonText = ""
        StButton56.CornerRadius = 3
        StButton56.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StButton56.Image = CType(resources.GetObject("StButton56.Image"), System.Drawing.Image)
        StButton56.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        StButton56.Location = New System.Drawing.Point(554, 10)
        StButton56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton56.Name = "StButton56"
        StButton56.Size = New System.Drawing.Size(28, 27)
        StButton56.TabIndex = 69
        PictureBox60.Image = CType(resources.GetObject("PictureBox60.Image"), System.Drawing.Image)
        PictureBox60.Location = New System.Drawing.Point(3, 2)
        PictureBox60.Name = "PictureBox60"
        PictureBox60.Size = New System.Drawing.Size(37, 37)
        PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox60.TabIndex = 1
        PictureBox60.TabStop = False
        CheckBox71.AutoSize = True
        CheckBox71.Checked = True
        CheckBox71.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox71.ForeColor = System.Drawing.Color.Black
        CheckBox71.Location = New System.Drawing.Point(48, 14)
        CheckBox71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        CheckBox71.Name = "CheckBox71"
        CheckBox71.Size = New System.Drawing.Size(201, 20)
        CheckBox71.TabIndex = 0
        CheckBox71.Text = "Limit the minimum working set"
        CheckBox71.UseVisualStyleBackColor = True
        Me.GroupBox43.BackgroundImage = CType(resources.GetObject("GroupBox43.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox43.Controls.Add(Me.StButton57)
        Me.GroupBox43.Controls.Add(Me.PictureBox59)
        Me.GroupBox43.Controls.Add(Me.CheckBox68)
        Me.GroupBox43.Location = New System.Drawing.Point(4, 111)
        Me.GroupBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox43.Size = New System.Drawing.Size(588, 41)
        Me.GroupBox43.TabIndex = 63
        Me.GroupBox43.TabStop = False
        StButton57.BackColor = System.Drawing.Color.Transparent
        StButton57.BaseColor = System.Drawing.Color.Transparent
        StButton57.ButtonText = ""
        StButton57.CornerRadius = 3
        StButton57.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StButton57.Image = CType(resources.GetObject("StButton57.Image"), System.Drawing.Image)
        StButton57.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        StButton57.Location = New System.Drawing.Point(554, 11)
        StButton57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton57.Name = "StButton57"
        StButton57.Size = New System.Drawing.Size(28, 27)
        StButton57.TabIndex = 70
        PictureBox59.Image = CType(resources.GetObject("PictureBox59.Image"), System.Drawing.Image)
        PictureBox59.Location = New System.Drawing.Point(3, 2)
        PictureBox59.Name = "PictureBox59"
        PictureBox59.Size = New System.Drawing.Size(37, 37)
        PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox59.TabIndex = 1
        PictureBox59.TabStop = False
        CheckBox68.AutoSize = True
        CheckBox68.Checked = True
        CheckBox68.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox68.ForeColor = System.Drawing.Color.Black
        CheckBox68.Location = New System.Drawing.Point(48, 14)
        CheckBox68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        CheckBox68.Name = "CheckBox68"
        CheckBox68.Size = New System.Drawing.Size(201, 20)
        CheckBox68.TabIndex = 0
        CheckBox68.Text = "Limit the minimum working set"
        CheckBox68.UseVisualStyleBackColor = True
        StButton53.BackColor = System.Drawing.Color.Transparent
        StButton53.ButtonText = "Install Selected Updates"
        StButton53.CornerRadius = 3
        StButton53.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        StButton53.Location = New System.Drawing.Point(435, 264)
        StButton53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton53.Name = "StButton53"
        StButton53.Size = New System.Drawing.Size(154, 27)
        StButton53.TabIndex = 62
        Label86.AutoSize = True
        Label86.Location = New System.Drawing.Point(5, 7)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(223, 13)
        Label86.TabIndex = 61
        Label86.Text = "Please wait .Avilable updates is begging listed"
        GroupBox48.BackColor = System.Drawing.Color.Transparent
        GroupBox48.BackgroundImage = CType(resources.GetObject("GroupBox48.BackgroundImage"), System.Drawing.Image)
        GroupBox48.Controls.Add(Me.StButton55)
        GroupBox48.Controls.Add(Me.PictureBox65)
        GroupBox48.Controls.Add(Me.CheckBox81)
        GroupBox48.Location = New System.Drawing.Point(4, 23)
        GroupBox48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox48.Name = "GroupBox48"
        GroupBox48.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox48.Size = New System.Drawing.Size(588, 41)
        GroupBox48.TabIndex = 6
        GroupBox48.TabStop = False
        GroupBox48.Visible = False
        StButton55.BackColor = System.Drawing.Color.Transparent
        StButton55.BaseColor = System.Drawing.Color.Transparent
        StButton55.ButtonText = ""
        StButton55.CornerRadius = 3
        StButton55.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StButton55.Image = CType(resources.GetObject("StButton55.Image"), System.Drawing.Image)
        StButton55.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        StButton55.Location = New System.Drawing.Point(554, 11)
        StButton55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton55.Name = "StButton55"
        StButton55.Size = New System.Drawing.Size(28, 27)
        StButton55.TabIndex = 68
        PictureBox65.Image = CType(resources.GetObject("PictureBox65.Image"), System.Drawing.Image)
        PictureBox65.Location = New System.Drawing.Point(3, 2)
        PictureBox65.Name = "PictureBox65"
        PictureBox65.Size = New System.Drawing.Size(37, 37)
        PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox65.TabIndex = 1
        PictureBox65.TabStop = False
        CheckBox81.AutoSize = True
        CheckBox81.Checked = True
        CheckBox81.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox81.ForeColor = System.Drawing.Color.Black
        CheckBox81.Location = New System.Drawing.Point(48, 14)
        CheckBox81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        CheckBox81.Name = "CheckBox81"
        CheckBox81.Size = New System.Drawing.Size(201, 20)
        CheckBox81.TabIndex = 0
        CheckBox81.Text = "Limit the minimum working set"
        CheckBox81.UseVisualStyleBackColor = True
        PictureBox64.Image = CType(resources.GetObject("PictureBox64.Image"), System.Drawing.Image)
        PictureBox64.Location = New System.Drawing.Point(216, 49)
        PictureBox64.Name = "PictureBox64"
        PictureBox64.Size = New System.Drawing.Size(110, 107)
        PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox64.TabIndex = 62
        PictureBox64.TabStop = False
        Label85.Location = New System.Drawing.Point(15, 162)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(580, 34)
        Label85.TabIndex = 61
        Label85.Text = "Always install latest updates which provides  to enhance computers performance an" & _
            "d provides error correction in pc boost and it's components"
        Label84.AutoSize = True
        Label84.Location = New System.Drawing.Point(15, 196)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(311, 13)
        Label84.TabIndex = 60
        Label84.Text = "Click on the Check for update button to begin updation..............."
        StButton52.BackColor = System.Drawing.Color.Transparent
        StButton52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        StButton52.BaseColor = System.Drawing.Color.Transparent
        StButton52.ButtonText = "Check For Updates"
        StButton52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StButton52.GlowColor = System.Drawing.Color.Gold
        StButton52.Location = New System.Drawing.Point(172, 236)
        StButton52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton52.Name = "StButton52"
        StButton52.Size = New System.Drawing.Size(212, 51)
        StButton52.TabIndex = 59
        PictureBox58.Location = New System.Drawing.Point(-6, 3)
        PictureBox58.Name = "PictureBox58"
        PictureBox58.Size = New System.Drawing.Size(121, 54)
        PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox58.TabIndex = 0
        PictureBox58.TabStop = False
        WebBrowser1.Location = New System.Drawing.Point(673, 547)
        WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        WebBrowser1.Name = "WebBrowser1"
        WebBrowser1.Size = New System.Drawing.Size(133, 51)
        WebBrowser1.TabIndex = 67
        Timer11.Interval = 1000
        BackgroundWorker3.WorkerReportsProgress = True
        GroupBox47.AccessibleDescription = "845, 845"
        GroupBox47.BackColor = System.Drawing.Color.Transparent
        GroupBox47.Controls.Add(StButton60)
        GroupBox47.Controls.Add(Label94)
        GroupBox47.Controls.Add(TextBox5)
        GroupBox47.Controls.Add(Label93)
        GroupBox47.Controls.Add(TextBox4)
        GroupBox47.Controls.Add(Label92)
        GroupBox47.Controls.Add(TextBox3)
        GroupBox47.Controls.Add(PictureBox67)
        GroupBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox47.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        GroupBox47.Location = New System.Drawing.Point(845, 845)
        GroupBox47.Name = "GroupBox47"
        GroupBox47.Size = New System.Drawing.Size(610, 350)
        GroupBox47.TabIndex = 57
        GroupBox47.TabStop = False
        GroupBox47.Visible = False
        StButton60.BackColor = System.Drawing.Color.Transparent
        StButton60.ButtonText = "Send Feedback"
        StButton60.CornerRadius = 3
        StButton60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StButton60.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        StButton60.Location = New System.Drawing.Point(453, 318)
        StButton60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton60.Name = "StButton60"
        StButton60.Size = New System.Drawing.Size(150, 27)
        StButton60.TabIndex = 68
        Label94.AutoSize = True
        Label94.Location = New System.Drawing.Point(6, 113)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(76, 13)
        Label94.TabIndex = 6
        Label94.Text = "Feedback      :"
        TextBox5.Location = New System.Drawing.Point(86, 110)
        TextBox5.Multiline = True
        TextBox5.Name = "TextBox5"
        TextBox5.Size = New System.Drawing.Size(518, 205)
        TextBox5.TabIndex = 5
        Label93.AutoSize = True
        Label93.Location = New System.Drawing.Point(6, 87)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(76, 13)
        Label93.TabIndex = 4
        Label93.Text = "E-mail ID        :"
        TextBox4.Location = New System.Drawing.Point(86, 84)
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New System.Drawing.Size(518, 20)
        TextBox4.TabIndex = 3
        Label92.AutoSize = True
        Label92.Location = New System.Drawing.Point(6, 61)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(75, 13)
        Label92.TabIndex = 2
        Label92.Text = "Your Name    :"
        TextBox3.Location = New System.Drawing.Point(87, 58)
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New System.Drawing.Size(517, 20)
        TextBox3.TabIndex = 1
        PictureBox67.Location = New System.Drawing.Point(-6, 3)
        PictureBox67.Name = "PictureBox67"
        PictureBox67.Size = New System.Drawing.Size(148, 54)
        PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox67.TabIndex = 0
        PictureBox67.TabStop = False
        GroupBox50.AccessibleDescription = "825,825"
        GroupBox50.BackColor = System.Drawing.Color.Transparent
        GroupBox50.Controls.Add(Me.CheckBox82)
        GroupBox50.Controls.Add(Me.CheckBox83)
        GroupBox50.Controls.Add(Me.RadioButton26)
        GroupBox50.Controls.Add(Me.StButton64)
        GroupBox50.Controls.Add(Me.StButton65)
        GroupBox50.Controls.Add(Me.GroupBox51)
        GroupBox50.Controls.Add(Me.RadioButton23)
        GroupBox50.Controls.Add(Me.TextBox7)
        GroupBox50.Controls.Add(Me.ListView6)
        GroupBox50.Controls.Add(Me.StButton66)
        GroupBox50.Controls.Add(Me.RadioButton24)
        GroupBox50.Controls.Add(Me.RadioButton25)
        GroupBox50.Controls.Add(Me.PictureBox68)
        GroupBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox50.ForeColor = System.Drawing.Color.Black
        GroupBox50.Location = New System.Drawing.Point(825, 825)
        GroupBox50.Name = "GroupBox50"
        GroupBox50.Size = New System.Drawing.Size(610, 350)
        GroupBox50.TabIndex = 68
        GroupBox50.TabStop = False
        GroupBox50.Visible = False
        CheckBox82.AutoSize = True
        CheckBox82.Location = New System.Drawing.Point(348, 105)
        CheckBox82.Name = "CheckBox82"
        CheckBox82.Size = New System.Drawing.Size(209, 17)
        CheckBox82.TabIndex = 11
        CheckBox82.Text = "Inform me when logon screen changes"
        CheckBox82.UseVisualStyleBackColor = True
        CheckBox83.AutoSize = True
        CheckBox83.Location = New System.Drawing.Point(216, 127)
        CheckBox83.Name = "CheckBox83"
        CheckBox83.Size = New System.Drawing.Size(126, 17)
        CheckBox83.TabIndex = 12
        CheckBox83.Text = "Disable Logon sound"
        CheckBox83.UseVisualStyleBackColor = True
        RadioButton26.AutoSize = True
        RadioButton26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton26.ForeColor = System.Drawing.Color.Black
        RadioButton26.Location = New System.Drawing.Point(8, 126)
        RadioButton26.Name = "RadioButton26"
        RadioButton26.Size = New System.Drawing.Size(106, 17)
        RadioButton26.TabIndex = 11
        RadioButton26.TabStop = True
        RadioButton26.Text = "Windows Default"
        RadioButton26.UseVisualStyleBackColor = True
        StButton64.BackColor = System.Drawing.Color.Transparent
        StButton64.ButtonText = "Select file"
        StButton64.CornerRadius = 2
        StButton64.Location = New System.Drawing.Point(238, 62)
        StButton64.Name = "StButton64"
        StButton64.Size = New System.Drawing.Size(104, 27)
        StButton64.TabIndex = 10
        StButton65.BackColor = System.Drawing.Color.Transparent
        StButton65.ButtonText = "Save"
        StButton65.CornerRadius = 2
        StButton65.Location = New System.Drawing.Point(238, 19)
        StButton65.Name = "StButton65"
        StButton65.Size = New System.Drawing.Size(104, 27)
        StButton65.TabIndex = 9
        GroupBox51.Controls.Add(Me.ComboBox9)
        GroupBox51.Controls.Add(Label97)
        GroupBox51.Controls.Add(Me.ComboBox10)
        GroupBox51.Controls.Add(Label98)
        GroupBox51.Location = New System.Drawing.Point(348, 12)
        GroupBox51.Name = "GroupBox51"
        GroupBox51.Size = New System.Drawing.Size(254, 87)
        GroupBox51.TabIndex = 8
        GroupBox51.TabStop = False
        GroupBox51.Text = "Settings"
        ComboBox9.FormattingEnabled = True
        ComboBox9.ItemHeight = 13
        ComboBox9.Items.AddRange(New Object() {" darker (more opaque) ", " lighter (more translucent)", "opaque buttons"})
        ComboBox9.Location = New System.Drawing.Point(119, 47)
        ComboBox9.Name = "ComboBox9"
        ComboBox9.Size = New System.Drawing.Size(124, 21)
        ComboBox9.TabIndex = 4
        Label97.AutoSize = True
        Label97.Location = New System.Drawing.Point(6, 50)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(112, 13)
        Label97.TabIndex = 3
        Label97.Text = "Text style                   :"
        ComboBox10.FormattingEnabled = True
        ComboBox10.Items.AddRange(New Object() {"1 Hours", "2 Hours", "5 Hours", "12 Hours", "1 Day", "1 Week", "1 Month", "3 Month", "6 Month"})
        ComboBox10.Location = New System.Drawing.Point(119, 17)
        ComboBox10.Name = "ComboBox10"
        ComboBox10.Size = New System.Drawing.Size(124, 21)
        ComboBox10.TabIndex = 2
        Label98.AutoSize = True
        Label98.Location = New System.Drawing.Point(6, 25)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(114, 13)
        Label98.TabIndex = 0
        Label98.Text = "Change picture every :"
        RadioButton23.AutoSize = True
        RadioButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton23.ForeColor = System.Drawing.Color.Black
        RadioButton23.Location = New System.Drawing.Point(8, 82)
        RadioButton23.Name = "RadioButton23"
        RadioButton23.Size = New System.Drawing.Size(102, 17)
        RadioButton23.TabIndex = 7
        RadioButton23.TabStop = True
        RadioButton23.Text = "Always constant"
        RadioButton23.UseVisualStyleBackColor = True
        TextBox7.BackColor = System.Drawing.SystemColors.ControlLightLight
        TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox7.Location = New System.Drawing.Point(348, 127)
        TextBox7.Name = "TextBox7"
        TextBox7.ReadOnly = True
        TextBox7.Size = New System.Drawing.Size(254, 20)
        TextBox7.TabIndex = 4
        ListView6.CheckBoxes = True
        ListView6.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListView6.ForeColor = System.Drawing.SystemColors.Window
        ListView6.LargeImageList = Me.ImageList1
        ListView6.Location = New System.Drawing.Point(8, 149)
        ListView6.Margin = New System.Windows.Forms.Padding(0)
        ListView6.Name = "ListView6"
        ListView6.Size = New System.Drawing.Size(594, 195)
        ListView6.TabIndex = 1
        ListView6.UseCompatibleStateImageBehavior = False
        StButton66.BackColor = System.Drawing.Color.Transparent
        StButton66.ButtonText = "Select folder"
        StButton66.CornerRadius = 2
        StButton66.Location = New System.Drawing.Point(238, 93)
        StButton66.Name = "StButton66"
        StButton66.Size = New System.Drawing.Size(104, 27)
        StButton66.TabIndex = 5
        RadioButton24.AutoSize = True
        RadioButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton24.ForeColor = System.Drawing.Color.Black
        RadioButton24.Location = New System.Drawing.Point(8, 105)
        RadioButton24.Name = "RadioButton24"
        RadioButton24.Size = New System.Drawing.Size(155, 17)
        RadioButton24.TabIndex = 3
        RadioButton24.TabStop = True
        RadioButton24.Text = "From the following selection"
        RadioButton24.UseVisualStyleBackColor = True
        RadioButton25.AutoSize = True
        RadioButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton25.ForeColor = System.Drawing.Color.Black
        RadioButton25.Location = New System.Drawing.Point(8, 61)
        RadioButton25.Name = "RadioButton25"
        RadioButton25.Size = New System.Drawing.Size(116, 17)
        RadioButton25.TabIndex = 2
        RadioButton25.TabStop = True
        RadioButton25.Text = "Change with theme"
        RadioButton25.UseVisualStyleBackColor = True
        PictureBox68.Location = New System.Drawing.Point(-6, 3)
        PictureBox68.Name = "PictureBox68"
        PictureBox68.Size = New System.Drawing.Size(114, 54)
        PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox68.TabIndex = 0
        PictureBox68.TabStop = False
        GroupBox53.AccessibleDescription = "820,820"
        GroupBox53.BackColor = System.Drawing.Color.Transparent
        GroupBox53.Controls.Add(Me.RadioButton30)
        GroupBox53.Controls.Add(Me.StButton85)
        GroupBox53.Controls.Add(Me.RadioButton29)
        GroupBox53.Controls.Add(Me.GroupBox55)
        GroupBox53.Controls.Add(Me.RadioButton28)
        GroupBox53.Controls.Add(Me.RadioButton27)
        GroupBox53.Controls.Add(Me.GroupBox54)
        GroupBox53.Controls.Add(Me.PictureBox70)
        GroupBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox53.ForeColor = System.Drawing.Color.Black
        GroupBox53.Location = New System.Drawing.Point(820, 820)
        GroupBox53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox53.Name = "GroupBox53"
        GroupBox53.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        GroupBox53.Size = New System.Drawing.Size(610, 350)
        GroupBox53.TabIndex = 70
        GroupBox53.TabStop = False
        GroupBox53.Text = " "
        GroupBox53.Visible = False
        StButton85.BackColor = System.Drawing.Color.Transparent
        StButton85.ButtonText = "Save"
        StButton85.CornerRadius = 2
        StButton85.Location = New System.Drawing.Point(494, 18)
        StButton85.Name = "StButton85"
        StButton85.Size = New System.Drawing.Size(104, 27)
        StButton85.TabIndex = 55
        RadioButton29.AutoSize = True
        RadioButton29.Location = New System.Drawing.Point(12, 231)
        RadioButton29.Name = "RadioButton29"
        RadioButton29.Size = New System.Drawing.Size(99, 17)
        RadioButton29.TabIndex = 37
        RadioButton29.TabStop = True
        RadioButton29.Text = "Custom settings"
        RadioButton29.UseVisualStyleBackColor = True
        GroupBox55.Controls.Add(Label103)
        GroupBox55.Controls.Add(PictureBox71)
        GroupBox55.Controls.Add(StButton84)
        GroupBox55.Controls.Add(TrackBar3)
        GroupBox55.Controls.Add(TrackBar2)
        GroupBox55.Controls.Add(Label102)
        GroupBox55.Controls.Add(Label101)
        GroupBox55.Controls.Add(Label100)
        GroupBox55.Controls.Add(Label99)
        GroupBox55.Controls.Add(StButton83)
        GroupBox55.Location = New System.Drawing.Point(16, 233)
        GroupBox55.Name = "GroupBox55"
        GroupBox55.Size = New System.Drawing.Size(588, 94)
        GroupBox55.TabIndex = 36
        GroupBox55.TabStop = False
        Label103.AutoSize = True
        Label103.Location = New System.Drawing.Point(383, 24)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(51, 13)
        Label103.TabIndex = 55
        Label103.Text = "Label103"
        PictureBox71.BackColor = System.Drawing.Color.Maroon
        PictureBox71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox71.Location = New System.Drawing.Point(206, 19)
        PictureBox71.Name = "PictureBox71"
        PictureBox71.Size = New System.Drawing.Size(176, 21)
        PictureBox71.TabIndex = 54
        PictureBox71.TabStop = False
        StButton84.BackColor = System.Drawing.Color.Transparent
        StButton84.ButtonText = "Select"
        StButton84.CornerRadius = 0
        StButton84.Location = New System.Drawing.Point(511, 17)
        StButton84.Name = "StButton84"
        StButton84.Size = New System.Drawing.Size(71, 25)
        StButton84.TabIndex = 38
        TrackBar3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(148, Byte), Integer))
        TrackBar3.Location = New System.Drawing.Point(205, 67)
        TrackBar3.Maximum = 100
        TrackBar3.Name = "TrackBar3"
        TrackBar3.Size = New System.Drawing.Size(375, 45)
        TrackBar3.TabIndex = 52
        TrackBar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(148, Byte), Integer))
        TrackBar2.Location = New System.Drawing.Point(205, 43)
        TrackBar2.Maximum = 53
        TrackBar2.Name = "TrackBar2"
        TrackBar2.Size = New System.Drawing.Size(376, 45)
        TrackBar2.TabIndex = 51
        Label102.AutoSize = True
        Label102.Location = New System.Drawing.Point(187, 86)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(721, 39)
        Label102.TabIndex = 53
        Label102.Text = resources.GetString("Label102.Text")
        Label101.AutoSize = True
        Label101.Location = New System.Drawing.Point(97, 66)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(108, 13)
        Label101.TabIndex = 50
        Label101.Text = "Glass effect              :"
        Label100.AutoSize = True
        Label100.Location = New System.Drawing.Point(96, 44)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(111, 13)
        Label100.TabIndex = 49
        Label100.Text = "Transparency            :"
        Label99.AutoSize = True
        Label99.Location = New System.Drawing.Point(96, 20)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(110, 13)
        Label99.TabIndex = 48
        Label99.Text = "Basic color                :"
        StButton83.BackColor = System.Drawing.Color.Transparent
        StButton83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        StButton83.BaseColor = System.Drawing.Color.Maroon
        StButton83.ButtonColor = System.Drawing.Color.Gray
        StButton83.ButtonText = ""
        StButton83.CornerRadius = 4
        StButton83.Cursor = System.Windows.Forms.Cursors.Hand
        StButton83.ForeColor = System.Drawing.Color.Moccasin
        StButton83.GlowColor = System.Drawing.Color.WhiteSmoke
        StButton83.HighlightColor = System.Drawing.Color.Transparent
        StButton83.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        StButton83.ImageSize = New System.Drawing.Size(50, 50)
        StButton83.Location = New System.Drawing.Point(20, 24)
        StButton83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton83.Name = "StButton83"
        StButton83.Size = New System.Drawing.Size(55, 55)
        StButton83.TabIndex = 47
        StButton83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        RadioButton28.AutoSize = True
        RadioButton28.Location = New System.Drawing.Point(12, 78)
        RadioButton28.Name = "RadioButton28"
        RadioButton28.Size = New System.Drawing.Size(162, 17)
        RadioButton28.TabIndex = 35
        RadioButton28.TabStop = True
        RadioButton28.Text = "Select from predefined colors"
        RadioButton28.UseVisualStyleBackColor = True
        RadioButton27.AutoSize = True
        RadioButton27.Location = New System.Drawing.Point(12, 56)
        RadioButton27.Name = "RadioButton27"
        RadioButton27.Size = New System.Drawing.Size(116, 17)
        RadioButton27.TabIndex = 32
        RadioButton27.TabStop = True
        RadioButton27.Text = "Change with theme"
        RadioButton27.UseVisualStyleBackColor = True
        GroupBox54.Controls.Add(StButton75)
        GroupBox54.Controls.Add(StButton76)
        GroupBox54.Controls.Add(StButton77)
        GroupBox54.Controls.Add(StButton78)
        GroupBox54.Controls.Add(StButton79)
        GroupBox54.Controls.Add(StButton80)
        GroupBox54.Controls.Add(StButton81)
        GroupBox54.Controls.Add(StButton82)
        GroupBox54.Controls.Add(StButton74)
        GroupBox54.Controls.Add(StButton72)
        GroupBox54.Controls.Add(StButton71)
        GroupBox54.Controls.Add(StButton70)
        GroupBox54.Controls.Add(StButton69)
        GroupBox54.Controls.Add(StButton68)
        GroupBox54.Controls.Add(StButton67)
        GroupBox54.Controls.Add(StButton73)
        GroupBox54.Location = New System.Drawing.Point(16, 80)
        GroupBox54.Name = "GroupBox54"
        GroupBox54.Size = New System.Drawing.Size(588, 147)
        GroupBox54.TabIndex = 34
        GroupBox54.TabStop = False
        StButton75.BackColor = System.Drawing.Color.Transparent
        StButton75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        StButton75.BaseColor = System.Drawing.Color.Transparent
        StButton75.ButtonColor = System.Drawing.Color.Transparent
        StButton75.ButtonText = ""
        StButton75.CornerRadius = 4
        StButton75.Cursor = System.Windows.Forms.Cursors.Hand
        StButton75.ForeColor = System.Drawing.Color.Moccasin
        StButton75.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StButton75.HighlightColor = System.Drawing.Color.Transparent
        StButton75.Image = CType(resources.GetObject("StButton75.Image"), System.Drawing.Image)
        StButton75.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        StButton75.ImageSize = New System.Drawing.Size(50, 50)
        StButton75.Location = New System.Drawing.Point(511, 85)
        StButton75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton75.Name = "StButton75"
        StButton75.Size = New System.Drawing.Size(55, 55)
        StButton75.TabIndex = 46
        StButton75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        StButton76.BackColor = System.Drawing.Color.Transparent
        StButton76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        StButton76.BaseColor = System.Drawing.Color.Transparent
        StButton76.ButtonColor = System.Drawing.Color.Transparent
        StButton76.ButtonText = ""
        StButton76.CornerRadius = 4
        StButton76.Cursor = System.Windows.Forms.Cursors.Hand
        StButton76.ForeColor = System.Drawing.Color.Moccasin
        StButton76.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StButton76.HighlightColor = System.Drawing.Color.Transparent
        StButton76.Image = CType(resources.GetObject("StButton76.Image"), System.Drawing.Image)
        StButton76.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        StButton76.ImageSize = New System.Drawing.Size(50, 50)
        StButton76.Location = New System.Drawing.Point(369, 85)
        StButton76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        StButton76.Name = "StButton76"
        StButton76.Size = New System.Drawing.Size(55, 55)
        StButton76.TabIndex = 45
        StButton76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        StButton77.BackColor = System.Drawing.Color.Transparent
        StButton77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        StButton77.BaseColor = System.Drawing.Color.Transparent
        StButton77.ButtonColor = System.Drawing.Color.Transparent
        StButton77.ButtonText = ""
        StButton77.CornerRadius = 4
    End Sub
End Class
