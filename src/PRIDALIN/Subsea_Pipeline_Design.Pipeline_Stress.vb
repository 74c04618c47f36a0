' Computes a subsea pipeline's weights per unit length and its section properties, then runs
' burst, collapse, stress, buckling and buckle-arrestor checks. Each result goes into a form text
' box, and each pass/fail check sets an Accept or Cancel image. The routines take no parameters
' and pass results through class fields: Weight_Static_Pipeline sets Radius_Pipe, Moment_In and
' Submerged_Weight, Collapse_Pressure sets External_Pressure, and Pipeline_Stress sets
' propacollapse. So Weight_Static_Pipeline and Collapse_Pressure must run before Pipeline_Stress,
' and Pipeline_Stress before Buckle_Arrestor, or later routines read stale or zero values.
Imports System.IO
Imports System.Math
Namespace PRIDALIN
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form


    Private Sub Weight_Static_Pipeline()

        Dim Outer_Diameter, Inner_Diameter As Single
        ' Both diameters are divided by 1000 and stored as Single. Unlike the coat and concrete
        ' fields, the outer diameter has no blank check, so empty text makes CDbl throw
        ' InvalidCastException.
        Outer_Diameter = CDbl(Txt_Outer_Diameter.Text) / 1000
        Inner_Diameter = Eff_In_Diameter / 1000
        ' Pipeline_Stress reads Radius_Pipe later, in this divided-by-1000 scale, and multiplies
        ' it back by 1000.
        Radius_Pipe = Outer_Diameter / 2

        'Pipe
        Steel_Density = CSng(Txt_Steel_Density.Text)
        ' Weight of the steel annulus per unit length is pi·rho·g·(ro²−ri²). For example, Do=0.3
        ' and Di=0.28 give 0.0225−0.0196=0.0029; with density 7850 this is about 701.
        Weight_Pipe = 3.141592654 * Steel_Density * 9.8067 * ((Outer_Diameter / 2) ^ 2 - (Inner_Diameter / 2) ^ 2)
        Txt_Weight_Pipe.Text = Weight_Pipe

        'Weight Coat
        If Txt_Coat_Density.Text = "" Then
            ' A blank coat density or thickness becomes 0. With thickness 0, Coat_Diameter equals
            ' Outer_Diameter and the coat weight is 0, so the concrete annulus then starts at the
            ' steel surface.
            Coat_Density = 0
        Else
            Coat_Density = CSng(Txt_Coat_Density.Text)
        End If

        If Txt_Coat_Thick.Text = "" Then
            Coat_Thickess = 0
        Else
            Coat_Thickess = CDbl(Txt_Coat_Thick.Text) / 1000
        End If
        ' The layers are nested: steel, then coat, then concrete. Each annulus runs from the
        ' previous layer's outer diameter to its own.
        Coat_Diameter = Outer_Diameter + (2 * Coat_Thickess)
        Weight_Coat = 3.141592654 * Coat_Density * 9.8067 * ((Coat_Diameter / 2) ^ 2 - (Outer_Diameter / 2) ^ 2)
        Txt_Weight_Coat.Text = Weight_Coat

        'Concrete
        If Txt_Conc_Density.Text = "" Then
            Conc_Density = 0
        Else
            Conc_Density = CSng(Txt_Conc_Density.Text)
        End If

        ' Only the Operating condition uses the content density.
        If Txt_Condition.Text = "Operating" Then Content_Density = CSng(Txt_Content_Density.Text)
        If Txt_Conc_Thick.Text = "" Then
            Conc_Thick = 0
        Else
            Conc_Thick = CDbl(Txt_Conc_Thick.Text) / 1000
        End If

        Conc_Diameter = Coat_Diameter + (2 * Conc_Thick)
        Weight_Concrete = 3.141592654 * Conc_Density * 9.8067 * ((Conc_Diameter / 2) ^ 2 - (Coat_Diameter / 2) ^ 2)
        Txt_Weight_Concrete.Text = Weight_Concrete

        Moment_Con = (3.141592654 * (Conc_Diameter ^ 4 - Outer_Diameter ^ 4)) / 64

        'Content

        If Txt_Condition.Text = "Empty" Then
            ' If Txt_Condition matches none of the three names, Weight_Content is not reassigned
            ' and keeps its previous value, which then enters Total_Weight.
            Weight_Content = (3.141592654 * 9.8067 * Inner_Diameter ^ 2) / 4
        ElseIf Txt_Condition.Text = "Operating" Then
            Weight_Content = (3.141592654 * Content_Density * 9.8067 * Inner_Diameter ^ 2) / 4
        ElseIf Txt_Condition.Text = "Flooded" Then
            Weight_Content = (3.141592654 * Sea_Water_density * 9.8067 * Inner_Diameter ^ 2) / 4
        End If
        Txt_Weight_Content.Text = Weight_Content

        'Total
        Total_Weight = Weight_Pipe + Weight_Content + Weight_Concrete + Weight_Coat
        Txt_Total_Weight.Text = Total_Weight

        'Buoyancy
        Dim WPW, WOC, WCC, WSC As Single 'Weight Pipe in Water, Weight Coat in  Coat water, Weight Concrete in Cc water, Weight Sand in Sand water
        ' The four sea-water terms cover bore, steel, coat and concrete. Their sum telescopes to
        ' pi·rho_sw·g·(Conc_Diameter/2)², the water displaced by the full outer section.
        WPW = 3.141592654 * Sea_Water_density * 9.8067 * (Inner_Diameter / 2) ^ 2
        WOC = 3.141592654 * Sea_Water_density * 9.8067 * ((Outer_Diameter / 2) ^ 2 - (Inner_Diameter / 2) ^ 2)
        WCC = 3.141592654 * Sea_Water_density * 9.8067 * ((Coat_Diameter / 2) ^ 2 - (Outer_Diameter / 2) ^ 2)
        WSC = 3.141592654 * Sea_Water_density * 9.8067 * ((Conc_Diameter / 2) ^ 2 - (Coat_Diameter / 2) ^ 2)
        Buoyancy = WPW + WOC + WCC + WSC
        Txt_Buoyancy.Text = Buoyancy


        'Empty Weight
        Empty_Weight = Weight_Pipe + Weight_Coat + Weight_Concrete - WPW
        ' The assignment above subtracts WPW, the sea water filling the bore, from the dry weights
        ' of steel, coat and concrete.
        Txt_Empty_Weight.Text = Empty_Weight

        'Submerged Weight

        Submerged_Weight = Total_Weight - Buoyancy
        Txt_Ope_Weight.Text = Submerged_Weight

        ' Hydro Weight 


        Hydro_Weight = Empty_Weight + WPW
        ' Adding WPW back cancels the subtraction, so Hydro_Weight equals the sum of the three dry
        ' layer weights.
        Txt_Hydro_Weight.Text = Hydro_Weight

        'Moment Inertia
        Moment_In = (3.141592654 * (Outer_Diameter ^ 4 - Inner_Diameter ^ 4)) / 64
        ' Moment_In covers only the steel annulus. Pipeline_Stress reuses it as the bending
        ' stiffness term for lateral buckling.
        Txt_Moment.Text = Format(Moment_In, "0.0000")

        Dim Sec_Modulus As Single
        Sec_Modulus = Moment_In / (Outer_Diameter / 2)
        Txt_Sec_Modulus.Text = Format(Sec_Modulus, "0.0000")


        Dim A, J As Single

        J = Sqrt(Outer_Diameter ^ 2 - Inner_Diameter ^ 2) / 4
        TextBox6.Text = Format(J, "0.000")


        ' A is the steel cross-section area, in the same divided-by-1000 scale as the diameters.
        A = 3.141592654 * (Outer_Diameter ^ 2 - Inner_Diameter ^ 2) / 4
        TextBox7.Text = Format(A, "0.000")

        TextBox8.Text = Format((Outer_Diameter / 2), "0.00")

    End Sub


    Private Sub Design_Pressure()

        ' Hydrostatic Test Pressure


        If Cbx_Types.Text = "Rigid" Then
            ' Fd is assigned only for "Rigid" or "Flexible"; any other text leaves the previous Fd
            ' in use.
            Fd = 0.9
        ElseIf Cbx_Types.Text = "Flexible" Then
            Fd = 0.75
        End If

        ' For example, SMYS 450, SMTS 535, t 20 and D 500 give 0.9·985·20/480 ≈ 36.94.
        Burst_Pressure = 0.9 * (inSMYS + inSMTS) * (Initial_Pipe_Thickness / (Eff_Out_Diameter - Initial_Pipe_Thickness))
        Txt_Burst_Pressure.Text = Format(Burst_Pressure, "0.00")

        ' Fe and Factor_Temp are only read here. The design pressure on the next step is 80% of
        ' this test pressure.
        Hydro_Pres = Fd * Factor_Temp * Fe * Burst_Pressure
        Txt_Hydro_Static.Text = Format(Hydro_Pres, "0.00")

        ' Design Pressure
        Design_Pres = 0.8 * Hydro_Pres
        Txt_Design_Pressure.Text = Format(Design_Pres, "0.00")
        If Internal_Pressure < Design_Pres Then
            ' Image.FromFile resolves against the current working directory and throws
            ' FileNotFoundException if the PNG is absent. Equality of the two pressures shows
            ' Cancel.
            Picture_Burst.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Accept.PNG"))
        Else : Picture_Burst.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If


    End Sub


    Private Sub Collapse_Pressure()

        ' Collapse Resistance

        Collapse_Plastic = Fabrication_Factor * inSMYS * (2 * (Initial_Pipe_Thickness - Wall_Thick_Tolerance) / Eff_Out_Diameter)
        Txt_Plastic.Text = Format(Collapse_Plastic, "0.00")

        ' Both collapse terms use the wall thickness minus Wall_Thick_Tolerance. The elastic term
        ' grows with the cube of t/D.
        Collapse_Elastic = 2 * Modulus_Young * ((Initial_Pipe_Thickness - Wall_Thick_Tolerance) / Eff_Out_Diameter) ^ 3 / (1 - Poisson_Ratio ^ 2)
        Txt_Elastic.Text = Format(Collapse_Elastic, "0.00")

        ' The combined value Pp·Pe/√(Pp²+Pe²) is always below the smaller of the two positive
        ' terms; for example, Pp=30 and Pe=40 give 24.
        Collapse_Pipe = (Collapse_Plastic * Collapse_Elastic) / Sqrt(Collapse_Plastic ^ 2 + Collapse_Elastic ^ 2)

        If Cbx_Method.Text = "DNV" Then

            ' Hydrostatic pressure is rho·g·depth scaled down by 10^6; for example, 1025 and 100
            ' give about 1.005.
            External_Pressure = (CDbl(Txt_SW_Density.Text) * 9.8067 * CDbl(Txt_W_Depth.Text)) / (10 ^ 6)
            External_Pressure = External_Pressure * (Safety_Factors * Material_Strength_Factor)
            ' Both pressures are multiplied by the same product, so Utility and the accept test do
            ' not depend on these factors. If the method is neither "DNV" nor "OCARI",
            ' External_Pressure keeps its earlier value.
            Collapse_Pipe = Collapse_Pipe * (Safety_Factors * Material_Strength_Factor)

        ElseIf Cbx_Method.Text = "OCARI" Then

            External_Pressure = (CDbl(Txt_SW_Density.Text) * 9.8067 * CDbl(Txt_W_Depth.Text)) / (10 ^ 6)
            Collapse_Pipe = Collapse_Pipe
        End If

        Txt_Collapse.Text = Format(Collapse_Pipe, "0.00")

        Dim Utility As Single
        ' Utility is External_Pressure/Collapse_Pipe; a value below 1 matches the Accept case
        ' below.
        Utility = External_Pressure / Collapse_Pipe
        Txt_Utility.Text = Format(Utility, "0.00")

        Txt_External_Pressure.Text = Format(External_Pressure, "0.00")

        If External_Pressure < Collapse_Pipe Then
            Picture_Collapse.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Accept.PNG"))
        Else : Picture_Collapse.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If

    End Sub

    Private Sub Pipeline_Stress()

        ' 7.2.2 Characteristic Pressure during Observed :

        Dim Outer_Area As Double
        Dim Inner_Area As Single
        Dim Axial_Long_Stress, Pipe_Converse, Prof_Torsi, Prof_Hoop As Single
        Dim Inner_Diameter As Single
        ' Here the effective diameters are used without dividing by 1000, so both areas are in the
        ' input diameter units squared.
        Inner_Diameter = Eff_In_Diameter

        Outer_Area = 3.141592654 * ((Eff_Out_Diameter / 2) ^ 2 - (Inner_Diameter / 2) ^ 2)
        Inner_Area = 3.141592654 * (Inner_Diameter / 2) ^ 2

        ' Hoop
        Prof_Hoop = (Internal_Pressure - External_Pressure) * (Inner_Diameter / (2 * Initial_Pipe_Thickness))
        ' The thin-wall hoop stress above uses the net pressure (Internal−External) and the inner
        ' diameter. It depends on External_Pressure from Collapse_Pressure.
        Txt_HoopStress.Text = Format(Prof_Hoop, "0.00")

        'Allowable Hoop Stress
        Allow_Hoop_Stress = Hoop_Stress_Factor * inSMYS * Factor_Temp
        Txt_Allow_HoopStress.Text = Format(Allow_Hoop_Stress, "0.00")

        'Allow Hoop Stress
        If Prof_Hoop < Allow_Hoop_Stress Then
            ' When the stress exactly equals the allowable, neither branch runs and the previous
            ' image remains; the longitudinal and equivalent checks below behave the same way.
            PictureHoop.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Accept.PNG"))
        ElseIf Prof_Hoop > Allow_Hoop_Stress Then
            PictureHoop.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If

        ' The end-cap longitudinal stress is p·D/(4t), and it is zeroed under the "Operating"
        ' condition.
        Prof_Torsi = Internal_Pressure * (Eff_Out_Diameter / (4 * Initial_Pipe_Thickness))

        If Txt_Condition.Text = "Operating" Then
            Prof_Torsi = 0
        End If

        ' The Poisson term uses a fixed 0.3, not Poisson_Ratio.
        Pipe_Converse = 0.3 * Prof_Hoop
        Dim Get_Stress As Single
        ' Thermal stress is alpha·E·(inlet−ambient). An inlet temperature below ambient makes it
        ' negative.
        Get_Stress = (Thermal_Exp * Modulus_Young * (CDbl(Txt_Inlet_Temp.Text) - CDbl(Txt_Ambient_Temp.Text)))
        Txt_Thermal_Stress.Text = Format(Get_Stress, "0.00")

        ' Longitudinal stress

        Allow_Long_Stress = Long_Stress_Factor * inSMYS * Factor_Temp
        Txt_Allow_Longitudinal_Stress.Text = Format(Allow_Long_Stress, "0.00")


        Axial_Long_Stress = Prof_Torsi + Pipe_Converse + Get_Stress
        Txt_Longitudinal_Stress.Text = Format(Axial_Long_Stress, "0.00")

        If Axial_Long_Stress < Allow_Long_Stress Then
            PictureLong.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Accept.PNG"))
        ElseIf Axial_Long_Stress > Allow_Long_Stress Then
            PictureLong.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If


        ' Equivalent stress
        Dim Sigma_Equiv, Force_Temp_Change, Force_Pres_Const, Force_Poisson_Const, Gaya_Tahan_Aksial, Panjang_Angkur As Single
        ' Two-axis equivalent stress √(σh²+σl²−σh·σl); for example, 100 and 50 give √7500 ≈ 86.6.
        Sigma_Equiv = Sqrt(Prof_Hoop ^ 2 + Axial_Long_Stress ^ 2 - (Prof_Hoop * Axial_Long_Stress))
        Txt_Equivalent_Stress.Text = Format(Sigma_Equiv, "0.00")

        Allow_Equiv_Stress = Equiv_Stress_Factor * inSMYS * Factor_Temp
        Txt_Allow_Equivalent_Stress.Text = Format(Allow_Equiv_Stress, "0.00")

        If Sigma_Equiv < Allow_Equiv_Stress Then
            PictureEquiv.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Accept.PNG"))
        ElseIf Sigma_Equiv > Allow_Equiv_Stress Then
            PictureEquiv.Image = Image.FromFile(Path.Combine(Directory.GetCurrentDirectory(), "Cancel.PNG"))
        End If

        ' gaya aksial

        Force_Temp_Change = Get_Stress * Outer_Area

        ' All three force results are shown divided by 1000; the Poisson force is only displayed
        ' and takes no further part.
        Txt_Force_Temp_Change.Text = Format(Force_Temp_Change / 1000, "0.00")

        ' 7.2.6  Effect Pressure
        Force_Pres_Const = (Internal_Pressure * Inner_Area)
        Txt_Force_Pressure_Const.Text = Format(Force_Pres_Const / 1000, "0.00")
        '2.2.4 Distance  Anchor length

        Force_Poisson_Const = -Poisson_Ratio * Prof_Hoop * Outer_Area

        Txt_Force_Poission_Const.Text = Format(Force_Poisson_Const / 1000, "0.00")

        ' Axial Friction

        If Txt_Seabed_Axial_Friction.Text = "" Then
            ' A blank friction field defaults to 0.3. Axial_Fric also drives the lateral-buckling
            ' formulas below.
            Axial_Fric = 0.3
        Else : Axial_Fric = CSng(Txt_Seabed_Axial_Friction.Text)
        End If

        Dim Soil_Density As Single

        ' For any other soil choice, Soil_Density stays at its initial 0, leaving only the
        ' friction part of the resistance.
        If Cbx_Soil_Density.Text = "Rule of thumb, most rocks" Then
            Soil_Density = 2650
        ElseIf Cbx_Soil_Density.Text = "Silt loam or bulk" Then
            Soil_Density = 1330
        End If

        ' Resistance is soil drag 2·rho_soil·(Di/1000)·burial depth plus
        ' Axial_Fric·Submerged_Weight, which comes from Weight_Static_Pipeline.
        Gaya_Tahan_Aksial = 2 * Soil_Density * (Inner_Diameter / 1000) * CDbl(Txt_Burial_Depth.Text) + Axial_Fric * Submerged_Weight
        Txt_Force_Soil_Friction.Text = Format(Gaya_Tahan_Aksial / 1000, "0.00")

        ' Anchor length is the driving force over the resistance per unit length. A zero
        ' resistance gives Infinity or NaN in Single arithmetic, not an exception.
        Panjang_Angkur = (Force_Temp_Change + Force_Pres_Const) / Gaya_Tahan_Aksial

        Txt_Anchor_length.Text = Panjang_Angkur

        'Radial Bucling

        Dim P_Allow, Theta_Allow As Single
        ' The allowable radial pressure is 2E(t/D)³ divided by 3(1−ν²).
        P_Allow = 2 * Modulus_Young * ((Initial_Pipe_Thickness / Eff_Out_Diameter) ^ 3) / (3 * (1 - (Poisson_Ratio ^ 2)))


        Txt_P_allow.Text = Format(P_Allow, "0.00")


        ' Radius_Pipe is multiplied by 1000 to return it to the same units as
        ' Initial_Pipe_Thickness.
        Theta_Allow = 0.0625 * Modulus_Young * (Initial_Pipe_Thickness / (Radius_Pipe * 1000))
        Txt_S_allow.Text = Format(Theta_Allow, "0.00")


        'Lateral Buckling

        Dim Modulus_Free, L_Buckle, P_Axial, D_Buckle, Y_Buckle, M_Max, Y_Slope, L_Slipe As Single

        Modulus_Free = Modulus_Young * 1000000
        ' E is scaled up by 10^6 and the area down by 10^−6. The area then matches Moment_In's
        ' divided-by-1000 scale, since (D/1000)² = D²·10^−6. The buckle length is the eighth root
        ' of the expression.
        L_Buckle = ((1.6856 * 10 ^ 6 * (Modulus_Free * Moment_In) ^ 3 / (Submerged_Weight ^ 2 * (Outer_Area * 0.000001) * Modulus_Free)) ^ (1 / 8))
        Txt_L_buckling.Text = Format(L_Buckle, "0.00")


        P_Axial = (80.76 * (Modulus_Free * Moment_In) / (L_Buckle ^ 2))
        Txt_P_axial.Text = Format(P_Axial / 1000000, "0.00")

        ' If the term under the square root is negative, Sqrt returns NaN, and NaN then flows into
        ' D_Buckle and L_Slipe.
        D_Buckle = Submerged_Weight * L_Buckle / (Modulus_Free * Moment_In) * Sqrt(0.00001597 * Modulus_Free * (Outer_Area * 0.000001) * Axial_Fric * Submerged_Weight * L_Buckle ^ 5 - 0.25 * (Axial_Fric * Modulus_Free * Moment_In) ^ 2)
        D_Buckle = P_Axial + D_Buckle
        Txt_Po_axial.Text = Format(D_Buckle / 1000000, "0.00")

        Y_Buckle = 0.002408 * Submerged_Weight * (L_Buckle ^ 4) / (Modulus_Free * Moment_In)
        Txt_Y_Buckle.Text = Format(Y_Buckle, "0.00")

        M_Max = 0.06938 * Submerged_Weight * (L_Buckle ^ 2)
        Txt_M_max.Text = Format(M_Max / 1000000, "0.00")

        Y_Slope = 0.008657 * Submerged_Weight * (L_Buckle ^ 3) / (Modulus_Free * Moment_In)
        Txt_Y_slope.Text = Format(Y_Slope, "0.00")

        ' The slip length is the force above P_Axial carried by friction
        ' Axial_Fric·Submerged_Weight, minus half the buckle length.
        L_Slipe = (D_Buckle - P_Axial) / (Axial_Fric * Submerged_Weight) - 0.5 * L_Buckle
        Txt_L_slipe.Text = Format(L_Slipe, "0.00")

        'Propagation

        If 15 < Eff_Out_Diameter / Initial_Pipe_Thickness Or Eff_Out_Diameter / Initial_Pipe_Thickness < 45 Then

            Dim propacollapses As Single
            propacollapses = (Initial_Pipe_Thickness / Eff_Out_Diameter) ^ 2.5
            ' Propagation pressure is 35·SMYS·fab·(t/D)^2.5. For example, t/D=0.04 gives 0.00032,
            ' and SMYS 450 with fab 0.93 gives ≈4.69. Buckle_Arrestor reads propacollapse.
            propacollapse = 35 * inSMYS * Fabrication_Factor * propacollapses

            Txt_Propagation_Press.Text = propacollapse

        End If


    End Sub


    Sub Buckle_Arrestor()

        Dim Effisien_Arrestor As Single
        Dim Crossing_Pressure As Single
        Dim Strength_Factor As Single
        Dim Min_Thickness As Single
        Dim Length_Factor As Single


        ' CSng throws on blank arrestor fields. The length is written back so the box shows the
        ' parsed value.
        Arrestor_Thickness = CSng(Txt_Arrestor_Thickness.Text)
        Arrestor_Length = CSng(Txt_Arrestor_Length.Text)
        Txt_Arrestor_Length.Text = Arrestor_Length

        Dim Dia_Buckle As Single

        Dia_Buckle = CDbl(Txt_Outer_Diameter.Text) + Arrestor_Thickness
        Txt_Buckle_Diameter.Text = Dia_Buckle
        ' This is the same 35·SMYS·(t/D)^2.5 form, applied to the arrestor thickness over the
        ' arrestor diameter, without the fabrication factor.
        Buckle_Propagation = 35 * inSMYS * (Arrestor_Thickness / Dia_Buckle) ^ 2.5
        Txt_Buckle_Propagation.Text = Buckle_Propagation

        ' The exponential term lies between 0 and 1 for positive inputs, so the crossing pressure
        ' ranges from one to two times Buckle_Propagation as the arrestor length grows.
        Crossing_Pressure = Buckle_Propagation + Buckle_Propagation * (1 - Exp((-20) * (Arrestor_Length * CDbl(Txt_wo_Corr_Thickness.Text) / (CDbl(Txt_Outer_Diameter.Text)) ^ 2)))
        Txt_Cross_Pressure.Text = Crossing_Pressure


        ' propacollapse from Pipeline_Stress is the divisor. If it is 0, the result is Infinity
        ' and the efficiency below falls back to 1.
        Strength_Factor = (Buckle_Propagation * Arrestor_Length) / (propacollapse * Dia_Buckle)
        Txt_Strength_Fac.Text = Strength_Factor

        Min_Thickness = CDbl(Txt_Outer_Diameter.Text) * ((External_Pressure / (24 * inSMYS)) ^ 0.4)
        Txt_Min_Thick.Text = Min_Thickness


        ' The length/thickness ratio must fall strictly between 0.5 and 2 to choose factor 5; any
        ' other ratio uses 8.
        If 0.5 < Arrestor_Length / Arrestor_Thickness And Arrestor_Length / Arrestor_Thickness < 2 Then
            Length_Factor = 5
        Else : Length_Factor = 8
        End If

        ' The efficiency is the ratio capped at 1; for example, Strength_Factor 2 with
        ' Length_Factor 5 gives 0.4. Zero or negative ratios also give 1.
        If 0 < Strength_Factor And Strength_Factor < Length_Factor Then
            Effisien_Arrestor = Strength_Factor / Length_Factor
        Else : Effisien_Arrestor = 1
        End If
        Txt_Arrestor_Eff.Text = Effisien_Arrestor

    End Sub

End Class
End Namespace
