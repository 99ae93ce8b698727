Imports System.Math

Public Class Form2
    Public temp1 As Color
    Public k1 As Short
    Public k2 As Short
    Public status As Short
    Sub New()

        ' 此调用是必需的。

        InitializeComponent()

        ' 在 InitializeComponent 调用之后添加任何初始化。

    End Sub

    Sub Draw(ByVal g As Graphics)
        ' Start angle grows as sweep shrinks, so the end stays at 271 degrees; wrapping 360 to 0
        ' keeps that end unchanged.
        If k1 = 360 Then k1 = 0
        If k2 = 0 Then Timer1.Enabled = False
        g.FillPie(Brushes.DarkOrange, -10, -10, 110, 110, k1, k2)
    End Sub


    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        k1 = 271
        k2 = 360
        Me.TopMost = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If Me.TopMost = False Then
            Me.TopMost = True
        End If
        ' Each branch drains one 90-degree quarter only while status names that quarter, so status
        ' must advance 0, 1, 2, 3 in order.
        If k2 <= 270 And k2 > 180 And status = 1 Then
            k1 = k1 + 1
            k2 = k2 - 1
            Me.Refresh()
        ElseIf k2 <= 180 And k2 > 90 And status = 2 Then
            k1 = k1 + 1
            k2 = k2 - 1
            Me.Refresh()
        ElseIf k2 <= 90 And k2 > 0 And status = 3 Then
            k1 = k1 + 1
            k2 = k2 - 1
            Me.Refresh()
        ElseIf k2 <= 360 And k2 > 270 And status = 0 Then
            k1 = k1 + 1
            k2 = k2 - 1
            Me.Refresh()
        End If

    End Sub

    Private Sub Form2_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim g As Graphics
        g = e.Graphics
        Draw(g)
    End Sub

End Class
