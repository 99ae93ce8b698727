Partial Class Form6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StButton18 = New SemitransparentForm.StButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.StButton17 = New SemitransparentForm.StButton()
        Me.StButton16 = New SemitransparentForm.StButton()
        Me.StButton15 = New SemitransparentForm.StButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.StButton14 = New SemitransparentForm.StButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.StButton13 = New SemitransparentForm.StButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.StButton12 = New SemitransparentForm.StButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.StButton94 = New SemitransparentForm.StButton()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.StButton11 = New SemitransparentForm.StButton()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.StButton10 = New SemitransparentForm.StButton()
        Me.StButton9 = New SemitransparentForm.StButton()
        Me.StButton8 = New SemitransparentForm.StButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.StButton7 = New SemitransparentForm.StButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.StButton6 = New SemitransparentForm.StButton()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.DriveListBox1 = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StButton4 = New SemitransparentForm.StButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StButton3 = New SemitransparentForm.StButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StButton5 = New SemitransparentForm.StButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.StButton1 = New SemitransparentForm.StButton()
        Me.StButton2 = New SemitransparentForm.StButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.StButton118 = New SemitransparentForm.StButton()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.StButton19 = New SemitransparentForm.StButton()
        Me.StButton20 = New SemitransparentForm.StButton()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox25)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.PictureBox19)
        Me.Panel1.Controls.Add(Me.PictureBox18)
        Me.Panel1.Controls.Add(Me.PictureBox17)
        Me.Panel1.Controls.Add(Me.PictureBox16)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.ListView3)
        Me.Panel1.Controls.Add(Me.StButton18)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.StButton17)
        Me.Panel1.Controls.Add(Me.StButton16)
        Me.Panel1.Controls.Add(Me.StButton15)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.StButton14)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.StButton13)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.StButton12)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.StButton94)
        Me.Panel1.Controls.Add(Me.PictureBox79)
        Me.Panel1.Controls.Add(Me.PictureBox78)
        Me.Panel1.Controls.Add(Me.PictureBox77)
        Me.Panel1.Controls.Add(Me.PictureBox76)
        Me.Panel1.Controls.Add(Me.PictureBox75)
        Me.Panel1.Controls.Add(Me.StButton11)
        Me.Panel1.Controls.Add(Me.ComboBox12)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.StButton10)
        Me.Panel1.Controls.Add(Me.StButton9)
        Me.Panel1.Controls.Add(Me.StButton8)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.StButton7)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.StButton6)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.DriveListBox1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.StButton4)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.StButton3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.StButton5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TrackBar4)
        Me.Panel1.Controls.Add(Me.TrackBar3)
        Me.Panel1.Controls.Add(Me.TrackBar2)
        Me.Panel1.Controls.Add(Me.TrackBar1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1815, 386)
        Me.Panel1.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(277, 39)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(125, 57)
        Me.Label40.TabIndex = 125
        Me.Label40.Text = "Game mode allows you to optimize the performance of applications or games"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox19
        '
        Me.PictureBox19.AccessibleDescription = "18, 409"
        Me.PictureBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PictureBox19.Location = New System.Drawing.Point(221, 311)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(25, 26)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 124
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PictureBox18.Location = New System.Drawing.Point(150, 311)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox18.TabIndex = 122
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PictureBox18, "E Drive Read/Write Perfomace")
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PictureBox17.Location = New System.Drawing.Point(83, 311)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox17.TabIndex = 121
        Me.PictureBox17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox17, "D Drive Read/Write Perfomace")
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PictureBox16.Location = New System.Drawing.Point(16, 311)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox16.TabIndex = 120
        Me.PictureBox16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox16, "C Drive Read/Write Perfomace")
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.PictureBox12)
        Me.GroupBox2.Controls.Add(Me.PictureBox13)
        Me.GroupBox2.Controls.Add(Me.PictureBox14)
        Me.GroupBox2.Controls.Add(Me.PictureBox15)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 230)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(237, 75)
        Me.GroupBox2.TabIndex = 119
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Memory"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(65, 27)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(118, 21)
        Me.Label38.TabIndex = 123
        Me.Label38.Tag = "207, 109, 164"
        Me.Label38.Text = "Speed"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(65, 12)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(118, 21)
        Me.Label39.TabIndex = 122
        Me.Label39.Tag = "207, 109, 164"
        Me.Label39.Text = "Memory Performance"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(64, 51)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(28, 14)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 121
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(64, 51)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(167, 14)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 120
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(6, 15)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(52, 51)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 119
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.AccessibleDescription = "18, 409"
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Location = New System.Drawing.Point(206, 14)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(25, 26)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 93
        Me.PictureBox15.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(134, 142)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(115, 19)
        Me.Label35.TabIndex = 117
        Me.Label35.Text = "Pc Health Status"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.PictureBox55)
        Me.GroupBox1.Controls.Add(Me.PictureBox56)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 155)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(237, 75)
        Me.GroupBox1.TabIndex = 118
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Processor"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(65, 27)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(118, 21)
        Me.Label37.TabIndex = 123
        Me.Label37.Tag = "207, 109, 164"
        Me.Label37.Text = "Speed"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(65, 12)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(135, 21)
        Me.Label36.TabIndex = 122
        Me.Label36.Tag = "207, 109, 164"
        Me.Label36.Text = "Processor Name"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox55
        '
        Me.PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), System.Drawing.Image)
        Me.PictureBox55.Location = New System.Drawing.Point(64, 51)
        Me.PictureBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(28, 14)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 121
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.Image = CType(resources.GetObject("PictureBox56.Image"), System.Drawing.Image)
        Me.PictureBox56.Location = New System.Drawing.Point(64, 51)
        Me.PictureBox56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(167, 14)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox56.TabIndex = 120
        Me.PictureBox56.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(6, 14)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(52, 55)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 119
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.AccessibleDescription = "18, 409"
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Location = New System.Drawing.Point(206, 14)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(25, 26)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 93
        Me.PictureBox10.TabStop = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(131, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(118, 21)
        Me.Label34.TabIndex = 116
        Me.Label34.Text = "Licensed to:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(131, 75)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(118, 21)
        Me.Label33.TabIndex = 115
        Me.Label33.Text = "License :Freeware"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(131, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(118, 21)
        Me.Label32.TabIndex = 114
        Me.Label32.Text = "Version :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(184, 14)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 19)
        Me.Label31.TabIndex = 113
        Me.Label31.Text = "Pc Boost"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(20, 12)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(105, 105)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 112
        Me.PictureBox9.TabStop = False
        '
        'ListView3
        '
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView3.Location = New System.Drawing.Point(1455, 193)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(332, 176)
        Me.ListView3.TabIndex = 89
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
        'StButton18
        '
        Me.StButton18.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton18.BaseColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton18.ButtonColor = System.Drawing.Color.Gray
        Me.StButton18.ButtonText = "Search"
        Me.StButton18.CornerRadius = 4
        Me.StButton18.ForeColor = System.Drawing.Color.Black
        Me.StButton18.GlowColor = System.Drawing.Color.Gold
        Me.StButton18.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton18.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton18.Location = New System.Drawing.Point(1723, 165)
        Me.StButton18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton18.Name = "StButton18"
        Me.StButton18.Size = New System.Drawing.Size(76, 23)
        Me.StButton18.TabIndex = 111
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1455, 165)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(262, 20)
        Me.TextBox1.TabIndex = 89
        '
        'StButton17
        '
        Me.StButton17.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton17.BaseColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton17.ButtonColor = System.Drawing.Color.Gray
        Me.StButton17.ButtonText = Nothing
        Me.StButton17.CornerRadius = 4
        Me.StButton17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton17.GlowColor = System.Drawing.Color.Gold
        Me.StButton17.Image = CType(resources.GetObject("StButton17.Image"), System.Drawing.Image)
        Me.StButton17.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton17.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton17.Location = New System.Drawing.Point(1712, 43)
        Me.StButton17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton17.Name = "StButton17"
        Me.StButton17.Size = New System.Drawing.Size(75, 68)
        Me.StButton17.TabIndex = 110
        Me.StButton17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton17, "Maximum RAM Boost")
        '
        'StButton16
        '
        Me.StButton16.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton16.BaseColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton16.ButtonColor = System.Drawing.Color.Gray
        Me.StButton16.ButtonText = Nothing
        Me.StButton16.CornerRadius = 4
        Me.StButton16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton16.GlowColor = System.Drawing.Color.Gold
        Me.StButton16.Image = CType(resources.GetObject("StButton16.Image"), System.Drawing.Image)
        Me.StButton16.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton16.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton16.Location = New System.Drawing.Point(1585, 43)
        Me.StButton16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton16.Name = "StButton16"
        Me.StButton16.Size = New System.Drawing.Size(75, 68)
        Me.StButton16.TabIndex = 109
        Me.StButton16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton16, "Best RAM Boost")
        '
        'StButton15
        '
        Me.StButton15.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton15.BaseColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton15.ButtonColor = System.Drawing.Color.Gray
        Me.StButton15.ButtonText = Nothing
        Me.StButton15.CornerRadius = 4
        Me.StButton15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.StButton15.GlowColor = System.Drawing.Color.Gold
        Me.StButton15.Image = CType(resources.GetObject("StButton15.Image"), System.Drawing.Image)
        Me.StButton15.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton15.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton15.Location = New System.Drawing.Point(1463, 43)
        Me.StButton15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton15.Name = "StButton15"
        Me.StButton15.Size = New System.Drawing.Size(75, 68)
        Me.StButton15.TabIndex = 108
        Me.StButton15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton15, "Normal RAM Boost")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(1715, 141)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(86, 19)
        Me.Label30.TabIndex = 107
        Me.Label30.Text = "Search Files"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(1699, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 19)
        Me.Label29.TabIndex = 106
        Me.Label29.Text = "RAM Boost L3"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(1579, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 19)
        Me.Label28.TabIndex = 105
        Me.Label28.Text = "RAM Boost L2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(1451, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 19)
        Me.Label27.TabIndex = 104
        Me.Label27.Text = "RAM Boost L1"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(1330, 273)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 19)
        Me.Label26.TabIndex = 103
        Me.Label26.Text = "Windows Def"
        '
        'StButton14
        '
        Me.StButton14.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.StButton14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton14.BaseColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.StButton14.ButtonColor = System.Drawing.Color.Gray
        Me.StButton14.ButtonText = Nothing
        Me.StButton14.CornerRadius = 4
        Me.StButton14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.StButton14.GlowColor = System.Drawing.Color.Gold
        Me.StButton14.Image = CType(resources.GetObject("StButton14.Image"), System.Drawing.Image)
        Me.StButton14.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton14.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton14.Location = New System.Drawing.Point(1334, 300)
        Me.StButton14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton14.Name = "StButton14"
        Me.StButton14.Size = New System.Drawing.Size(75, 68)
        Me.StButton14.TabIndex = 102
        Me.StButton14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(1387, 142)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(39, 19)
        Me.Label25.TabIndex = 101
        Me.Label25.Text = "Aero"
        '
        'StButton13
        '
        Me.StButton13.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.StButton13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton13.BaseColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.StButton13.ButtonColor = System.Drawing.Color.Gray
        Me.StButton13.ButtonText = Nothing
        Me.StButton13.CornerRadius = 4
        Me.StButton13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.StButton13.GlowColor = System.Drawing.Color.Gold
        Me.StButton13.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton13.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton13.Location = New System.Drawing.Point(1334, 170)
        Me.StButton13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton13.Name = "StButton13"
        Me.StButton13.Size = New System.Drawing.Size(75, 68)
        Me.StButton13.TabIndex = 100
        Me.StButton13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(1326, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(103, 19)
        Me.Label24.TabIndex = 99
        Me.Label24.Text = "Registry Clean"
        '
        'StButton12
        '
        Me.StButton12.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.StButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton12.BaseColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.StButton12.ButtonColor = System.Drawing.Color.Gray
        Me.StButton12.ButtonText = Nothing
        Me.StButton12.CornerRadius = 4
        Me.StButton12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.StButton12.GlowColor = System.Drawing.Color.Gold
        Me.StButton12.Image = CType(resources.GetObject("StButton12.Image"), System.Drawing.Image)
        Me.StButton12.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton12.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton12.Location = New System.Drawing.Point(1334, 40)
        Me.StButton12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton12.Name = "StButton12"
        Me.StButton12.Size = New System.Drawing.Size(75, 68)
        Me.StButton12.TabIndex = 98
        Me.StButton12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(1070, 67)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(97, 20)
        Me.Label23.TabIndex = 97
        Me.Label23.Text = "Author  :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton94
        '
        Me.StButton94.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.StButton94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StButton94.BaseColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.StButton94.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.StButton94.ButtonText = ""
        Me.StButton94.CornerRadius = 4
        Me.StButton94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StButton94.ForeColor = System.Drawing.Color.Moccasin
        Me.StButton94.GlowColor = System.Drawing.Color.WhiteSmoke
        Me.StButton94.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton94.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton94.ImageSize = New System.Drawing.Size(50, 50)
        Me.StButton94.Location = New System.Drawing.Point(1221, 260)
        Me.StButton94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton94.Name = "StButton94"
        Me.StButton94.Size = New System.Drawing.Size(69, 68)
        Me.StButton94.TabIndex = 96
        Me.StButton94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton94, "Aero color")
        '
        'PictureBox79
        '
        Me.PictureBox79.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.PictureBox79.Location = New System.Drawing.Point(1069, 239)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(124, 89)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox79.TabIndex = 95
        Me.PictureBox79.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox79, "Login Window Background")
        '
        'PictureBox78
        '
        Me.PictureBox78.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.PictureBox78.Location = New System.Drawing.Point(1144, 120)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(146, 113)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox78.TabIndex = 94
        Me.PictureBox78.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox78, "Wallpapers")
        '
        'PictureBox77
        '
        Me.PictureBox77.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.PictureBox77.Location = New System.Drawing.Point(1119, 110)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(146, 113)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox77.TabIndex = 93
        Me.PictureBox77.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox77, "Wallpapers")
        '
        'PictureBox76
        '
        Me.PictureBox76.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.PictureBox76.Location = New System.Drawing.Point(1094, 100)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(146, 113)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox76.TabIndex = 92
        Me.PictureBox76.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox76, "Wallpapers")
        '
        'PictureBox75
        '
        Me.PictureBox75.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.PictureBox75.Location = New System.Drawing.Point(1069, 90)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(146, 113)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox75.TabIndex = 91
        Me.PictureBox75.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox75, "Wallpapers")
        '
        'StButton11
        '
        Me.StButton11.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.StButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton11.BaseColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.StButton11.ButtonColor = System.Drawing.Color.Gray
        Me.StButton11.ButtonText = "Apply"
        Me.StButton11.CornerRadius = 4
        Me.StButton11.ForeColor = System.Drawing.Color.Black
        Me.StButton11.GlowColor = System.Drawing.Color.Gold
        Me.StButton11.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton11.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton11.Location = New System.Drawing.Point(1063, 339)
        Me.StButton11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton11.Name = "StButton11"
        Me.StButton11.Size = New System.Drawing.Size(104, 30)
        Me.StButton11.TabIndex = 90
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(1063, 32)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(238, 26)
        Me.ComboBox12.TabIndex = 89
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1184, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(113, 19)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Theme Installed"
        '
        'StButton10
        '
        Me.StButton10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton10.BaseColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton10.ButtonColor = System.Drawing.Color.Transparent
        Me.StButton10.ButtonText = Nothing
        Me.StButton10.CornerRadius = 4
        Me.StButton10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton10.GlowColor = System.Drawing.Color.Gold
        Me.StButton10.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton10.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton10.Location = New System.Drawing.Point(551, 165)
        Me.StButton10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton10.Name = "StButton10"
        Me.StButton10.Size = New System.Drawing.Size(43, 23)
        Me.StButton10.TabIndex = 43
        Me.StButton10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton9
        '
        Me.StButton9.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton9.BaseColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton9.ButtonColor = System.Drawing.Color.Gray
        Me.StButton9.ButtonText = "Save"
        Me.StButton9.CornerRadius = 4
        Me.StButton9.ForeColor = System.Drawing.Color.Black
        Me.StButton9.GlowColor = System.Drawing.Color.Gold
        Me.StButton9.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton9.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton9.Location = New System.Drawing.Point(600, 165)
        Me.StButton9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton9.Name = "StButton9"
        Me.StButton9.Size = New System.Drawing.Size(45, 23)
        Me.StButton9.TabIndex = 42
        '
        'StButton8
        '
        Me.StButton8.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton8.BaseColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton8.ButtonColor = System.Drawing.Color.Gray
        Me.StButton8.ButtonText = Nothing
        Me.StButton8.CornerRadius = 4
        Me.StButton8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton8.GlowColor = System.Drawing.Color.Gold
        Me.StButton8.Image = CType(resources.GetObject("StButton8.Image"), System.Drawing.Image)
        Me.StButton8.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton8.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton8.Location = New System.Drawing.Point(956, 290)
        Me.StButton8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton8.Name = "StButton8"
        Me.StButton8.Size = New System.Drawing.Size(75, 68)
        Me.StButton8.TabIndex = 41
        Me.StButton8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(875, 290)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 77)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Please share your comments and idea's with us.."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(959, 211)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 77)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Update PcBoost to receive new versions.."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(970, 185)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 19)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Update"
        '
        'StButton7
        '
        Me.StButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton7.BaseColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton7.ButtonColor = System.Drawing.Color.Gray
        Me.StButton7.ButtonText = Nothing
        Me.StButton7.CornerRadius = 4
        Me.StButton7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton7.GlowColor = System.Drawing.Color.Gold
        Me.StButton7.Image = CType(resources.GetObject("StButton7.Image"), System.Drawing.Image)
        Me.StButton7.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton7.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton7.Location = New System.Drawing.Point(878, 216)
        Me.StButton7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton7.Name = "StButton7"
        Me.StButton7.Size = New System.Drawing.Size(75, 68)
        Me.StButton7.TabIndex = 37
        Me.StButton7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(771, 204)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 104)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Always keep tracking on memory usage boost and optimize it when needed.."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(768, 314)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 21)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Average"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Honeydew
        Me.Label16.Location = New System.Drawing.Point(765, 335)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 29)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "22 %"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(686, 216)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(66, 153)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 33
        Me.PictureBox5.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(746, 182)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 19)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Memory Usage"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(676, 204)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(83, 172)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 31
        Me.PictureBox4.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(924, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 19)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Processor Usage"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(677, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 21)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Average"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(691, 40)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(56, 59)
        Me.PictureBox3.TabIndex = 28
        Me.PictureBox3.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Honeydew
        Me.Label20.Location = New System.Drawing.Point(672, 127)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 29)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "100 %"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton6
        '
        Me.StButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.StButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton6.BaseColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.StButton6.ButtonColor = System.Drawing.Color.Gray
        Me.StButton6.ButtonText = Nothing
        Me.StButton6.CornerRadius = 4
        Me.StButton6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.StButton6.GlowColor = System.Drawing.Color.Gold
        Me.StButton6.Image = CType(resources.GetObject("StButton6.Image"), System.Drawing.Image)
        Me.StButton6.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton6.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton6.Location = New System.Drawing.Point(559, 43)
        Me.StButton6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton6.Name = "StButton6"
        Me.StButton6.Size = New System.Drawing.Size(75, 68)
        Me.StButton6.TabIndex = 27
        Me.StButton6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StButton6, "Click Here to Change")
        '
        'PictureBox25
        '
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(753, 31)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(279, 130)
        Me.PictureBox25.TabIndex = 26
        Me.PictureBox25.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(553, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 19)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Login Window"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(284, 342)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 20)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Free  :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(284, 322)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 20)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Total :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(348, 265)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 19)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Drives"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(413, 263)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(105, 105)
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'DriveListBox1
        '
        Me.DriveListBox1.FormattingEnabled = True
        Me.DriveListBox1.Location = New System.Drawing.Point(277, 287)
        Me.DriveListBox1.Name = "DriveListBox1"
        Me.DriveListBox1.Size = New System.Drawing.Size(130, 21)
        Me.DriveListBox1.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(287, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 57)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Click on this button to Add or remove games"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StButton4
        '
        Me.StButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.StButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton4.BaseColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.StButton4.ButtonColor = System.Drawing.Color.Gray
        Me.StButton4.ButtonText = Nothing
        Me.StButton4.CornerRadius = 4
        Me.StButton4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.StButton4.GlowColor = System.Drawing.Color.Gold
        Me.StButton4.Image = CType(resources.GetObject("StButton4.Image"), System.Drawing.Image)
        Me.StButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton4.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton4.Location = New System.Drawing.Point(296, 98)
        Me.StButton4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton4.Name = "StButton4"
        Me.StButton4.Size = New System.Drawing.Size(75, 68)
        Me.StButton4.TabIndex = 20
        Me.StButton4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(131, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 21)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "www.softwarehouse.example"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(470, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 19)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Cleaner"
        '
        'StButton3
        '
        Me.StButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.StButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton3.BaseColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.StButton3.ButtonColor = System.Drawing.Color.Gray
        Me.StButton3.ButtonText = Nothing
        Me.StButton3.CornerRadius = 4
        Me.StButton3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.StButton3.GlowColor = System.Drawing.Color.Gold
        Me.StButton3.Image = CType(resources.GetObject("StButton3.Image"), System.Drawing.Image)
        Me.StButton3.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton3.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton3.Location = New System.Drawing.Point(435, 165)
        Me.StButton3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton3.Name = "StButton3"
        Me.StButton3.Size = New System.Drawing.Size(75, 68)
        Me.StButton3.TabIndex = 17
        Me.StButton3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(462, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 19)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Optimize"
        '
        'StButton5
        '
        Me.StButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton5.BaseColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton5.ButtonColor = System.Drawing.Color.Gray
        Me.StButton5.ButtonText = Nothing
        Me.StButton5.CornerRadius = 4
        Me.StButton5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.StButton5.GlowColor = System.Drawing.Color.Gold
        Me.StButton5.Image = CType(resources.GetObject("StButton5.Image"), System.Drawing.Image)
        Me.StButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton5.ImageSize = New System.Drawing.Size(70, 70)
        Me.StButton5.Location = New System.Drawing.Point(435, 43)
        Me.StButton5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton5.Name = "StButton5"
        Me.StButton5.Size = New System.Drawing.Size(75, 68)
        Me.StButton5.TabIndex = 15
        Me.StButton5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(572, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 19)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Aero Color"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(548, 365)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "R    G    B        G"
        '
        'TrackBar4
        '
        Me.TrackBar4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.TrackBar4.Location = New System.Drawing.Point(604, 186)
        Me.TrackBar4.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar4.Maximum = 53
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar4.Size = New System.Drawing.Size(45, 182)
        Me.TrackBar4.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TrackBar4, "Glass Effect")
        '
        'TrackBar3
        '
        Me.TrackBar3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.TrackBar3.Location = New System.Drawing.Point(584, 186)
        Me.TrackBar3.Maximum = 255
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(45, 182)
        Me.TrackBar3.TabIndex = 4
        '
        'TrackBar2
        '
        Me.TrackBar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.TrackBar2.Location = New System.Drawing.Point(565, 186)
        Me.TrackBar2.Maximum = 255
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(45, 182)
        Me.TrackBar2.TabIndex = 3
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.TrackBar1.Location = New System.Drawing.Point(544, 186)
        Me.TrackBar1.Maximum = 255
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(45, 182)
        Me.TrackBar1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(314, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Game Mode"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1804, 382)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'StButton1
        '
        Me.StButton1.BackColor = System.Drawing.Color.Transparent
        Me.StButton1.BaseColor = System.Drawing.Color.SpringGreen
        Me.StButton1.ButtonText = ""
        Me.StButton1.CornerRadius = 2
        Me.StButton1.ForeColor = System.Drawing.Color.NavajoWhite
        Me.StButton1.GlowColor = System.Drawing.Color.SpringGreen
        Me.StButton1.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton1.Location = New System.Drawing.Point(-2, 199)
        Me.StButton1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton1.Name = "StButton1"
        Me.StButton1.Size = New System.Drawing.Size(18, 57)
        Me.StButton1.TabIndex = 14
        Me.StButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StButton2
        '
        Me.StButton2.BackColor = System.Drawing.Color.Transparent
        Me.StButton2.BaseColor = System.Drawing.Color.Blue
        Me.StButton2.ButtonText = ""
        Me.StButton2.CornerRadius = 2
        Me.StButton2.ForeColor = System.Drawing.Color.NavajoWhite
        Me.StButton2.GlowColor = System.Drawing.Color.Blue
        Me.StButton2.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton2.Location = New System.Drawing.Point(799, 191)
        Me.StButton2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton2.Name = "StButton2"
        Me.StButton2.Size = New System.Drawing.Size(18, 57)
        Me.StButton2.TabIndex = 15
        Me.StButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'StButton118
        '
        Me.StButton118.BackColor = System.Drawing.Color.Transparent
        Me.StButton118.BaseColor = System.Drawing.Color.Transparent
        Me.StButton118.ButtonColor = System.Drawing.Color.DimGray
        Me.StButton118.ButtonText = Nothing
        Me.StButton118.CornerRadius = 4
        Me.StButton118.ForeColor = System.Drawing.Color.Transparent
        Me.StButton118.GlowColor = System.Drawing.Color.Gold
        Me.StButton118.HighlightColor = System.Drawing.Color.Transparent
        Me.StButton118.Image = CType(resources.GetObject("StButton118.Image"), System.Drawing.Image)
        Me.StButton118.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton118.ImageSize = New System.Drawing.Size(50, 25)
        Me.StButton118.Location = New System.Drawing.Point(372, 3)
        Me.StButton118.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StButton118.Name = "StButton118"
        Me.StButton118.Size = New System.Drawing.Size(69, 26)
        Me.StButton118.TabIndex = 88
        Me.StButton118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer3
        '
        Me.Timer3.Interval = 10
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 500
        '
        'Timer9
        '
        Me.Timer9.Enabled = True
        Me.Timer9.Interval = 500
        '
        'StButton19
        '
        Me.StButton19.BackColor = System.Drawing.Color.Transparent
        Me.StButton19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton19.BaseColor = System.Drawing.Color.Red
        Me.StButton19.ButtonText = Nothing
        Me.StButton19.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton19.Location = New System.Drawing.Point(788, 6)
        Me.StButton19.Name = "StButton19"
        Me.StButton19.Size = New System.Drawing.Size(20, 20)
        Me.StButton19.TabIndex = 90
        Me.StButton19.TabStop = False
        '
        'StButton20
        '
        Me.StButton20.BackColor = System.Drawing.Color.Transparent
        Me.StButton20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton20.BaseColor = System.Drawing.Color.DarkGreen
        Me.StButton20.ButtonText = Nothing
        Me.StButton20.GlowColor = System.Drawing.Color.Lime
        Me.StButton20.Location = New System.Drawing.Point(762, 6)
        Me.StButton20.Name = "StButton20"
        Me.StButton20.Size = New System.Drawing.Size(20, 20)
        Me.StButton20.TabIndex = 91
        Me.StButton20.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(782, 432)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(25, 26)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 94
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Location = New System.Drawing.Point(749, 432)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(25, 26)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 93
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.AccessibleDescription = "18, 409"
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Location = New System.Drawing.Point(716, 432)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(25, 26)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 92
        Me.PictureBox8.TabStop = False
        '
        'Timer6
        '
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 500
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(18, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(775, 389)
        Me.Panel2.TabIndex = 95
        '
        'Form6
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(817, 457)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.StButton2)
        Me.Controls.Add(Me.StButton20)
        Me.Controls.Add(Me.StButton19)
        Me.Controls.Add(Me.StButton1)
        Me.Controls.Add(Me.StButton118)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form6"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.Color.Lime
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
