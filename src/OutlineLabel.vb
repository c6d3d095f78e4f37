Imports System.Drawing.Drawing2D

''' <summary>
''' A Label that draws its text filled with ForeColor and outlined in OutlineColor. AutoSize sizes
''' it as a plain Label.
''' </summary>
Public Class OutlineLabel
    Inherits Label

    Private _outlineColor As Color = Color.White
    Private _outlineThickness As Integer = 1

    Public Property OutlineColor As Color
        Get
            Return _outlineColor
        End Get
        Set(value As Color)
            _outlineColor = value
            Invalidate()
        End Set
    End Property

    Public Property OutlineThickness As Integer
        Get
            Return _outlineThickness
        End Get
        Set(value As Integer)
            _outlineThickness = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        Using path As New GraphicsPath(),
              outline As New Pen(OutlineColor, OutlineThickness * 2) With {.LineJoin = LineJoin.Round},
              fill As New SolidBrush(ForeColor)
            path.AddString(Text, Font.FontFamily, CInt(Font.Style), e.Graphics.DpiY * Font.SizeInPoints / 72,
                           New Point(Padding.Left, Padding.Top), StringFormat.GenericDefault)
            ' The pen is centred on the path: the fill covers its inner half, so OutlineThickness
            ' pixels stay outside the letters.
            e.Graphics.DrawPath(outline, path)
            e.Graphics.FillPath(fill, path)
        End Using
    End Sub
End Class
