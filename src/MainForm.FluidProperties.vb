' Holds the form's working fluid state (type code, temperature, concentration, gravity, viscosity,
' specific heat, vapour pressure) in shared g-prefixed globals, keeping values in imperial units
' and converting only for display. Each input handler (fluid type, temperature, concentration)
' reads its box into those globals, then runs CkTempLimit. If the check fails, it hides the
' property boxes and stops. Otherwise it dispatches on gFluidCode to the water or glycol
' correlations, shows the results, and calls UpdateValveCorrectionFactor and
' UpdateFluidProperties, which cascade into the flow, cost, Cv, pressure-drop and NPSH
' calculations. UpdatePropGlycol reads gPGValues, so GetPropGlycolData must have filled that table
' first.
Partial Public Class MainForm

    Inherits System.Windows.Forms.Form

#Region "Member Function Section"

    ''' <summary>
    ''' Fixes the fluid to reference water at 60 and locks every fluid input, so the user cannot
    ''' change temperature, concentration or properties while this mode is on.
    ''' </summary>
    Public Sub SetTemperateWater()
        gUseTemperateWater = True

        Call LockFluidProperties()

        Call LockFluidTemp()

        Call LockFluidConcentration()

        cboxFluidType.Enabled = False
        ' The guard avoids an ArgumentOutOfRangeException on an empty list. Moving to index 0 can
        ' raise SelectedIndexChanged, which recomputes with the previous temperature. The fixed
        ' values below are assigned afterwards, so they are the ones that stay.
        If cboxFluidType.Items.Count > 0 Then cboxFluidType.SelectedIndex = 0

        gFluidTemperature = 60.0
        gSpecificGravity = 1
        gSpecificHeat = 1
        gFluidViscosity = 1.12
        gFluidConcentration = 100

        ' Only the displayed text is converted; the globals stay imperial. For example, a specific
        ' heat of 1 is shown as 1 × 4.1868 = "4.19" in metric.
        If rbMetricUnits.Checked Then
            txtMinFluidTemperature.Text = ConvertDegF_DegC(gFluidTemperature, True, True)
            txtFluidSpecificHeat.Text = ConvertBTUperLB_KGK(gSpecificHeat, True, True)
        Else
            txtMinFluidTemperature.Text = Format(gFluidTemperature, "#0.00")
            txtFluidSpecificHeat.Text = Format(gSpecificHeat, "#0.00")
        End If

        txtFluidViscosity.Text = Format(gFluidViscosity, "#0.00")
        txtFluidSpecificGravity.Text = Format(gSpecificGravity, "#0.00")
        txtFluidConcentration.Text = Format(gFluidConcentration, "##0")

        Call UpdateVelocity()
        Call UpdateLoss()
        Call UpdatePipeCost()

    End Sub

    ''' <summary>
    ''' Rebuilds the fluid list in the chosen language while keeping the selected position. The item
    ''' order must stay Water, Propylene Glycol, Ethylene Glycol, Other, because the selection
    ''' handler maps indexes 0 to 3 to the English gFluidCode strings that every calculation tests.
    ''' </summary>
    Public Sub SetFluidBoxValues()
        Dim lCurrentSelection As Integer

        lCurrentSelection = cboxFluidType.SelectedIndex

        cboxFluidType.Items.Clear()

        If rbLanguageENG.Checked Then
            cboxFluidType.Items.Add("Water")
            cboxFluidType.Items.Add("Propylene Glycol")
            cboxFluidType.Items.Add("Ethylene Glycol")
            cboxFluidType.Items.Add("Other")
        Else
            cboxFluidType.Items.Add("Aqua")
            cboxFluidType.Items.Add("Propilenglicol")
            cboxFluidType.Items.Add("Etilenglicol")
            cboxFluidType.Items.Add("Otros")
        End If

        ' Four items are always re-added, so any saved index from 0 to 3 is still valid, and -1
        ' (nothing selected) is also accepted.
        cboxFluidType.SelectedIndex = lCurrentSelection
    End Sub

    ''' <summary>
    ''' Returns True when the temperature is outside the allowed band for the current fluid. Every
    ''' named fluid has an upper limit of 350. The lower limit is 32 for water and a polynomial in
    ''' concentration for the glycols. For "Other" or an unmatched code the result stays False. The
    ''' parameters are untyped, so the arithmetic is late bound.
    ''' </summary>
    Private Function CkTempLimit(ByVal FluidTemp, ByVal FluidPercentage) As Boolean
        Dim lTempLimit As Double
        CkTempLimit = False

        If gFluidCode = "Water" Then
            If (FluidTemp < 32) Or (FluidTemp > 350) Then CkTempLimit = True
        ElseIf gFluidCode = "Propylene Glycol" Then
            If (FluidPercentage >= 0) And (FluidPercentage <= 60) Then
                ' For propylene glycol at 30%: 32.019 − 18.257 + 4.697 − 9.272 ≈ 9.19, so
                ' temperatures below about 9.19 are flagged. Concentrations outside 0–60 use a
                ' fixed lower limit of -60.
                lTempLimit = 32.019001 - 0.60855877 * FluidPercentage + 0.0052186903 * FluidPercentage * FluidPercentage _
                - 0.0003433924 * FluidPercentage * FluidPercentage * FluidPercentage
            Else
                lTempLimit = -60
            End If
            If (FluidTemp < lTempLimit) Or (FluidTemp > 350) Then CkTempLimit = True
        ElseIf gFluidCode = "Ethylene Glycol" Then
            If (FluidPercentage >= 0) And (FluidPercentage <= 60) Then
                ' Ethylene glycol uses three bands: a sixth-degree fit for 0–60, a fifth-degree
                ' fit above 70, and a fixed -60 for values above 60 up to and including 70, and
                ' for negative values.
                lTempLimit = 31.866848 - 0.086153507 * FluidPercentage - 0.11742222 * FluidPercentage * FluidPercentage + 0.0084842946 * FluidPercentage * FluidPercentage * FluidPercentage _
                - 0.00030237375 * FluidPercentage ^ 4 + 0.0000048680363 * FluidPercentage ^ 5 - 0.000000029324559 * FluidPercentage ^ 6
            ElseIf FluidPercentage > 70 Then
                ' At 100% this gives 631.317 − 1624.081 + 237.125 + 893.100 + 619.323 − 749.197 ≈
                ' 7.59.
                lTempLimit = 631.31659 - 16.24081 * FluidPercentage + 0.023712516 * FluidPercentage ^ 2 + 0.00089310016 * FluidPercentage ^ 3 _
                + 0.000006193227 * FluidPercentage ^ 4 - 0.000000074919733 * FluidPercentage ^ 5
            Else
                lTempLimit = -60
            End If
            If (FluidTemp < lTempLimit) Or (FluidTemp > 350) Then CkTempLimit = True
        End If

    End Function

    ''' <summary>
    ''' Locks concentration and properties first, then unlocks only what the selected fluid allows.
    ''' "Other" gets both concentration and properties, the glycols get concentration only, and
    ''' water is forced to 100%.
    ''' </summary>
    Public Sub SetViscousFluid()

        gUseTemperateWater = False

        Call UnLockFluidTemp()

        Call LockFluidConcentration()

        Call LockFluidProperties()

        If gFluidCode = "Other" Then
            Call UnlockFluidConcentration()
            Call UnLockFluidProperties()
        ElseIf gFluidCode = "Propylene Glycol" Or gFluidCode = "Ethylene Glycol" Then
            Call UnlockFluidConcentration()
        Else
            ' Assigning the text raises txtFluidConcentration_TextChanged whenever the text
            ' actually changes, which recomputes everything with a concentration of 100.
            txtFluidConcentration.Text = "100"
        End If

        cboxFluidType.Enabled = True

    End Sub

    ''' <summary>
    ''' For index -1 no branch matches, so gFluidCode keeps its previous value. The glycols hide the
    ''' vapour-pressure box and show the instruction label in its place.
    ''' </summary>
    Private Sub cboxFluidType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxFluidType.SelectedIndexChanged
        '
        'Handles clearing of fluid concentration and fluid properties when new fluid is selected.
        '

        If cboxFluidType.SelectedIndex = 0 Then
            gFluidCode = "Water"

            lblNSPHVPInstruct.Visible = False
            txtFluidVP.Visible = True

        ElseIf cboxFluidType.SelectedIndex = 1 Then
            gFluidCode = "Propylene Glycol"

            lblNSPHVPInstruct.Visible = True
            txtFluidVP.Visible = False

        ElseIf cboxFluidType.SelectedIndex = 2 Then
            gFluidCode = "Ethylene Glycol"

            lblNSPHVPInstruct.Visible = True
            txtFluidVP.Visible = False
        ElseIf cboxFluidType.SelectedIndex = 3 Then
            gFluidCode = "Other"

            lblNSPHVPInstruct.Visible = False
            txtFluidVP.Visible = True
        End If

        ' Input locking is redone only outside temperate-water mode, so that mode's locks are not
        ' undone by a type change.
        If ckboxCVTemperateWater.Checked = False Then
            SetViscousFluid()
        End If

        ' Only the temperature limit is tested here. The 10–100 concentration bound is applied in
        ' txtFluidConcentration_TextChanged.
        gOutsideofRange = CkTempLimit(gFluidTemperature, gFluidConcentration)
        '
        'Outside of limits, display boxes clear
        '
        If gOutsideofRange Then
            SetViscosityBoxes(False)
            lblOutofRange.Visible = True
            ' Leaving here skips UpdateValveCorrectionFactor and UpdateFluidProperties, so
            ' downstream results keep their last values while the input is out of range.
            Exit Sub
        Else
            SetViscosityBoxes(True)
            lblOutofRange.Visible = False

            If gFluidCode = "Water" Then
                UpdateWaterProperties()
            ElseIf gFluidCode = "Propylene Glycol" Then
                UpdatePropGlycol()
            ElseIf gFluidCode = "Ethylene Glycol" Then
                UpdateEthlGlycol()
            End If

            ' For "Other", the viscosity and gravity boxes keep what the user typed.
            If gFluidCode <> "Other" Then
                txtFluidViscosity.Text = Format(gFluidViscosity, "#0.00")
                txtFluidSpecificGravity.Text = Format(gSpecificGravity, "#0.00")
            End If
        End If


        Call UpdateValveCorrectionFactor()
        Call UpdateFluidProperties()

    End Sub

    Private Sub txtMinFluidTemperature_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinFluidTemperature.TextChanged

        ' While gUpdating is True, the handler returns at once, and no globals or results change.
        If gUpdating = True Then Exit Sub

        '
        'Reads new value in temperature, updates properties of fluids.
        '
        If gUnits = "METRIC" Then
            ' Commas are stripped so that Val reads "1,200" as 1200 instead of stopping at the
            ' comma and returning 1. Non-numeric text gives 0. Metric input is converted back to
            ' the stored imperial temperature.
            gFluidTemperature = ConvertDegF_DegC(Val(Replace(txtMinFluidTemperature.Text, ",", "")), False, False)
        Else
            gFluidTemperature = Val(Replace(txtMinFluidTemperature.Text, ",", ""))
        End If

        gOutsideofRange = CkTempLimit(gFluidTemperature, gFluidConcentration)


        If gOutsideofRange Then
            '
            'Outside of limits, display boxes clear
            '
            SetViscosityBoxes(False)
            lblOutofRange.Visible = True
            Exit Sub
        Else
            SetViscosityBoxes(True)
            lblOutofRange.Visible = False

            If gFluidCode = "Water" Then
                UpdateWaterProperties()

            ElseIf gFluidCode = "Propylene Glycol" Then
                UpdatePropGlycol()

            ElseIf gFluidCode = "Ethylene Glycol" Then
                UpdateEthlGlycol()

            End If

            ' For "Other" the user-entered properties are left as typed. UpdateFluidProperties
            ' writes the specific heat and vapour pressure in the chosen units afterwards.
            If gFluidCode <> "Other" Then
                txtFluidViscosity.Text = Format(gFluidViscosity, "#0.00")
                txtFluidSpecificGravity.Text = Format(gSpecificGravity, "#0.00")
            End If
        End If

        Call UpdateValveCorrectionFactor()
        Call UpdateFluidProperties()

    End Sub

    ''' <summary>
    ''' Only these three boxes are toggled; the vapour-pressure box keeps its own visibility, which
    ''' the fluid type sets.
    ''' </summary>
    Public Sub SetViscosityBoxes(ByVal VisibleStatus As Boolean)
        txtFluidViscosity.Visible = VisibleStatus
        txtFluidSpecificGravity.Visible = VisibleStatus
        txtFluidSpecificHeat.Visible = VisibleStatus
    End Sub

    ''' <summary>
    ''' Computes water properties from gFluidTemperature in imperial units. lTempX is the Celsius
    ''' temperature offset by 8.435.
    ''' </summary>
    Public Sub UpdateWaterProperties()
        Dim lTempX As Double
        Dim lExponent As Double

        lTempX = (((gFluidTemperature) - 32) / 1.8) - 8.435

        lExponent = ((gFluidTemperature) ^ 1.27880883) * (-0.01207762)

        ' At 60: (−2.269 + 2.609 + 62.018) / 62.34414 ≈ 1.00.
        gSpecificGravity = (lExponent + 0.04348821 * (gFluidTemperature) + 62.01795968) / (62.34414)

        ' At 60: lTempX = 15.556 − 8.435 = 7.121, and 100 / (2.1482 × (7.121 + √8129.1) − 120) =
        ' 100 / 88.98 ≈ 1.12. This matches the fixed value used in SetTemperateWater.
        gFluidViscosity = 100 / (2.1482 * (lTempX + (8078.4 + lTempX ^ 2) ^ 0.5) - 120)

        gKinematicViscosity = gFluidViscosity / gSpecificGravity / 92903.04  '       centistokes to sqft/s

        gSpecificHeat = (1.656 / 1000000000) * ((gFluidTemperature) ^ 3) - (9.432 / 100000000) * ((gFluidTemperature) ^ 2) - (0.00002379) * (gFluidTemperature) + 1.0015

        ' The first band covers 40 to 150, both exclusive. The "> 149" branch is reached only at
        ' 150 and above. Everything at 40 or below uses the last cubic.
        If (gFluidTemperature > 40.0) And (gFluidTemperature < 150.0) Then
            gVaporPressure = ((1.0 / 100000000) * ((gFluidTemperature) ^ 4) - (1.36 / 1000000) * ((gFluidTemperature) ^ 3) + (0.00016503) * ((gFluidTemperature) ^ 2) - (0.00484014) * (gFluidTemperature) + 0.11245324)
        ElseIf gFluidTemperature > 149.0 Then
            gVaporPressure = (1.373 / 100000) * ((gFluidTemperature) ^ 3) - (0.00639529) * ((gFluidTemperature) ^ 2) + (1.14206174) * (gFluidTemperature) - 70.71387108
        Else
            gVaporPressure = (0.00000066) * (gFluidTemperature ^ 3) + (0.00000127 * gFluidTemperature ^ 2) + (0.00147552 * gFluidTemperature) + 0.0185629
        End If

        ' At or below 212, the vapour pressure is capped at 14.7.
        If (gFluidTemperature <= 212.0) And (gVaporPressure > 14.7) Then gVaporPressure = 14.7

    End Sub

    ''' <summary>
    ''' Untyped arguments and an Object result. ConvertTo True multiplies by 4.1868, and False
    ''' divides. FormatReturn True turns the result into a "0.00" string. Non-numeric input returns
    ''' "" whichever way the flags are set.
    ''' </summary>
    Public Function ConvertBTUperLB_KGK(ByVal ConvertedValue, ByVal ConvertTo, ByVal FormatReturn)
        '
        ' Convert between SI and Imperial Specific Heats,  Btu/lb-degF to kJ/kg-degC.
        '
        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ConvertBTUperLB_KGK = ConvertedValue * 4.1868
            Else
                ConvertBTUperLB_KGK = ConvertedValue / 4.1868
            End If

            If FormatReturn Then
                ConvertBTUperLB_KGK = Format(ConvertBTUperLB_KGK, "0.00")
            End If
        Else
            ConvertBTUperLB_KGK = ""
        End If

    End Function

    ''' <summary>
    ''' Writes the derived properties into their boxes in the chosen units, then reruns every
    ''' dependent calculation. The temperature-load calculation runs only when the first tab is
    ''' selected; the Cv, pressure-drop, CS and NPSH steps always run, in that order after the flow,
    ''' loss and cost updates.
    ''' </summary>
    Public Sub UpdateFluidProperties()
        Dim lSpecificHeat As Double


        If gUnits = "METRIC" Then
            ' FormatReturn is False, so a number comes back, ready for assignment to the Double.
            lSpecificHeat = ConvertBTUperLB_KGK(gSpecificHeat, True, False)
        Else
            lSpecificHeat = gSpecificHeat
        End If
        ' The "Other" fluid keeps the specific heat as typed; its kinematic viscosity is worked
        ' out here from what was typed.
        If gFluidCode = "Other" Then
            ' This is Double division, so a gravity of 0 gives Infinity (or NaN when viscosity is
            ' also 0) rather than raising an exception.
            gKinematicViscosity = gFluidViscosity / gSpecificGravity / 92903.04
        Else
            txtFluidSpecificHeat.Text = Format(lSpecificHeat, "#0.00")
        End If

        If gUnits = "METRIC" Then
            ' The vapour-pressure box is rewritten from gVaporPressure for every fluid type.
            txtFluidVP.Text = ConvertPSI_Bar(gVaporPressure, True, True)
        Else
            txtFluidVP.Text = Format(gVaporPressure, "#0.0")
        End If

        Call UpdateVelocity()
        Call UpdateLoss()
        Call UpdatePipeCost()

        If TabControl1.SelectedIndex = 0 Then
            Call RunTempLoadCalc()
        End If

        Call RunCvCalc()

        Call RunPDCalc()
        Call UpdateCSValues()
        Call CalcNPSH()
    End Sub

    ''' <summary>
    ''' Computes propylene glycol properties from the gPGValues row chosen by concentration, and
    ''' from temperature.
    ''' </summary>
    Public Sub UpdatePropGlycol()

        Dim lFluidSelect As Integer
        Dim lConstUnitVisc As Double

        ' CInt rounds halves to even, so 25% gives row 2 and 35% gives row 4. Concentrations in
        ' the 10–100 range map to rows 1 to 10.
        lFluidSelect = CInt((gFluidConcentration / 10))

        If lFluidSelect < 1 Then lFluidSelect = 1 ' As a safty.

        ' This is the reciprocal of the absolute temperature (temperature + 459.7). The viscosity
        ' fit below is a cubic in it, scaled by 1000 per power.
        lConstUnitVisc = 1 / (gFluidTemperature + 459.7)
        '
        '   Calculate the fluid gravity
        '
        gSpecificGravity = gPGValues(lFluidSelect, 5) _
        + gPGValues(lFluidSelect, 6) / 10000 * gFluidTemperature _
        + gPGValues(lFluidSelect, 7) / 10000000 * gFluidTemperature ^ 2 _
        + gPGValues(lFluidSelect, 8) / 1000000000 * gFluidTemperature ^ 3
        '
        '   Calculate the fluid viscosity
        '
        gFluidViscosity = Math.Exp(gPGValues(lFluidSelect, 9) _
        + gPGValues(lFluidSelect, 10) * 1000 * lConstUnitVisc _
        + gPGValues(lFluidSelect, 11) * 1000000 * lConstUnitVisc ^ 2 _
        + gPGValues(lFluidSelect, 12) * 1000000000 * lConstUnitVisc ^ 3)

        gKinematicViscosity = gFluidViscosity / gSpecificGravity / 92903.04 ' centistokes to sqft/s
        '
        '   Calculate the fluid spesific heat capacity
        '
        If lFluidSelect > 8 Then
            gSpecificHeat = 0.0008 * gFluidTemperature + 0.539
        ElseIf lFluidSelect > 6 Then
            gSpecificHeat = 0.0008 * gFluidTemperature + 0.6411
        ElseIf lFluidSelect > 4 Then
            gSpecificHeat = 0.0006 * gFluidTemperature + 0.7585
        ElseIf lFluidSelect > 2 Then
            gSpecificHeat = 0.0003 * gFluidTemperature + 0.8796
        ElseIf lFluidSelect > 1 Then
            gSpecificHeat = 0.0001 * gFluidTemperature + 0.9621
        Else
            gSpecificHeat = 0.00007 * gFluidTemperature + 0.9808
        End If

        '
        '   Calculate the fluid vapour pressure
        '
        If (gFluidTemperature > 40.0) And (gFluidTemperature < 150.0) Then
            gVaporPressure = ((1.0 / 100000000) * ((gFluidTemperature) ^ 4) - (1.36 / 1000000) * ((gFluidTemperature) ^ 3) + (0.00016503) * ((gFluidTemperature) ^ 2) - (0.00484014) * (gFluidTemperature) + 0.11245324)
        ElseIf gFluidTemperature > 149.0 Then
            gVaporPressure = (1.373 / 100000) * ((gFluidTemperature) ^ 3) - (0.00639529) * ((gFluidTemperature) ^ 2) + (1.14206174) * (gFluidTemperature) - 70.71387108
        Else
            gVaporPressure = (0.00000066) * (gFluidTemperature ^ 3) + (0.00000127 * gFluidTemperature ^ 2) + (0.00147552 * gFluidTemperature) + 0.0185629
        End If

        If (gFluidTemperature <= 212.0) And (gVaporPressure > 14.7) Then gVaporPressure = 14.7


    End Sub

    ''' <summary>
    ''' Fills gPGValues rows 1 to 10 and columns 1 to 14. Each row index is the lFluidSelect value
    ''' that UpdatePropGlycol derives from concentration. UpdatePropGlycol reads columns 5 to 8 for
    ''' gravity and 9 to 12 for viscosity.
    ''' </summary>
    Public Sub GetPropGlycolData()

        gPGValues(1, 1) = 0.996864
        gPGValues(1, 2) = -0.1916035
        gPGValues(1, 3) = 1.467127
        gPGValues(1, 4) = -1.578283
        gPGValues(1, 5) = 1.008667
        gPGValues(1, 6) = 0.5449735
        gPGValues(1, 7) = -14.79365
        gPGValues(1, 8) = 1.185185
        gPGValues(1, 9) = -20.45
        gPGValues(1, 10) = 30.859024
        gPGValues(1, 11) = -17.37
        gPGValues(1, 12) = 3.626
        gPGValues(1, 13) = 0.302
        gPGValues(1, 14) = 0.3
        gPGValues(2, 1) = 0.981553
        gPGValues(2, 2) = -0.3083172
        gPGValues(2, 3) = 2.221849
        gPGValues(2, 4) = -2.430152
        gPGValues(2, 5) = 1.023333
        gPGValues(2, 6) = -0.5886243
        gPGValues(2, 7) = -9.873016
        gPGValues(2, 8) = 0.3703704
        gPGValues(2, 9) = -7.052
        gPGValues(2, 10) = 8.224468
        gPGValues(2, 11) = -4.619
        gPGValues(2, 12) = 1.289
        gPGValues(2, 13) = 0.28075
        gPGValues(2, 14) = 0.305
        gPGValues(3, 1) = 0.945917
        gPGValues(3, 2) = -0.1442778
        gPGValues(3, 3) = 2.021696
        gPGValues(3, 4) = -2.678353
        gPGValues(3, 5) = 1.038667
        gPGValues(3, 6) = -1.793122
        gPGValues(3, 7) = -5.650794
        gPGValues(3, 8) = -0.1481481
        gPGValues(3, 9) = -1.574
        gPGValues(3, 10) = 0.370209
        gPGValues(3, 11) = -1.123
        gPGValues(3, 12) = 0.8822
        gPGValues(3, 13) = 0.25825
        gPGValues(3, 14) = 0.195
        gPGValues(4, 1) = 0.889294
        gPGValues(4, 2) = 0.04877965
        gPGValues(4, 3) = 1.904255
        gPGValues(4, 4) = -2.880366
        gPGValues(4, 5) = 1.05031
        gPGValues(4, 6) = -2.371429
        gPGValues(4, 7) = -5.238095
        gPGValues(4, 8) = 0
        gPGValues(4, 9) = -6.862
        gPGValues(4, 10) = 10.143036
        gPGValues(4, 11) = -7.117
        gPGValues(4, 12) = 2.159
        gPGValues(4, 13) = 0.24375
        gPGValues(4, 14) = 0.065
        gPGValues(5, 1) = 0.839937
        gPGValues(5, 2) = 0.2644479
        gPGValues(5, 3) = 0.806108
        gPGValues(5, 4) = -0.3814184
        gPGValues(5, 5) = 1.060476
        gPGValues(5, 6) = -2.939683
        gPGValues(5, 7) = -3.666667
        gPGValues(5, 8) = -0.2222222
        gPGValues(5, 9) = 16.294
        gPGValues(5, 10) = -28.890464
        gPGValues(5, 11) = 14.63
        gPGValues(5, 12) = -1.788
        gPGValues(5, 13) = 0.22925
        gPGValues(5, 14) = -0.045
        gPGValues(6, 1) = 0.790719
        gPGValues(6, 2) = 0.3413116
        gPGValues(6, 3) = 0.9303977
        gPGValues(6, 4) = -1.183712
        gPGValues(6, 5) = 1.06631
        gPGValues(6, 6) = -2.960317
        gPGValues(6, 7) = -5.47619
        gPGValues(6, 8) = 0.2222222
        gPGValues(6, 9) = 3.598
        gPGValues(6, 10) = -8.799957
        gPGValues(6, 11) = 4.157
        gPGValues(6, 12) = 0.06334
        gPGValues(6, 13) = 0.21
        gPGValues(6, 14) = -0.12
        gPGValues(7, 1) = 0.724931
        gPGValues(7, 2) = 0.4531214
        gPGValues(7, 3) = 0.8475379
        gPGValues(7, 4) = -0.6191725
        gPGValues(7, 5) = 1.069214
        gPGValues(7, 6) = -3.429365
        gPGValues(7, 7) = -2.238095
        gPGValues(7, 8) = -0.4444444
        gPGValues(7, 9) = 6.401
        gPGValues(7, 10) = -13.131698
        gPGValues(7, 11) = 6.473
        gPGValues(7, 12) = -0.3135
        gPGValues(7, 13) = 0.1925
        gPGValues(7, 14) = -0.17
        gPGValues(8, 1) = 0.663645
        gPGValues(8, 2) = 0.5819945
        gPGValues(8, 3) = 0.7208807
        gPGValues(8, 4) = -0.7861063
        gPGValues(8, 5) = 1.069
        gPGValues(8, 6) = -3.425397
        gPGValues(8, 7) = -2.9204762
        gPGValues(8, 8) = -0.2222222
        gPGValues(8, 9) = 9.863
        gPGValues(8, 10) = -18.395292
        gPGValues(8, 11) = 9.232
        gPGValues(8, 12) = -0.7546
        gPGValues(8, 13) = 0.17175
        gPGValues(8, 14) = -0.155
        gPGValues(9, 1) = 0.606333
        gPGValues(9, 2) = 0.7344366
        gPGValues(9, 3) = -0.08877841
        gPGValues(9, 4) = 0.2944105
        gPGValues(9, 5) = 1.066738
        gPGValues(9, 6) = -3.750794
        gPGValues(9, 7) = -1.047619
        gPGValues(9, 8) = -0.4444444
        gPGValues(9, 9) = 5.565
        gPGValues(9, 10) = -11.9222762
        gPGValues(9, 11) = 6.08
        gPGValues(9, 12) = -0.1885
        gPGValues(9, 13) = 0.15875
        gPGValues(9, 14) = -0.195
        gPGValues(10, 1) = 0.547156
        gPGValues(10, 2) = 0.7426589
        gPGValues(10, 3) = 0.1266572
        gPGValues(10, 4) = -0.1244415
        gPGValues(10, 5) = 1.061667
        gPGValues(10, 6) = -3.534921
        gPGValues(10, 7) = -4
        gPGValues(10, 8) = 0.4444444
        gPGValues(10, 9) = -8.31
        gPGValues(10, 10) = 9.920166
        gPGValues(10, 11) = -5.101
        gPGValues(10, 12) = 1.747
        gPGValues(10, 13) = 0.13875
        gPGValues(10, 14) = -0.175

    End Sub

    ''' <summary>
    ''' Unlike the temperature handler, this one has no gUpdating guard, so it runs every time the
    ''' text changes, including when SetViscousFluid writes "100".
    ''' </summary>
    Private Sub txtFluidConcentration_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFluidConcentration.TextChanged
        '
        'Handles change of fluid concentration value.
        '

        gFluidConcentration = Val(txtFluidConcentration.Text)

        ' A concentration is accepted only from 10 to 100. For example, "5" is rejected, and so is
        ' empty text, because Val returns 0.
        If gFluidConcentration < 10 Or gFluidConcentration > 100 Then
            gOutsideofRange = True
        Else
            gOutsideofRange = CkTempLimit(gFluidTemperature, gFluidConcentration)
        End If

        If gOutsideofRange Then
            '
            'Outside of limits, display boxes clear
            '
            SetViscosityBoxes(False)
            lblOutofRange.Visible = True
            Exit Sub
        Else
            SetViscosityBoxes(True)
            lblOutofRange.Visible = False

            If gFluidCode = "Water" Then
                UpdateWaterProperties()

            ElseIf gFluidCode = "Propylene Glycol" Then
                UpdatePropGlycol()

            ElseIf gFluidCode = "Ethylene Glycol" Then
                UpdateEthlGlycol()
            End If

            ' "Other" keeps its typed properties. The other fluids show the values just computed.
            If gFluidCode <> "Other" Then
                txtFluidViscosity.Text = Format(gFluidViscosity, "#0.00")
                txtFluidSpecificGravity.Text = Format(gSpecificGravity, "#0.00")
            End If
        End If

        Call UpdateValveCorrectionFactor()
        Call UpdateFluidProperties()

    End Sub

#End Region

End Class
