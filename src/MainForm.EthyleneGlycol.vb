' Derives fluid properties for ethylene glycol mixtures and a valve correction factor, passing
' everything through shared g-prefixed fields rather than parameters. GetEthlGlycolData fills the
' gEGValues coefficient table, and it has to run first, because CalcEthGlyViscosity reads that
' table for every concentration index above 0. UpdateEthlGlycol turns gFluidConcentration and
' gFluidTemperature into gSpecificGravity, gFluidViscosity, gKinematicViscosity, gSpecificHeat and
' gVaporPressure. It does this by calling CalcEthGlyViscosity once or twice and blending the
' results with Interpolate. UpdateValveCorrectionFactor sets gCSCorrection from the viscosity and
' specific gravity fields that the property update writes.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''@summary Updates the valve correction factor based on the various properties and control valve specifications
    ''@param none
    ''@return none
    Public Sub UpdateValveCorrectionFactor()
        ' Temperate water hides txtCSViscosity too, since its correction is 1.
        If ckboxCVTemperateWater.Checked Then
            txtCSViscosity.Visible = False
            ' Exits before the specific gravity division at the end, so gSpecificGravity is not
            ' read in this case.
            gCSCorrection = 1
            Exit Sub
        End If
        ' Hidden by default; only viscosities above 500 show it again further down.
        txtCSViscosity.Visible = False
        ' cor_val keeps its default of 0 only if no branch matches, which for a Double happens
        ' only when gFluidViscosity is NaN.
        Dim cor_val As Double
        ' Zero and negative viscosities also land here and get the full factor of 1.
        If gFluidViscosity <= 1.0 Then
            cor_val = 1
        ElseIf gFluidViscosity = 10.0 Then
            cor_val = 0.95
        ElseIf gFluidViscosity > 1.0 And gFluidViscosity < 10.0 Then
            ' Each band below interpolates on the line from its lower breakpoint to its upper
            ' one. For 5: 1 + 4 * -0.05 / 9 = 0.978.
            cor_val = Interpolate(1, 1, 10, 0.95, gFluidViscosity)
        ElseIf gFluidViscosity = 15.0 Then
            cor_val = 0.9
        ElseIf gFluidViscosity > 10.0 And gFluidViscosity < 15.0 Then
            ' For 12 this gives 0.95 + 2 * -0.05 / 5 = 0.93.
            cor_val = Interpolate(10, 0.95, 15, 0.9, gFluidViscosity)
        ElseIf gFluidViscosity = 25.0 Then
            cor_val = 0.85
        ElseIf gFluidViscosity > 15.0 And gFluidViscosity < 25.0 Then
            ' For 20 this gives 0.9 + 5 * -0.05 / 10 = 0.875.
            cor_val = Interpolate(15, 0.9, 25, 0.85, gFluidViscosity)
        ElseIf gFluidViscosity = 35.0 Then
            cor_val = 0.8
        ElseIf gFluidViscosity > 25.0 And gFluidViscosity < 35.0 Then
            cor_val = Interpolate(25, 0.85, 35, 0.8, gFluidViscosity)
        ElseIf gFluidViscosity = 60.0 Then
            cor_val = 0.75
        ElseIf gFluidViscosity > 35.0 And gFluidViscosity < 60.0 Then
            cor_val = Interpolate(35, 0.8, 60, 0.75, gFluidViscosity)
        ElseIf gFluidViscosity = 100.0 Then
            cor_val = 0.7
        ElseIf gFluidViscosity > 60.0 And gFluidViscosity < 100.0 Then
            ' For 80 this gives 0.75 + 20 * -0.05 / 40 = 0.725.
            cor_val = Interpolate(60, 0.75, 100, 0.7, gFluidViscosity)
        ElseIf gFluidViscosity = 200.0 Then
            cor_val = 0.65
        ElseIf gFluidViscosity > 100.0 And gFluidViscosity < 200.0 Then
            ' For 150 this gives 0.7 + 50 * -0.05 / 100 = 0.675.
            cor_val = Interpolate(100, 0.7, 200, 0.65, gFluidViscosity)
        ElseIf gFluidViscosity = 500.0 Then
            cor_val = 0.6
        ElseIf gFluidViscosity > 200.0 And gFluidViscosity < 500.0 Then
            ' For 350 this gives 0.65 + 150 * -0.05 / 300 = 0.625.
            cor_val = Interpolate(200, 0.65, 500, 0.6, gFluidViscosity)
        ElseIf gFluidViscosity > 500.0 Then
            ' The breakpoint table ends at 500, so above it the box is shown and the correction
            ' stays at 1; the exit also skips the specific gravity division.
            txtCSViscosity.Visible = True
            gCSCorrection = 1
            Exit Sub
        End If
        ' The table factor is scaled by the inverse square root of specific gravity; for viscosity
        ' 12 and specific gravity 1.04, 0.93 / 1.0198 gives about 0.912.
        gCSCorrection = cor_val / Math.Sqrt(gSpecificGravity)
    End Sub

    ' '@summary Sets the coefficient table used for calculating values such as specific gravity and viscosity.
    ' '@param none
    ' '@return none
    Public Sub GetEthlGlycolData()
        ' =EG_Values!D75*POWER(B74,4)+EG_Values!C75*POWER(B74,3)+EG_Values!B75*$B$74^2+EG_Values!A75*$B$74+EG_Values!E75
        gEGValues(1, 1) = 0.0000000000719
        ' Rows 1 to 10 belong to concentration indexes 1 to 10 of CalcEthGlyViscosity, which reads
        ' only columns 5 to 8 of these rows.
        gEGValues(1, 2) = 0.000000744
        gEGValues(1, 3) = -0.000164
        gEGValues(1, 4) = 0.98933017
        ' Columns 5 to 8 are the cubic, squared, linear and constant terms of the specific gravity
        ' curve in temperature; rows 1 and 7 to 10 have constants from 63.8 to 71.5, rows 2 to 6
        ' from 1.03 to 1.1.
        gEGValues(1, 5) = 0.00000000534
        gEGValues(1, 6) = -0.0000509
        gEGValues(1, 7) = -0.00448
        gEGValues(1, 8) = 63.8
        gEGValues(1, 9) = 0.000000000104
        gEGValues(1, 10) = -0.0000000603
        gEGValues(1, 11) = 0.000257
        gEGValues(1, 12) = 0.30366418

        gEGValues(2, 1) = 0.00000000199
        gEGValues(2, 2) = -0.000000712
        gEGValues(2, 3) = 0.000309
        gEGValues(2, 4) = 0.9117454
        gEGValues(2, 5) = 0.000000000791
        gEGValues(2, 6) = -0.00000114
        gEGValues(2, 7) = -0.0000442
        gEGValues(2, 8) = 1.03
        gEGValues(2, 9) = 0.000000000432
        gEGValues(2, 10) = -0.00000116
        gEGValues(2, 11) = 0.000469
        gEGValues(2, 12) = 0.2723373

        gEGValues(3, 1) = 0.00000000314
        gEGValues(3, 2) = -0.00000173
        gEGValues(3, 3) = 0.000649
        gEGValues(3, 4) = 0.8490505
        gEGValues(3, 5) = 0.000000000621
        gEGValues(3, 6) = -0.000000975
        gEGValues(3, 7) = -0.000101
        gEGValues(3, 8) = 1.049267
        gEGValues(3, 9) = 0.0000000000996
        gEGValues(3, 10) = -0.000000804
        gEGValues(3, 11) = 0.000314
        gEGValues(3, 12) = 0.2614193

        gEGValues(4, 1) = 0.00000000216
        gEGValues(4, 2) = -0.0000014
        gEGValues(4, 3) = 0.000712
        gEGValues(4, 4) = 0.7980833
        gEGValues(4, 5) = 0.000000000562
        gEGValues(4, 6) = -0.000000858
        gEGValues(4, 7) = -0.000154
        gEGValues(4, 8) = 1.066096
        gEGValues(4, 9) = 0.000000000508
        gEGValues(4, 10) = -0.000000806
        gEGValues(4, 11) = 0.000215
        gEGValues(4, 12) = 0.2479341

        gEGValues(5, 1) = 0.0000000021
        gEGValues(5, 2) = -0.00000157
        gEGValues(5, 3) = 0.000855
        gEGValues(5, 4) = 0.7405575
        gEGValues(5, 5) = 0.000000000279
        gEGValues(5, 6) = -0.000000621
        gEGValues(5, 7) = -0.000219
        gEGValues(5, 8) = 1.082188
        gEGValues(5, 9) = 0.000000000456
        gEGValues(5, 10) = -0.00000062
        gEGValues(5, 11) = 0.0000961
        gEGValues(5, 12) = 0.2387352

        gEGValues(6, 1) = 0.0000000019
        gEGValues(6, 2) = -0.00000157
        gEGValues(6, 3) = 0.000949
        gEGValues(6, 4) = 0.6836341
        gEGValues(6, 5) = 0.000000000103
        gEGValues(6, 6) = -0.000000451
        gEGValues(6, 7) = -0.000272
        gEGValues(6, 8) = 1.097513
        gEGValues(6, 9) = 0.000000000356
        gEGValues(6, 10) = -0.00000053
        gEGValues(6, 11) = 0.0000309
        gEGValues(6, 12) = 0.2247812

        gEGValues(7, 1) = -0.000000000504
        gEGValues(7, 2) = -0.0000000639
        gEGValues(7, 3) = 0.000701
        gEGValues(7, 4) = 0.64808989
        gEGValues(7, 5) = -0.00000000479
        gEGValues(7, 6) = -0.0000217
        gEGValues(7, 7) = -0.017605556
        gEGValues(7, 8) = 68.9
        gEGValues(7, 9) = 0.0000000000469
        gEGValues(7, 10) = -0.0000000211
        gEGValues(7, 11) = -0.000133
        gEGValues(7, 12) = 0.21632563

        gEGValues(8, 1) = -0.000000000332
        gEGValues(8, 2) = -0.0000000688
        gEGValues(8, 3) = 0.000699
        gEGValues(8, 4) = 0.60203177
        gEGValues(8, 5) = 0.00000000139
        gEGValues(8, 6) = -0.0000196
        gEGValues(8, 7) = -0.01960598
        gEGValues(8, 8) = 69.8
        gEGValues(8, 9) = 0.0000000000156
        gEGValues(8, 10) = -0.0000000083
        gEGValues(8, 11) = -0.000186
        gEGValues(8, 12) = 0.20571841

        gEGValues(9, 1) = -0.000000000386
        gEGValues(9, 2) = 0.0000000937
        gEGValues(9, 3) = 0.000649
        gEGValues(9, 4) = 0.55918884
        gEGValues(9, 5) = 0.000000000974
        gEGValues(9, 6) = -0.0000153
        gEGValues(9, 7) = -0.021777434
        gEGValues(9, 8) = 70.7
        gEGValues(9, 9) = -0.0000000000276
        gEGValues(9, 10) = 0.00000000793
        gEGValues(9, 11) = -0.000223
        gEGValues(9, 12) = 0.19566131

        gEGValues(10, 1) = -0.0000000000901
        gEGValues(10, 2) = 0.0000000895
        gEGValues(10, 3) = 0.000604
        gEGValues(10, 4) = 0.51833087
        gEGValues(10, 5) = -0.0000000119
        gEGValues(10, 6) = -0.00000572
        gEGValues(10, 7) = -0.024213362
        gEGValues(10, 8) = 71.5
        gEGValues(10, 9) = -0.0000000000255
        gEGValues(10, 10) = 0.000000016
        gEGValues(10, 11) = -0.000234
        gEGValues(10, 12) = 0.18311721

        ' Row 11 serves index 1 through the Index + 10 lookup. Its six columns run from the
        ' fifth-power term down to the constant of a polynomial whose value is used as a base-10
        ' exponent; columns 7 to 12 are set to zero.
        gEGValues(11, 1) = -0.000000000000154
        gEGValues(11, 2) = 0.000000000218
        gEGValues(11, 3) = -0.00000013
        gEGValues(11, 4) = 0.000045
        gEGValues(11, 5) = -0.011028904
        gEGValues(11, 6) = 0.69236779
        gEGValues(11, 7) = 0
        gEGValues(11, 8) = 0
        gEGValues(11, 9) = 0
        gEGValues(11, 10) = 0
        gEGValues(11, 11) = 0
        gEGValues(11, 12) = 0

        ' Rows 17 to 20 use the same layout for indexes 7 to 10. Rows 12 to 16 are not set here,
        ' since indexes 2 to 6 take their viscosity from rows 21 onward.
        gEGValues(17, 1) = -0.000000000000611
        gEGValues(17, 2) = 0.000000000663
        gEGValues(17, 3) = -0.000000295
        gEGValues(17, 4) = 0.0000764
        gEGValues(17, 5) = -0.015772162
        gEGValues(17, 6) = 1.6469314

        gEGValues(18, 1) = -0.000000000000576
        gEGValues(18, 2) = 0.000000000642
        gEGValues(18, 3) = -0.000000294
        gEGValues(18, 4) = 0.0000786
        gEGValues(18, 5) = -0.016578633
        gEGValues(18, 6) = 1.8358574

        gEGValues(19, 1) = -0.000000000000569
        gEGValues(19, 2) = 0.000000000659
        gEGValues(19, 3) = -0.000000312
        gEGValues(19, 4) = 0.0000851
        gEGValues(19, 5) = -0.017843531
        gEGValues(19, 6) = 2.0534647

        gEGValues(20, 1) = -0.000000000000952
        gEGValues(20, 2) = 0.00000000103
        gEGValues(20, 3) = -0.000000449
        gEGValues(20, 4) = 0.000109
        gEGValues(20, 5) = -0.020131089
        gEGValues(20, 6) = 2.3104186

        ' From here on each concentration index owns a run of rows, one per temperature band, with
        ' cubic terms in columns 1 to 4; columns 5 and 6 are zeroed and not read. Rows 21 to 23
        ' serve index 2, split above 90 and above 220.
        gEGValues(21, 1) = -0.00000584
        gEGValues(21, 2) = 0.0015
        gEGValues(21, 3) = -0.1477631
        gEGValues(21, 4) = 6.62
        gEGValues(21, 5) = 0#
        gEGValues(21, 6) = 0#

        gEGValues(22, 1) = -0.000000267
        gEGValues(22, 2) = 0.00017
        gEGValues(22, 3) = -0.0387
        gEGValues(22, 4) = 3.51
        gEGValues(22, 5) = 0#
        gEGValues(22, 6) = 0#

        gEGValues(23, 1) = -0.0000000205
        gEGValues(23, 2) = 0.0000231
        gEGValues(23, 3) = -0.0094
        gEGValues(23, 4) = 1.54
        gEGValues(23, 5) = 0#
        gEGValues(23, 6) = 0#

        ' Rows 24 to 26 serve index 3, split above 70 and above 170.
        gEGValues(24, 1) = -0.000016
        gEGValues(24, 2) = 0.00321
        gEGValues(24, 3) = -0.2562003
        gEGValues(24, 4) = 9.77
        gEGValues(24, 5) = 0#
        gEGValues(24, 6) = 0#

        gEGValues(25, 1) = -0.000000876
        gEGValues(25, 2) = 0.000443
        gEGValues(25, 3) = -0.0807
        gEGValues(25, 4) = 5.87
        gEGValues(25, 5) = 0#
        gEGValues(25, 6) = 0#

        gEGValues(26, 1) = -0.0000000441
        gEGValues(26, 2) = 0.0000451
        gEGValues(26, 3) = -0.0164
        gEGValues(26, 4) = 2.34
        gEGValues(26, 5) = 0#
        gEGValues(26, 6) = 0#

        ' Rows 27 to 30 serve index 4, split above 10, 70 and 190.
        gEGValues(27, 1) = 0.000293
        gEGValues(27, 2) = 0.00743
        gEGValues(27, 3) = -0.5073329
        gEGValues(27, 4) = 14.5
        gEGValues(27, 5) = 0#
        gEGValues(27, 6) = 0#

        gEGValues(28, 1) = -0.0000264
        gEGValues(28, 2) = 0.00525
        gEGValues(28, 3) = -0.398757
        gEGValues(28, 4) = 14.1
        gEGValues(28, 5) = 0#
        gEGValues(28, 6) = 0#

        gEGValues(29, 1) = -0.000000836
        gEGValues(29, 2) = 0.000464
        gEGValues(29, 3) = -0.092
        gEGValues(29, 4) = 7.13
        gEGValues(29, 5) = 0#
        gEGValues(29, 6) = 0#

        gEGValues(30, 1) = -0.0000000473
        gEGValues(30, 2) = 0.0000499
        gEGValues(30, 3) = -0.0188
        gEGValues(30, 4) = 2.75
        gEGValues(30, 5) = 0#
        gEGValues(30, 6) = 0#

        ' Rows 31 to 34 serve index 5, split above 10, 60 and 160.
        gEGValues(31, 1) = -0.000416
        gEGValues(31, 2) = 0.0169
        gEGValues(31, 3) = -0.6882279
        gEGValues(31, 4) = 20.5
        gEGValues(31, 5) = 0#
        gEGValues(31, 6) = 0#

        gEGValues(32, 1) = -0.0000571
        gEGValues(32, 2) = 0.00934
        gEGValues(32, 3) = -0.6162421
        gEGValues(32, 4) = 20.0
        gEGValues(32, 5) = 0#
        gEGValues(32, 6) = 0#

        gEGValues(33, 1) = -0.0000024
        gEGValues(33, 2) = 0.00111
        gEGValues(33, 3) = -0.184454
        gEGValues(33, 4) = 11.9
        gEGValues(33, 5) = 0#
        gEGValues(33, 6) = 0#

        gEGValues(34, 1) = -0.0000000882
        gEGValues(34, 2) = 0.0000874
        gEGValues(34, 3) = -0.0305
        gEGValues(34, 4) = 4.06
        gEGValues(34, 5) = 0#
        gEGValues(34, 6) = 0#

        ' Rows 35 to 38 serve index 6, split above 0, 70 and 200; for row 35, CalcEthGlyViscosity
        ' adds an extra fourth-power term.
        gEGValues(35, 1) = -0.00629
        gEGValues(35, 2) = -0.1454359
        gEGValues(35, 3) = -2.44
        gEGValues(35, 4) = 29.4
        gEGValues(35, 5) = 0#
        gEGValues(35, 6) = 0#

        gEGValues(36, 1) = -0.0000726
        gEGValues(36, 2) = 0.013
        gEGValues(36, 3) = -0.9011966
        gEGValues(36, 4) = 28.9
        gEGValues(36, 5) = 0#
        gEGValues(36, 6) = 0#

        gEGValues(37, 1) = -0.00000201
        gEGValues(37, 2) = 0.00107
        gEGValues(37, 3) = -0.2008402
        gEGValues(37, 4) = 14.3
        gEGValues(37, 5) = 0#
        gEGValues(37, 6) = 0#

        gEGValues(38, 1) = -0.0000000873
        gEGValues(38, 2) = 0.0000908
        gEGValues(38, 3) = -0.0333
        gEGValues(38, 4) = 4.64
        gEGValues(38, 5) = 0#
        gEGValues(38, 6) = 0#

    End Sub

    ''@summary Updates values such as viscosity, specific heat, etc.
    ''@param none
    ''@return none
    Public Sub UpdateEthlGlycol()
        ' gFluidConcentration values from 0 to 100 map to indexes 0 to 10, one per step of 10, and
        ' CalcEthGlyViscosity turns each index into table rows.
        Dim tmpindex As Integer
        ' Int takes the whole tenths down, so 39.6 gives 3 and is interpolated between 3 and 4.
        tmpindex = Int(gFluidConcentration / 10)
        ' This Single copy is compared with the index only to spot whole multiples of 10; the
        ' blend below uses the full Double quotient instead.
        Dim tmpfrac As Single = CSng(gFluidConcentration / 10.0)

        Dim NoInterp As Boolean
        If tmpfrac - tmpindex <> 0.0 Then
            NoInterp = False
        Else
            NoInterp = True
        End If

        ' =(1/(CPR1!B74-CPR1!A77))*(((TEMP(B74,1)-TEMP(A77,1))*C77)+((TEMP(B74,2)-TEMP(A77,2))*C78)+((TEMP(B74,3)-TEMP(A77,3))*C79)+((TEMP(B74,4)-TEMP(A77,4))*C80))+TEMP(A77,4)
        Dim tmpSG As Double
        Dim tmpVisc As Double
        ' The first call writes straight into the shared viscosity and specific gravity fields
        ' through ByRef. These fields hold the lower-index result and stay final when no
        ' interpolation follows.
        CalcEthGlyViscosity(tmpindex, gFluidViscosity, gSpecificGravity)
        ' Only fractional concentrations with an index below 10 are interpolated; index 10
        ' results are used as they are. A value within Single precision of a multiple of 10 also
        ' skips interpolation.
        If tmpindex < 10 And Not NoInterp Then
            ' The upper index writes into the locals, so the lower result stays in the fields for
            ' the blend.
            CalcEthGlyViscosity(tmpindex + 1, tmpVisc, tmpSG)
            ' Interpolate returns gSpecificGravity + (concentration / 10 - index) * (tmpSG -
            ' gSpecificGravity); for 35 that is the midpoint of the index 3 and index 4 values.
            gSpecificGravity = Interpolate(tmpindex, gSpecificGravity, (tmpindex + 1), tmpSG, (gFluidConcentration / 10.0))
            ' Viscosity is blended the same way, directly on the viscosity values.
            gFluidViscosity = Interpolate(tmpindex, gFluidViscosity, (tmpindex + 1), tmpVisc, (gFluidConcentration / 10.0))
        End If

        ' Kinematic viscosity is the blended viscosity over the blended specific gravity, then
        ' divided by 92903.04, so it has to follow the interpolation.
        gKinematicViscosity = gFluidViscosity / gSpecificGravity
        gKinematicViscosity = gKinematicViscosity / 92903.04

        ' Specific heat steps with the whole index rather than the blended concentration, so 30
        ' and 39 both use the index 3 line; at index 5 and temperature 100 this gives 0.06 +
        ' 0.7227 = 0.7827.
        If tmpindex > 8 Then
            gSpecificHeat = (0.0007 * gFluidTemperature) + 0.5205
        ElseIf tmpindex > 6 Then
            gSpecificHeat = (0.0006 * gFluidTemperature) + 0.6218
        ElseIf tmpindex > 4 Then
            gSpecificHeat = (0.0006 * gFluidTemperature) + 0.7227
        ElseIf tmpindex > 2 Then
            gSpecificHeat = (0.0004 * gFluidTemperature) + 0.8301
        ElseIf tmpindex > 1 Then
            ' Only index 2 lands here; indexes 0 and 1 fall to the last line.
            gSpecificHeat = (0.0001 * gFluidTemperature) + 0.934
        Else
            gSpecificHeat = (0.00004 * gFluidTemperature) + 0.9737
        End If


        ' ((1E-08*(F64^4))-(1.36E-06*(F64^3))+(1.65E-04*(F64^2))-(4.84E-03*(F64^1))+(1.12E-01))
        If gFluidTemperature > 40.0 And gFluidTemperature < 150.0 Then
            ' Vapor pressure depends on temperature alone, not on concentration. At 100 the
            ' quartic gives 1 - 1.36 + 1.6503 - 0.484 + 0.1125, about 0.919.
            gVaporPressure = (0.00000001 * Math.Pow(gFluidTemperature, 4)) - (0.00000136 * Math.Pow(gFluidTemperature, 3)) + ((0.00016503) * Math.Pow(gFluidTemperature, 2)) - ((0.00484014) * gFluidTemperature) + (0.11245324)
        ElseIf gFluidTemperature > 149.0 Then ' ((1.37E-05*C46^3)-(6.40E-03*C46^2)+(1.14E+00*C46)-(7.07E+01))
            ' Temperatures above 149 but below 150 are already taken by the first branch, so this
            ' cubic applies from 150 up.
            gVaporPressure = ((0.00001373) * Math.Pow(gFluidTemperature, 3)) - ((0.00639529) * Math.Pow(gFluidTemperature, 2)) + ((1.14206174) * gFluidTemperature) - (70.71387108)
        Else
            ' Temperatures of 40 and below use this cubic; at 32 it gives about 0.0887.
            gVaporPressure = (0.00000066 * Math.Pow(gFluidTemperature, 3)) + (0.00000127 * Math.Pow(gFluidTemperature, 2)) + (0.00147552 * gFluidTemperature) + 0.0185629
        End If
        ' At 212 and below the result is capped at 14.7; above 212 the cubic value is kept
        ' whatever it is.
        If gFluidTemperature <= 212.0 And gVaporPressure > 14.7 Then
            gVaporPressure = 14.7
        End If
    End Sub

    ''@summary Calculates the ethylene glycol viscosity and specific gravity based on temperature
    ''@param Index concentration index; viscosity and specificgravity receive the results
    ''@return none
    Public Sub CalcEthGlyViscosity(Index As Integer, ByRef viscosity As Double, ByRef specificgravity As Double)
        ' tmpindex starts as Index and is replaced by the table row that holds the viscosity
        ' coefficients.
        Dim tmpindex As Integer = Index
        If Index = 0 Then
            ' Index 0 uses closed forms instead of table rows. At 68, tempX is 11.565 and the
            ' viscosity expression gives about 1.005.
            specificgravity = (-0.01207762 * Math.Pow(gFluidTemperature, 1.27880883) + 0.04348821 * gFluidTemperature + 62.01795968) / 62.34414
            Dim tempX As Double = (gFluidTemperature - 32.0) / 1.8 - 8.435
            viscosity = 100.0 / (2.1482 * (tempX + Math.Pow((8078.4 + tempX * tempX), 0.5)) - 120.0)
        Else
            ' For indexes 1 to 10, specific gravity is a cubic in temperature built from columns 5
            ' to 8 of row Index.
            specificgravity = Calc_Poly(gEGValues(Index, 5), gEGValues(Index, 6), gEGValues(Index, 7), gEGValues(Index, 8), gFluidTemperature)
            ' This division brings rows 1 and 7 to 10 onto the same scale as rows 2 to 6, whose
            ' results are used as they come.
            If Index < 2 Or Index > 6 Then
                specificgravity = specificgravity / 62.34414
            End If
            ' Indexes 1 and 7 to 10 read rows 11 and 17 to 20 and treat the polynomial as a
            ' base-10 exponent.
            If Index = 1 Or Index >= 7 Then
                tmpindex = Index + 10
                viscosity = Calc_Poly(gEGValues(tmpindex, 3), gEGValues(tmpindex, 4), gEGValues(tmpindex, 5), gEGValues(tmpindex, 6), gFluidTemperature)
                ' Adds the fourth- and fifth-power terms and raises 10 to the sum. For index 1 at
                ' 68 the exponent is about 0.114, giving a viscosity near 1.30.
                viscosity = Math.Pow(10.0, viscosity + gEGValues(tmpindex, 2) * Math.Pow(gFluidTemperature, 4) + gEGValues(tmpindex, 1) * Math.Pow(gFluidTemperature, 5))
            ElseIf Index = 2 Then
                ' Each further check moves one row down to the next temperature band. The tests
                ' use >, so a temperature equal to a limit stays in the lower band. At 100, row 22
                ' gives -0.267 + 1.7 - 3.87 + 3.51 = 1.073.
                tmpindex = 21
                If gFluidTemperature > 90 Then tmpindex += 1
                If gFluidTemperature > 220 Then tmpindex += 1
                viscosity = Calc_Poly(gEGValues(tmpindex, 1), gEGValues(tmpindex, 2), gEGValues(tmpindex, 3), gEGValues(tmpindex, 4), gFluidTemperature)
            ElseIf Index = 3 Then
                tmpindex = 24
                If gFluidTemperature > 70 Then tmpindex += 1
                If gFluidTemperature > 170 Then tmpindex += 1
                viscosity = Calc_Poly(gEGValues(tmpindex, 1), gEGValues(tmpindex, 2), gEGValues(tmpindex, 3), gEGValues(tmpindex, 4), gFluidTemperature)
            ElseIf Index = 4 Then
                tmpindex = 27
                ' Four bands here: 10 and below uses row 27, up to 70 row 28, up to 190 row 29,
                ' and above that row 30.
                If gFluidTemperature > 10 Then tmpindex += 1
                If gFluidTemperature > 70 Then tmpindex += 1
                If gFluidTemperature > 190 Then tmpindex += 1
                viscosity = Calc_Poly(gEGValues(tmpindex, 1), gEGValues(tmpindex, 2), gEGValues(tmpindex, 3), gEGValues(tmpindex, 4), gFluidTemperature)
            ElseIf Index = 5 Then
                tmpindex = 31
                If gFluidTemperature > 10 Then tmpindex += 1
                If gFluidTemperature > 60 Then tmpindex += 1
                If gFluidTemperature > 160 Then tmpindex += 1
                viscosity = Calc_Poly(gEGValues(tmpindex, 1), gEGValues(tmpindex, 2), gEGValues(tmpindex, 3), gEGValues(tmpindex, 4), gFluidTemperature)
            ElseIf Index = 6 Then
                tmpindex = 35
                If gFluidTemperature > 0 Then tmpindex += 1
                If gFluidTemperature > 70 Then tmpindex += 1
                If gFluidTemperature > 200 Then tmpindex += 1
                viscosity = Calc_Poly(gEGValues(tmpindex, 1), gEGValues(tmpindex, 2), gEGValues(tmpindex, 3), gEGValues(tmpindex, 4), gFluidTemperature)
                ' The band at 0 and below gets an extra negative fourth-power term that the four
                ' table columns cannot hold.
                If tmpindex = 35 Then
                    viscosity = ((-0.00004645144) * Math.Pow(gFluidTemperature, 4)) + viscosity
                End If
            End If
        End If
    End Sub

    '/// @summary the calculation is part of CalcEthGlyViscosity function in its orginal state.
    '//! @summary Note this is just an attempt to get rid of the part of CalcEthGlyViscosity where it calculates the polynomial
    '/// @return result value of the equation
    Private Function Calc_Poly(a As Double, b As Double, c As Double, d As Double, t As Double) As Double
        ' The cubic takes the temperature as it is, like the t^4 and t^5 terms added in
        ' CalcEthGlyViscosity.
        Return (a * Math.Pow(t, 3)) + (b * Math.Pow(t, 2)) + (c * t) + d
    End Function

    ''@summary Provides a method of interpolating values
    ''@param Interpolated value
    ''@return value based on interpolated variables
    Private Function Interpolate(x1 As Object, x2 As Object, z1 As Object, z2 As Object, y1 As Object) As Object
        ' For points (x1, x2) and (z1, z2) this is x2 + (y1 - x1) * (z2 - x2) / (z1 - x1), a
        ' straight line through both. The operands are Object, so the arithmetic is resolved at
        ' run time and / divides in floating point; when z2 equals x2 the inner quotient is
        ' infinite and the result is exactly x2.
        Return (((y1 - x1) / ((z1 - x1) / (z2 - x2))) + x2)
    End Function
End Class
