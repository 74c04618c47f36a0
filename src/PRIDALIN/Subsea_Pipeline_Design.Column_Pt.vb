' Renders layer 0 and layer 1 of the point grid Point1 at time index t onto g as a mesh of
' quadrilaterals. Both methods follow the same path. They turn the three rotation angles plus
' offset N into radians and scale each grid point by GridZoom and XYZskala. Each point is then
' rotated with RotatePoint after an AIS.Math matrix is built, and shifted to the centre of b. Each
' cell between neighbouring sections and points becomes a quad projected onto the x–z plane, which
' form check boxes decide to gradient-fill, outline, or both. The grid size is read from
' Txt_Section and Txt_Point on every call.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Numerics
Namespace PRIDALIN
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parameters are untyped, so calls on them are late-bound: g must support FillPolygon and
    ''' DrawPolygon, and b must expose Width and Height.
    ''' </summary>
    Private Sub Column_Pt(ByVal t, ByVal g, ByVal b, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)

        ' Adds N to the angle and converts degrees to radians; for example XRotate 30 and N 15
        ' give 45 × 3.141592654 / 180 ≈ 0.7854.
        XRotate = ((0 + XRotate + N) * 3.141592654) / 180
        YRotate = ((0 + YRotate + N) * 3.141592654) / 180
        ZRotate = ((0 + ZRotate + N) * 3.141592654) / 180
        ' The section and point indices run 0..Txt_Section and 0..Txt_Point. CInt throws on
        ' non-numeric text.
        Dim x(0 To 5, 0 To CInt(Txt_Section.Text), 0 To CInt(Txt_Point.Text)), y(0 To 5, 0 To CInt(Txt_Section.Text), 0 To CInt(Txt_Point.Text)), z(0 To 5, 0 To CInt(Txt_Section.Text), 0 To CInt(Txt_Point.Text)) As Single
        ' Only layer 0 of the six-layer arrays is filled and drawn here; the other layer slots
        ' stay at zero.
        For layer = 0 To 0
            For i = 0 To CInt(Txt_Section.Text)
                For j = 0 To CInt(Txt_Point.Text)
                    ' Each coordinate is scaled by zoom and scale; y is flipped as 1 - y before
                    ' scaling, which Inner_St does not do.
                    x(layer, i, j) = (GridZoom * XYZskala * Point1.x(t, layer, i, j))
                    y(layer, i, j) = (GridZoom * XYZskala * (1 - Point1.y(t, layer, i, j)))
                    z(layer, i, j) = (GridZoom * XYZskala * Point1.z(t, layer, i, j))

                    ' A new AIS.Math object is created and its matrix built from the same three
                    ' angles for every grid point, just before RotatePoint is called on that
                    ' point.
                    obj = New AIS.Math
                    obj.MatrixBuild(XRotate, YRotate, ZRotate)

                    RotPoint = RotatePoint(x(layer, i, j), y(layer, i, j), z(layer, i, j))
                    ' The rotated point is shifted by half of b's width and height so the origin
                    ' lands at b's centre; z takes the height offset because z becomes the
                    ' vertical screen coordinate below.
                    x(layer, i, j) = RotPoint.X + b.Width / 2
                    y(layer, i, j) = RotPoint.Y + b.Height / 2
                    z(layer, i, j) = RotPoint.Z + b.Height / 2
                Next
            Next
            ' Shading is normalised by Picture_Piping's size, while the centring above uses b's
            ' size.
            Dim Width As Integer = Picture_Piping.Width

            Dim Height As Integer = Picture_Piping.Height

            ' Cells stop one short of the last section and point because each cell also reads
            ' index i + 1 and j + 1; a count of 0 draws nothing.
            For i = 0 To CInt(Txt_Section.Text) - 1
                For j = 0 To CInt(Txt_Point.Text) - 1
                    ' The corners go round the cell in the order (i,j), (i+1,j), (i+1,j+1),
                    ' (i,j+1), with x as screen X and z as screen Y; the rotated y is not drawn.
                    Dim p1 As New PointF(x(layer, i, j), z(layer, i, j))
                    Dim p2 As New PointF(x(layer, i + 1, j), z(layer, i + 1, j))
                    Dim p3 As New PointF(x(layer, i + 1, j + 1), z(layer, i + 1, j + 1))
                    Dim p4 As New PointF(x(layer, i, j + 1), z(layer, i, j + 1))


                    Dim PointsA As PointF() = New PointF() {p1, p2, p3, p4}

                    If Check_Diam_out_surface.Checked Then
                        Dim Shade(0 To 2, 0 To 5) As Double
                        Dim brush As System.Drawing.Drawing2D.PathGradientBrush = Nothing
                        Try
                            brush = New System.Drawing.Drawing2D.PathGradientBrush(PointsA)
                            ' The mean x of the four corners sets the centre colour and each
                            ' corner's own x sets its colour; x / Width × 255 maps position to a
                            ' channel, e.g. x 100 in a 400-wide picture gives 63.75.
                            Dim a As Double = (x(layer, i, j) + x(layer, i + 1, j) + x(layer, i + 1, j + 1) + x(layer, i, j + 1)) / 4
                            Shade(1, 5) = a / Width * 255
                            Shade(1, 1) = (x(layer, i, j) / Width) * 255
                            Shade(1, 2) = (x(layer, i + 1, j) / Width) * 255
                            Shade(1, 3) = (x(layer, i + 1, j + 1) / Width) * 255
                            Shade(1, 4) = (x(layer, i, j + 1) / Width) * 255

                            a = (z(layer, i, j) + z(layer, i + 1, j) + z(layer, i + 1, j + 1) + z(layer, i, j + 1)) / 4
                            Shade(2, 5) = a / Height * 255
                            Shade(2, 1) = (z(layer, i, j) / Height) * 255
                            Shade(2, 2) = (z(layer, i + 1, j) / Height) * 255
                            Shade(2, 3) = (z(layer, i + 1, j + 1) / Height) * 255
                            Shade(2, 4) = (z(layer, i, j + 1) / Height) * 255

                            ' Clamps both rows to 0..255, because points beyond the picture edges
                            ' give values outside that range, which Color.FromArgb rejects with an
                            ' exception; e.g. x 500 of 400 gives 318.75, clamped to 255.
                            For h = 1 To 2
                                For k = 1 To 5
                                    If Shade(h, k) > 255 Then Shade(h, k) = 255
                                Next
                                For k = 1 To 5
                                    If Shade(h, k) < 0 Then Shade(h, k) = 0
                                Next
                            Next
                            ' The three-argument FromArgb takes red, green, blue, so red is 0,
                            ' green follows z and blue follows x; the Double shades are converted
                            ' to Integer implicitly.
                            brush.CenterColor = Color.FromArgb(0, Shade(2, 5), Shade(1, 5))
                            Dim Colors As Color() = {Color.FromArgb(0, Shade(2, 1), Shade(1, 1)), Color.FromArgb(0, Shade(2, 2), Shade(1, 2)), Color.FromArgb(0, Shade(2, 3), Shade(1, 3)), Color.FromArgb(0, Shade(2, 4), Shade(1, 4))}
                            brush.SurroundColors = Colors
                            Call g.FillPolygon(brush, PointsA)
                        Catch ex As Exception
                            ' Any failure while filling this cell nudges the Y-rotation scroll bar
                            ' by one, when below its maximum, instead of propagating.
                            If HScrollBarYRotation.Value < HScrollBarYRotation.Maximum Then HScrollBarYRotation.Value = HScrollBarYRotation.Value + 1
                        Finally
                            ' The brush holds a GDI+ resource and is released whether the fill
                            ' succeeds or lands in the Catch.
                            If brush IsNot Nothing Then brush.Dispose()
                        End Try
                    End If

                    If Check_Diam_out.Checked Then
                        ' Outlines the same quad with a 0.1-wide pen in Txt_Diam_out's back
                        ' colour, independently of whether it was filled.
                        Using Pen As New Pen(Me.Txt_Diam_out.BackColor, 0.1)
                            Call g.DrawPolygon(Pen, PointsA)
                        End Using
                    End If

                Next
            Next
        Next
    End Sub
    ''' <summary>
    ''' Repeats the steps of Column_Pt for layer 1, except that y is not flipped, x drives red and z
    ''' drives green, and the Diam_in check boxes and text box control filling and outlining.
    ''' </summary>
    Private Sub Inner_St(ByVal t, ByVal g, ByVal b, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)

        XRotate = ((0 + XRotate + N) * 3.141592654) / 180
        YRotate = ((0 + YRotate + N) * 3.141592654) / 180
        ZRotate = ((0 + ZRotate + N) * 3.141592654) / 180
        Dim x(0 To 5, 0 To CInt(Txt_Section.Text), 0 To CInt(Txt_Point.Text)), y(0 To 5, 0 To CInt(Txt_Section.Text), 0 To CInt(Txt_Point.Text)), z(0 To 5, 0 To CInt(Txt_Section.Text), 0 To CInt(Txt_Point.Text)) As Single
        ' Only layer 1 is filled and drawn; index 0 and the higher layers of these local arrays
        ' are left at zero.
        For layer = 1 To 1
            For i = 0 To CInt(Txt_Section.Text)
                For j = 0 To CInt(Txt_Point.Text)
                    x(layer, i, j) = (GridZoom * XYZskala * Point1.x(t, layer, i, j))
                    ' Unlike Column_Pt, y is scaled without the 1 - y flip, though y is not used
                    ' for drawing either way.
                    y(layer, i, j) = (GridZoom * XYZskala * Point1.y(t, layer, i, j))
                    z(layer, i, j) = (GridZoom * XYZskala * Point1.z(t, layer, i, j))

                    obj = New AIS.Math
                    obj.MatrixBuild(XRotate, YRotate, ZRotate)

                    RotPoint = RotatePoint(x(layer, i, j), y(layer, i, j), z(layer, i, j))
                    x(layer, i, j) = RotPoint.X + b.Width / 2
                    y(layer, i, j) = RotPoint.Y + b.Height / 2
                    z(layer, i, j) = RotPoint.Z + b.Height / 2
                Next
            Next
            Dim Width As Integer = Picture_Piping.Width

            Dim Height As Integer = Picture_Piping.Height

            ' As in Column_Pt, the loop bounds are one less than the grid counts so that i + 1 and
            ' j + 1 stay inside the arrays.
            For i = 0 To CInt(Txt_Section.Text) - 1
                For j = 0 To CInt(Txt_Point.Text) - 1
                    Dim p1 As New PointF(x(layer, i, j), z(layer, i, j))
                    Dim p2 As New PointF(x(layer, i + 1, j), z(layer, i + 1, j))
                    Dim p3 As New PointF(x(layer, i + 1, j + 1), z(layer, i + 1, j + 1))
                    Dim p4 As New PointF(x(layer, i, j + 1), z(layer, i, j + 1))


                    Dim PointsA As PointF() = New PointF() {p1, p2, p3, p4}

                    If Check_Diam_in_surface.Checked Then
                        Dim Shade(0 To 2, 0 To 5) As Double
                        Dim brush As System.Drawing.Drawing2D.PathGradientBrush = Nothing
                        Try
                            brush = New System.Drawing.Drawing2D.PathGradientBrush(PointsA)
                            Dim a As Double = (x(layer, i, j) + x(layer, i + 1, j) + x(layer, i + 1, j + 1) + x(layer, i, j + 1)) / 4
                            Shade(1, 5) = a / Width * 255
                            Shade(1, 1) = (x(layer, i, j) / Width) * 255
                            Shade(1, 2) = (x(layer, i + 1, j) / Width) * 255
                            Shade(1, 3) = (x(layer, i + 1, j + 1) / Width) * 255
                            Shade(1, 4) = (x(layer, i, j + 1) / Width) * 255

                            a = (z(layer, i, j) + z(layer, i + 1, j) + z(layer, i + 1, j + 1) + z(layer, i, j + 1)) / 4
                            Shade(2, 5) = a / Height * 255
                            Shade(2, 1) = (z(layer, i, j) / Height) * 255
                            Shade(2, 2) = (z(layer, i + 1, j) / Height) * 255
                            Shade(2, 3) = (z(layer, i + 1, j + 1) / Height) * 255
                            Shade(2, 4) = (z(layer, i, j + 1) / Height) * 255

                            For h = 1 To 2
                                For k = 1 To 5
                                    If Shade(h, k) > 255 Then Shade(h, k) = 255
                                Next
                                For k = 1 To 5
                                    If Shade(h, k) < 0 Then Shade(h, k) = 0
                                Next
                            Next
                            ' Red follows the x shade and green the z shade with blue 0, so this
                            ' layer's gradient runs from green through yellow to red, while layer
                            ' 0 runs through green and blue.
                            brush.CenterColor = Color.FromArgb(Shade(1, 5), Shade(2, 5), 0)
                            Dim Colors As Color() = {Color.FromArgb(Shade(1, 1), Shade(2, 1), 0), Color.FromArgb(Shade(1, 2), Shade(2, 2), 0), Color.FromArgb(Shade(1, 3), Shade(2, 3), 0), Color.FromArgb(Shade(1, 4), Shade(2, 4), 0)}
                            brush.SurroundColors = Colors
                            Call g.FillPolygon(brush, PointsA)
                        Catch ex As Exception
                            ' Any failure while filling this cell nudges the Y-rotation scroll bar
                            ' by one, when below its maximum, instead of propagating.
                            If HScrollBarYRotation.Value < HScrollBarYRotation.Maximum Then HScrollBarYRotation.Value = HScrollBarYRotation.Value + 1
                        Finally
                            ' Disposal sits in Finally so a failed fill, handled by the scroll-bar
                            ' nudge, still frees the brush.
                            If brush IsNot Nothing Then brush.Dispose()
                        End Try
                    End If

                    If Check_Diam_in.Checked Then
                        ' The outline colour comes from Txt_Diam_in's back colour, so changing
                        ' that text box's colour changes this mesh's lines.
                        Using Pen As New Pen(Me.Txt_Diam_in.BackColor, 0.1)
                            Call g.DrawPolygon(Pen, PointsA)
                        End Using
                    End If

                Next
            Next
        Next
    End Sub
End Class
End Namespace
