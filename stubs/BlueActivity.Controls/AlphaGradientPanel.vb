' Stand-in for the third-party BlueActivity.Controls library: the gradient panel that both windows
' are built on, with only the members that their designers use.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace BlueActivity.Controls

    <Flags()> _
    Public Enum Corner
        None = 0
        TopLeft = 1
        TopRight = 2
        TopAll = 3
        BottomLeft = 4
        BottomRight = 8
        BottomAll = 12
    End Enum

    Public Enum ImagePosition
        MiddleCenter = 4
    End Enum

    ' One colour of a panel's gradient, drawn at its Alpha.
    Public Class ColorWithAlpha
        Public Property Alpha As Integer = 255
        Public Property Color As Color
        Public Property Parent As AlphaGradientPanel
    End Class

    ' A panel whose background is a gradient of its Colors, optionally rounded and outlined.
    Public Class AlphaGradientPanel
        Inherits Panel

        Public ReadOnly Property Colors As New List(Of ColorWithAlpha)
        Public Property Border As Boolean
        Public Property BorderColor As Color
        Public Property ContentPadding As Padding
        Public Property CornerRadius As Integer
        Public Property Corners As Corner
        Public Property Gradient As Boolean
        Public Property GradientMode As LinearGradientMode
        Public Property GradientOffset As Single
        Public Property GradientSize As Size
        Public Property GradientWrapMode As WrapMode
        Public Property Grayscale As Boolean
        Public Property Image As Image
        Public Property ImageAlpha As Integer
        Public Property ImagePadding As Padding
        Public Property ImagePosition As ImagePosition
        Public Property ImageSize As Size
        Public Property Rounded As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim bounds As New Rectangle(0, 0, Width - 1, Height - 1)
            If Colors.Count = 0 OrElse bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using path As GraphicsPath = Outline(bounds), brush As Brush = Fill(bounds)
                e.Graphics.FillPath(brush, path)
                If Border Then
                    Using pen As New Pen(BorderColor)
                        e.Graphics.DrawPath(pen, path)
                    End Using
                End If
            End Using
        End Sub

        Private Function Fill(ByVal bounds As Rectangle) As Brush
            Dim shades As Color() = Colors.ConvertAll(Function(c) Color.FromArgb(c.Alpha, c.Color)).ToArray()
            If Not Gradient OrElse shades.Length = 1 Then Return New SolidBrush(shades(0))
            Dim brush As New LinearGradientBrush(bounds, shades(0), shades(shades.Length - 1), GradientMode)
            Dim blend As New ColorBlend(shades.Length)
            For i As Integer = 0 To shades.Length - 1
                blend.Colors(i) = shades(i)
                blend.Positions(i) = CSng(i / (shades.Length - 1))
            Next
            brush.InterpolationColors = blend
            Return brush
        End Function

        ' The panel's shape: its bounds, with the named corners rounded to CornerRadius when Rounded.
        Private Function Outline(ByVal bounds As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Min(CornerRadius * 2, Math.Min(bounds.Width, bounds.Height))
            If Not Rounded OrElse d <= 0 Then
                path.AddRectangle(bounds)
                Return path
            End If
            AddCorner(path, Corner.TopLeft, New Rectangle(bounds.Left, bounds.Top, d, d), 180, bounds.Location)
            AddCorner(path, Corner.TopRight, New Rectangle(bounds.Right - d, bounds.Top, d, d), 270, New Point(bounds.Right, bounds.Top))
            AddCorner(path, Corner.BottomRight, New Rectangle(bounds.Right - d, bounds.Bottom - d, d, d), 0, New Point(bounds.Right, bounds.Bottom))
            AddCorner(path, Corner.BottomLeft, New Rectangle(bounds.Left, bounds.Bottom - d, d, d), 90, New Point(bounds.Left, bounds.Bottom))
            path.CloseFigure()
            Return path
        End Function

        Private Sub AddCorner(ByVal path As GraphicsPath, ByVal which As Corner, ByVal arc As Rectangle, ByVal startAngle As Single, ByVal square As Point)
            If (Corners And which) = which Then
                path.AddArc(arc, startAngle, 90)
            Else
                path.AddLine(square, square)
            End If
        End Sub

    End Class

End Namespace
