' Draws a rotated wireframe of the hull lines onto a Graphics surface. Both public entry points
' pass their arguments to private drawing routines. Each routine scales every stored hull point,
' rotates it through RotatePoint using matrix RM, and joins consecutive points of each line with
' short segments in the X–Z plane. The fields RotPoint and obj hold the latest transformed point
' and Math instance between steps.
Namespace AIS
Public Class Hull_Line
    Dim RotPoint As TDPoint
    Dim obj
    ''' <summary>
    ''' Despite sharing the class name, this is an ordinary Sub and not a constructor, so callers
    ''' must invoke it explicitly; it runs only the LineSt pass.
    ''' </summary>
    Sub Hull_Line(ByVal g, ByVal p, ByVal Collormax, ByVal Collormin, ByVal No_Section, ByVal No_Lines, ByVal No_Point, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)

        LineSt(g, p, Collormax, Collormin, No_Section, No_Lines, No_Point, XRotate, YRotate, ZRotate, XYZskala, GridZoom, N)
    End Sub
    ''' <summary>
    ''' Runs both drawing routines in turn on the same Graphics object with identical arguments.
    ''' </summary>
    Sub Hull_Model(ByVal g, ByVal p, ByVal Collormax, ByVal Collormin, ByVal No_Section, ByVal No_Lines, ByVal No_Point, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)
        LineSt(g, p, Collormax, Collormin, No_Section, No_Lines, No_Point, XRotate, YRotate, ZRotate, XYZskala, GridZoom, N)
        LinePt(g, p, Collormax, Collormin, No_Section, No_Lines, No_Point, XRotate, YRotate, ZRotate, XYZskala, GridZoom, N)
    End Sub
    Private Sub LineSt(ByVal g, ByVal p, ByVal Collormax, ByVal Collormin, ByVal No_Section, ByVal No_Lines, ByVal No_Point, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)
        ' Adds fixed viewing offsets of 50, 35 and 25 degrees plus N to each angle, then converts
        ' to radians; for example XRotate 10 with N 0 gives 60 degrees, about 1.0472 radians.
        XRotate = (50 + XRotate + N) * 3.141592654 / 180
        YRotate = (35 + YRotate + N) * 3.141592654 / 180
        ZRotate = (25 + ZRotate + N) * 3.141592654 / 180

        ' The third dimension has upper bound 40, so every No_Point(J) must be at most 40 or the
        ' indexing below throws IndexOutOfRangeException.
        Dim TJJ(No_Section, No_Lines, 40) As Single
        Dim TJJSkala(No_Section, No_Lines, 40) As Single
        Dim TJJZ(No_Section, No_Lines, 40) As Single
        Dim XYZTJJ(No_Lines, 40) As Single
        Dim RZTJJTemp(No_Lines, 40) As Single
        Dim YZTJJTemp(No_Lines, 40) As Single

        ' The points are those of the type that B_Spline resamples as the hull.
        Dim Hull As Integer = Array.IndexOf(Type_Section, "Hull")

        Dim Pen As Pen
        Pen = New Pen(Color.Yellow, 0.1)

        Dim Titik() As PointF
        Dim pt1, pt2 As PointF
        ' The first pass transforms points 0 through No_Point(J) inclusive, so the drawing pass
        ' can safely read index K+1.
        For I = 0 To No_Section - 1
            For J = 0 To No_Lines - 1
                For K = 0 To No_Point(J)
                    TJJ(I, J, K) = GridZoom * XYZskala * Point1.x(Hull, I, J, K)
                    TJJSkala(I, J, K) = GridZoom * XYZskala * Point1.y(Hull, I, J, K)
                    TJJZ(I, J, K) = GridZoom * XYZskala * Point1.z(Hull, I, J, K)
                    ' A new Math object is created and MatrixBuild is called for every point with
                    ' the same angles; this must happen before RotatePoint reads RM.
                    obj = New Math
                    obj.MatrixBuild(XRotate, YRotate, ZRotate)
                    RotPoint = RotatePoint(TJJ(I, J, K), TJJSkala(I, J, K), TJJZ(I, J, K))

                    TJJ(I, J, K) = RotPoint.X
                    TJJSkala(I, J, K) = RotPoint.Y
                    TJJZ(I, J, K) = RotPoint.Z
                Next
            Next
        Next
        ' The second pass discards the rotated Y and plots X horizontally against Z vertically.
        For I = 0 To No_Section - 1
            For J = 0 To No_Lines - 1
                For K = 0 To No_Point(J) - 1
                    pt1 = New PointF(TJJ(I, J, K), TJJZ(I, J, K))
                    pt2 = New PointF(TJJ(I, J, K + 1), TJJZ(I, J, K + 1))

                    ' A polygon with two vertices outlines as a single segment between
                    ' neighbouring points.
                    Titik = {pt1, pt2}
                    g.DrawPolygon(Pen, Titik)
                Next
            Next
        Next
        ' Only the pen is released here; the Graphics object g remains the caller's.
        Pen.Dispose()
    End Sub
    ''' <summary>
    ''' Repeats the scaling, rotation and X–Z segment drawing done by LineSt.
    ''' </summary>
    Private Sub LinePt(ByVal g, ByVal p, ByVal Collormax, ByVal Collormin, ByVal No_Section, ByVal No_Lines, ByVal No_Point, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)
        XRotate = (50 + XRotate + N) * 3.141592654 / 180
        YRotate = (35 + YRotate + N) * 3.141592654 / 180
        ZRotate = (25 + ZRotate + N) * 3.141592654 / 180

        Dim TJJ(No_Section, No_Lines, 40) As Single
        Dim TJJSkala(No_Section, No_Lines, 40) As Single
        Dim TJJZ(No_Section, No_Lines, 40) As Single
        Dim XYZTJJ(No_Lines, 40) As Single
        Dim RZTJJTemp(No_Lines, 40) As Single
        Dim YZTJJTemp(No_Lines, 40) As Single

        ' The points are those of the type that B_Spline resamples as the hull.
        Dim Hull As Integer = Array.IndexOf(Type_Section, "Hull")

        Dim Pen As Pen
        Pen = New Pen(Color.Yellow, 0.1)
        Dim Titik() As PointF
        Dim pt1, pt2 As PointF
        For I = 0 To No_Section - 1
            For J = 0 To No_Lines - 1
                For K = 0 To No_Point(J)
                    TJJ(I, J, K) = GridZoom * XYZskala * Point1.x(Hull, I, J, K)
                    TJJSkala(I, J, K) = GridZoom * XYZskala * Point1.y(Hull, I, J, K)
                    TJJZ(I, J, K) = GridZoom * XYZskala * Point1.z(Hull, I, J, K)
                    obj = New Math
                    obj.MatrixBuild(XRotate, YRotate, ZRotate)
                    RotPoint = RotatePoint(TJJ(I, J, K), TJJSkala(I, J, K), TJJZ(I, J, K))

                    TJJ(I, J, K) = RotPoint.X
                    TJJSkala(I, J, K) = RotPoint.Y
                    TJJZ(I, J, K) = RotPoint.Z
                Next
            Next
        Next
        For I = 0 To No_Section - 1
            For J = 0 To No_Lines - 1
                For K = 0 To No_Point(J) - 1
                    pt1 = New PointF(TJJ(I, J, K), TJJZ(I, J, K))
                    pt2 = New PointF(TJJ(I, J, K + 1), TJJZ(I, J, K + 1))

                    Titik = {pt1, pt2}
                    g.DrawPolygon(Pen, Titik)
                Next
            Next
        Next
        Pen.Dispose()
    End Sub
    ''' <summary>
    ''' Treats RM as a 3x4 affine transform: each output coordinate is a weighted sum of X, Y and Z
    ''' plus the column-3 translation term; an identity RM with zero translation returns the point
    ''' unchanged.
    ''' </summary>
    Private Function RotatePoint(ByVal X As Double, ByVal Y As Double, ByVal Z As Double) As TDPoint
        RotatePoint.X = X * RM(0, 0) + Y * RM(0, 1) + Z * RM(0, 2) + RM(0, 3)
        RotatePoint.Y = X * RM(1, 0) + Y * RM(1, 1) + Z * RM(1, 2) + RM(1, 3)
        RotatePoint.Z = X * RM(2, 0) + Y * RM(2, 1) + Z * RM(2, 2) + RM(2, 3)
    End Function
End Class
End Namespace
