' Switches the main form's visible text between English and Spanish, and reruns unit setup when
' the English-units radio button changes. SetLanguage first calls a fixed series of loader and
' setup helpers. Then, depending on whether rbLanguageENG or rbLanguageTALDEVAN is checked, it
' overwrites the captions of frames, labels, radio buttons, check boxes, instruction text boxes
' and tab pages. Some captions are not plain translations: they read rbMetricUnits, rbEnglishUnits
' and the gCSOpenStyleValveSelected flag, so they match that state only as it was when SetLanguage
' last ran. The two CheckedChanged handlers are the entry points wired up in this file.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripContainer1_TopToolStripPanel_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both when this button becomes checked and when it becomes
    ''' unchecked, so moving the selection into or out of English reruns the whole SetLanguage pass.
    ''' SetLanguage reads the Checked states itself rather than the sender to decide which text to
    ''' apply.
    ''' </summary>
    Private Sub rbLanguageENG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbLanguageENG.CheckedChanged
        SetLanguage()
    End Sub

    ''' <summary>
    ''' The helper calls run unconditionally and before any caption is written, so they execute even
    ''' when neither language button is checked. In that case neither the If nor the ElseIf matches,
    ''' and every caption keeps the text it had before.
    ''' </summary>
    Public Sub SetLanguage()
        ' These helpers always run in this fixed order on every call. Any helper that depends on
        ' another's result relies on this sequence, so check what each one reads and writes before
        ' reordering them.
        SetFluidBoxValues()
        LoadPipeMaterial()
        LoadPipeNotes()
        SetUnitLabels()
        SetModeInstructions()
        LoadComponentUnits()

        'Set Elevation Units
        LoadElevationBox()

        'Load Interface elements based on Language selection
        If rbLanguageENG.Checked = True Then
            'Load text based on Language
            'Units Frame
            frameUnits.Text = "Units of Measurement"
            rbEnglishUnits.Text = "ENGLISH"
            rbMetricUnits.Text = "METRIC"
            'Language Frame
            lblLanguageFrame.Text = "Language"
            'Temp Frame
            groupTemperature.Text = "Fluid Properties"
            ckboxCVTemperateWater.Text = "Use Temperate Water"
            lblFluidPercentage.Text = "Fluid Concentration"
            lblViscosity.Text = "Viscosity"
            lblSpecificGravity.Text = "Specific Gravity"
            lblFluidSpecificHeat.Text = "Specific Heat"
            lblMinFluidTemp.Text = "Fluid Temperature"
            ' Only the text of the out-of-range label is set here; its visibility is not changed,
            ' so the caption is updated even while the label is hidden.
            lblOutofRange.Text = "OUT OF RANGE"
            lblVaporPressure.Text = "Vapor Pressure"
            'Temp Load Tab
            lblTLFlowRate.Text = "Flow"
            lblTLTempLoadRelationship.Text = "Temperature/Load Relationship"
            ' Tab pages are addressed by position, so this caption goes to whichever page sits at
            ' index 0. Moving tabs in the designer changes which page is renamed, and an index
            ' past the last page throws ArgumentOutOfRangeException. This method does not rename
            ' the page at index 1.
            TabControl1.TabPages(0).Text = "Temp/Load"
            lblTLTempIn.Text = "Temperature (low)"
            lblTLTempOut.Text = "Temperature (high)"
            lblTLLoad.Text = "Load"
            txtTLMBHEWarning.Text = "MBH indicates 1,000 BTU's Per Hour in this application which is typical for the HVAC industry.   MBH is sometimes defined as 1 million BTU's/HR so be watchful."
            'Flow Pressure Drop Tab
            lblCvTitle.Text = "Pressure Drop/System Curve/Cv"
            lblKnownFlow.Text = "Known Flow"
            lblUnKnownFlow.Text = "Unknown Flow"
            lblKnownHead.Text = "Known Head"
            lblUnKnownHead.Text = "Unknown Head"
            rbPressure.Text = "Pressure"
            rbShowHead.Text = "Head"
            'Cv/Kv 
            lblCvEngInstructions.Visible = True
            lblCvTALDEVANInstructions.Visible = False
                ' The Cv/Kv caption follows the metric radio button at the moment SetLanguage
                ' runs. With rbMetricUnits checked the label reads Kv Value; otherwise it reads Cv
                ' Value. A later unit change does not relabel it unless SetLanguage runs again.
                If rbMetricUnits.Checked = True Then
                    lblCvKv.Text = "Kv Value"
                Else
                    lblCvKv.Text = "Cv Value"
                End If

            'Pipe Size Tab
            TabControl1.TabPages(2).Text = "Flow/Pressure Drop"
            lblPipeTitle.Text = "Flow/Pressure Drop Relationship"
            lblPipeSize.Text = "Pipe Size"
            lblPipeMaterial.Text = "Pipe Material"
            lblPipeFlow.Text = "Flow Rate"
            lblPipeVelocity.Text = "Velocity"
            lblPipeFrictionLoss.Text = "Friction Loss"
            lblPipeReynoldsNumber.Text = "Reynolds Number"
            lblPipeRelativeRoughness.Text = "Relative Roughness ε/D"
            lblPipeFlowType.Text = "Flow Type"
            lblPipeFrictionFactor.Text = "Friction Factor"
            'Operation / Cost Frames
            framePipeASHRAE.Text = "ASHRAE Information"
            ' The leading vbCrLf puts an empty line above the guidance sentence inside the text
            ' box.
            txtPipeInstr.Text = vbCrLf & "The general range of pipe friction loss used for the design of hydronic systems is between 1 and 4 ft of loss per 100 ft of pipe according to the ASHRAE Fundamentals Handbook."
            lblPipeOperRange.Text = "Operation Range"
            lblPipeHoursYear.Text = "Hours/Year"
            rbPipeVarVolume.Text = "Variable Flow Operation"
            rbPipeOtherOperation.Text = "Other Operation"
            lblPipeASHRAEInfo.Text = "ASHRAE 90.1-2010 Max Rate for Pipe Size Selected"
            framePipeCost.Text = "Annual Energy Cost"
            lblPipeCostKW.Text = "Cost/Kw Hour"
            lblPipeTEL.Text = "Pipe Length (T.E.L.)"
            lblPipePumpEff.Text = "Est. Pump/Driver Eff"
            lblPipeCostHours.Text = "Hours of Operaion/Year"
            lblPipeCostQualifier.Text = "*Pump/Driver cost at 100% load"
            lblPipeAnnualCost.Text = "Annual Energy Cost*"

            ' Pressure Drop tab
                txtPDInstr1.Text = "*If available, friction is carried from Flow/Pressure Drop Scale"
                txtPDSizeInstr.Text = "**Line Size/Flow from Flow/Pressure Drop Scale"
                ' The double asterisk on this caption points to the footnote in txtPDSizeInstr
                ' just above, so reword the two together.
                lblPDpipeSize.Text = "Pipe Size**"
                lblPDFlow.Text = "Flow Rate"

            ' Length/Pressure Drop Tab
            TabControl1.TabPages(3).Text = "Length/Pressure Drop"
            lblLenTitle.Text = "Length/Pressure Drop"
            lblPDLength.Text = "Pipe Length (T.E.L.)"
            lblPDLoss.Text = "Friction Loss"
            lblPDTotal.Text = "Total Head Loss"
            groupPDTEL.Text = "Pipe Length"
            groupPDTotal.Text = "Total Head Loss"
            checkLenTELHelp.Text = "Help with Total Equivalent Length (T.E.L.)**"
            lblPDRegElbow.Text = "Regular 90° Elbow"
            lblPDLong90.Text = "Long Radius 90° Elbow"
            lblPDTeeLine.Text = "Tee - Line Flow"
            lblPDTeeBranch.Text = "Tee - Branch Flow"
            lblPDReturn.Text = "Return 180° Elbow"
            lblPDGlobe.Text = "Globe Valve"
            lblPDGate.Text = "Gate Valve"
            lblPDBall.Text = "Ball Valve"
            lblPDAngle.Text = "Angle Valve"
            lblPDSwing.Text = "Swing Check Valve"
            lblPDButterfly.Text = "Butterfly Valve"

            ' Component Selector Tab
            groupCSMode.Text = "Calculator Mode"
            rbCSGaugeMode.Text = "Gauge"
            rbCSPreSetMode.Text = "Pre-Set"
            lblCSValveSize.Text = "Valve Size/Type"
            ' IIf evaluates both arguments and returns Object, and the chosen string is converted
            ' when it is assigned to Text. This test reads rbEnglishUnits: with English checked
            ' the caption is Cv Value, and in every other case it is Kv Value.
            lblCSCvValue.Text = IIf(rbEnglishUnits.Checked = True, "Cv Value", "Kv Value")
            lblCSFlowRate.Text = "Flow Rate"
            lblCSHeadLoss.Text = "Head Loss"
            rbCSHeadFeet.Text = "Feet"
            rbCSHeadInches.Text = "Inches W.C."
            lblCSConvInches.Text = "Inches W.C."
            rbCSPressure.Text = "Pressure"
            rbCSHead.Text = "Head"
            txtCSMinHeadInstructions.Text = "Minimum 3 Feet of P.D. required for accurate reading"
            ' gCSOpenStyleValveSelected is read once, here. True gives % Open and False gives
            ' Setting. If the flag changes after this call, the caption stays as it was until
            ' SetLanguage runs again.
            lblCSetting.Text = IIf(gCSOpenStyleValveSelected = True, "% Open", "Setting")

            'NPSH Values
            lblNPSHLoss.Text = "Pipe Friction Loss*"
            ' The NPSH captions are independent property writes, so their order within a branch
            ' has no effect on the result.
            lblNPSHElevation.Text = "Location Elevation"
            lblNSPHAnswer.Text = "NPSH Available to Pump"
            'NPSH System Type Radio Buttons
            rbNPSHOpenAbove.Text = "Open System - Inlet above pump"
            rbNPSHOpenBelow.Text = "Open System - Inlet below pump"
            rbNPSHClosedNear.Text = "Closed System - Tank below pump"
            rbNPSHClosedTop.Text = "Closed System - Tank above pump"
            lblNPSHHeight.Text = "Height of Dim Z"
            groupNPSHType.Text = "System Type"
            groupNPSH.Text = "NPSHa Calculator"
            checkNPSHVelHead.Text = "Include Velocity Head**"
            lblNPSHPointA.Text = "Pressure at point A"
            ' The single and double asterisks on lblNPSHLoss and checkNPSHVelHead point to these
            ' two footnote text boxes, txtNPSHInstr1 and txtNPSHInstr2.
            txtNPSHInstr1.Text = "*Suction Piping Friction Loss from Point A to B. Brought over from PD scale."
            txtNPSHInstr2.Text = "**Do not include velocity head for system design.  Program uses pipe size & flow from PD scale to calculate velocity."
            lblNSPHVPInstruct.Text = "Water Vapor Pressure at the design temperature  is being used.  Since glycol solutions have a lower vapor pressure than water, the actual NPSHa will be slightly higher."
        ElseIf rbLanguageTALDEVAN.Checked = True Then

            'Units Frame
            frameUnits.Text = "Unidades de Medida"
            ' The Spanish branch sets the same controls as the English branch, caption by caption.
            ' A control written in only one branch keeps the previous language's text after a
            ' switch, so add matching lines to both branches when adding a caption.
            rbEnglishUnits.Text = "Inglesas"
            rbMetricUnits.Text = "Métricas"
            'Language Frame
            lblLanguageFrame.Text = "Lengua"
            'Temp Frame
            groupTemperature.Text = "Propiedades del fluido"
            ckboxCVTemperateWater.Text = "El uso de agua templada"
            lblFluidPercentage.Text = "Concentración fluido"
            lblViscosity.Text = "Viscosidad"
            lblSpecificGravity.Text = "Gravedad Específica"
            lblFluidSpecificHeat.Text = "Calor Específica"
            lblMinFluidTemp.Text = "Temperatura fluído"
            lblOutofRange.Text = "FUERA DE RANGO"
            lblVaporPressure.Text = "Presion de vapor"
            'Temp Load Tab
            lblTLFlowRate.Text = "Flujo"
            lblTLTempLoadRelationship.Text = "Relación Temperatura/Carga"
            TabControl1.TabPages(0).Text = "Temp/Carga"
            lblTLTempIn.Text = "Temperatura (baja)"
            lblTLTempOut.Text = "Temperatura (alta)"
            lblTLLoad.Text = "Carga"
            txtTLMBHEWarning.Text = "MBH indica 1,000 BTU por hora en esta aplicación, la cual es típica en la industria de HVAC. Algunas veces MBH es definido como 1 millón de BTU/Hr, hay que tener cuidado."
            'Flow Pressure Drop Tab
            lblCvTitle.Text = "Caida de presion/Curva del sistema/Cv"
            lblKnownFlow.Text = "Flujo conocido"
            lblUnKnownFlow.Text = "Flujo desconocido"
            lblKnownHead.Text = "Caraga conocida"
            lblUnKnownHead.Text = "Carga desconocida"
            rbPressure.Text = "Presión"
            rbShowHead.Text = "Caraga"
            'cv
            lblCvEngInstructions.Visible = False
            ' The visibility pair from the English branch is swapped here, which leaves only the
            ' Spanish Cv instructions showing.
            lblCvTALDEVANInstructions.Visible = True
                ' The same unit rule as the English branch applies: metric checked gives Valor de
                ' Kv, and otherwise Valor de Cv.
                If rbMetricUnits.Checked = True Then
                    lblCvKv.Text = "Valor de Kv"
                Else
                    lblCvKv.Text = "Valor de Cv"
                End If

            'Pipe Size Tab
            TabControl1.TabPages(2).Text = "FLUJO / CAIDA DE PRESION"
            ' This title and the tab caption above use the same index-based tab addressing as the
            ' English branch, so both branches must agree on which page sits at index 2.
            lblPipeTitle.Text = "Relación Flujo / Caída de Presion"
            lblPipeSize.Text = "Tamaño del tubo"
            lblPipeMaterial.Text = "Material del tubo"
            lblPipeFlow.Text = "Flujo"
            lblPipeVelocity.Text = "Velocidad"
            lblPipeFrictionLoss.Text = "Pérdida de Fricción"
            lblPipeReynoldsNumber.Text = "Numero de Reynolds"
            lblPipeRelativeRoughness.Text = "Rugosidad Relativa ε/D"
            lblPipeFlowType.Text = "Tipo de Flujo"
            lblPipeFrictionFactor.Text = "Factor de Fricción"
            ' Operation / Cost Frames
            framePipeASHRAE.Text = "Information de ASHRAE"
            txtPipeInstr.Text = vbCrLf & "El rango general de pérdida de fricción en tuberías,  usado para el diseño de sistemas hidrónicos es entre 1 y 4 pies de pérdida por 100 pies de tubería, de acuerdo al manual de fundamentos del ASHRAE."
            lblPipeOperRange.Text = "Rango de Operación"
            lblPipeHoursYear.Text = "Horas/Año"
            rbPipeVarVolume.Text = "Operación de Flujo variable"
            rbPipeOtherOperation.Text = "Otra Operación"
            lblPipeASHRAEInfo.Text = "Máximo flujo para el tamaño de tubería seleccionada, por ASHRAE 90.1-2010"
            framePipeCost.Text = "Costo Anual de Energía"
            lblPipeCostKW.Text = "Costo/ Kw Hora"
            lblPipeTEL.Text = "Longitud de Tubería (L.E.T.)"
            lblPipePumpEff.Text = "Eficiencia Estimada de Bomba/Motor"
            lblPipeCostHours.Text = "Horas de Operación/Año"
            lblPipeCostQualifier.Text = "*Costo Bomba/Motor a 100% de carga"
            lblPipeAnnualCost.Text = "Costo Anual de Energía*"

            ' Pressure Drop tab
                txtPDInstr1.Text = "*La fricción es obtenida de la escala flujo/caída de presión, cuando se encuentre disponible."
                txtPDSizeInstr.Text = "**Flujo/Tamaño de línea de la escala de flujo/caída de presión"
                lblPDpipeSize.Text = "Tamaño del tubo**"
                lblPDFlow.Text = "Flujo"

            ' Length/Pressure Drop Tab
            TabControl1.TabPages(3).Text = "LONGITUD/CAIDA DE PRESION"
            lblLenTitle.Text = "Longitud/Caida de Presion"
            lblPDLength.Text = "Longitud de Tubería (L.E.T.)"
            lblPDLoss.Text = "Pérdida de Fricción"
            lblPDTotal.Text = "Caida de Caraga Total"
            groupPDTEL.Text = "Longitud de Tubería"
            groupPDTotal.Text = "Caida de Caraga Total"
            ' Only this branch writes these four unit captions; the English branch leaves them
            ' unchanged.
            lblPDConvFeetUnits.Text = "Pies"
            lblPDConvMeterUnits.Text = "Metros"
            lblPDConvMeterTOTUnits.Text = "Metros"
            lblPDConvFeetTotUnits.Text = "Pies"
            checkLenTELHelp.Text = "Ayuda con la longitud total equivalente (L.T.E.)**"
            lblPDRegElbow.Text = "Codos de 90° regulares"
            lblPDLong90.Text = "Codos de 90° de radio largo"
            lblPDTeeLine.Text = "Tee – Línea de flujo"
            lblPDTeeBranch.Text = "Tee – Flujo de ramal"
            lblPDReturn.Text = "Codos de 180° de retorno"
            lblPDGlobe.Text = "Válvula de globo"
            lblPDGate.Text = "Válvula de compuerta"
            lblPDAngle.Text = "Válvula de angulo"
            lblPDBall.Text = "Válvula de pelota"
            lblPDSwing.Text = "Válvula check swing"
            lblPDButterfly.Text = "Válvula de mariposa"

            ' Component Selector Tab
            groupCSMode.Text = "Modo Calculadora"
            rbCSGaugeMode.Text = "Manómetro"
            rbCSPreSetMode.Text = "Pre-Ajuste"
            lblCSValveSize.Text = "Tamaño/Tipo de válvula"
            ' This follows the English branch's rule: with English units checked the caption is
            ' Valor de Cv, and in any other case Valor de Kv.
            lblCSCvValue.Text = IIf(rbEnglishUnits.Checked = True, "Valor de Cv", "Valor de Kv")
            lblCSFlowRate.Text = "Flujo"
            lblCSHeadLoss.Text = "Caida de Caraga"
            rbCSHeadFeet.Text = "Pies"
            rbCSHeadInches.Text = "Pulgadas"
            lblCSConvInches.Text = "Pulgadas"
            rbCSPressure.Text = "Presión"
            rbCSHead.Text = "Caraga"
            txtCSMinHeadInstructions.Text = "Se requiere  3 pies de caída de presión, como mínimo, para una lectura precisa. "
            ' The same flag rule applies here: True gives % de Apertura, and False gives Valor.
            lblCSetting.Text = IIf(gCSOpenStyleValveSelected = True, "% de Apertura", "Valor")

            'NPSH Values
            lblNPSHElevation.Text = "Ubicación Elevación"
            lblNSPHAnswer.Text = "NPSH disponible para la bomba"
            rbNPSHOpenAbove.Text = "Sistema abierto – Entrada arriba de la bomba"
            rbNPSHOpenBelow.Text = "Sistema abierto – Entrada debajo de la bomba"
            rbNPSHClosedNear.Text = "Sistema cerrado – Tanque debajo de la bomba"
            rbNPSHClosedTop.Text = "Sistema cerrado – Tanque arriba de la bomba"
            lblNPSHHeight.Text = "Altura de dimension 'Z'"
            groupNPSHType.Text = "Tipo de sistema"
            ' The NPSH lines here come in a different order from the English branch. This does not
            ' change the outcome, because each line writes its own control.
            lblNPSHLoss.Text = "Pérdidas por fricción*"
            groupNPSH.Text = "Calculadot de NPSHa"
            checkNPSHVelHead.Text = "Incluye carga de velocidad**"
            lblNPSHPointA.Text = "Presión en el punto A"
            txtNPSHInstr1.Text = "*Perdida por fricción en la tubería de succión del punto A al punto B. Viene de la escala PD."
            txtNPSHInstr2.Text = "**No incluir la carga por velocidad para el diseño del sistema. El programa usa tamaño de tubería y flujo de la escala PD para calcular la velocidad."
            lblNSPHVPInstruct.Text = "Se usa la presión de vapor del agua a la temperatura de diseño. Puesto que las soluciones de glicol tienen una presión de vapor menor a la del agua el NPSHA real será ligeramente más alto."

        End If
    End Sub

    ''' <summary>
    ''' Like the language handler, this runs on both checking and unchecking, so switching between
    ''' English and metric calls SetUnits through this button. Captions that SetLanguage derives
    ''' from the unit buttons, such as lblCvKv and lblCSCvValue, are not set in this handler.
    ''' </summary>
    Private Sub rbENGLISHUnits_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbEnglishUnits.CheckedChanged
        SetUnits()
    End Sub
End Class
