' Stand-in for Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs shapes: ShapeContainer,
' RectangleShape, LineShape), which does not exist on Mono. The ShapeContainer is a Control that keeps its
' shapes and draws them itself; a shape's Cursor, ContextMenuStrip and Click apply when the mouse is over it.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Only Transparent and Solid are defined here; the Power Packs FillStyle also has
    ''' hatch-pattern values, which this stub neither declares nor draws.
    ''' </summary>
    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    ''' <summary>
    ''' The Power Packs FillGradientStyle also has Central, a gradient from the middle outward; this
    ''' stub lacks it, and RectangleShape.Draw treats every value other than None and Horizontal as
    ''' Vertical.
    ''' </summary>
    Public Enum FillGradientStyle
        None
        Horizontal
        Vertical
    End Enum

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

    ''' <summary>A control that holds shapes and paints them; Location of a shape is relative to it.</summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
            Shapes = New ShapeCollection(Me)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each s In Shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub

        ''' <summary>The shape under a point; the last drawn (topmost) one wins.</summary>
        Private Function ShapeAt(p As Point) As Shape
            For i = Shapes.Count - 1 To 0 Step -1
                If Shapes(i).Visible AndAlso Shapes(i).HitTest(p) Then Return Shapes(i)
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim s = ShapeAt(e.Location)
            Cursor = If(s IsNot Nothing AndAlso s.Cursor IsNot Nothing, s.Cursor, Cursors.Default)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Right Then Return
            Dim s = ShapeAt(e.Location)
            If s IsNot Nothing AndAlso s.ContextMenuStrip IsNot Nothing Then s.ContextMenuStrip.Show(Me, e.Location)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim s = ShapeAt(e.Location)
            If s IsNot Nothing Then s.OnClick(EventArgs.Empty)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.host = owner
            owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).host = Nothing
            MyBase.RemoveItem(index)
            owner.Invalidate()
        End Sub
    End Class

    ''' <summary>What every shape has: its container, border, visibility, cursor and context menu.</summary>
    Public MustInherit Class Shape
        Inherits Component

        Friend host As ShapeContainer
        Private _borderColor As Color = SystemColors.WindowText
        Private _borderStyle As DashStyle = DashStyle.Solid
        Private _borderWidth As Integer = 1
        Private _visible As Boolean = True

        Public Property Name As String
        Public Property Cursor As Cursor
        Public Property ContextMenuStrip As ContextMenuStrip

        Public Event Click As EventHandler

        Friend Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Public Property Parent As ShapeContainer
            Get
                Return host
            End Get
            Set(newParent As ShapeContainer)
                If host IsNot Nothing Then host.Shapes.Remove(Me)
                If newParent IsNot Nothing Then newParent.Shapes.Add(Me)
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(c As Color)
                _borderColor = c : Repaint()
            End Set
        End Property

        Public Property BorderStyle As DashStyle
            Get
                Return _borderStyle
            End Get
            Set(d As DashStyle)
                _borderStyle = d : Repaint()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(w As Integer)
                _borderWidth = w : Repaint()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(v As Boolean)
                _visible = v : Repaint()
            End Set
        End Property

        Protected Sub Repaint()
            If host IsNot Nothing Then host.Invalidate()
        End Sub

        Protected Function BorderPen() As Pen
            Return New Pen(BorderColor, BorderWidth) With {.DashStyle = BorderStyle}
        End Function

        Friend MustOverride Sub Draw(g As Graphics)
        Friend MustOverride Function HitTest(p As Point) As Boolean
    End Class

    ''' <summary>A rectangle, optionally with rounded corners, a fill (solid or gradient) and a back colour.</summary>
    Public Class RectangleShape
        Inherits Shape

        Private _location As Point
        Private _size As Size = New Size(75, 23)
        Private _cornerRadius As Integer
        Private _fillColor As Color = Color.Transparent
        Private _fillGradientColor As Color = Color.LightGray
        Private _fillGradientStyle As FillGradientStyle = FillGradientStyle.None
        Private _fillStyle As FillStyle = FillStyle.Transparent
        Private _backColor As Color = SystemColors.Control
        Private _backStyle As BackStyle = BackStyle.Transparent

        ''' <summary>
        ''' Only stored in this stub: nothing draws a selection or focus outline. Power Packs shapes
        ''' can take focus and show it in this colour.
        ''' </summary>
        Public Property SelectionColor As Color = SystemColors.Highlight

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(p As Point)
                _location = p : Repaint()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(s As Size)
                _size = s : Repaint()
            End Set
        End Property

        Public Property CornerRadius As Integer
            Get
                Return _cornerRadius
            End Get
            Set(r As Integer)
                _cornerRadius = r : Repaint()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(c As Color)
                _fillColor = c : Repaint()
            End Set
        End Property

        Public Property FillGradientColor As Color
            Get
                Return _fillGradientColor
            End Get
            Set(c As Color)
                _fillGradientColor = c : Repaint()
            End Set
        End Property

        Public Property FillGradientStyle As FillGradientStyle
            Get
                Return _fillGradientStyle
            End Get
            Set(s As FillGradientStyle)
                _fillGradientStyle = s : Repaint()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(s As FillStyle)
                _fillStyle = s : Repaint()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(c As Color)
                _backColor = c : Repaint()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return _backStyle
            End Get
            Set(s As BackStyle)
                _backStyle = s : Repaint()
            End Set
        End Property

        Private Function Outline() As GraphicsPath
            Dim r As New Rectangle(Location, Size)
            Dim path As New GraphicsPath()
            Dim d = Math.Min(CornerRadius * 2, Math.Min(r.Width, r.Height))
            If d <= 0 Then
                path.AddRectangle(r)
            Else
                path.AddArc(r.X, r.Y, d, d, 180, 90)
                path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                path.CloseFigure()
            End If
            Return path
        End Function

        Friend Overrides Sub Draw(g As Graphics)
            If Size.Width <= 0 OrElse Size.Height <= 0 Then Return
            Using path = Outline()
                If BackStyle = BackStyle.Opaque Then
                    Using b As New SolidBrush(BackColor)
                        g.FillPath(b, path)
                    End Using
                End If
                If FillStyle = FillStyle.Solid Then
                    Dim fill As Brush
                    If FillGradientStyle = FillGradientStyle.None Then
                        fill = New SolidBrush(FillColor)
                    Else
                        Dim mode = If(FillGradientStyle = FillGradientStyle.Horizontal, LinearGradientMode.Horizontal, LinearGradientMode.Vertical)
                        fill = New LinearGradientBrush(New Rectangle(Location, Size), FillColor, FillGradientColor, mode)
                    End If
                    g.FillPath(fill, path)
                    fill.Dispose()
                End If
                If BorderWidth > 0 Then
                    Using p = BorderPen()
                        g.DrawPath(p, path)
                    End Using
                End If
            End Using
        End Sub

        Friend Overrides Function HitTest(p As Point) As Boolean
            Return New Rectangle(Location, Size).Contains(p)
        End Function
    End Class

    ''' <summary>A straight line from (X1, Y1) to (X2, Y2).</summary>
    Public Class LineShape
        Inherits Shape

        Private _start As Point
        Private _end As Point

        Public Property StartPoint As Point
            Get
                Return _start
            End Get
            Set(p As Point)
                _start = p : Repaint()
            End Set
        End Property

        Public Property EndPoint As Point
            Get
                Return _end
            End Get
            Set(p As Point)
                _end = p : Repaint()
            End Set
        End Property

        Public Property X1 As Integer
            Get
                Return _start.X
            End Get
            Set(x As Integer)
                StartPoint = New Point(x, _start.Y)
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _start.Y
            End Get
            Set(y As Integer)
                StartPoint = New Point(_start.X, y)
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _end.X
            End Get
            Set(x As Integer)
                EndPoint = New Point(x, _end.Y)
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _end.Y
            End Get
            Set(y As Integer)
                EndPoint = New Point(_end.X, y)
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Using p = BorderPen()
                g.DrawLine(p, _start, _end)
            End Using
        End Sub

        ''' <summary>True within a few pixels of the segment.</summary>
        Friend Overrides Function HitTest(p As Point) As Boolean
            Dim dx As Double = _end.X - _start.X, dy As Double = _end.Y - _start.Y
            Dim lengthSquared = dx * dx + dy * dy
            Dim t = If(lengthSquared = 0, 0, Math.Max(0, Math.Min(1, ((p.X - _start.X) * dx + (p.Y - _start.Y) * dy) / lengthSquared)))
            Dim ex = _start.X + t * dx - p.X, ey = _start.Y + t * dy - p.Y
            Return Math.Sqrt(ex * ex + ey * ey) <= Math.Max(3, BorderWidth)
        End Function
    End Class

End Namespace
