Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        'StButton77
        '
        Me.StButton77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton77.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton77.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton77.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton77.Image = CType(resources.GetObject("StButton77.Image"), System.Drawing.Image)
        Me.StButton77.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton77.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton77.Location = New System.Drawing.Point(298, 85)
        Me.StButton77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton77.Name = "StButton77"
        Me.StButton77.Size = New System.Drawing.Size(55, 55)
        Me.StButton77.TabIndex = 44
        Me.StButton77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton78
        '
        Me.StButton78.BackColor = System.Drawing.Color.Transparent
        Me.StButton78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton78.BaseColor = System.Drawing.Color.Transparent
        Me.StButton78.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton78.ButtonText = ""
        Me.StButton78.CornerRadius = 4
        Me.StButton78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton78.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton78.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton78.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton78.Image = CType(resources.GetObject("StButton78.Image"), System.Drawing.Image)
        Me.StButton78.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton78.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton78.Location = New System.Drawing.Point(227, 85)
        Me.StButton78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton78.Name = "StButton78"
        Me.StButton78.Size = New System.Drawing.Size(55, 55)
        Me.StButton78.TabIndex = 43
        Me.StButton78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton79
        '
        Me.StButton79.BackColor = System.Drawing.Color.Transparent
        Me.StButton79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton79.BaseColor = System.Drawing.Color.Transparent
        Me.StButton79.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton79.ButtonText = ""
        Me.StButton79.CornerRadius = 4
        Me.StButton79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton79.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton79.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton79.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton79.Image = CType(resources.GetObject("StButton79.Image"), System.Drawing.Image)
        Me.StButton79.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton79.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton79.Location = New System.Drawing.Point(156, 85)
        Me.StButton79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton79.Name = "StButton79"
        Me.StButton79.Size = New System.Drawing.Size(55, 55)
        Me.StButton79.TabIndex = 42
        Me.StButton79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton80
        '
        Me.StButton80.BackColor = System.Drawing.Color.Transparent
        Me.StButton80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton80.BaseColor = System.Drawing.Color.Transparent
        Me.StButton80.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton80.ButtonText = ""
        Me.StButton80.CornerRadius = 4
        Me.StButton80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton80.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton80.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton80.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton80.Image = CType(resources.GetObject("StButton80.Image"), System.Drawing.Image)
        Me.StButton80.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton80.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton80.Location = New System.Drawing.Point(85, 85)
        Me.StButton80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton80.Name = "StButton80"
        Me.StButton80.Size = New System.Drawing.Size(55, 55)
        Me.StButton80.TabIndex = 41
        Me.StButton80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton81
        '
        Me.StButton81.BackColor = System.Drawing.Color.Transparent
        Me.StButton81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton81.BaseColor = System.Drawing.Color.Transparent
        Me.StButton81.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton81.ButtonText = ""
        Me.StButton81.CornerRadius = 4
        Me.StButton81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton81.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton81.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton81.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton81.Image = CType(resources.GetObject("StButton81.Image"), System.Drawing.Image)
        Me.StButton81.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton81.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton81.Location = New System.Drawing.Point(14, 85)
        Me.StButton81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton81.Name = "StButton81"
        Me.StButton81.Size = New System.Drawing.Size(55, 55)
        Me.StButton81.TabIndex = 40
        Me.StButton81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton82
        '
        Me.StButton82.BackColor = System.Drawing.Color.Transparent
        Me.StButton82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton82.BaseColor = System.Drawing.Color.Transparent
        Me.StButton82.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton82.ButtonText = ""
        Me.StButton82.CornerRadius = 4
        Me.StButton82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton82.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton82.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton82.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton82.Image = CType(resources.GetObject("StButton82.Image"), System.Drawing.Image)
        Me.StButton82.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton82.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton82.Location = New System.Drawing.Point(440, 85)
        Me.StButton82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton82.Name = "StButton82"
        Me.StButton82.Size = New System.Drawing.Size(55, 55)
        Me.StButton82.TabIndex = 39
        Me.StButton82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton74
        '
        Me.StButton74.BackColor = System.Drawing.Color.Transparent
        Me.StButton74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton74.BaseColor = System.Drawing.Color.Transparent
        Me.StButton74.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton74.ButtonText = ""
        Me.StButton74.CornerRadius = 4
        Me.StButton74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton74.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton74.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton74.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton74.Image = CType(resources.GetObject("StButton74.Image"), System.Drawing.Image)
        Me.StButton74.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton74.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton74.Location = New System.Drawing.Point(511, 22)
        Me.StButton74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton74.Name = "StButton74"
        Me.StButton74.Size = New System.Drawing.Size(55, 55)
        Me.StButton74.TabIndex = 38
        Me.StButton74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton72
        '
        Me.StButton72.BackColor = System.Drawing.Color.Transparent
        Me.StButton72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton72.BaseColor = System.Drawing.Color.Transparent
        Me.StButton72.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton72.ButtonText = ""
        Me.StButton72.CornerRadius = 4
        Me.StButton72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton72.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton72.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton72.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton72.Image = CType(resources.GetObject("StButton72.Image"), System.Drawing.Image)
        Me.StButton72.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton72.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton72.Location = New System.Drawing.Point(369, 22)
        Me.StButton72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton72.Name = "StButton72"
        Me.StButton72.Size = New System.Drawing.Size(55, 55)
        Me.StButton72.TabIndex = 37
        Me.StButton72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton71
        '
        Me.StButton71.BackColor = System.Drawing.Color.Transparent
        Me.StButton71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton71.BaseColor = System.Drawing.Color.Transparent
        Me.StButton71.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton71.ButtonText = ""
        Me.StButton71.CornerRadius = 4
        Me.StButton71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton71.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton71.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton71.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton71.Image = CType(resources.GetObject("StButton71.Image"), System.Drawing.Image)
        Me.StButton71.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton71.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton71.Location = New System.Drawing.Point(298, 22)
        Me.StButton71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton71.Name = "StButton71"
        Me.StButton71.Size = New System.Drawing.Size(55, 55)
        Me.StButton71.TabIndex = 36
        Me.StButton71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton70
        '
        Me.StButton70.BackColor = System.Drawing.Color.Transparent
        Me.StButton70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton70.BaseColor = System.Drawing.Color.Transparent
        Me.StButton70.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton70.ButtonText = ""
        Me.StButton70.CornerRadius = 4
        Me.StButton70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton70.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton70.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton70.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton70.Image = CType(resources.GetObject("StButton70.Image"), System.Drawing.Image)
        Me.StButton70.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton70.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton70.Location = New System.Drawing.Point(227, 22)
        Me.StButton70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton70.Name = "StButton70"
        Me.StButton70.Size = New System.Drawing.Size(55, 55)
        Me.StButton70.TabIndex = 35
        Me.StButton70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton69
        '
        Me.StButton69.BackColor = System.Drawing.Color.Transparent
        Me.StButton69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton69.BaseColor = System.Drawing.Color.Transparent
        Me.StButton69.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton69.ButtonText = ""
        Me.StButton69.CornerRadius = 4
        Me.StButton69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton69.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton69.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton69.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton69.Image = CType(resources.GetObject("StButton69.Image"), System.Drawing.Image)
        Me.StButton69.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton69.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton69.Location = New System.Drawing.Point(156, 22)
        Me.StButton69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton69.Name = "StButton69"
        Me.StButton69.Size = New System.Drawing.Size(55, 55)
        Me.StButton69.TabIndex = 34
        Me.StButton69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton68
        '
        Me.StButton68.BackColor = System.Drawing.Color.Transparent
        Me.StButton68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton68.BaseColor = System.Drawing.Color.Transparent
        Me.StButton68.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton68.ButtonText = ""
        Me.StButton68.CornerRadius = 4
        Me.StButton68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton68.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton68.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton68.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton68.Image = CType(resources.GetObject("StButton68.Image"), System.Drawing.Image)
        Me.StButton68.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton68.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton68.Location = New System.Drawing.Point(85, 22)
        Me.StButton68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton68.Name = "StButton68"
        Me.StButton68.Size = New System.Drawing.Size(55, 55)
        Me.StButton68.TabIndex = 33
        Me.StButton68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton67
        '
        Me.StButton67.BackColor = System.Drawing.Color.Transparent
        Me.StButton67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton67.BaseColor = System.Drawing.Color.Red
        Me.StButton67.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton67.ButtonText = ""
        Me.StButton67.CornerRadius = 4
        Me.StButton67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton67.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton67.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton67.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton67.Image = CType(resources.GetObject("StButton67.Image"), System.Drawing.Image)
        Me.StButton67.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton67.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton67.Location = New System.Drawing.Point(14, 22)
        Me.StButton67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton67.Name = "StButton67"
        Me.StButton67.Size = New System.Drawing.Size(55, 55)
        Me.StButton67.TabIndex = 32
        Me.StButton67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton73
        '
        Me.StButton73.BackColor = System.Drawing.Color.Transparent
        Me.StButton73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton73.BaseColor = System.Drawing.Color.Transparent
        Me.StButton73.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton73.ButtonText = ""
        Me.StButton73.CornerRadius = 4
        Me.StButton73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton73.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton73.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton73.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton73.Image = CType(resources.GetObject("StButton73.Image"), System.Drawing.Image)
        Me.StButton73.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton73.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton73.Location = New System.Drawing.Point(440, 22)
        Me.StButton73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton73.Name = "StButton73"
        Me.StButton73.Size = New System.Drawing.Size(55, 55)
        Me.StButton73.TabIndex = 31
        Me.StButton73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox70
        '
        Me.PictureBox70.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(114, 54)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox70.TabIndex = 24
        Me.PictureBox70.TabStop = False
        '
        'GroupBox52
        '
        Me.GroupBox52.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox52.Controls.Add(Me.StButton89)
        Me.GroupBox52.Controls.Add(Me.StButton86)
        Me.GroupBox52.Controls.Add(Me.GroupBox59)
        Me.GroupBox52.Controls.Add(Me.GroupBox58)
        Me.GroupBox52.Controls.Add(Me.GroupBox57)
        Me.GroupBox52.Controls.Add(Me.PictureBox69)
        Me.GroupBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox52.ForeColor = System.Drawing.Color.Black
        Me.GroupBox52.Location = New System.Drawing.Point(1520, 1520)
        Me.GroupBox52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox52.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox52.TabIndex = 71
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = " "
        Me.GroupBox52.Visible = False
        '
        'StButton89
        '
        Me.StButton89.BackColor = System.Drawing.Color.Transparent
        Me.StButton89.ButtonText = "Restore defaults"
        Me.StButton89.CornerRadius = 3
        Me.StButton89.Location = New System.Drawing.Point(367, 18)
        Me.StButton89.Name = "StButton89"
        Me.StButton89.Size = New System.Drawing.Size(124, 27)
        Me.StButton89.TabIndex = 29
        '
        'StButton86
        '
        Me.StButton86.BackColor = System.Drawing.Color.Transparent
        Me.StButton86.ButtonText = "Save"
        Me.StButton86.CornerRadius = 3
        Me.StButton86.Location = New System.Drawing.Point(497, 18)
        Me.StButton86.Name = "StButton86"
        Me.StButton86.Size = New System.Drawing.Size(100, 27)
        Me.StButton86.TabIndex = 28
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.CheckBox87)
        Me.GroupBox59.Controls.Add(Me.CheckBox84)
        Me.GroupBox59.Controls.Add(Me.Label105)
        Me.GroupBox59.Controls.Add(Me.CheckBox85)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox59.Controls.Add(Me.CheckBox86)
        Me.GroupBox59.Controls.Add(Me.Label104)
        Me.GroupBox59.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox59.Location = New System.Drawing.Point(3, 55)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(604, 83)
        Me.GroupBox59.TabIndex = 27
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Tag = " If active = 4 Then" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            GroupBox41.Visible = True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            GroupBox41.Top = 82" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            GroupBox41" & _
    ".Left = 365"
        Me.GroupBox59.Text = "TaskBar"
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(229, 56)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(173, 17)
        Me.CheckBox87.TabIndex = 7
        Me.CheckBox87.Text = "Show Windows titles in taskbar"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(18, 19)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(155, 17)
        Me.CheckBox84.TabIndex = 1
        Me.CheckBox84.Text = "Enable Taskbar Animations"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(498, 33)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(20, 13)
        Me.Label105.TabIndex = 6
        Me.Label105.Text = "ms"
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(18, 41)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox85.TabIndex = 2
        Me.CheckBox85.Text = "Enable Size Move"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(407, 29)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(89, 20)
        Me.NumericUpDown18.TabIndex = 5
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(18, 62)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(158, 17)
        Me.CheckBox86.TabIndex = 3
        Me.CheckBox86.Text = "Enable Taskbar Small Icons"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(226, 33)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(175, 13)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "Thumbnail Live preview delay time :"
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.ComboBox11)
        Me.GroupBox58.Controls.Add(Me.Label107)
        Me.GroupBox58.Controls.Add(Me.StButton88)
        Me.GroupBox58.Controls.Add(Me.DriveListBox5)
        Me.GroupBox58.Controls.Add(Me.Label106)
        Me.GroupBox58.Controls.Add(Me.StButton87)
        Me.GroupBox58.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox58.Location = New System.Drawing.Point(3, 138)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(604, 79)
        Me.GroupBox58.TabIndex = 26
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Tag = " If active = 4 Then" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            GroupBox41.Visible = True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            GroupBox41.Top = 82" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            GroupBox41" & _
    ".Left = 365"
        Me.GroupBox58.Text = "Icons"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Desktop", "My Documents", "Computer", "Network", "Recylebin empty", "Recylebin full", "Floppy 3.5", "Floppy 5.25", "Hard disk", "cd rom", "DVD-ROM", "Audio-CD", "Removable Disk Drive", "Network drive", "Network drive offliine", "RAM drive", "User Account Control", "Entire Network", "Homegroup", "Network Computer", "Folder (Closed)", "Floder (open)"})
        Me.ComboBox11.Location = New System.Drawing.Point(286, 41)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox11.TabIndex = 35
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(314, 20)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(78, 13)
        Me.Label107.TabIndex = 34
        Me.Label107.Text = "Select option  :"
        '
        'StButton88
        '
        Me.StButton88.BackColor = System.Drawing.Color.Transparent
        Me.StButton88.ButtonText = "Change Icon"
        Me.StButton88.CornerRadius = 3
        Me.StButton88.Location = New System.Drawing.Point(453, 39)
        Me.StButton88.Name = "StButton88"
        Me.StButton88.Size = New System.Drawing.Size(126, 23)
        Me.StButton88.TabIndex = 33
        '
        'DriveListBox5
        '
        Me.DriveListBox5.FormattingEnabled = True
        Me.DriveListBox5.Location = New System.Drawing.Point(7, 39)
        Me.DriveListBox5.Name = "DriveListBox5"
        Me.DriveListBox5.Size = New System.Drawing.Size(134, 21)
        Me.DriveListBox5.TabIndex = 32
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(34, 20)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(77, 13)
        Me.Label106.TabIndex = 31
        Me.Label106.Text = "Select Drive   :"
        '
        'StButton87
        '
        Me.StButton87.BackColor = System.Drawing.Color.Transparent
        Me.StButton87.ButtonText = "Change Icon"
        Me.StButton87.CornerRadius = 3
        Me.StButton87.Location = New System.Drawing.Point(147, 39)
        Me.StButton87.Name = "StButton87"
        Me.StButton87.Size = New System.Drawing.Size(112, 23)
        Me.StButton87.TabIndex = 29
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.CheckBox97)
        Me.GroupBox57.Controls.Add(Me.CheckBox96)
        Me.GroupBox57.Controls.Add(Me.CheckBox95)
        Me.GroupBox57.Controls.Add(Me.CheckBox94)
        Me.GroupBox57.Controls.Add(Me.CheckBox93)
        Me.GroupBox57.Controls.Add(Me.CheckBox92)
        Me.GroupBox57.Controls.Add(Me.CheckBox91)
        Me.GroupBox57.Controls.Add(Me.CheckBox90)
        Me.GroupBox57.Controls.Add(Me.CheckBox89)
        Me.GroupBox57.Controls.Add(Me.CheckBox88)
        Me.GroupBox57.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox57.Location = New System.Drawing.Point(3, 217)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(604, 131)
        Me.GroupBox57.TabIndex = 25
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Tag = ""
        Me.GroupBox57.Text = "Start menu"
        '
        'PictureBox69
        '
        Me.PictureBox69.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(150, 54)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox69.TabIndex = 24
        Me.PictureBox69.TabStop = False
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.Color = System.Drawing.Color.Orange
        Me.ColorDialog1.FullOpen = True
        Me.ColorDialog1.ShowHelp = True
        '
        'GroupBox56
        '
        Me.GroupBox56.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox56.Controls.Add(Me.PictureBox72)
        Me.GroupBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox56.ForeColor = System.Drawing.Color.Black
        Me.GroupBox56.Location = New System.Drawing.Point(856, 111)
        Me.GroupBox56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox56.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox56.TabIndex = 72
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = " "
        Me.GroupBox56.Visible = False
        '
        'PictureBox72
        '
        Me.PictureBox72.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(173, 45)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox72.TabIndex = 24
        Me.PictureBox72.TabStop = False
        '
        'GroupBox60
        '
        Me.GroupBox60.AccessibleDescription = "1600, 1600"
        Me.GroupBox60.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox60.Controls.Add(Me.StButton95)
        Me.GroupBox60.Controls.Add(Me.Label108)
        Me.GroupBox60.Controls.Add(Me.StButton92)
        Me.GroupBox60.Controls.Add(Me.GroupBox61)
        Me.GroupBox60.Controls.Add(Me.StButton91)
        Me.GroupBox60.Controls.Add(Me.StButton90)
        Me.GroupBox60.Controls.Add(Me.PictureBox73)
        Me.GroupBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox60.ForeColor = System.Drawing.Color.Black
        Me.GroupBox60.Location = New System.Drawing.Point(1600, 1600)
        Me.GroupBox60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox60.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox60.TabIndex = 73
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = " "
        Me.GroupBox60.Visible = False
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(16, 65)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(581, 32)
        Me.Label108.TabIndex = 34
        Me.Label108.Text = "Pc Boost Windows 7 Themes(*.theme7) is include whole appearance details including" & _
    " wallpaper,login window,aero colors and advanced icon settings"
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Panel13)
        Me.GroupBox61.Controls.Add(Me.StButton94)
        Me.GroupBox61.Controls.Add(Me.PictureBox87)
        Me.GroupBox61.Controls.Add(Me.PictureBox86)
        Me.GroupBox61.Controls.Add(Me.PictureBox85)
        Me.GroupBox61.Controls.Add(Me.PictureBox84)
        Me.GroupBox61.Controls.Add(Me.PictureBox83)
        Me.GroupBox61.Controls.Add(Me.PictureBox81)
        Me.GroupBox61.Controls.Add(Me.Label110)
        Me.GroupBox61.Controls.Add(Me.Label109)
        Me.GroupBox61.Controls.Add(Me.PictureBox79)
        Me.GroupBox61.Controls.Add(Me.PictureBox80)
        Me.GroupBox61.Controls.Add(Me.StButton93)
        Me.GroupBox61.Controls.Add(Me.ComboBox12)
        Me.GroupBox61.Controls.Add(Me.PictureBox78)
        Me.GroupBox61.Controls.Add(Me.PictureBox77)
        Me.GroupBox61.Controls.Add(Me.PictureBox76)
        Me.GroupBox61.Controls.Add(Me.PictureBox75)
        Me.GroupBox61.Location = New System.Drawing.Point(10, 100)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(589, 239)
        Me.GroupBox61.TabIndex = 31
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Themes Installed"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label6)
        Me.Panel13.Location = New System.Drawing.Point(6, 14)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(577, 219)
        Me.Panel13.TabIndex = 54
        Me.Panel13.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(81, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(424, 56)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "No themes installed. Click on Get more Button to view Gallery.And Then import theme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StButton93
        '
        Me.StButton93.BackColor = System.Drawing.Color.Transparent
        Me.StButton93.ButtonText = "Apply"
        Me.StButton93.CornerRadius = 3
        Me.StButton93.Location = New System.Drawing.Point(467, 21)
        Me.StButton93.Name = "StButton93"
        Me.StButton93.Size = New System.Drawing.Size(114, 27)
        Me.StButton93.TabIndex = 40
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(6, 20)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(455, 28)
        Me.ComboBox12.TabIndex = 39
        '
        'PictureBox73
        '
        Me.PictureBox73.Location = New System.Drawing.Point(-6, 3)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(119, 54)
        Me.PictureBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox73.TabIndex = 24
        Me.PictureBox73.TabStop = False
        '
        'GroupBox62
        '
        Me.GroupBox62.AccessibleDescription = "840, 840"
        Me.GroupBox62.AccessibleName = ""
        Me.GroupBox62.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox62.Controls.Add(Me.Panel9)
        Me.GroupBox62.Controls.Add(Me.PictureBox93)
        Me.GroupBox62.Controls.Add(Me.Label117)
        Me.GroupBox62.Controls.Add(Me.Label118)
        Me.GroupBox62.Controls.Add(Me.StButton104)
        Me.GroupBox62.Controls.Add(Me.PictureBox94)
        Me.GroupBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox62.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox62.Location = New System.Drawing.Point(840, 840)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(610, 350)
        Me.GroupBox62.TabIndex = 74
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label119)
        Me.Panel9.Controls.Add(Me.GroupBox63)
        Me.Panel9.Controls.Add(Me.Label116)
        Me.Panel9.Controls.Add(Me.GroupBox67)
        Me.Panel9.Location = New System.Drawing.Point(7, 51)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(598, 295)
        Me.Panel9.TabIndex = 63
        Me.Panel9.Visible = False
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(8, 206)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(237, 13)
        Me.Label119.TabIndex = 68
        Me.Label119.Text = "Please wait .One Click Optimization is in progress"
        '
        'GroupBox63
        '
        Me.GroupBox63.BackgroundImage = CType(resources.GetObject("GroupBox63.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox63.Controls.Add(Me.Label123)
        Me.GroupBox63.Controls.Add(Me.StButton102)
        Me.GroupBox63.Controls.Add(Me.StButton101)
        Me.GroupBox63.Controls.Add(Me.Label115)
        Me.GroupBox63.Controls.Add(Me.PictureBox9)
        Me.GroupBox63.Controls.Add(Me.PictureBox10)
        Me.GroupBox63.Controls.Add(Me.Label120)
        Me.GroupBox63.Controls.Add(Me.StButton98)
        Me.GroupBox63.Controls.Add(Me.PictureBox88)
        Me.GroupBox63.Location = New System.Drawing.Point(4, 221)
        Me.GroupBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox63.Size = New System.Drawing.Size(588, 70)
        Me.GroupBox63.TabIndex = 66
        Me.GroupBox63.TabStop = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label123.Location = New System.Drawing.Point(371, 19)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(63, 16)
        Me.Label123.TabIndex = 79
        Me.Label123.Text = "Label123"
        '
        'StButton101
        '
        Me.StButton101.BackColor = System.Drawing.Color.Transparent
        Me.StButton101.BaseColor = System.Drawing.Color.Transparent
        Me.StButton101.ButtonColor = System.Drawing.Color.DarkRed
        Me.StButton101.ButtonText = ""
        Me.StButton101.CornerRadius = 3
        Me.StButton101.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton101.Image = CType(resources.GetObject("StButton101.Image"), System.Drawing.Image)
        Me.StButton101.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton101.Location = New System.Drawing.Point(473, 12)
        Me.StButton101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton101.Name = "StButton101"
        Me.StButton101.Size = New System.Drawing.Size(28, 27)
        Me.StButton101.TabIndex = 77
        Me.StButton101.Tag = "Stop "
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(533, 21)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(49, 17)
        Me.Label115.TabIndex = 76
        Me.Label115.Text = "0 %"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(5, 42)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(2, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 75
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(5, 42)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(577, 20)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 74
        Me.PictureBox10.TabStop = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label120.Location = New System.Drawing.Point(44, 22)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(63, 16)
        Me.Label120.TabIndex = 73
        Me.Label120.Text = "Label120"
        '
        'StButton98
        '
        Me.StButton98.BackColor = System.Drawing.Color.Transparent
        Me.StButton98.BaseColor = System.Drawing.Color.Transparent
        Me.StButton98.ButtonColor = System.Drawing.Color.MediumBlue
        Me.StButton98.ButtonText = ""
        Me.StButton98.CornerRadius = 3
        Me.StButton98.GlowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StButton98.Image = CType(resources.GetObject("StButton98.Image"), System.Drawing.Image)
        Me.StButton98.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton98.Location = New System.Drawing.Point(505, 12)
        Me.StButton98.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton98.Name = "StButton98"
        Me.StButton98.Size = New System.Drawing.Size(28, 27)
        Me.StButton98.TabIndex = 72
        Me.StButton98.Tag = "Info about current process"
        '
        'PictureBox88
        '
        Me.PictureBox88.Image = CType(resources.GetObject("PictureBox88.Image"), System.Drawing.Image)
        Me.PictureBox88.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox88.TabIndex = 1
        Me.PictureBox88.TabStop = False
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(5, 7)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(155, 13)
        Me.Label116.TabIndex = 61
        Me.Label116.Text = "Customize Optimization process"
        '
        'GroupBox67
        '
        Me.GroupBox67.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox67.Controls.Add(Me.StButton99)
        Me.GroupBox67.Controls.Add(Me.Label124)
        Me.GroupBox67.Controls.Add(Me.TextBox8)
        Me.GroupBox67.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox67.Controls.Add(Me.CheckedListBox3)
        Me.GroupBox67.Controls.Add(Me.Label122)
        Me.GroupBox67.Controls.Add(Me.Label121)
        Me.GroupBox67.Controls.Add(Me.PictureBox92)
        Me.GroupBox67.Location = New System.Drawing.Point(4, 23)
        Me.GroupBox67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox67.Size = New System.Drawing.Size(588, 181)
        Me.GroupBox67.TabIndex = 6
        Me.GroupBox67.TabStop = False
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(13, 66)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(492, 99)
        Me.Label124.TabIndex = 82
        Me.Label124.Text = resources.GetString("Label124.Text")
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(600, 600)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(138, 129)
        Me.TextBox8.TabIndex = 81
        Me.TextBox8.Text = resources.GetString("TextBox8.Text")
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.Color.White
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(16, 59)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(415, 109)
        Me.CheckedListBox1.TabIndex = 80
        Me.CheckedListBox1.Visible = False
        '
        'CheckedListBox3
        '
        Me.CheckedListBox3.BackColor = System.Drawing.Color.White
        Me.CheckedListBox3.FormattingEnabled = True
        Me.CheckedListBox3.Items.AddRange(New Object() {"Are you using internet.", "Are you using Network (LAN,WiFi etc).", "Are you using printer.", "Are you want to use parental controls in any user accounts.", "Are you want to use online windows services"})
        Me.CheckedListBox3.Location = New System.Drawing.Point(16, 59)
        Me.CheckedListBox3.Name = "CheckedListBox3"
        Me.CheckedListBox3.Size = New System.Drawing.Size(415, 109)
        Me.CheckedListBox3.TabIndex = 79
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(13, 43)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(492, 13)
        Me.Label122.TabIndex = 76
        Me.Label122.Text = "System services are running on system .Removing unwanted services will increase s" & _
    "ystem performance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label121.Location = New System.Drawing.Point(42, 19)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(109, 16)
        Me.Label121.TabIndex = 74
        Me.Label121.Text = "System Services"
        '
        'PictureBox92
        '
        Me.PictureBox92.Image = CType(resources.GetObject("PictureBox92.Image"), System.Drawing.Image)
        Me.PictureBox92.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox92.TabIndex = 1
        Me.PictureBox92.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.Image = CType(resources.GetObject("PictureBox93.Image"), System.Drawing.Image)
        Me.PictureBox93.Location = New System.Drawing.Point(216, 49)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(110, 107)
        Me.PictureBox93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox93.TabIndex = 62
        Me.PictureBox93.TabStop = False
    End Sub

End Class
