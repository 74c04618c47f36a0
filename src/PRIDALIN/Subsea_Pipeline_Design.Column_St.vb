' Builds a three-dimensional point model of a pipe and paints it as a rotated, scaled wireframe or
' shaded surface in the Picture_Piping box. coordinate samples three concentric half-rings along
' the pipe length, from the outer diameter, inner diameter and concrete diameter boxes, and stores
' them in Point1; it also sets Ship_Dimensions.LPP to the overall length. The Paint handler
' derives a scale from LPP and the zoom bar, then calls the per-layer drawing routines in an order
' that depends on the rotation bars. Column_St scales, rotates and centres the outer ring, then
' fills or outlines each quad between neighbouring sections and points.
Imports System.Data.OleDb
Imports System.Math
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting
Namespace PRIDALIN
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

    Private Sub coordinate()

        ' Fills one ring per first index: 0 from d (outer diameter box), 1 from t (inner diameter
        ' box), 2 from FullDiameter; each ring is Section+1 stations by Point+1 angular points.
        Dim R, r1, r2, r3, i, j As Integer
        Dim x(,,) As Single 'VB menunjukkan jumlah array sekarang = x, y, z
        Dim y(,,) As Single
        Dim z(,,) As Single
        Dim L, d, t, FullDiameter As Double
        ' First index is sized 0..6 but only rings 0 to 2 are filled and copied into Point1 below.
        ReDim x(6, CInt(Txt_Section.Text), CInt(Txt_Point.Text))
        ReDim y(6, CInt(Txt_Section.Text), CInt(Txt_Point.Text))
        ReDim z(6, CInt(Txt_Section.Text), CInt(Txt_Point.Text))

        L = CDbl(Txt_Over_All.Text)
        d = CDbl(Txt_Outer_Diameter.Text)
        t = CDbl(Txt_Inner_Diameter.Text)
        ' Conc_Diameter is multiplied by 1000 while d and t are used as typed, so ring 2 shares
        ' units with rings 0 and 1 only if Conc_Diameter is held in a unit 1000 times larger.
        FullDiameter = Conc_Diameter * 1000 'Total pipe outer diameter, such as in the case of outer wall + lining + coating

        ' Each single-pass loop fills one ring.
        For R = 0 To 0
            For r1 = 0 To CInt(Txt_Section.Text)
                For r2 = 0 To CInt(Txt_Point.Text)
                    ' The angle step is 180/Point degrees, so r2 runs from 0 to 180 and each ring
                    ' is a half circle. With Point = 6 the step is 30 degrees; r2 = 2 gives 60
                    ' degrees, so z = d/2 * 0.5 and y = d/2 * 0.866.
                    z(R, r1, r2) = (d / 2 * Cos(r2 * (180 / CDbl(Txt_Point.Text)) * 3.141592654 / 180))
                    y(R, r1, r2) = (d / 2 * Sin(r2 * (180 / CDbl(Txt_Point.Text)) * 3.141592654 / 180))
                    ' x spreads the stations evenly from -L/2 to +L/2: with L = 12 and Section =
                    ' 4, r1 = 0..4 gives -6, -3, 0, 3, 6, so the pipe is centred on x = 0.
                    x(R, r1, r2) = ((L / CDbl(Txt_Section.Text)) * (r1)) - (L / 2) 'besaran x(i,j) adalah titik
                Next
            Next
        Next

        For i = 1 To 1
            For r1 = 0 To CInt(Txt_Section.Text)
                For r2 = 0 To CInt(Txt_Point.Text)
                    z(i, r1, r2) = (t / 2 * Cos(r2 * (180 / CDbl(Txt_Point.Text)) * 3.141592654 / 180))
                    y(i, r1, r2) = (t / 2 * Sin(r2 * (180 / CDbl(Txt_Point.Text)) * 3.141592654 / 180))
                    x(i, r1, r2) = ((L / CDbl(Txt_Section.Text)) * (r1)) - (L / 2) 'besaran x(i,j) adalah titik
                Next
            Next
        Next

        For j = 2 To 2
            For r1 = 0 To CInt(Txt_Section.Text)
                For r2 = 0 To CInt(Txt_Point.Text)
                    z(j, r1, r2) = (FullDiameter / 2 * Cos(r2 * (180 / CDbl(Txt_Point.Text)) * 3.141592654 / 180))
                    y(j, r1, r2) = (FullDiameter / 2 * Sin(r2 * (180 / CDbl(Txt_Point.Text)) * 3.141592654 / 180))
                    x(j, r1, r2) = ((L / CDbl(Txt_Section.Text)) * (r1)) - (L / 2) 'besaran x(i,j) adalah titik
                Next
            Next
        Next

        ' ReDim discards earlier contents, and only first index 0 exists afterwards; Column_St
        ' reads Point1 with its t argument as that first index.
        ReDim Point1.x(0, 2, CInt(Txt_Section.Text), CInt(Txt_Point.Text))
        ReDim Point1.y(0, 2, CInt(Txt_Section.Text), CInt(Txt_Point.Text))
        ReDim Point1.z(0, 2, CInt(Txt_Section.Text), CInt(Txt_Point.Text))
        For r1 = 0 To 2
            For r2 = 0 To CInt(Txt_Section.Text)
                For r3 = 0 To CInt(Txt_Point.Text)
                    Point1.x(0, r1, r2, r3) = x(r1, r2, r3)
                    Point1.z(0, r1, r2, r3) = z(r1, r2, r3)
                    Point1.y(0, r1, r2, r3) = y(r1, r2, r3)
                Next
            Next
        Next


        ' LPP is the divisor for the paint scale, so it must hold the current length before
        ' Picture_Piping repaints.
        Ship_Dimensions.LPP = L

    End Sub

    ''' <summary>
    ''' These scroll handlers only echo each bar's value into its label; nothing here invalidates
    ''' Picture_Piping, and the bar values are read at paint time.
    ''' </summary>
    Private Sub HScrollBarXRotation_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarXRotation.Scroll
        Lbl_X_Direction.Text = "(" & HScrollBarXRotation.Value & " degrees)"
    End Sub

    Private Sub HScrollBarYRotation_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarYRotation.Scroll
        Lbl_Y_Direction.Text = "(" & HScrollBarYRotation.Value & " degrees)"
    End Sub

    Private Sub HScrollBarZRotation_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarZRotation.Scroll
        Lbl_Z_Direction.Text = "(" & HScrollBarZRotation.Value & " degrees)"
    End Sub

    Private Sub HScrollBarScaleUp_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarScaleUp.Scroll
        Lbl_Scale_Up.Text = "(" & HScrollBarScaleUp.Value & " times)"
    End Sub

    Private Sub Picture_Piping_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Picture_Piping.Paint
        Dim b As PictureBox
        Dim g As Graphics = e.Graphics 'Now g represent as assigment to draw
        b = Picture_Piping 'b is the Picture_Piping
        ' Maps the full pipe length to the picture height at GridZoom 1: height 400 with L = 12
        ' gives 33.33 per unit, so x from -6 to 6 spans 400 pixels; scale bar value 2 gives
        ' GridZoom 1, value 4 doubles it.
        Dim XYZskala As Single = Picture_Piping.Height / Ship_Dimensions.LPP
        Dim GridZoom As Single = (HScrollBarScaleUp.Value / 2)

        ' Comparing Checked to Nothing tests for False. Layers drawn later paint over earlier
        ' ones, so this test picks which wall appears in front: outer before inner when X rotation
        ' is strictly between 90 and 270 and Z rotation is below 90, inner before outer otherwise.
        ' Concrete is drawn last in both branches.
        If full.Checked = Nothing And HScrollBarXRotation.Value > 90 And HScrollBarXRotation.Value < 270 And HScrollBarZRotation.Value < 90 Then
            If Check_Diam_out.Checked = True Or Check_Diam_out_surface.Checked = True Then
                For R = 0 To No_Type
                    Column_St(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    If full.Checked = True Then
                        Column_Pt(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    End If
                Next
            End If
            If Check_Diam_in.Checked = True Or Check_Diam_in_surface.Checked = True Then
                For R = 0 To No_Type
                    Inner_St(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    If full.Checked = True Then
                        Inner_Pt(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    End If
                Next
            End If
            If CheckConcrete.Checked = True Or Check_Cons_Surface.Checked = True Then
                For R = 0 To No_Type
                    Concrete_St(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    If full.Checked = True Then
                        Concrete_Pt(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    End If
                Next
            End If
        Else
            If Check_Diam_in.Checked = True Or Check_Diam_in_surface.Checked = True Then
                For R = 0 To No_Type
                    Inner_St(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    If full.Checked = True Then
                        Inner_Pt(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    End If
                Next
            End If
            If Check_Diam_out.Checked = True Or Check_Diam_out_surface.Checked = True Then
                For R = 0 To No_Type
                    Column_St(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    If full.Checked = True Then
                        Column_Pt(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    End If
                Next
            End If
            If CheckConcrete.Checked = True Or Check_Cons_Surface.Checked = True Then
                For R = 0 To No_Type
                    Concrete_St(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    If full.Checked = True Then
                        Concrete_Pt(R, g, b, HScrollBarXRotation.Value, HScrollBarYRotation.Value, HScrollBarZRotation.Value, XYZskala, GridZoom, 0)
                    End If
                Next
            End If
        End If

        ' The guide axes are drawn after all layers, so they stay on top, in white, through the
        ' picture centre.
        If CheckGuide.Checked = True Then
            Dim Pen1 As New Pen(Color.White, 0.1)
            obj = New AIS.MainAxes
            obj.XAxes(g, Pen1, Picture_Piping.Width, Picture_Piping.Height / 2) 'x axis line
            obj.YAxes(g, Pen1, Picture_Piping.Width / 2, Picture_Piping.Height) 'y axis line
            Pen1.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Parameters are untyped, so they arrive as late-bound Object. t picks the first index of
    ''' Point1, and N is added to all three angles in degrees before conversion to radians; the
    ''' Paint handler passes 0.
    ''' </summary>
    Private Sub Column_St(ByVal t, ByVal g, ByVal b, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N) 'Pipe outer boundary/surface
        XRotate = (0 + XRotate + N) * 3.141592654 / 180 'positif XRotate sum clockwise picture, N for full degree
        YRotate = (0 + YRotate + N) * 3.141592654 / 180  'positif YRotate Sum ke atas gambar
        ZRotate = (0 + ZRotate + N) * 3.141592654 / 180


        ' Arrays are rebuilt on every paint; only stype 0, the outer ring written by coordinate,
        ' is used.
        Dim X1(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)) As Single 'Pipe_Outer 'name X, then 5 type {R, 0 to CInt(txt_section)}, and point {r, 0 To CInt(txt_point)}
        Dim Y1(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)) As Single 'Pipe_Outer
        Dim Z1(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)) As Single 'Pipe_Outer
        Dim stype As Integer
        ' The drawing loop below sits inside this loop, so the quads of a ring are drawn once its
        ' points are all transformed.
        For stype = 0 To 0 'loop 1 'The drawing of the column is different from point. The point is defined FOC module that was 3 types of objects.
            For j1 = 0 To CInt(Txt_Section.Text) ' N pada pers ci adalah banyaknya titik butir dan n jumlah stasion
                For iT = 0 To CInt(Txt_Point.Text) ' lingkaran
                    'x adalah titik referrenceA, yang ada pada Public Structure Point1 di module FOC
                    'karena x bersama y bersama z, maka di harapkan XZY, dimana tiap Point yang menjadi reference  x1(stype, j1, iT)=means Point1.XYZ(0, stype type, j1 seksi, iT=point
                    X1(stype, j1, iT) = GridZoom * XYZskala * Point1.x(t, stype, j1, iT) 'x adalah titik referrence 
                    Y1(stype, j1, iT) = GridZoom * XYZskala * Point1.y(t, stype, j1, iT)
                    Z1(stype, j1, iT) = GridZoom * XYZskala * Point1.z(t, stype, j1, iT)

                    ' A new AIS.Math is created and MatrixBuild is called with the same three
                    ' angles for every point, always before RotatePoint.
                    obj = New AIS.Math
                    obj.MatrixBuild(XRotate, YRotate, ZRotate) 'Matrix Build utk Htg Rotation Matrix
                    RotPoint = RotatePoint(X1(stype, j1, iT), Y1(stype, j1, iT), Z1(stype, j1, iT)) 'Htg Rotation Point

                    ' Moves the rotated origin to the picture centre; both Y and Z are offset by
                    ' half the height, and only X and Z are later used as screen coordinates, so Y
                    ' acts as depth and is dropped.
                    X1(stype, j1, iT) = (RotPoint.X + (b.Width / 2)) 'b.Width = width of picturebox(Picture_Piping)
                    Y1(stype, j1, iT) = (RotPoint.Y + (b.Height / 2)) 'center of pipe
                    Z1(stype, j1, iT) = (RotPoint.Z + (b.Height / 2)) 'height of pipe to distance 0.5 (bagi 2) of 2m pipe
                Next
            Next

            Dim m, PicHeight As Integer 'just to prepare the value of m and PicHeight point
            m = Picture_Piping.Width
            PicHeight = Picture_Piping.Height

            Dim RMultipoint, GmultipointM1, GmultipointN1, GmultipointM1N1 As PointF
            Dim points As PointF()
            ' Both loops stop one short because each quad reads the j1+1 and iT+1 neighbours;
            ' Section = 4 and Point = 6 give 4 × 6 = 24 quads.
            For j1 = 0 To CInt(Txt_Section.Text) - 1
                For iT = 0 To CInt(Txt_Point.Text) - 1
                    'It is 4 Pipe_Outer points of ca1x, ca1y, ca1z and therefore array at stype, j1, and phi
                    RMultipoint = New PointF(X1(stype, j1, iT), Z1(stype, j1, iT))
                    ' Corners are taken in order around the quad (this station, next station, next
                    ' station and next point, this station and next point), so the polygon does
                    ' not self-cross before rotation.
                    GmultipointM1 = New PointF(X1(stype, j1 + 1, iT), Z1(stype, j1 + 1, iT))
                    GmultipointM1N1 = New PointF(X1(stype, j1 + 1, iT + 1), Z1(stype, j1 + 1, iT + 1))
                    GmultipointN1 = New PointF(X1(stype, j1, iT + 1), Z1(stype, j1, iT + 1))
                    points = {RMultipoint, GmultipointM1, GmultipointM1N1, GmultipointN1}
                    If Check_Diam_out_surface.Checked = True Then 'Picture_Piping which I call with i
                        ' Index 0 of both dimensions is unused: row 1 holds blue from X, row 2
                        ' holds green from Z, and columns 1 to 4 are the corners while column 5 is
                        ' the quad centre.
                        Dim array(2, 5) As Double
                        Dim Col_surface_out As Drawing2D.PathGradientBrush = Nothing
                        Dim Rx As Double
                        Try
                            Col_surface_out = New System.Drawing.Drawing2D.PathGradientBrush(points)
                            Rx = (X1(stype, j1, iT) + X1(stype, j1 + 1, iT) + X1(stype, j1 + 1, iT + 1) + X1(stype, j1, iT + 1)) / 4
                            ' Colour follows screen position: X = 300 in a box 400 wide gives
                            ' 300/400 * 255 = 191.25 blue, and the centre uses the average of the
                            ' four corners.
                            array(1, 5) = (Rx / m) * 255
                            array(1, 1) = (X1(stype, j1, iT) / m) * 255
                            array(1, 2) = (X1(stype, j1 + 1, iT) / m) * 255
                            array(1, 3) = (X1(stype, j1 + 1, iT + 1) / m) * 255
                            array(1, 4) = (X1(stype, j1, iT + 1) / m) * 255
                            Rx = (Z1(stype, j1, iT) + Z1(stype, j1 + 1, iT) + Z1(stype, j1 + 1, iT + 1) + Z1(stype, j1, iT + 1)) / 4
                            array(2, 5) = (Rx / PicHeight) * 255
                            array(2, 1) = (Z1(stype, j1, iT) / PicHeight) * 255
                            array(2, 2) = (Z1(stype, j1 + 1, iT) / PicHeight) * 255
                            array(2, 3) = (Z1(stype, j1 + 1, iT + 1) / PicHeight) * 255
                            array(2, 4) = (Z1(stype, j1, iT + 1) / PicHeight) * 255
                            Dim k, l As Integer
                            ' Rotated points can fall outside the box or at negative coordinates,
                            ' giving values outside 0..255, which FromArgb rejects, so each value
                            ' is clamped into that range first.
                            For k = 1 To 2
                                For l = 1 To 5
                                    If array(k, l) > 255 Then
                                        array(k, l) = 255
                                    End If
                                Next
                                For l = 1 To 5
                                    If array(k, l) < 0 Then
                                        array(k, l) = 0
                                    End If
                                Next
                            Next
                            ' FromArgb with three arguments reads them as red, green and blue, so
                            ' red is always 0; the Double values are converted implicitly to
                            ' Integer.
                            Col_surface_out.CenterColor = System.Drawing.Color.FromArgb(0, array(2, 5), array(1, 5))
                            Dim colors As Color() = {Color.FromArgb(0, array(2, 1), array(1, 1)), Color.FromArgb(0, array(2, 2), array(1, 2)), Color.FromArgb(0, array(2, 3), array(1, 3)), Color.FromArgb(0, array(2, 4), array(1, 4))}
                            Col_surface_out.SurroundColors = colors
                            g.FillPolygon(Col_surface_out, points)
                        Catch ex As Exception
                            ' If building or filling this quad's gradient fails, the quad is left
                            ' unfilled and the Y rotation is raised by one below its maximum.
                            If HScrollBarYRotation.Value < HScrollBarYRotation.Maximum Then HScrollBarYRotation.Value = HScrollBarYRotation.Value + 1
                        Finally
                            ' The brush is disposed whether the fill succeeded or threw, and the
                            ' Nothing check covers a failure in its constructor.
                            If Col_surface_out IsNot Nothing Then Col_surface_out.Dispose()
                        End Try
                    End If
                    If Check_Diam_out.Checked = True Then
                        ' The outline colour follows the back colour of Txt_Diam_out, and the
                        ' outline is drawn over any fill made just above.
                        Dim Pen1 As New Pen(Txt_Diam_out.BackColor, 0.1)
                        g.DrawPolygon(Pen1, points)
                        Pen1.Dispose()
                    End If
                Next
            Next
        Next
    End Sub

End Class
End Namespace
