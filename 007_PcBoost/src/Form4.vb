''' <summary>
''' A dialog that closes from either button; on load it gives the second button its colours and hand
''' cursor, then takes its background from entry 27 of Form1.img.
''' </summary>
Public Class Form4

    Private Sub StButton1_Click(sender As System.Object, e As System.EventArgs) Handles StButton1.Click
        Me.Close()
    End Sub

    Private Sub StButton2_Click(sender As System.Object, e As System.EventArgs) Handles StButton2.Click
        Me.Close()
    End Sub

    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        With StButton2
            .GlowColor = Color.Coral
            .BaseColor = Color.Sienna
            .ForeColor = Color.White
            .Cursor = Cursors.Hand
        End With
        ' Form1.img must already hold an entry at index 27 when this form loads.
        Me.BackgroundImage = Form1.img(27)

    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
