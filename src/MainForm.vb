<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents wraps each field in a property so Handles clauses stay wired; assigning another
    ''' control to one of these fields detaches the handlers from the old instance and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtTLTon As System.Windows.Forms.TextBox
    Friend WithEvents lblTLTons As System.Windows.Forms.Label
    Friend WithEvents lblLoadUnit As System.Windows.Forms.Label
    Friend WithEvents lblTLLoad As System.Windows.Forms.Label
    Friend WithEvents lblTLFlowRate As System.Windows.Forms.Label
    Friend WithEvents lblTempUnit2 As System.Windows.Forms.Label
    Friend WithEvents lblTempUnit As System.Windows.Forms.Label
    Friend WithEvents lblTLTempOut As System.Windows.Forms.Label
    Friend WithEvents lblTLTempIn As System.Windows.Forms.Label
    Friend WithEvents txtTLLoad As System.Windows.Forms.TextBox
    Friend WithEvents txtTLTempHigh As System.Windows.Forms.TextBox
    Friend WithEvents txtTLTempLow As System.Windows.Forms.TextBox
    Friend WithEvents txtTLBTUHR As System.Windows.Forms.TextBox
    Friend WithEvents lblTLBTUHR As System.Windows.Forms.Label
    Friend WithEvents txtTLGPMTon As System.Windows.Forms.TextBox
    Friend WithEvents lblTLGPMTON As System.Windows.Forms.Label
    Friend WithEvents txtTLCFM As System.Windows.Forms.TextBox
    Friend WithEvents lblTLConvCFM As System.Windows.Forms.Label
    Friend WithEvents ToolStripContainer2 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A GroupBox despite the lbl prefix; its Text property is the frame caption.
    ''' </summary>
    Friend WithEvents lblLanguageFrame As System.Windows.Forms.GroupBox
    Friend WithEvents rbLanguageTALDEVAN As System.Windows.Forms.RadioButton
    Friend WithEvents rbLanguageENG As System.Windows.Forms.RadioButton
    Friend WithEvents frameUnits As System.Windows.Forms.GroupBox
    Friend WithEvents rbEnglishUnits As System.Windows.Forms.RadioButton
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
    Friend WithEvents txtCVCv As System.Windows.Forms.TextBox
    Friend WithEvents lblKnownFlowUnit As System.Windows.Forms.Label
    Friend WithEvents lblKnownFlow As System.Windows.Forms.Label
    Friend WithEvents txtCVKNFlow As System.Windows.Forms.TextBox
    Friend WithEvents lblUnKnownFlowUnit As System.Windows.Forms.Label
    Friend WithEvents lblUnKnownFlow As System.Windows.Forms.Label
    Friend WithEvents txtCVUNFlow As System.Windows.Forms.TextBox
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
    Friend WithEvents txtPDEntranceSharpQty As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtPDEntranceProjQty As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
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
    Friend WithEvents cBoxPDReducer As System.Windows.Forms.ComboBox
    Friend WithEvents cBoxPDIncreaser As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents cboxPDUnits4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPDComp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtPDLiftCheckQty As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtPDRun As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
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
    Private gFriction As Double
    Private gPipeTEL As Double
    Private gTotalDrop As Double
    Private gFluidCode As String
    Private gUseTemperateWater As Boolean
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
    ''' These temperature flags all start False, so at load no temperature is locked, focused or
    ''' solved for until a handler sets one.
    ''' </summary>
    Private gTLSolve4Templow As Boolean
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
    Private gPDLockLength As Double
    Private gPDLockTotal As Double

    Private gPDSolve4Loss As Double
    Private gPDSolve4Length As Double
    Private gPDSolve4Total As Double

    Private gPDLossFocus As Double
    Private gPDLengthFocus As Double
    Private gPDTotalFocus As Double
    ''' <summary>
    ''' These four selections are Strings and start as Nothing until a handler stores the chosen
    ''' item.
    ''' </summary>
    Private gPDTDVSelected As String
    Private gPDSDSelected As String
    Private gPDReducerSelected As String
    Private gPDIncrSelected As String

    ' Control Setup

    ''' <summary>
    ''' Nothing until assigned, like gCSHeadUnits below.
    ''' </summary>
    Private gCSHeadMode As String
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
    Private gNPSHPressreA As Double
End Class
