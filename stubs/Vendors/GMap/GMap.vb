' Stand-in for the GMap.NET map control (GMap.NET, .MapProviders, .WindowsForms, .Markers, .ToolTips): only the
' members the program calls. A plain control that keeps overlays and markers, projects them with the
' Web-Mercator projection at its zoom and centre, draws them on a blank background with a lat/long grid
' (no map tiles are fetched), zooms and drags with the mouse and raises the marker enter/leave/click events.
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D

Namespace GMap.NET

    Public Structure PointLatLng
        Public Sub New(ByVal lat As Double, ByVal lng As Double)
            Me.Lat = lat
            Me.Lng = lng
        End Sub
        Public Property Lat As Double
        Public Property Lng As Double
        Public Overrides Function ToString() As String
            Return "{Lat=" & Lat.ToString(Globalization.CultureInfo.InvariantCulture) & ", Lng=" & Lng.ToString(Globalization.CultureInfo.InvariantCulture) & "}"
        End Function
    End Structure

    ''' <summary>A lat/long rectangle given by its top-left corner and its size in degrees.</summary>
    Public Structure RectLatLng
        Public Sub New(ByVal lat As Double, ByVal lng As Double, ByVal widthLng As Double, ByVal heightLat As Double)
            Me.Lat = lat
            Me.Lng = lng
            Me.WidthLng = widthLng
            Me.HeightLat = heightLat
        End Sub
        Public Shared Function FromLTRB(ByVal leftLng As Double, ByVal topLat As Double, ByVal rightLng As Double, ByVal bottomLat As Double) As RectLatLng
            Return New RectLatLng(topLat, leftLng, rightLng - leftLng, topLat - bottomLat)
        End Function
        Public Property Lat As Double
        Public Property Lng As Double
        Public Property WidthLng As Double
        Public Property HeightLat As Double
        Public ReadOnly Property Top As Double
            Get
                Return Lat
            End Get
        End Property
        Public ReadOnly Property Bottom As Double
            Get
                Return Lat - HeightLat
            End Get
        End Property
        Public ReadOnly Property Left As Double
            Get
                Return Lng
            End Get
        End Property
        Public ReadOnly Property Right As Double
            Get
                Return Lng + WidthLng
            End Get
        End Property
        Public ReadOnly Property LocationMiddle As PointLatLng
            Get
                Return New PointLatLng(Lat - HeightLat / 2, Lng + WidthLng / 2)
            End Get
        End Property
    End Structure

    Public Enum GMapType
        None = 0
        OpenStreetMap = 1
    End Enum

    Public Enum MouseWheelZoomType
        MousePositionAndCenter = 0
        MousePositionWithoutCenter = 1
        ViewCenter = 2
    End Enum

End Namespace

Namespace GMap.NET.MapProviders

    ''' <summary>A map source by name; the stand-in fetches no tiles, it only names the source on the map.</summary>
    Public Class GMapProvider
        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String
        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    Public NotInheritable Class GMapProviders
        Private Sub New()
        End Sub
        Public Shared ReadOnly Property GoogleMap As New GMapProvider("GoogleMap")
        Public Shared ReadOnly Property GoogleHybridMap As New GMapProvider("GoogleHybridMap")
        Public Shared ReadOnly Property BingHybridMap As New GMapProvider("BingHybridMap")
    End Class

End Namespace

