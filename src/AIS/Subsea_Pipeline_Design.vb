' Drives the pipeline design form: combo boxes set shared factor fields, Button1 turns an anchor
' load into a deflection table in ListView1 and a deflection curve in Chart1, and Installation
' builds a J-lay profile in Pipe_List_Coordinates and Chart2. The two check boxes show or hide the
' charts and set their axis limits from text boxes. Text box values are converted to numbers
' implicitly, so non-numeric text raises InvalidCastException. Chart points are appended to their
' series and never cleared, so repeated runs draw over earlier curves.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread
Imports System.Math
Imports System.Numerics
Imports System.Linq

Namespace PRIDALIN
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the J-lay profile in 10 m steps, filling the table and Chart2, and stops once the
    ''' accumulated depth drops below -Water_Depth, or after a step that no longer lowers it (the
    ''' pipe has turned past level, or its angle is NaN), as no later step would.
    ''' </summary>
    Private Sub Installation()
        Pipe_List_Coordinates.Items.Clear()
        Dim tower1 As Single
        Dim area As Single
        Dim AngleRadis As Single
        Dim moment As Single
        Dim radius As Single
        Dim verticallow As Single
        Dim horizontallow As Single
        ' Converted implicitly from text, so empty or non-numeric input throws before any row is
        ' written.
        Dim SpanR As Single = txtSpanReleased.Text
        Dim dtollhy As Single
        Dim dtollhz As Single
        Dim stressty As Single
        Dim vertical As Single
        Dim dtz As Single
        Dim dty As Single
        Dim dtx As Single
        Dim dtho As Single
        Dim pipeAngle As Single
        Dim bending As Single
        Dim counter As Integer

        ' Turns the entered angle into its complement in radians: an entry of 85 gives 5 degrees,
        ' about 0.0873 rad.
        AngleRadis = (90 - txtAngle.Text) / 180 * 3.141592654
        counter = 0
        ' In this area formula the inner diameter is taken as Eff_Out_Diameter minus two walls of
        ' Initial_Pipe_Thickness.
        area = 3.141592654 * Eff_Out_Diameter ^ 2 / 4 - 3.141592654 * (Eff_Out_Diameter - 2 * Initial_Pipe_Thickness) ^ 2 / 4
        Dim Len0y As Single = 0
        dtx = txtHorizontalForce.Text
        verticallow = 0
        horizontallow = 0
        dtz = 0
        dty = 0
        vertical = 0
        moment = 0
        dtollhy = AngleRadis
        counter = 0
        ' g is the row index for the SubItems calls; resetting it with the cleared list keeps
        ' Items(g) on the row just added.
        g = 0
        ' Initial vertical load is the weight of the released span: Empty_Weight 2 and SpanR 100
        ' give 200.
        Len0y = Empty_Weight * SpanR
        Pipe_List_Coordinates.Items.Clear()
        Dim itr As Single
        itr = 0
        Dim dthori As Single
        ' Each pass lays one 10 m segment; itr is the length laid before that segment.
        Do
            ' Subtracts the weight of pipe already laid, so the vertical load falls by
            ' Empty_Weight every 10 m; at itr 0 it is 0.
            verticallow = -Empty_Weight * itr
            ' Angle change from the first segment. horizontallow stays 0, so with Len0y 200, dtx
            ' 1000, Empty_Weight 2 and itr 10 this is Atan(0.18) - Atan(0.2), about -0.0193 rad;
            ' at itr 0 it is exactly 0.
            dtollhz = Atan((Len0y + verticallow) / (dtx + horizontallow)) - Atan(Len0y / dtx)
            dtollhy = dtollhz - AngleRadis
            ' dty and dtz split the 10 m segment along the two axes; once dtollhy reaches a
            ' quarter turn, dtz is no longer positive and the loop ends.
            dty = 10 * Sin(dtollhy)
            dtz = 10 * Cos(dtollhy)
            ' dtho and dthori are never set here, so they stay 0 and vertical and moment are
            ' running sums of dty and of -dtz: vertical is the horizontal position and moment the
            ' depth, as plotted in Chart2.
            vertical = vertical - dtho + dty
            moment = moment - dthori - dtz
            ' Reports the segment angle in degrees with the sign flipped: dtollhy -0.0873 shows as
            ' 5.00.
            pipeAngle = dtollhy / 3.141592654 * -180
            ' Bending is E times the InertiaMoment() result times a curvature taken as the angle
            ' change over the 10 m segment.
            bending = Modulus_Young * InertiaMoment() * (dtollhz / 10)
            ' Tension is the resultant of the remaining vertical load and the horizontal force:
            ' 180 and 1000 give about 1016.1.
            tower1 = Sqrt((Len0y + verticallow) ^ 2 + dtx ^ 2)
            stressty = tower1 / (Modulus_Young * area) - dtollhz / 10

            Pipe_List_Coordinates.Items.Add(itr)
            Pipe_List_Coordinates.Items(g).SubItems.Add(Format(vertical, "0.00"))
            Pipe_List_Coordinates.Items(g).SubItems.Add(Format(moment, "0.00"))
            Pipe_List_Coordinates.Items(g).SubItems.Add(Format(pipeAngle, "0.00"))
            Pipe_List_Coordinates.Items(g).SubItems.Add(Format(tower1, "0.00"))
            Pipe_List_Coordinates.Items(g).SubItems.Add(Format(bending, "0.00"))
            Pipe_List_Coordinates.Items(g).SubItems.Add(Format(stressty, "0.00"))
            g = g + 1

            Chart2.Series("Pipeline").Points.AddXY(vertical, moment)

            itr = itr + 10

            ' radius keeps the largest tension seen, which is later shown as Txt_Tension.
            If radius < tower1 Then
                radius = tower1
            End If
        Loop Until moment < -Water_Depth Or Not dtz > 0

        ' txtTDP gets the last horizontal position, while itr has already advanced past the last
        ' segment, so five rows give 50. The bending shown is the last segment's, not the largest.
        txtTDP.Text = vertical
        txtSpanL.Text = itr
        Txt_Max_Bending.Text = bending
        Txt_Tension.Text = radius

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Chart2.Visible = True
            Chart2.Series("Pipeline").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            ' Each check adds another title, and unchecking removes none, so toggling stacks
            ' duplicate titles.
            Chart2.Titles.Add("J-Installation of Subsea Pipeline")
            Chart2.ChartAreas(0).AxisX.Title = "Installation position (m)"
            Chart2.ChartAreas(0).AxisX.TitleAlignment = StringAlignment.Center
            Chart2.ChartAreas(0).AxisX.TextOrientation = TextOrientation.Horizontal
            ' Axis limits are converted from text on each check, so editing them takes effect only
            ' when the box is checked again.
            Chart2.ChartAreas(0).AxisX.Minimum = Txt_Min_X_Coordinate.Text
            Chart2.ChartAreas(0).AxisX.Maximum = Txt_Max_X_Coordinate.Text
            Chart2.ChartAreas(0).AxisY.Title = "Water depth (m)"
            Chart2.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Center
            Chart2.ChartAreas(0).AxisY.TextOrientation = TextOrientation.Rotated270
            Chart2.ChartAreas(0).AxisY.Minimum = Txt_Min_Y_Coordinate.Text
            Chart2.ChartAreas(0).AxisY.Maximum = Txt_Max_Y_Coordinate.Text
            Chart2.ChartAreas(0).RecalculateAxesScale()
        ElseIf CheckBox1.Checked = False Then
            Chart2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Any other text leaves Material_Strength_Factor at its previous value.
    ''' </summary>
    Private Sub ComboBox5_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedValueChanged
        If ComboBox5.Text = "ULS/ALS" Then
            Material_Strength_Factor = 1.15
        ElseIf ComboBox5.Text = "SLS/FLS" Then
            Material_Strength_Factor = 1
        End If

    End Sub

    ''' <summary>
    ''' Runs when either ComboBox3 or ComboBox4 changes. Unmatched text keeps the old value.
    ''' </summary>
    Private Sub ComboBox3_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedValueChanged, ComboBox4.SelectedValueChanged
        ' The outer choice picks one of two factor tables and the inner choice picks the level in
        ' it, so both boxes must hold matching text before Safety_Factors changes.
        If ComboBox3.Text = "Pressure Containment" Then
            If ComboBox4.Text = "Low" Then
                Safety_Factors = 1.046
            ElseIf ComboBox4.Text = "Medium" Then
                Safety_Factors = 1.138
            ElseIf ComboBox4.Text = "High" Then
                Safety_Factors = 1.308
            End If
        ElseIf ComboBox3.Text = "Others" Then
            If ComboBox4.Text = "Low" Then
                Safety_Factors = 1.04
            ElseIf ComboBox4.Text = "Medium" Then
                Safety_Factors = 1.14
            ElseIf ComboBox4.Text = "High" Then
                Safety_Factors = 1.26
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlisted fabrication text leaves Fabrication_Factor unchanged.
    ''' </summary>
    Private Sub Cbx_Fabrication_Types_SelectedValueChanged(sender As Object, e As EventArgs) Handles Cbx_Fabrication_Types.SelectedValueChanged
        If Cbx_Fabrication_Types.Text = "Seamless" Then
            Fabrication_Factor = 1
        ElseIf Cbx_Fabrication_Types.Text = "UO & TRB & ERW" Then
            Fabrication_Factor = 0.93
        ElseIf Cbx_Fabrication_Types.Text = "UOE" Then
            Fabrication_Factor = 0.85
        End If
    End Sub

    ''' <summary>
    ''' The three cases differ only in Hoop_Stress_Factor; the longitudinal and equivalent factors
    ''' are 0.8 and 0.9 in each.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        If ComboBox1.Text = "Oil and gas pipelines, liquid hydrocarbon piping and risers" Then
            Hoop_Stress_Factor = 0.72
            Long_Stress_Factor = 0.8
            Equiv_Stress_Factor = 0.9
        ElseIf ComboBox1.Text = "Gas riser on non-production platform" Then
            Hoop_Stress_Factor = 0.6
            Long_Stress_Factor = 0.8
            Equiv_Stress_Factor = 0.9
        ElseIf ComboBox1.Text = "Gas piping, gas risers on production platform" Then
            Hoop_Stress_Factor = 0.5
            Long_Stress_Factor = 0.8
            Equiv_Stress_Factor = 0.9
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both moduli are scaled by 1,000,000 before use, so the text boxes and Modulus_Young hold
        ' values in a unit one million times larger.
        Dim youngmodule As Single = Modulus_Young * 1000000.0
        Dim youngmodule_conc As Single = Txt_Modulus_Conc.Text * 1000000
        ' Outer diameter reduced by life times corrosion allowance, then divided by 1000: 508 - 25
        ' × 0.3 = 500.5, giving 0.5005.
        Dim EOD As Single = (Txt_Outer_Diameter.Text - (Text_Life_Pipe.Text * Txt_Corrosion_Allowance.Text)) / 1000
        Dim EID As Single = Eff_In_Diameter / 1000
        ' Second moment of area of the annulus, π(D⁴ - d⁴)/64.
        Moment_In = 3.141592654 * (EOD ^ 4 - EID ^ 4) / 64

        'Count angle
        Dim EIS As Single = 3 * youngmodule_conc * Moment_Con / ((Text_Working_Length.Text / 2) ^ 3)
        Dim EIC As Single = 3 * youngmodule * Moment_In / ((Text_Working_Length.Text / 2) ^ 3)
        ' Displacement is the anchor value times 1000 times 9.8067 over the combined stiffness.
        Dim dtho As Single = (Text_Anchor.Text * 1000 * 9.8067) / (EIC + EIS)
        ' Math.Asin returns NaN once the displacement exceeds half the working length, so Angle
        ' and Max_Deflection are NaN in that case.
        Angle = Asin(dtho / (Text_Working_Length.Text / 2)) * 180 / 3.141592654
        Max_Deflection = (Text_Working_Length.Text / 2) * Tan(Angle * 3.141592654 / 180)

        TextBox17.Text = Format(Angle, "0.00")

        'FBD
        Dim bt As Single = 0
        Dim increase As Single = 5
        a = 0
        ListView1.Items.Clear()
        ' Steps the load from 0 in 100 increments up to the full anchor load; an anchor value of 2
        ' gives 19613.4 and 197 rows, from 0 to 19600.
        Do
            a = a + 1

            ' Add column to the ListView 
            ListView1.Items.Add(a)

            ' Add the subitems to the ListView row 
            ListView1.Items(a - 1).SubItems.Add(bt / 1000)
            ' dtho is only reassigned in the Else branch, so the first row tests the full-load
            ' displacement, and once any row shows Break every later row does too.
            If dtho > (Text_Working_Length.Text / 2) Then
                ListView1.Items(a - 1).SubItems.Add("Break")
                ListView1.Items(a - 1).SubItems.Add("Break")
            Else
                dtho = bt / (EIS + EIC)
                ListView1.Items(a - 1).SubItems.Add(Format(dtho, "0.00"))
                ' Angle is overwritten on each unbroken row, so the deflection curve below uses
                ' the last unbroken load's angle, or the full-load angle if every row broke.
                Angle = Asin(dtho / (Text_Working_Length.Text / 2)) * 180 / 3.141592654
                ListView1.Items(a - 1).SubItems.Add(Format(Angle, "0.00"))
            End If
            bt = bt + 100
        Loop Until bt > Text_Anchor.Text * 1000 * 9.8067

        'X axis
        Dim DefWorking(100) As Single

        Dim dx As Single
        ' Resets a and bt so the curve loop reuses them as array index and position along the
        ' length.
        a = 0
        bt = 0
        ' Draws a triangle: dx rises by 5·tan(Angle) per 5 m up to half the working length, then
        ' falls back; a length of 100 gives 21 points peaking at bt 50.
        Do
            If bt = 0 Then
                dx = 0
            ElseIf bt <= (Text_Working_Length.Text / 2) Then
                dx = dx + increase * Tan(Angle * 3.141592654 / 180)
            Else
                dx = dx - increase * Tan(Angle * 3.141592654 / 180)
            End If

            Chart1.Series("Deflection").Points.AddXY(bt, dx)
            bt = bt + increase
            ' DefWorking starts with 101 slots and grows by one only past that, so short runs
            ' leave trailing zeros.
            If a > UBound(DefWorking) Then ReDim Preserve DefWorking(a)
            DefWorking(a) = dx
            a = a + 1
        Loop Until bt > Text_Working_Length.Text

        'Maximum Deflection
        TextBox12.Text = Format(DefWorking.Max, "0.00")

    End Sub

    ''' <summary>
    ''' Mirrors CheckBox1 for Chart1, with the X limits from TextBox13 and TextBox14 and the Y
    ''' minimum and maximum from TextBox16 and TextBox15.
    ''' </summary>
    Private Sub CheckBox_Plot_Seabed_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Plot_Seabed.CheckedChanged
        If CheckBox_Plot_Seabed.Checked = True Then
            Chart1.Visible = True
            Chart1.Series("Deflection").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            Chart1.Titles.Add("Anchor effect on Pipeline deflection")
            Chart1.ChartAreas(0).AxisX.Title = "Length of Disrupted Pipeline (m)"
            Chart1.ChartAreas(0).AxisX.TitleAlignment = StringAlignment.Center
            Chart1.ChartAreas(0).AxisX.TextOrientation = TextOrientation.Horizontal
            Chart1.ChartAreas(0).AxisX.Minimum = TextBox13.Text
            Chart1.ChartAreas(0).AxisX.Maximum = TextBox14.Text
            Chart1.ChartAreas(0).AxisY.Title = "Length of Pulled Pipeline (m)"
            Chart1.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Center
            Chart1.ChartAreas(0).AxisY.TextOrientation = TextOrientation.Rotated270
            Chart1.ChartAreas(0).AxisY.Minimum = TextBox16.Text
            Chart1.ChartAreas(0).AxisY.Maximum = TextBox15.Text
            Chart1.ChartAreas(0).RecalculateAxesScale()
        ElseIf CheckBox_Plot_Seabed.Checked = False Then
            Chart1.Visible = False
        End If
    End Sub
End Class
End Namespace
