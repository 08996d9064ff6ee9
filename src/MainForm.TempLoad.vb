' Serves the form's temperature-load tab, which relates a fluid load, a flow rate and a low/high
' temperature pair and solves whichever one is unknown each time the user edits another. GotFocus
' handlers record which box is active and stop it from being solved. TextChanged handlers check
' the text and call RunTempLoadCalc, which picks the unknown, solves it, writes it back and fills
' the derived boxes. The focus, lock and solve flags are shared globals, so a box's GotFocus must
' run before its edits for the right unknown to be chosen. The Load handler sets default modes,
' fluid and pipe data, and makes load the first unknown.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblTempUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTempUnit.Click

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' ResetTempLoadFocus runs first so that only this box is marked as focused, and the box the
    ''' user is typing in is then never the one solved.
    ''' </summary>
    Private Sub txtTempIn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTLTempLow.GotFocus
        ResetTempLoadFocus()
        gTLTempInFocus = True
        gTLSolve4Templow = False
    End Sub

    Private Sub txtTempIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTLTempLow.TextChanged
        ' Recalculation runs only when the text passes the numeric check; otherwise the previous
        ' results stay on screen.
        If AdvancedNumericCheck(txtTLTempLow.Text, False, False) Then

            RunTempLoadCalc()

        End If

    End Sub

    Private Sub RunTempLoadCalc()
        Dim TempVal As Double

        lblTLWarnTemp.Text = ""

        ' A locked quantity is always solved, so the user can pin which value gets computed.
        If gTLLockTempHigh Then gTLSolve4TempHigh = True
        If gTLLockTempLow Then gTLSolve4Templow = True
        If gTLLockFlow Then gTLSolve4Flow = True
        If gTLLockLoad Then gTLSolve4Load = True

        ' With nothing locked or flagged, the unknown is the first quantity not in focus, in the
        ' order load, flow, low temp, high temp. For example, focus on the load box makes flow the
        ' unknown.
        If gTLSolve4Load = False And gTLSolve4Flow = False And gTLSolve4Templow = False And gTLSolve4TempHigh = False Then

            If gTLLoadFocus = False Then
                gTLSolve4Load = True
            ElseIf gTLFlowFocus = False Then
                gTLSolve4Flow = True
            ElseIf gTLTempInFocus = False Then
                gTLSolve4Templow = True
            Else
                gTLSolve4TempHigh = True
            End If
        End If

        ' The False argument marks the quantity being solved. When TestTLUnknowns returns True,
        ' the calculation stops here.
        If gTLSolve4Templow And TestTLUnknowns(False, True, True, True) Then GoTo ExitRunTempLoadCalc
        If gTLSolve4TempHigh And TestTLUnknowns(True, False, True, True) Then GoTo ExitRunTempLoadCalc
        If gTLSolve4Flow And TestTLUnknowns(True, True, True, False) Then GoTo ExitRunTempLoadCalc
        If gTLSolve4Load And TestTLUnknowns(True, True, False, True) Then GoTo ExitRunTempLoadCalc

        ' The temperature order is checked only when both temperatures are inputs, because their
        ' difference is the divisor when solving for flow.
        If Val(txtTLTempLow.Text) > Val(txtTLTempHigh.Text) And gTLSolve4Templow = False And gTLSolve4TempHigh = False Then
            If rbLanguageENG.Checked = True Then

                lblTLWarnTemp.Text = "High Temp must be > than low temp"
            Else
                lblTLWarnTemp.Text = "Alta temperatura debe ser mas alta que baja temperatura"
            End If
            HideTLResults()

            GoTo ExitRunTempLoadCalc
        ElseIf Val(txtTLTempLow.Text) = Val(txtTLTempHigh.Text) And gTLSolve4Templow = False And gTLSolve4TempHigh = False Then
            lblTLWarnTemp.Text = "High/low temp cannot be equal"
            HideTLResults()
            If gTLLockTempHigh = True Then txtTLTempLow.Text = ""
            If gTLLockTempLow = True Then

                txtTLTempHigh.Text = ""

            End If

            GoTo ExitRunTempLoadCalc

        End If

        Dim TempHighC, TempLowC, Load, LoadKw As Double

        ' Commas are stripped because Val stops at the first comma, so "1,200" would read as 1.
        TempLowC = Val(Replace(txtTLTempLow.Text, ",", ""))
        TempHighC = Val(Replace(txtTLTempHigh.Text, ",", ""))

        ' The midpoint is taken before any metric conversion, so it stays in the entered units.
        ' For example, 40 and 60 give 50.00.
        txtMinFluidTemperature.Text = Format((TempHighC - TempLowC) / 2 + TempLowC, "#0.00")
        ckboxCVTemperateWater.Checked = False

        gFlowRate = Val(Replace(txtTLFlow.Text, ",", ""))
        Load = Val(Replace(txtTLLoad.Text, ",", ""))

        ' Metric entries are converted here, so all the formulas below work in one unit set.
        If rbMetricUnits.Checked = True Then
            TempLowC = ConvertDegF_DegC(TempLowC, False, False)
            TempHighC = ConvertDegF_DegC(TempHighC, False, False)
            gFlowRate = ConvertGPM_CMH(gFlowRate, False, False)
            Load = ConvertMBH_KW(Load, False, False)

        End If

        If gTLSolve4Load = True Then
            ' The 60 turns per-minute flow into per-hour flow, and the /1000 gives thousands. For
            ' example, density 8.33, gravity 1, heat 1, a 10 degree difference and flow 100 give
            ' 499.8, shown as "500".
            Load = (gFluidDensity * gSpecificGravity * gSpecificHeat * 60 * (TempHighC - TempLowC)) * gFlowRate / 1000
            ' "    Load =  GALLONS/HR * Density * Specific Gravity * Specific Heat * (Temp High F - Temp Low F) / 1000"
            ' "    Load = CUBIC MTR/HR * Density * Specific Gravity * Specific Heat * (Temp High F - Temp Low F) / 1000"
            If rbMetricUnits.Checked = True Then
                LoadKw = ConvertMBH_KW(Load, True, False)
                txtTLLoad.Text = Format((LoadKw), "#,##0")
            Else
                txtTLLoad.Text = Format(Load, "#,##0")
            End If

        End If

        If gTLSolve4Flow = True Then

            ' This is the load formula solved for flow. With the example above, a load of 499.8
            ' gives back 100.
            gFlowRate = (Load * 1000) / (gFluidDensity * gSpecificGravity * gSpecificHeat * 60 * (TempHighC - TempLowC))
            ' "GALLONS/HR = Load (BTU/HR) / (Density * Specific Gravity * Specific Heat * (Temp High F - Temp Low F))"
            ' "CUBIC MTR/HR = Load (KW) / (Density * Specific Gravity * Specific Heat * (Temp High F - Temp Low F))"

            If rbMetricUnits.Checked = True Then

                txtTLFlow.Text = ConvertGPM_CMH(gFlowRate, True, True)
            Else
                txtTLFlow.Text = Format(gFlowRate, "#,##0.00")
            End If
        End If


        If gTLSolve4TempHigh = True Then

            ' The high temperature is the low one plus the rise that the load produces at the
            ' current flow. With the example values, the rise is 10.
            TempVal = TempLowC + (Load * 1000) / (gFluidDensity * gSpecificGravity * gSpecificHeat * 60 * gFlowRate)
            If rbMetricUnits.Checked = True Then

                txtTLTempHigh.Text = ConvertDegF_DegC(TempVal, True, True)
            Else
                txtTLTempHigh.Text = Format(TempVal, "#0.00")
            End If
        End If

        If gTLSolve4Templow = True Then

            ' This mirrors the high-temperature case and subtracts the rise from the high
            ' temperature.
            TempVal = TempHighC - (Load * 1000) / (gFluidDensity * gSpecificGravity * gSpecificHeat * 60 * gFlowRate)
            If rbMetricUnits.Checked = True Then

                txtTLTempLow.Text = ConvertDegF_DegC(TempVal, True, True)
            Else
                txtTLTempLow.Text = Format(TempVal, "#0.00")
            End If
        End If

        ' The box value is tested, but the figures come from Load, which is in thousands.
        ' Multiplying by 1000 gives per-hour units, and dividing by 12000 gives tons. For example,
        ' 499.8 gives 41.65 tons.
        If Val(txtTLLoad.Text) > 0 Then

            txtTLTon.Text = Format((Load * 1000 / 12000), "#0.00")
            txtTLBTUHR.Text = Format((Load * 1000), "#,##0")
            txtTLKw.Text = ConvertMBH_KW(Load, True, True)

            If Val(txtTLFlow.Text) > 0 Then

                ' The division uses the rounded ton text, not the exact value. For example, 100 /
                ' 41.65 gives 2.40.
                txtTLGPMTon.Text = Format((gFlowRate / Val(txtTLTon.Text)), "#0.00")
            Else
                txtTLGPMTon.Text = 0
            End If
        Else
            txtTLTon.Text = ""
            txtTLBTUHR.Text = ""
            txtTLGPMTon.Text = ""

        End If

        ' All the conversion boxes are driven from gFlowRate, in the units it holds after the
        ' metric conversion above.
        If Val(txtTLFlow.Text) >= 0 Then
            txtTLConGPM.Text = Format((gFlowRate), "#0.00")
            txtTLCFM.Text = ConvertGPM_CFM(gFlowRate, True, True)
            txtTLCMM.Text = ConvertGPM_CMM(gFlowRate, True, True)
            txtTLcmh.Text = ConvertGPM_CMH(gFlowRate, True, True)
            txtTLLiterHour.Text = ConvertGPM_LiterHR(gFlowRate, True, True)
            txtTLLiterMin.Text = ConvertGPM_LiterMin(gFlowRate, True, True)
            txtTLLiterSec.Text = ConvertGPM_LiterSec(gFlowRate, True, True)
        Else

            ClearTLConvFlowBoxes()
        End If

