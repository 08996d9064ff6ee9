<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as the IContainer interface and Nothing until a container is assigned. Components
    ''' added to a container are disposed when that container is disposed. It is therefore where
    ''' non-control components such as PrintDocument1 go if they are to be released along with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents wraps each field in a property so Handles clauses stay wired; assigning another
    ''' control to one of these fields detaches the handlers from the old instance and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not only from this
    ''' form. Each such field is Nothing until a control object is assigned to it, so reading one
    ''' before that throws NullReferenceException.
    ''' </summary>
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' TabPage1 is declared after TabPage2 and TabPage3, but declaration order has no effect on the
    ''' tabs. The order shown comes only from the order pages are added to a TabControl's TabPages
    ''' collection.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Text on a TextBox is always a String, and the conversion chosen decides how bad input
    ''' behaves. An empty box gives "", on which CDbl throws InvalidCastException while Val returns
    ''' 0. Val("12abc") returns 12 because it stops at the first character that is not numeric.
    ''' </summary>
    Friend WithEvents txtTLTon As System.Windows.Forms.TextBox
    Friend WithEvents lblTLTons As System.Windows.Forms.Label
    Friend WithEvents lblLoadUnit As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label cannot take focus or be typed into, so its Text changes only when code assigns it.
    ''' Such an assignment still raises the Label's TextChanged event.
    ''' </summary>
    Friend WithEvents lblTLLoad As System.Windows.Forms.Label
    Friend WithEvents lblTLFlowRate As System.Windows.Forms.Label
    Friend WithEvents lblTempUnit2 As System.Windows.Forms.Label
    Friend WithEvents lblTempUnit As System.Windows.Forms.Label
    Friend WithEvents lblTLTempOut As System.Windows.Forms.Label
    Friend WithEvents lblTLTempIn As System.Windows.Forms.Label
    ''' <summary>
    ''' Val always reads "." as the decimal point whatever the culture, while CDbl and Double.Parse
    ''' follow the current culture. Under a culture that uses a comma, "1,5" gives 1.5 through CDbl
    ''' but 1 through Val.
    ''' </summary>
    Friend WithEvents txtTLLoad As System.Windows.Forms.TextBox
    Friend WithEvents txtTLTempHigh As System.Windows.Forms.TextBox
    Friend WithEvents txtTLTempLow As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Formatting a number for display can stop it reading back correctly. Under en-US,
    ''' 1234.567.ToString("F2") gives "1234.57" but ToString("N2") gives "1,234.57", and
    ''' Val("1,234.57") returns only 1.
    ''' </summary>
    Friend WithEvents txtTLBTUHR As System.Windows.Forms.TextBox
    Friend WithEvents lblTLBTUHR As System.Windows.Forms.Label
    Friend WithEvents txtTLGPMTon As System.Windows.Forms.TextBox
    Friend WithEvents lblTLGPMTON As System.Windows.Forms.Label
    Friend WithEvents txtTLCFM As System.Windows.Forms.TextBox
    Friend WithEvents lblTLConvCFM As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolStripContainer supplies four edge ToolStripPanels plus a ContentPanel. Controls meant
    ''' for the central area belong in its ContentPanel rather than directly in the container.
    ''' </summary>
    Friend WithEvents ToolStripContainer2 As System.Windows.Forms.ToolStripContainer
    ''' <summary>
    ''' A Panel is only a container. Disabling it makes every child report Enabled False, and hiding
    ''' it makes every child report Visible False, whatever the child's own setting.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A GroupBox despite the lbl prefix; its Text property is the frame caption.
    ''' </summary>
    Friend WithEvents lblLanguageFrame As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons form one group only with the other RadioButtons that share the same parent
    ''' control, and checking one clears its siblings automatically. The language pair and the unit
    ''' pair stay independent only because, and only if, they sit in different containers.
    ''' </summary>
    Friend WithEvents rbLanguageTALDEVAN As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' When the checked button in a pair changes, CheckedChanged fires twice: once on the button
    ''' being cleared and once on the button being set. A handler shared by both buttons runs twice
    ''' per click and must test the sender's Checked to act only once.
    ''' </summary>
    Friend WithEvents rbLanguageENG As System.Windows.Forms.RadioButton
    Friend WithEvents frameUnits As System.Windows.Forms.GroupBox
    Friend WithEvents rbEnglishUnits As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A group can have no button checked at all. That happens if no Checked property is set True
    ''' at load, or if code clears them all. Reading only one button's Checked therefore cannot tell
    ''' the other choice apart from "nothing chosen".
    ''' </summary>
    Friend WithEvents rbMetricUnits As System.Windows.Forms.RadioButton
    Friend WithEvents txtTLLiterHour As System.Windows.Forms.TextBox
    Friend WithEvents lblTLConvLiterHour As System.Windows.Forms.Label
    Friend WithEvents txtTLLiterSec As System.Windows.Forms.TextBox
    Friend WithEvents lblTLConvLiterSec As System.Windows.Forms.Label
    Friend WithEvents txtTLLiterMin As System.Windows.Forms.TextBox
    Friend WithEvents lblTLConvLitersMin As System.Windows.Forms.Label
    Friend WithEvents txtTLKw As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCvKv As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox raises TextChanged on every keystroke. Typing "12.5" makes a handler see "1",
    ''' "12", "12." and "12.5" in turn, so each partial value must parse or be tolerated; Val("12.")
    ''' is 12.
    ''' </summary>
    Friend WithEvents txtCVCv As System.Windows.Forms.TextBox
    Friend WithEvents lblKnownFlowUnit As System.Windows.Forms.Label
    Friend WithEvents lblKnownFlow As System.Windows.Forms.Label
    Friend WithEvents txtCVKNFlow As System.Windows.Forms.TextBox
    Friend WithEvents lblUnKnownFlowUnit As System.Windows.Forms.Label
    Friend WithEvents lblUnKnownFlow As System.Windows.Forms.Label
    Friend WithEvents txtCVUNFlow As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged just as a click does. Switching between
    ''' pressure and head display in code therefore runs the same handlers as a user's choice.
    ''' </summary>
    Friend WithEvents rbPressure As System.Windows.Forms.RadioButton
    Friend WithEvents rbShowHead As System.Windows.Forms.RadioButton
    Friend WithEvents lblCVUnKnownHeadUnit As System.Windows.Forms.Label
    Friend WithEvents lblUnKnownHead As System.Windows.Forms.Label
    Friend WithEvents txtCVUNHead As System.Windows.Forms.TextBox
    Friend WithEvents lblCVKnownHeadUnit As System.Windows.Forms.Label
    Friend WithEvents lblKnownHead As System.Windows.Forms.Label
    Friend WithEvents txtCVKNHead As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared as a TextBox despite the lbl prefix, so code must use TextBox members such as
    ''' ReadOnly or Multiline on it, not Label ones.
    ''' </summary>
    Friend WithEvents lblCvEngInstructions As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Also a TextBox despite the lbl prefix, like the field above.
    ''' </summary>
    Friend WithEvents lblCvTALDEVANInstructions As System.Windows.Forms.TextBox
    ''' <summary>
    ''' If output boxes like this are set ReadOnly, only typing is blocked. The user can still
    ''' select and copy the text, and code writing to Text still raises TextChanged.
    ''' </summary>
    Friend WithEvents txtCVConvKNLPHR As System.Windows.Forms.TextBox
    Friend WithEvents lblCvConvKNLiterHr As System.Windows.Forms.Label
    Friend WithEvents txtCVConvKNLPS As System.Windows.Forms.TextBox
    Friend WithEvents lblCvConvKNLiterSec As System.Windows.Forms.Label
    Friend WithEvents txtCVConvKNLPM As System.Windows.Forms.TextBox
    Friend WithEvents lblCvConvKNLiterMin As System.Windows.Forms.Label
    Friend WithEvents txtCVConvKNCFM As System.Windows.Forms.TextBox
    Friend WithEvents lblCVConvKNCFM As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblCVConvKNmeters As System.Windows.Forms.Label
    Friend WithEvents txtCVConvUNBars As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvKNBars As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvUNMeters As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvKNMeters As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblCVConvKNFeet As System.Windows.Forms.Label
    ''' <summary>
    ''' CInt rounds half values to the nearest even number, so a quantity entered as "2.5" becomes 2
    ''' while "3.5" becomes 4. It does not truncate as Int or Fix do.
    ''' </summary>
    Friend WithEvents txtPDEntranceSharpQty As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtPDEntranceProjQty As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' Integer.TryParse and Val accept different input. Under default styles, TryParse accepts " 3
    ''' " but rejects "2.0" and "1,000". Val accepts all three, returning 3, 2 and 1 respectively.
    ''' </summary>
    Friend WithEvents txtPDPipeExitQty As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblPDQtyButterfly As System.Windows.Forms.Label
    Friend WithEvents txtPDButterflyQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDButterfly As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPDHingedFootQty As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPDPoppetQty As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing when no item is chosen, so calling ToString
    ''' on SelectedItem then throws. SelectedIndexChanged also fires when code sets SelectedIndex,
    ''' not only when the user picks an item.
    ''' </summary>
    Friend WithEvents cBoxPDReducer As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' With DropDownStyle left at its default of DropDown, the user can type text that matches no
    ''' item. Text then holds the typed value while SelectedIndex stays -1, so Text and SelectedItem
    ''' can disagree.
    ''' </summary>
    Friend WithEvents cBoxPDIncreaser As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents cboxPDUnits4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPDComp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtPDLiftCheckQty As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtPDRun As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem raises Click whether it is chosen by mouse, by keyboard access key or
    ''' through its ShortcutKeys combination, so one handler serves all three routes.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPDBallQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDBall As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPDConvTOTkPa As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvUNkPa As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCVConvKNkPa As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtCSConvkPa As System.Windows.Forms.TextBox
    Friend WithEvents txtNPSHFlash As System.Windows.Forms.TextBox
    Friend WithEvents txtCSViscosity As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvUNPSI As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvUNFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvUNLPHR As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvUNLPS As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvUNLPM As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvUNCFM As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvKNPSI As System.Windows.Forms.TextBox
    Friend WithEvents txtCVConvKNFeet As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A PictureBox does not take focus when the user tabs through the form. An Image assigned to
    ''' it is not disposed when another Image replaces it.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents groupTemperature As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Checked starts False. A CheckBox has a third Indeterminate state only when ThreeState is
    ''' True; with ThreeState off, Checked and CheckState always agree.
    ''' </summary>
    Friend WithEvents ckboxCVTemperateWater As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' If Sorted is True, items are reordered alphabetically and SelectedIndex follows that sorted
    ''' order. Any array looked up by SelectedIndex must then be kept in the same order.
    ''' </summary>
    Friend WithEvents cboxFluidType As System.Windows.Forms.ComboBox
    Friend WithEvents lblMinFluidTemp As System.Windows.Forms.Label
    Friend WithEvents txtMinFluidTemperature As System.Windows.Forms.TextBox
    Friend WithEvents lblFluidTempUnit As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFluidConcentration As System.Windows.Forms.TextBox
    Friend WithEvents lblFluidPercentage As System.Windows.Forms.Label
    Friend WithEvents txtFluidSpecificGravity As System.Windows.Forms.TextBox
    Friend WithEvents lblSpecificGravity As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblViscosity As System.Windows.Forms.Label
    Friend WithEvents txtFluidViscosity As System.Windows.Forms.TextBox
    Friend WithEvents txtFluidSpecificHeat As System.Windows.Forms.TextBox
    Friend WithEvents lblFluidSpecificHeat As System.Windows.Forms.Label
    Friend WithEvents lblOutofRange As System.Windows.Forms.Label
    Friend WithEvents lblFluidSHUnit As System.Windows.Forms.Label
    Friend WithEvents lblTLConvCMH As System.Windows.Forms.Label
    Friend WithEvents txtTLcmh As System.Windows.Forms.TextBox
    Friend WithEvents txtTLCMM As System.Windows.Forms.TextBox
    Friend WithEvents lbTLConvcmm As System.Windows.Forms.Label
    Friend WithEvents lblFlowUnit As System.Windows.Forms.Label
    Friend WithEvents txtTLFlow As System.Windows.Forms.TextBox
    Friend WithEvents txtPipeFlowGPM As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPipeLPH As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtPipeLPS As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPipeLPM As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtTLConGPM As System.Windows.Forms.TextBox
    Friend WithEvents lblTLFlowGPM As System.Windows.Forms.Label
    Friend WithEvents txtPipeCMH As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeConvCMH As System.Windows.Forms.Label
    Friend WithEvents txtPipeCFM As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeConvCFM As System.Windows.Forms.Label
    Friend WithEvents lblPipeReynoldsNumber As System.Windows.Forms.Label
    Friend WithEvents txtReynoldsNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeRelativeRoughness As System.Windows.Forms.Label
    Friend WithEvents txtPipeRelativeRoughness As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeFlowType As System.Windows.Forms.Label
    Friend WithEvents txtPipeFlowType As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeFrictionFactor As System.Windows.Forms.Label
    Friend WithEvents txtPipeFrictionFactor As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblCVConvUNmeters As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCVConvUNFeet As System.Windows.Forms.Label
    Friend WithEvents lblCvConvUNLiterHr As System.Windows.Forms.Label
    Friend WithEvents lblCvConvUNLiterSec As System.Windows.Forms.Label
    Friend WithEvents lblCvConvUNLiterMin As System.Windows.Forms.Label
    Friend WithEvents lblCVConvUnCFM As System.Windows.Forms.Label
    ''' <summary>
    ''' Also a GroupBox rather than a Label. Controls placed inside it are its children, so their
    ''' Location is measured from its top-left corner, not the form's.
    ''' </summary>
    Friend WithEvents lblPipeTitle As System.Windows.Forms.GroupBox
    Friend WithEvents lblPipeVelocity As System.Windows.Forms.Label
    Friend WithEvents lblPipeVelocityUnits As System.Windows.Forms.Label
    Friend WithEvents txtPipeVelocity As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeFrictionLoss As System.Windows.Forms.Label
    Friend WithEvents lblPipeLossUnits As System.Windows.Forms.Label
    Friend WithEvents txtPipeLoss As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeFlowUnits As System.Windows.Forms.Label
    Friend WithEvents lblPipeFlow As System.Windows.Forms.Label
    Friend WithEvents txtPipeFlow As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeMaterial As System.Windows.Forms.Label
    Friend WithEvents lblPipeSize As System.Windows.Forms.Label
    Friend WithEvents cboxPipeMaterial As System.Windows.Forms.ComboBox
    Friend WithEvents cboxPipeSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblCvTitle As System.Windows.Forms.GroupBox
    Friend WithEvents lblTLTempLoadRelationship As System.Windows.Forms.GroupBox
    Friend WithEvents framePipeASHRAE As System.Windows.Forms.GroupBox
    Friend WithEvents framePipeCost As System.Windows.Forms.GroupBox
    Friend WithEvents lblPipeAnnualCost As System.Windows.Forms.Label
    Friend WithEvents txtPipeCost As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeTEL As System.Windows.Forms.Label
    Friend WithEvents txtPipeLength As System.Windows.Forms.TextBox
    Friend WithEvents lblPipePumpEff As System.Windows.Forms.Label
    Friend WithEvents txtPipePumpEff As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeCostKW As System.Windows.Forms.Label
    Friend WithEvents txtPipeCOSTKWHR As System.Windows.Forms.TextBox
    Friend WithEvents txtASHRAEMaxValue As System.Windows.Forms.TextBox
    Friend WithEvents rbPipeOtherOperation As System.Windows.Forms.RadioButton
    Friend WithEvents rbPipeVarVolume As System.Windows.Forms.RadioButton
    Friend WithEvents lblPipeHoursYear As System.Windows.Forms.Label
    Friend WithEvents cboxPipeHoursofOperation As System.Windows.Forms.ComboBox
    Friend WithEvents lblPipeASHRAEInfo As System.Windows.Forms.Label
    Friend WithEvents lblPipeLengthUnits As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblPipeConvMetersSec As System.Windows.Forms.Label
    Friend WithEvents txtPipeVelocityMS As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeConvFeetSec As System.Windows.Forms.Label
    Friend WithEvents txtPipeVelFTSEC As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeCostQualifier As System.Windows.Forms.Label
    Friend WithEvents lblPipeCostHours As System.Windows.Forms.Label
    Friend WithEvents txtPipeHours As System.Windows.Forms.TextBox
    Friend WithEvents lblPipeOperRange As System.Windows.Forms.Label
    Friend WithEvents lblPipeSteelNote As System.Windows.Forms.Label
    Friend WithEvents lblPipeSteelNote2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label despite the txt prefix, so it has none of the TextBox members such as ReadOnly,
    ''' SelectionStart or AppendText.
    ''' </summary>
    Friend WithEvents txtAshraeUnitLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' In a Multiline TextBox a line break needs vbCrLf; a lone vbLf does not start a new line in
    ''' the Windows edit control. The Lines property splits Text at those breaks.
    ''' </summary>
    Friend WithEvents txtPipeInstr As System.Windows.Forms.TextBox
    Friend WithEvents picTLLoad As System.Windows.Forms.PictureBox
    Friend WithEvents picTLTempOut As System.Windows.Forms.PictureBox
    Friend WithEvents picTLTempIn As System.Windows.Forms.PictureBox
    Friend WithEvents picTLFlow As System.Windows.Forms.PictureBox
    Friend WithEvents picCVHead As System.Windows.Forms.PictureBox
    Friend WithEvents picCVFlow As System.Windows.Forms.PictureBox
    Friend WithEvents picCVCv As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A control inside a TabPage that is not selected reports Visible False, because its hidden
    ''' parent makes it so, even if its own Visible was set True. Code that tests Visible sees False
    ''' on every tab but the selected one.
    ''' </summary>
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents picPDLockTotal As System.Windows.Forms.PictureBox
    Friend WithEvents picPDLockLoss As System.Windows.Forms.PictureBox
    Friend WithEvents picPDLockLength As System.Windows.Forms.PictureBox
    Friend WithEvents lblPDTotalUnits As System.Windows.Forms.Label
    Friend WithEvents lblPDTotal As System.Windows.Forms.Label
    Friend WithEvents txtPDTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblPDLossUnits As System.Windows.Forms.Label
    Friend WithEvents lblPDLoss As System.Windows.Forms.Label
    Friend WithEvents txtPDLoss As System.Windows.Forms.TextBox
    Friend WithEvents lblPDLengthUnits As System.Windows.Forms.Label
    Friend WithEvents lblPDLength As System.Windows.Forms.Label
    Friend WithEvents txtPDLength As System.Windows.Forms.TextBox
    Friend WithEvents picMasterUnlock As System.Windows.Forms.PictureBox
    Friend WithEvents picMasterLock As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Another GroupBox with a lbl prefix. RadioButtons placed directly in it form their own group,
    ''' apart from any in other GroupBoxes.
    ''' </summary>
    Friend WithEvents lblLenTitle As System.Windows.Forms.GroupBox
    Friend WithEvents groupPDTEL As System.Windows.Forms.GroupBox
    Friend WithEvents txtPDConvTELFeet As System.Windows.Forms.TextBox
    Friend WithEvents lblPDConvFeetUnits As System.Windows.Forms.Label
    Friend WithEvents txtPDConvTELMeters As System.Windows.Forms.TextBox
    Friend WithEvents lblPDConvMeterUnits As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblPDConvMeterTOTUnits As System.Windows.Forms.Label
    Friend WithEvents txtPDConvTOTBars As System.Windows.Forms.TextBox
    Friend WithEvents txtPDConvTOTMeters As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblPDConvFeetTotUnits As System.Windows.Forms.Label
    Friend WithEvents txtPDConvTOTPSI As System.Windows.Forms.TextBox
    Friend WithEvents txtPDConvTOTFeet As System.Windows.Forms.TextBox
    Friend WithEvents groupPDTotal As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents groupCSMode As System.Windows.Forms.GroupBox
    Friend WithEvents rbCSPreSetMode As System.Windows.Forms.RadioButton
    Friend WithEvents rbCSGaugeMode As System.Windows.Forms.RadioButton
    Friend WithEvents txtCSInstructions As System.Windows.Forms.TextBox
    Friend WithEvents cboxValveSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblCSValveSize As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblCSConvMeters As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lblCSConvFeet As System.Windows.Forms.Label
    Friend WithEvents txtCSConvBars As System.Windows.Forms.TextBox
    Friend WithEvents txtCSConvMeters As System.Windows.Forms.TextBox
    Friend WithEvents txtCSConvPSI As System.Windows.Forms.TextBox
    Friend WithEvents txtCSConvFeet As System.Windows.Forms.TextBox
    Friend WithEvents lblCSCvValue As System.Windows.Forms.Label
    Friend WithEvents txtCSCvValue As System.Windows.Forms.TextBox
    Friend WithEvents lblCSetting As System.Windows.Forms.Label
    Friend WithEvents txtCSUserSetting As System.Windows.Forms.TextBox
    Friend WithEvents txtCSHead As System.Windows.Forms.TextBox
    Friend WithEvents lblCSFlowUnits As System.Windows.Forms.Label
    Friend WithEvents lblCSFlowRate As System.Windows.Forms.Label
    Friend WithEvents txtCSFlow As System.Windows.Forms.TextBox
    Friend WithEvents lblCSHeadLoss As System.Windows.Forms.Label
    Friend WithEvents lblCSHeadUnits As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCSConvFlow As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblCSConvCMH As System.Windows.Forms.Label
    Friend WithEvents txtCSConvCMHr As System.Windows.Forms.TextBox
    Friend WithEvents txtCSConvCMM As System.Windows.Forms.TextBox
    Friend WithEvents lblCSConvCMM As System.Windows.Forms.Label
    Friend WithEvents txtCSLiterHr As System.Windows.Forms.TextBox
    Friend WithEvents lblCSConvLiterHour As System.Windows.Forms.Label
    Friend WithEvents txtCSLiterSec As System.Windows.Forms.TextBox
    Friend WithEvents lblCSConvLiterSec As System.Windows.Forms.Label
    Friend WithEvents txtCSLiterMin As System.Windows.Forms.TextBox
    Friend WithEvents lblCSConvLitersMin As System.Windows.Forms.Label
    Friend WithEvents txtCSConvCFM As System.Windows.Forms.TextBox
    Friend WithEvents lblCSConvCFM As System.Windows.Forms.Label
    Friend WithEvents rbCSTypeTDV_B As System.Windows.Forms.RadioButton
    Friend WithEvents rbCSTypeTDV As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' With three buttons sharing a parent, a change raises CheckedChanged on only two of them, the
    ''' one cleared and the one set. The third button sees no event.
    ''' </summary>
    Friend WithEvents rbCSTypeCS As System.Windows.Forms.RadioButton
    Friend WithEvents lblTLWarnTemp As System.Windows.Forms.Label
    Friend WithEvents lblCSConvInches As System.Windows.Forms.Label
    Friend WithEvents txtCSConvInches As System.Windows.Forms.TextBox
    Friend WithEvents groupCSUnits As System.Windows.Forms.GroupBox
    Friend WithEvents rbCSHeadInches As System.Windows.Forms.RadioButton
    Friend WithEvents rbCSHeadFeet As System.Windows.Forms.RadioButton
    Friend WithEvents rbCSHead As System.Windows.Forms.RadioButton
    Friend WithEvents rbCSPressure As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTLMBHEWarning As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCSMinHeadInstructions As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PrintPage is raised once per page, and printing stops after a handler leaves e.HasMorePages
    ''' False. Anything that must carry from one page to the next has to live in a field, because
    ''' locals start over on each call.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms. Assigning a PrintDocument to
    ''' the dialog's Document property makes both share PrinterSettings, which is how the user's
    ''' printer choice reaches the document.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents txtDocument As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents groupNPSHType As System.Windows.Forms.GroupBox
    Friend WithEvents picNPSHType As System.Windows.Forms.PictureBox
    Friend WithEvents rbNPSHClosedTop As System.Windows.Forms.RadioButton
    Friend WithEvents rbNPSHClosedNear As System.Windows.Forms.RadioButton
    Friend WithEvents rbNPSHOpenAbove As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These four RadioButtons behave as one group only if they share a parent. Once one is
    ''' checked, clicking another clears it, so at most one of the four is checked at a time.
    ''' </summary>
    Friend WithEvents rbNPSHOpenBelow As System.Windows.Forms.RadioButton
    Friend WithEvents checkLenTELHelp As System.Windows.Forms.CheckBox
    Friend WithEvents txtPDInstr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNPSHInstr2 As System.Windows.Forms.TextBox
    Friend WithEvents frameLenTELHelp As System.Windows.Forms.GroupBox
    Friend WithEvents cboxPDUnits3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPDComp3 As System.Windows.Forms.TextBox
    Friend WithEvents cboxPDUnits2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPDComp2 As System.Windows.Forms.TextBox
    Friend WithEvents cboxPDUnits1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPDComp1 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtPDSwingQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDSwing As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtPDAngleQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDAngle As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtPDGateQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDGate As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtPDGlobeQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDGlobe As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtPDReturnQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDReturn As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtPDTeeBranchQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDTeeBranch As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtPDTeeLineQty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDTeeLine As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtPDreg45Qty As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtPDLong90Qty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDLong90 As System.Windows.Forms.Label
    Friend WithEvents txtPDReg90Qty As System.Windows.Forms.TextBox
    Friend WithEvents lblPDRegElbow As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblPDRunUnits As System.Windows.Forms.Label
    Friend WithEvents txtPDSizeInstr As System.Windows.Forms.TextBox
    Friend WithEvents lblNPSHDimZUnits As System.Windows.Forms.Label
    ''' <summary>
    ''' Val skips blanks inside its input, so Val("1 2") returns 12 rather than 1 or an error.
    ''' Val("-3") returns -3.
    ''' </summary>
    Friend WithEvents txtNPSHDimZ As System.Windows.Forms.TextBox
    Friend WithEvents lblNPSHHeight As System.Windows.Forms.Label
    Friend WithEvents txtPDPipeSize As System.Windows.Forms.TextBox
    Friend WithEvents lblPDpipeSize As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPDFlow As System.Windows.Forms.Label
    Friend WithEvents lblPDFlowUnit As System.Windows.Forms.Label
    Friend WithEvents txtPDFlow As System.Windows.Forms.TextBox
    Friend WithEvents groupNPSH As System.Windows.Forms.GroupBox
    Friend WithEvents lblNPSHEleUnits As System.Windows.Forms.Label
    Friend WithEvents checkNPSHVelHead As System.Windows.Forms.CheckBox
    Friend WithEvents lblNSPHAnswer As System.Windows.Forms.Label
    Friend WithEvents lblNPSHAnswerUnits As System.Windows.Forms.Label
    Friend WithEvents txtNPSHAnswer As System.Windows.Forms.TextBox
    Friend WithEvents txtNPSHFriction As System.Windows.Forms.TextBox
    Friend WithEvents lblNPSHLoss As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboxElevation As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents lblNPSHElevation As System.Windows.Forms.Label
    Friend WithEvents picNPSH2 As System.Windows.Forms.PictureBox
    Friend WithEvents picNPSH1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSuctionLossUnits As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents lblFluidVPUnit As System.Windows.Forms.Label
    Friend WithEvents lblVaporPressure As System.Windows.Forms.Label
    Friend WithEvents txtFluidVP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like lblCvEngInstructions, a TextBox despite its lbl prefix, so TextBox members such as
    ''' ReadOnly and Multiline apply to it.
    ''' </summary>
    Friend WithEvents lblNSPHVPInstruct As System.Windows.Forms.TextBox
    Friend WithEvents picNPSH4 As System.Windows.Forms.PictureBox
    Friend WithEvents picNPSH3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtNPSHInstr1 As System.Windows.Forms.TextBox
    Friend WithEvents lblNPSHPointAUnits As System.Windows.Forms.Label
    Friend WithEvents txtNPSHPointA As System.Windows.Forms.TextBox
    Friend WithEvents lblNPSHPointA As System.Windows.Forms.Label
    Friend WithEvents cboxPDPumpSD As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' SelectedIndexChanged fires when the Items collection is cleared under a selection, as well
    ''' as when the user chooses. A handler reading the selection must allow SelectedIndex to be -1
    ''' at that moment.
    ''' </summary>
    Friend WithEvents cboxPDPumpTDV As System.Windows.Forms.ComboBox
    Friend WithEvents Label62 As System.Windows.Forms.Label

    'Common variables so that users do not get error from using multiple tabs
    Private gUpdating As Boolean

    'KN updating flow solving flags
    Private gUnits As String
    ''' <summary>
    ''' String fields start as Nothing; the VB = operator treats Nothing and "" as equal, so
    ''' comparisons against it work before the first assignment, but calling a String method on it
    ''' throws.
    ''' </summary>
    Private gRunningModule As String
    ''' <summary>
    ''' A single form-level field serves every tab, so a value stored by one tab is what the next
    ''' tab reads unless that tab overwrites it.
    ''' </summary>
    Private gFlowRate As Double
    ''' <summary>
    ''' Floating-point division never throws. With a Double divisor of 0, 5 / 0 gives +Infinity and
    ''' 0 / 0 gives NaN, and either value flows silently into later sums. Only integer division with
    ''' \ throws DivideByZeroException.
    ''' </summary>
    Private gFriction As Double
    ''' <summary>
    ''' NaN compares unequal to every value, itself included, so x = x is False for NaN. A range
    ''' check such as x &lt; 0 Or x &gt; 100 is also False for NaN and lets it pass; Double.IsNaN is
    ''' the reliable test.
    ''' </summary>
    Private gPipeTEL As Double
    ''' <summary>
    ''' Binary Doubles cannot hold most decimal fractions exactly: 0.1 + 0.2 gives
    ''' 0.30000000000000004. Comparing a computed total to a typed value with = can fail, while a
    ''' tolerance test such as Math.Abs(a - b) &lt; 1e-9 does not.
    ''' </summary>
    Private gTotalDrop As Double
    ''' <summary>
    ''' String comparison with = is case-sensitive under the default Option Compare Binary, so "W"
    ''' and "w" are different codes.
    ''' </summary>
    Private gFluidCode As String
    Private gUseTemperateWater As Boolean
    ''' <summary>
    ''' Like the other Double fields here it starts at 0, which is also a valid temperature, so the
    ''' value alone cannot show whether anything was entered.
    ''' </summary>
    Private gFluidTemperature As Double
    Private gFluidViscosity As Double
    Private gVaporPressure As Double
    Private gSpecificGravity As Double
    Private gSpecificHeat As Double
    Private gKinematicViscosity As Double
    Private gFluidConcentration As Double
    ''' <summary>
    ''' Starts False, so nothing is flagged out of range until a handler sets it.
    ''' </summary>
    Private gOutsideofRange As Boolean

    'Graph Controls
    ''' <summary>
    ''' A Bitmap holds unmanaged GDI+ memory; replacing this field without calling Dispose on the
    ''' old image leaves that memory held until finalization.
    ''' </summary>
    Private gmemoryImage As Bitmap
    ''' <summary>
    ''' This Integer field keeps its value between PrintPage calls and between print jobs. If it
    ''' counts printed characters, it must be reset to 0 before a new job or that job starts
    ''' part-way through. VB Integer arithmetic is overflow-checked, so passing 2,147,483,647 throws
    ''' OverflowException.
    ''' </summary>
    Private gPrintedChars As Integer

    ''' <summary>
    ''' These temperature flags all start False, so at load no temperature is locked, focused or
    ''' solved for until a handler sets one.
    ''' </summary>
    Private gTLSolve4Templow As Boolean
    ''' <summary>
    ''' Each temperature has separate Solve4, Focus and Lock Booleans rather than one state value.
    ''' Nothing in the types stops gTLLockTempLow and gTLSolve4Templow from both being True, so any
    ''' rule that they exclude each other must be kept by the code that assigns them.
    ''' </summary>
    Private gTLTempInFocus As Boolean
    Private gTLLockTempLow As Boolean
    Private gTLSolve4TempHigh As Boolean
    Private gTLTempOutFocus As Boolean
    Private gTLLockTempHigh As Boolean

    'Thermal Load

    'Thermal Load Flow
    Private gTLSolve4Flow As Boolean
    ''' <summary>
    ''' Starts False like gTLSolve4Flow, so the flow box is not treated as focused at load.
    ''' </summary>
    Private gTLFlowFocus As Boolean
    ''' <summary>
    ''' Starts False, so flow is not locked at load.
    ''' </summary>
    Private gTLLockFlow As Boolean

    'Thermal Load Load
    Private gTLSolve4Load As Boolean
    ''' <summary>
    ''' Starts False, so the load box is not treated as focused at load.
    ''' </summary>
    Private gTLLoadFocus As Boolean
    ''' <summary>
    ''' Starts False, so load is not locked at load.
    ''' </summary>
    Private gTLLockLoad As Boolean

    'Cv
    Private gCVSolve4CV As Boolean
    ''' <summary>
    ''' Starts False, so the Cv box is not treated as focused at load.
    ''' </summary>
    Private gCVCvFocus As Boolean
    ''' <summary>
    ''' Starts False, so Cv is not locked at load.
    ''' </summary>
    Private gCVLockCv As Boolean

    'Cv KN
    Private gCVSolve4UNFlow As Boolean
    ''' <summary>
    ''' Known and unknown flow each keep their own Solve4 and Focus flags, but both share the single
    ''' gCVLockFlow below.
    ''' </summary>
    Private gCVUNFlowFocus As Boolean
    ''' <summary>
    ''' The known-flow flags are separate fields from the unknown-flow flags, so setting one side's
    ''' Solve4 or Focus leaves the other side's value untouched.
    ''' </summary>
    Private gCVSolve4KNFlow As Boolean
    Private gCVKNFlowFocus As Boolean
    ''' <summary>
    ''' One lock covers both known and unknown flow.
    ''' </summary>
    Private gCVLockFlow As Boolean

    'CV KN
    Private gCVSolve4KNHead As Boolean
    ''' <summary>
    ''' Starts False, so the known head box is not treated as focused at load.
    ''' </summary>
    Private gCVKNHeadFocus As Boolean

    'CV Unknown

    Private gCVLockHead As Boolean
    ''' <summary>
    ''' Unlike flow, which shares gCVLockFlow, head has the single gCVLockHead declared above for
    ''' both known and unknown head, next to these separate unknown-head flags.
    ''' </summary>
    Private gCVSolve4UNHead As Boolean
    Private gCVUNHeadFocus As Boolean
    ''' <summary>
    ''' Nothing until assigned; see the note on gUnits-style String fields above.
    ''' </summary>
    Private gCVHeadMode As String
    ''' <summary>
    ''' Starts False, so unknowns are not locked at load.
    ''' </summary>
    Private gCVLockUnknowns As Boolean

    ' Pipe Properties
    Private gPipeVelocity As Double

    'Pressure Drop
    Private gPDLockLoss As Double
    ''' <summary>
    ''' Held as a Double, not a Boolean. In an If test VB converts 0 to False and any nonzero value
    ''' to True, and assigning True to it stores -1.
    ''' </summary>
    Private gPDLockLength As Double
    ''' <summary>
    ''' Because True converts to -1, the comparison gPDLockTotal = True is True only when the field
    ''' holds -1. A value of 1 passes If gPDLockTotal Then but fails that comparison.
    ''' </summary>
    Private gPDLockTotal As Double

    ''' <summary>
    ''' Arithmetic rarely lands on exact values, so if this Double is tested for truth, a tiny
    ''' nonzero result such as 1E-16 counts as True.
    ''' </summary>
    Private gPDSolve4Loss As Double
    Private gPDSolve4Length As Double
    Private gPDSolve4Total As Double

    ''' <summary>
    ''' Like the lock and solve fields beside it, a Double that starts at 0, so it reads as False in
    ''' a Boolean test until something assigns it.
    ''' </summary>
    Private gPDLossFocus As Double
    Private gPDLengthFocus As Double
    Private gPDTotalFocus As Double
    ''' <summary>
    ''' These four selections are Strings and start as Nothing until a handler stores the chosen
    ''' item.
    ''' </summary>
    Private gPDTDVSelected As String
    ''' <summary>
    ''' Storing a selection here with SelectedItem.ToString throws NullReferenceException when the
    ''' ComboBox has no selection. Reading the ComboBox's Text instead gives "" in a DropDownList
    ''' box with nothing chosen.
    ''' </summary>
    Private gPDSDSelected As String
    Private gPDReducerSelected As String
    Private gPDIncrSelected As String

    ' Control Setup

    ''' <summary>
    ''' Nothing until assigned, like gCSHeadUnits below.
    ''' </summary>
    Private gCSHeadMode As String
    ''' <summary>
    ''' Compared with = like gFluidCode, so under the default Option Compare Binary, "Feet" and
    ''' "feet" are different units.
    ''' </summary>
    Private gCSHeadUnits As String
    ''' <summary>
    ''' Starts False, so value updates are not skipped until a handler sets it.
    ''' </summary>
    Private gSkipCSValueUpdate As Boolean
    ''' <summary>
    ''' Starts False until a valve type is chosen.
    ''' </summary>
    Private gCSOpenStyleValveSelected As Boolean
    ''' <summary>
    ''' Doubles start at 0, so any calculation that divides by this before it is assigned will
    ''' divide by zero.
    ''' </summary>
    Private gCSActualPSILoss As Double
    Private gCSActualFlow As Double
    ''' <summary>
    ''' Starts at 0, not 1, so a multiplying step that uses it before assignment gives zero.
    ''' </summary>
    Private gCSCorrection As Double
    ''' <summary>
    ''' Integers start at 0, the lower bound of any VB array, so before being set these still index
    ''' the first element rather than an invalid slot.
    ''' </summary>
    Private gCSIndex1 As Integer
    ''' <summary>
    ''' Starts at 0 like gCSIndex1.
    ''' </summary>
    Private gCSIndex2 As Integer
    ''' <summary>
    ''' Starts False, so at load the Control Setup tab is not in the Cv-finding state.
    ''' </summary>
    Private gCSFindingCv As Boolean

    ''' <summary>
    ''' Starts at 0 until an elevation is chosen.
    ''' </summary>
    Private gElevDelta As Double

    'NPSH
    Private gNPSH As Double
    ''' <summary>
    ''' Starts at 0 until Point A pressure is entered or worked out.
    ''' </summary>
    Private gNPSHPressureA As Double
End Class
