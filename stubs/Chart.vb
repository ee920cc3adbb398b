' Stand-in for System.Windows.Forms.DataVisualization.Charting (the Microsoft Chart control). Mono's copy
' throws NotImplementedException at ChartAreas.Add and no package serves one for net48, so this small Chart keeps
' the chart areas, series with their points, legends and titles the program gives it and draws them plainly:
' columns, lines (Line, Spline, StepLine) or a pie (Pie, Doughnut), with titles, legend, axis labels and value
' labels. 3D settings and drawing-style custom properties are kept but not drawn; Pyramid is drawn as columns.
' It also saves itself as an image and prints through a PrintDocument.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Linq

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column
        Line
        Spline
        StepLine
        Pie
        Doughnut
        Pyramid
    End Enum

    Public Enum ChartColorPalette
        None
        Berry
        BrightPastel
        EarthTones
        Fire
        Grayscale
        Pastel
    End Enum

    Public Enum BorderSkinStyle
        None
        FrameTitle4
    End Enum

    Public Enum ChartImageWrapMode
        Unscaled
    End Enum

    Public Enum ChartImageFormat
        Bmp
        Jpeg
        Emf
        Gif
        Png
        Tiff
    End Enum

    Public Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ''' <summary>A list of chart elements that can also be reached by name.</summary>
    Public Class ChartNamedElementCollection(Of T As {ChartNamedElement, New})
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each element In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("A chart element with the name '" & name & "' could not be found.")
            End Get
        End Property

        ''' <summary>
        ''' Names are not checked here, so a name already in use is added a second time and the name
        ''' indexer then finds only the first element with it. The library's collection rejects a
        ''' duplicate name with an ArgumentException.
        ''' </summary>
        Public Overridable Overloads Function Add(name As String) As T
            Dim element As New T With {.Name = name}
            Add(element)
            Return element
        End Function
    End Class

    Public Class TitleCollection
        Inherits ChartNamedElementCollection(Of Title)

        ''' <summary>Adds a title showing this text.</summary>
        Public Overrides Function Add(text As String) As Title
            Dim t As New Title With {.Name = text, .Text = text}
            Add(t)
            Return t
        End Function
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property Enabled As Boolean = True
    End Class

    ''' <summary>
    ''' DrawAxes rounds Interval to a whole number of categories and treats 0 or less as 1. For
    ''' example, 2.5 rounds to 2 and labels categories 1, 3, 5 and so on. The library's axis treats
    ''' 0 as automatic and accepts fractional intervals.
    ''' </summary>
    Public Class Axis
        ''' <summary>Every Interval-th category gets its label; 0 labels all.</summary>
        Public Property Interval As Double
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property PointDepth As Integer = 100
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public Property BackColor As Color = Color.Empty
        Public Property BackImageWrapMode As ChartImageWrapMode
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisX As New Axis
    End Class

    ''' <summary>Named text properties ("DrawingStyle", ...) as Item(name) or as one "name=value, ..." string.</summary>
    Public Class DataPointCustomProperties
        Inherits ChartNamedElement

        Private ReadOnly properties As New Dictionary(Of String, String)

        Public Property MarkerSize As Integer = 5

        Default Public Property Item(name As String) As String
            Get
                Dim v As String = Nothing
                Return If(properties.TryGetValue(name, v), v, "")
            End Get
            Set(v As String)
                properties(name) = v
            End Set
        End Property

        Public Property CustomProperties As String
            Get
                Return String.Join(", ", properties.Select(Function(p) p.Key & "=" & p.Value))
            End Get
            Set(text As String)
                properties.Clear()
                For Each pair In text.Split(","c)
                    Dim parts = pair.Split("="c)
                    If parts.Length = 2 Then properties(parts(0).Trim()) = parts(1).Trim()
                Next
            End Set
        End Property
    End Class

    Public Class DataPoint
        Public Property YValues As Double()
        Public Property AxisLabel As String = ""
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ''' <summary>Adds a point with these Y values and returns it.</summary>
        Public Overloads Function Add(ParamArray y As Double()) As DataPoint
            Dim point As New DataPoint With {.YValues = y}
            Add(point)
            Return point
        End Function
    End Class

    Public Class SmartLabelStyle
        Public Property Enabled As Boolean = True
    End Class

    Public Class Series
        Inherits DataPointCustomProperties

        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Palette As ChartColorPalette = ChartColorPalette.None
        Public ReadOnly Property Points As New DataPointCollection
        Public Property IsValueShownAsLabel As Boolean
        Public Property IsVisibleInLegend As Boolean = True
        Public Property BorderWidth As Integer = 1
        Public Property LabelBackColor As Color = Color.Empty
        ''' <summary>
        ''' This text is stored but never shown: no tooltip appears over the legend entry, unlike
        ''' the library's chart.
        ''' </summary>
        Public Property LegendToolTip As String = ""
        ''' <summary>
        ''' ChartArea and Legend are kept but never read. Draw puts every series into the first
        ''' chart area and into one legend at the right, while the library places each series in the
        ''' area and legend it names.
        ''' </summary>
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        ''' <summary>
        ''' EmptyPointStyle and SmartLabelStyle are kept but have no effect. Value labels are drawn
        ''' at fixed spots and may overlap, whereas the library's smart labels move overlapping
        ''' labels apart.
        ''' </summary>
        Public ReadOnly Property EmptyPointStyle As New DataPointCustomProperties
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
    End Class

    Public Class BorderSkin
        Public Property SkinStyle As BorderSkinStyle = BorderSkinStyle.None
        Public Property BackColor As Color = Color.Gray
    End Class

    ''' <summary>Page setup, preview and printing of the chart, drawn to fit the page margins.</summary>
    Public Class PrintingManager
        Private ReadOnly chart As Chart

        Public Property PrintDocument As New PrintDocument

        Friend Sub New(chart As Chart)
            Me.chart = chart
            AddHandler PrintDocument.PrintPage, AddressOf PrintPage
        End Sub

        Public Sub PageSetup()
            Using dialog As New PageSetupDialog With {.Document = PrintDocument}
                dialog.ShowDialog()
            End Using
        End Sub

        Public Sub PrintPreview()
            Using dialog As New PrintPreviewDialog With {.Document = PrintDocument}
                dialog.ShowDialog()
            End Using
        End Sub

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            Dim m = e.MarginBounds
            Dim scale = Math.Min(m.Width / Math.Max(chart.Width, 1), m.Height / Math.Max(chart.Height, 1))
            chart.Draw(e.Graphics, New Rectangle(m.X, m.Y, CInt(chart.Width * scale), CInt(chart.Height * scale)))
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palettes As New Dictionary(Of ChartColorPalette, Color()) From {
            {ChartColorPalette.BrightPastel, {Color.DodgerBlue, Color.Tomato, Color.Gold, Color.MediumSeaGreen, Color.Orchid, Color.DarkOrange}},
            {ChartColorPalette.Berry, {Color.BlueViolet, Color.MediumOrchid, Color.RoyalBlue, Color.MediumVioletRed, Color.Blue, Color.DarkViolet}},
            {ChartColorPalette.EarthTones, {Color.Sienna, Color.OliveDrab, Color.Peru, Color.DarkKhaki, Color.SaddleBrown, Color.DarkGoldenrod}},
            {ChartColorPalette.Fire, {Color.Gold, Color.Orange, Color.OrangeRed, Color.Red, Color.DarkOrange, Color.Firebrick}},
            {ChartColorPalette.Grayscale, {Color.FromArgb(200, 200, 200), Color.FromArgb(170, 170, 170), Color.FromArgb(140, 140, 140),
                                           Color.FromArgb(110, 110, 110), Color.FromArgb(80, 80, 80), Color.FromArgb(50, 50, 50)}},
            {ChartColorPalette.Pastel, {Color.SkyBlue, Color.LightGreen, Color.LightPink, Color.Khaki, Color.Plum, Color.PaleTurquoise}}}

        Private ReadOnly _chartAreas As New ChartNamedElementCollection(Of ChartArea)
        Private ReadOnly _series As New ChartNamedElementCollection(Of Series)
        Private ReadOnly _legends As New ChartNamedElementCollection(Of Legend)
        Private ReadOnly _titles As New TitleCollection
        Private ReadOnly _borderSkin As New BorderSkin

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw, True)
            Printing = New PrintingManager(Me)
        End Sub

        ' Anything reached through these may change what is drawn, so reaching it asks for a repaint.
        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
            Get
                Invalidate()
                Return _chartAreas
            End Get
        End Property

        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
            Get
                Invalidate()
                Return _series
            End Get
        End Property

        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
            Get
                Invalidate()
                Return _legends
            End Get
        End Property

        Public ReadOnly Property Titles As TitleCollection
            Get
                Invalidate()
                Return _titles
            End Get
        End Property

        Public ReadOnly Property BorderSkin As BorderSkin
            Get
                Invalidate()
                Return _borderSkin
            End Get
        End Property

        Public ReadOnly Property Printing As PrintingManager

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub SaveImage(fileName As String, format As ChartImageFormat)
            ' GDI+ has no encoder for Emf, and Image.Save then falls back to PNG. So choosing Emf
            ' writes a raster PNG file here, while the library's chart writes a metafile.
            Dim formats = {ImageFormat.Bmp, ImageFormat.Jpeg, ImageFormat.Emf, ImageFormat.Gif, ImageFormat.Png, ImageFormat.Tiff}
            Using image = ToBitmap()
                image.Save(fileName, formats(format))
            End Using
        End Sub

        Public Sub SaveImage(stream As IO.Stream, format As ImageFormat)
            Using image = ToBitmap()
                image.Save(stream, format)
            End Using
        End Sub

        Private Function ToBitmap() As Bitmap
            Dim image As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1))
            Using g = Graphics.FromImage(image)
                Draw(g, New Rectangle(0, 0, image.Width, image.Height))
            End Using
            Return image
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        ''' <summary>Colour of a point: its series' palette by point, else the default palette by series (by point for a pie).</summary>
        Private Function PointColor(s As Series, seriesIndex As Integer, pointIndex As Integer, isPie As Boolean) As Color
            If s.Palette <> ChartColorPalette.None Then
                Dim own = Palettes(s.Palette)
                Return own(pointIndex Mod own.Length)
            End If
            Dim standard = Palettes(ChartColorPalette.BrightPastel)
            Return standard(If(isPie, pointIndex, seriesIndex) Mod standard.Length)
        End Function

        Private Function ValueText(v As Double) As String
            Return v.ToString("0.##")
        End Function

        Private Sub DrawLabel(g As Graphics, s As Series, text As String, center As PointF)
            Dim size = g.MeasureString(text, Font)
            Dim box As New RectangleF(center.X - size.Width / 2, center.Y - size.Height / 2, size.Width, size.Height)
            If s.LabelBackColor <> Color.Empty Then
                Using b As New SolidBrush(s.LabelBackColor)
                    g.FillRectangle(b, box)
                End Using
            End If
            Using b As New SolidBrush(ForeColor)
                g.DrawString(text, Font, b, box.Location)
            End Using
        End Sub

        Friend Sub Draw(g As Graphics, bounds As Rectangle)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, bounds)
            End Using
            Dim area = bounds
            If _borderSkin.SkinStyle <> BorderSkinStyle.None Then
                Using p As New Pen(_borderSkin.BackColor, 6)
                    g.DrawRectangle(p, Rectangle.Inflate(bounds, -3, -3))
                End Using
                area.Inflate(-8, -8)
            End If

            For Each t In _titles
                Dim h = CInt(Math.Ceiling(g.MeasureString(t.Text, t.Font, area.Width).Height))
                Using b As New SolidBrush(t.ForeColor), f As New StringFormat With {.Alignment = StringAlignment.Center}
                    g.DrawString(t.Text, t.Font, b, New RectangleF(area.X, area.Y, area.Width, h), f)
                End Using
                area.Y += h + 2 : area.Height -= h + 2
            Next

            Dim inLegend = _series.Where(Function(s) s.IsVisibleInLegend).ToList()
            If _legends.Any(Function(l) l.Enabled) AndAlso inLegend.Count > 0 Then
                Dim w = inLegend.Max(Function(s) CInt(g.MeasureString(s.Name, Font).Width)) + 20
                Dim y = area.Y + 4
                For Each s In inLegend
                    Using b As New SolidBrush(PointColor(s, _series.IndexOf(s), 0, False)), tb As New SolidBrush(ForeColor)
                        g.FillRectangle(b, area.Right - w, y + 2, 10, 10)
                        g.DrawString(s.Name, Font, tb, area.Right - w + 14, y)
                    End Using
                    y += Font.Height + 2
                Next
                area.Width -= w + 4
            End If

            ' Only the first chart area's settings are used, and nothing is drawn there when fewer
            ' than 20 pixels remain after titles, border and legend. Every series shares that one
            ' plot.
            If _chartAreas.Count = 0 OrElse area.Width < 20 OrElse area.Height < 20 Then Return
            Dim plot = Rectangle.Inflate(area, -4, -4)
            If _chartAreas(0).BackColor <> Color.Empty Then
                Using b As New SolidBrush(_chartAreas(0).BackColor)
                    g.FillRectangle(b, plot)
                End Using
            End If
            If _series.Count = 0 Then Return

            If _series(0).ChartType = SeriesChartType.Pie OrElse _series(0).ChartType = SeriesChartType.Doughnut Then
                DrawPie(g, plot, _series(0))
            Else
                DrawAxes(g, plot)
            End If
        End Sub

        Private Sub DrawPie(g As Graphics, plot As Rectangle, s As Series)
            Dim values = s.Points.Select(Function(p) Math.Abs(p.YValues(0))).ToList()
            Dim total = values.Sum()
            If total = 0 Then Return
            Dim d = Math.Min(plot.Width, plot.Height) - 10
            Dim circle As New Rectangle(plot.X + (plot.Width - d) \ 2, plot.Y + (plot.Height - d) \ 2, d, d)
            Dim angle As Single = -90
            For i = 0 To values.Count - 1
                Dim sweep = CSng(values(i) / total * 360)
                Using b As New SolidBrush(PointColor(s, 0, i, True))
                    g.FillPie(b, circle, angle, sweep)
                End Using
                g.DrawPie(Pens.White, circle, angle, sweep)
                angle += sweep
            Next
            If s.ChartType = SeriesChartType.Doughnut Then
                Dim hole = Rectangle.Inflate(circle, -d \ 4, -d \ 4)
                Using b As New SolidBrush(If(_chartAreas(0).BackColor <> Color.Empty, _chartAreas(0).BackColor, BackColor))
                    g.FillEllipse(b, hole)
                End Using
            End If
            angle = -90
            For i = 0 To values.Count - 1
                Dim sweep = CSng(values(i) / total * 360)
                Dim middle = (angle + sweep / 2) * Math.PI / 180
                Dim r = d * 0.35
                Dim text = s.Points(i).AxisLabel
                If s.IsValueShownAsLabel Then text = (text & " " & ValueText(s.Points(i).YValues(0))).Trim()
                If text <> "" Then
                    DrawLabel(g, s, text, New PointF(CSng(circle.X + d / 2 + r * Math.Cos(middle)), CSng(circle.Y + d / 2 + r * Math.Sin(middle))))
                End If
                angle += sweep
            Next
        End Sub

        Private Sub DrawAxes(g As Graphics, area As Rectangle)
            Dim all = _series.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).ToList()
            Dim count = _series.Max(Function(s) s.Points.Count)
            Dim minY = Math.Min(0, If(all.Count > 0, all.Min(), 0))
            Dim maxY = Math.Max(0, If(all.Count > 0, all.Max(), 0))
            If maxY = minY Then maxY = minY + 1

            Dim labelWidth = CInt({minY, maxY}.Max(Function(v) g.MeasureString(ValueText(v), Font).Width)) + 6
            Dim plot As New Rectangle(area.X + labelWidth, area.Y + Font.Height, area.Width - labelWidth - 4, area.Height - 2 * Font.Height - 8)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            Dim yOf = Function(v As Double) CSng(plot.Bottom - (v - minY) / (maxY - minY) * plot.Height)

            Using grid As New Pen(Color.LightGray), tb As New SolidBrush(ForeColor)
                For k = 0 To 4
                    Dim v = minY + (maxY - minY) * k / 4
                    Dim y = yOf(v)
                    g.DrawLine(grid, plot.X, y, plot.Right, y)
                    Dim text = ValueText(v)
                    g.DrawString(text, Font, tb, plot.X - g.MeasureString(text, Font).Width - 2, y - Font.Height / 2)
                Next
            End Using
            g.DrawLine(Pens.Black, plot.X, plot.Y, plot.X, plot.Bottom)
            g.DrawLine(Pens.Black, plot.X, yOf(0), plot.Right, yOf(0))
            If count = 0 Then Return

            Dim slot = plot.Width / count
            Dim interval = CInt(Math.Max(1, _chartAreas(0).AxisX.Interval))
            Using tb As New SolidBrush(ForeColor), f As New StringFormat With {.Alignment = StringAlignment.Center}
                For i = 0 To count - 1 Step interval
                    Dim index = i
                    Dim label = _series.Where(Function(s) s.Points.Count > index).Select(Function(s) s.Points(index).AxisLabel).FirstOrDefault(Function(a) a <> "")
                    If label Is Nothing Then label = (i + 1).ToString()
                    g.DrawString(label, Font, tb, New RectangleF(CSng(plot.X + i * slot), plot.Bottom + 4, CSng(slot * interval), Font.Height * 2), f)
                Next
            End Using

            Dim columns = _series.Where(Function(s) s.ChartType <> SeriesChartType.Line AndAlso s.ChartType <> SeriesChartType.Spline AndAlso
                                                    s.ChartType <> SeriesChartType.StepLine).ToList()
            For si = 0 To _series.Count - 1
                Dim s = _series(si)
                Dim column = columns.IndexOf(s)
                Dim centers As New List(Of PointF)
                For i = 0 To s.Points.Count - 1
                    Dim v = s.Points(i).YValues(0)
                    Dim top = yOf(v)
                    Dim x As Single
                    If column >= 0 Then
                        Dim barWidth = CSng(slot * 0.7 / columns.Count)
                        x = CSng(plot.X + i * slot + slot * 0.15 + column * barWidth)
                        Using b As New SolidBrush(PointColor(s, si, i, False))
                            g.FillRectangle(b, x, Math.Min(top, yOf(0)), barWidth, Math.Abs(yOf(0) - top))
                        End Using
                        x += barWidth / 2
                    Else
                        x = CSng(plot.X + (i + 0.5) * slot)
                    End If
                    centers.Add(New PointF(x, top))
                Next
                If column < 0 AndAlso centers.Count > 1 Then
                    Using p As New Pen(PointColor(s, si, 0, False), Math.Max(1, s.BorderWidth))
                        Select Case s.ChartType
                            Case SeriesChartType.Spline : g.DrawCurve(p, centers.ToArray(), 0.5F)
                            Case SeriesChartType.StepLine
                                For i = 1 To centers.Count - 1
                                    g.DrawLine(p, centers(i - 1), New PointF(centers(i).X, centers(i - 1).Y))
                                    g.DrawLine(p, New PointF(centers(i).X, centers(i - 1).Y), centers(i))
                                Next
                            Case Else : g.DrawLines(p, centers.ToArray())
                        End Select
                    End Using
                End If
                If s.IsValueShownAsLabel Then
                    For i = 0 To centers.Count - 1
                        DrawLabel(g, s, ValueText(s.Points(i).YValues(0)), New PointF(centers(i).X, centers(i).Y - Font.Height * 0.7F))
                    Next
                End If
            Next
        End Sub
    End Class

End Namespace
