' Computes water-pipe friction loss, yearly pumping cost and ASHRAE velocity or flow limits for
' the pipe-sizing screen, and keeps the related text boxes in step with user edits. Flow entry,
' material and size changes all drive a single chain. The flow is stored in gFlowRate in gpm, then
' velocity, then head loss, then cost are recalculated. Results pass between steps through shared
' fields (gFlowRate, gPipeVelocity, gFriction, gPipeTEL) and through txtPipeLoss, whose text the
' cost step reads back. The ASHRAE limit table must be filled by LoadASHRAEValues before
' UpdateASHRAEMax reads it.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub txtPipeFlow_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPipeFlow.TextChanged
        ' Empty text skips the warning and goes to the Else branch, where Val gives 0. A zero flow
        ' makes UpdateLoss clear its boxes and UpdatePipeCost blank the cost.
        If IsNumeric(txtPipeFlow.Text) = False And txtPipeFlow.Text <> "" Then
            If rbLanguageENG.Checked = True Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If

            ClearPipeConvFlow()
        Else

            ' Commas are stripped first so "1,200" reads as 1200. Val stops at the first character
            ' it cannot parse.
            gFlowRate = Val(Replace(txtPipeFlow.Text, ",", ""))
            If rbMetricUnits.Checked = True Then gFlowRate = ConvertGPM_CMH(gFlowRate, False, False)
            ' The order matters: UpdateLoss reads gPipeVelocity, and UpdatePipeCost reads the loss
            ' text that UpdateLoss writes.
            UpdateVelocity()
            UpdateLoss()

            UpdatePipeCost()
        End If

    End Sub

    ''' <summary>
    ''' Clears the unit-conversion and velocity boxes after rejected input, so no stale numbers stay
    ''' on screen.
    ''' </summary>
    Sub ClearPipeConvFlow()
        txtPipeFlowGPM.Text = ""
        txtPipeCMH.Text = ""
        txtPipeCFM.Text = ""
        txtPipeLPH.Text = ""
        txtPipeLPM.Text = ""
        txtPipeLPS.Text = ""
        txtPipeVelFTSEC.Text = ""
        txtPipeVelocityMS.Text = ""
    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter

        ' gFlowRate is held in gpm, so in metric mode it is converted back for display on this
        ' tab.
        If gUnits = "METRIC" Then

            txtCVKNFlow.Text = ConvertGPM_CMH(gFlowRate, True, True)
        Else

            txtCVKNFlow.Text = Format(gFlowRate, "#0.00")
        End If

        TabControl1.Width = 706
    End Sub

    ''' <summary>
    ''' Darcy-Weisbach head loss in feet per 100 ft of pipe, from gPipeVelocity, the selected
    ''' material and size, and gKinematicViscosity. It shows the Reynolds number, relative
    ''' roughness, flow regime and friction factor along the way. A valid result is also kept in
    ''' gFriction.
    ''' </summary>
    Sub UpdateLoss()

        If gFlowRate > 0 Then

            Dim L As Double ' length of pipe
            Dim D As Double 'diameter
            Dim f0, f1, fPrev As Double ' friction factors
            Dim Re As Double 'Reynolds number
            Dim eD As Double ' relative roughness of pipe
            Dim hf As Double ' head loss
            Dim g As Double 'gravity
            Dim e As Double ' roughness of pipe

            ' A fixed 100 ft length makes the result a loss per 100 ft. UpdatePipeCost relies on
            ' this when it scales the loss to the real length.
            L = 100
            g = 32.2


            ' With no material or size selected, the method returns without touching any box.
            If cboxPipeMaterial.SelectedIndex < 0 Then Exit Sub
            If cboxPipeSize.SelectedIndex < 0 Then Exit Sub

            ' The combo indexes are zero-based, but the gPipeArea and gPipeDia tables are read
            ' from index 1.
            Dim mtridx As Integer = cboxPipeMaterial.SelectedIndex + 1
            Dim sizeidx As Integer = cboxPipeSize.SelectedIndex + 1


            ' A zero area or diameter marks a size that does not exist for this material. Stopping
            ' here also avoids dividing by D below.
            If gPipeArea(mtridx, sizeidx) = 0 Then
                HidePipeBoxes()
                Exit Sub
            End If

            D = gPipeDia(mtridx, sizeidx)

            If D = 0 Then
                HidePipeBoxes()
                Exit Sub
            End If


            Re = gPipeVelocity * D / gKinematicViscosity

            txtReynoldsNumber.Text = Format(Re, "##,###,#00")


            ' Absolute roughness in feet: 0.00015 for steel (index 1) and 0.000005 for every other
            ' material.
            If mtridx = 1 Then ' steel pipe
                e = 0.00015 ' ft
            Else
                e = 0.000005
            End If

            ' eD holds D/e, the inverse of relative roughness, so the display shows 1/eD. For
            ' example, steel with D = 0.5 ft gives eD of about 3333 and a shown 0.000300.
            eD = D / e

            txtPipeRelativeRoughness.Text = Format(1 / eD, "#0.000000")


            ' Laminar flow

            fPrev = (1 / (Re / (200 * eD))) ^ 2

            ' turbulant flow without transition  

            f0 = Math.Log(3.7 * eD) / Math.Log(10)

            ' f0 starts as the fully rough (complete turbulence) friction factor. For eD = 3333,
            ' log10(12333) = 4.091, giving f0 of about 0.0149.
            f0 = (1 / (2 * f0)) ^ 2

            If Re < 2000 Then ' It is a laminar flow 
                If rbLanguageENG.Checked = True Then
                    txtPipeFlowType.Text = "Laminar Flow"
                Else
                    txtPipeFlowType.Text = "Flujo de Laminar"
                End If
                ' Laminar friction factor 64/Re replaces the fully rough value.
                f0 = 64 / Re

            ElseIf Re > 1999 And Re < 4000 Then
                If rbLanguageENG.Checked = True Then
                    txtPipeFlowType.Text = "Critical: Using Turbulent"
                Else
                    txtPipeFlowType.Text = "Flujo de Turbulencia"
                End If


                ' The next three steps form an explicit estimate: 0.0055 × (1 + (20000·e/D +
                ' 10^6/Re)^(1/3)). This estimate seeds one Colebrook evaluation below.
                f1 = ((20000 / eD) + ((1000000 / Re))) ^ (1 / 3)

                f1 = f1 + 1

                f1 = f1 * 0.0055


                f0 = Math.Log(1 / (3.7 * eD) + (2.51 / (Re * f1 ^ 0.5))) / Math.Log(10)

                f0 = (1 / (-2 * f0)) ^ 2

            Else

                ' fPrev = (200·eD/Re)^2 acts as the boundary test. For Re = 100000 and eD = 3333,
                ' fPrev is about 44.4, so f0 = 0.0149 is smaller and the transition branch runs.
                If f0 < fPrev Then 'determines if transition flow
                    f1 = ((20000 / eD) + ((1000000 / Re))) ^ (1 / 3)

                    f1 = f1 + 1

                    f1 = f1 * 0.0055


                    ' With that example, f1 = 0.0055 × (1 + 16^(1/3)) ≈ 0.0194. One Colebrook step
                    ' then gives f0 of about 0.0195.
                    f0 = Math.Log(1 / (3.7 * eD) + 2.51 / (Re * f1 ^ 0.5)) / Math.Log(10)

                    f0 = (1 / (-2 * f0)) ^ 2

                    If rbLanguageENG.Checked = True Then
                        txtPipeFlowType.Text = "Transition Flow"
                    Else
                        txtPipeFlowType.Text = "Flujo de Turbulencia"
                    End If

                Else

                    If rbLanguageENG.Checked = True Then
                        txtPipeFlowType.Text = "Complete Turbulance"
                    Else
                        txtPipeFlowType.Text = "Turbulencia Completa"
                    End If

                End If

            End If


            txtPipeFrictionFactor.Text = Format(f0, "0.0000")

            ' hf = f·(L/D)·V²/(2g) with g = 32.2 ft/s². For example, f 0.0195, D 0.5 ft and V 5
            ' ft/s give 0.0195 × 200 × 0.388, about 1.51 ft per 100 ft.
            hf = f0 * (L / D) * (gPipeVelocity ^ 2 / (2 * g))

            If hf < 500 Then
                txtPipeLoss.Text = Format(hf, "#0.00")
                gFriction = hf
            Else
                ' The boxes are cleared before "Out of Range" is written, so that text stays
                ' visible. Val of that text is 0, so UpdatePipeCost blanks the cost. gFriction
                ' keeps its earlier value.
                Call HidePipeBoxes()
                If rbLanguageENG.Checked = True Then
                    txtPipeLoss.Text = "Out of Range"
                Else
                    txtPipeLoss.Text = "Fuera de rango"
                End If
            End If
        Else
            HidePipeBoxes()
        End If

    End Sub

    ''' <summary>
    ''' Clears every result box UpdateLoss fills, plus the velocity box.
    ''' </summary>
    Sub HidePipeBoxes()

        txtPipeRelativeRoughness.Text = ""
        txtPipeFlowType.Text = ""
        txtPipeFrictionFactor.Text = ""
        txtReynoldsNumber.Text = ""
        txtPipeLoss.Text = ""
        txtPipeVelocity.Text = ""
    End Sub

    Private Sub cboxPipeHoursofOperation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboxPipeHoursofOperation.SelectedIndexChanged
        UpdateASHRAEMax()
    End Sub

    ''' <summary>
    ''' Selecting index 2 (&gt;4400 hours) raises SelectedIndexChanged, which refreshes the ASHRAE
    ''' limit at once. The list position plus one becomes the first index into gPipeAshraeMax.
    ''' </summary>
    Public Sub LoadASHRAEinfo()
        cboxPipeHoursofOperation.Items.Clear()

        cboxPipeHoursofOperation.Items.Add("<2000")
        cboxPipeHoursofOperation.Items.Add(">2000 & <4400")
        cboxPipeHoursofOperation.Items.Add(">4400")
        cboxPipeHoursofOperation.SelectedIndex = 2
    End Sub


    Sub LockFluidProperties()
        txtFluidViscosity.Enabled = False
        txtFluidSpecificGravity.Enabled = False
        txtFluidSpecificHeat.Enabled = False
        txtFluidVP.Enabled = False
    End Sub

    Sub UnLockFluidProperties()
        txtFluidViscosity.Enabled = True
        txtFluidSpecificGravity.Enabled = True
        txtFluidSpecificHeat.Enabled = True
        txtFluidVP.Enabled = True
    End Sub

    Sub LockFluidTemp()
        txtMinFluidTemperature.Enabled = False
    End Sub

    Sub UnLockFluidTemp()
        txtMinFluidTemperature.Enabled = True
    End Sub

    Sub LockFluidConcentration()
        txtFluidConcentration.Enabled = False
    End Sub

    Sub UnlockFluidConcentration()
        txtFluidConcentration.Enabled = True
    End Sub

    ''' <summary>
    ''' Yearly pump energy cost to overcome the pipe's friction. Each input must pass a range check:
    ''' length &gt; 0, efficiency in (0, 100] percent, power price in (0, 1], and hours up to 8760
    ''' (the hours in a year). Any failed check falls through to the final line, which blanks the
    ''' cost.
    ''' </summary>
    Sub UpdatePipeCost()
        Dim kWh, HP, mU, kWhCost, nU, Hrs, over100 As Double

        If gFlowRate > 0 Then
            'calculates the cost to operate piping.
            If Val(txtPipeLength.Text) > 0 Then
                gPipeTEL = Val(Replace(txtPipeLength.Text, ",", ""))
                If gUnits = "METRIC" Then gPipeTEL = ConvertFeet_Meters(gPipeTEL, False, False)


                If Val(txtPipePumpEff.Text) > 0 Then
                    nU = Val(Replace(txtPipePumpEff.Text, ",", ""))
                    nU = nU / 100

                    If nU > 1 Or nU <= 0 Then
                        txtPipeCost.Text = ""
                        Exit Sub
                    End If

                    If Val(txtPipeCOSTKWHR.Text) > 0 Then
                        kWhCost = Val(Replace(txtPipeCOSTKWHR.Text, ",", ""))
                        If kWhCost > 1 Or kWhCost < 0 Then
                            txtPipeCost.Text = ""
                            Exit Sub
                        End If


                        If Val(txtPipeHours.Text) > 0 Then
                            Hrs = Val(Replace(txtPipeHours.Text, ",", ""))
                            If Hrs > 8760 Or nU <= 0 Then
                                txtPipeCost.Text = ""
                                Exit Sub
                            End If


                            ' mU is the loss per 100 ft that UpdateLoss put in txtPipeLoss, so
                            ' UpdateLoss must run first.
                            If Val(txtPipeLoss.Text) > 0 Then
                                mU = Val(Replace(txtPipeLoss.Text, ",", ""))
                                'get friction for 100ft or 30.5 meters
                                over100 = gPipeTEL * (mU / 100)

                                ' Water horsepower is Q(gpm)*H(ft)*SG/(3960*efficiency). That is
                                ' why the metric length goes through ConvertFeet_Meters first.
                                ' Example: 100 gpm, 2 ft per 100 ft, 500 ft, SG 1, 70% gives
                                ' over100 10 ft and HP 1000/2772, about 0.361.
                                HP = (gFlowRate * over100 * gSpecificGravity) / (nU * 3960)


                                'calculate kHr/yr 
                                kWh = HP * 0.746

                                ' 0.746 kW per horsepower turns power into energy cost. Continuing
                                ' the example, 0.361 hp × 0.746 × 4000 h × 0.10 per kWh is about
                                ' 108, shown rounded to whole dollars.
                                kWh = kWh * Hrs * kWhCost


                                txtPipeCost.Text = Format(kWh, "$#,##0")

                                ' Only the fully valid path leaves here with a cost shown.
                                Exit Sub


                            End If
                        End If
                    End If
                End If
            End If
        End If

        txtPipeCost.Text = ""

    End Sub

    Private Sub txtPipeLoss_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPipeLoss.TextChanged


    End Sub

    ''' <summary>
    ''' A new material changes the notes, diameter and roughness, so the whole chain is redone in
    ''' order.
    ''' </summary>
    Private Sub cboxPipeMaterial_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboxPipeMaterial.SelectedIndexChanged
        LoadPipeNotes()
        UpdateVelocity()
        UpdateLoss()
        UpdatePipeCost()
    End Sub

    Private Sub txtPipeCost_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPipeCost.TextChanged


    End Sub

    ''' <summary>
    ''' Items.Clear resets the selection, so the prior index is saved and restored after the list is
    ''' rebuilt in the current language. Restoring it fires SelectedIndexChanged and recalculates
    ''' the chain.
    ''' </summary>
    Sub LoadPipeMaterial()
        Dim mtridx As Integer

        mtridx = cboxPipeMaterial.SelectedIndex

        cboxPipeMaterial.Items.Clear()

        If rbLanguageENG.Checked Then
            cboxPipeMaterial.Items.Add("Steel Pipe")
            cboxPipeMaterial.Items.Add("Type L Copper")
            cboxPipeMaterial.Items.Add("PVC/CPVC")
        Else
            cboxPipeMaterial.Items.Add("Tubo de acero")
            cboxPipeMaterial.Items.Add("Cobre tipo L")
            cboxPipeMaterial.Items.Add("PVC/CPVC")
        End If
        cboxPipeMaterial.SelectedIndex = mtridx

    End Sub

    ''' <summary>
    ''' Index 0 is steel and 2 is PVC/CPVC. Copper (index 1) leaves both notes blank.
    ''' </summary>
    Sub LoadPipeNotes()
        lblPipeSteelNote.Text = ""
        lblPipeSteelNote2.Text = ""

        If cboxPipeMaterial.SelectedIndex = 2 Then
            If rbLanguageENG.Checked Then
                lblPipeSteelNote2.Text = "PVC/CPVC is Schedule 40"
            Else
                lblPipeSteelNote2.Text = "PVC/CPVC es cédula 40"
            End If
        ElseIf cboxPipeMaterial.SelectedIndex = 0 Then
            If rbLanguageENG.Checked Then
                lblPipeSteelNote.Text = "Steel Pipe thru 24"" is Schedule 40"
                lblPipeSteelNote2.Text = "Steel Pipe 30 - 36"" is Schedule 30"
            Else
                lblPipeSteelNote.Text = "Tubería de acero hasta 24"" es cédula 40"
                lblPipeSteelNote2.Text = "Tubería de acero 30-36"" es cédula 30"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Size indexes 6 to 13 map to table slots 1 to 8, which hold flow limits in GPM. Larger sizes
    ''' use slot 9, a velocity limit in fps. Sizes 0 to 5 show instructions instead of a value. For
    ''' example, size index 8, hours &gt;4400 and the other-operation option read
    ''' gPipeAshraeMax(3,1,3) = 210 GPM.
    ''' </summary>
    Sub UpdateASHRAEMax()
        Dim sidx As Integer
        txtASHRAEMaxValue.Text = ""
        If cboxPipeSize.SelectedIndex > 13 Then
            txtAshraeUnitLabel.Text = "fps"
            txtPipeInstr.Visible = False
            sidx = 9
        ElseIf cboxPipeSize.SelectedIndex > 5 Then
            txtAshraeUnitLabel.Text = "GPM"
            sidx = cboxPipeSize.SelectedIndex - 5

            txtPipeInstr.Visible = False
        Else
            txtPipeInstr.Visible = True
            Exit Sub
        End If

        ' The second table index is 1 for the other-operation option and 2 otherwise.
        If rbPipeOtherOperation.Checked Then
            txtASHRAEMaxValue.Text = gPipeAshraeMax(cboxPipeHoursofOperation.SelectedIndex + 1, 1, sidx)
        Else
            txtASHRAEMaxValue.Text = gPipeAshraeMax(cboxPipeHoursofOperation.SelectedIndex + 1, 2, sidx)
        End If

    End Sub
    ''' <summary>
    ''' Fills gPipeAshraeMax(hours band, operation type, size slot). In each table, slots 1 to 8 are
    ''' GPM and slot 9 is fps. Limits fall as yearly hours rise, and operation type 2 allows more
    ''' than type 1.
    ''' </summary>
    Sub LoadASHRAEValues()
        gPipeAshraeMax(1, 1, 1) = 120
        gPipeAshraeMax(1, 1, 2) = 180
        gPipeAshraeMax(1, 1, 3) = 350
        gPipeAshraeMax(1, 1, 4) = 410
        gPipeAshraeMax(1, 1, 5) = 740
        gPipeAshraeMax(1, 1, 6) = 1200
        gPipeAshraeMax(1, 1, 7) = 1800
        gPipeAshraeMax(1, 1, 8) = 2500
        gPipeAshraeMax(1, 1, 9) = 8.5
        gPipeAshraeMax(1, 2, 1) = 180
        gPipeAshraeMax(1, 2, 2) = 270
        gPipeAshraeMax(1, 2, 3) = 530
        gPipeAshraeMax(1, 2, 4) = 620
        gPipeAshraeMax(1, 2, 5) = 1100
        gPipeAshraeMax(1, 2, 6) = 1800
        gPipeAshraeMax(1, 2, 7) = 2700
        gPipeAshraeMax(1, 2, 8) = 3800
        gPipeAshraeMax(1, 2, 9) = 13


        gPipeAshraeMax(2, 1, 1) = 85
        gPipeAshraeMax(2, 1, 2) = 140
        gPipeAshraeMax(2, 1, 3) = 260
        gPipeAshraeMax(2, 1, 4) = 310
        gPipeAshraeMax(2, 1, 5) = 570
        gPipeAshraeMax(2, 1, 6) = 900
        gPipeAshraeMax(2, 1, 7) = 1300
        gPipeAshraeMax(2, 1, 8) = 1900
        gPipeAshraeMax(2, 1, 9) = 6.5
        gPipeAshraeMax(2, 2, 1) = 130
        gPipeAshraeMax(2, 2, 2) = 210
        gPipeAshraeMax(2, 2, 3) = 400
        gPipeAshraeMax(2, 2, 4) = 470
        gPipeAshraeMax(2, 2, 5) = 860
        gPipeAshraeMax(2, 2, 6) = 1400
        gPipeAshraeMax(2, 2, 7) = 2000
        gPipeAshraeMax(2, 2, 8) = 2900
        gPipeAshraeMax(2, 2, 9) = 9.5


        gPipeAshraeMax(3, 1, 1) = 68
        gPipeAshraeMax(3, 1, 2) = 110
        gPipeAshraeMax(3, 1, 3) = 210
        gPipeAshraeMax(3, 1, 4) = 250
        gPipeAshraeMax(3, 1, 5) = 440
        gPipeAshraeMax(3, 1, 6) = 700
        gPipeAshraeMax(3, 1, 7) = 1000
        gPipeAshraeMax(3, 1, 8) = 1500
        gPipeAshraeMax(3, 1, 9) = 5


        gPipeAshraeMax(3, 2, 1) = 110
        gPipeAshraeMax(3, 2, 2) = 170
        gPipeAshraeMax(3, 2, 3) = 320
        gPipeAshraeMax(3, 2, 4) = 370
        gPipeAshraeMax(3, 2, 5) = 680
        gPipeAshraeMax(3, 2, 6) = 1100
        gPipeAshraeMax(3, 2, 7) = 1600
        gPipeAshraeMax(3, 2, 8) = 2300
        gPipeAshraeMax(3, 2, 9) = 7.5
    End Sub

    ''' <summary>
    ''' Switching between the two radio buttons raises CheckedChanged on both. The limit is
    ''' recomputed each time and ends the same.
    ''' </summary>
    Private Sub rbPipeVarVolume_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPipeVarVolume.CheckedChanged
        UpdateASHRAEMax()
    End Sub

    Private Sub rbPipeOtherOperation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPipeOtherOperation.CheckedChanged
        UpdateASHRAEMax()
    End Sub

    ''' <summary>
    ''' Each cost input change recalculates only the cost, because loss and velocity do not depend
    ''' on these fields.
    ''' </summary>
    Private Sub txtPipeLength_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPipeLength.TextChanged
        UpdatePipeCost()
    End Sub

    Private Sub txtPipeCOSTKWHR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPipeCOSTKWHR.TextChanged
        UpdatePipeCost()
    End Sub


    Private Sub txtPipePumpEff_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPipePumpEff.TextChanged
        UpdatePipeCost()
    End Sub

    Private Sub txtPipeHours_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPipeHours.TextChanged
        UpdatePipeCost()
    End Sub

    Private Sub rbLanguageTALDEVAN_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbLanguageTALDEVAN.CheckedChanged

    End Sub

    Private Sub rbShowHead_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShowHead.CheckedChanged

    End Sub

End Class