ExitRunTempLoadCalc:
    End Sub
    ''' <summary>
    ''' This matches the low-temperature handler: the high-temperature box becomes the focused one
    ''' and is not solved.
    ''' </summary>
    Private Sub txtTempOut_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTLTempHigh.GotFocus
        ResetTempLoadFocus()
        gTLTempOutFocus = True

        gTLSolve4TempHigh = False
    End Sub

    Private Sub txtTempOut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTLTempHigh.TextChanged
        If AdvancedNumericCheck(txtTLTempHigh.Text, False, False) Then
            RunTempLoadCalc()
        End If
    End Sub
    ''' <summary>
    ''' While the user is in the load box, load is not the solved quantity.
    ''' </summary>
    Private Sub txtLoad_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTLLoad.GotFocus
        ResetTempLoadFocus()
        gTLLoadFocus = True
        gTLSolve4Load = False

    End Sub

    Private Sub txtLoad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTLLoad.TextChanged

        If AdvancedNumericCheck(txtTLLoad.Text, False, True) Then
            RunTempLoadCalc()
        End If
    End Sub

    Private Sub txtTLTon_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTLTon.TextChanged

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' The fluid data loads before SetFluidBoxValues and SetTemperateWater use it. The pipe-size
    ''' list must hold at least five entries before its index is set to 4, or the assignment throws.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TabControl1.Width = 706
        LoadCSarray()
        gUnits = "ENGLISH"
        gCVHeadMode = "HEAD"
        gCSHeadMode = "HEAD"
        gCSHeadUnits = "FEET"

        GetPropGlycolData()
        GetEthlGlycolData()
        SetFluidBoxValues()
        SetTemperateWater()

        LoadASHRAEinfo()
        LoadPipeInfo()
        LoadPipeMaterial()
        LoadASHRAEValues()
        LoadComponentUnits()

        cboxPipeMaterial.SelectedIndex = 0
        cboxPipeSize.SelectedIndex = 4

        ' Load starts as the unknown until a focus or lock flag changes that.
        gTLSolve4Load = True
        gCVSolve4CV = True

        ResetCvUnknowns(0)

        gCSOpenStyleValveSelected = False
        gPipeTEL = 500
        gCSCorrection = 1
        picNPSHType.Image = picNPSH1.Image

        LoadValveInfo()

        LoadElevationBox()

        ' The major and minor version numbers are added to the caption, for example " V2.3".
        Me.Text = Me.Text & " V" & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString


    End Sub
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

End Class
