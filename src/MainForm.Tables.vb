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
	Dim gPGValues(10, 15) As Double ' Propylene Glycol Coefficients (First Coordinate = 1 to 10 for 10% to 100% concentration) (Second Coordinate = 1 to 14 coefficients; 5 to 8 specific gravity, 9 to 12 viscosity)
    Dim gEGValues(38, 12) As Double ' Ethylene Glycol Coefficients (First Coordinate = 1 to 10 specific gravity by concentration, 11 to 38 viscosity curves) (Second Coordinate = 1 to 12 coefficients)
	Dim gPipeDia(3, 23) As Double ' Inside Dia in Feet (First Coordinate = 1 to 3 pipe materials: Steel, Type L Copper, PVC/CPVC) (Second Coordinate = 1 to 23 values of Pipe Sizes)
	Dim gPipeArea(3, 23) As Double ' Area in Sq Ft (First Coordinate = 1 to 3 pipe materials: Steel, Type L Copper, PVC/CPVC) (Second Coordinate = 1 to 23 values of Pipe Sizes)
	Dim gPipeFlowMax(23) As Double ' Max Flow in GPM (First Coordinate = 1 to 23 values of Pipe Sizes)
	Dim gPipeAshraeMax(3, 2, 9) As Double ' Ashrae 90.1 Max Rates (First Coordinate = 1 to 3 bands of Hours of Operation) (Second Coordinate = 1 Other, 2 Variable Flow Operation) (Third Coordinate = 1 to 8 GPM for 2-1/2 to 12 in, 9 Velocity in fps above 12 in)
	
	''' <summary>
	''' Index i names the valve whose values sit at gCSValues(i, *), so both arrays must keep the
	''' same first bound.
	''' </summary>
	Dim gCSSize(42) As String ' Circuit Setter and Triple Duty Valve Sizes (First Coordinate = 1 to 42 values)
	Dim gCSValues(42, 2, 18) As Double ' Valve Values (First Coordinate = 1 to 42 values of Size) (Second Coordinate = 1 Pre-Set, 2 Gauge mode) (Third Coordinate = 1 lowest setting, 2 highest setting, 3 step, 4 to 18 Cv at each setting)
	
	''' <summary>
	''' Size strings and values pair by identical indices, as do the reducer and increaser arrays
	''' below.
	''' </summary>
	Dim gSDSize(13, 3) As String ' Pump Suction Diffuser Sizes (First Coordinate = 1 to 13 values of Pipe Sizes) (Second Coordinate = 1 to 3 diffusers for that pipe size)
	Dim gSDValues(13, 3) As Double ' Pump Suction Diffuser Cv Values (First Coordinate = 1 to 13 values of Pipe Sizes) (Second Coordinate = 1 to 3 diffusers for that pipe size)
	
	Dim gReducer(19, 5) As String ' Reducer Fitting Sizes (First Coordinate = 1 to 19 values of Pipe Sizes) (Second Coordinate = 1 to 5 pipe sizes smaller)
	Dim gReducerValue(19, 5) As Double ' Reducer Fitting Values (First Coordinate = 1 to 19 values of Pipe Sizes) (Second Coordinate = 1 to 5 pipe sizes smaller)
	
	Dim gIncreaser(19, 5) As String ' Increaser Fitting Sizes (First Coordinate = 1 to 19 values of Pipe Sizes) (Second Coordinate = 1 to 5 pipe sizes larger)
	Dim gIncreaserValue(19, 5) As Double ' Increaser Fitting Values (First Coordinate = 1 to 19 values of Pipe Sizes) (Second Coordinate = 1 to 5 pipe sizes larger)
	
	Dim gKValue(15, 19) As Single ' K Values for Fittings and Valves (First Coordinate = 1 to 15 fitting types) (Second Coordinate = pipe sizes)
	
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
