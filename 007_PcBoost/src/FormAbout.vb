''' <summary>
''' Shows a rotating credits panel: Load fills rows 0 to 4 of the credits table with an image path
''' under the install directory and three captions. Each timer tick shows the row at the current
''' index in the picture box and three labels, then moves the index on, wrapping after row 4. Two
''' link controls open web pages in the default browser.
''' </summary>
Public Class FormAbout

    ''' <summary>
    ''' Column 0 holds an image file path and columns 1 to 3 the captions for the three labels.
    ''' </summary>
    Public credits(10, 3) As String
    Private cur As Short

    Private Sub StButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton19.Click
        Me.Close()
    End Sub

    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.credits(0, 0) = Form1.installDirectory & "Golden\q10.png"
        Me.credits(0, 1) = "artist_one"
        Me.credits(0, 2) = "http://artistone.example "
        Me.credits(0, 3) = "Design of Le Esta Icon Set"

        Me.credits(1, 0) = Form1.installDirectory & "Golden\q1.jpg"
        Me.credits(1, 1) = "Sam Sample"
        Me.credits(1, 2) = "New Zeeland"
        Me.credits(1, 3) = "Provide Support for disk activity monitoring"

        Me.credits(2, 0) = Form1.installDirectory & "Golden\q2.jpg"
        Me.credits(2, 1) = "devsample"
        Me.credits(2, 2) = _
            "Software Developer (Senior),Microsoft Corporation,India"
        Me.credits(2, 3) = "Provide support for Windows 7 interaction"

        Me.credits(3, 0) = Form1.installDirectory & "Golden\q10.png"
        Me.credits(3, 1) = "Alex.q"
        Me.credits(3, 2) = "Software Developer,IDS,United States"
        Me.credits(3, 3) = "Provide support for Windows 7 new features"

        Me.credits(4, 0) = Form1.installDirectory & "Golden\q10.png"
        Me.credits(4, 1) = "Robin_ZZ"
        Me.credits(4, 2) = "Student,Italy"
        Me.credits(4, 3) = "Provide support for update component"

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Set on each tick, so every tick after the first comes two seconds apart.
        Me.Timer1.Interval = 2000
        ' Frees the previous image before loading the next; on the first tick there is none, so
        ' the null check skips it.
        Me.PictureBox1.Image?.Dispose()
        Me.PictureBox1.Image = System.Drawing.Image.FromFile(Me.credits(Me.cur, 0))
        Me.Label7.Text = Me.credits(Me.cur, 1)
        Me.Label8.Text = Me.credits(Me.cur, 2)
        Me.Label9.Text = Me.credits(Me.cur, 3)
        ' Wraps the index so the five filled rows repeat: 3 goes to 4, and 4 goes back to 0.
        If Me.cur = 4 Then
            Me.cur = 0
        Else
            Me.cur += 1
        End If


    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.samplesoft.example/")
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Process.Start("http://www.samplesoft.example/pc-boost.html")
    End Sub
End Class
