' Computes free-span behaviour of a subsea pipeline from the form's inputs and writes each result
' back into its text boxes. Spanning_Analysis is the main path: soil choice to stiffness, then
' axial tension and boundary coefficients, an effective span length, deflection, bending moment,
' stress and natural frequency, then the vortex-shedding and critical-span checks, ending with a
' row in ListView2. Free_Span repeats the flow-side steps using naturalfreq as last stored, for
' example by Spanning_Analysis or characteristicLength. Values pass between methods through shared
' fields such as naturalfreq, axialTension, crossflow, effectivemass and endCondition, and
' InertiaMoment supplies the section term used throughout.
Namespace PRIDALIN
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

    Public Sub Spanning_Analysis()
        Dim axialRestraint, SEA_WATER_density, exponent_logE, bendingStiff, feffd, feffr As Single, endFactor As Single = 1.0, criticalVelocity_crossflow As Single, boundary As Single, bendingMoment As Single, spanWeight As Single, lengthRatio As Single, effectiveLength As Single, eulerLoad As Single
        '' Spanning analysis
        spanLength = CSng(Txt_Span_Length.Text)
        '''soil stiffness
        If Cbx_Soil_Stiff.Text = "Clay Very soft" Then
            soilstiff = 500

        ElseIf Cbx_Soil_Stiff.Text = "Clay Soft" Then
            soilstiff = 1200

        ElseIf Cbx_Soil_Stiff.Text = "Clay Firm" Then
            soilstiff = 2600

        ElseIf Cbx_Soil_Stiff.Text = "Clay Stiff" Then
            soilstiff = 3900

        ElseIf Cbx_Soil_Stiff.Text = "Clay Very stiff" Then
            soilstiff = 9500

        ElseIf Cbx_Soil_Stiff.Text = "Clay Hard" Then
            soilstiff = 10500

        ElseIf Cbx_Soil_Stiff.Text = "Sand Loose" Then
            soilstiff = 9000

        ElseIf Cbx_Soil_Stiff.Text = "Sand Medium" Then
            soilstiff = 12500

        ElseIf Cbx_Soil_Stiff.Text = "Sand Dense" Then
            soilstiff = 18000

        End If

        ' When the combo text matches none of the nine names, soilstiff keeps its previous value,
        ' and that value is echoed back here.
        Txt_Soil_Stiff.Text = soilstiff

        '''Axial Restraint
        If ComboBox9.Text = "Restrained" Then
            axialTension = CSng(Txt_Axial_Tension.Text)

        ElseIf ComboBox9.Text = "Unrestrained" Then
            axialTension = 0

        ElseIf ComboBox9.Text = "" Then
            ' An empty restraint choice falls back to a tension of 407000; any other unmatched
            ' text leaves axialTension unchanged.
            axialTension = 407000

        End If

        Txt_Axial_Tension.Text = axialTension

        ' Each boundary text selects a coefficient set: c6 scales deflection, c5 bending moment,
        ' c4 stress, c1 and c3 natural frequency, and endFactor the Euler load. Other text keeps
        ' the previous c values, and endFactor stays 1.0 from its declaration.
        If Txt_Boundary.Text = "Pinned" Then
            c6 = 0.013020833
            c5 = 0.125
            c4 = 4.93
            c1 = 1.57
            c3 = 0.8
            endFactor = 1.0

        ElseIf Txt_Boundary.Text = "Fixed" Then
            c6 = 0.0026041667
            c5 = 0.083333336
            c4 = 14.1
            c1 = 3.56
            c3 = 0.2
            endFactor = 4.0

        End If

        ' An unmatched condition leaves spanWeight at 0, so deflection and moment below come out
        ' as 0.
        If Txt_Condition.Text = "Operating" Then
            spanWeight = Submerged_Weight
        ElseIf Txt_Condition.Text = "Empty" Then
            spanWeight = Empty_Weight
        ElseIf Txt_Condition.Text = "Flooded" Then
            spanWeight = Hydro_Weight
        End If
        SEA_WATER_density = 362.61325
        bendingStiff = SEA_WATER_density * (0.04909375 * (Math.Pow(Conc_Diameter, 2) - Math.Pow((Conc_Diameter - Conc_Thick), 2)))
        exponent_logE = 0.25 * ((bendingStiff / (Modulus_Young * 1000000 * InertiaMoment))) ^ (3 / 4)
        ' feffr is the base-10 log of soil stiffness times span to the fourth over the stiffness
        ' term, and it picks the curve for the length ratio.
        feffr = Math.Log10(soilstiff * spanLength ^ 4 / ((1 + exponent_logE) * (Modulus_Young * 1000000 * InertiaMoment)))
        ' At feffr = 3 the ratio is 4.73 / 3.096 ≈ 1.53; at feffr = 2 the lower curve gives 4.73 /
        ' 2.364 ≈ 2.00.
        If feffr >= 2.7 Then
            lengthRatio = 4.73 / (-0.066 * (feffr ^ 2) + 1.02 * feffr + 0.63)

        ElseIf feffr < 2.7 Then
            lengthRatio = 4.73 / (0.036 * (feffr ^ 2) + 0.61 * feffr + 1.0)

        End If

        ' Every later structural quantity uses this effective length, not the raw span; for
        ' example, a ratio of 1.53 on a 30 span gives 45.9.
        effectiveLength = lengthRatio * spanLength
        Label352.Text = Format(effectiveLength, "0.00")

        eulerLoad = (1 + exponent_logE) * endFactor * 9.872164 * (Modulus_Young * 1000000) * InertiaMoment / (effectiveLength) ^ 2
        ' Despite its name, axialRestraint holds the deflection shown in Txt_Deflection; the
        ' factor 1 / (1 + T / eulerLoad) reduces it as tension grows and is 1 when tension is 0.
        axialRestraint = c6 * (spanWeight) * (effectiveLength ^ 4) / (Modulus_Young * 1000000 * (InertiaMoment) * (1 + exponent_logE)) * (1 / (1 + axialTension / eulerLoad))
        Txt_Deflection.Text = Format(axialRestraint, "0.00")

        ' The moment uses the same tension reduction as the deflection, so both fall together when
        ' axialTension rises.
        bendingMoment = c5 * spanWeight * (effectiveLength ^ 2) / (1 + axialTension / eulerLoad)
        Txt_Bend_Moment.Text = Format(bendingMoment, "0")

        feffd = c4 * (1 + exponent_logE) * ((Conc_Diameter * 1000) * (Eff_In_Diameter) * (Modulus_Young)) / ((effectiveLength ^ 2) * 1000000)
        Txt_Stress_Amp.Text = Format(feffd, "0")

        ' Frequency rises with tension through axialTension / eulerLoad and with the
        ' deflection-to-diameter ratio through c3, so the deflection must be computed first.
        naturalfreq = c1 * Math.Sqrt(1 + exponent_logE) * Math.Sqrt(Modulus_Young * 1000000 * InertiaMoment / (spanWeight * (effectiveLength ^ 4)) * (1 + axialTension / eulerLoad + c3 * (axialRestraint / Conc_Diameter) ^ 2))
        Txt_N_Freq.Text = Format(naturalfreq, "0.00")

        ' The loop runs once; a is read before Add so that the SubItems land on the new row, in
        ' the order deflection, stress, deflection, moment, frequency.
        For i = 0 To 0
            a = ListView2.Items.Count
            ListView2.Items.Add(i)
            ListView2.Items(a).SubItems.Add(axialRestraint)
            ListView2.Items(a).SubItems.Add(feffd)
            ListView2.Items(a).SubItems.Add((axialRestraint))
            ListView2.Items(a).SubItems.Add((bendingMoment))
            ListView2.Items(a).SubItems.Add((naturalfreq))
        Next

        currentVelocity = CSng(Txt_Current_Velocity.Text)

        ' Uses the typed span length, not the effective length computed above.
        strouhal = naturalfreq * CDbl(Txt_Span_Length.Text) / currentVelocity
        Txt_Strouhal.Text = Format(strouhal, "0.00")

        ' Eff_Out_Diameter is divided by 1000 wherever it enters a flow quantity.
        criticalVelocity_crossflow = currentVelocity / (naturalfreq * (Eff_Out_Diameter / 1000))
        Txt_Vortex.Text = Format(criticalVelocity_crossflow, "0.00")

        ' A blank viscosity defaults to 0.00000156 and is written back, so the next run reads the
        ' same value.
        If Txt_Viscosity.Text = "" Then
            viscosity = 0.00000156
        Else
            viscosity = CSng(Txt_Viscosity.Text)
        End If

        Txt_Viscosity.Text = Format(viscosity, "0.0000000000")

        reynoldnumbers = currentVelocity * (Eff_Out_Diameter / 1000) / viscosity
        Txt_Reynold_Numbers.Text = Format(reynoldnumbers, "0")

        ' Below 100000 the value is 5, from 1400000 upward it is 3.8, and between these it falls
        ' linearly; Re = 750000 gives 5 − 0.5 × 1.2 = 4.4.
        If reynoldnumbers < 100000 Then
            crossflow = 5

        ElseIf reynoldnumbers < 1400000 Then
            crossflow = ((reynoldnumbers - 100000) / 1300000 * (-1.2)) + 5

        Else : crossflow = 3.8
        End If

        Txt_Reduced_Cross.Text = Format(crossflow, "0.00")

        ''''endcondition
        If Txt_End_Condition.Text = "" Then
            ' A blank end condition defaults to 15.4, which is then written back formatted.
            endCondition = 15.4
        Else
            endCondition = CSng(Txt_End_Condition.Text)
        End If
        Txt_End_Condition.Text = Format(endCondition, "0.00")
        effectivemass = Submerged_Weight / 9.81
        Txt_Effective_Mass.Text = Format(effectivemass, "0.00")

        Dim KINEMATIC_VISCOSITY, critical_cross_span, stabilityParameter As Single
        ' KINEMATIC_VISCOSITY holds the inner diameter here and serves as the inner term of the
        ' section below.
        KINEMATIC_VISCOSITY = Eff_In_Diameter
        ' The span grows with the square root of endCondition × D × reduced velocity over 2πU,
        ' times the square root of the section stiffness per unit effective mass.
        critical_cross_span = Math.Sqrt(
            endCondition * (Eff_Out_Diameter / 1000) * crossflow / (2 * 3.141592654 * currentVelocity) _
            * Math.Sqrt(
                      (0.04908738521875 * (Math.Pow((Eff_Out_Diameter / 1000), 4) _
                       - Math.Pow((KINEMATIC_VISCOSITY / 1000), 4)) * Modulus_Young _
                      / (effectivemass))))

        Txt_Critical_Cross_Span.Text = Format(critical_cross_span, "0.00")
        DampingLog = CSng(Txt_Damping_Log.Text)

        stabilityParameter = 2 * (effectivemass) * (DampingLog) / (1025 * Math.Pow((Eff_Out_Diameter / 1000), 2))
        Txt_Stability_Parameter.Text = Format(stabilityParameter, "0.00")

        ' The stability parameter threshold of 1.2 selects the in-line reduced velocity, 1.6 below
        ' it and 2.2 otherwise.
        If stabilityParameter < 1.2 Then
            boundary = 1.6
        Else : boundary = 2.2
        End If
        Txt_Reduced_In_Line.Text = Format(boundary, "0.00")

        Dim critical_In_line_Span As Single
        ' Same expression as the cross-flow span with boundary in place of crossflow, so the two
        ' spans differ by √(boundary / crossflow); 1.6 against 5 gives a ratio of about 0.57.
        critical_In_line_Span = Math.Sqrt(
                endCondition * (Eff_Out_Diameter / 1000) * boundary / (2 * 3.141592654 * currentVelocity) _
                * Math.Sqrt(
                          (0.04908738521875 * (Math.Pow((Eff_Out_Diameter / 1000), 4) _
                           - Math.Pow((KINEMATIC_VISCOSITY / 1000), 4)) * Modulus_Young _
                          / (effectivemass))))

        Txt_Critical_In_Line_Cross_Span.Text = Format(critical_In_line_Span, "0.00")

    End Sub
    ''' <summary>
    ''' Writes raw, unformatted values into the same boxes that Spanning_Analysis fills, and
    ''' overwrites reynoldNumbers from the velocity before using it.
    ''' </summary>
    Public Sub Free_Span(ByVal reynoldNumbers As Double)

        Dim BB As Single, Eff_Internal_Diameter As Single, critic_Cross, critic_In_Line As Single, reduced_Velocity As Single, boundary As Single
        Eff_Internal_Diameter = Eff_In_Diameter / 1000

        currentVelocity = CSng(Txt_Current_Velocity.Text)

        If Txt_Viscosity.Text = "" Then
            viscosity = 0.00000156
        Else
            viscosity = CSng(Txt_Viscosity.Text)
        End If

        Txt_Viscosity.Text = viscosity
        DampingLog = CSng(Txt_Damping_Log.Text)

        If Txt_End_Condition.Text = "" Then
            endCondition = 15.4
        Else
            endCondition = CSng(Txt_End_Condition.Text)
        End If

        Txt_End_Condition.Text = endCondition
        effectivemass = Submerged_Weight / 9.81
        Txt_Effective_Mass.Text = effectivemass
        strouhal = naturalfreq * CDbl(Txt_Span_Length.Text) / currentVelocity
        Txt_Strouhal.Text = strouhal
        ''''VORTEX SHEDDING
        Dim vortexshed As Single
        ' Shedding frequency is Strouhal × velocity over the outer diameter.
        vortexshed = (strouhal * currentVelocity) / (Eff_Out_Diameter / 1000)
        Txt_Vortex.Text = vortexshed
        reynoldNumbers = currentVelocity * (Eff_Out_Diameter / 1000) / viscosity
        Txt_Reynold_Numbers.Text = reynoldNumbers
        ' Squaring the undivided diameter and multiplying by 1,000,000 equals dividing the
        ' diameter by 1000 before squaring, as Spanning_Analysis does.
        reduced_Velocity = 2 * effectivemass * DampingLog * 1000000 / (1025 * Math.Pow(Eff_Out_Diameter, 2))
        Txt_Stability_Parameter.Text = reduced_Velocity

        If reynoldNumbers < 100000 Then
            crossflow = 5

        ElseIf reynoldNumbers < 1400000 Then
            crossflow = ((reynoldNumbers - 100000) / 1300000 * (-1.2)) + 5

        Else : crossflow = 3.8
        End If

        Txt_Reduced_Cross.Text = crossflow
        If reduced_Velocity < 1.2 Then
            boundary = 1.6
        Else
            boundary = 2.2
        End If

        Txt_Reduced_In_Line.Text = boundary
        '''Critical cross span length

        critic_Cross = Math.Sqrt(endCondition * (Eff_Out_Diameter / 1000) * crossflow / (2 * 3.141592654 * currentVelocity) _
            * Math.Sqrt((0.04908738521875 * (Math.Pow((Eff_Out_Diameter / 1000), 2) _
                - Math.Pow((Eff_Internal_Diameter), 2)) * Modulus_Young / (effectivemass))))
        Txt_Critical_Cross_Span.Text = (critic_Cross)
        '''Critical in line Cross Span

        critic_In_Line = Math.Sqrt(endCondition * (Eff_Out_Diameter / 1000) * boundary / (2 * 3.141592654 * currentVelocity) _
            * Math.Sqrt((0.04908738521875 * (Math.Pow((Eff_Out_Diameter / 1000), 2) _
            - Math.Pow((Eff_Internal_Diameter), 2)) * Modulus_Young / (effectivemass))))
        Txt_Critical_In_Line_Cross_Span.Text = (critic_In_Line)

        BB = (Modulus_Young * InertiaMoment / effectivemass) ^ (1 / 3)

    End Sub
    ''' <summary>
    ''' abc is the cube root of stiffness over submerged weight, and it normalises both tension (UR)
    ''' and span (AA).
    ''' </summary>
    Sub characteristicLength()
        Dim abc As Single
        abc = (Modulus_Young * InertiaMoment / Submerged_Weight) ^ (1 / 3)
        Dim KL, fixedParm As Single, UR, AA As Double

        KL = (Modulus_Young * 1000) * Eff_Out_Diameter / abc
        UR = (axialTension * 1000) / (abc * Submerged_Weight)
        AA = spanLength / abc
        ' With UR < 5, AA = 2 gives 6 × 1 + 0.05 = 6.05 and AA = 3 gives 0.3 × 0.5 + 0.3 = 0.45;
        ' higher UR uses a straight factor of 0.114 or 0.0857.
        If UR < 5 Then
            If AA < 1 Then : fixedParm = 0.05 * AA / 1
            ElseIf 1 <= AA And AA < 2.5 Then : fixedParm = (6 * (AA - 1) + 0.05)
            Else : fixedParm = (0.3 * (AA - 2.5) + 0.3)
            End If
        ElseIf 5 <= UR And UR < 10 Then : fixedParm = AA * 0.114
        Else : fixedParm = AA * 0.0857
        End If
        ''''NATURAL FREQ
        naturalfreq = fixedParm * KL / 1000000
    End Sub
    ''' <summary>
    ''' The reduced velocity here uses ntrlFreq and the shared stabilityParameter field; below 2.2
    ''' the amplitude ratio is 0.167 × that field, otherwise 0.085 ×.
    ''' </summary>
    Public Sub SpanFatigue()

        reducedVelocity = currentVelocity / (ntrlFreq * (Eff_Out_Diameter / 1000))
        freqRatio = 0.2 * reducedVelocity

        If reducedVelocity < 2.2 Then
            ampRatio = stabilityParameter * 0.167
        ElseIf reducedVelocity >= 2.2 Then
            ampRatio = stabilityParameter * 0.085
        End If

    End Sub
    ''' <summary>
    ''' Declared without As, so it returns Object; the value comes from fourth powers of the outer
    ''' and inner diameters, each divided by 1000.
    ''' </summary>
    Function InertiaMoment()

        Dim inertia As Double
        inertia = (0.04908738521875) * ((((Eff_Out_Diameter) / 1000) ^ 4) - (((Eff_In_Diameter) / 1000) ^ 4))
        Return inertia
    End Function
    Sub distanceNoMovement()
        Dim anchorLength, frictionForce, tempDifference, thermalExpansion As Double
        ' Combines a thermal term minus a Poisson pressure term, scaled by π·D·t over friction,
        ' plus a pressure-squared term over friction.
        anchorLength = 3.141592654 * Eff_Out_Diameter * Initial_Pipe_Thickness / frictionForce * (Modulus_Young * thermalExpansion * tempDifference - Poisson_Ratio * Internal_Pressure * Eff_Out_Diameter / (2 * Initial_Pipe_Thickness)) + 3.141592654 * Internal_Pressure ^ 2 / frictionForce
    End Sub

    Private Sub Btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Exit.Click

        Me.Close()

    End Sub
    Private Sub Cbx_Temp_Graph_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbx_Temp_Graph.SelectedIndexChanged

        ' Only LINEAR and UNIFORM set the outlet temperature; EXPONENTIAL puts a lambda in its box,
        ' which End_Expan reads.
        If Cbx_Temp_Graph.Text = "EXPONENTIAL" Then
            Txt_Lambda.Text = 0.1
        ElseIf Cbx_Temp_Graph.Text = "LINEAR" Then
            Txt_Lambda.Text = 0
            ' Text operands are converted to numbers implicitly, and the result goes back as text.
            Txt_Out_Temp.Text = Txt_Over_All.Text / 1000 * TextBox18.Text + TextBox19.Text
        ElseIf Cbx_Temp_Graph.Text = "UNIFORM" Then
            Txt_Lambda.Text = 0
            Txt_Out_Temp.Text = Txt_Inlet_Temp.Text
        End If

        ' The lambda box is shown for any selection, including text that matches none of the
        ' three.
        Txt_Lambda.Visible = True

    End Sub

End Class
End Namespace
