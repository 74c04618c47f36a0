' Draws one layer of a pipe surface grid as a rotated oblique view, and runs the wall-thickness
' sizing behind the simulation button. Concrete_Pt scales each grid point from FOC.Point1, passes
' the angles to MatrixBuild, moves the point through RotatePoint, centres it on b and then fills
' or outlines each cell on g. A timer keeps Picture_Piping repainting. The colour handlers keep
' chosen colours in text-box back colours. The grade handler loads steel properties into
' form-level values, which the calculation handler uses to search for a thickness before it runs
' the follow-on analyses in a fixed order.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Namespace PRIDALIN
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

#Region " Conventional Surface"
    ''' <summary>
    ''' Angles arrive in degrees and each has N added before conversion, so N turns all three axes
    ''' together; for XRotate 30 and N 0 the result is 30 × 3.141592654 / 180 ≈ 0.5236 radians.
    ''' </summary>
    Private Sub Concrete_Pt(ByVal t, ByVal g, ByVal b, ByVal XRotate, ByVal YRotate, ByVal ZRotate, ByVal XYZskala, ByVal GridZoom, ByVal N)
        'Rotate Oblique drawing
        XRotate = (0 + XRotate + N) * 3.141592654 / 180
        YRotate = (0 + YRotate + N) * 3.141592654 / 180
        ZRotate = (0 + ZRotate + N) * 3.141592654 / 180
        ' Array sizes come from the section and point boxes, so both must hold whole numbers; the
        ' first index allows layers 0 to 5, but only layer 2 is filled and drawn.
        Dim XTemp(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)), YTemp(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)), ZTemp(5, CInt(Txt_Section.Text), CInt(Txt_Point.Text)) As Single
        For i = 2 To 2
            For j = 0 To CInt(Txt_Section.Text)
                For k = 0 To CInt(Txt_Point.Text)
                    XTemp(i, j, k) = GridZoom * XYZskala * FOC.Point1.x(t, i, j, k)
                    ' Y is mirrored by taking 1 minus the stored value, then gets the same zoom
                    ' and scale as X and Z.
                    YTemp(i, j, k) = GridZoom * XYZskala * (1 - FOC.Point1.y(t, i, j, k))
                    ZTemp(i, j, k) = GridZoom * XYZskala * FOC.Point1.z(t, i, j, k)
                    'Rotate matrix
                    obj = New AIS.Math
                    ' The three angles are passed to MatrixBuild for every point, before
                    ' RotatePoint reads FOC.RM.
                    obj.MatrixBuild(XRotate, YRotate, ZRotate)
                    'rotate and slide the drawing
                    RotPoint = RotatePoint(XTemp(i, j, k), YTemp(i, j, k), ZTemp(i, j, k))
                    ' Adding half of b's size moves the rotated origin to the middle of the
                    ' drawing area; Z gets the height offset because it becomes the vertical
                    ' screen coordinate below.
                    XTemp(i, j, k) = RotPoint.X + b.Width / 2
                    YTemp(i, j, k) = RotPoint.Y + b.Height / 2
                    ZTemp(i, j, k) = RotPoint.Z + b.Height / 2
                Next k
            Next j
            'Draw Oblique drawing
            Dim Row, Col As Integer
            Dim Width = Picture_Piping.Width
            Dim Height = Picture_Piping.Height
            ' Each cell joins a vertex to its neighbours at j+1 and k+1, so the loops stop one
            ' short: 10 sections and 8 points give 11 by 9 vertices and 10 by 8 cells.
            For j = 0 To CInt(Txt_Section.Text) - 1
                For k = 0 To CInt(Txt_Point.Text) - 1
                    ' Only X and Z reach the screen; the rotated Y is not used for drawing.
                    Dim P1 As New PointF(XTemp(i, j, k), ZTemp(i, j, k))
                    Dim P2 As New PointF(XTemp(i, j + 1, k), ZTemp(i, j + 1, k))
                    Dim P3 As New PointF(XTemp(i, j + 1, k + 1), ZTemp(i, j + 1, k + 1))
                    Dim P4 As New PointF(XTemp(i, j, k + 1), ZTemp(i, j, k + 1))
                    Dim PPoly() As PointF = {P1, P2, P3, P4}

                    If Check_Cons_Surface.Checked = True Then
                        'Define Matrix
                        Dim RGB(2, 5) As Double
                        Dim P5 As System.Drawing.Drawing2D.PathGradientBrush = Nothing
                        Try
                            P5 = New System.Drawing.Drawing2D.PathGradientBrush(PPoly)
                            Dim Surface_Pressure As Double
                            ' Red follows horizontal position: the mean of the four corner X
                            ' values over the picture width, scaled to 0–255, so width 400 and
                            ' mean 200 give a centre red of 127.5.
                            Surface_Pressure = (XTemp(i, j, k) + XTemp(i, j + 1, k) + XTemp(i, j + 1, k + 1) + XTemp(i, j, k + 1)) / 4

                            RGB(1, 5) = Surface_Pressure / Width * 255
                            RGB(1, 1) = (XTemp(i, j, k) / Width * 255)
                            RGB(1, 2) = (XTemp(i, j + 1, k) / Width * 255)
                            RGB(1, 3) = (XTemp(i, j + 1, k + 1) / Width * 255)
                            RGB(1, 4) = (XTemp(i, j, k + 1) / Width * 255)

                            Surface_Pressure = (ZTemp(i, j, k) + ZTemp(i, j + 1, k) + ZTemp(i, j + 1, k + 1) + ZTemp(i, j, k + 1)) / 4

                            ' Green is built the same way from Z against the picture height, and
                            ' blue stays 0.
                            RGB(2, 5) = Surface_Pressure / Height * 255
                            RGB(2, 1) = (ZTemp(i, j, k) / Height * 255)
                            RGB(2, 2) = (ZTemp(i, j + 1, k) / Height * 255)
                            RGB(2, 3) = (ZTemp(i, j + 1, k + 1) / Height * 255)
                            RGB(2, 4) = (ZTemp(i, j, k + 1) / Height * 255)

                            ' Points outside the picture give values beyond 0 to 255, which
                            ' FromArgb rejects; an X of 500 on width 400 gives 318.75 and is cut
                            ' to 255.
                            For Row = 1 To 2
                                For Col = 1 To 5
                                    If RGB(Row, Col) > 255 Then
                                        RGB(Row, Col) = 255
                                    End If
                                Next
                                For Col = 1 To 5
                                    If RGB(Row, Col) < 0 Then
                                        RGB(Row, Col) = 0
                                    End If
                                Next
                            Next
                            ' The centre colour comes from the cell's average position, and the
                            ' surround colours come from the corners in PPoly order, so the
                            ' gradient blends across the cell.
                            P5.CenterColor = (Color.FromArgb(RGB(1, 5), RGB(2, 5), 0))
                            Dim myColors() As Color = {Color.FromArgb(RGB(1, 1), RGB(2, 1), 0), Color.FromArgb(RGB(1, 2), RGB(2, 2), 0), Color.FromArgb(RGB(1, 3), RGB(2, 3), 0), Color.FromArgb(RGB(1, 4), RGB(2, 4), 0)}
                            P5.SurroundColors = (myColors)
                            g.FillPolygon(P5, PPoly)
                        Catch ex As Exception
                            ' A cell that fails is not filled, and the Y rotation is moved on by
                            ' one step below its maximum.
                            If HScrollBarYRotation.Value < HScrollBarYRotation.Maximum Then HScrollBarYRotation.Value = HScrollBarYRotation.Value + 1
                        Finally
                            ' The brush is released whether or not the fill succeeded.
                            If P5 IsNot Nothing Then P5.Dispose()
                        End Try
                    End If
                    'Draw line
                    If CheckConcrete.Checked = True Then
                        ' The outline is drawn after the fill, so grid lines stay on top of the
                        ' shaded cell.
                        Dim P5 As New Pen(Txt_Diam_conc.BackColor, 0.1)
                        g.DrawPolygon(P5, PPoly)
                        P5.Dispose()
                    End If
                Next k
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' Uses FOC.RM as a 3-by-4 transform: each output coordinate is one row's dot product with (X,
    ''' Y, Z) plus that row's fourth entry, which acts as a translation.
    ''' </summary>
    Private Function RotatePoint(ByVal X As Double, ByVal Y As Double, ByVal Z As Double) As FOC.TDPoint
        RotatePoint.X = X * FOC.RM(0, 0) + Y * FOC.RM(0, 1) + Z * FOC.RM(0, 2) + FOC.RM(0, 3)
        RotatePoint.Y = X * FOC.RM(1, 0) + Y * FOC.RM(1, 1) + Z * FOC.RM(1, 2) + FOC.RM(1, 3)
        RotatePoint.Z = X * FOC.RM(2, 0) + Y * FOC.RM(2, 1) + Z * FOC.RM(2, 2) + FOC.RM(2, 3)
    End Function

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' Each tick only marks the picture for repainting, and the drawing happens in its paint
        ' cycle.
        Picture_Piping.Invalidate()
    End Sub
#End Region

#Region " Selection color"
    ''' <summary>
    ''' The dialog opens on the current colour, and the colour chosen is kept as the text box's back
    ''' colour; cancelling leaves it unchanged.
    ''' </summary>
    Private Sub TxtShip_Line_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt_Diam_out.MouseClick
        With ColorDialog
            .AllowFullOpen = True
            .Color = Txt_Diam_out.BackColor
            If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Txt_Diam_out.BackColor = .Color
            End If
        End With
    End Sub

    ''' <summary>
    ''' Works the same way as the outer diameter handler, but for Txt_Diam_in.
    ''' </summary>
    Private Sub TxtShip_inner_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt_Diam_in.MouseClick
        With ColorDialog
            .AllowFullOpen = True
            .Color = Txt_Diam_in.BackColor
            If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Txt_Diam_in.BackColor = .Color
            End If
        End With
    End Sub
#End Region

#Region " Grade change"
    Private Sub comboGrade_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbx_Material_Grade.SelectedValueChanged
        ' Each listed grade writes yield strength, tensile strength, modulus and Poisson ratio
        ' into the boxes; any other text matches no case, and the boxes keep their contents.
        Select Case Cbx_Material_Grade.Text
            Case Is = "X42" : Txt_SMYS.Text = 289 : Txt_SMTS.Text = 413 : Txt_Modulus.Text = 207000 : Txt_Poisson.Text = 0.3 : Fe = 1
            Case Is = "X46" : Txt_SMYS.Text = 317 : Txt_SMTS.Text = 434 : Txt_Modulus.Text = 207000 : Txt_Poisson.Text = 0.3 : Fe = 1
            Case Is = "X52" : Txt_SMYS.Text = 358 : Txt_SMTS.Text = 455 : Txt_Modulus.Text = 207000 : Txt_Poisson.Text = 0.3 : Fe = 1
            Case Is = "X56" : Txt_SMYS.Text = 386 : Txt_SMTS.Text = 489 : Txt_Modulus.Text = 207000 : Txt_Poisson.Text = 0.3 : Fe = 1
            Case Is = "X60" : Txt_SMYS.Text = 413 : Txt_SMTS.Text = 517 : Txt_Modulus.Text = 207000 : Txt_Poisson.Text = 0.3 : Fe = 1
            Case Is = "X65" : Txt_SMYS.Text = 448 : Txt_SMTS.Text = 530 : Txt_Modulus.Text = 207000 : Txt_Poisson.Text = 0.3 : Fe = 1
            Case Is = "X70" : Txt_SMYS.Text = 482 : Txt_SMTS.Text = 565 : Txt_Modulus.Text = 207000 : Txt_Poisson.Text = 0.3 : Fe = 1
            Case Is = "X80" : Txt_SMYS.Text = 551 : Txt_SMTS.Text = 620 : Txt_Modulus.Text = 207000 : Txt_Poisson.Text = 0.3 : Fe = 1
        End Select
        ' Density and expansion are reset on every change, and the values below are read back from
        ' the boxes, so edits made by hand are picked up here too.
        Txt_Steel_Density.Text = 7850
        Txt_Thermal_Exp.Text = 0.0000117
        Poisson_Ratio = Txt_Poisson.Text
        inSMYS = Txt_SMYS.Text
        Modulus_Young = Txt_Modulus.Text
        inSMTS = Txt_SMTS.Text
        Thermal_Exp = Txt_Thermal_Exp.Text
    End Sub
#End Region

#Region " Calculation "
    Private Sub Btn_Simulation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Simulation.Click
        Me.Cursor = Cursors.AppStarting
        Try
            Dim Corrosion_allowance As Single
            ' Hydrostatic pressure is density × g × depth; with kg/m³ and metres this gives
            ' pascals, and dividing by 1,000,000 gives megapascals, so 1025 at 100 m gives about
            ' 1.005.
            External_Pressure = Txt_SW_Density.Text * 9.8067 * Txt_W_Depth.Text / 1000000
            Internal_Pressure = Txt_Ope_Pressure.Text
            Water_Depth = Txt_W_Depth.Text
            Sea_Water_density = Txt_SW_Density.Text
            ' Factor_Temp falls in steps as inlet temperature rises, so 150 gives 0.93; at 233 or
            ' above no branch matches and the previous value stays.
            If Txt_Inlet_Temp.Text < 121 Then
                Factor_Temp = 1
            ElseIf Txt_Inlet_Temp.Text < 149 Then
                Factor_Temp = 0.97
            ElseIf Txt_Inlet_Temp.Text < 177 Then
                Factor_Temp = 0.93
            ElseIf Txt_Inlet_Temp.Text < 204 Then
                Factor_Temp = 0.9
            ElseIf Txt_Inlet_Temp.Text < 233 Then
                Factor_Temp = 0.87
            End If
            If Txt_Wall_Thick_Tolerance.Text = "" Then
                Wall_Thick_Tolerance = 0.1
            Else
                Wall_Thick_Tolerance = Txt_Wall_Thick_Tolerance.Text
            End If
            If Txt_Corrosion_Allowance.Text = "" Then Corrosion_allowance = 0.1 Else Corrosion_allowance = Txt_Corrosion_Allowance.Text
            ' The allowance default is written back so the box shows the value used; the tolerance
            ' default is not written back.
            Txt_Corrosion_Allowance.Text = Corrosion_allowance
            If Txt_Roundness.Text = "" Then Pipe_Roundness = 0.03 Else Pipe_Roundness = Txt_Roundness.Text
            Dim ay As Single = 0
            ' Thickness is tried in whole steps from 0 upward. The loop always runs at least once,
            ' and it stops at the first value for which both pressure checks pass; past half the
            ' diameter it gives up with the input message.
            Do
                Initial_Pipe_Thickness = ay
                ' Corrosion over the design years is added before the tolerance factor: ay 3,
                ' allowance 0.1, 20 years and tolerance 0.1 give (3 + 2) × 1.1 = 5.5.
                Selected_Wall_Thickness = (Initial_Pipe_Thickness + (Corrosion_allowance * Txt_Design_Year.Text)) * (1 + Wall_Thick_Tolerance)
                ' The outer diameter loses corrosion on both sides over the pipe life, so 323.9
                ' with 0.1 over 20 years gives 319.9 and a limit of 159.95 below.
                Eff_Out_Diameter = Txt_Outer_Diameter.Text - (2 * Corrosion_allowance * Txt_life_pipe.Text)
                ' The loop condition compares against Collapse_Pipe and Design_Pres after these
                ' two calls on every pass.
                Design_Pressure()
                Collapse_Pressure()
                ay = ay + 1
                ' The bound is tested on the next thickness, right after the increment, and the
                ' exception is handled by the Catch below.
                If ay > Eff_Out_Diameter / 2 Then Throw New ArgumentOutOfRangeException("Initial_Pipe_Thickness")
            Loop While Not (External_Pressure < Collapse_Pipe And Internal_Pressure < Design_Pres)
            Txt_wo_Corr_Thickness.Text = Format(Initial_Pipe_Thickness, "0.00")
            Txt_Selected_Wall_Thickness.Text = Format(Selected_Wall_Thickness, "0.00")
            ' The D/t ratio uses the full outer diameter and the selected thickness, not the
            ' effective diameter.
            Txt_DTRatio.Text = Format(Txt_Outer_Diameter.Text / Selected_Wall_Thickness, "0.00")
            Eff_In_Diameter = Txt_Outer_Diameter.Text - (2 * Selected_Wall_Thickness)
            Txt_Inner_Diameter.Text = Format(Eff_In_Diameter, "0")
            ' These analyses run only after thickness and diameters are set, in this order; an
            ' error in any of them stops the rest.
            Weight_Static_Pipeline()
            Pipeline_Stress()
            Buckle_Arrestor()
            Load_Controlled()
            Spanning_Analysis()
            End_Expan()
        Catch ex As Exception
            ' Any error in the sizing or in the analyses, including non-numeric input, ends up in
            ' this one message.
            MsgBox("Please check the input data")
        Finally
        End Try
        ' This line is reached after both success and a caught error, so the busy cursor is
        ' cleared either way.
        Me.Cursor = Cursors.Arrow
    End Sub
#End Region

End Class
End Namespace
