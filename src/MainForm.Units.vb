Option Explicit On
Option Strict Off

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Labels always follow the radio button, but values are converted only when gUnits still names
    ''' the other system, so a second call with no change in selection leaves every value as it is.
    ''' </summary>
    Sub SetUnits() 'This subroutine will update labels and scale all inputs based either on the METRIC or ENGLISH boolean
        If rbEnglishUnits.Checked = True Then 'Test English units state
            Me.lblFluidTempUnit.Text = "˚F"
            Me.lblFluidSHUnit.Text = "BTU/lb-˚F"
            Me.lblFluidVPUnit.Text = "PSIa"
            'GLOBAL INPUTS -----------------------------------------------------------------------
            If gUnits = "METRIC" Then
                gUpdating = True
                txtMinFluidTemperature.Text = ConvertDegF_DegC(txtMinFluidTemperature.Text, False, True)
                ' The specific heat is converted from the stored gSpecificHeat rather than from
                ' the textbox text, so the shown value is rebuilt from the global on each switch.
                txtFluidSpecificHeat.Text = Format(gSpecificHeat, "#0.00")
                txtFluidVP.Text = Format(gVaporPressure, "#0.0")
            End If
            '------------------------------------------------------------------------------------
            'TEMPERATURE LOAD UNITS
            If gUnits = "METRIC" Then
                ' With the second argument False each value is read as metric and returned as
                ' English, rounded to two decimals, e.g. 100 becomes "212.00".
                txtTLTempLow.Text = ConvertDegF_DegC(txtTLTempLow.Text, False, True)
                txtTLTempHigh.Text = ConvertDegF_DegC(txtTLTempHigh.Text, False, True)
                ' Each switch rounds to two decimals, so repeated switching can drift: 1 GPM
                ' becomes "0.23" m^3/h, and that returns as "1.01" GPM.
                txtTLFlow.Text = ConvertGPM_CMH(txtTLFlow.Text, False, True) 'Convert to GPM
                txtTLLoad.Text = ConvertMBH_KW(txtTLLoad.Text, False, True) 'Convert to MBH
            End If
            Me.lblTempUnit.Text = "˚F"
            Me.lblTempUnit2.Text = "˚F"
            Me.lblFlowUnit.Text = "GPM"
            Me.lblLoadUnit.Text = "MBH"
            '------------------------------------------------------------------------------------
            'CONTROL VALVE
            If gUnits = "METRIC" Then
                txtCVCv.Text = ConvertCv_Kv(txtCVCv.Text, False, True) 'Convert to Cv
                txtCVKNFlow.Text = ConvertGPM_CMH(txtCVKNFlow.Text, False, True)
                txtCVUNFlow.Text = ConvertGPM_CMH(txtCVUNFlow.Text, False, True)
                ' In HEAD mode these fields hold head in feet or meters, otherwise pressure in PSI
                ' or bar, so the mode must be read before picking the conversion.
                If gCVHeadMode = "HEAD" Then
                    txtCVKNHead.Text = ConvertFeet_Meters(txtCVKNHead.Text, False, True)
                    txtCVUNHead.Text = ConvertFeet_Meters(txtCVUNHead.Text, False, True)
                Else
                    txtCVKNHead.Text = ConvertPSI_Bar(txtCVKNHead.Text, False, True)
                    txtCVUNHead.Text = ConvertPSI_Bar(txtCVUNHead.Text, False, True)
                End If
            End If
            Me.lblCvKv.Text = IIf(rbLanguageENG.Checked = True, "Cv Value", "Valor de Cv")
            '------------------------------------------------------------------------------------
            'PIPE LOSS
            Me.lblKnownFlowUnit.Text = "GPM"
            '------------------------------------------------------------------------------------
            'UNKNOWN FLOW
            Me.lblUnKnownFlowUnit.Text = "GPM"
            '------------------------------------------------------------------------------------
            'PIPE SIZING
            Me.lblPipeFlowUnits.Text = "GPM"
            If gUnits = "METRIC" Then
                txtPipeFlow.Text = ConvertGPM_CMH(txtPipeFlow.Text, False, True)
                txtPipeLoss.Text = ConvertFeet_Meters(txtPipeLoss.Text, False, True)
                txtPipeLength.Text = ConvertFeet_Meters(txtPipeLength.Text, False, True)
            End If
            'ARE YOU THERE
            If gUnits = "METRIC" Then
                txtPDLength.Text = ConvertFeet_Meters(txtPDLength.Text, False, True)
                txtPDTotal.Text = ConvertFeet_Meters(txtPDTotal.Text, False, True)
                txtPDRun.Text = ConvertFeet_Meters(txtPDRun.Text, False, True) 'IS THIS NECESSARY?
                'CV CONVERSION
                If cboxPDUnits1.SelectedIndex = 1 Then
                    txtPDComp1.Text = ConvertCv_Kv(txtPDComp1.Text, False, True)
                End If
                If cboxPDUnits2.SelectedIndex = 1 Then
                    txtPDComp2.Text = ConvertCv_Kv(txtPDComp2.Text, False, True)
                End If
                If cboxPDUnits3.SelectedIndex = 1 Then
                    txtPDComp3.Text = ConvertCv_Kv(txtPDComp3.Text, False, True)
                End If
                If cboxPDUnits4.SelectedIndex = 1 Then
                    txtPDComp4.Text = ConvertCv_Kv(txtPDComp4.Text, False, True)
                End If
                'PSI CONVERSION
                If cboxPDUnits1.SelectedIndex = 2 Then
                    txtPDComp1.Text = ConvertPSI_Bar(txtPDComp1.Text, False, True)
                End If
                If cboxPDUnits2.SelectedIndex = 2 Then
                    txtPDComp2.Text = ConvertPSI_Bar(txtPDComp2.Text, False, True)
                End If
                If cboxPDUnits3.SelectedIndex = 2 Then
                    txtPDComp3.Text = ConvertPSI_Bar(txtPDComp3.Text, False, True)
                End If
                If cboxPDUnits4.SelectedIndex = 2 Then
                    txtPDComp4.Text = ConvertPSI_Bar(txtPDComp4.Text, False, True)
                End If
                'FEET CONVERSION
                If cboxPDUnits1.SelectedIndex = 3 Then
                    txtPDComp1.Text = ConvertFeet_Meters(txtPDComp1.Text, False, True)
                End If
                If cboxPDUnits2.SelectedIndex = 3 Then
                    txtPDComp2.Text = ConvertFeet_Meters(txtPDComp2.Text, False, True)
                End If
                If cboxPDUnits3.SelectedIndex = 3 Then
                    txtPDComp3.Text = ConvertFeet_Meters(txtPDComp3.Text, False, True)
                End If
                If cboxPDUnits4.SelectedIndex = 3 Then
                    txtPDComp4.Text = ConvertFeet_Meters(txtPDComp4.Text, False, True)
                End If
                'EQUIV LEN CONVERSION
                If cboxPDUnits1.SelectedIndex = 4 Then
                    txtPDComp1.Text = ConvertFeet_Meters(txtPDComp1.Text, False, True)
                End If
                If cboxPDUnits2.SelectedIndex = 4 Then
                    txtPDComp2.Text = ConvertFeet_Meters(txtPDComp2.Text, False, True)
                End If
                If cboxPDUnits3.SelectedIndex = 4 Then
                    txtPDComp3.Text = ConvertFeet_Meters(txtPDComp3.Text, False, True)
                End If
                If cboxPDUnits4.SelectedIndex = 4 Then
                    txtPDComp4.Text = ConvertFeet_Meters(txtPDComp4.Text, False, True)
                End If
            End If
            'CIRCULATOR SELECTION
            Me.lblCSFlowUnits.Text = "GPM"
            If gUnits = "METRIC" Then
                txtCSFlow.Text = ConvertGPM_CMH(txtCSFlow.Text, False, True) 'Convert to GPM
                ' Head mode and head units decide which conversion applies; pressure mode ignores
                ' gCSHeadUnits.
                If gCSHeadMode = "HEAD" Then
                    If gCSHeadUnits = "FEET" Then
                        txtCSHead.Text = ConvertFeet_Meters(txtCSHead.Text, False, True) 'Converts to Feet
                    Else
                        ' The order matters: the metric value in meters is first turned into feet,
                        ' and that text is then passed on to become inches.
                        txtCSHead.Text = ConvertFeet_Meters(txtCSHead.Text, False, True)
                        txtCSHead.Text = ConvertInches_Feet(txtCSHead.Text, False, True)  'Converts to inches
                    End If
                Else
                    txtCSHead.Text = ConvertPSI_Bar(txtCSHead.Text, False, True)
                End If
            End If
            'NPSH
            If gUnits = "METRIC" Then
                txtNPSHFriction.Text = ConvertFeet_Meters(txtNPSHFriction.Text, False, True)
                txtNPSHDimZ.Text = ConvertFeet_Meters(txtNPSHDimZ.Text, False, True)
                ' The NPSH answer is converted with its inputs so the shown result matches the new
                ' units.
                txtNPSHAnswer.Text = ConvertFeet_Meters(txtNPSHAnswer.Text, False, True)
                txtNPSHPointA.Text = ConvertPSI_Bar(txtNPSHPointA.Text, False, True)
            End If
            'SET SYSTEM-WIDE OPERATING UNITS BOOLEAN TO ENGLISH
            If gUnits = "METRIC" Then
                ' gUnits flips only after every block above has run, because each block tests
                ' gUnits; flipping it earlier would skip the remaining conversions.
                gUnits = "ENGLISH"
            End If
        Else 'Switches everything to METRIC

            Me.lblFluidTempUnit.Text = "˚C"
            Me.lblFluidSHUnit.Text = "kJ/kgK"
            Me.lblFluidVPUnit.Text = "BARa"
            'GLOBAL INPUTS -----------------------------------------------------------------------
            If gUnits = "ENGLISH" Then
                gUpdating = True
                ' True converts to Celsius, e.g. 212 becomes "100.00".
                txtMinFluidTemperature.Text = ConvertDegF_DegC(txtMinFluidTemperature.Text, True, True)
                txtFluidSpecificHeat.Text = ConvertBTUperLB_KGK(gSpecificHeat, True, True)
                txtFluidVP.Text = ConvertPSI_Bar(gVaporPressure, True, True)
            End If
            '------------------------------------------------------------------------------------



            'TEMPERATURE LOAD UNITS
            If gUnits = "ENGLISH" Then
                ' Same fields as the English branch, converted the other way; keep both branches
                ' in step when a field is added.
                txtTLTempLow.Text = ConvertDegF_DegC(txtTLTempLow.Text, True, True)
                txtTLTempHigh.Text = ConvertDegF_DegC(txtTLTempHigh.Text, True, True)
                txtTLFlow.Text = ConvertGPM_CMH(txtTLFlow.Text, True, True) 'Convert to CMH
                txtTLLoad.Text = ConvertMBH_KW(txtTLLoad.Text, True, True) 'Convert to KW
            End If
            Me.lblTempUnit.Text = "˚C"
            Me.lblTempUnit2.Text = "˚C"
            Me.lblFlowUnit.Text = "m^3/h"
            Me.lblLoadUnit.Text = "kW"
            '------------------------------------------------------------------------------------
            'CONTROL VALVE
            If gUnits = "ENGLISH" Then
                txtCVCv.Text = ConvertCv_Kv(txtCVCv.Text, True, True) 'Convert to Kv
                txtCVKNFlow.Text = ConvertGPM_CMH(txtCVKNFlow.Text, True, True)
                txtCVUNFlow.Text = ConvertGPM_CMH(txtCVUNFlow.Text, True, True)
                If gCVHeadMode = "HEAD" Then
                    txtCVKNHead.Text = ConvertFeet_Meters(txtCVKNHead.Text, True, True)
                    txtCVUNHead.Text = ConvertFeet_Meters(txtCVUNHead.Text, True, True)
                Else
                    txtCVKNHead.Text = ConvertPSI_Bar(txtCVKNHead.Text, True, True)
                    txtCVUNHead.Text = ConvertPSI_Bar(txtCVUNHead.Text, True, True)
                End If
            End If

            Me.lblCvKv.Text = IIf(rbLanguageENG.Checked = True, "Kv Value", "Valor de Kv")
            '------------------------------------------------------------------------------------
            'PIPE LOSS
            Me.lblKnownFlowUnit.Text = "m^3/h"
            '------------------------------------------------------------------------------------
            'UNKNOWN FLOW
            Me.lblUnKnownFlowUnit.Text = "m^3/h"
            '------------------------------------------------------------------------------------
            'PIPE SIZING
            Me.lblPipeFlowUnits.Text = "m^3/h"
            If gUnits = "ENGLISH" Then
                txtPipeFlow.Text = ConvertGPM_CMH(txtPipeFlow.Text, True, True)
                txtPipeLoss.Text = ConvertFeet_Meters(txtPipeLoss.Text, True, True)
                txtPipeLength.Text = ConvertFeet_Meters(txtPipeLength.Text, True, True)
            End If
            If gUnits = "ENGLISH" Then 'ARE YOU THERE?
                txtPDLength.Text = ConvertFeet_Meters(txtPDLength.Text, True, True)
                txtPDTotal.Text = ConvertFeet_Meters(txtPDTotal.Text, True, True)
                txtPDRun.Text = ConvertFeet_Meters(txtPDRun.Text, True, True) 'IS THIS NECESSARY?
                'CV CONVERSION
                If cboxPDUnits1.SelectedIndex = 1 Then
                    txtPDComp1.Text = ConvertCv_Kv(txtPDComp1.Text, True, True)
                End If
                If cboxPDUnits2.SelectedIndex = 1 Then
                    txtPDComp2.Text = ConvertCv_Kv(txtPDComp2.Text, True, True)
                End If
                If cboxPDUnits3.SelectedIndex = 1 Then
                    txtPDComp3.Text = ConvertCv_Kv(txtPDComp3.Text, True, True)
                End If
                If cboxPDUnits4.SelectedIndex = 1 Then
                    txtPDComp4.Text = ConvertCv_Kv(txtPDComp4.Text, True, True)
                End If
                'PSI CONVERSION
                If cboxPDUnits1.SelectedIndex = 2 Then
                    txtPDComp1.Text = ConvertPSI_Bar(txtPDComp1.Text, True, True)
                End If
                If cboxPDUnits2.SelectedIndex = 2 Then
                    txtPDComp2.Text = ConvertPSI_Bar(txtPDComp2.Text, True, True)
                End If
                If cboxPDUnits3.SelectedIndex = 2 Then
                    txtPDComp3.Text = ConvertPSI_Bar(txtPDComp3.Text, True, True)
                End If
                If cboxPDUnits4.SelectedIndex = 2 Then
                    txtPDComp4.Text = ConvertPSI_Bar(txtPDComp4.Text, True, True)
                End If
                'FEET CONVERSION
                If cboxPDUnits1.SelectedIndex = 3 Then
                    txtPDComp1.Text = ConvertFeet_Meters(txtPDComp1.Text, True, True)
                End If
                If cboxPDUnits2.SelectedIndex = 3 Then
                    txtPDComp2.Text = ConvertFeet_Meters(txtPDComp2.Text, True, True)
                End If
                If cboxPDUnits3.SelectedIndex = 3 Then
                    txtPDComp3.Text = ConvertFeet_Meters(txtPDComp3.Text, True, True)
                End If
                If cboxPDUnits4.SelectedIndex = 3 Then
                    txtPDComp4.Text = ConvertFeet_Meters(txtPDComp4.Text, True, True)
                End If
                'EQUIV LEN CONVERSION
                If cboxPDUnits1.SelectedIndex = 4 Then
                    txtPDComp1.Text = ConvertFeet_Meters(txtPDComp1.Text, True, True)
                End If
                If cboxPDUnits2.SelectedIndex = 4 Then
                    txtPDComp2.Text = ConvertFeet_Meters(txtPDComp2.Text, True, True)
                End If
                If cboxPDUnits3.SelectedIndex = 4 Then
                    txtPDComp3.Text = ConvertFeet_Meters(txtPDComp3.Text, True, True)
                End If
                If cboxPDUnits4.SelectedIndex = 4 Then
                    txtPDComp4.Text = ConvertFeet_Meters(txtPDComp4.Text, True, True)
                End If
            End If
            'CIRCULATOR SELECTION
            Me.lblCSFlowUnits.Text = "m^3/h"
            If gUnits = "ENGLISH" Then
                txtCSFlow.Text = ConvertGPM_CMH(txtCSFlow.Text, True, True) 'Convert to m^3/hr
                If gCSHeadMode = "HEAD" Then
                    If gCSHeadUnits = "FEET" Then
                        txtCSHead.Text = ConvertFeet_Meters(txtCSHead.Text, True, True) 'Converts to meters
                    Else
                        ' The order is the reverse of the English branch: inches become feet
                        ' first, and that result becomes meters.
                        txtCSHead.Text = ConvertInches_Feet(txtCSHead.Text, True, True) 'Converts to feet
                        txtCSHead.Text = ConvertFeet_Meters(txtCSHead.Text, True, True) 'converts to meters
                    End If
                Else
                    txtCSHead.Text = ConvertPSI_Bar(txtCSHead.Text, True, True)
                End If
            End If
            'NPSH
            If gUnits = "ENGLISH" Then
                txtNPSHFriction.Text = ConvertFeet_Meters(txtNPSHFriction.Text, True, True)
                txtNPSHDimZ.Text = ConvertFeet_Meters(txtNPSHDimZ.Text, True, True)
                txtNPSHAnswer.Text = ConvertFeet_Meters(txtNPSHAnswer.Text, True, True)
                txtNPSHPointA.Text = ConvertPSI_Bar(txtNPSHPointA.Text, True, True)
            End If
            'SET SYSTEM-WIDE OPERATING UNITS BOOLEAN TO METRIC
            If gUnits = "ENGLISH" Then
                ' Changed last for the same reason as the English branch: every block above
                ' depends on gUnits still reading ENGLISH.
                gUnits = "METRIC"
            End If
        End If

        ' These run after gUnits holds the new system, whichever branch was taken and whether or
        ' not any value was converted.
        SetUnitLabels()
        LoadComponentUnits()
        LoadPipeInfo()
        LoadElevationBox()
        ' Cleared only after the load calls, so those calls still run while gUpdating is True
        ' whenever a conversion took place.
        gUpdating = False

    End Sub

    Private Sub rbMETRICUnits_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMetricUnits.CheckedChanged
        'This event handle the Metric Units Radio Button and sets visibility of Circulator Selection Head Mode Units within the Top Left Corner.
        If rbMetricUnits.Checked = True Then
            ' Hidden in metric because the metric branch of SetUnits turns both feet and inches
            ' head into meters, so the choice has no effect there.
            groupCSUnits.Visible = False
        Else
            groupCSUnits.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Returns an untyped Object: a String when formatted or on bad input, a number otherwise.
    ''' Arithmetic on the Object argument relies on Option Strict Off.
    ''' </summary>
    Function ConvertDegF_DegC(ByVal ConvertedValue As Object, ByVal ConvertTo As Object, _
    ByVal FormatReturn As Object)
        'ConvertedValue is the value to be converted
        'ConvertTo is the unit to convert to Convert to DegC then =True; Convert to DegF then =False
        'FormatReturn: Formats Return Value then =True; Does not format Return Value then =False
        'Returns the converted Value with the specified format or as a whole number when specified formats

        If IsNumeric(ConvertedValue) = False Then
            ' Non-numeric text, including an empty box, comes back as "", so a blank input stays
            ' blank instead of raising an error.
            ConvertDegF_DegC = ""       'Safety for invalid input

        Else
            If ConvertTo Then   'Converts from DegF to DegC
                ' Example: 212 gives 5/9 * 180 = 100.
                ConvertDegF_DegC = 5 / 9 * (ConvertedValue - 32)
            Else
                ' Example: 100 gives 9/5 * 100 + 32 = 212.
                ConvertDegF_DegC = 9 / 5 * ConvertedValue + 32 'Converts from DegC to DegF
            End If

            If FormatReturn Then
                ' "#0.00" always gives two decimals and no thousands separator, e.g. 37.777…
                ' becomes "37.78".
                ConvertDegF_DegC = Format(ConvertDegF_DegC, "#0.00") 'Format the return value for a maximum of two decimal places
            End If
        End If


    End Function
    Function ConvertGPM_CMH(ByVal ConvertedValue As Object, ByVal ConvertTo As Object, _
    ByVal FormatReturn As Object)
        'ConvertedValue is the value to be converted
        'ConvertTo is the unit to convert to Convert to CMH then =True; Convert to GPM then =False
        'FormatReturn: Formats Return Value then =True; Does not format Return Value then =False
        'Returns the converted Value with the specified format or as a whole number when specified formats
        'No safety against ConverTo inputs other than True or False

        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ' Example: 100 GPM * 0.227 = 22.7 m^3/h.
                ConvertGPM_CMH = ConvertedValue * 0.227     'Conversion factor from GPM to CMH
            Else
                ConvertGPM_CMH = ConvertedValue / 0.227     'Conversion factor from CMH to GPM
            End If

            If FormatReturn Then
                ' "#,##0.00" adds group separators, e.g. 10,000 GPM gives "2,270.00".
                ConvertGPM_CMH = Format(ConvertGPM_CMH, "#,##0.00")
            End If

        Else
            ConvertGPM_CMH = ""     'Safety for invalid input

        End If
    End Function

    Function ConvertMBH_KW(ByVal ConvertedValue As Object, ByVal ConvertTo As Object, _
    ByVal FormatReturn As Object)
        'ConvertedValue is the value to be converted
        'ConvertTo is the unit to convert to Convert to KW then =True; Convert to MBH then =False
        'FormatReturn: Formats Return Value then =True; Does not format Return Value then =False
        'Returns the converted Value with the specified format or as a whole number when specified formats
        'No safety against ConverTo inputs other than True or False

        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ' Example: 100 MBH * 0.293071070172 ≈ 29.31 kW.
                ConvertMBH_KW = ConvertedValue * 0.293071070172          'MBH to KW Conversion
            Else
                ConvertMBH_KW = ConvertedValue / 0.293071070172          'KW to MBH Conversion
            End If
            If FormatReturn Then
                ' This format has no decimals, so 29.31 is shown as "29"; small loads lose their
                ' fraction.
                ConvertMBH_KW = Format(ConvertMBH_KW, "#,##0")
            End If
        Else
            ConvertMBH_KW = ""       'Safety for invalid input
        End If

    End Function

    Function ConvertGPM_CFM(ByVal ConvertedValue As Object, ByVal ConvertTo As Object, _
    ByVal FormatReturn As Object)
        'ConvertedValue is the value to be converted
        'ConvertTo is the unit to convert to Convert to CFM then =True; Convert to GPM then =False
        'FormatReturn: Formats Return Value then =True; Does not format Return Value then =False
        'Returns the converted Value with the specified format or as a whole number when specified formats
        'No safety against ConverTo inputs other than True or False

        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ' Example: 100 GPM * 0.1337 = 13.37 CFM.
                ConvertGPM_CFM = ConvertedValue * 0.1337       'GPM to CFM Conversion
            Else
                ConvertGPM_CFM = ConvertedValue / 0.1337        'CFM to GPM Conversion
            End If
            If FormatReturn Then
                ConvertGPM_CFM = Format(ConvertGPM_CFM, "#,##0.00")
            End If
        Else
            ConvertGPM_CFM = ""       'Safety for invalid input
        End If

    End Function
    Sub ResetTempLoadSolveFlags() 'This subroutine is used to reset the solve flags in the temperature load property, once solved. The flags cause that tag in the temp load property to solve to prevent the calculations from
        'costantly calculating. The subroutine will SET (true) to unSET (false) tags that are currently SET.
        gTLSolve4Templow = False
        gTLSolve4TempHigh = False
        gTLSolve4Flow = False
        gTLSolve4Load = False
    End Sub

    Sub ResetTempLoadFocus() 'This subroutine is used to reset the focus flags in the temperature load property, once calculations are completed the focus for all variables should be reset to FALSE, and this subroutine cycles through and
        'sets any focus variables to TRUE to FALSE.  Cycling from True to False is not desirable because the the variables highlighted within the GUI do not change as each variable is accessed through the TextLeave boxes. However, the
        'process will also unhighlight if the focus is set to true, when the textleave is called by the GUI process as shown in the RETURN EVENTS for  the temperature load property.  The ENTER events for the Temperature Load Property
        'explicitly call the focus flags and not using a textleave.
        gTLFlowFocus = False
        gTLLoadFocus = False
        gTLTempInFocus = False
        gTLTempOutFocus = False
    End Sub
    Function ConvertCv_Kv(ByVal ConvertedValue As Object, ByVal ConvertTo As Object, _
    ByVal FormatReturn As Object)
        'ConvertedValue is the value to be converted
        'ConvertTo is the Cv to KV Conversion then =True; KV to Cv Conversion then =False
        'FormatReturn: Formats Return Value then =True; Does not format Return Value then =False
        'Returns the converted Value with the specified format or as a whole number when specified formats
        'No safety against ConverTo inputs other than True or False

        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ' Example: 10 Cv / 1.156 = 8.65 Kv; multiplying 8.65 by 1.156 gives back 10.
                ConvertCv_Kv = ConvertedValue / 1.156
            Else
                ConvertCv_Kv = ConvertedValue * 1.156
            End If
            If FormatReturn Then
                ' Same "#0.00" pattern as the temperature conversion: two decimals and no group
                ' separator.
                ConvertCv_Kv = Format(ConvertCv_Kv, "#0.00")
            End If
        Else
            ConvertCv_Kv = ""     'Safety for invalid input
        End If

    End Function

    Private Sub lblFlowUnit_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblKnownFlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKnownFlow.Click

    End Sub

    Function ConvertGPM_LiterMin(ByVal ConvertedValue As Object, ByVal ConvertTo As Object, _
ByVal FormatReturn As Object) 'This takes the value up for conversion and returns the answer either as a whole number or rounded to two
        'decimal places depending on the user's selection. If "convert to" is TRUE the value is converted from GPM to liters per minute, if
        'it is FALSE it is converted from liters per minute to GPM
        'The format return control whether the value is displayed as a whole number or with two decimal places.

        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ' Example: 10 GPM * 3.785 = 37.85 liters per minute.
                ConvertGPM_LiterMin = ConvertedValue * 3.785         'Convert gallons to Liters
            Else
                ConvertGPM_LiterMin = ConvertedValue / 3.785         'Convert Liters to gallons
            End If

            If FormatReturn Then
                ConvertGPM_LiterMin = Format(ConvertGPM_LiterMin, "#,##0.00")
            End If

        Else
            ConvertGPM_LiterMin = ""       'Safety for invalid input
        End If


    End Function
    Function ConvertGPM_LiterHR(ByVal ConvertedValue As Object, ByVal ConvertTo As Object, _
    ByVal FormatReturn As Object) 'This takes the value up for conversion and returns the answer either as a whole number or rounded to two
        'decimal places depending on the user's selection. If "convert to" is TRUE the value is converted from GPM to liters per hour, if
        'it is FALSE it is converted from liters per hour to GPM
        'The format return control whether the value is displayed as a whole number or with two decimal places.

        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ' Example: 1 GPM * 227.1 = 227.1 liters per hour.
                ConvertGPM_LiterHR = ConvertedValue * 227.1     'Conversion factor from GPM to liters per hour
            Else
                ConvertGPM_LiterHR = ConvertedValue / 227.1     'Conversion factor from liters per hour to GPM
            End If

            If FormatReturn Then
                ' Formatted output is a String with group separators, e.g. 100 GPM gives
                ' "22,710.00".
                ConvertGPM_LiterHR = Format(ConvertGPM_LiterHR, "#,##0.00")
            End If

        Else
            ConvertGPM_LiterHR = ""     'Safety for invalid input

        End If


    End Function
End Class
