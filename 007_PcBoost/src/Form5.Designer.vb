<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.StButton1 = New SemitransparentForm.StButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StButton2 = New SemitransparentForm.StButton()
        Me.StButton3 = New SemitransparentForm.StButton()
        Me.StButton4 = New SemitransparentForm.StButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lvProcesses = New System.Windows.Forms.ListView()
        Me.chProcessName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cdProcessorTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StButton6 = New SemitransparentForm.StButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StButton5 = New SemitransparentForm.StButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StButton1
        '
        Me.StButton1.BackColor = System.Drawing.Color.Transparent
        Me.StButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StButton1.BaseColor = System.Drawing.Color.Red
        Me.StButton1.ButtonText = Nothing
        Me.StButton1.GlowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.StButton1.Location = New System.Drawing.Point(690, 6)
        Me.StButton1.Name = "StButton1"
        Me.StButton1.Size = New System.Drawing.Size(20, 20)
        Me.StButton1.TabIndex = 7
        Me.StButton1.TabStop = False
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(5, 21)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(672, 162)
        Me.ListView1.TabIndex = 8
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Member Type"
        Me.ColumnHeader1.Width = 103
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Member Name"
        Me.ColumnHeader2.Width = 557
        '
        'StButton2
        '
        Me.StButton2.BackColor = System.Drawing.Color.Transparent
        Me.StButton2.ButtonText = "Close"
        Me.StButton2.CornerRadius = 3
        Me.StButton2.Location = New System.Drawing.Point(581, 474)
        Me.StButton2.Name = "StButton2"
        Me.StButton2.Size = New System.Drawing.Size(110, 27)
        Me.StButton2.TabIndex = 9
        '
        'StButton3
        '
        Me.StButton3.BackColor = System.Drawing.Color.Transparent
        Me.StButton3.ButtonText = "Save"
        Me.StButton3.CornerRadius = 3
        Me.StButton3.Location = New System.Drawing.Point(465, 474)
        Me.StButton3.Name = "StButton3"
        Me.StButton3.Size = New System.Drawing.Size(110, 27)
        Me.StButton3.TabIndex = 10
        '
        'StButton4
        '
        Me.StButton4.BackColor = System.Drawing.Color.Transparent
        Me.StButton4.ButtonText = "Delete item"
        Me.StButton4.CornerRadius = 3
        Me.StButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton4.Location = New System.Drawing.Point(349, 474)
        Me.StButton4.Name = "StButton4"
        Me.StButton4.Size = New System.Drawing.Size(110, 27)
        Me.StButton4.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lvProcesses)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.StButton6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.StButton5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(19, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(682, 232)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Add New Item"
        '
        'lvProcesses
        '
        Me.lvProcesses.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chProcessName, Me.chPID, Me.cdProcessorTime, Me.ColumnHeader3})
        Me.lvProcesses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvProcesses.FullRowSelect = True
        Me.lvProcesses.Location = New System.Drawing.Point(5, 34)
        Me.lvProcesses.Name = "lvProcesses"
        Me.lvProcesses.Size = New System.Drawing.Size(672, 159)
        Me.lvProcesses.TabIndex = 16
        Me.lvProcesses.UseCompatibleStateImageBehavior = False
        Me.lvProcesses.View = System.Windows.Forms.View.Details
        '
        'chProcessName
        '
        Me.chProcessName.Name = "chProcessName"
        Me.chProcessName.Text = "Process Name"
        Me.chProcessName.Width = 204
        '
        'chPID
        '
        Me.chPID.Name = "chPID"
        Me.chPID.Text = "PID"
        '
        'cdProcessorTime
        '
        Me.cdProcessorTime.Name = "cdProcessorTime"
        Me.cdProcessorTime.Text = "Processor Time"
        Me.cdProcessorTime.Width = 88
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Location"
        Me.ColumnHeader3.Width = 268
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(378, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "You can also add items from    : Running process (Double lick to add to the list)"
        '
        'StButton6
        '
        Me.StButton6.BackColor = System.Drawing.Color.Transparent
        Me.StButton6.ButtonText = "Browse *.exe"
        Me.StButton6.CornerRadius = 3
        Me.StButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton6.Location = New System.Drawing.Point(562, 196)
        Me.StButton6.Name = "StButton6"
        Me.StButton6.Size = New System.Drawing.Size(110, 27)
        Me.StButton6.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(149, 213)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = " : by selecting a exexutable file"
        '
        'StButton5
        '
        Me.StButton5.BackColor = System.Drawing.Color.Transparent
        Me.StButton5.ButtonText = "Browse Dir"
        Me.StButton5.CornerRadius = 3
        Me.StButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton5.Location = New System.Drawing.Point(446, 196)
        Me.StButton5.Name = "StButton5"
        Me.StButton5.Size = New System.Drawing.Size(110, 27)
        Me.StButton5.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(416, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "You can also add items from    : specified locations (Click browse to add new di" & _
            "rectory )"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ListView1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 278)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(682, 190)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Items in list"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.exe"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lime
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(722, 515)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StButton4)
        Me.Controls.Add(Me.StButton3)
        Me.Controls.Add(Me.StButton2)
        Me.Controls.Add(Me.StButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form5"
        Me.TransparencyKey = System.Drawing.Color.Lime
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StButton1 As SemitransparentForm.StButton
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents StButton2 As SemitransparentForm.StButton
    Friend WithEvents StButton3 As SemitransparentForm.StButton
    Friend WithEvents StButton4 As SemitransparentForm.StButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StButton5 As SemitransparentForm.StButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StButton6 As SemitransparentForm.StButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lvProcesses As System.Windows.Forms.ListView
    Friend WithEvents chProcessName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPID As System.Windows.Forms.ColumnHeader
    Friend WithEvents cdProcessorTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
End Class
