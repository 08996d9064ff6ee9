' Drives the circuit setter/TDV calculator tab of the main form. The valve type and size choices
' pick a row of the shared gCSValues table, and the flow, head or pressure, and setting text boxes
' feed the module-level state gCSActualFlow, gCSActualPSILoss and gCSHeadMode. Every edit leads to
' UpdateCSValues, which either turns a user setting into a Cv and flow, or turns flow and pressure
' loss into a Cv and setting, and then fills the conversion boxes. UpdateCSValues writes back into
' text boxes whose TextChanged handlers call it again, so the gCSFindingCv flag must stay set
' while it runs. The same partial class also holds the head unit conversions, a fluid specific
' heat handler, page printing and the elevation list builder.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub lblTLTempIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTLTempIn.Click

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being cleared and for the one being set. The valve
    ''' list is therefore reloaded only for the newly checked type, while the instructions refresh
    ''' on either event.
    ''' </summary>
    Private Sub rbCSTypeTDV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSTypeTDV.CheckedChanged
        If rbCSTypeTDV.Checked Then
            LoadValveInfo()
        End If
        SetModeInstructions()

    End Sub

    Private Sub ToolStripContainer2_ContentPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripContainer2.ContentPanel.Load

    End Sub

    ''' <summary>
    ''' Same pattern as the TDV button: reload only when this type becomes checked, refresh the
    ''' instructions either way.
    ''' </summary>
    Private Sub rbCSTypeCS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSTypeCS.CheckedChanged
        If rbCSTypeCS.Checked Then
            LoadValveInfo()
        End If
        SetModeInstructions()
    End Sub


    Private Sub rbCSTypeTDV_B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSTypeTDV_B.CheckedChanged
        If rbCSTypeTDV_B.Checked Then
            LoadValveInfo()
        End If
        SetModeInstructions()
    End Sub


    ''' <summary>
    ''' Relabels the setting box for the chosen size and recomputes. The range shown in the English
    ''' label comes from entries 1 and 2 of the size's flow-mode row in gCSValues, the two ends of
    ''' its setting scale.
    ''' </summary>
    Private Sub cboxValveSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxValveSize.SelectedIndexChanged
        ' While gSkipCSValueUpdate is set, selection changes are ignored entirely. Neither the
        ' label nor gCSOpenStyleValveSelected changes, and nothing is recomputed.
        If gSkipCSValueUpdate Then
            Exit Sub
        End If
        Dim tempIndex As Integer
        ' gCSIndex1 offsets the combo index into gCSValues, so the first listed size maps to row
        ' gCSIndex1 and not to row 0.
        tempIndex = cboxValveSize.SelectedIndex + gCSIndex1

        ' Sizes whose text contains "3D" or "LG-CB" are open-style. The label lists their range
        ' closed-first, and UpdateCSValues scans their Cv list as rising with the setting instead
        ' of falling.
        If InStr(cboxValveSize.Text, "3D") > 0 Or InStr(cboxValveSize.Text, "LG-CB") > 0 Then
            If rbLanguageENG.Checked Then
                lblCSetting.Text = "% Open (" & gCSValues(tempIndex, 1, 1) & " closed - " & gCSValues(tempIndex, 1, 2) & " open)"
            Else
                lblCSetting.Text = "% de Apertura"
            End If

            gCSOpenStyleValveSelected = True
            txtCSMinHeadInstructions.Visible = True
            txtCSMinHeadInstructions.Text = "Minimum 3 Feet of P.D. required for accurate reading"
            ' The minimum-drop note appears only for open-style valves, and the Spanish text
            ' replaces it only when rbLanguageTALDEVAN is checked.
            If rbLanguageTALDEVAN.Checked Then
                txtCSMinHeadInstructions.Text = "Se requiere  3 pies de caída de presión, como mínimo, para una lectura precisa. "
            End If
        Else

            If rbLanguageENG.Checked Then
                lblCSetting.Text = "Setting (" & gCSValues(tempIndex, 1, 1) & " open - " & gCSValues(tempIndex, 1, 2) & " closed)"
            Else
                lblCSetting.Text = "Valor"
            End If

            txtCSMinHeadInstructions.Visible = False

            gCSOpenStyleValveSelected = False
        End If
        ' The recompute runs after gCSOpenStyleValveSelected is set, because the direction of the
        ' Cv search depends on it.
        UpdateCSValues()

    End Sub


    Private Sub txtCSFlow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSFlow.TextChanged
        ' Non-numeric text shows a message and clears the flow conversion boxes, leaving
        ' gCSActualFlow at its previous value. Empty text passes, and Val turns it into zero.
        If Not IsNumeric(txtCSFlow.Text) And Not txtCSFlow.Text = "" Then
            If rbLanguageENG.Checked Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If
            Me.ClearCSConvFlow()
            Exit Sub
        End If
        gCSActualFlow = Val(txtCSFlow.Text)
        ' Metric entries go through ConvertGPM_CMH with the reverse flag and no formatting.
        ' gCSActualFlow thus holds the unit the ConvertGPM_* helpers take as input, which
        ' UpdateCSValues converts from.
        If rbMetricUnits.Checked Then
            gCSActualFlow = ConvertGPM_CMH(Val(txtCSFlow.Text), False, False)
        End If
        UpdateCSValues()

    End Sub


    ''' <summary>
    ''' Blanks every flow conversion box. The pressure conversion boxes are handled separately in
    ''' UpdateCSValues.
    ''' </summary>
    Public Sub ClearCSConvFlow()
        txtCSConvFlow.Text = ""
        txtCSConvCFM.Text = ""
        txtCSConvCMM.Text = ""
        txtCSConvCMHr.Text = ""
        txtCSLiterHr.Text = ""
        txtCSLiterMin.Text = ""
        txtCSLiterSec.Text = ""
    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click

    End Sub


    Private Sub lblCVConvUNFeet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCVConvUNFeet.Click

    End Sub


    ''' <summary>
    ''' Runs on both transitions of rbCSHead and reads rbCSPressure to pick the direction.
    ''' gCSHeadMode records which kind of value txtCSHead holds, so the text is converted only when
    ''' the mode actually changes.
    ''' </summary>
    Private Sub rbCSHead_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSHead.CheckedChanged
        If rbCSPressure.Checked Then
            If gCSHeadMode = "HEAD" Then
                ' The mode is switched before txtCSHead is rewritten, so the recalculations raised
                ' by each write parse the text under the new mode.
                gCSHeadMode = "PRESSURE"
                groupCSUnits.Visible = False
                If gUnits = "METRIC" Then
                    txtCSHead.Text = ConvertMeters_Bar(txtCSHead.Text, True, True)
                    lblCSHeadUnits.Text = "Bar"
                Else
                    ' Imperial inches become feet first, because the pressure conversion takes
                    ' feet; 24 inches becomes 2.00 feet before ConvertFeet_PSI.
                    If gCSHeadUnits = "INCHES" Then
                        txtCSHead.Text = ConvertInches_Feet(txtCSHead.Text, True, True)
                    End If
                    txtCSHead.Text = ConvertFeet_PSI(txtCSHead.Text, True, True)
                    lblCSHeadUnits.Text = "PSI"
                End If
            End If
        ElseIf gCSHeadMode = "PRESSURE" Then
            gCSHeadMode = "HEAD"
            If gUnits = "METRIC" Then
                txtCSHead.Text = ConvertMeters_Bar(txtCSHead.Text, False, True)
                lblCSHeadUnits.Text = IIf(rbLanguageENG.Checked, "Meters", "Metros")
            Else
                ' The feet/inches choice applies only to imperial head, so the unit group
                ' reappears only on this path.
                groupCSUnits.Visible = True
                If gCSHeadUnits = "FEET" Then
                    txtCSHead.Text = ConvertFeet_PSI(txtCSHead.Text, False, True)
                    lblCSHeadUnits.Text = IIf(rbLanguageENG.Checked, "Feet", "Pies")
                Else
                    ' Back from PSI to feet, then from feet to inches by the multiply-by-12 branch
                    ' of ConvertInches_Feet.
                    txtCSHead.Text = ConvertFeet_PSI(txtCSHead.Text, False, True)
                    txtCSHead.Text = ConvertInches_Feet(txtCSHead.Text, False, True)
                    lblCSHeadUnits.Text = IIf(rbLanguageENG.Checked, "Inches W.C.", "Pulgadas")
                End If
            End If
        End If
        ' Recomputed from the final text so gCSActualPSILoss matches it even when a write above
        ' left the text unchanged and raised no TextChanged. An empty box, for example, converts
        ' to empty again.
        gCSActualPSILoss = UpdateCSPSILoss(txtCSHead.Text)
    End Sub


    ''' <summary>
    ''' Only this handler acts on the feet/inches pair, because rbCSHeadInches has an empty handler.
    ''' gCSHeadUnits is set before the text is rewritten, so the triggered recalculation reads the
    ''' new unit. With True, ConvertInches_Feet turns 36 into 3.00; with False it multiplies by 12.
    ''' </summary>
    Private Sub rbCSHeadFeet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSHeadFeet.CheckedChanged
        If rbCSHeadFeet.Checked Then
            gCSHeadUnits = "FEET"
            lblCSHeadUnits.Text = IIf(rbLanguageENG.Checked, "Feet", "Pies")
            txtCSHead.Text = ConvertInches_Feet(txtCSHead.Text, True, True)

        Else
            gCSHeadUnits = "INCHES"
            lblCSHeadUnits.Text = IIf(rbLanguageENG.Checked, "Inches W.C.", "Pulgadas")
            txtCSHead.Text = ConvertInches_Feet(txtCSHead.Text, False, True)

        End If

    End Sub

    Private Sub rbCSHeadInches_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSHeadInches.CheckedChanged
    End Sub

    Private Sub rbCSPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSPressure.CheckedChanged
    End Sub

    Private Sub lblCSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCSetting.Click

    End Sub


    Private Sub rbCSPreSetMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSPreSetMode.CheckedChanged

    End Sub


    ''' <summary>
    ''' rbCSGaugeMode picks the direction: a typed setting is looked up in the gauge part (index 2)
    ''' of the size's row, otherwise a Cv from flow and loss is looked up in the flow part (index
    ''' 1). In both parts, entry 1 is the first setting and entry 3 the step. Entry 4 + k is the Cv
    ''' at setting entry1 + k × step.
    ''' </summary>
    Sub UpdateCSValues()
        ' Re-entrancy guard: writes to txtCSUserSetting and txtCSFlow below raise handlers that
        ' call back here, and those calls return at once while the flag is set. Every exit path
        ' clears it.
        If gCSFindingCv Then
            Exit Sub
        End If
        gCSFindingCv = True
        Dim tempIndex As Integer

        Dim y As Double
        Dim y1 As Double
        Dim cvValue As Double
        Dim maxCV As Double
        Dim Sx1 As Integer
        Dim Sx2 As Integer
        Dim i As Integer

        tempIndex = cboxValveSize.SelectedIndex + gCSIndex1
        If rbCSGaugeMode.Checked Then
            cvValue = Val(txtCSUserSetting.Text)
            ' Resets the error colour, which turns red below whenever the setting falls outside
            ' the table.
            txtCSUserSetting.BackColor = Color.FromName("Window")
            i = 0
            Do While True
                ' An exact match on a table step takes the Cv straight from entry i + 4, without
                ' interpolation.
                If cvValue = i * gCSValues(tempIndex, 2, 3) + gCSValues(tempIndex, 2, 1) Then
                    'value found
                    txtCSCvValue.Text = gCSValues(tempIndex, 2, i + 4)
                    gCSFindingCv = False
                    Exit Do
                ElseIf gCSValues(tempIndex, 2, i) = -1 Or i > 17 Then
                    txtCSUserSetting.BackColor = Color.Red
                    txtCSCvValue.Text = ""
                    gCSFindingCv = False
                    Exit Sub
                ElseIf cvValue < gCSValues(tempIndex, 2, 1) Then
                    txtCSUserSetting.BackColor = Color.Red
                    txtCSCvValue.Text = ""
                    gCSFindingCv = False
                    Exit Sub
                ElseIf cvValue > gCSValues(tempIndex, 2, 2) Then
                    txtCSUserSetting.BackColor = Color.Red
                    txtCSCvValue.Text = ""
                    gCSFindingCv = False
                    Exit Sub
                    'FOUND POINTER = I ONE STEP BACK
                ElseIf cvValue < i * gCSValues(tempIndex, 2, 3) + gCSValues(tempIndex, 2, 1) Then
                    Sx1 = (CInt((i - 1) * gCSValues(tempIndex, 2, 3) + gCSValues(tempIndex, 2, 1)))
                    Sx2 = (CInt(i * gCSValues(tempIndex, 2, 3) + gCSValues(tempIndex, 2, 1)))
                    y = gCSValues(tempIndex, 2, i + 3)
                    y1 = gCSValues(tempIndex, 2, i + 4)
                    txtCSCvValue.Text = Format(Interpolate(Sx1, y, Sx2, y1, cvValue), "#0.00")
                    Exit Do

                End If
                i = i + 1
            Loop

            ' Flow is Cv × √loss × gCSCorrection, and it is computed only when both Cv and loss
            ' are positive. With Cv 5, loss 4 and correction 1, the flow is 10.00.
            If Val(txtCSCvValue.Text) > 0 And gCSActualPSILoss > 0 Then
                gCSActualFlow = Math.Sqrt(gCSActualPSILoss * (Val(txtCSCvValue.Text) ^ 2)) * gCSCorrection
                'pressure = (gpm/CV/correction)^2
                txtCSFlow.Text = IIf(rbMetricUnits.Checked, ConvertGPM_CMH(gCSActualFlow, True, True), Format(gCSActualFlow, "#0.00"))
            End If
        Else

            ' When neither a Cv nor a loss is present, there is nothing to solve and every box is
            ' left as it is.
            If Val(txtCSCvValue.Text) = 0 And gCSActualPSILoss = 0 Then
                gCSFindingCv = False
                Exit Sub
            End If
            ' Inverse of the gauge-mode formula: flow 10, correction 1 and loss 4 give Cv = 10 / 1
            ' / 2 = 5.00.
            cvValue = gCSActualFlow / gCSCorrection / Math.Sqrt(gCSActualPSILoss)
            txtCSCvValue.Text = Format(cvValue, "#0.00")
            ' Read back from the formatted text, so the scan and the equality test below use the
            ' two-decimal Cv that is shown.
            cvValue = txtCSCvValue.Text
            i = 0
            Do While True
                ' A negative entry ends the Cv list. Reaching it means the Cv is outside the
                ' valve's range, so the results are cleared.
                maxCV = gCSValues(tempIndex, 1, i + 4)
                If maxCV < 0 Then
                    txtCSCvValue.Text = ""
                    ClearCSConvFlow()
                    gCSFindingCv = False
                    Exit Sub
                End If
                ' Open-style valves list Cv rising: a target below the first entry is out of
                ' range, and the scan stops at the first entry at or above the target. Other
                ' valves list Cv falling and mirror this. For a falling list of 8, 6, 4 and a
                ' target of 5, the scan stops at i = 2, Cv 4.
                If gCSOpenStyleValveSelected Then
                    If i = 0 And (cvValue < maxCV) Then
                        txtCSCvValue.Text = ""
                        ClearCSConvFlow()
                        gCSFindingCv = False
                        Exit Sub
                    End If
                    If maxCV >= cvValue Then
                        Exit Do
                    End If
                Else
                    If i = 0 And (cvValue > maxCV) Then
                        txtCSCvValue.Text = ""
                        ClearCSConvFlow()
                        gCSFindingCv = False
                        Exit Sub
                    End If
                    If maxCV <= cvValue Then
                        Exit Do
                    End If
                End If
                i = i + 1
            Loop

            ' An exact hit writes the setting of step i directly. The interpolation below still
            ' runs and rewrites the box.
            If maxCV = cvValue Then
                txtCSUserSetting.Text = Format((i * gCSValues(tempIndex, 1, 3) + gCSValues(tempIndex, 1, 1)), "#0.00")
            End If

            ' Reached only when the target equals the first table entry. Interpolating from that
            ' entry to the next gives its own setting.
            If i = 0 Then
                i = 1
            End If


            ' Setting and Cv are passed to Interpolate in the opposite order to gauge mode, so the
            ' setting is the value solved for. Continuing the 8, 6, 4 example with first setting 0
            ' and step 1: Sx1 = 1 (Cv 6), Sx2 = 2 (Cv 4), and Cv 5 falls between them.
            Sx1 = (CInt((i - 1) * gCSValues(tempIndex, 1, 3) + gCSValues(tempIndex, 1, 1)))
            y = gCSValues(tempIndex, 1, i + 3)

            Sx2 = (CInt(i * gCSValues(tempIndex, 1, 3) + gCSValues(tempIndex, 1, 1)))
            y1 = gCSValues(tempIndex, 1, i + 4)

            txtCSUserSetting.Text = Format(Interpolate(y, Sx1, y1, Sx2, cvValue), "#0.00")

        End If
        ' Val of an empty box is 0, so the flow conversions are filled unless the flow text is
        ' negative.
        If Val(txtCSFlow.Text) >= 0 Then
            txtCSConvFlow.Text = Format(gCSActualFlow, "#0.00")
            txtCSConvCFM.Text = ConvertGPM_CFM(gCSActualFlow, True, True)
            txtCSConvCMM.Text = ConvertGPM_CMM(gCSActualFlow, True, True)
            txtCSConvCMHr.Text = ConvertGPM_CMH(gCSActualFlow, True, True)
            txtCSLiterHr.Text = ConvertGPM_LiterHR(gCSActualFlow, True, True)
            txtCSLiterMin.Text = ConvertGPM_LiterMin(gCSActualFlow, True, True)
            txtCSLiterSec.Text = ConvertGPM_LiterSec(gCSActualFlow, True, True)

        Else
            ClearCSConvFlow()
        End If

        ' Pressure conversions appear only when a positive Cv was found. The feet value feeds the
        ' meters and inches boxes.
        If Val(txtCSCvValue.Text) > 0 Then
            txtCSConvPSI.Text = Format(gCSActualPSILoss, "#0.00")
            txtCSConvFeet.Text = ConvertFeet_PSI(gCSActualPSILoss, False, True)
            txtCSConvMeters.Text = ConvertFeet_Meters(Val(txtCSConvFeet.Text), True, True)
            txtCSConvBars.Text = ConvertPSI_Bar(gCSActualPSILoss, True, True)
            txtCSConvkPa.Text = ConvertPSI_kPa(gCSActualPSILoss, True, True)
            txtCSConvInches.Text = ConvertInches_Feet(Val(txtCSConvFeet.Text), False, True)


        Else
            txtCSConvPSI.Text = ""
            txtCSConvFeet.Text = ""
            txtCSConvMeters.Text = ""
            txtCSConvBars.Text = ""
            txtCSConvkPa.Text = ""
            txtCSConvInches.Text = ""
        End If
        gCSFindingCv = False
    End Sub

    ''' <summary>
    ''' Only validates: this box is written by UpdateCSValues, so changing it starts no
    ''' recalculation.
    ''' </summary>
    Private Sub txtCSCvValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSCvValue.TextChanged
        If Not IsNumeric(txtCSCvValue.Text) And Not txtCSCvValue.Text = "" Then
            If rbLanguageENG.Checked Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If

            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Typing here recalculates. The writes UpdateCSValues makes to this box also land here and are
    ''' stopped by the gCSFindingCv guard.
    ''' </summary>
    Private Sub txtCSUserSetting_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSUserSetting.TextChanged
        If Not IsNumeric(txtCSUserSetting.Text) And Not txtCSUserSetting.Text = "" Then
            If rbLanguageENG.Checked Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If
            Exit Sub
        End If
        UpdateCSValues()
    End Sub

    ''' <summary>
    ''' Rebuilds the loss from the new text under the current mode and units before recalculating.
    ''' </summary>
    Private Sub txtCSHead_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSHead.TextChanged
        If Not IsNumeric(txtCSHead.Text) And Not txtCSHead.Text = "" Then
            If rbLanguageENG.Checked Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If
            Exit Sub
        End If

        gCSActualPSILoss = UpdateCSPSILoss(txtCSHead.Text)
        UpdateCSValues()
    End Sub

    ''' <summary>
    ''' Returns the head or pressure text as an unformatted PSI value for gCSActualPSILoss. In
    ''' pressure mode only metric input is converted, through ConvertPSI_Bar with the reverse flag.
    ''' In head mode, metric meters or imperial inches are first brought to feet (24 inches gives
    ''' 2), then feet are converted to PSI.
    ''' </summary>
    Function UpdateCSPSILoss(ByVal textBoxValue)
        Dim tempValue
        tempValue = Val(textBoxValue)
        If gCSHeadMode = "PRESSURE" Then
            If rbMetricUnits.Checked Then
                tempValue = ConvertPSI_Bar(tempValue, False, False)
            End If
        Else
            If rbMetricUnits.Checked Then
                tempValue = ConvertFeet_Meters(tempValue, False, False)
            ElseIf gCSHeadUnits = "INCHES" Then
                tempValue = ConvertInches_Feet(tempValue, True, False)
            End If
            tempValue = ConvertFeet_PSI(tempValue, True, False)
        End If
        Return tempValue
    End Function

    ''' <summary>
    ''' ConvertTo True divides by 12 and False multiplies by 12, and FormatReturn turns the result
    ''' into a "0.00" string: 30 with True gives "2.50". Non-numeric input, including empty text,
    ''' returns an empty string.
    ''' </summary>
    Function ConvertInches_Feet(ByVal ConvertedValue, ByVal ConvertTo, ByVal FormatReturn)
        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ConvertInches_Feet = ConvertedValue / 12
                If FormatReturn Then
                    ConvertInches_Feet = Format(ConvertInches_Feet, "0.00")
                End If
            Else
                ConvertInches_Feet = (ConvertedValue * 12)
                If FormatReturn Then
                    ConvertInches_Feet = Format(ConvertInches_Feet, "0.00")
                End If
            End If
        Else
            ConvertInches_Feet = ""
        End If
    End Function


    Private Sub txtFluidSpecificHeat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFluidSpecificHeat.TextChanged
        ' The value is stored only when AdvancedNumericCheck accepts the text; otherwise
        ' gSpecificHeat keeps its last value.
        If AdvancedNumericCheck(txtFluidSpecificHeat.Text, False, True) Then
            If rbMetricUnits.Checked Then
                ' Specific heat is stored in BTU/lb-°F. Metric input is taken as kJ/kgK.
                gSpecificHeat = ConvertBTUperLB_KGK(Val(txtFluidSpecificHeat.Text), False, False)
            Else
                gSpecificHeat = Val(txtFluidSpecificHeat.Text)
            End If
        End If
        ' Correction factor and fluid properties are refreshed only for the "Other" fluid. This
        ' happens even when the text was rejected, using the stored value.
        If gFluidCode = "Other" Then
            UpdateValveCorrectionFactor()
            UpdateFluidProperties()
        End If
    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub txtCSConvCMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSConvCMM.TextChanged

    End Sub

    Private Sub txtCSLiterSec_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSLiterSec.TextChanged

    End Sub

    ''' <summary>
    ''' Prints one page per call. MeasureString sets numchars to the count of txtDocument characters
    ''' from offset gPrintedChars that fit the printable rectangle, and that count decides whether
    ''' another page follows. The drawn content is the upper-cased title of the selected tab, cut at
    ''' the same offset, plus gmemoryImage.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim font As New Font("Microsoft Sans Serif", 18)
        Dim h, w As Integer
        Dim numchars, numlines As Integer
        Dim format As StringFormat
        Dim r As RectangleF
        Dim marginBounds As Rectangle

        Dim m As Printing.PageSettings = PrintDocument1.DefaultPageSettings

        ' Printable size is the paper size minus the margins, both read from PrintDocument1's
        ' default page settings.
        h = m.PaperSize.Height - m.Margins.Top - m.Margins.Bottom
        w = m.PaperSize.Width - m.Margins.Left - m.Margins.Right

        marginBounds.X = m.Margins.Left
        marginBounds.Y = m.Margins.Top

        m = Nothing

        '1-Adjust width if printing landscape
        If PrintDocument1.DefaultPageSettings.Landscape Then
            Dim tmp As Integer
            tmp = h : h = w : w = tmp
        End If

        '2- Trong moi trang s? in dc bao nhieu lines
        numlines = h / font.Height 'So dong tren mot trang
        '3- Tao mot rectange de in Text
        r = New RectangleF(marginBounds.X, marginBounds.Y, w, h)

        ' LineLimit keeps partly visible lines out of both the measurement and the drawing.
        format = New StringFormat(StringFormatFlags.LineLimit)

        '4- Tinh so ky tu trong mot trang
        e.Graphics.MeasureString(Mid(Me.txtDocument.Text, gPrintedChars + 1), font, New SizeF(w, h), format, numchars, numlines)

        '5 -Print Text
        Select Case TabControl1.SelectedIndex
            Case Is = 0
                e.Graphics.DrawString(Mid(UCase(lblTLTempLoadRelationship.Text), gPrintedChars + 1), font, Brushes.Black, r, format)
            Case Is = 1
                e.Graphics.DrawString(Mid(UCase(lblCvTitle.Text), gPrintedChars + 1), font, Brushes.Black, r, format)
            Case Is = 2
                e.Graphics.DrawString(Mid(UCase(lblPipeTitle.Text), gPrintedChars + 1), font, Brushes.Black, r, format)
            Case Is = 3
                e.Graphics.DrawString(Mid(UCase(TabControl1.TabPages(3).Text), gPrintedChars + 1), font, Brushes.Black, r, format)
            Case Is = 4
                e.Graphics.DrawString(Mid(UCase(TabControl1.TabPages(4).Text), gPrintedChars + 1), font, Brushes.Black, r, format)
            Case Else
                e.Graphics.DrawString(Mid(UCase("CIRCUIT SETTER/TDV CALCULATOR"), gPrintedChars + 1), font, Brushes.Black, r, format)
        End Select


        '7- In hinh
        e.Graphics.DrawImage(gmemoryImage, 0, 150)

        '6- Cap nhap truong MoreData
        gPrintedChars = gPrintedChars + numchars
        ' When txtDocument is empty, as LoadPrintTextBox leaves it, numchars is 0 and the job ends
        ' after one page. The offset returns to 0 so the next job starts from the beginning.
        If gPrintedChars < txtDocument.Text.Length Then

            e.HasMorePages = True
        Else
            e.HasMorePages = False
            gPrintedChars = 0
        End If

        ' Font and format are created for each page, so both are disposed here.
        font.Dispose()
        format.Dispose()
    End Sub

    ''' <summary>
    ''' Clears the text that PrintPage measures to count pages.
    ''' </summary>
    Public Sub LoadPrintTextBox()
        txtDocument.Text = ""

    End Sub
    ''' <summary>
    ''' Rebuilds the list in the current language and units but keeps the selected position. Both
    ''' lists hold nine entries, the metric ones being the same elevations in meters (1,000 ft is
    ''' 305 m), so the kept index names the same elevation.
    ''' </summary>
    Public Sub LoadElevationBox()
        Dim oldindex As Integer
        oldindex = cboxElevation.SelectedIndex

        ' With nothing selected yet, the first entry, sea level, is chosen.
        If oldindex = -1 Then
            oldindex = 0
        End If
        cboxElevation.Items.Clear()
        If rbLanguageENG.Checked Then
            cboxElevation.Items.Add("Sea Level")
        Else
            cboxElevation.Items.Add("Nivel del mar")
        End If


        If rbEnglishUnits.Checked Then
            cboxElevation.Items.Add("1,000")
            cboxElevation.Items.Add("2,000")
            cboxElevation.Items.Add("3,000")
            cboxElevation.Items.Add("4,000")
            cboxElevation.Items.Add("5,000")
            cboxElevation.Items.Add("6,000")
            cboxElevation.Items.Add("8,000")
            cboxElevation.Items.Add("10,000")
            lblNPSHEleUnits.Text = IIf(rbLanguageENG.Checked, "Feet", "Pies")
        Else
            cboxElevation.Items.Add("305")
            cboxElevation.Items.Add("610")
            cboxElevation.Items.Add("914")
            cboxElevation.Items.Add("1,219")
            cboxElevation.Items.Add("1,524")
            cboxElevation.Items.Add("1,829")
            cboxElevation.Items.Add("2,438")
            cboxElevation.Items.Add("3,048")
            lblNPSHEleUnits.Text = IIf(rbLanguageENG.Checked, "Meters", "Metros")

        End If
        cboxElevation.SelectedIndex = oldindex
    End Sub


End Class
