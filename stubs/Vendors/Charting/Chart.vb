' Stand-in for the WinForms chart control (System.Windows.Forms.DataVisualization.Charting): Mono ships that
' assembly but its chart areas, series and titles throw "not implemented", so the programs reference this one.
' Only the members the program calls (and the ones a designer uses to set a chart up): series of points drawn
' with GDI+ as lines, splines, points, columns, bars or pies in their chart area, with axes, titles and legends.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only six of the library's chart types exist here, with the library's numbers. DrawArea draws
    ''' Point, Column, Bar and Pie each in their own way, and any other type as lines.
    ''' </summary>
    Public Enum SeriesChartType
        Point = 0
        Line = 3
        Spline = 4
        Column = 10
        Bar = 7
        Pie = 17
    End Enum

    Public Enum TextOrientation
        Auto = 0
        Horizontal = 1
        Rotated90 = 2
        Rotated270 = 3
        Stacked = 4
    End Enum

    ''' <summary>Something of a chart that has a name and repaints the chart when it changes.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
        Friend Property Chart As Chart
        Friend Sub Changed()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    ''' <summary>Elements by index or by name; adding one ties it to the chart.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Private ReadOnly _chart As Chart
        Friend Sub New(ByVal chart As Chart)
            _chart = chart
        End Sub
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                Dim found As T = Me.FirstOrDefault(Function(e) String.Equals(e.Name, name, StringComparison.Ordinal))
                If found Is Nothing Then Throw New KeyNotFoundException("No chart element is named '" & name & "'.")
                Return found
            End Get
        End Property
        Public Overloads Function IndexOf(ByVal name As String) As Integer
            For i As Integer = 0 To Count - 1
                If Me(i).Name = name Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            item.Chart = _chart
            _chart.Invalidate()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _chart.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Invalidate()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)
        Friend Sub New(ByVal chart As Chart)
            MyBase.New(chart)
        End Sub
        Public Overloads Function Add(ByVal name As String) As Series
            Dim item As New Series(name)
            Add(item)
            Return item
        End Function
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)
        Friend Sub New(ByVal chart As Chart)
            MyBase.New(chart)
        End Sub
        Public Overloads Function Add(ByVal name As String) As ChartArea
            Dim item As New ChartArea(name)
            Add(item)
            Return item
        End Function
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)
        Friend Sub New(ByVal chart As Chart)
            MyBase.New(chart)
        End Sub
        Public Overloads Function Add(ByVal name As String) As Legend
            Dim item As New Legend(name)
            Add(item)
            Return item
        End Function
    End Class

    Public Class TitleCollection
        Inherits ChartNamedElementCollection(Of Title)
        Friend Sub New(ByVal chart As Chart)
            MyBase.New(chart)
        End Sub
        Public Overloads Function Add(ByVal text As String) As Title
            Dim item As New Title(text)
            Add(item)
            Return item
        End Function
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Private _text As String = ""
        Public Sub New()
        End Sub
        Public Sub New(ByVal text As String)
            _text = text
        End Sub
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Changed()
            End Set
        End Property
        ''' <summary>
        ''' This stub's title font defaults to a bold 11-point sans serif. The library's title
        ''' defaults to a plain 8-point font.
        ''' </summary>
        Public Property Font As New Font(FontFamily.GenericSansSerif, 11.0!, FontStyle.Bold)
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public Property Enabled As Boolean = True
    End Class

    Public Class DataPoint
        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            Me.XValue = xValue
            YValues = New Double() {yValue}
        End Sub
        Public Property XValue As Double
        Public Property YValues As Double()
        Public Property AxisLabel As String = ""
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly _series As Series
        Friend Sub New(ByVal series As Series)
            _series = series
        End Sub
        ''' <summary>Adds a point; a text X becomes the point's label and it is placed at its number (1, 2, ...).</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Dim point As DataPoint
            If TypeOf xValue Is String AndAlso Not IsNumeric(xValue) Then
                point = New DataPoint(Count + 1, CDbl(yValue)) With {.AxisLabel = CStr(xValue)}
            Else
                point = New DataPoint(CDbl(xValue), CDbl(yValue))
            End If
            Add(point)
            Return Count - 1
        End Function
        Public Function AddY(ByVal yValue As Object) As Integer
            Add(New DataPoint(Count + 1, CDbl(yValue)))
            Return Count - 1
        End Function
        ''' <summary>
        ''' Only inserting and clearing points repaint the chart here. Removing or replacing a point
        ''' leaves the old drawing until something else invalidates the chart, whereas in the
        ''' library any change to the points redraws it.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            _series.Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Changed()
        End Sub
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Private _chartType As SeriesChartType = SeriesChartType.Column
        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub
        Public ReadOnly Property Points As DataPointCollection
        Public Property ChartType As SeriesChartType
            Get
                Return _chartType
            End Get
            Set(value As SeriesChartType)
                _chartType = value
                Changed()
            End Set
        End Property
        ''' <summary>The chart area (by name) it is drawn in; empty means the first.</summary>
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public Property Color As Color = Color.Empty
        ''' <summary>
        ''' Defaults to 2 pixels here, while the library's series defaults to a border width of 1.
        ''' </summary>
        Public Property BorderWidth As Integer = 2
        Public Property IsVisibleInLegend As Boolean = True
    End Class

    Public Class Axis
        Private ReadOnly _area As ChartArea
        Friend Sub New(ByVal area As ChartArea)
            _area = area
        End Sub
        Public Property Title As String = ""
        Public Property TitleAlignment As StringAlignment = StringAlignment.Center
        Public Property TextOrientation As TextOrientation = TextOrientation.Auto
        Public Property TitleFont As New Font(FontFamily.GenericSansSerif, 9.0!)
        ''' <summary>Fixed ends of the axis; NaN means from the data.</summary>
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public Sub New()
            AxisX = New Axis(Me)
            AxisY = New Axis(Me)
        End Sub
        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub
        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        ''' <summary>Takes the axes' current limits and draws again.</summary>
        Public Sub RecalculateAxesScale()
            ' This stub only repaints, and the limits are worked out again in DrawArea at the next
            ' paint. The library computes the new scale at once.
            Changed()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.RoyalBlue, Color.OrangeRed, Color.SeaGreen, Color.Goldenrod, Color.MediumOrchid, Color.SteelBlue, Color.Sienna, Color.Teal}

        Public Sub New()
            Series = New SeriesCollection(Me)
            ChartAreas = New ChartAreaCollection(Me)
            Legends = New LegendCollection(Me)
            Titles = New TitleCollection(Me)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property Legends As LegendCollection
        Public ReadOnly Property Titles As TitleCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Private Function SeriesColor(ByVal item As Series) As Color
            If Not item.Color.IsEmpty Then Return item.Color
            Return Palette(System.Math.Max(0, Series.IndexOf(item)) Mod Palette.Length)
        End Function

        Private Function SeriesIn(ByVal area As ChartArea) As List(Of Series)
            Return Series.Where(Function(s) s.ChartArea = area.Name OrElse (ChartAreas.IndexOf(s.ChartArea) < 0 AndAlso ChartAreas.IndexOf(area) = 0)).ToList()
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim bounds As RectangleF = New RectangleF(4, 4, ClientSize.Width - 8, ClientSize.Height - 8)
            For Each item In Titles
                Dim size As SizeF = g.MeasureString(item.Text, item.Font, CInt(bounds.Width))
                g.DrawString(item.Text, item.Font, Brushes.Black, New RectangleF(bounds.X, bounds.Y, bounds.Width, size.Height), New StringFormat With {.Alignment = StringAlignment.Center})
                bounds = New RectangleF(bounds.X, bounds.Y + size.Height + 2, bounds.Width, bounds.Height - size.Height - 2)
            Next
            Dim legendItems As List(Of Series) = Series.Where(Function(s) s.IsVisibleInLegend AndAlso Legends.Any(Function(l) l.Enabled AndAlso (s.Legend = "" OrElse s.Legend = l.Name))).ToList()
            If legendItems.Count > 0 Then
                Dim width As Single = legendItems.Max(Function(s) g.MeasureString(If(s.LegendText <> "", s.LegendText, s.Name), Font).Width) + 24
                Dim y As Single = bounds.Y + 4
                For Each item In legendItems
                    Using fill As New SolidBrush(SeriesColor(item))
                        g.FillRectangle(fill, bounds.Right - width, y + 3, 10, 10)
                    End Using
                    g.DrawString(If(item.LegendText <> "", item.LegendText, item.Name), Font, Brushes.Black, bounds.Right - width + 14, y)
                    y += Font.Height + 4
                Next
                bounds.Width -= width + 4
            End If
            If ChartAreas.Count = 0 OrElse bounds.Width < 40 OrElse bounds.Height < 40 Then Return
            Dim areaHeight As Single = bounds.Height / ChartAreas.Count
            For i As Integer = 0 To ChartAreas.Count - 1
                DrawArea(g, ChartAreas(i), New RectangleF(bounds.X, bounds.Y + i * areaHeight, bounds.Width, areaHeight))
            Next
        End Sub

        Private Sub DrawArea(ByVal g As Graphics, ByVal area As ChartArea, ByVal bounds As RectangleF)
            Dim shown As List(Of Series) = SeriesIn(area)
            Dim pies As List(Of Series) = shown.Where(Function(s) s.ChartType = SeriesChartType.Pie).ToList()
            If pies.Count > 0 Then DrawPie(g, pies(0), bounds) : Return
            Dim points As List(Of DataPoint) = shown.SelectMany(Function(s) s.Points).ToList()
            Dim xMin As Double = area.AxisX.Minimum, xMax As Double = area.AxisX.Maximum
            Dim yMin As Double = area.AxisY.Minimum, yMax As Double = area.AxisY.Maximum
            Dim bars As Boolean = shown.Any(Function(s) s.ChartType = SeriesChartType.Column OrElse s.ChartType = SeriesChartType.Bar)
            If Double.IsNaN(xMin) Then xMin = If(points.Count > 0, points.Min(Function(p) p.XValue), 0) - If(bars, 0.5, 0)
            If Double.IsNaN(xMax) Then xMax = If(points.Count > 0, points.Max(Function(p) p.XValue), 1) + If(bars, 0.5, 0)
            If Double.IsNaN(yMin) Then yMin = System.Math.Min(0, If(points.Count > 0, points.Min(Function(p) p.YValues(0)), 0))
            If Double.IsNaN(yMax) Then yMax = System.Math.Max(0, If(points.Count > 0, points.Max(Function(p) p.YValues(0)), 1))
            If xMax <= xMin Then xMax = xMin + 1
            If yMax <= yMin Then yMax = yMin + 1

            ' Room for the tick labels and the axis titles.
            Dim left As Single = bounds.X + 50 + If(area.AxisY.Title <> "", area.AxisY.TitleFont.Height + 4, 0)
            Dim bottom As Single = bounds.Bottom - 20 - If(area.AxisX.Title <> "", area.AxisX.TitleFont.Height + 4, 0)
            Dim plot As New RectangleF(left, bounds.Y + 8, bounds.Right - left - 10, bottom - bounds.Y - 8)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            Dim toX = Function(x As Double) CSng(plot.X + (x - xMin) / (xMax - xMin) * plot.Width)
            Dim toY = Function(y As Double) CSng(plot.Bottom - (y - yMin) / (yMax - yMin) * plot.Height)

            Using grid As New Pen(Color.Gainsboro)
                For t As Integer = 0 To 5
                    Dim xv As Double = xMin + (xMax - xMin) * t / 5, yv As Double = yMin + (yMax - yMin) * t / 5
                    g.DrawLine(grid, toX(xv), plot.Y, toX(xv), plot.Bottom)
                    g.DrawLine(grid, plot.X, toY(yv), plot.Right, toY(yv))
                    Dim xText As String = xv.ToString("G4"), yText As String = yv.ToString("G4")
                    g.DrawString(xText, Font, Brushes.Black, toX(xv) - g.MeasureString(xText, Font).Width / 2, plot.Bottom + 2)
                    g.DrawString(yText, Font, Brushes.Black, plot.X - g.MeasureString(yText, Font).Width - 2, toY(yv) - Font.Height / 2.0!)
                Next
            End Using
            g.DrawRectangle(Pens.Gray, plot.X, plot.Y, plot.Width, plot.Height)
            DrawAxisTitles(g, area, bounds, plot)

            Dim clip As Region = g.Clip
            g.SetClip(plot)
            Dim barSeries As List(Of Series) = shown.Where(Function(s) s.ChartType = SeriesChartType.Column OrElse s.ChartType = SeriesChartType.Bar).ToList()
            For Each item In shown
                Dim color As Color = SeriesColor(item)
                Dim screen As PointF() = item.Points.Select(Function(p) New PointF(toX(p.XValue), toY(p.YValues(0)))).ToArray()
                Select Case item.ChartType
                    ' Bar is drawn upright, exactly like Column, with each series offset within a
                    ' shared slot. In the library, Bar draws horizontal bars along the Y axis.
                    Case SeriesChartType.Column, SeriesChartType.Bar
                        Dim slot As Single = CSng(plot.Width / System.Math.Max(1, xMax - xMin) * 0.8 / barSeries.Count)
                        Dim offset As Single = slot * (barSeries.IndexOf(item) - barSeries.Count / 2.0!)
                        Using fill As New SolidBrush(color)
                            For Each p In screen
                                Dim zero As Single = toY(System.Math.Max(yMin, 0))
                                g.FillRectangle(fill, p.X + offset, System.Math.Min(p.Y, zero), slot, System.Math.Abs(zero - p.Y))
                            Next
                        End Using
                    Case SeriesChartType.Point
                        Using fill As New SolidBrush(color)
                            For Each p In screen
                                g.FillEllipse(fill, p.X - 3, p.Y - 3, 6, 6)
                            Next
                        End Using
                    Case Else
                        If screen.Length > 1 Then
                            Using pen As New Pen(color, item.BorderWidth)
                                If item.ChartType = SeriesChartType.Spline Then g.DrawCurve(pen, screen) Else g.DrawLines(pen, screen)
                            End Using
                        End If
                End Select
            Next
            g.Clip = clip
        End Sub

        Private Sub DrawAxisTitles(ByVal g As Graphics, ByVal area As ChartArea, ByVal bounds As RectangleF, ByVal plot As RectangleF)
            Dim format As New StringFormat
            If area.AxisX.Title <> "" Then
                format.Alignment = area.AxisX.TitleAlignment
                g.DrawString(area.AxisX.Title, area.AxisX.TitleFont, Brushes.Black, New RectangleF(plot.X, bounds.Bottom - area.AxisX.TitleFont.Height - 2, plot.Width, area.AxisX.TitleFont.Height + 2), format)
            End If
            If area.AxisY.Title <> "" Then
                Dim state = g.Save()
                format.Alignment = area.AxisY.TitleAlignment
                ' Every orientation except Horizontal is drawn rotated here, Stacked included. The
                ' library writes Stacked text letter under letter.
                If area.AxisY.TextOrientation = TextOrientation.Horizontal Then
                    g.DrawString(area.AxisY.Title, area.AxisY.TitleFont, Brushes.Black, bounds.X, plot.Y - 2)
                Else
                    ' Written along the axis, bottom to top (Rotated270, the default) or top to bottom (Rotated90).
                    Dim turn As Single = If(area.AxisY.TextOrientation = TextOrientation.Rotated90, 90.0!, 270.0!)
                    g.TranslateTransform(bounds.X + area.AxisY.TitleFont.Height / 2.0!, plot.Y + plot.Height / 2)
                    g.RotateTransform(turn)
                    g.DrawString(area.AxisY.Title, area.AxisY.TitleFont, Brushes.Black, New RectangleF(-plot.Height / 2, -area.AxisY.TitleFont.Height / 2.0!, plot.Height, area.AxisY.TitleFont.Height + 2), format)
                End If
                g.Restore(state)
            End If
        End Sub

        Private Sub DrawPie(ByVal g As Graphics, ByVal item As Series, ByVal bounds As RectangleF)
            Dim total As Double = item.Points.Sum(Function(p) System.Math.Abs(p.YValues(0)))
            If total = 0 Then Return
            Dim diameter As Single = System.Math.Min(bounds.Width, bounds.Height) - 40
            If diameter < 10 Then Return
            Dim circle As New RectangleF(bounds.X + (bounds.Width - diameter) / 2, bounds.Y + (bounds.Height - diameter) / 2, diameter, diameter)
            Dim start As Single = -90
            For i As Integer = 0 To item.Points.Count - 1
                Dim point As DataPoint = item.Points(i)
                Dim sweep As Single = CSng(System.Math.Abs(point.YValues(0)) / total * 360)
                Using fill As New SolidBrush(Palette(i Mod Palette.Length))
                    g.FillPie(fill, circle.X, circle.Y, circle.Width, circle.Height, start, sweep)
                End Using
                g.DrawPie(Pens.White, circle.X, circle.Y, circle.Width, circle.Height, start, sweep)
                Dim middle As Double = (start + sweep / 2) * System.Math.PI / 180
                Dim label As String = If(point.AxisLabel <> "", point.AxisLabel, point.YValues(0).ToString("G4"))
                g.DrawString(label, Font, Brushes.Black, CSng(circle.X + diameter / 2 + System.Math.Cos(middle) * (diameter / 2 + 12)) - g.MeasureString(label, Font).Width / 2,
                             CSng(circle.Y + diameter / 2 + System.Math.Sin(middle) * (diameter / 2 + 12)) - Font.Height / 2.0!)
                start += sweep
            Next
        End Sub
    End Class

End Namespace