Namespace GMap.NET.WindowsForms

    Public Enum HelperLineOptions
        DontShow = 0
        ShowAlways = 1
        ShowOnModifierKey = 2
    End Enum

    Public Enum MarkerTooltipMode
        OnMouseOver = 0
        Never = 1
        Always = 2
    End Enum

    Public Enum ScaleModes
        [Integer] = 0
        Fractional = 1
    End Enum

    Public Delegate Sub MarkerEnter(ByVal item As GMapMarker)
    Public Delegate Sub MarkerLeave(ByVal item As GMapMarker)
    Public Delegate Sub MarkerClick(ByVal item As GMapMarker, ByVal e As MouseEventArgs)

    ''' <summary>A point on the map; drawn as a filled circle of its colour and size.</summary>
    Public Class GMapMarker
        Public Sub New(ByVal position As PointLatLng)
            Me.Position = position
        End Sub
        Public Property Position As PointLatLng
        ''' <summary>Any object; the program keeps a DataRow here and reads it back as item.Tag("column").</summary>
        Public Property Tag As Object
        ''' <summary>
        ''' This stub keeps the ToolTip object but never draws through it. The control paints its
        ''' own grey-bordered box from ToolTipText. GMap.NET renders a marker's tooltip through this
        ''' object and skips the marker's tooltip when it is null.
        ''' </summary>
        Public Property ToolTip As ToolTips.GMapToolTip
        Public Property ToolTipText As String = ""
        Public Property ToolTipMode As MarkerTooltipMode = MarkerTooltipMode.OnMouseOver
        Public Property IsVisible As Boolean = True
        Public Property Size As New Size(12, 12)
        Public Property FillColor As Color = Color.Red
        Public ReadOnly Property IsMouseOver As Boolean
            Get
                Return Overlay IsNot Nothing AndAlso Overlay.Control IsNot Nothing AndAlso Overlay.Control.HoveredMarker Is Me
            End Get
        End Property
        Public Property Overlay As GMapOverlay
        ''' <summary>Where the marker's centre lies in the control, in pixels.</summary>
        Public Property LocalPosition As Point

        Friend ReadOnly Property LocalArea As Rectangle
            Get
                Return New Rectangle(LocalPosition.X - Size.Width \ 2, LocalPosition.Y - Size.Height \ 2, Size.Width, Size.Height)
            End Get
        End Property

        ''' <summary>
        ''' In GMap.NET, GMapMarker is abstract and its OnRender draws nothing, leaving drawing to
        ''' subclasses. In this stub the base marker can be created directly, and it paints a filled
        ''' circle with a black outline at LocalArea.
        ''' </summary>
        Public Overridable Sub OnRender(ByVal g As Graphics)
            Dim area As Rectangle = LocalArea
            Using fill As New SolidBrush(FillColor)
                g.FillEllipse(fill, area)
            End Using
            g.DrawEllipse(Pens.Black, area)
        End Sub
    End Class

    Public Class GMapMarkerCollection
        Inherits Collection(Of GMapMarker)
        Private ReadOnly _overlay As GMapOverlay
        Friend Sub New(ByVal overlay As GMapOverlay)
            _overlay = overlay
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GMapMarker)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then item.Overlay = _overlay
            _overlay.Refresh()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _overlay.Refresh()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _overlay.Refresh()
        End Sub
    End Class

    Public Class GMapOverlay
        Public Sub New()
            Me.New("")
        End Sub
        Public Sub New(ByVal id As String)
            Me.Id = id
            Markers = New GMapMarkerCollection(Me)
        End Sub
        Public Property Id As String
        Public ReadOnly Property Markers As GMapMarkerCollection
        Public Property IsVisible As Boolean = True
        Public Property Control As GMapControl
        Friend Sub Refresh()
            If Control IsNot Nothing Then Control.Invalidate()
        End Sub
    End Class

    Public Class GMapOverlayCollection
        Inherits Collection(Of GMapOverlay)
        Private ReadOnly _control As GMapControl
        Friend Sub New(ByVal control As GMapControl)
            _control = control
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GMapOverlay)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then item.Control = _control
            _control.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _control.Invalidate()
        End Sub
    End Class

    Public Class GMapControl
        Inherits UserControl

        Private Const TileSize As Double = 256
        ''' <summary>Pixels kept free around the markers when zooming to fit.</summary>
        Private Const FitMargin As Integer = 40
        Private _zoom As Double
        Private _position As New PointLatLng(51.0, 10.0)
        Private _dragStart As Point?
        Private _hovered As GMapMarker

        Public Event OnMarkerEnter As MarkerEnter
        Public Event OnMarkerLeave As MarkerLeave
        Public Event OnMarkerClick As MarkerClick

        Public Sub New()
            Overlays = New GMapOverlayCollection(Me)
            DoubleBuffered = True
            BackColor = Color.FromArgb(230, 236, 242)
        End Sub

        Public ReadOnly Property Overlays As GMapOverlayCollection
        Public Property MapProvider As MapProviders.GMapProvider = MapProviders.GMapProviders.GoogleMap
        Public Property MinZoom As Integer = 0
        Public Property MaxZoom As Integer = 24
        Public Property MarkersEnabled As Boolean = True
        Public Property CanDragMap As Boolean = True
        Public Property MouseWheelZoomEnabled As Boolean = True
        Public Property MouseWheelZoomType As MouseWheelZoomType = MouseWheelZoomType.MousePositionAndCenter
        Public Property ScaleMode As ScaleModes = ScaleModes.Integer

        ' Render settings of the tiled map (kept as set; the stand-in draws no tiles).
        Public Property Bearing As Single
        Public Property EmptyTileColor As Color = Color.Navy
        Public Property GrayScaleMode As Boolean
        Public Property NegativeMode As Boolean
        Public Property HelperLineOption As HelperLineOptions
        Public Property LevelsKeepInMemory As Integer
        Public Property MapType As GMapType
        Public Property MapServiceURL As String
        Public Property PolygonsEnabled As Boolean = True
        Public Property RoutesEnabled As Boolean = True
        Public Property RetryLoadTile As Integer
        Public Property SelectedAreaFillColor As Color
        Public Property SetMouseCursor As Boolean
        Public Property ShowTileGridLines As Boolean

        ''' <summary>Zoom level (tile pyramid level); kept within MinZoom..MaxZoom, whole numbers in ScaleModes.Integer.</summary>
        Public Property Zoom As Double
            Get
                Return _zoom
            End Get
            Set(value As Double)
                If ScaleMode = ScaleModes.Integer Then value = System.Math.Round(value)
                _zoom = System.Math.Max(MinZoom, System.Math.Min(MaxZoom, value))
                Invalidate()
            End Set
        End Property

        ''' <summary>The point shown in the middle of the control.</summary>
        Public Property Position As PointLatLng
            Get
                Return _position
            End Get
            Set(value As PointLatLng)
                _position = value
                Invalidate()
            End Set
        End Property

        Friend ReadOnly Property HoveredMarker As GMapMarker
            Get
                Return _hovered
            End Get
        End Property

        ''' <summary>The rectangle around every marker of the overlay with that id (all overlays for Nothing); Nothing without markers.</summary>
        Public Function GetRectOfAllMarkers(ByVal overlayId As String) As RectLatLng?
            Dim points = AllMarkers().Where(Function(m) overlayId Is Nothing OrElse m.Overlay.Id = overlayId).Select(Function(m) m.Position).ToList()
            If points.Count = 0 Then Return Nothing
            Return RectLatLng.FromLTRB(points.Min(Function(p) p.Lng), points.Max(Function(p) p.Lat), points.Max(Function(p) p.Lng), points.Min(Function(p) p.Lat))
        End Function

        ''' <summary>Centres the rectangle and takes the largest zoom at which all of it fits in the control.</summary>
        Public Function SetZoomToFitRect(ByVal rect As RectLatLng) As Boolean
            Dim fit As Integer = MinZoom
            For level As Integer = MaxZoom To MinZoom Step -1
                Dim topLeft As PointF = WorldPixel(New PointLatLng(rect.Top, rect.Left), level)
                Dim bottomRight As PointF = WorldPixel(New PointLatLng(rect.Bottom, rect.Right), level)
                If bottomRight.X - topLeft.X <= ClientSize.Width - FitMargin AndAlso bottomRight.Y - topLeft.Y <= ClientSize.Height - FitMargin Then fit = level : Exit For
            Next
            Position = rect.LocationMiddle
            Zoom = fit
            ' This stub always returns True, even when nothing fits and the zoom falls back to
            ' MinZoom. GMap.NET returns False when it finds no zoom that fits the rectangle.
            Return True
        End Function

        ''' <summary>The lat/long shown at a pixel of the control.</summary>
        Friend Function FromLocalToLatLng(ByVal x As Integer, ByVal y As Integer) As PointLatLng
            Dim center As PointF = WorldPixel(_position, _zoom)
            Return FromWorldPixel(center.X + x - ClientSize.Width / 2.0, center.Y + y - ClientSize.Height / 2.0, _zoom)
        End Function

        ''' <summary>The pixel of the control where a lat/long is shown.</summary>
        Friend Function FromLatLngToLocal(ByVal point As PointLatLng) As Point
            Dim center As PointF = WorldPixel(_position, _zoom)
            Dim p As PointF = WorldPixel(point, _zoom)
            Return New Point(CInt(System.Math.Round(p.X - center.X + ClientSize.Width / 2.0)), CInt(System.Math.Round(p.Y - center.Y + ClientSize.Height / 2.0)))
        End Function

        ' Web-Mercator: the world is a square of 256 * 2^zoom pixels.
        Private Shared Function WorldPixel(ByVal point As PointLatLng, ByVal level As Double) As PointF
            Dim size As Double = TileSize * System.Math.Pow(2, level)
            Dim lat As Double = System.Math.Max(-85.05112878, System.Math.Min(85.05112878, point.Lat))
            Dim sinLat As Double = System.Math.Sin(lat * System.Math.PI / 180)
            Dim x As Double = (point.Lng + 180) / 360 * size
            Dim y As Double = (0.5 - System.Math.Log((1 + sinLat) / (1 - sinLat)) / (4 * System.Math.PI)) * size
            Return New PointF(CSng(x), CSng(y))
        End Function

        Private Shared Function FromWorldPixel(ByVal x As Double, ByVal y As Double, ByVal level As Double) As PointLatLng
            Dim size As Double = TileSize * System.Math.Pow(2, level)
            Dim lng As Double = x / size * 360 - 180
            Dim n As Double = System.Math.PI - 2 * System.Math.PI * y / size
            Dim lat As Double = 180 / System.Math.PI * System.Math.Atan(System.Math.Sinh(n))
            Return New PointLatLng(lat, lng)
        End Function

        Private Function AllMarkers() As IEnumerable(Of GMapMarker)
            Return Overlays.Where(Function(o) o IsNot Nothing AndAlso o.IsVisible).SelectMany(Function(o) o.Markers).Where(Function(m) m IsNot Nothing AndAlso m.IsVisible)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            DrawGrid(g)
            If MarkersEnabled Then
                For Each marker In AllMarkers()
                    marker.LocalPosition = FromLatLngToLocal(marker.Position)
                    marker.OnRender(g)
                Next
                For Each marker In AllMarkers()
                    If marker.ToolTipText <> "" AndAlso (marker.ToolTipMode = MarkerTooltipMode.Always OrElse (marker.ToolTipMode = MarkerTooltipMode.OnMouseOver AndAlso marker Is _hovered)) Then
                        DrawToolTip(g, marker)
                    End If
                Next
            End If
            Dim caption As String = If(MapProvider IsNot Nothing, MapProvider.Name, "") & "  zoom " & _zoom.ToString() & "  " & _position.ToString()
            g.DrawString(caption, Font, Brushes.DimGray, 4, ClientSize.Height - Font.Height - 4)
        End Sub

        ''' <summary>Lines of equal latitude and longitude, about every 80 pixels.</summary>
        Private Sub DrawGrid(ByVal g As Graphics)
            Dim degreesPerPixel As Double = 360 / (TileSize * System.Math.Pow(2, _zoom))
            Dim steps As Double() = {0.001, 0.002, 0.005, 0.01, 0.02, 0.05, 0.1, 0.2, 0.5, 1, 2, 5, 10, 20, 30}
            Dim stepDegrees As Double = steps.FirstOrDefault(Function(s) s / degreesPerPixel >= 80)
            If stepDegrees = 0 Then stepDegrees = 30
            Dim topLeft As PointLatLng = FromLocalToLatLng(0, 0)
            Dim bottomRight As PointLatLng = FromLocalToLatLng(ClientSize.Width, ClientSize.Height)
            Using pen As New Pen(Color.FromArgb(200, 208, 216))
                Dim lng As Double = System.Math.Ceiling(System.Math.Max(-180, topLeft.Lng) / stepDegrees) * stepDegrees
                While lng <= System.Math.Min(180, bottomRight.Lng)
                    Dim x As Integer = FromLatLngToLocal(New PointLatLng(0, lng)).X
                    g.DrawLine(pen, x, 0, x, ClientSize.Height)
                    lng += stepDegrees
                End While
                Dim lat As Double = System.Math.Ceiling(System.Math.Max(-85, bottomRight.Lat) / stepDegrees) * stepDegrees
                While lat <= System.Math.Min(85, topLeft.Lat)
                    Dim y As Integer = FromLatLngToLocal(New PointLatLng(lat, _position.Lng)).Y
                    g.DrawLine(pen, 0, y, ClientSize.Width, y)
                    lat += stepDegrees
                End While
            End Using
        End Sub

        Private Sub DrawToolTip(ByVal g As Graphics, ByVal marker As GMapMarker)
            Dim size As SizeF = g.MeasureString(marker.ToolTipText, Font)
            Dim box As New RectangleF(marker.LocalPosition.X + 10, marker.LocalPosition.Y - size.Height - 10, size.Width + 8, size.Height + 6)
            g.FillRectangle(Brushes.WhiteSmoke, box)
            g.DrawRectangle(Pens.Gray, box.X, box.Y, box.Width, box.Height)
            g.DrawString(marker.ToolTipText, Font, Brushes.Black, box.X + 4, box.Y + 3)
        End Sub

        Private Function MarkerAt(ByVal location As Point) As GMapMarker
            If Not MarkersEnabled Then Return Nothing
            Dim found As GMapMarker = Nothing
            For Each marker In AllMarkers()
                marker.LocalPosition = FromLatLngToLocal(marker.Position)
                If marker.LocalArea.Contains(location) Then found = marker
            Next
            Return found
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If CanDragMap AndAlso e.Button = MouseButtons.Left Then _dragStart = e.Location
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _dragStart = Nothing
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _dragStart.HasValue Then
                Dim start As Point = _dragStart.Value
                Position = FromLocalToLatLng(ClientSize.Width \ 2 - (e.X - start.X), ClientSize.Height \ 2 - (e.Y - start.Y))
                _dragStart = e.Location
                Return
            End If
            Dim over As GMapMarker = MarkerAt(e.Location)
            If over IsNot _hovered Then
                Dim left As GMapMarker = _hovered
                _hovered = over
                If left IsNot Nothing Then RaiseEvent OnMarkerLeave(left)
                If over IsNot Nothing Then RaiseEvent OnMarkerEnter(over)
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            If _hovered IsNot Nothing Then
                Dim left As GMapMarker = _hovered
                _hovered = Nothing
                RaiseEvent OnMarkerLeave(left)
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim marker As GMapMarker = MarkerAt(e.Location)
            If marker IsNot Nothing Then RaiseEvent OnMarkerClick(marker, e)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Not MouseWheelZoomEnabled OrElse e.Delta = 0 Then Return
            Dim anchor As PointLatLng = FromLocalToLatLng(e.X, e.Y)
            Zoom += If(e.Delta > 0, 1, -1)
            Select Case MouseWheelZoomType
                Case MouseWheelZoomType.MousePositionAndCenter
                    Position = anchor
                Case MouseWheelZoomType.MousePositionWithoutCenter
                    ' Keep the point under the mouse where it is.
                    Dim now As PointLatLng = FromLocalToLatLng(e.X, e.Y)
                    Position = New PointLatLng(_position.Lat + anchor.Lat - now.Lat, _position.Lng + anchor.Lng - now.Lng)
            End Select
        End Sub
    End Class

End Namespace

Namespace GMap.NET.WindowsForms.Markers

    Public Enum GMarkerGoogleType
        none = 0
        green
        red_dot
        purple_dot
        orange_small
        black_small
        white_small
        red_small
    End Enum

    ''' <summary>A marker whose colour and size follow its type ("_small" ones are smaller).</summary>
    Public Class GMarkerGoogle
        Inherits GMapMarker

        Public Sub New(ByVal position As PointLatLng, ByVal type As GMarkerGoogleType)
            MyBase.New(position)
            Me.Type = type
            Dim name As String = type.ToString()
            ' GMap.NET's GMarkerGoogle draws a pin bitmap chosen by its type. This stub draws a
            ' circle instead: 9 pixels for "_small" types and 14 otherwise, with a colour taken
            ' from the start of the type name (red when none matches, as for none and red_dot).
            Size = If(name.EndsWith("_small"), New Size(9, 9), New Size(14, 14))
            Select Case True
                Case name.StartsWith("green") : FillColor = Color.LimeGreen
                Case name.StartsWith("purple") : FillColor = Color.MediumPurple
                Case name.StartsWith("orange") : FillColor = Color.Orange
                Case name.StartsWith("white") : FillColor = Color.White
                Case name.StartsWith("black") : FillColor = Color.Black
                Case Else : FillColor = Color.Red
            End Select
        End Sub

        Public ReadOnly Property Type As GMarkerGoogleType
    End Class

End Namespace

Namespace GMap.NET.WindowsForms.ToolTips

    Public Class GMapToolTip
        ''' <summary>
        ''' This stub's tooltip only records its marker and has no drawing code. GMapMarker.ToolTip
        ''' is not read when the control paints tooltips.
        ''' </summary>
        Public Sub New(ByVal marker As GMapMarker)
            Me.Marker = marker
        End Sub
        Public ReadOnly Property Marker As GMapMarker
    End Class

    Public Class GMapRoundedToolTip
        Inherits GMapToolTip
        Public Sub New(ByVal marker As GMapMarker)
            MyBase.New(marker)
        End Sub
    End Class

End Namespace
