Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

	Public Sub RunPDCalc()

		If gUpdating Then Exit Sub

		' A nonzero lock value forces that quantity to be solved. These flags are Doubles, so True
		' is stored as -1 and any nonzero value counts as set.
		If gPDLockLength <> 0 Then gPDSolve4Length = True
		If gPDLockLoss <> 0 Then gPDSolve4Loss = True
		If gPDLockTotal <> 0 Then gPDSolve4Total = True

		' With no lock, total drop is solved unless its box has focus, then friction loss,
		' otherwise length. A focus flag holding True (-1) skips that choice.
		If Not gPDSolve4Length And Not gPDSolve4Loss And Not gPDSolve4Total Then 'If two are TRUE then the third is FALSE
			If Not gPDTotalFocus Then 'Length has just been typed, but solving for something else
				gPDSolve4Total = True
			ElseIf Not gPDLossFocus Then 'Length has just been typed, but solving for something else	
				gPDSolve4Loss = True
			Else
				gPDSolve4Length = True
			End If
		End If

		' Both inputs of the chosen formula must be filled in. A blank box would read as 0 and
		' overwrite the result with a bogus value.
		If gPDSolve4Length And (txtPDLoss.Text = "" Or txtPDTotal.Text = "") Then Exit Sub
		If gPDSolve4Loss And (txtPDLength.Text = "" Or txtPDTotal.Text = "") Then Exit Sub
		If gPDSolve4Total And (txtPDLength.Text = "" Or txtPDLoss.Text = "") Then Exit Sub

		' Val stops at the first comma, so "1,250" would read as 1; removing thousands separators
		' first makes it read 1250.
		gPipeTEL = Val(Replace(txtPDLength.Text, ",", ""))
		gFriction = Val(Replace(txtPDLoss.Text, ",", ""))
		gTotalDrop = Val(Replace(txtPDTotal.Text, ",", ""))

		' Friction is per 100 of the same length unit, so ft/100ft and m/100m are the same number.
		' Only length and total drop need converting.
		If rbMetricUnits.Checked Then
			'Convert all imperial numbers into metric
			gPipeTEL = ConvertFeet_Meters(gPipeTEL, False, False) 'Convert to metric for calcs
			gTotalDrop = ConvertFeet_Meters(gTotalDrop, False, False)
		End If

		If gPDSolve4Total Then

			'Friction loss * pipe length = total pressure drop [ft/100ft] * [ft] = [ft]

			gTotalDrop = gFriction / 100 * gPipeTEL 'In metric world; this is [m]

			If rbMetricUnits.Checked Then
				txtPDTotal.Text = ConvertFeet_Meters(gTotalDrop, True, True)
			Else
				txtPDTotal.Text = Format(gTotalDrop, "#,##0.00")
			End If
		End If

		If gPDSolve4Loss Then

			'Total pressure drop / pipe length * 100 = friction loss [ft] / [ft] * 100 = [ft/100ft]

			gFriction = gTotalDrop / gPipeTEL * 100 'In metric world; this is [m/100m]

			txtPDLoss.Text = Format(gFriction, "#,##0.00")

		End If

		If gPDSolve4Length Then

			'Total pressure drop / pipe friction loss = pipe length [ft] / [ft/100ft] = [ft]

			gPipeTEL = gTotalDrop / (gFriction / 100) 'In metric world; this is [m]

			If rbMetricUnits.Checked Then
				txtPDLength.Text = ConvertFeet_Meters(gPipeTEL, True, True)
			Else
				txtPDLength.Text = Format(gPipeTEL, "#,##0.00")
			End If

		End If

		'Update the conversions directly below the PD inputs
		If Val(txtPDLength.Text) > 0 Then
			txtPDConvTELFeet.Text = Format(gPipeTEL, "#,##0.00")
			txtPDConvTELMeters.Text = ConvertFeet_Meters(gPipeTEL, True, True)
		Else
			txtPDConvTELFeet.Text = ""
			txtPDConvTELMeters.Text = ""
		End If

		If Val(txtPDTotal.Text) > 0 Then
			txtPDConvTOTFeet.Text = Format(gTotalDrop, "#,##0.00")
			txtPDConvTOTPSI.Text = ConvertFeet_PSI(gTotalDrop, True, True)
			txtPDConvTOTMeters.Text = ConvertFeet_Meters(gTotalDrop, True, True)
			txtPDConvTOTBars.Text = ConvertPSI_Bar(ConvertFeet_PSI(gTotalDrop, True, False), True, True)
			txtPDConvTOTkPa.Text = ConvertPSI_kPa(ConvertFeet_PSI(gTotalDrop, True, False), True, True)
		Else
			txtPDConvTOTFeet.Text = ""
			txtPDConvTOTPSI.Text = ""
			txtPDConvTOTMeters.Text = ""
			txtPDConvTOTBars.Text = ""
			txtPDConvTOTkPa.Text = ""
		End If

	End Sub

	Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click
	End Sub

	Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter

		txtPDPipeSize.Text = cboxPipeSize.Text

		' Val reads only the leading number, so "1-1/2" gives 1 and hides the butterfly fields,
		' while "2-1/2" gives 2 and shows them.
		If Val(txtPDPipeSize.Text) < 2 Then
			'Hide the butterfly valve quantity feature
			txtPDButterflyQty.Visible = False
			lblPDButterfly.Visible = False
			lblPDQtyButterfly.Visible = False
		Else
			txtPDButterflyQty.Visible = True
			lblPDButterfly.Visible = True
			lblPDQtyButterfly.Visible = True
		End If

		' Only the exact uppercase "METRIC" selects metric display. Any other value falls through
		' to imperial.
		If gUnits = "METRIC" Then
			txtPDLoss.Text = Format(gFriction, "#0.00")
			txtPDLength.Text = ConvertFeet_Meters(gPipeTEL, True, True)
			txtPDFlow.Text = ConvertGPM_CMH(gFlowRate, True, True)
		Else
			txtPDLoss.Text = Format(gFriction, "#0.00")
			txtPDLength.Text = Format(gPipeTEL, "#0.00")
			txtPDFlow.Text = Format(gFlowRate, "#0.00")
		End If

		LoadPDIncreaser()
		LoadPDReducer()
		LoadPDPumpTDV()
		LoadPDPumpSD()

		If checkLenTELHelp.Checked Then
			'Hack to get correct form width... need to make Form Width exactly 838
			'if checkLenTELHelp.checked is true, else set to 706
			TabControl1.Width = 838
		Else
			TabControl1.Width = 706
		End If

	End Sub


	Private Sub lblPDTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPDTotal.Click
	End Sub

	Private Sub txtCSInstructions_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSInstructions.TextChanged
	End Sub

	Private Sub rbCSGaugeMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCSGaugeMode.CheckedChanged
		SetModeInstructions()
	End Sub

	Public Sub SetModeInstructions()

		'Set instructions for Gauge or Set modes
		If rbCSGaugeMode.Checked Then
			If rbLanguageTALDEVAN.Checked Then
				txtCSInstructions.Text = vbCrLf & "1. Ingrese el punto de ajuste de la válvula instalada." & vbCrLf & "2. Ingrese presión manometrica y flujo."
			Else
				txtCSInstructions.Text = vbCrLf & "1. Enter degree setting for installed valve." & vbCrLf & "2. Enter gauge head reading to find flow."
			End If
			' This branch never hides the text. Only the set-mode branch below hides it.
			If gCSOpenStyleValveSelected Then
				'Show the text "PSI @ lowest flow"
				txtCSMinHeadInstructions.Visible = True
			End If

			txtCSFlow.Enabled = False
			txtCSUserSetting.Enabled = True
			txtCSUserSetting.BackColor = Color.FromName("Window")
		Else
			If rbLanguageTALDEVAN.Checked Then
				txtCSInstructions.Text = vbCrLf & "1. Ingrese pérdidas por carga y flujo requerido." & vbCrLf & "2.  Lea el valor."
			Else
				txtCSInstructions.Text = vbCrLf & "1. Enter required head loss and flow." & vbCrLf & "2. Read setting."
			End If

			txtCSMinHeadInstructions.Visible = False
			txtCSFlow.Enabled = True
			txtCSUserSetting.Enabled = False
			txtCSUserSetting.BackColor = Color.FromName("InactiveCaptionText")
		End If

	End Sub

	Public Sub LoadValveInfo()

		'Clear existing combobox data
		cboxValveSize.Items.Clear()
	
		' If no type button is checked, the indices from the last call are kept.
		If rbCSTypeCS.Checked Then
			gCSIndex1 = 1
			gCSIndex2 = 15
		End If

		If rbCSTypeTDV.Checked Then
			gCSIndex1 = 16
			gCSIndex2 = 33
		End If

		If rbCSTypeTDV_B.Checked Then
			gCSIndex1 = 34
			gCSIndex2 = 42
		End If

		' gCSIndex1 stays 0 until a valve type has been chosen once, so nothing is listed before
		' then.
		If gCSIndex1 = 0 Then
			Exit Sub
		End If
		' An empty first entry means the size table has not been filled, so the list is left
		' empty.
		If gCSSize(1) = "" Then
			Exit Sub
		End If

		' Each type uses its own slice of gCSSize: 1-15 (15 sizes), 16-33 (18) and 34-42 (9).
		' Element 0 is never listed.
		For J As Integer = gCSIndex1 To gCSIndex2
			cboxValveSize.Items.Add(gCSSize(J))
		Next

		' Every range holds at least one entry, so index 0 always exists here.
		cboxValveSize.SelectedIndex = 0

	End Sub

	Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click
	End Sub

End Class
