Option Strict Off
Option Explicit On

Imports System.Math
Imports System.Drawing.Printing

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtTLMBHEWarning = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblTLTempLoadRelationship = New System.Windows.Forms.GroupBox
        Me.lblTLWarnTemp = New System.Windows.Forms.Label
        Me.picTLTempOut = New System.Windows.Forms.PictureBox
        Me.picTLTempIn = New System.Windows.Forms.PictureBox
        Me.picTLFlow = New System.Windows.Forms.PictureBox
        Me.picTLLoad = New System.Windows.Forms.PictureBox
        Me.txtTLTempLow = New System.Windows.Forms.TextBox
        Me.txtTLTempHigh = New System.Windows.Forms.TextBox
        Me.txtTLLoad = New System.Windows.Forms.TextBox
        Me.lblTLTempIn = New System.Windows.Forms.Label
        Me.lblTLTempOut = New System.Windows.Forms.Label
        Me.lblTempUnit = New System.Windows.Forms.Label
        Me.lblTempUnit2 = New System.Windows.Forms.Label
        Me.lblFlowUnit = New System.Windows.Forms.Label
        Me.lblTLFlowRate = New System.Windows.Forms.Label
        Me.txtTLFlow = New System.Windows.Forms.TextBox
        Me.lblTLLoad = New System.Windows.Forms.Label
        Me.lblLoadUnit = New System.Windows.Forms.Label
        Me.txtTLConGPM = New System.Windows.Forms.TextBox
        Me.lblTLFlowGPM = New System.Windows.Forms.Label
        Me.lblTLConvCMH = New System.Windows.Forms.Label
        Me.txtTLcmh = New System.Windows.Forms.TextBox
        Me.txtTLCMM = New System.Windows.Forms.TextBox
        Me.lbTLConvcmm = New System.Windows.Forms.Label
        Me.txtTLKw = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTLLiterHour = New System.Windows.Forms.TextBox
        Me.lblTLConvLiterHour = New System.Windows.Forms.Label
        Me.txtTLLiterSec = New System.Windows.Forms.TextBox
        Me.lblTLConvLiterSec = New System.Windows.Forms.Label
        Me.txtTLLiterMin = New System.Windows.Forms.TextBox
        Me.lblTLConvLitersMin = New System.Windows.Forms.Label
        Me.txtTLCFM = New System.Windows.Forms.TextBox
        Me.lblTLConvCFM = New System.Windows.Forms.Label
        Me.txtTLBTUHR = New System.Windows.Forms.TextBox
        Me.lblTLBTUHR = New System.Windows.Forms.Label
        Me.txtTLGPMTon = New System.Windows.Forms.TextBox
        Me.lblTLGPMTON = New System.Windows.Forms.Label
        Me.txtTLTon = New System.Windows.Forms.TextBox
        Me.lblTLTons = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtCVConvUNkPa = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCVConvKNkPa = New System.Windows.Forms.TextBox
        Me.lblCvTitle = New System.Windows.Forms.GroupBox
        Me.picCVHead = New System.Windows.Forms.PictureBox
        Me.picCVFlow = New System.Windows.Forms.PictureBox
        Me.picCVCv = New System.Windows.Forms.PictureBox
        Me.txtCVCv = New System.Windows.Forms.TextBox
        Me.lblCvKv = New System.Windows.Forms.Label
        Me.txtCVKNFlow = New System.Windows.Forms.TextBox
        Me.lblKnownFlow = New System.Windows.Forms.Label
        Me.lblKnownFlowUnit = New System.Windows.Forms.Label
        Me.txtCVUNFlow = New System.Windows.Forms.TextBox
        Me.lblUnKnownFlow = New System.Windows.Forms.Label
        Me.lblUnKnownFlowUnit = New System.Windows.Forms.Label
        Me.txtCVKNHead = New System.Windows.Forms.TextBox
        Me.lblKnownHead = New System.Windows.Forms.Label
        Me.lblCVKnownHeadUnit = New System.Windows.Forms.Label
        Me.txtCVUNHead = New System.Windows.Forms.TextBox
        Me.lblUnKnownHead = New System.Windows.Forms.Label
        Me.lblCVUnKnownHeadUnit = New System.Windows.Forms.Label
        Me.rbShowHead = New System.Windows.Forms.RadioButton
        Me.rbPressure = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblCVConvUNmeters = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblCVConvUNFeet = New System.Windows.Forms.Label
        Me.lblCvConvUNLiterHr = New System.Windows.Forms.Label
        Me.lblCvConvUNLiterSec = New System.Windows.Forms.Label
        Me.lblCvConvUNLiterMin = New System.Windows.Forms.Label
        Me.lblCVConvUnCFM = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblCVConvKNmeters = New System.Windows.Forms.Label
        Me.txtCVConvUNBars = New System.Windows.Forms.TextBox
        Me.txtCVConvKNBars = New System.Windows.Forms.TextBox
        Me.txtCVConvUNMeters = New System.Windows.Forms.TextBox
        Me.txtCVConvKNMeters = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblCVConvKNFeet = New System.Windows.Forms.Label
        Me.txtCVConvUNPSI = New System.Windows.Forms.TextBox
        Me.txtCVConvUNFeet = New System.Windows.Forms.TextBox
        Me.txtCVConvUNLPHR = New System.Windows.Forms.TextBox
        Me.txtCVConvUNLPS = New System.Windows.Forms.TextBox
        Me.txtCVConvUNLPM = New System.Windows.Forms.TextBox
        Me.txtCVConvUNCFM = New System.Windows.Forms.TextBox
        Me.txtCVConvKNPSI = New System.Windows.Forms.TextBox
        Me.txtCVConvKNFeet = New System.Windows.Forms.TextBox
        Me.txtCVConvKNLPHR = New System.Windows.Forms.TextBox
        Me.lblCvConvKNLiterHr = New System.Windows.Forms.Label
        Me.txtCVConvKNLPS = New System.Windows.Forms.TextBox
        Me.lblCvConvKNLiterSec = New System.Windows.Forms.Label
        Me.txtCVConvKNLPM = New System.Windows.Forms.TextBox
        Me.lblCvConvKNLiterMin = New System.Windows.Forms.Label
        Me.txtCVConvKNCFM = New System.Windows.Forms.TextBox
        Me.lblCVConvKNCFM = New System.Windows.Forms.Label
        Me.lblCvTALDEVANInstructions = New System.Windows.Forms.TextBox
        Me.lblCvEngInstructions = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.framePipeCost = New System.Windows.Forms.GroupBox
        Me.lblPipeCostHours = New System.Windows.Forms.Label
        Me.txtPipeHours = New System.Windows.Forms.TextBox
        Me.lblPipeCostQualifier = New System.Windows.Forms.Label
        Me.lblPipeLengthUnits = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.lblPipeAnnualCost = New System.Windows.Forms.Label
        Me.txtPipeCost = New System.Windows.Forms.TextBox
        Me.lblPipeTEL = New System.Windows.Forms.Label
        Me.txtPipeLength = New System.Windows.Forms.TextBox
        Me.lblPipePumpEff = New System.Windows.Forms.Label
        Me.txtPipePumpEff = New System.Windows.Forms.TextBox
        Me.lblPipeCostKW = New System.Windows.Forms.Label
        Me.txtPipeCOSTKWHR = New System.Windows.Forms.TextBox
        Me.lblPipeConvMetersSec = New System.Windows.Forms.Label
        Me.txtPipeVelocityMS = New System.Windows.Forms.TextBox
        Me.lblPipeConvFeetSec = New System.Windows.Forms.Label
        Me.txtPipeVelFTSEC = New System.Windows.Forms.TextBox
        Me.framePipeASHRAE = New System.Windows.Forms.GroupBox
        Me.txtPipeInstr = New System.Windows.Forms.TextBox
        Me.txtAshraeUnitLabel = New System.Windows.Forms.Label
        Me.lblPipeOperRange = New System.Windows.Forms.Label
        Me.txtASHRAEMaxValue = New System.Windows.Forms.TextBox
        Me.rbPipeOtherOperation = New System.Windows.Forms.RadioButton
        Me.rbPipeVarVolume = New System.Windows.Forms.RadioButton
        Me.lblPipeHoursYear = New System.Windows.Forms.Label
        Me.cboxPipeHoursofOperation = New System.Windows.Forms.ComboBox
        Me.lblPipeASHRAEInfo = New System.Windows.Forms.Label
        Me.lblPipeFrictionFactor = New System.Windows.Forms.Label
        Me.txtPipeFrictionFactor = New System.Windows.Forms.TextBox
        Me.lblPipeFlowType = New System.Windows.Forms.Label
        Me.txtPipeFlowType = New System.Windows.Forms.TextBox
        Me.lblPipeRelativeRoughness = New System.Windows.Forms.Label
        Me.txtPipeRelativeRoughness = New System.Windows.Forms.TextBox
        Me.lblPipeReynoldsNumber = New System.Windows.Forms.Label
        Me.txtReynoldsNumber = New System.Windows.Forms.TextBox
        Me.txtPipeCMH = New System.Windows.Forms.TextBox
        Me.lblPipeConvCMH = New System.Windows.Forms.Label
        Me.txtPipeCFM = New System.Windows.Forms.TextBox
        Me.lblPipeConvCFM = New System.Windows.Forms.Label
        Me.txtPipeFlowGPM = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPipeLPH = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPipeLPS = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtPipeLPM = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblPipeTitle = New System.Windows.Forms.GroupBox
        Me.lblPipeSteelNote2 = New System.Windows.Forms.Label
        Me.lblPipeSteelNote = New System.Windows.Forms.Label
        Me.lblPipeVelocity = New System.Windows.Forms.Label
        Me.lblPipeVelocityUnits = New System.Windows.Forms.Label
        Me.txtPipeVelocity = New System.Windows.Forms.TextBox
        Me.lblPipeFrictionLoss = New System.Windows.Forms.Label
        Me.lblPipeLossUnits = New System.Windows.Forms.Label
        Me.txtPipeLoss = New System.Windows.Forms.TextBox
        Me.lblPipeFlowUnits = New System.Windows.Forms.Label
        Me.lblPipeFlow = New System.Windows.Forms.Label
        Me.txtPipeFlow = New System.Windows.Forms.TextBox
        Me.lblPipeMaterial = New System.Windows.Forms.Label
        Me.lblPipeSize = New System.Windows.Forms.Label
        Me.cboxPipeMaterial = New System.Windows.Forms.ComboBox
        Me.cboxPipeSize = New System.Windows.Forms.ComboBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lblPDFlow = New System.Windows.Forms.Label
        Me.lblPDFlowUnit = New System.Windows.Forms.Label
        Me.txtPDFlow = New System.Windows.Forms.TextBox
        Me.txtPDPipeSize = New System.Windows.Forms.TextBox
        Me.lblPDpipeSize = New System.Windows.Forms.Label
        Me.txtPDSizeInstr = New System.Windows.Forms.TextBox
        Me.frameLenTELHelp = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPDBallQty = New System.Windows.Forms.TextBox
        Me.lblPDBall = New System.Windows.Forms.Label
        Me.cBoxPDReducer = New System.Windows.Forms.ComboBox
        Me.cBoxPDIncreaser = New System.Windows.Forms.ComboBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.cboxPDUnits4 = New System.Windows.Forms.ComboBox
        Me.txtPDComp4 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtPDEntranceSharpQty = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtPDEntranceProjQty = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtPDPipeExitQty = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblPDQtyButterfly = New System.Windows.Forms.Label
        Me.txtPDButterflyQty = New System.Windows.Forms.TextBox
        Me.lblPDButterfly = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtPDLiftCheckQty = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtPDHingedFootQty = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPDPoppetQty = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboxPDPumpSD = New System.Windows.Forms.ComboBox
        Me.cboxPDPumpTDV = New System.Windows.Forms.ComboBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.cboxPDUnits3 = New System.Windows.Forms.ComboBox
        Me.txtPDComp3 = New System.Windows.Forms.TextBox
        Me.cboxPDUnits2 = New System.Windows.Forms.ComboBox
        Me.txtPDComp2 = New System.Windows.Forms.TextBox
        Me.cboxPDUnits1 = New System.Windows.Forms.ComboBox
        Me.txtPDComp1 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtPDSwingQty = New System.Windows.Forms.TextBox
        Me.lblPDSwing = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtPDAngleQty = New System.Windows.Forms.TextBox
        Me.lblPDAngle = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtPDGateQty = New System.Windows.Forms.TextBox
        Me.lblPDGate = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtPDGlobeQty = New System.Windows.Forms.TextBox
        Me.lblPDGlobe = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtPDReturnQty = New System.Windows.Forms.TextBox
        Me.lblPDReturn = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtPDTeeBranchQty = New System.Windows.Forms.TextBox
        Me.lblPDTeeBranch = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtPDTeeLineQty = New System.Windows.Forms.TextBox
        Me.lblPDTeeLine = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtPDreg45Qty = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtPDLong90Qty = New System.Windows.Forms.TextBox
        Me.lblPDLong90 = New System.Windows.Forms.Label
        Me.txtPDReg90Qty = New System.Windows.Forms.TextBox
        Me.lblPDRegElbow = New System.Windows.Forms.Label
        Me.txtPDRun = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblPDRunUnits = New System.Windows.Forms.Label
        Me.checkLenTELHelp = New System.Windows.Forms.CheckBox
        Me.txtPDInstr1 = New System.Windows.Forms.TextBox
        Me.groupPDTotal = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPDConvTOTkPa = New System.Windows.Forms.TextBox
        Me.txtPDConvTOTFeet = New System.Windows.Forms.TextBox
        Me.txtPDConvTOTPSI = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblPDConvFeetTotUnits = New System.Windows.Forms.Label
        Me.lblPDConvMeterTOTUnits = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtPDConvTOTBars = New System.Windows.Forms.TextBox
        Me.txtPDConvTOTMeters = New System.Windows.Forms.TextBox
        Me.groupPDTEL = New System.Windows.Forms.GroupBox
        Me.txtPDConvTELFeet = New System.Windows.Forms.TextBox
        Me.lblPDConvFeetUnits = New System.Windows.Forms.Label
        Me.txtPDConvTELMeters = New System.Windows.Forms.TextBox
        Me.lblPDConvMeterUnits = New System.Windows.Forms.Label
        Me.lblLenTitle = New System.Windows.Forms.GroupBox
        Me.txtPDLength = New System.Windows.Forms.TextBox
        Me.picPDLockTotal = New System.Windows.Forms.PictureBox
        Me.lblPDLength = New System.Windows.Forms.Label
        Me.picPDLockLoss = New System.Windows.Forms.PictureBox
        Me.lblPDLengthUnits = New System.Windows.Forms.Label
        Me.picPDLockLength = New System.Windows.Forms.PictureBox
        Me.txtPDLoss = New System.Windows.Forms.TextBox
        Me.lblPDTotalUnits = New System.Windows.Forms.Label
        Me.lblPDLoss = New System.Windows.Forms.Label
        Me.lblPDTotal = New System.Windows.Forms.Label
        Me.lblPDLossUnits = New System.Windows.Forms.Label
        Me.txtPDTotal = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.txtNPSHInstr1 = New System.Windows.Forms.TextBox
        Me.lblNSPHVPInstruct = New System.Windows.Forms.TextBox
        Me.groupNPSH = New System.Windows.Forms.GroupBox
        Me.lblNPSHPointAUnits = New System.Windows.Forms.Label
        Me.txtNPSHPointA = New System.Windows.Forms.TextBox
        Me.lblNPSHDimZUnits = New System.Windows.Forms.Label
        Me.lblNPSHPointA = New System.Windows.Forms.Label
        Me.txtNPSHDimZ = New System.Windows.Forms.TextBox
        Me.lblSuctionLossUnits = New System.Windows.Forms.Label
        Me.lblNPSHHeight = New System.Windows.Forms.Label
        Me.lblNPSHElevation = New System.Windows.Forms.Label
        Me.lblNPSHEleUnits = New System.Windows.Forms.Label
        Me.checkNPSHVelHead = New System.Windows.Forms.CheckBox
        Me.lblNSPHAnswer = New System.Windows.Forms.Label
        Me.lblNPSHAnswerUnits = New System.Windows.Forms.Label
        Me.txtNPSHAnswer = New System.Windows.Forms.TextBox
        Me.txtNPSHFriction = New System.Windows.Forms.TextBox
        Me.lblNPSHLoss = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboxElevation = New System.Windows.Forms.ComboBox
        Me.txtNPSHInstr2 = New System.Windows.Forms.TextBox
        Me.groupNPSHType = New System.Windows.Forms.GroupBox
        Me.picNPSHType = New System.Windows.Forms.PictureBox
        Me.rbNPSHClosedTop = New System.Windows.Forms.RadioButton
        Me.rbNPSHClosedNear = New System.Windows.Forms.RadioButton
        Me.rbNPSHOpenAbove = New System.Windows.Forms.RadioButton
        Me.rbNPSHOpenBelow = New System.Windows.Forms.RadioButton
        Me.picNPSH4 = New System.Windows.Forms.PictureBox
        Me.picNPSH3 = New System.Windows.Forms.PictureBox
        Me.picNPSH1 = New System.Windows.Forms.PictureBox
        Me.picNPSH2 = New System.Windows.Forms.PictureBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtCSConvkPa = New System.Windows.Forms.TextBox
        Me.txtCSMinHeadInstructions = New System.Windows.Forms.TextBox
        Me.lblCSConvInches = New System.Windows.Forms.Label
        Me.txtCSConvInches = New System.Windows.Forms.TextBox
        Me.txtCSConvFlow = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.lblCSConvCMH = New System.Windows.Forms.Label
        Me.txtCSConvCMHr = New System.Windows.Forms.TextBox
        Me.txtCSConvCMM = New System.Windows.Forms.TextBox
        Me.lblCSConvCMM = New System.Windows.Forms.Label
        Me.txtCSLiterHr = New System.Windows.Forms.TextBox
        Me.lblCSConvLiterHour = New System.Windows.Forms.Label
        Me.txtCSLiterSec = New System.Windows.Forms.TextBox
        Me.lblCSConvLiterSec = New System.Windows.Forms.Label
        Me.txtCSLiterMin = New System.Windows.Forms.TextBox
        Me.lblCSConvLitersMin = New System.Windows.Forms.Label
        Me.txtCSConvCFM = New System.Windows.Forms.TextBox
        Me.lblCSConvCFM = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rbCSHead = New System.Windows.Forms.RadioButton
        Me.rbCSPressure = New System.Windows.Forms.RadioButton
        Me.groupCSUnits = New System.Windows.Forms.GroupBox
        Me.rbCSHeadInches = New System.Windows.Forms.RadioButton
        Me.rbCSHeadFeet = New System.Windows.Forms.RadioButton
        Me.rbCSTypeTDV_B = New System.Windows.Forms.RadioButton
        Me.rbCSTypeTDV = New System.Windows.Forms.RadioButton
        Me.rbCSTypeCS = New System.Windows.Forms.RadioButton
        Me.cboxValveSize = New System.Windows.Forms.ComboBox
        Me.lblCSValveSize = New System.Windows.Forms.Label
        Me.lblCSHeadUnits = New System.Windows.Forms.Label
        Me.lblCSHeadLoss = New System.Windows.Forms.Label
        Me.txtCSFlow = New System.Windows.Forms.TextBox
        Me.lblCSFlowRate = New System.Windows.Forms.Label
        Me.lblCSFlowUnits = New System.Windows.Forms.Label
        Me.txtCSHead = New System.Windows.Forms.TextBox
        Me.txtCSUserSetting = New System.Windows.Forms.TextBox
        Me.lblCSCvValue = New System.Windows.Forms.Label
        Me.lblCSetting = New System.Windows.Forms.Label
        Me.txtCSCvValue = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.lblCSConvMeters = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblCSConvFeet = New System.Windows.Forms.Label
        Me.txtCSConvBars = New System.Windows.Forms.TextBox
        Me.txtCSConvMeters = New System.Windows.Forms.TextBox
        Me.txtCSConvPSI = New System.Windows.Forms.TextBox
        Me.txtCSConvFeet = New System.Windows.Forms.TextBox
        Me.txtCSInstructions = New System.Windows.Forms.TextBox
        Me.groupCSMode = New System.Windows.Forms.GroupBox
        Me.rbCSPreSetMode = New System.Windows.Forms.RadioButton
        Me.rbCSGaugeMode = New System.Windows.Forms.RadioButton
        Me.ToolStripContainer2 = New System.Windows.Forms.ToolStripContainer
        Me.picMasterUnlock = New System.Windows.Forms.PictureBox
        Me.picMasterLock = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.groupTemperature = New System.Windows.Forms.GroupBox
        Me.lblFluidVPUnit = New System.Windows.Forms.Label
        Me.lblVaporPressure = New System.Windows.Forms.Label
        Me.txtFluidVP = New System.Windows.Forms.TextBox
        Me.lblFluidSHUnit = New System.Windows.Forms.Label
        Me.lblOutofRange = New System.Windows.Forms.Label
        Me.txtFluidSpecificHeat = New System.Windows.Forms.TextBox
        Me.lblFluidSpecificHeat = New System.Windows.Forms.Label
        Me.txtFluidSpecificGravity = New System.Windows.Forms.TextBox
        Me.lblSpecificGravity = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblViscosity = New System.Windows.Forms.Label
        Me.txtFluidViscosity = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtFluidConcentration = New System.Windows.Forms.TextBox
        Me.lblFluidPercentage = New System.Windows.Forms.Label
        Me.lblFluidTempUnit = New System.Windows.Forms.Label
        Me.lblMinFluidTemp = New System.Windows.Forms.Label
        Me.txtMinFluidTemperature = New System.Windows.Forms.TextBox
        Me.cboxFluidType = New System.Windows.Forms.ComboBox
        Me.ckboxCVTemperateWater = New System.Windows.Forms.CheckBox
        Me.frameUnits = New System.Windows.Forms.GroupBox
        Me.rbMetricUnits = New System.Windows.Forms.RadioButton
        Me.rbEnglishUnits = New System.Windows.Forms.RadioButton
        Me.lblLanguageFrame = New System.Windows.Forms.GroupBox
        Me.rbLanguageTALDEVAN = New System.Windows.Forms.RadioButton
        Me.rbLanguageENG = New System.Windows.Forms.RadioButton
        Me.txtDocument = New System.Windows.Forms.TextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.txtNPSHFlash = New System.Windows.Forms.TextBox
        Me.txtCSViscosity = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.lblTLTempLoadRelationship.SuspendLayout()
        CType(Me.picTLTempOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTLTempIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTLFlow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTLLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.lblCvTitle.SuspendLayout()
        CType(Me.picCVHead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCVFlow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCVCv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.framePipeCost.SuspendLayout()
        Me.framePipeASHRAE.SuspendLayout()
        Me.lblPipeTitle.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.frameLenTELHelp.SuspendLayout()
        Me.groupPDTotal.SuspendLayout()
        Me.groupPDTEL.SuspendLayout()
        Me.lblLenTitle.SuspendLayout()
        CType(Me.picPDLockTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPDLockLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPDLockLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.groupNPSH.SuspendLayout()
        Me.groupNPSHType.SuspendLayout()
        CType(Me.picNPSHType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNPSH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNPSH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNPSH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNPSH2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.groupCSUnits.SuspendLayout()
        Me.groupCSMode.SuspendLayout()
        Me.ToolStripContainer2.ContentPanel.SuspendLayout()
        Me.ToolStripContainer2.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer2.SuspendLayout()
        CType(Me.picMasterUnlock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMasterLock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupTemperature.SuspendLayout()
        Me.frameUnits.SuspendLayout()
        Me.lblLanguageFrame.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.ItemSize = New System.Drawing.Size(168, 18)
        Me.TabControl1.Location = New System.Drawing.Point(10, 151)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(6, 4)
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(829, 456)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.txtTLMBHEWarning)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.lblTLTempLoadRelationship)
        Me.TabPage1.Controls.Add(Me.txtTLConGPM)
        Me.TabPage1.Controls.Add(Me.lblTLFlowGPM)
        Me.TabPage1.Controls.Add(Me.lblTLConvCMH)
        Me.TabPage1.Controls.Add(Me.txtTLcmh)
        Me.TabPage1.Controls.Add(Me.txtTLCMM)
        Me.TabPage1.Controls.Add(Me.lbTLConvcmm)
        Me.TabPage1.Controls.Add(Me.txtTLKw)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtTLLiterHour)
        Me.TabPage1.Controls.Add(Me.lblTLConvLiterHour)
        Me.TabPage1.Controls.Add(Me.txtTLLiterSec)
        Me.TabPage1.Controls.Add(Me.lblTLConvLiterSec)
        Me.TabPage1.Controls.Add(Me.txtTLLiterMin)
        Me.TabPage1.Controls.Add(Me.lblTLConvLitersMin)
        Me.TabPage1.Controls.Add(Me.txtTLCFM)
        Me.TabPage1.Controls.Add(Me.lblTLConvCFM)
        Me.TabPage1.Controls.Add(Me.txtTLBTUHR)
        Me.TabPage1.Controls.Add(Me.lblTLBTUHR)
        Me.TabPage1.Controls.Add(Me.txtTLGPMTon)
        Me.TabPage1.Controls.Add(Me.lblTLGPMTON)
        Me.TabPage1.Controls.Add(Me.txtTLTon)
        Me.TabPage1.Controls.Add(Me.lblTLTons)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(821, 430)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Temp/Load"
        '
        'txtTLMBHEWarning
        '
        Me.txtTLMBHEWarning.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTLMBHEWarning.ForeColor = System.Drawing.Color.Black
        Me.txtTLMBHEWarning.Location = New System.Drawing.Point(8, 340)
        Me.txtTLMBHEWarning.Multiline = True
        Me.txtTLMBHEWarning.Name = "txtTLMBHEWarning"
        Me.txtTLMBHEWarning.ReadOnly = True
        Me.txtTLMBHEWarning.Size = New System.Drawing.Size(293, 47)
        Me.txtTLMBHEWarning.TabIndex = 42
        Me.txtTLMBHEWarning.Text = "MBH indicates 1,000 BTU's Per Hour in this application which is typical for the H" & _
            "VAC industry.   MBH is sometimes defined as 1 million BTU's/HR so be watchful."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 370)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 41
        '
        'lblTLTempLoadRelationship
        '
        Me.lblTLTempLoadRelationship.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblTLWarnTemp)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.picTLTempOut)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.picTLTempIn)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.picTLFlow)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.picTLLoad)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.txtTLTempLow)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.txtTLTempHigh)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.txtTLLoad)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblTLTempIn)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblTLTempOut)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblTempUnit)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblTempUnit2)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblFlowUnit)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblTLFlowRate)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.txtTLFlow)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblTLLoad)
        Me.lblTLTempLoadRelationship.Controls.Add(Me.lblLoadUnit)
        Me.lblTLTempLoadRelationship.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTLTempLoadRelationship.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLTempLoadRelationship.ForeColor = System.Drawing.Color.Black
        Me.lblTLTempLoadRelationship.Location = New System.Drawing.Point(8, 8)
        Me.lblTLTempLoadRelationship.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTLTempLoadRelationship.Name = "lblTLTempLoadRelationship"
        Me.lblTLTempLoadRelationship.Size = New System.Drawing.Size(259, 292)
        Me.lblTLTempLoadRelationship.TabIndex = 39
        Me.lblTLTempLoadRelationship.TabStop = False
        Me.lblTLTempLoadRelationship.Text = "Temperature/Load Relationship"
        '
        'lblTLWarnTemp
        '
        Me.lblTLWarnTemp.AutoSize = True
        Me.lblTLWarnTemp.ForeColor = System.Drawing.Color.Red
        Me.lblTLWarnTemp.Location = New System.Drawing.Point(6, 79)
        Me.lblTLWarnTemp.Name = "lblTLWarnTemp"
        Me.lblTLWarnTemp.Size = New System.Drawing.Size(23, 13)
        Me.lblTLWarnTemp.TabIndex = 44
        Me.lblTLWarnTemp.Text = "    "
        '
        'picTLTempOut
        '
        Me.picTLTempOut.Image = CType(resources.GetObject("picTLTempOut.Image"), System.Drawing.Image)
        Me.picTLTempOut.InitialImage = CType(resources.GetObject("picTLTempOut.InitialImage"), System.Drawing.Image)
        Me.picTLTempOut.Location = New System.Drawing.Point(112, 49)
        Me.picTLTempOut.Name = "picTLTempOut"
        Me.picTLTempOut.Size = New System.Drawing.Size(17, 17)
        Me.picTLTempOut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTLTempOut.TabIndex = 43
        Me.picTLTempOut.TabStop = False
        '
        'picTLTempIn
        '
        Me.picTLTempIn.ErrorImage = My.Resources.Resources.lock2g
        Me.picTLTempIn.Image = My.Resources.Resources.lock2g
        Me.picTLTempIn.InitialImage = CType(resources.GetObject("picTLTempIn.InitialImage"), System.Drawing.Image)
        Me.picTLTempIn.Location = New System.Drawing.Point(5, 49)
        Me.picTLTempIn.Name = "picTLTempIn"
        Me.picTLTempIn.Size = New System.Drawing.Size(17, 17)
        Me.picTLTempIn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTLTempIn.TabIndex = 42
        Me.picTLTempIn.TabStop = False
        '
        'picTLFlow
        '
        Me.picTLFlow.Image = CType(resources.GetObject("picTLFlow.Image"), System.Drawing.Image)
        Me.picTLFlow.InitialImage = CType(resources.GetObject("picTLFlow.InitialImage"), System.Drawing.Image)
        Me.picTLFlow.Location = New System.Drawing.Point(4, 134)
        Me.picTLFlow.Name = "picTLFlow"
        Me.picTLFlow.Size = New System.Drawing.Size(17, 17)
        Me.picTLFlow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTLFlow.TabIndex = 41
        Me.picTLFlow.TabStop = False
        '
        'picTLLoad
        '
        Me.picTLLoad.Image = CType(resources.GetObject("picTLLoad.Image"), System.Drawing.Image)
        Me.picTLLoad.InitialImage = CType(resources.GetObject("picTLLoad.InitialImage"), System.Drawing.Image)
        Me.picTLLoad.Location = New System.Drawing.Point(4, 197)
        Me.picTLLoad.Name = "picTLLoad"
        Me.picTLLoad.Size = New System.Drawing.Size(17, 17)
        Me.picTLLoad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTLLoad.TabIndex = 40
        Me.picTLLoad.TabStop = False
        '
        'txtTLTempLow
        '
        Me.txtTLTempLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTLTempLow.ForeColor = System.Drawing.Color.Black
        Me.txtTLTempLow.Location = New System.Drawing.Point(27, 49)
        Me.txtTLTempLow.Name = "txtTLTempLow"
        Me.txtTLTempLow.Size = New System.Drawing.Size(56, 20)
        Me.txtTLTempLow.TabIndex = 2
        Me.txtTLTempLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTLTempHigh
        '
        Me.txtTLTempHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTLTempHigh.ForeColor = System.Drawing.Color.Black
        Me.txtTLTempHigh.Location = New System.Drawing.Point(135, 50)
        Me.txtTLTempHigh.Name = "txtTLTempHigh"
        Me.txtTLTempHigh.Size = New System.Drawing.Size(59, 20)
        Me.txtTLTempHigh.TabIndex = 3
        Me.txtTLTempHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTLLoad
        '
        Me.txtTLLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTLLoad.ForeColor = System.Drawing.Color.Black
        Me.txtTLLoad.Location = New System.Drawing.Point(27, 197)
        Me.txtTLLoad.Name = "txtTLLoad"
        Me.txtTLLoad.Size = New System.Drawing.Size(56, 20)
        Me.txtTLLoad.TabIndex = 5
        Me.txtTLLoad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLTempIn
        '
        Me.lblTLTempIn.AutoSize = True
        Me.lblTLTempIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLTempIn.ForeColor = System.Drawing.Color.Black
        Me.lblTLTempIn.Location = New System.Drawing.Point(24, 33)
        Me.lblTLTempIn.Name = "lblTLTempIn"
        Me.lblTLTempIn.Size = New System.Drawing.Size(59, 13)
        Me.lblTLTempIn.TabIndex = 6
        Me.lblTLTempIn.Text = "Temp (low)"
        '
        'lblTLTempOut
        '
        Me.lblTLTempOut.AutoSize = True
        Me.lblTLTempOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLTempOut.ForeColor = System.Drawing.Color.Black
        Me.lblTLTempOut.Location = New System.Drawing.Point(132, 33)
        Me.lblTLTempOut.Name = "lblTLTempOut"
        Me.lblTLTempOut.Size = New System.Drawing.Size(63, 13)
        Me.lblTLTempOut.TabIndex = 7
        Me.lblTLTempOut.Text = "Temp (high)"
        '
        'lblTempUnit
        '
        Me.lblTempUnit.AutoSize = True
        Me.lblTempUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempUnit.ForeColor = System.Drawing.Color.Black
        Me.lblTempUnit.Location = New System.Drawing.Point(89, 51)
        Me.lblTempUnit.Name = "lblTempUnit"
        Me.lblTempUnit.Size = New System.Drawing.Size(17, 13)
        Me.lblTempUnit.TabIndex = 8
        Me.lblTempUnit.Text = "˚F"
        '
        'lblTempUnit2
        '
        Me.lblTempUnit2.AutoSize = True
        Me.lblTempUnit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempUnit2.ForeColor = System.Drawing.Color.Black
        Me.lblTempUnit2.Location = New System.Drawing.Point(200, 53)
        Me.lblTempUnit2.Name = "lblTempUnit2"
        Me.lblTempUnit2.Size = New System.Drawing.Size(17, 13)
        Me.lblTempUnit2.TabIndex = 9
        Me.lblTempUnit2.Text = "˚F"
        '
        'lblFlowUnit
        '
        Me.lblFlowUnit.AutoSize = True
        Me.lblFlowUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowUnit.ForeColor = System.Drawing.Color.Black
        Me.lblFlowUnit.Location = New System.Drawing.Point(89, 137)
        Me.lblFlowUnit.Name = "lblFlowUnit"
        Me.lblFlowUnit.Size = New System.Drawing.Size(31, 13)
        Me.lblFlowUnit.TabIndex = 32
        Me.lblFlowUnit.Text = "GPM"
        '
        'lblTLFlowRate
        '
        Me.lblTLFlowRate.AutoSize = True
        Me.lblTLFlowRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLFlowRate.ForeColor = System.Drawing.Color.Black
        Me.lblTLFlowRate.Location = New System.Drawing.Point(24, 118)
        Me.lblTLFlowRate.Name = "lblTLFlowRate"
        Me.lblTLFlowRate.Size = New System.Drawing.Size(55, 13)
        Me.lblTLFlowRate.TabIndex = 10
        Me.lblTLFlowRate.Text = "Flow Rate"
        '
        'txtTLFlow
        '
        Me.txtTLFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTLFlow.ForeColor = System.Drawing.Color.Black
        Me.txtTLFlow.Location = New System.Drawing.Point(27, 134)
        Me.txtTLFlow.Name = "txtTLFlow"
        Me.txtTLFlow.Size = New System.Drawing.Size(56, 20)
        Me.txtTLFlow.TabIndex = 31
        Me.txtTLFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLLoad
        '
        Me.lblTLLoad.AutoSize = True
        Me.lblTLLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLLoad.ForeColor = System.Drawing.Color.Black
        Me.lblTLLoad.Location = New System.Drawing.Point(24, 181)
        Me.lblTLLoad.Name = "lblTLLoad"
        Me.lblTLLoad.Size = New System.Drawing.Size(31, 13)
        Me.lblTLLoad.TabIndex = 12
        Me.lblTLLoad.Text = "Load"
        '
        'lblLoadUnit
        '
        Me.lblLoadUnit.AutoSize = True
        Me.lblLoadUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadUnit.ForeColor = System.Drawing.Color.Black
        Me.lblLoadUnit.Location = New System.Drawing.Point(89, 200)
        Me.lblLoadUnit.Name = "lblLoadUnit"
        Me.lblLoadUnit.Size = New System.Drawing.Size(31, 13)
        Me.lblLoadUnit.TabIndex = 13
        Me.lblLoadUnit.Text = "MBH"
        '
        'txtTLConGPM
        '
        Me.txtTLConGPM.Enabled = False
        Me.txtTLConGPM.ForeColor = System.Drawing.Color.Black
        Me.txtTLConGPM.Location = New System.Drawing.Point(465, 23)
        Me.txtTLConGPM.Name = "txtTLConGPM"
        Me.txtTLConGPM.Size = New System.Drawing.Size(88, 20)
        Me.txtTLConGPM.TabIndex = 38
        Me.txtTLConGPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLFlowGPM
        '
        Me.lblTLFlowGPM.AutoSize = True
        Me.lblTLFlowGPM.Location = New System.Drawing.Point(559, 26)
        Me.lblTLFlowGPM.Name = "lblTLFlowGPM"
        Me.lblTLFlowGPM.Size = New System.Drawing.Size(31, 13)
        Me.lblTLFlowGPM.TabIndex = 37
        Me.lblTLFlowGPM.Text = "GPM"
        '
        'lblTLConvCMH
        '
        Me.lblTLConvCMH.AutoSize = True
        Me.lblTLConvCMH.Location = New System.Drawing.Point(559, 103)
        Me.lblTLConvCMH.Name = "lblTLConvCMH"
        Me.lblTLConvCMH.Size = New System.Drawing.Size(85, 13)
        Me.lblTLConvCMH.TabIndex = 36
        Me.lblTLConvCMH.Text = "Cubic Meters/Hr"
        '
        'txtTLcmh
        '
        Me.txtTLcmh.Enabled = False
        Me.txtTLcmh.ForeColor = System.Drawing.Color.Black
        Me.txtTLcmh.Location = New System.Drawing.Point(465, 100)
        Me.txtTLcmh.Name = "txtTLcmh"
        Me.txtTLcmh.Size = New System.Drawing.Size(88, 20)
        Me.txtTLcmh.TabIndex = 35
        Me.txtTLcmh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTLCMM
        '
        Me.txtTLCMM.Enabled = False
        Me.txtTLCMM.ForeColor = System.Drawing.Color.Black
        Me.txtTLCMM.Location = New System.Drawing.Point(465, 74)
        Me.txtTLCMM.Name = "txtTLCMM"
        Me.txtTLCMM.Size = New System.Drawing.Size(88, 20)
        Me.txtTLCMM.TabIndex = 34
        Me.txtTLCMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbTLConvcmm
        '
        Me.lbTLConvcmm.AutoSize = True
        Me.lbTLConvcmm.Location = New System.Drawing.Point(559, 77)
        Me.lbTLConvcmm.Name = "lbTLConvcmm"
        Me.lbTLConvcmm.Size = New System.Drawing.Size(91, 13)
        Me.lbTLConvcmm.TabIndex = 33
        Me.lbTLConvcmm.Text = "Cubic Meters/Min"
        '
        'txtTLKw
        '
        Me.txtTLKw.Enabled = False
        Me.txtTLKw.ForeColor = System.Drawing.Color.Black
        Me.txtTLKw.Location = New System.Drawing.Point(287, 120)
        Me.txtTLKw.Name = "txtTLKw"
        Me.txtTLKw.Size = New System.Drawing.Size(88, 20)
        Me.txtTLKw.TabIndex = 30
        Me.txtTLKw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(381, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "kW"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTLLiterHour
        '
        Me.txtTLLiterHour.Enabled = False
        Me.txtTLLiterHour.ForeColor = System.Drawing.Color.Black
        Me.txtTLLiterHour.Location = New System.Drawing.Point(465, 178)
        Me.txtTLLiterHour.Name = "txtTLLiterHour"
        Me.txtTLLiterHour.Size = New System.Drawing.Size(88, 20)
        Me.txtTLLiterHour.TabIndex = 28
        Me.txtTLLiterHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLConvLiterHour
        '
        Me.lblTLConvLiterHour.AutoSize = True
        Me.lblTLConvLiterHour.Location = New System.Drawing.Point(559, 181)
        Me.lblTLConvLiterHour.Name = "lblTLConvLiterHour"
        Me.lblTLConvLiterHour.Size = New System.Drawing.Size(48, 13)
        Me.lblTLConvLiterHour.TabIndex = 27
        Me.lblTLConvLiterHour.Text = "Liters/Hr"
        Me.lblTLConvLiterHour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTLLiterSec
        '
        Me.txtTLLiterSec.Enabled = False
        Me.txtTLLiterSec.ForeColor = System.Drawing.Color.Black
        Me.txtTLLiterSec.Location = New System.Drawing.Point(465, 126)
        Me.txtTLLiterSec.Name = "txtTLLiterSec"
        Me.txtTLLiterSec.Size = New System.Drawing.Size(88, 20)
        Me.txtTLLiterSec.TabIndex = 26
        Me.txtTLLiterSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLConvLiterSec
        '
        Me.lblTLConvLiterSec.AutoSize = True
        Me.lblTLConvLiterSec.Location = New System.Drawing.Point(559, 129)
        Me.lblTLConvLiterSec.Name = "lblTLConvLiterSec"
        Me.lblTLConvLiterSec.Size = New System.Drawing.Size(56, 13)
        Me.lblTLConvLiterSec.TabIndex = 25
        Me.lblTLConvLiterSec.Text = "Liters/Sec"
        Me.lblTLConvLiterSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTLLiterMin
        '
        Me.txtTLLiterMin.Enabled = False
        Me.txtTLLiterMin.ForeColor = System.Drawing.Color.Black
        Me.txtTLLiterMin.Location = New System.Drawing.Point(465, 152)
        Me.txtTLLiterMin.Name = "txtTLLiterMin"
        Me.txtTLLiterMin.Size = New System.Drawing.Size(88, 20)
        Me.txtTLLiterMin.TabIndex = 24
        Me.txtTLLiterMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLConvLitersMin
        '
        Me.lblTLConvLitersMin.AutoSize = True
        Me.lblTLConvLitersMin.Location = New System.Drawing.Point(559, 155)
        Me.lblTLConvLitersMin.Name = "lblTLConvLitersMin"
        Me.lblTLConvLitersMin.Size = New System.Drawing.Size(54, 13)
        Me.lblTLConvLitersMin.TabIndex = 23
        Me.lblTLConvLitersMin.Text = "Liters/Min"
        Me.lblTLConvLitersMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTLCFM
        '
        Me.txtTLCFM.Enabled = False
        Me.txtTLCFM.ForeColor = System.Drawing.Color.Black
        Me.txtTLCFM.Location = New System.Drawing.Point(465, 48)
        Me.txtTLCFM.Name = "txtTLCFM"
        Me.txtTLCFM.Size = New System.Drawing.Size(88, 20)
        Me.txtTLCFM.TabIndex = 21
        Me.txtTLCFM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLConvCFM
        '
        Me.lblTLConvCFM.AutoSize = True
        Me.lblTLConvCFM.Location = New System.Drawing.Point(559, 49)
        Me.lblTLConvCFM.Name = "lblTLConvCFM"
        Me.lblTLConvCFM.Size = New System.Drawing.Size(80, 13)
        Me.lblTLConvCFM.TabIndex = 20
        Me.lblTLConvCFM.Text = "Cubic Feet/Min"
        '
        'txtTLBTUHR
        '
        Me.txtTLBTUHR.Enabled = False
        Me.txtTLBTUHR.ForeColor = System.Drawing.Color.Black
        Me.txtTLBTUHR.Location = New System.Drawing.Point(287, 88)
        Me.txtTLBTUHR.Name = "txtTLBTUHR"
        Me.txtTLBTUHR.Size = New System.Drawing.Size(88, 20)
        Me.txtTLBTUHR.TabIndex = 19
        Me.txtTLBTUHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLBTUHR
        '
        Me.lblTLBTUHR.AutoSize = True
        Me.lblTLBTUHR.Location = New System.Drawing.Point(381, 91)
        Me.lblTLBTUHR.Name = "lblTLBTUHR"
        Me.lblTLBTUHR.Size = New System.Drawing.Size(52, 13)
        Me.lblTLBTUHR.TabIndex = 18
        Me.lblTLBTUHR.Text = "BTU's/Hr"
        Me.lblTLBTUHR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTLGPMTon
        '
        Me.txtTLGPMTon.Enabled = False
        Me.txtTLGPMTon.ForeColor = System.Drawing.Color.Black
        Me.txtTLGPMTon.Location = New System.Drawing.Point(287, 54)
        Me.txtTLGPMTon.Name = "txtTLGPMTon"
        Me.txtTLGPMTon.Size = New System.Drawing.Size(88, 20)
        Me.txtTLGPMTon.TabIndex = 17
        Me.txtTLGPMTon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLGPMTON
        '
        Me.lblTLGPMTON.AutoSize = True
        Me.lblTLGPMTON.Location = New System.Drawing.Point(381, 57)
        Me.lblTLGPMTON.Name = "lblTLGPMTON"
        Me.lblTLGPMTON.Size = New System.Drawing.Size(55, 13)
        Me.lblTLGPMTON.TabIndex = 16
        Me.lblTLGPMTON.Text = "GPM/Ton"
        Me.lblTLGPMTON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTLTon
        '
        Me.txtTLTon.Enabled = False
        Me.txtTLTon.ForeColor = System.Drawing.Color.Black
        Me.txtTLTon.Location = New System.Drawing.Point(287, 20)
        Me.txtTLTon.Name = "txtTLTon"
        Me.txtTLTon.Size = New System.Drawing.Size(88, 20)
        Me.txtTLTon.TabIndex = 15
        Me.txtTLTon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTLTons
        '
        Me.lblTLTons.AutoSize = True
        Me.lblTLTons.Location = New System.Drawing.Point(381, 23)
        Me.lblTLTons.Name = "lblTLTons"
        Me.lblTLTons.Size = New System.Drawing.Size(31, 13)
        Me.lblTLTons.TabIndex = 14
        Me.lblTLTons.Text = "Tons"
        Me.lblTLTons.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Image4
        Me.PictureBox4.Location = New System.Drawing.Point(319, 259)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(353, 137)
        Me.PictureBox4.TabIndex = 40
        Me.PictureBox4.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.txtCVConvUNkPa)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtCVConvKNkPa)
        Me.TabPage2.Controls.Add(Me.lblCvTitle)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.lblCVConvUNmeters)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.lblCVConvUNFeet)
        Me.TabPage2.Controls.Add(Me.lblCvConvUNLiterHr)
        Me.TabPage2.Controls.Add(Me.lblCvConvUNLiterSec)
        Me.TabPage2.Controls.Add(Me.lblCvConvUNLiterMin)
        Me.TabPage2.Controls.Add(Me.lblCVConvUnCFM)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region
End Class
