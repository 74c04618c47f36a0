' Computes how far each end of a seabed pipeline moves under operating temperature and pressure,
' decides whether the line is long or short, compares a design strain with a rule strain, and
' shows Pass, Fail or Burst on the form. End_Expan reads temperatures, length and friction from
' text boxes and combines them with class fields set elsewhere (modulus, pressures, diameters,
' submerged weight), scaling MPa and millimetre inputs to SI. The selected temperature profile
' (exponential, linear or uniform) picks one of three parallel formula sets. Each set computes
' both the long-pipe and the short-pipe quantities, and a length comparison then chooses which to
' display. The status text it writes then drives the images and the safety factor.
' Btn_Installation_Click scales Chart2 from the coordinate boxes before calling Installation, and
' Load_Controlled writes plastic capacities and the flow and pressure factors, also setting the
' plasticAxial and outfactor fields.
Namespace PRIDALIN
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class fields such as Submerged_Weight, Modulus_Young and Burst_Pressure must be set before
    ''' this runs. Text boxes are converted to Double implicitly, so non-numeric text throws an
    ''' InvalidCastException.
    ''' </summary>
    Private Sub End_Expan()
        Dim Temp_Inlet, Temp_Install, Temp_Ambient, Temp_Outlet, Temp_Install2 As Double
        ' Agree convention= Tensile Stress = Positive, Compressive = Negative , Tensile Strain = Positive , Compressive = Negative. 
        'units SI

        Temp_Inlet = Txt_Inlet_Temp.Text
        Temp_Outlet = Txt_Out_Temp.Text
        Temp_Install = Txt_Install_Temp.Text

        'Temp_increase Due to Operation 
        Temp_Ambient = Temp_Outlet - Temp_Install
        ' Inlet rise over installation; the line above holds the outlet rise. With inlet 80,
        ' outlet 40 and installation 10, Temp_Install2 is 70 and Temp_Ambient is 30.
        Temp_Install2 = Temp_Inlet - Temp_Install
        ' Scaled by 1e6 to pascals, like the other MPa inputs below; 10 becomes 1.0E7.
        Dim Internal_Press As Double = Internal_Pressure * 1000000.0

        ' Metres, in locals: the fields keep their millimetres for InertiaMoment and the Installation.
        Dim Eff_Out_Diameter As Single = Me.Eff_Out_Diameter / 1000
        ' Single precision. Two walls come off the outside diameter, so 0.3239 and 0.0127 give an
        ' inside diameter of 0.2985.
        Dim Initial_Pipe_Thickness As Single = Selected_Wall_Thickness / 1000
        Dim Eff_in_Diameter As Single = Eff_Out_Diameter - (2 * Initial_Pipe_Thickness)
        ' Full disc areas πr² of each diameter. The outer one is the area in every E1·A stiffness
        ' and thermal-force term below.
        Dim Outer_Cross_Section_Area As Single = 3.141592654 * ((Eff_Out_Diameter / 2) ^ 2)
        Dim Inner_Cross_Section_Area As Single = 3.141592654 * ((Eff_in_Diameter / 2) ^ 2)

        Dim Friction_Factor, Thermal_Coeff, Line_Length, Force_Pressure_Const, Pressure_Head, SMYS_Pa, SMTS_Pa As Double
        Dim E1 As Single
        Dim q, B, Usage_Factor, D1, Y, Alpha, Factor2 As Double
        Dim Rule_Strain_Inlet, Rule_Strain_Outlet, Rule_Strain_Inlet2, Rule_Strain_Outlet2, Rule_Strain_Inlet3, Rule_Strain_Outlet3 As Double
        Dim Rule_Strain_Inlet4, Rule_Strain_Outlet4, Rule_Strain_Inlet5, Rule_Strain_Outlet5, Rule_Strain_Inlet6, Rule_Strain_Outlet6 As Double
        Dim Long_Pressure_Stress, Long_Pressure_Stress_2, Long_Pressure_Stress_4 As Single
        Dim Long_Pressure_Stress_to_0_O As Double
        Dim n, n2, n3 As Integer
        Dim Expansion_Inlet, Expansion_Outlet, Expansion_Inlet2, Expansion_Outlet2 As Double
        Dim Expansion_Inlet_22, Expansion_Outlet_22, Expansion_Inlet_33, Expansion_Outlet_33 As Double
        Dim Exp_force, Exp_force2, Exp_force3, Exp_force4, Exp_force5 As Double
        Dim Friction_force_inlet, Friction_force_outlet, Friction_force_inlet2, Friction_force_outlet2, Friction_force_outlet3 As Double
        Dim Pressure_Force, Pressure_Force2, Pressure_Force3, Pressure_Force4 As Double
        Dim Pressure_Force6, Pressure_Force7 As Single
        Dim Line_Expan, Line_Expan2, Total_Expansion_Factor As Double

        ' An empty box falls back to a friction factor of 0.017. Any other text is converted
        ' implicitly.
        If Txt_friction_factor.Text = "" Then
            Friction_Factor = 0.017
        Else
            Friction_Factor = Txt_friction_factor.Text
        End If
        Thermal_Coeff = Thermal_Exp
        Line_Length = Txt_Over_All.Text

        ' The overall length box is divided by 1000 to bring it to the SI units used elsewhere;
        ' 5,000,000 becomes 5000.
        Line_Length = Line_Length / 1000

        ' This constant end force enters every anchor-length and displacement formula as a fixed
        ' axial load at the free end.
        Force_Pressure_Const = Txt_Force_Pressure_Const.Text * 1000 ' kN to N
        ' Hydrostatic external pressure ρ·g·h with g = 9.8067. For example, 1025 × 9.8067 × 100 ≈
        ' 1.005E6 Pa.
        Pressure_Head = Sea_Water_density * 9.8067 * Water_Depth
        SMYS_Pa = inSMYS * 1000000.0
        SMTS_Pa = inSMTS * 1000000.0


        ' E1 is a Single, so the modulus in pascals keeps only about seven significant digits.
        E1 = Modulus_Young * 1000000.0
        ' q, the burst pressure in pascals, is checked against internal pressure for the Burst
        ' outcome and is the numerator of PSF.
        q = Burst_Pressure * 1000000.0
        ' B is picked from bands of D/t. A ratio of exactly 25 matches no branch, so B stays 0
        ' and the rule strain becomes 0.
        If ((Eff_Out_Diameter / Initial_Pipe_Thickness) >= 60) Then
            B = 0.6
        ElseIf (55 < (Eff_Out_Diameter / Initial_Pipe_Thickness)) Then
            B = 0.65
        ElseIf (50 < (Eff_Out_Diameter / Initial_Pipe_Thickness)) Then
            B = 0.7
        ElseIf (45 < (Eff_Out_Diameter / Initial_Pipe_Thickness)) Then
            B = 0.75
        ElseIf (40 < (Eff_Out_Diameter / Initial_Pipe_Thickness)) Then
            B = 0.8
        ElseIf (35 < (Eff_Out_Diameter / Initial_Pipe_Thickness)) Then
            B = 0.85
        ElseIf (30 < (Eff_Out_Diameter / Initial_Pipe_Thickness)) Then
            B = 0.9
        ElseIf (25 < (Eff_Out_Diameter / Initial_Pipe_Thickness)) Then
            B = 0.95
        ElseIf ((Eff_Out_Diameter / Initial_Pipe_Thickness) < 25) Then
            B = 1
        End If

        Usage_Factor = 0.93
        ' Rule strain = D1·Y·Alpha. For example, t/D = 0.0392 gives D1 = 0.78 × 0.0292 ≈ 0.0228.
        ' Internal 1.0E7, head 1.0E6 and q = 3.0E7 give Y = 1 + 5.75 × 0.3 = 2.725.
        D1 = (0.78 * ((Initial_Pipe_Thickness / Eff_Out_Diameter) - 0.01))
        Y = 1 + (5.75 * ((Internal_Press - Pressure_Head) / q))
        Alpha = 1.1150018222907798 * B
        Factor2 = D1 * Y * Alpha
        ' All twelve slots get the same value. Each branch below reads its own pair, so every
        ' branch shows the same rule strain.
        Rule_Strain_Inlet = Factor2
        Rule_Strain_Outlet = Factor2
        Rule_Strain_Inlet2 = Factor2
        Rule_Strain_Outlet2 = Factor2
        Rule_Strain_Inlet3 = Factor2
        Rule_Strain_Outlet3 = Factor2
        Rule_Strain_Inlet4 = Factor2
        Rule_Strain_Outlet4 = Factor2
        Rule_Strain_Inlet5 = Factor2
        Rule_Strain_Outlet5 = Factor2
        Rule_Strain_Inlet6 = Factor2
        Rule_Strain_Outlet6 = Factor2

        ' Exact, case-sensitive match. Any other text skips all three calculations and leaves the
        ' result boxes with their earlier contents, which the picture and safety-factor steps
        ' below then read.
        If Cbx_Temp_Graph.Text = "EXPONENTIAL" Then

            ' LAMBDA is a class field. It is the length scale of the exponential temperature decay
            ' used in every e^(±x/LAMBDA) term.
            LAMBDA = Txt_Lambda.Text
            ' Fixed-point iteration for the inlet anchor length L = (F + E·α·ΔT·A·e^(−L/λ)) /
            ' (μ·W). It starts at 0 and runs exactly 14 passes (n = 0 to 13), with Single rounding
            ' at each pass.
            Long_Pressure_Stress = 0
            For n = 0 To 13
                Long_Pressure_Stress = (Force_Pressure_Const + E1 * Thermal_Coeff * Temp_Install2 * Outer_Cross_Section_Area * 2.718281828 ^ (-Long_Pressure_Stress / LAMBDA)) / (Submerged_Weight * Friction_Factor)
            Next

            ' Inlet end displacement as strain integrated over the anchor length. It is a friction
            ' part L/(EA)·(F − μWL/2) plus a thermal part α·ΔT·λ·(1 − e^(−L/λ)) from the decaying
            ' temperature.
            Expansion_Inlet = Long_Pressure_Stress / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const - Friction_Factor * Submerged_Weight * Long_Pressure_Stress / 2) + Thermal_Coeff * Temp_Install2 * LAMBDA * (1 - 2.718281828 ^ (-Long_Pressure_Stress / LAMBDA))
            ' Thermal force at the anchor point, where the inlet temperature rise has decayed by
            ' e^(−L/λ).
            Exp_force = E1 * Outer_Cross_Section_Area * Thermal_Coeff * Temp_Install2 * 2.718281828 ^ (-Long_Pressure_Stress / LAMBDA)
            Friction_force_inlet = Friction_Factor * Submerged_Weight * Long_Pressure_Stress
            Pressure_Force = -1 * (Poisson_Ratio * ((Internal_Press * Eff_in_Diameter - Pressure_Head * Eff_Out_Diameter) / (2 * Initial_Pipe_Thickness)) - E1 * Thermal_Coeff * Temp_Install2) * Outer_Cross_Section_Area

            Long_Pressure_Stress_2 = 0
            ' Same 14-pass iteration for the outlet, using Temp_Ambient and an exponent of the
            ' opposite sign, e^(+L/λ).
            For n2 = 0 To 13
                Long_Pressure_Stress_2 = (Force_Pressure_Const + E1 * Thermal_Coeff * Temp_Ambient * Outer_Cross_Section_Area * 2.718281828 ^ (Long_Pressure_Stress_2 / LAMBDA)) / (Submerged_Weight * Friction_Factor)
            Next

            ' Mirrors the inlet displacement, with (e^(L/λ) − 1) in place of (1 − e^(−L/λ)).
            Expansion_Outlet = Long_Pressure_Stress_2 / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const - Friction_Factor * Submerged_Weight * Long_Pressure_Stress_2 / 2) + Thermal_Coeff * Temp_Ambient * LAMBDA * (2.718281828 ^ (Long_Pressure_Stress_2 / LAMBDA) - 1)
            Exp_force2 = E1 * Thermal_Coeff * Temp_Ambient * Outer_Cross_Section_Area * 2.718281828 ^ (Long_Pressure_Stress_2 / LAMBDA)
            Pressure_Force2 = (Poisson_Ratio * ((Internal_Press * Eff_in_Diameter - Pressure_Head * Eff_Out_Diameter) / (2 * Initial_Pipe_Thickness)) - E1 * Thermal_Coeff * Temp_Ambient) * Outer_Cross_Section_Area

            Long_Pressure_Stress_4 = 0
            ' Short-pipe split point x from the inlet, balancing the inlet thermal force at x
            ' against the outlet one at Line_Length − x. With both thermal terms zero it reduces
            ' to μ·W·L / (2μ·W) = L/2.
            For n3 = 0 To 13
                Long_Pressure_Stress_4 = (E1 * Thermal_Coeff * Outer_Cross_Section_Area * (Temp_Install2 * 2.718281828 ^ (-Long_Pressure_Stress_4 / LAMBDA) - Temp_Ambient * 2.718281828 ^ ((Line_Length - Long_Pressure_Stress_4) / LAMBDA)) + Friction_Factor * Submerged_Weight * Line_Length) / (2 * Friction_Factor * Submerged_Weight)
            Next
            Exp_force3 = E1 * Thermal_Coeff * Outer_Cross_Section_Area * 2.718281828 ^ (-Long_Pressure_Stress_4 / LAMBDA)
            Friction_force_inlet2 = Friction_Factor * Submerged_Weight * Long_Pressure_Stress_4
            Expansion_Inlet2 = Long_Pressure_Stress_4 / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const - Friction_Factor * Submerged_Weight * Long_Pressure_Stress_4 / 2) + Thermal_Coeff * Temp_Install2 * LAMBDA * (1 - 2.718281828 ^ (-Long_Pressure_Stress_4 / LAMBDA))
            Pressure_Force3 = -1 * ((Internal_Press * Outer_Cross_Section_Area - Pressure_Head * (Outer_Cross_Section_Area + Inner_Cross_Section_Area) - Friction_force_inlet2) / Outer_Cross_Section_Area) * Outer_Cross_Section_Area
            ' The outlet side of a short pipe is the remaining length, so the two sides add to
            ' Line_Length.
            Long_Pressure_Stress_to_0_O = Line_Length - Long_Pressure_Stress_4
            Exp_force5 = E1 * Thermal_Coeff * Outer_Cross_Section_Area * Temp_Ambient * 2.718281828 ^ (Long_Pressure_Stress_to_0_O / LAMBDA)
            Friction_force_outlet3 = Friction_Factor * Submerged_Weight * Long_Pressure_Stress_to_0_O
            Expansion_Outlet2 = Long_Pressure_Stress_to_0_O / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const - Friction_Factor * Submerged_Weight * Long_Pressure_Stress_to_0_O / 2) + Thermal_Coeff * Temp_Ambient * LAMBDA * (2.718281828 ^ (Long_Pressure_Stress_to_0_O / LAMBDA) - 1)
            Pressure_Force4 = -1 * ((Internal_Press * Outer_Cross_Section_Area - Pressure_Head * (Outer_Cross_Section_Area + Inner_Cross_Section_Area) - Friction_force_outlet3) / Outer_Cross_Section_Area) * Outer_Cross_Section_Area
            ' If the two free-end anchor lengths sum to less than the line, the zones do not meet
            ' and long-pipe results are shown; otherwise short-pipe results are shown. For
            ' example, 1200 + 900 on a 3000 line is long, and on a 2000 line it is short. An exact
            ' tie matches neither branch and writes nothing.
            Total_Expansion_Factor = Long_Pressure_Stress + Long_Pressure_Stress_2

            If Total_Expansion_Factor < Line_Length Then
                Txt_Pipe_Case.Text = "LONG PIPE"

                ' Scientific format, so 0.012345 shows as 1.23450E-002.
                Txt_Inlet_Expansion.Text = Format(Expansion_Inlet, "0.00000E000")
                Txt_Outlet_Expansion.Text = Format(Expansion_Outlet, "0.00000E000")
                ' Burst takes precedence over the strain check. A tie in either comparison here
                ' leaves the status box holding its earlier text.
                If (q > Internal_Press) Then
                    ' Design strain is the mean strain, end displacement divided by anchor length.
                    ' The end passes only when the rule strain is strictly larger.
                    If Rule_Strain_Inlet > Expansion_Inlet / Long_Pressure_Stress Then
                        Txt_Inlet_Load_Disp_Control.Text = "Pass"
                    ElseIf Rule_Strain_Inlet < Expansion_Inlet / Long_Pressure_Stress Then
                        Txt_Inlet_Load_Disp_Control.Text = "Fail"

                    End If
                    If Rule_Strain_Outlet > Expansion_Outlet / Long_Pressure_Stress_2 Then
                        Txt_Outlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Outlet < Expansion_Outlet / Long_Pressure_Stress_2 Then
                        Txt_Outlet_Load_Disp_Control.Text = "Fail"
                    End If
                ElseIf (q < Internal_Press) Then
                    Txt_Inlet_Load_Disp_Control.Text = "Burst"
                    Txt_Outlet_Load_Disp_Control.Text = "Burst"

                End If

                ' The same ratios used in the Pass/Fail tests are displayed, so the shown strain
                ' and the verdict always agree.
                Txt_Inlet_Design_Strain.Text = Format(Expansion_Inlet / Long_Pressure_Stress, "0.00000E000")
                Txt_Outet_Design_Strain.Text = Format(Expansion_Outlet / Long_Pressure_Stress_2, "0.00000E000")
                Txt_Inlet_Rule_Strain.Text = Format(Rule_Strain_Inlet, "0.00000E000")
                Txt_Outet_Rule_Strain.Text = Format(Rule_Strain_Outlet, "0.00000E000")
            ElseIf (Total_Expansion_Factor > Line_Length) Then
                Txt_Pipe_Case.Text = "SHORT PIPE"
                Txt_Inlet_Expansion.Text = Format(Expansion_Inlet2, "0.00000E000")
                Txt_Outlet_Expansion.Text = Format(Expansion_Outlet2, "0.00000E000")
                If (q > Internal_Press) Then
                    ' Short-pipe inlet strain divides by the split point x found by the third
                    ' iteration.
                    If Rule_Strain_Inlet2 > Expansion_Inlet2 / Long_Pressure_Stress_4 Then
                        Txt_Inlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Inlet2 < Expansion_Inlet2 / Long_Pressure_Stress_4 Then
                        Txt_Inlet_Load_Disp_Control.Text = "Fail"

                    End If
                    ' Outlet strain divides by the outlet share, Line_Length − x.
                    If Rule_Strain_Outlet2 > Expansion_Outlet2 / Long_Pressure_Stress_to_0_O Then
                        Txt_Outlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Outlet2 < Expansion_Outlet2 / Long_Pressure_Stress_to_0_O Then
                        Txt_Outlet_Load_Disp_Control.Text = "Fail"

                    End If
                ElseIf (q < Internal_Press) Then
                    Txt_Inlet_Load_Disp_Control.Text = "Burst"
                    Txt_Outlet_Load_Disp_Control.Text = "Burst"

                End If
                Txt_Inlet_Design_Strain.Text = Format(Expansion_Inlet2 / Long_Pressure_Stress_4, "0.00000E000")
                Txt_Outet_Design_Strain.Text = Format(Expansion_Outlet2 / Long_Pressure_Stress_to_0_O, "0.00000E000")
                Txt_Inlet_Rule_Strain.Text = Format(Rule_Strain_Inlet2, "0.00000E000")
                Txt_Outet_Rule_Strain.Text = Format(Rule_Strain_Outlet2, "0.00000E000")

            End If

        ElseIf Cbx_Temp_Graph.Text = "LINEAR" Then


            ' Linear profile, with the temperature rise falling by ΔTin/L per unit length. For
            ' example, 70 over 5000 gives a slope of −0.014. Line_Expan2 flips the sign for the
            ' outlet end.
            Line_Expan = -(Temp_Install2 / Line_Length)
            ' Closed-form anchor length, not a displacement: friction μ·W·x balances the end force
            ' plus a thermal force whose temperature varies linearly. That gives x = (F + EαAΔT) /
            ' (μW − EαA·slope).
            Expansion_Inlet = (Force_Pressure_Const + E1 * Thermal_Coeff * Outer_Cross_Section_Area * Temp_Install2) / (Friction_Factor * Submerged_Weight - E1 * Thermal_Coeff * Outer_Cross_Section_Area * Line_Expan)
            Exp_force = E1 * Thermal_Coeff * Outer_Cross_Section_Area * Temp_Install2 + E1 * Thermal_Coeff * Outer_Cross_Section_Area * Line_Expan * Expansion_Inlet
            Friction_force_inlet = Friction_Factor * Submerged_Weight * Expansion_Inlet
            ' Displacement x/(EA)·(F + EαAΔT + x/2·(EαA·slope − μW)), the integral of axial strain
            ' over the anchor length. In this branch the *_22 and *_33 names hold displacements.
            Expansion_Inlet_22 = Expansion_Inlet / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const + E1 * Thermal_Coeff * Outer_Cross_Section_Area * Temp_Install2 + Expansion_Inlet / 2 * (E1 * Thermal_Coeff * Outer_Cross_Section_Area * Line_Expan - Friction_Factor * Submerged_Weight))
            Pressure_Force = -1 * ((Poisson_Ratio * ((Internal_Press * Eff_in_Diameter - Pressure_Head * Eff_Out_Diameter) / (2 * Initial_Pipe_Thickness)) - E1 * Thermal_Coeff * Temp_Install2) * Outer_Cross_Section_Area) / 1000

            Line_Expan2 = -Line_Expan
            ' Same balance from the outlet end, using the outlet rise and the reversed slope.
            Expansion_Outlet = (Force_Pressure_Const + E1 * Thermal_Coeff * Outer_Cross_Section_Area * Temp_Ambient) / (Friction_Factor * Submerged_Weight - E1 * Thermal_Coeff * Outer_Cross_Section_Area * Line_Expan2)
            Exp_force2 = E1 * Thermal_Coeff * Outer_Cross_Section_Area * Temp_Ambient + E1 * Thermal_Coeff * Outer_Cross_Section_Area * Line_Expan2 * Expansion_Outlet
            Friction_force_outlet = Friction_Factor * Submerged_Weight * Expansion_Outlet
            Expansion_Outlet_22 = Expansion_Outlet / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const + E1 * Thermal_Coeff * Outer_Cross_Section_Area * Temp_Ambient + Expansion_Outlet / 2 * (E1 * Thermal_Coeff * Outer_Cross_Section_Area * Line_Expan2 - Friction_Factor * Submerged_Weight))
            Pressure_Force2 = (Poisson_Ratio * ((Internal_Press * Eff_in_Diameter - Pressure_Head * Eff_Out_Diameter) / (2 * Initial_Pipe_Thickness)) - E1 * Thermal_Coeff * Temp_Ambient) * Outer_Cross_Section_Area / 1000

            ' Short-pipe split point: half the line plus half the offset from the difference in
            ' end rises. Equal rises give exactly L/2.
            Expansion_Inlet2 = 0.5 * (E1 * Outer_Cross_Section_Area * Thermal_Coeff * (Temp_Install2 - Temp_Ambient) / (Friction_Factor * Submerged_Weight - E1 * Outer_Cross_Section_Area * Thermal_Coeff * Line_Expan) + Line_Length)
            Exp_force3 = E1 * Outer_Cross_Section_Area * Thermal_Coeff * Temp_Install2 + E1 * Outer_Cross_Section_Area * Thermal_Coeff * Line_Expan * Expansion_Inlet2
            Friction_force_inlet2 = Friction_Factor * Submerged_Weight * Expansion_Inlet2
            Expansion_Inlet_33 = Expansion_Inlet2 / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const + E1 * Outer_Cross_Section_Area * Thermal_Coeff * Temp_Install2 + Expansion_Inlet2 / 2 * (E1 * Outer_Cross_Section_Area * Thermal_Coeff * Line_Expan - Friction_Factor * Submerged_Weight))
            Pressure_Force3 = -1 * ((Internal_Press * Outer_Cross_Section_Area - Pressure_Head * (Outer_Cross_Section_Area + Inner_Cross_Section_Area) - Friction_force_inlet2) / Outer_Cross_Section_Area) * Outer_Cross_Section_Area

            Expansion_Outlet2 = Line_Length - Expansion_Inlet2
            Exp_force4 = E1 * Outer_Cross_Section_Area * Thermal_Coeff * Temp_Ambient + E1 * Outer_Cross_Section_Area * Thermal_Coeff * Line_Expan2 * Expansion_Outlet2
            Friction_force_outlet2 = Friction_Factor * Submerged_Weight * Expansion_Outlet2
            Expansion_Outlet_33 = Expansion_Outlet2 / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const + E1 * Outer_Cross_Section_Area * Thermal_Coeff * Temp_Ambient + Expansion_Outlet2 / 2 * (E1 * Outer_Cross_Section_Area * Thermal_Coeff * Line_Expan2 - Friction_Factor * Submerged_Weight))
            Pressure_Force4 = (Internal_Press * Outer_Cross_Section_Area - Pressure_Head * (Outer_Cross_Section_Area + Inner_Cross_Section_Area) - Friction_force_outlet2) / Outer_Cross_Section_Area * Outer_Cross_Section_Area

            ' The long/short choice follows the anchor-length sum. Results use fixed format
            ' 0.00000, so strains below 0.000005 display as 0.00000.
            Total_Expansion_Factor = Expansion_Inlet + Expansion_Outlet
            If Total_Expansion_Factor < Line_Length Then
                Txt_Pipe_Case.Text = "LONG PIPE"
                Txt_Inlet_Expansion.Text = Format(Expansion_Inlet_22, "0.00000")
                Txt_Outlet_Expansion.Text = Format(Expansion_Outlet_22, "0.00000")
                If (q > Internal_Press) Then
                    ' Design strain is displacement over anchor length, both from the long-pipe
                    ' set above.
                    If Rule_Strain_Inlet3 > Expansion_Inlet_22 / Expansion_Inlet Then
                        Txt_Inlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Inlet3 < Expansion_Inlet_22 / Expansion_Inlet Then

                        Txt_Inlet_Load_Disp_Control.Text = "Fail"
                    End If
                    If Rule_Strain_Outlet3 > Expansion_Outlet_22 / Expansion_Outlet Then
                        Txt_Outlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Outlet3 < Expansion_Outlet_22 / Expansion_Outlet Then
                        Txt_Outlet_Load_Disp_Control.Text = "Fail"
                    End If
                ElseIf (q < Internal_Press) Then
                    Txt_Inlet_Load_Disp_Control.Text = "Burst"
                    Txt_Outlet_Load_Disp_Control.Text = "Burst"

                End If


                Txt_Inlet_Design_Strain.Text = Format(Expansion_Inlet_22 / Expansion_Inlet, "0.00000")
                Txt_Outet_Design_Strain.Text = Format(Expansion_Outlet_22 / Expansion_Outlet, "0.00000")
                Txt_Inlet_Rule_Strain.Text = Format(Rule_Strain_Inlet3, "0.00000")
                Txt_Outet_Rule_Strain.Text = Format(Rule_Strain_Outlet3, "0.00000")
            ElseIf Total_Expansion_Factor > Line_Length Then
                Txt_Pipe_Case.Text = "SHORT PIPE"

                Txt_Inlet_Expansion.Text = Format(Expansion_Inlet_33, "0.00000")
                Txt_Outlet_Expansion.Text = Format(Expansion_Outlet_33, "0.00000")
                If (q > Internal_Press) Then
                    ' Short-pipe strains divide the *_33 displacements by the split lengths
                    ' Expansion_Inlet2 and Expansion_Outlet2.
                    If Rule_Strain_Inlet4 > Expansion_Inlet_33 / Expansion_Inlet2 Then
                        Txt_Inlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Inlet4 < Expansion_Inlet_33 / Expansion_Inlet2 Then
                        Txt_Inlet_Load_Disp_Control.Text = "Fail"

                    End If
                    If Rule_Strain_Outlet4 > Expansion_Outlet_33 / Expansion_Outlet2 Then

                        Txt_Outlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Outlet4 < Expansion_Outlet_33 / Expansion_Outlet2 Then
                        Txt_Outlet_Load_Disp_Control.Text = "Fail"

                    End If
                ElseIf (q < Internal_Press) Then
                    Txt_Inlet_Load_Disp_Control.Text = "Burst"
                    Txt_Outlet_Load_Disp_Control.Text = "Burst"

                End If
                Txt_Inlet_Design_Strain.Text = Format(Expansion_Inlet_33 / Expansion_Inlet2, "0.00000")
                Txt_Outet_Design_Strain.Text = Format(Expansion_Outlet_33 / Expansion_Outlet2, "0.00000")
                Txt_Inlet_Rule_Strain.Text = Format(Rule_Strain_Inlet4, "0.00000")
                Txt_Outet_Rule_Strain.Text = Format(Rule_Strain_Outlet4, "0.00000")

            End If


        ElseIf Cbx_Temp_Graph.Text = "UNIFORM" Then

            ' Uniform profile with constant ΔT, so the anchor length is (F + EαAΔT)/(μW). For
            ' example, F = 0, a thermal force of 2.0E6 and μW = 400 give 5000.
            Exp_force = E1 * Outer_Cross_Section_Area * Thermal_Coeff * Temp_Install2
            Expansion_Inlet = (Force_Pressure_Const + Exp_force) / (Friction_Factor * Submerged_Weight)
            Friction_force_inlet = Friction_Factor * Submerged_Weight * Expansion_Inlet
            ' Friction grows linearly from the free end, so displacement = x/(EA)·(F + EαAΔT −
            ' μWx/2).
            Expansion_Inlet_22 = Expansion_Inlet / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const + Exp_force - Friction_Factor * Submerged_Weight * Expansion_Inlet / 2)
            Pressure_Force = (Poisson_Ratio * (Internal_Press * Eff_in_Diameter - Pressure_Head * Eff_Out_Diameter) / (2 * Initial_Pipe_Thickness) - E1 * Thermal_Coeff * Temp_Install2) * Outer_Cross_Section_Area / 1000

            Exp_force2 = E1 * Outer_Cross_Section_Area * Thermal_Coeff * Temp_Ambient
            Expansion_Outlet = (Force_Pressure_Const + Exp_force2) / (Friction_Factor * Submerged_Weight)
            Friction_force_outlet = Friction_Factor * Submerged_Weight * Expansion_Outlet
            Expansion_Outlet_22 = Expansion_Outlet / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const + Exp_force2 - Friction_Factor * Submerged_Weight * Expansion_Outlet / 2)
            Pressure_Force2 = (Poisson_Ratio * (Internal_Press * Eff_in_Diameter - Pressure_Head * Eff_Out_Diameter) / (2 * Initial_Pipe_Thickness) - E1 * Thermal_Coeff * Temp_Ambient) * Outer_Cross_Section_Area / 1000

            ' A uniform short pipe is symmetric, so each end anchors at mid-length.
            Expansion_Inlet2 = Line_Length / 2
            Friction_force_inlet2 = Friction_Factor * Submerged_Weight * Expansion_Inlet2
            Exp_force3 = E1 * Outer_Cross_Section_Area * Thermal_Coeff * Temp_Install2
            Expansion_Inlet_33 = Expansion_Inlet2 / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const + Exp_force3 - Friction_Factor * Submerged_Weight * Expansion_Inlet2 / 2)
            Pressure_Force3 = (Internal_Press * Outer_Cross_Section_Area - Pressure_Head * (Outer_Cross_Section_Area + Inner_Cross_Section_Area) - Friction_force_inlet2) / Outer_Cross_Section_Area * Outer_Cross_Section_Area / 1000

            Expansion_Outlet2 = Line_Length - Expansion_Inlet2
            Friction_force_outlet2 = Friction_Factor * Submerged_Weight * Expansion_Outlet2
            ' Outlet short-pipe displacement uses the outlet thermal force Exp_force2 from the
            ' long-pipe set.
            Expansion_Outlet_33 = Expansion_Outlet2 / (E1 * Outer_Cross_Section_Area) * (Force_Pressure_Const + Exp_force2 - Friction_Factor * Submerged_Weight * Expansion_Outlet2 / 2)
            Pressure_Force4 = (Internal_Press * Outer_Cross_Section_Area - Pressure_Head * (Outer_Cross_Section_Area + Inner_Cross_Section_Area) - Friction_force_inlet2) / Outer_Cross_Section_Area * Outer_Cross_Section_Area / 1000

            Total_Expansion_Factor = Expansion_Inlet + Expansion_Outlet
            ' Pressure_Force6 and Pressure_Force7 hold the inlet and outlet design strains in this
            ' branch. They are reset to 0, so a tie on length displays zero strains.
            Pressure_Force6 = 0
            Pressure_Force7 = 0
            If Total_Expansion_Factor < Line_Length Then
                Txt_Pipe_Case.Text = "LONG PIPE"
                Txt_Inlet_Expansion.Text = Format(Expansion_Inlet_22, "0.00000")
                Txt_Outlet_Expansion.Text = Format(Expansion_Outlet_22, "0.00000")

                ' Displacement over anchor length, stored as Single.
                Pressure_Force6 = Expansion_Inlet_22 / Expansion_Inlet
                Pressure_Force7 = Expansion_Outlet_22 / Expansion_Outlet

                If (q > Internal_Press) Then
                    If Rule_Strain_Inlet5 > Pressure_Force6 Then
                        Txt_Inlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Inlet5 < Pressure_Force6 Then
                        Txt_Inlet_Load_Disp_Control.Text = "Fail"

                    End If
                    If Rule_Strain_Outlet5 > Expansion_Outlet_22 / Expansion_Outlet Then
                        Txt_Outlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Outlet5 < Expansion_Outlet_22 / Expansion_Outlet Then
                        Txt_Outlet_Load_Disp_Control.Text = "Fail"

                    End If
                ElseIf (q < Internal_Press) Then
                    Txt_Inlet_Load_Disp_Control.Text = "Burst"
                    Txt_Outlet_Load_Disp_Control.Text = "Burst"

                End If
                Txt_Inlet_Design_Strain.Text = Format(Pressure_Force6, "0.00000")
                Txt_Outet_Design_Strain.Text = Format(Pressure_Force7, "0.00000")
                Txt_Inlet_Rule_Strain.Text = Format(Rule_Strain_Inlet5, "0.00000")
                Txt_Outet_Rule_Strain.Text = Format(Rule_Strain_Outlet5, "0.00000")
            ElseIf (Total_Expansion_Factor > Line_Length) Then
                Txt_Pipe_Case.Text = "SHORT PIPE"
                Txt_Inlet_Expansion.Text = Format(Expansion_Inlet_33, "0.00000")
                Txt_Outlet_Expansion.Text = Format(Expansion_Outlet_33, "0.00000")
                ' Both divide by Expansion_Inlet2, the half length, which equals Expansion_Outlet2
                ' in the uniform case.
                Pressure_Force6 = Expansion_Inlet_33 / Expansion_Inlet2
                Pressure_Force7 = Expansion_Outlet_33 / Expansion_Inlet2

                If (q > Internal_Press) Then
                    If Rule_Strain_Inlet6 > Pressure_Force6 Then
                        Txt_Inlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Inlet6 < Pressure_Force6 Then
                        Txt_Inlet_Load_Disp_Control.Text = "Fail"

                    End If
                    If Rule_Strain_Outlet6 > Pressure_Force7 Then
                        Txt_Outlet_Load_Disp_Control.Text = "Pass"

                    ElseIf Rule_Strain_Outlet6 < Pressure_Force7 Then
                        Txt_Outlet_Load_Disp_Control.Text = "Fail"
                    End If
                ElseIf (q < Internal_Press) Then
                    Txt_Inlet_Load_Disp_Control.Text = "Burst"
                    Txt_Outlet_Load_Disp_Control.Text = "Burst"

                End If
            End If
            ' These writes follow the long/short If, so in the uniform case they overwrite the
            ' long-pipe writes above. The *6 rule strain equals the *5 one.
            Txt_Inlet_Design_Strain.Text = Format(Pressure_Force6, "0.00000")
            Txt_Outet_Design_Strain.Text = Format(Pressure_Force7, "0.00000")
            Txt_Inlet_Rule_Strain.Text = Format(Rule_Strain_Inlet6, "0.00000")
            Txt_Outet_Rule_Strain.Text = Format(Rule_Strain_Outlet6, "0.00000")
        End If

        ' Images follow the final status text, including text left from an earlier run. Pass loads
        ' Accept.PNG, and Fail and Burst load Cancel.PNG. Files come from the current working
        ' directory, and a missing file raises FileNotFoundException to the caller.
        If Txt_Inlet_Load_Disp_Control.Text = "Pass" Then
            Picture_Inlet.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), "Accept.PNG"))
        End If

        If Txt_Outlet_Load_Disp_Control.Text = "Pass" Then
            PictureOutlet.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), "Accept.PNG"))
        End If
        If Txt_Inlet_Load_Disp_Control.Text = "Fail" Then
            Picture_Inlet.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If

        If Txt_Outlet_Load_Disp_Control.Text = "Fail" Then
            PictureOutlet.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If
        If Txt_Inlet_Load_Disp_Control.Text = "Burst" Then
            Picture_Inlet.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If

        If Txt_Outlet_Load_Disp_Control.Text = "Burst" Then
            PictureOutlet.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.IO.Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If

        Dim PSF, SSF As Double
        ' PSF is burst over internal pressure; for example, 3.0E7 / 1.0E7 = 3. SSF is re-parsed
        ' from the displayed, rounded strings. The smaller factor is shown, and equal values write
        ' nothing.
        PSF = q / Internal_Press
        SSF = CDbl(Txt_Inlet_Rule_Strain.Text) / CDbl(Txt_Inlet_Design_Strain.Text)

        If PSF < SSF Then
            Txt_Safety_Factor.Text = Format(PSF, "0.00000000")
        ElseIf SSF < PSF Then
            Txt_Safety_Factor.Text = Format(SSF, "0.00000000")
        End If

    End Sub

    Private Sub Btn_Installation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Installation.Click

        Dim Max_X_Coordinate, Min_Y_Coordinate As Single
        Me.Cursor = Cursors.AppStarting
        Try
            ' The lower Y bound becomes minus the water depth, converted through Double.
            Txt_Min_Y_Coordinate.Text = -Txt_W_Depth.Text
            ' When one X bound is 0, the other one gives the span. If neither is 0,
            ' Max_X_Coordinate keeps its default of 0, and Min_Y_Coordinate is chosen the same
            ' way.
            If (Txt_Max_X_Coordinate.Text = 0) Then
                Max_X_Coordinate = Txt_Min_X_Coordinate.Text
            End If
            If (Txt_Min_X_Coordinate.Text = 0) Then
                Max_X_Coordinate = Txt_Max_X_Coordinate.Text
            End If
            If (Txt_Max_Y_Coordinate.Text = 0) Then
                Min_Y_Coordinate = Txt_Min_Y_Coordinate.Text
            End If
            If (Txt_Min_Y_Coordinate.Text = 0) Then
                Min_Y_Coordinate = Txt_Max_Y_Coordinate.Text
            End If

            ' Keeps the chart height and sets the width at the same pixels per unit. For example,
            ' height 400 and depth 100 give 4 per unit, so an X span of 500 gives width 2000. A
            ' zero depth yields infinity, and the size assignment overflows into the Catch.
            Dim Scale_Factor As Single = Chart2.Height / Math.Abs(Min_Y_Coordinate)
            Chart2.Width = Math.Abs(Scale_Factor) * Math.Abs(Max_X_Coordinate)
            Chart2.Height = Math.Abs(Scale_Factor) * Math.Abs(Min_Y_Coordinate)
            ' Centres Chart2 horizontally in Plot_Installation, 30 pixels left of centre and 4
            ' from the top.
            Chart2.Location = New System.Drawing.Point(Plot_Installation.Width / 2 - Chart2.Width / 2 - 30, 4)
            Installation()
        Catch ex As Exception
            ' Any exception, including one thrown by Installation, shows this single message.
            MsgBox("Please check the inputdata")
        Finally

        End Try
        ' Runs after the Try block whether or not it failed, so the busy cursor is always cleared.
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Uses the millimetre fields and MPa strengths directly. For example, SMYS 450, D 323.9 and t
    ''' 12.7 give a plastic moment of 450 × 311.2² × 12.7 ≈ 5.53E8.
    ''' </summary>
    Public Sub Load_Controlled()

        Dim Plastic_Moment, correction_factor, flow_factor As Single
        '----- LOAD CONTROLLED

        Plastic_Moment = inSMYS * ((Eff_Out_Diameter - Initial_Pipe_Thickness) ^ 2) * Initial_Pipe_Thickness
        Txt_Plastic_Moment.Text = Plastic_Moment

        ' Plastic axial capacity SMYS·π(D − t)·t, with π taken as 3.142; the same inputs give ≈
        ' 5.59E6. It is stored in the plasticAxial field as well as shown.
        plasticAxial = inSMYS * 3.142 * (Eff_Out_Diameter - Initial_Pipe_Thickness) * Initial_Pipe_Thickness
        Txt_Plastic_Axial.Text = plasticAxial

        ' Correction factor from D/t: 1/2 below 15, (60 − D/t)/90 down to 0 at 60, and 0 above. At
        ' 15 the formula also gives 0.5, so the bands join; D/t of 25.5 gives 0.383.
        If (Eff_Out_Diameter / Initial_Pipe_Thickness < 15) Then
            correction_factor = 1 / 2
        ElseIf (Eff_Out_Diameter / Initial_Pipe_Thickness <= 60) Then
            correction_factor = (60 - (Eff_Out_Diameter / Initial_Pipe_Thickness)) / 90
        ElseIf (Eff_Out_Diameter / Initial_Pipe_Thickness > 60) Then
            correction_factor = 0
        End If

        ' Blends 1 with SMTS/SMYS by the correction factor. For example, 0.383 with 535/450 gives
        ' 0.617 + 0.455 ≈ 1.072.
        flow_factor = (1 - correction_factor) + (correction_factor * (inSMTS / inSMYS))
        Txt_Stress_Flow.Text = flow_factor
        '------ calculation of circumferencial axis
        Dim quotient As Double = (Internal_Pressure - External_Pressure) / Burst_Pressure

        ' Below two thirds of burst the factor is 1 − c. From two thirds up it is 1 − 3c(1 −
        ' ratio), which also gives 1 − c at exactly 2/3. For example, a ratio of 0.8 with c =
        ' 0.383 gives ≈ 0.770.
        If quotient < 2 / 3 Then

            outfactor = 1 - correction_factor
        ElseIf (quotient >= 2 / 3) Then

            outfactor = 1 - (3 * correction_factor * (1 - ((Internal_Pressure - External_Pressure) / Burst_Pressure)))

        End If
        ' outfactor is a class field, so if the ratio is NaN and neither branch runs, it keeps its
        ' previous value.
        Txt_Pressure_Factor.Text = outfactor
    End Sub


End Class
End Namespace
