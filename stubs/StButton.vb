' Stand-in for the StButton of the SemitransparentForm control library, outside code that is not
' here: a button control with the properties the program's designers set.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Global.SemitransparentForm
    ''' <summary>
    ''' A rounded, semi-transparent face in ButtonColor edged with
    ''' BaseColor, a HighlightColor sheen on its upper half, a GlowColor glow while the mouse is over
    ''' it, and its Image and ButtonText drawn where ImageAlign and TextAlign put them.
    ''' </summary>
    Public Class StButton
        Inherits Control

        Private _baseColor As Color = Color.Black
        Private _buttonColor As Color = Color.Black
        Private _glowColor As Color = Color.FromArgb(141, 189, 255)
        Private _highlightColor As Color = Color.White
        Private _buttonText As String = ""
        Private _cornerRadius As Integer = 8
        Private _image As Image
        Private _imageAlign As ContentAlignment = ContentAlignment.MiddleLeft
        Private _imageSize As New Size(24, 24)
        Private _textAlign As ContentAlignment = ContentAlignment.MiddleCenter
        Private hovered As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
            ForeColor = Color.White
        End Sub

        Public Property BaseColor As Color
            Get
                Return _baseColor
            End Get
            Set(value As Color)
                _baseColor = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonColor As Color
            Get
                Return _buttonColor
            End Get
            Set(value As Color)
                _buttonColor = value
                Invalidate()
            End Set
        End Property

        Public Property GlowColor As Color
            Get
                Return _glowColor
            End Get
            Set(value As Color)
                _glowColor = value
                Invalidate()
            End Set
        End Property

        Public Property HighlightColor As Color
            Get
                Return _highlightColor
            End Get
            Set(value As Color)
                _highlightColor = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonText As String
            Get
                Return _buttonText
            End Get
            Set(value As String)
                _buttonText = value
                Invalidate()
            End Set
        End Property

        Public Property CornerRadius As Integer
            Get
                Return _cornerRadius
            End Get
            Set(value As Integer)
                _cornerRadius = value
                Invalidate()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Invalidate()
            End Set
        End Property

        Public Property ImageAlign As ContentAlignment
            Get
                Return _imageAlign
            End Get
            Set(value As ContentAlignment)
                _imageAlign = value
                Invalidate()
            End Set
        End Property

        Public Property ImageSize As Size
            Get
                Return _imageSize
            End Get
            Set(value As Size)
                _imageSize = value
                Invalidate()
            End Set
        End Property

        Public Property TextAlign As ContentAlignment
            Get
                Return _textAlign
            End Get
            Set(value As ContentAlignment)
                _textAlign = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovered = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovered = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Private Function RoundRect(r As Rectangle, radius As Integer) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Min(radius * 2, Math.Min(r.Width, r.Height))
            If d <= 0 Then
                path.AddRectangle(r)
                Return path
            End If
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            Return path
        End Function

        ''' <summary>Where a thing of the given size sits inside bounds for an alignment.</summary>
        Private Shared Function Place(bounds As Rectangle, size As Size, align As ContentAlignment) As Rectangle
            Dim x As Integer = bounds.X + (bounds.Width - size.Width) \ 2
            Dim y As Integer = bounds.Y + (bounds.Height - size.Height) \ 2
            Select Case align
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    x = bounds.X + 4
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    x = bounds.Right - size.Width - 4
            End Select
            Select Case align
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                    y = bounds.Y + 2
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    y = bounds.Bottom - size.Height - 2
            End Select
            Return New Rectangle(x, y, size.Width, size.Height)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            Using path As GraphicsPath = RoundRect(r, _cornerRadius)
                Using face As New SolidBrush(Color.FromArgb(Math.Min(CInt(_buttonColor.A), 127), _buttonColor))
                    g.FillPath(face, path)
                End Using
                If hovered Then
                    Using glow As New SolidBrush(Color.FromArgb(Math.Min(CInt(_glowColor.A), 90), _glowColor))
                        g.FillPath(glow, path)
                    End Using
                End If
                Dim upper As New Rectangle(r.X, r.Y, r.Width, r.Height \ 2)
                If upper.Height > 0 Then
                    Using sheen As New LinearGradientBrush(upper, Color.FromArgb(Math.Min(CInt(_highlightColor.A), 100), _highlightColor), Color.FromArgb(0, _highlightColor), LinearGradientMode.Vertical)
                        g.SetClip(path)
                        g.FillRectangle(sheen, upper)
                        g.ResetClip()
                    End Using
                End If
                Using edge As New Pen(_baseColor)
                    g.DrawPath(edge, path)
                End Using
            End Using
            If _image IsNot Nothing Then
                g.DrawImage(_image, Place(r, _imageSize, _imageAlign))
            End If
            If Not String.IsNullOrEmpty(_buttonText) Then
                Dim textSize As Size = TextRenderer.MeasureText(_buttonText, Font)
                TextRenderer.DrawText(g, _buttonText, Font, Place(r, textSize, _textAlign), If(Enabled, ForeColor, SystemColors.GrayText))
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace
