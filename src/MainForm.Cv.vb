' Drives the Cv calculator tab, which relates the flow coefficient (Cv), a known flow and head,
' and an unknown flow or head through flow = Cv × √pressure. The focus handlers record which
' textbox the user is in and clear the solve flags. The text-changed handlers check the input and
' then call RunCvCalc. RunCvCalc picks one quantity to solve, converts every input to feet, PSI
' and GPM, writes the solved value back, and fills the side conversion boxes. Writing to those
' textboxes fires their TextChanged handlers again, so the shared gUpdating flag stops the nested
' runs. The converters return a number, a formatted string, or "" when the input is not numeric.
Imports System.Math

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " CV Tab Declarations "


    ''' <summary>
    ''' Parameters and the return value are untyped, so the caller gets a Double when FormatReturn
    ''' is False and a String when it is True. For example, 100 with ConvertTo True gives 6.3, or
    ''' "6.30" when formatted.
    ''' </summary>
    Public Function ConvertGPM_LiterSec(ByVal ConvertedValue, ByVal ConvertTo, ByVal FormatReturn)
        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ConvertGPM_LiterSec = ConvertedValue * 0.063
            Else
                ConvertGPM_LiterSec = ConvertedValue / 0.063
            End If


            ' The "#,##0.00" pattern can add thousands separators, so callers must strip commas
            ' before parsing the result again.
            If FormatReturn Then
                ConvertGPM_LiterSec = Format(ConvertGPM_LiterSec, "#,##0.00")
            End If
        Else
            ' Non-numeric input, including an empty string, gives "" rather than raising an error.
            ConvertGPM_LiterSec = ""
        End If
    End Function

#End Region
#Region " CV Program "

    ''' <summary>
    ''' Clears the old focus and solve state so that RunCvCalc, with nothing locked, falls into its
    ''' Cv-focus branch and solves a known field rather than Cv itself.
    ''' </summary>
    Private Sub txtCv_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVCv.GotFocus
        ResetCvFocus()
        ResetCVSolveFlags()
        gCVCvFocus = True
        gCVSolve4CV = False
    End Sub


    Private Sub txtCv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVCv.TextChanged
        ' AdvancedNumericCheck is the gate here; when it returns False, nothing is recalculated.
        If Not (AdvancedNumericCheck(txtCVCv.Text, False, True)) Then
            Exit Sub
        End If


        ' With Cv and both known values positive, the unknowns are reset with -1 unless
        ' gCVLockUnknowns holds them. A zero or blank Cv always resets them with 0.
        If Val(txtCVCv.Text) > 0 Then
            If Val(txtCVKNFlow.Text) > 0 And Val(txtCVKNHead.Text) > 0 Then
                If Not (gCVLockUnknowns) Then
                    ResetCvUnknowns(-1)
                End If
            End If
        Else
            ResetCvUnknowns(0)
        End If
        RunCvCalc()
    End Sub


    ''' <summary>
    ''' Sets solve flags from the locks, from blank unknown fields and from the focused field. It
    ''' then checks that the needed inputs are nonzero, computes in english units (GPM, feet, PSI)
    ''' and writes results in the units the user has chosen. The solve flags are not cleared on
    ''' success, so they carry into later calls until a focus handler or a failed check resets them.
    ''' </summary>
    Public Sub RunCvCalc()
        ' Re-entry guard: each txtCV*.Text assignment below fires a TextChanged handler that calls
        ' back into this method.
        If gUpdating Then Exit Sub

        ' A lock forces its quantity to be solved on every run, whatever field has focus.
        If gCVLockCv Then gCVSolve4CV = True
        If gCVLockFlow Then gCVSolve4KNFlow = True
        If gCVLockHead Then gCVSolve4KNHead = True

        ' A blank unknown flow is solved while the user edits the unknown head, and the reverse
        ' holds on the next line.
        If txtCVUNFlow.Text = "" And Not gCVUNFlowFocus And (gCVUNHeadFocus) Then gCVSolve4UNFlow = True
        If txtCVUNHead.Text = "" And Not gCVUNHeadFocus And (gCVUNFlowFocus) Then gCVSolve4UNHead = True

        ' With no flag set yet, the focused field decides. For example, typing a known flow while
        ' the known head is 0 solves the known head from Cv and flow. Otherwise Cv is solved from
        ' flow and head.
        If Not (gCVSolve4CV) And Not (gCVSolve4KNFlow) And Not (gCVSolve4UNFlow) And Not (gCVSolve4KNHead) And Not (gCVSolve4UNHead) Then
            If (gCVUNFlowFocus) Then
                gCVSolve4UNHead = True
            ElseIf (gCVUNHeadFocus) Then
                gCVSolve4UNFlow = True
            ElseIf gCVKNFlowFocus Then
                If Val(txtCVKNHead.Text) = 0 Then
                    gCVSolve4KNHead = True
                Else
                    gCVSolve4CV = True
                End If
            ElseIf gCVKNHeadFocus Then
                If Val(txtCVKNFlow.Text) = 0 Then
                    gCVSolve4KNFlow = True
                Else
                    gCVSolve4CV = True
                End If
            ElseIf gCVCvFocus Then
                If Val(txtCVKNHead.Text) = 0 Then
                    gCVSolve4KNHead = True
                Else
                    gCVSolve4KNFlow = True
                End If
            End If
        End If


        ' Each solve needs its two inputs nonzero. Otherwise the flags are cleared and the run
        ' stops before gUpdating is set, which avoids Sqrt(0) or a zero divisor.
        If gCVSolve4CV = True Then
            If Val(txtCVKNFlow.Text) = 0 Or Val(txtCVKNHead.Text) = 0 Then
                ResetCVSolveFlags()
                Exit Sub
            End If
        End If
        If gCVSolve4KNFlow = True Then
            If Val(txtCVCv.Text) = 0 Or Val(txtCVKNHead.Text) = 0 Then
                ResetCVSolveFlags()
                Exit Sub
            End If
        End If
        If gCVSolve4KNHead = True Then
            If Val(txtCVCv.Text) = 0 Or Val(txtCVKNFlow.Text) = 0 Then
                ResetCVSolveFlags()
                Exit Sub
            End If
        End If

        ' Set only after the early exits, so no return path leaves it stuck True.
        gUpdating = True

        ' in all use calculations with feet head
        Dim CvValue As Double = Val(Replace(txtCVCv.Text, ",", "")) 'pass in with decimal
        Dim UNFlowValue As Double = Val(Replace(txtCVUNFlow.Text, ",", ""))  'passes in whatever flow is, whether LPS, LPH, CFM, etc
        Dim KNFlowValue As Double = Val(Replace(txtCVKNFlow.Text, ",", ""))  'passes in whatever flow is, whether LPS, LPH, CFM, etc
        Dim KNHeadValue As Double
        Dim UNHeadValue As Double
        Dim KNHeadPassInValue As Double
        Dim UNHeadPassInValue As Double

        ' KNHeadValue and UNHeadValue always end up in feet, and the PassIn pair in PSI. For
        ' example, metric 10 m becomes 32.81 ft, which is 14.20 PSI at specific gravity 1.
        If gCVHeadMode = "HEAD" Then
            KNHeadValue = Val(Replace(txtCVKNHead.Text, ",", ""))    'pass in with meters metric or feet english for head
            UNHeadValue = Val(Replace(txtCVUNHead.Text, ",", ""))    'pass in with meters metric or feet english for head
            If rbMetricUnits.Checked = True Then
                UNHeadValue = ConvertFeet_Meters(UNHeadValue, False, False)
                KNHeadValue = ConvertFeet_Meters(KNHeadValue, False, False)
            End If
            KNHeadPassInValue = ConvertFeet_PSI(KNHeadValue, True, False)
            UNHeadPassInValue = ConvertFeet_PSI(UNHeadValue, True, False)
        Else
            ' In pressure mode the fields hold PSI, or bar when metric. Bar goes to PSI through
            ' ConvertPSI_Bar with ConvertTo False, and feet are then derived from the PSI.
            KNHeadPassInValue = Val(Replace(txtCVKNHead.Text, ",", ""))      'pass in as bar press metric or PSI press for english 
            UNHeadPassInValue = Val(Replace(txtCVUNHead.Text, ",", ""))     'pass in as bar press metric or PSI press for english 
            If rbMetricUnits.Checked = True Then
                KNHeadPassInValue = ConvertPSI_Bar(KNHeadPassInValue, False, False)
                UNHeadPassInValue = ConvertPSI_Bar(UNHeadPassInValue, False, False)
            End If
            KNHeadValue = ConvertFeet_PSI(KNHeadPassInValue, False, False)
            UNHeadValue = ConvertFeet_PSI(UNHeadPassInValue, False, False)
        End If

        ' Metric Cv and flows are converted with ConvertTo False, the direction the shown
        ' converters use to go from the second-named unit back to the first, before the
        ' english-unit formulas run.
        If rbMetricUnits.Checked = True Then
            CvValue = ConvertCv_Kv(CvValue, False, False)
            UNFlowValue = ConvertGPM_CMH(UNFlowValue, False, False)
            KNFlowValue = ConvertGPM_CMH(KNFlowValue, False, False)
        End If


        ' Cv is solved first, so the flow and head solves below use the new Cv in the same run.
        If gCVSolve4CV = True Then
            ' For example, 20 GPM at 4 PSI gives Cv = 20 / 2 = 10.
            CvValue = KNFlowValue / Sqrt(KNHeadPassInValue)
            If rbMetricUnits.Checked = True Then
                txtCVCv.Text = ConvertCv_Kv(CvValue, True, True)
            Else
                txtCVCv.Text = Format(CvValue, "#0.00")
            End If
        End If

        If gCVSolve4UNFlow = True Then
            ' Sqrt(dP × Cv²) equals Cv × √dP for a non-negative Cv. For example, Cv 10 at 9 PSI
            ' gives 30.
            UNFlowValue = Sqrt(UNHeadPassInValue * CvValue ^ 2)
            If rbMetricUnits.Checked = True Then
                txtCVUNFlow.Text = ConvertGPM_CMH(UNFlowValue, True, True)
            Else
                txtCVUNFlow.Text = Format(UNFlowValue, "#0.00")
            End If
        End If
        If gCVSolve4KNFlow = True Then
            KNFlowValue = Sqrt(KNHeadPassInValue * CvValue ^ 2)
            If rbMetricUnits.Checked = True Then
                txtCVKNFlow.Text = ConvertGPM_CMH(KNFlowValue, True, True)
            Else
                txtCVKNFlow.Text = Format(KNFlowValue, "#0.00")
            End If
        End If
        If gCVSolve4KNHead = True Then
            ' Inverse of the flow equation, dP = Q² / Cv². For example, 30 GPM with Cv 10 gives 9
            ' PSI. The feet value is then derived so that either display mode can be filled.
            KNHeadPassInValue = (KNFlowValue ^ 2) / (CvValue ^ 2)
            KNHeadValue = ConvertFeet_PSI(KNHeadPassInValue, False, False)
            If rbMetricUnits.Checked = True Then
                If gCVHeadMode = "HEAD" Then
                    txtCVKNHead.Text = ConvertFeet_Meters(KNHeadValue, True, True)
                Else
                    txtCVKNHead.Text = ConvertPSI_Bar(KNHeadPassInValue, True, True)
                End If
            Else
                If gCVHeadMode = "HEAD" Then
                    txtCVKNHead.Text = Format(KNHeadValue, "#0.00")
                Else
                    txtCVKNHead.Text = Format(KNHeadPassInValue, "#0.00")
                End If
            End If
        End If
        ' Same as the known-head solve but for the unknown side. It uses UNFlowValue as typed, or
        ' as just solved above.
        If gCVSolve4UNHead = True Then
            UNHeadPassInValue = (UNFlowValue ^ 2) / (CvValue ^ 2)
            UNHeadValue = ConvertFeet_PSI(UNHeadPassInValue, False, False)
            If rbMetricUnits.Checked = True Then
                If gCVHeadMode = "HEAD" Then
                    txtCVUNHead.Text = ConvertFeet_Meters(UNHeadValue, True, True)
                Else
                    txtCVUNHead.Text = ConvertPSI_Bar(UNHeadPassInValue, True, True)
                End If
            Else
                If gCVHeadMode = "HEAD" Then
                    txtCVUNHead.Text = Format(UNHeadValue, "#0.00")
                Else
                    txtCVUNHead.Text = Format(UNHeadPassInValue, "#0.00")
                End If
            End If
        End If

        ' The conversion boxes are filled from the internal english values and blanked whenever
        ' the field's own text reads as zero or less.
        If Val(txtCVKNFlow.Text) > 0 Then
            txtCVConvKNCFM.Text = ConvertGPM_CFM(KNFlowValue, True, True)
            txtCVConvKNLPHR.Text = ConvertGPM_LiterHR(KNFlowValue, True, True)
            txtCVConvKNLPM.Text = ConvertGPM_LiterMin(KNFlowValue, True, True)
            txtCVConvKNLPS.Text = ConvertGPM_LiterSec(KNFlowValue, True, True)
        Else
            txtCVConvKNCFM.Text = ""
            txtCVConvKNLPHR.Text = ""
            txtCVConvKNLPM.Text = ""
            txtCVConvKNLPS.Text = ""
        End If

        If Val(txtCVUNFlow.Text) > 0 Then
            txtCVConvUNCFM.Text = ConvertGPM_CFM(UNFlowValue, True, True)
            txtCVConvUNLPHR.Text = ConvertGPM_LiterHR(UNFlowValue, True, True)
            txtCVConvUNLPM.Text = ConvertGPM_LiterMin(UNFlowValue, True, True)
            txtCVConvUNLPS.Text = ConvertGPM_LiterSec(UNFlowValue, True, True)
        Else
            txtCVConvUNCFM.Text = ""
            txtCVConvUNLPHR.Text = ""
            txtCVConvUNLPM.Text = ""
            txtCVConvUNLPS.Text = ""
        End If

        ' Each head box takes its PSI or feet source value and converts it onward to meters, bar
        ' and kPa.
        If Val(txtCVKNHead.Text) > 0 Then
            txtCVConvKNPSI.Text = Format(KNHeadPassInValue, "#0.00")
            txtCVConvKNFeet.Text = KNHeadValue
            txtCVConvKNMeters.Text = ConvertFeet_Meters(KNHeadValue, True, True)
            txtCVConvKNBars.Text = ConvertPSI_Bar(KNHeadPassInValue, True, True)
            txtCVConvKNkPa.Text = ConvertPSI_kPa(KNHeadPassInValue, True, True)
        Else
            txtCVConvKNPSI.Text = ""
            txtCVConvKNFeet.Text = ""
            txtCVConvKNMeters.Text = ""
            txtCVConvKNBars.Text = ""
            txtCVConvKNkPa.Text = ""
        End If

        If Val(txtCVUNHead.Text) > 0 Then
            txtCVConvUNPSI.Text = Format(UNHeadPassInValue, "#0.00")
            txtCVConvUNFeet.Text = UNHeadValue
            txtCVConvUNMeters.Text = ConvertFeet_Meters(UNHeadValue, True, True)
            txtCVConvUNBars.Text = ConvertPSI_Bar(UNHeadPassInValue, True, True)
            txtCVConvUNkPa.Text = ConvertPSI_kPa(UNHeadPassInValue, True, True)
        Else
            txtCVConvUNPSI.Text = ""
            txtCVConvUNFeet.Text = ""
            txtCVConvUNMeters.Text = ""
            txtCVConvUNBars.Text = ""
            txtCVConvUNkPa.Text = ""
        End If

        ' Cleared last, so the TextChanged events raised by the assignments above never reached
        ' the calculation.
        gUpdating = False
    End Sub


    ''' <summary>
    ''' Focusing a known field resets the unknowns with 0. Only this field's solve flag is cleared,
    ''' so any other flag left from an earlier run stays set.
    ''' </summary>
    Private Sub txtKnownFlow_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVKNFlow.GotFocus
        ResetCvFocus()
        gCVKNFlowFocus = True
        gCVSolve4KNFlow = False
        ResetCvUnknowns(0)
    End Sub


    ''' <summary>
    ''' Non-numeric text only shows a message in the chosen language and leaves the text as typed.
    ''' Empty text counts as valid: Val("") is 0, so the unknowns are reset and the calculation
    ''' still runs.
    ''' </summary>
    Private Sub txtKnownFlow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVKNFlow.TextChanged
        If Not (IsNumeric(txtCVKNFlow.Text)) And Not txtCVKNFlow.Text = "" Then
            If rbLanguageENG.Checked Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If
        Else
            ' Same rule as the Cv handler: full known inputs reset the unknowns with -1 unless
            ' locked, and a zero or blank flow resets them with 0.
            If Val(txtCVKNFlow.Text) > 0 Then
                If Val(txtCVCv.Text) > 0 And Val(txtCVKNHead.Text) > 0 Then
                    If Not (gCVLockUnknowns) Then
                        ResetCvUnknowns(-1)
                    End If
                End If
            Else
                ResetCvUnknowns(0)
            End If
            RunCvCalc()
        End If
    End Sub


    Private Sub txtUnKnownFlow_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVUNFlow.GotFocus
        ResetCvFocus()
        ResetCVSolveFlags()
        gCVUNFlowFocus = True
    End Sub


    ''' <summary>
    ''' An unknown-flow edit resets nothing and goes straight to RunCvCalc, where the focus flag
    ''' makes the unknown head the solved value.
    ''' </summary>
    Private Sub txtUnKnownFlow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVUNFlow.TextChanged
        If Not (IsNumeric(txtCVUNFlow.Text)) And Not txtCVUNFlow.Text = "" Then
            If rbLanguageENG.Checked Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If

        Else
            RunCvCalc()
        End If
    End Sub


    ''' <summary>
    ''' Mirrors the known-flow focus handler for the head field.
    ''' </summary>
    Private Sub txtKnownHead_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVKNHead.GotFocus
        ResetCvFocus()
        gCVKNHeadFocus = True
        gCVSolve4KNHead = False
        ResetCvUnknowns(0)
    End Sub


    ''' <summary>
    ''' Same checks as the known-flow handler, with Cv and the known flow as the other required
    ''' inputs.
    ''' </summary>
    Private Sub txtKnownHead_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVKNHead.TextChanged
        If Not (IsNumeric(txtCVKNHead.Text)) And Not txtCVKNHead.Text = "" Then
            If rbLanguageENG.Checked Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If
        Else
            If Val(txtCVKNHead.Text) > 0 Then
                If Val(txtCVCv.Text) > 0 And Val(txtCVKNFlow.Text) > 0 Then
                    If Not (gCVLockUnknowns) Then
                        ResetCvUnknowns(-1)
                    End If
                End If
            Else
                ResetCvUnknowns(0)
            End If
            RunCvCalc()
        End If
    End Sub


    ''' <summary>
    ''' Clears the solve flags, so RunCvCalc then solves the unknown flow from this head.
    ''' </summary>
    Private Sub txtUnKnownHead_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVUNHead.GotFocus
        ResetCvFocus()
        gCVUNHeadFocus = True
        ResetCVSolveFlags()
    End Sub


    Private Sub txtUnKnownHead_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCVUNHead.TextChanged
        If Not (IsNumeric(txtCVUNHead.Text)) And Not txtCVUNHead.Text = "" Then
            If rbLanguageENG.Checked Then
                MsgBox("Enter Numeric Characters")
            Else
                MsgBox("Use numeros")
            End If
        Else
            RunCvCalc()
        End If
    End Sub


    ''' <summary>
    ''' Called before each focus flag is set, so at most one focus flag is True when RunCvCalc reads
    ''' them.
    ''' </summary>
    Public Sub ResetCvFocus()
        gCVCvFocus = False
        gCVKNFlowFocus = False
        gCVKNHeadFocus = False
        gCVUNFlowFocus = False
        gCVUNHeadFocus = False

    End Sub

    ''' <summary>
    ''' Clears every solve choice. RunCvCalc also calls it when required inputs are missing.
    ''' </summary>
    Public Sub ResetCVSolveFlags()
        gCVSolve4CV = False
        gCVSolve4KNFlow = False
        gCVSolve4KNHead = False
        gCVSolve4UNFlow = False
        gCVSolve4UNHead = False
    End Sub

#End Region
#Region " CV Conversions "
    ''' <summary>
    ''' ConvertTo True converts feet to meters, for example 10 to 3.048, or "3.05" when formatted.
    ''' False converts meters to feet.
    ''' </summary>
    Public Function ConvertFeet_Meters(ByVal ConvertValue, ByVal ConvertTo, ByVal FormatReturn)
        If IsNumeric(ConvertValue) Then
            If ConvertTo Then
                ConvertFeet_Meters = ConvertValue * 0.3048
            Else
                ConvertFeet_Meters = ConvertValue / 0.3048
            End If

            If FormatReturn Then
                ConvertFeet_Meters = Format(ConvertFeet_Meters, "0.00")
            End If
        Else
            ConvertFeet_Meters = ""
        End If
    End Function

    ''' <summary>
    ''' ConvertTo True converts PSI to bar, for example 100 to 6.894757, or "6.89" when formatted.
    ''' False converts bar to PSI.
    ''' </summary>
    Public Function ConvertPSI_Bar(ByVal ConvertValue, ByVal ConvertTo, ByVal FormatReturn)
        If IsNumeric(ConvertValue) Then
            If ConvertTo Then
                ConvertPSI_Bar = ConvertValue * 0.06894757
            Else
                ConvertPSI_Bar = ConvertValue / 0.06894757
            End If

            If FormatReturn Then
                ConvertPSI_Bar = Format(ConvertPSI_Bar, "0.00")
            End If
        Else
            ConvertPSI_Bar = ""
        End If
    End Function

    ''' <summary>
    ''' The result depends on the shared gSpecificGravity. At gravity 1, 23.1 ft gives 10 PSI. At
    ''' 1.2 the same head gives 12 PSI.
    ''' </summary>
    Public Function ConvertFeet_PSI(ByVal ConvertedValue, ByVal ConvertTo, ByVal FormatReturn)
        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ConvertFeet_PSI = (ConvertedValue * (gSpecificGravity)) / (2.31)
                If FormatReturn Then
                    ConvertFeet_PSI = Format(ConvertFeet_PSI, "0.00")
                End If
            Else
                ConvertFeet_PSI = (ConvertedValue * (2.31)) / gSpecificGravity
                If FormatReturn Then
                    ConvertFeet_PSI = Format(ConvertFeet_PSI, "0.00")
                End If
            End If
        Else
            ConvertFeet_PSI = ""
        End If
    End Function

    'accept head in bar and return head in meters, or accepts head in meters and returns press in Bar
    Public Function ConvertMeters_Bar(ByVal ConvertedValue, ByVal ConvertTo, ByVal FormatReturn)
        ' Chains the three converters without formatting until the last step. For example, 10 m
        ' becomes 32.81 ft, then 14.20 PSI at gravity 1, then "0.98" bar. The reverse turns 1 bar
        ' into "10.21" m.
        If Not (IsNumeric(ConvertedValue)) Then
            ConvertMeters_Bar = ""
        ElseIf ConvertTo Then
            ConvertedValue = ConvertFeet_Meters(ConvertedValue, False, False)
            ConvertedValue = ConvertFeet_PSI(ConvertedValue, True, False)
            ConvertMeters_Bar = ConvertPSI_Bar(ConvertedValue, True, True)
        Else
            ConvertedValue = ConvertPSI_Bar(ConvertedValue, False, False)
            ConvertedValue = ConvertFeet_PSI(ConvertedValue, False, False)
            ConvertMeters_Bar = ConvertFeet_Meters(ConvertedValue, True, True)
        End If
    End Function

#End Region

#Region " Quick Links and Head/Pressure Mode "
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        gRunningModule = "Syzer"
        ArrangeApplications()
    End Sub
    ''' <summary>
    ''' Each module name selects a fixed tab index. Any other value leaves the current tab selected.
    ''' </summary>
    Public Sub ArrangeApplications()
        If gRunningModule = "Syzer" Then
            TabControl1.SelectTab(1)
        ElseIf gRunningModule = "Setter" Then
            TabControl1.SelectTab(5)
        ElseIf gRunningModule = "Psychro" Then
            TabControl1.SelectTab(6)
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        gRunningModule = "Setter"
        ArrangeApplications()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        gRunningModule = "Psychro"
        ArrangeApplications()
    End Sub

    ''' <summary>
    ''' Each picture box switches to Zoom while pressed and back to StretchImage on release, giving
    ''' visual click feedback.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.SizeMode = PictureBoxSizeMode.Zoom
    End Sub

    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.SizeMode = PictureBoxSizeMode.Zoom
    End Sub

    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    ''' <summary>
    ''' The gCVHeadMode check stops a value from being converted twice. The mode is switched before
    ''' the textboxes are rewritten, so the TextChanged-driven RunCvCalc reads the new values in the
    ''' new mode. Blank or non-numeric fields become "".
    ''' </summary>
    Private Sub rbPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPressure.CheckedChanged
        If rbPressure.Checked Then
            If gCVHeadMode = "HEAD" Then
                gCVHeadMode = "PRESSURE"
                ' The unit choice comes from gUnits here, while RunCvCalc reads rbMetricUnits.
                If (gUnits = "METRIC") Then
                    txtCVKNHead.Text = ConvertMeters_Bar(txtCVKNHead.Text, True, True)
                    txtCVUNHead.Text = ConvertMeters_Bar(txtCVUNHead.Text, True, True)
                Else
                    txtCVKNHead.Text = ConvertFeet_PSI(txtCVKNHead.Text, True, True)
                    txtCVUNHead.Text = ConvertFeet_PSI(txtCVUNHead.Text, True, True)
                End If
            End If
        Else

            If gCVHeadMode = "PRESSURE" Then
                gCVHeadMode = "HEAD"
                If (gUnits = "METRIC") Then
                    txtCVKNHead.Text = ConvertMeters_Bar(txtCVKNHead.Text, False, True)
                    txtCVUNHead.Text = ConvertMeters_Bar(txtCVUNHead.Text, False, True)
                Else
                    txtCVKNHead.Text = ConvertFeet_PSI(txtCVKNHead.Text, False, True)
                    txtCVUNHead.Text = ConvertFeet_PSI(txtCVUNHead.Text, False, True)
                End If
            End If
        End If
        ' Runs on every change, including when the mode was already set and no values were
        ' converted.
        SetUnitLabels()
    End Sub

#End Region


    Private Sub frameUnits_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frameUnits.Enter

    End Sub

    ''' <summary>
    ''' The setters run only when the checkbox and gUseTemperateWater disagree, so a change that
    ''' already matches the stored state does nothing.
    ''' </summary>
    Private Sub ckboxCVTemperateWater_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckboxCVTemperateWater.CheckedChanged
        If ckboxCVTemperateWater.Checked And Not gUseTemperateWater Then
            SetTemperateWater()
        Else
            If Not ckboxCVTemperateWater.Checked And gUseTemperateWater Then
                SetViscousFluid()
            End If
        End If
    End Sub

End Class
