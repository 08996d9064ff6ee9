Option Strict Off
Option Explicit On
Imports System.Drawing.Drawing2D
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' With Option Strict Off and no As clause this field is an Object holding a Double, so
	''' arithmetic on it is late-bound.
	''' </summary>
	Dim gFluidDensity = 8.33333334#
	
	''' <summary>
	''' VB bounds are inclusive upper indices, so this table holds 11 by 16 entries, and the same
	''' holds for every array below.
	''' </summary>
	Dim gPGValues(10, 15) As Double ' Pressure Gradient Curve (First Coordinate = 0 at Saturation Pressure, = 1 at 100 psig) (Second Coordinate = 0 to 15 values of Tc)
    Dim gEGValues(38, 12) As Double ' HME Equivalent Length (First Coordinate = 0 to 38 values) (Second Coordinate = 0 to 12 values of Tc)
	Dim gPipeDia(3, 23) As Double ' Dia in Inches (First Coordinate = 0 to 3 values ResGas/ResLiquid/CondLiq/CondGas) (Second Coordinate = 0 to 23 values of Pipe Sizes)
	Dim gPipeArea(3, 23) As Double ' Area in Sq Ft (First Coordinate = 0 to 3 values ResGas/ResLiquid/CondLiq/CondGas) (Second Coordinate = 0 to 23 values of Pipe Sizes)
	Dim gPipeFlowMax(23) As Double ' Max Mass Flow for WV Restriction <16> (First Coordinate = 0 to 23 values of Pipe Sizes)
	Dim gPipeAshraeMax(3, 2, 9) As Double ' Ashrae Max Velocities (First Coordinate = 0 to 3 values ResGas/ResLiquid/CondLiq) (Second Coordinate = 0 to 2 values Res/Cond) (Third Coordinate = 0 to 9 values Pressure = 150 to 700 in 50 increments)
	
	''' <summary>
	''' Index i names the spring whose values sit at gCSValues(i, *), so both arrays must keep the
	''' same first bound.
	''' </summary>
	Dim gCSSize(42) As String ' Compression Spring Sizes (First Coordinate = 0 to 42 values)
	Dim gCSValues(42, 2, 18) As Double ' Compression Spring Values (First Coordinate = 0 to 42 values of Size) (Second Coordinate = 0 to 2 for values (WC, Wv)) (Third Coordinate = 0 to 18 values)
	
	''' <summary>
	''' Size strings and values pair by identical indices, as do the reducer and increaser arrays
	''' below.
	''' </summary>
	Dim gSDSize(13, 3) As String ' Diaphragm Values Sizes (First Coordinate = 0 to 13 values) (Second Coordinate = 0 to 3 different sizes of 2000#, 4000#, 6000#, 8000#)
	Dim gSDValues(13, 3) As Double ' Diaphragm Values (First Coordinate = 0 to 13 values) (Second Coordinate = 0 to 3 different sizes of 2000#, 4000#, 6000#, 8000#)
	
	Dim gReducer(19, 5) As String ' Reducer Fitting Sizes (First Coordinate = 0 to 19 values) (Second Coordinate = 0 to 5 different increments of 0.5, 1, 1.5, 2, 2.5, and 3)
	Dim gReducerValue(19, 5) As Double ' Reducer Fitting Values (First Coordinate = 0 to 19 values) (Second Coordinate = 0 to 5 different increments of 0.5, 1, 1.5, 2, 2.5, and 3)
	
	Dim gIncreaser(19, 5) As String ' Increaser Fitting Sizes (First Coordinate = 0 to 19 values) (Second Coordinate = 0 to 5 different increments of 0.5, 1, 1.5, 2, 2.5, and 3)
	Dim gIncreaserValue(19, 5) As Double ' Increaser Fitting Values (First Coordinate = 0 to 19 values) (Second Coordinate = 0 to 5 different increments of 0.5, 1, 1.5, 2, 2.5, and 3)
	
	Dim gKValue(15, 19) As Single ' K Values for 180 and 90 Deg Elbows (First Coordinate = materials) (Second Coordinate = pipe sizes)
	
	Dim gAtmPressure(9) As Single
#Region "Windows Form Designer generated code"
	Public Sub New()
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer adds no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so base disposal runs even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
	'Required by the Windows Form Designer
#End Region
End Class
