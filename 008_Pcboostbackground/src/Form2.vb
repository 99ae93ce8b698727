' Shows a topmost form on which an orange pie, drawn larger than the client area, shrinks one
' degree per timer tick while its start edge advances. The public status field releases one
' quarter of the sweep at a time, and the timer idles once that quarter is used up.
Imports System.Math

Public Class Form2
    Public temp1 As Color
    Public startAngle As Short
    Public sweepAngle As Short
    Public status As Short
    Sub New()

        ' 此调用是必需的。

        InitializeComponent()

        ' 在 InitializeComponent 调用之后添加任何初始化。

    End Sub

    Sub Draw(ByVal g As Graphics)
        ' Wrapping keeps startAngle within one turn: from 271 it reaches 360 after 89 ticks and is
        ' reset here.
        If startAngle = 360 Then startAngle = 0
        ' When status 3 drains the sweep to zero, the repaint that follows stops the timer.
        If sweepAngle = 0 Then Timer1.Enabled = False
        g.FillPie(Brushes.DarkOrange, -10, -10, 110, 110, startAngle, sweepAngle)
    End Sub


    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        startAngle = 271
        sweepAngle = 360
        Me.TopMost = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If Me.TopMost = False Then
            Me.TopMost = True
        End If
        ' Status 0 lets the sweep fall from 360 to 270 in 90 ticks; at 270 no branch matches until
        ' status becomes 1, and so on for each quarter.
        If sweepAngle <= 270 And sweepAngle > 180 And status = 1 Then
            startAngle = startAngle + 1
            sweepAngle = sweepAngle - 1
            Me.Refresh()
        ElseIf sweepAngle <= 180 And sweepAngle > 90 And status = 2 Then
            startAngle = startAngle + 1
            sweepAngle = sweepAngle - 1
            Me.Refresh()
        ElseIf sweepAngle <= 90 And sweepAngle > 0 And status = 3 Then
            startAngle = startAngle + 1
            sweepAngle = sweepAngle - 1
            Me.Refresh()
        ElseIf sweepAngle <= 360 And sweepAngle > 270 And status = 0 Then
            startAngle = startAngle + 1
            sweepAngle = sweepAngle - 1
            Me.Refresh()
        End If

    End Sub

    Private Sub Form2_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Draw(e.Graphics)
    End Sub

End Class
