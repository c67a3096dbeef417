''' <summary>
''' Panel that draws a border of BorderColor, BorderThick pixels wide, inside its client area.
''' Nothing is drawn when BorderThick is 0 or BorderColor is Empty.
''' </summary>
Public Class AdvancedPanel
    Inherits Panel

    Private _borderColor As Color = Color.Empty
    Private _borderThick As Integer = 0

    Public Sub New()
        ' The border is redrawn whole on resize, not only on the newly exposed strip.
        Me.ResizeRedraw = True
        Me.DoubleBuffered = True
    End Sub

    Public Property BorderColor As Color
        Get
            Return _borderColor
        End Get
        Set(value As Color)
            _borderColor = value
            Me.Invalidate()
        End Set
    End Property

    Public Property BorderThick As Integer
        Get
            Return _borderThick
        End Get
        Set(value As Integer)
            _borderThick = value
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        If _borderThick <= 0 OrElse _borderColor.IsEmpty Then Return
        Using b As New SolidBrush(_borderColor)
            Dim w As Integer = Me.ClientSize.Width
            Dim h As Integer = Me.ClientSize.Height
            Dim t As Integer = _borderThick
            e.Graphics.FillRectangle(b, 0, 0, w, t)
            e.Graphics.FillRectangle(b, 0, h - t, w, t)
            e.Graphics.FillRectangle(b, 0, 0, t, h)
            e.Graphics.FillRectangle(b, w - t, 0, t, h)
        End Using
    End Sub
End Class
