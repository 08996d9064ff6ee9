Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub checkLenTELHelp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkLenTELHelp.CheckedChanged
        ' Reset to the narrow layout first, so every early exit below leaves the panel hidden. It
        ' widens only after both checks pass.
        TabControl1.Width = 706

        If checkLenTELHelp.Checked = True Then
            ' Every TEL term divides by gFriction and the Cv terms use gFlowRate, so both must be
            ' set before help can be turned on.
            If gFriction = 0 Or gFlowRate = 0 Then
                If rbLanguageENG.Checked = True Then
                    MsgBox("You must first enter a flow & pipe size under the Flow/PD Tab")
                Else
                    MsgBox("Inicialmente debes de ingresar el flujo y tamaño de tubería en la opcion Flujo/CP")
                End If
                ' Clearing Checked raises CheckedChanged again, which runs the Else branch and
                ' restores the normal controls.
                checkLenTELHelp.Checked = False
                Exit Sub
            End If

            ' Size lookups past the 19th entry are not offered. The message calls that limit 24
            ' inch.
            If cboxPipeSize.SelectedIndex + 1 > 19 Then
                If rbLanguageENG.Checked = True Then
                    MsgBox("T.E.L. help is only available for pipe size through 24 inch")
                Else
                    MsgBox("La ayuda L.T.E está solo disponible para tamaños de tubería de hasta 24 pulgadas.")
                End If
                checkLenTELHelp.Checked = False
                Exit Sub
            End If

            TabControl1.Width = 838
            If gUnits = "METRIC" Then
                txtPDLoss.Text = Format(gFriction, "#0.00")
                txtPDFlow.Text = ConvertGPM_CMH(gFlowRate, True, True)
                ' A run the user already typed is kept. Only a blank or zero run is seeded from
                ' gPipeTEL.
                If Val(txtPDRun.Text) = 0 Then txtPDRun.Text = ConvertFeet_Meters(gPipeTEL, True, True)
            Else
                txtPDLoss.Text = Format(gFriction, "#0.00")
                txtPDFlow.Text = Format(gFlowRate, "#0.00")
                If Val(txtPDRun.Text) = 0 Then txtPDRun.Text = Format(gPipeTEL, "#0.00")
            End If

            If Val(txtPDPipeSize.Text) < 2 Then
                txtPDButterflyQty.Visible = False
                lblPDButterfly.Visible = False
                lblPDQtyButterfly.Visible = False
            Else
                txtPDButterflyQty.Visible = True
                lblPDButterfly.Visible = True
                lblPDQtyButterfly.Visible = True
            End If

            txtPDFlow.Visible = True
            txtPDPipeSize.Visible = True
            txtPDSizeInstr.Visible = True
            lblPDFlow.Visible = True
            lblPDpipeSize.Visible = True
            lblPDFlowUnit.Visible = True
            frameLenTELHelp.Visible = True
            picPDLockLength.Visible = False
            picPDLockTotal.Visible = False
            picPDLockLoss.Visible = False
            ResetPDSolveFlags()
            gPDSolve4Total = -1
            ' Length is written by CalcTotalEquivLength while help is on, so manual edits are
            ' blocked until it is turned off.
            txtPDLength.ReadOnly = True
            txtPDLoss.ReadOnly = True
        Else
            txtPDFlow.Visible = False
            txtPDPipeSize.Visible = False
            txtPDSizeInstr.Visible = False
            lblPDFlow.Visible = False
            lblPDpipeSize.Visible = False
            lblPDFlowUnit.Visible = False
            frameLenTELHelp.Visible = False
            picPDLockLength.Visible = True
            picPDLockTotal.Visible = True
            picPDLockLoss.Visible = True
            txtPDLength.ReadOnly = False
            txtPDLoss.ReadOnly = False
        End If
    End Sub

    Private Sub txtPDPipeSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDPipeSize.TextChanged
    End Sub

    Private Sub txtPDRun_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDRun.TextChanged
        ' The run may be fractional, so only the positive check applies.
        If AdvancedNumericCheck(txtPDRun.Text, False, True) Then
            If checkLenTELHelp.Checked = True Then CalcTotalEquivLength()
        End If
    End Sub

    'Sub to calculate TOTAL EQUIVALENT LENGTH for pressure drop
    'Sub is called on UI Control Changed Events
    Public Sub CalcTotalEquivLength()
        Dim DiamDown As Double
        Dim IndexTo As Integer
        Dim Diam1, Diam2 As Double
        Dim tempTEL As Double
        Dim i, ns As Integer

        ' Quantity boxes fire this on every keystroke. The exit keeps a hand-entered length from
        ' being overwritten when help is off.
        If checkLenTELHelp.Checked = False Then Exit Sub

        'Calculates Total Pipe Equivalent Length in PD Calculation

        If rbMetricUnits.Checked = True Then
            ' In either unit a blank or zero run leaves tempTEL at 0. The text is converted
            ' implicitly to Double.
            If Val(txtPDRun.Text) > 0 Then tempTEL = ConvertFeet_Meters(txtPDRun.Text, False, False)               'linear Run, typed in Meters, in Feet
        ElseIf Val(txtPDRun.Text) > 0 Then
            tempTEL = txtPDRun.Text                             'linear Run in Feet
        End If

        'Finding TOTAL Equivalent Length
        'Reg 90 = 32(fpd / f)
        'Long 90 = 20(fpd / f)
        'Reg 45 = 16(fpd / f)
        'Tees, Line Flow = 20(fpd / f)
        'Tees, Branch Flow = 60(fpd / f)
        'Globe Valve, Open = 340(fpd / f)
        'Gate Valve, Open = 13(fpd / f)
        'Angle Valve, Open = 170(fpd / f)
        'Swing Check Valve, Forward Flow = 135(fpd / f)
        'Lift Check Valve = 600(fpd / f)
        'Tilt-Disk Check Valve = 200(fpd / f)
        'Flex Flapper Check Valve = 2600(fpd / f)
        'Ball Valve = 3(fpd / f)
        'Butterfly Valve, Open = 45(fpd / f)
        'Sudden Enlargement: when diam 2 <> diam 1
        'Sudden Contraction: when diam 2 <> diam 1
        'Entrance, Well rounded
        'Entrance, Sharp Edged
        'Entrance, Re-entrant
        'Exit = 100(fpd / f)
        'Pipe Connection to Box, Crane Flow 122
        'Pipe Connection to Box, Crane Flow 79
        'Pipe Connection to Box, Crane Flow 54

        'Reg 90 = 32(fpd / f)
        If Val(txtPDReg90Qty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDReg90Qty.Text), 1, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Long 90 = 20(fpd / f)
        If Val(txtPDLong90Qty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDLong90Qty.Text), 2, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Reg 45 = 16(fpd / f)
        If Val(txtPDreg45Qty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDreg45Qty.Text), 3, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Tees, Line Flow = 20(fpd / f)
        If Val(txtPDTeeLineQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDTeeLineQty.Text), 4, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Tees, Branch Flow = 60(fpd / f)
        If Val(txtPDTeeBranchQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDTeeBranchQty.Text), 5, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Returns
        If Val(txtPDReturnQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDReturnQty.Text), 6, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Globe Valve, Open = 340(fpd / f)
        If Val(txtPDGlobeQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDGlobeQty.Text), 7, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Gate Valve, Open = 13(fpd / f)
        If Val(txtPDGateQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDGateQty.Text), 8, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Angle Valve, Open = 170(fpd / f)
        If Val(txtPDAngleQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDAngleQty.Text), 9, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Swing Check Valve, Forward Flow = 135(fpd / f)
        If Val(txtPDSwingQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDSwingQty.Text), 10, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Lift Check Valve = 600(fpd / f)
        If Val(txtPDLiftCheckQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDLiftCheckQty.Text), 11, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Tilt-Disk Check Valve = 200(fpd / f)
        If Val(txtPDPoppetQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDPoppetQty.Text), 12, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Flex Flapper Check Valve = 2600(fpd / f)
        If Val(txtPDHingedFootQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDHingedFootQty.Text), 13, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Butterfly Valve, Open = 45(fpd / f)
        If Val(txtPDButterflyQty.Text) > 0 And Val(txtPDPipeSize.Text) > 1 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDButterflyQty.Text), 14, (cboxPipeSize.SelectedIndex + 1))
        End If
        'Ball Valve = 3(fpd / f)
        If Val(txtPDBallQty.Text) > 0 Then
            tempTEL = tempTEL + ConvertKvalue_TEL(Val(txtPDBallQty.Text), 15, (cboxPipeSize.SelectedIndex + 1))
        End If

        'Entrance, Projecting
        If Val(txtPDEntranceProjQty.Text) > 0 Then
            ' The quantity only gates the term. Any positive count adds a single entrance or exit
            ' loss (K 0.78, 1 or 0.5).
            tempTEL = tempTEL + DetermineTEL(0.78, 0)
        End If

        'Exit = 100(fpd / f)
        If Val(txtPDPipeExitQty.Text) > 0 Then
            tempTEL = tempTEL + DetermineTEL(1, 0)
        End If

        'Entrance, Sharp Edged
        If Val(txtPDEntranceSharpQty.Text) > 0 Then
            tempTEL = tempTEL + DetermineTEL(0.5, 0)
        End If

        'Calc PD Coefficient Components
        If txtPDComp1.Text <> "" And cboxPDUnits1.SelectedIndex >= 0 Then
            tempTEL = tempTEL + DetermineTEL(Val(txtPDComp1.Text), cboxPDUnits1.SelectedIndex)
        End If
        If txtPDComp2.Text <> "" And cboxPDUnits2.SelectedIndex >= 0 Then
            tempTEL = tempTEL + DetermineTEL(Val(txtPDComp2.Text), cboxPDUnits2.SelectedIndex)
        End If
        If txtPDComp3.Text <> "" And cboxPDUnits3.SelectedIndex >= 0 Then
            tempTEL = tempTEL + DetermineTEL(Val(txtPDComp3.Text), cboxPDUnits3.SelectedIndex)
        End If
        If txtPDComp4.Text <> "" And cboxPDUnits4.SelectedIndex >= 0 Then
            tempTEL = tempTEL + DetermineTEL(Val(txtPDComp4.Text), cboxPDUnits4.SelectedIndex)
        End If

        'Sudden Contraction: when diam 2 <> diam 1
        If InStr(cBoxPDReducer.Text, "No") <= 0 Then
            IndexTo = 0
            For i = 1 To 5
                ' Combo text is matched as "Reducer " plus the table label. IndexTo becomes the
                ' size i steps smaller. If no label matches it stays 0 and no loss is added. If
                ' several match, the last one wins.
                If "Reducer " & gReducer(cboxPipeSize.SelectedIndex + 1, i) = cBoxPDReducer.Text Then IndexTo = (cboxPipeSize.SelectedIndex + 1) - i
            Next i

            If IndexTo > 0 Then
                Diam1 = gPipeDia(1, cboxPipeSize.SelectedIndex + 1)
                Diam2 = gPipeDia(1, IndexTo)
                ' Sudden contraction K = (1 - d2^2/d1^2)^2 with d2 the smaller bore. Example: d1
                ' 4.026, d2 3.068 gives (1 - 0.581)^2 = 0.176.
                DiamDown = (1 - Diam2 ^ 2 / Diam1 ^ 2) ^ 2
                tempTEL = tempTEL + DetermineTEL(DiamDown, 0)
            End If
        End If

        'Sudden Enlargement: when diam 2 <> diam 1
        If InStr(cBoxPDIncreaser.Text, "No") <= 0 Then
            IndexTo = 0
            For i = 1 To 5
                If "Increaser " & gIncreaser(cboxPipeSize.SelectedIndex + 1, i) = cBoxPDIncreaser.Text Then IndexTo = (cboxPipeSize.SelectedIndex + 1) + i
            Next i

            If IndexTo > 0 Then
                Diam1 = gPipeDia(1, cboxPipeSize.SelectedIndex + 1)
                Diam2 = gPipeDia(1, IndexTo)
                ' Sudden enlargement K = (1 - d1^2/d2^2)^2, with d1 now the smaller current size.
                ' It is applied to the current pipe's velocity head.
                DiamDown = (1 - Diam1 ^ 2 / Diam2 ^ 2) ^ 2
                tempTEL = tempTEL + DetermineTEL(DiamDown, 0)
            End If
        End If

        ' "3DS" must be tested before "3D", because InStr for "3D" also matches "3DS" text. Each
        ' variant reads a different row block of gCSValues, offset 19, 11 or 27 from the size
        ' index.
        If InStr(cboxPDPumpTDV.Text, "3DS") > 0 Then
            tempTEL = tempTEL + DetermineTEL(gCSValues(cboxPipeSize.SelectedIndex + 19, 2, 13), 5)
        ElseIf InStr(cboxPDPumpTDV.Text, "3D") > 0 Then
            tempTEL = tempTEL + DetermineTEL(gCSValues(cboxPipeSize.SelectedIndex + 11, 2, 13), 5)
        ElseIf InStr(cboxPDPumpTDV.Text, "No") = 0 Then
            tempTEL = tempTEL + DetermineTEL(gCSValues(cboxPipeSize.SelectedIndex + 27, 2, 13), 5)
        End If

        If gPDSDSelected <> "" And InStr(cboxPDPumpSD.Text, "No") = 0 Then
            ' Every gSDSize cell equal to the selected name adds its value, so duplicate names in
            ' the table add more than once.
            For ns = 6 To 13                    'For each Component in the Suction Diffuser Chart (6 to 13)
                For i = 1 To 3                  'For each SUB Component in the Suction Diffuser Chart (1 to a/b/c)
                    If gPDSDSelected = gSDSize(ns, i) Then
                        tempTEL = tempTEL + DetermineTEL(gSDValues(ns, i), 5)
                    End If
                Next i
            Next ns
        End If

        'txtPDLength
        If rbMetricUnits.Checked = True Then
            ' tempTEL is always in feet here, so metric mode converts it back for display.
            txtPDLength.Text = ConvertFeet_Meters(tempTEL, True, True)
        Else
            txtPDLength.Text = Format(tempTEL, "#0.00")
        End If

    End Sub

    Private Sub txtPipeVelocity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPipeVelocity.TextChanged
    End Sub

    Private Sub lblLanguageFrame_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLanguageFrame.Enter
    End Sub

    'Sub deals with Pressure Drop User Interface Calculations
    Private Sub txtPDReg90Qty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDReg90Qty.TextChanged
        If AdvancedNumericCheck(txtPDReg90Qty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    ''' <summary>
    ''' Returns the equivalent pipe length in feet for qty fittings of one type. K times v^2/64.4 is
    ''' the velocity head in feet (64.4 = 2 x 32.2 ft/s^2). Dividing by the friction loss per foot
    ''' (gFriction is per 100 ft) turns that head into feet of pipe. Example: K 0.5, v 8 ft/s, qty
    ''' 1, gFriction 4 gives 0.994 x 0.5 / 0.04 = 12.4 ft. It needs a non-zero gFriction, which the
    ''' help checkbox guarantees before enabling.
    ''' </summary>
    Public Function ConvertKvalue_TEL(ByVal fqty, ByVal ftype, ByVal fpsize)
        Dim TELResult

        ' With no pipe size selected, SelectedIndex + 1 is 0, so the lookup falls back to the
        ' first size row.
        If fpsize = 0 Then fpsize = 1

        TELResult = gKValue(ftype, fpsize) * (gPipeVelocity * gPipeVelocity / 64.4)
        TELResult = TELResult * fqty
        TELResult = TELResult / (gFriction / 100)

        Return TELResult

    End Function

    Private Sub txtPDLong90Qty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDLong90Qty.TextChanged
        If AdvancedNumericCheck(txtPDLong90Qty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    ''' <summary>
    ''' Returns True for an empty string, so clearing a box still recalculates with that item at 0.
    ''' A lone "." returns False without a message, so a decimal can be typed. The integer test
    ''' rejects any period, even "2.0". With both flags set, a numeric entry can raise two messages.
    ''' </summary>
    Public Function AdvancedNumericCheck(ByVal stringToCheck As String, ByVal IntegerCheck As Boolean, ByVal PositiveNumberCheck As Boolean) As Boolean
        AdvancedNumericCheck = True
        If IsNumeric(stringToCheck) = False And stringToCheck <> "" Then
            If stringToCheck = "." Then
                AdvancedNumericCheck = False 'forget the period... until another value is entered
            ElseIf IntegerCheck = True And InStr(stringToCheck, ".") > 0 Then 'if entry should be an integer and stringToCheck contains a period
                If rbLanguageENG.Checked = True Then
                    MsgBox("Must be an integer")
                Else
                    MsgBox("Debe de ser un entero")
                End If
                AdvancedNumericCheck = False
            ElseIf PositiveNumberCheck = True And InStr(stringToCheck, "-") > 0 Then 'if entry should be positive and stringToCheck contains a minus sign
                If rbLanguageENG.Checked = True Then
                    MsgBox("Must be a positive number")
                Else
                    MsgBox("Debe de ser un número positivo")
                End If
                AdvancedNumericCheck = False
            Else
                If rbLanguageENG.Checked = True Then
                    MsgBox("Enter Numeric Characters")
                Else
                    MsgBox("Use numeros")
                End If
                AdvancedNumericCheck = False
            End If
        Else
            'Check for all non Double errors
            If IntegerCheck = True And InStr(stringToCheck, ".") > 0 Then
                If rbLanguageENG.Checked = True Then
                    MsgBox("Must be an integer")
                Else
                    MsgBox("Debe de ser un entero")
                End If
                AdvancedNumericCheck = False
            End If
            If PositiveNumberCheck = True And InStr(stringToCheck, "-") > 0 Then
                If rbLanguageENG.Checked = True Then
                    MsgBox("Must be a positive number")
                Else
                    MsgBox("Debe de ser un número positivo")
                End If
                AdvancedNumericCheck = False
            End If
        End If
    End Function

    Private Sub txtPDreg45Qty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDreg45Qty.TextChanged
        If AdvancedNumericCheck(txtPDreg45Qty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDTeeLineQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDTeeLineQty.TextChanged
        If AdvancedNumericCheck(txtPDTeeLineQty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDTeeBranchQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDTeeBranchQty.TextChanged
        If AdvancedNumericCheck(txtPDTeeBranchQty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDReturnQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDReturnQty.TextChanged
        If AdvancedNumericCheck(txtPDReturnQty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDGlobeQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDGlobeQty.TextChanged
        If AdvancedNumericCheck(txtPDGlobeQty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDGateQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDGateQty.TextChanged
        If AdvancedNumericCheck(txtPDGateQty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDAngleQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDAngleQty.TextChanged
        If AdvancedNumericCheck(txtPDAngleQty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDSwingQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDSwingQty.TextChanged
        If AdvancedNumericCheck(txtPDSwingQty.Text, True, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDComp2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDComp2.TextChanged
        If AdvancedNumericCheck(txtPDComp2.Text, False, True) Then CalcTotalEquivLength()
    End Sub

    'Sub called by MainForm Load Required for the Pressure Drop Page
    Public Sub LoadComponentUnits()
        AddPipingComponent(cboxPDUnits1)
        AddPipingComponent(cboxPDUnits2)
        AddPipingComponent(cboxPDUnits3)
        AddPipingComponent(cboxPDUnits4)
    End Sub

    Private Sub txtPDComp1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDComp1.TextChanged
        If AdvancedNumericCheck(txtPDComp1.Text, False, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub txtPDComp3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDComp3.TextChanged
        If AdvancedNumericCheck(txtPDComp3.Text, False, True) Then CalcTotalEquivLength()
    End Sub

    'Calculates the TEL for a given PD and Units
    Public Function DetermineTEL(ByVal InpValue, ByVal InpUnit) As Single
        DetermineTEL = 0

        'Reg 90 = 32(fpd / f)
        'Long 90 = 20(fpd / f)
        'Reg 45 = 16(fpd / f)
        'Tees, Line Flow = 20(fpd / f)
        'Tees, Branch Flow = 60(fpd / f)
        'Globe Valve, Open = 340(fpd / f)
        'Gate Valve, Open = 13(fpd / f)
        'Angle Valve, Open = 170(fpd / f)
        'Swing Check Valve, Forward Flow = 135(fpd / f)
        'Lift Check Valve = 600(fpd / f)
        'Tilt-Disk Check Valve = 200(fpd / f)
        'Flex Flapper Check Valve = 2600(fpd / f)
        'Ball Valve = 3(fpd / f)
        'Butterfly Valve, Open = 45(fpd / f)
        'Sudden Enlargement: when diam 2 <> diam 1
        'Sudden Contraction: when diam 2 <> diam 1
        'Entrance, Well rounded
        'Entrance, Sharp Edge = 100(fpd / f)
        'Exit = 100(fpd / f)
        'Pipe Connection to Box, Crane Flow 122
        'Pipe Connection to Box, Crane Flow 79
        'Pipe Connection to Box, Crane Flow 54

        'User Selected Coefficient Units (Cv, kv, psi, fpd, m, etc...)
        If InpValue = 0 Then
            ' Testing for zero first means the kv branch never divides by zero.
            DetermineTEL = 0
        ElseIf InpUnit = 0 Then 'FPD
            ' Unit 0 treats the value as a K coefficient applied to the velocity head, the same
            ' formula as ConvertKvalue_TEL.
            DetermineTEL = InpValue * (gPipeVelocity * gPipeVelocity / 64.4)
            DetermineTEL = DetermineTEL / (gFriction / 100)
        ElseIf InpUnit = 1 Or InpUnit = 5 Then 'kv, or 5: a Cv from the valve tables in any units
            If rbMetricUnits.Checked = True And InpUnit = 1 Then InpValue = ConvertCv_Kv(InpValue, False, False)
            ' Cv gives the pressure drop as (Q/Cv)^2 psi with Q in gpm. Example: 100 gpm through
            ' Cv 50 is 4 psi. gFlowRate is kept in gpm, so a metric kv is converted to Cv first.
            DetermineTEL = gFlowRate ^ 2 / InpValue ^ 2
            DetermineTEL = ConvertFeet_PSI(DetermineTEL, False, False)
            DetermineTEL = DetermineTEL / (gFriction / 100)
        ElseIf InpUnit = 2 Then 'psi
            ' A metric entry is in bar and becomes psi before the conversion to feet of head.
            If rbMetricUnits.Checked = True Then InpValue = ConvertPSI_Bar(InpValue, False, False)
            DetermineTEL = ConvertFeet_PSI(InpValue, False, False)       'Feet
            DetermineTEL = DetermineTEL / (gFriction / 100)
        ElseIf InpUnit = 3 Then 'Feet
            ' A metric head loss in meters becomes feet before dividing by the friction rate.
            If rbMetricUnits.Checked = True Then InpValue = ConvertFeet_Meters(InpValue, False, False)
            DetermineTEL = InpValue
            DetermineTEL = DetermineTEL / (gFriction / 100)
        ElseIf InpUnit = 4 Then 'tel value (ft)
            If rbMetricUnits.Checked = True Then InpValue = ConvertFeet_Meters(InpValue, False, False)
            DetermineTEL = InpValue
        Else
            DetermineTEL = 0
        End If
    End Function

    Private Sub cboxPDUnits1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPDUnits1.SelectedIndexChanged
        If AdvancedNumericCheck(txtPDComp1.Text, False, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub cboxPDUnits2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPDUnits2.SelectedIndexChanged
        If AdvancedNumericCheck(txtPDComp2.Text, False, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub cboxPDUnits3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPDUnits3.SelectedIndexChanged
        If AdvancedNumericCheck(txtPDComp3.Text, False, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub cboxPDUnits4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPDUnits4.SelectedIndexChanged
        If AdvancedNumericCheck(txtPDComp4.Text, False, True) Then CalcTotalEquivLength()
    End Sub

    Private Sub cboxElevation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxElevation.SelectedIndexChanged
        CalcNPSH()
    End Sub

End Class
