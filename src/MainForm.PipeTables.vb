' Fills the pipe-size list with English or metric labels and loads shared lookup tables: inside
' area and inside diameter per material and size, maximum flow per size, fitting loss factors, and
' atmospheric pressure by elevation. All tables count from 1, and a size column is always the
' combo-box position plus one. When a size is chosen, the handler shows any range warning and then
' calls UpdateVelocity, UpdateLoss, UpdatePipeCost and UpdateASHRAEMax. UpdateVelocity computes
' velocity from the shared gFlowRate and the selected area, then fills the unit-conversion boxes.
' The tab-entry handlers copy gFlowRate and gPipeTEL into their input boxes in the active units.
' The flow box's text handler either blanks its conversion boxes or reruns the load calculation.
Imports System.Math

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Flow / Velocity / Gauge Calculations"

    ''' <summary>
    ''' Rebuilds the size list for the current unit choice, then writes the same constants into
    ''' every table again. Calling it after a unit switch therefore only relabels the list. Sizes
    ''' per material are 23 for material 1, 14 for material 2 and 16 for material 3. The K table has
    ''' 15 fitting rows of up to 19 sizes, flow maxima have 23 entries and atmospheric pressure has
    ''' 9.
    ''' </summary>
    Sub LoadPipeInfo()

        'Diameters (inches) - See table from ESPD - Environmental Systems Pressure Drop Program
        'Cobre Type L, From Grainger Catalog
        'Fully Annealed and Half-Hard

        Dim oldindex As Integer
        ' The position is saved first because clearing the items leaves the list with no
        ' selection. Both label sets hold 23 entries in the same order, so a restored position
        ' picks the same physical size after a unit switch. For example, position 13 is "12 in" in
        ' one set and "300 mm" in the other.
        oldindex = cboxPipeSize.SelectedIndex
        ' The list is emptied before refilling, so it never holds both label sets at once.
        cboxPipeSize.Items.Clear()

        ' The labels follow this radio button, whereas UpdateVelocity and the size warnings test
        ' gUnits instead.
        If rbEnglishUnits.Checked = True Then 'English Units - prPipeUnits = 1
            ' English labels, 23 in all. Their order must match the metric list and the table
            ' columns, because only the position is carried across.
            cboxPipeSize.Items.Add("1/2 in")
            cboxPipeSize.Items.Add("3/4 in")
            cboxPipeSize.Items.Add("1 in")
            cboxPipeSize.Items.Add("1-1/4 in")
            cboxPipeSize.Items.Add("1-1/2 in")
            cboxPipeSize.Items.Add("2 in")
            cboxPipeSize.Items.Add("2-1/2 in")
            cboxPipeSize.Items.Add("3 in")
            cboxPipeSize.Items.Add("4 in")
            cboxPipeSize.Items.Add("5 in")
            cboxPipeSize.Items.Add("6 in")
            cboxPipeSize.Items.Add("8 in")
            cboxPipeSize.Items.Add("10 in")
            cboxPipeSize.Items.Add("12 in")
            cboxPipeSize.Items.Add("14 in")
            cboxPipeSize.Items.Add("16 in")
            cboxPipeSize.Items.Add("18 in")
            cboxPipeSize.Items.Add("20 in")
            cboxPipeSize.Items.Add("24 in")
            'The following diameters are not available for Copper Type L from Grainger
            cboxPipeSize.Items.Add("30 in") 'Pipe diameter values for PVC Pipe when above 24 in løs.
            cboxPipeSize.Items.Add("36 in")
            cboxPipeSize.Items.Add("42 in")
            cboxPipeSize.Items.Add("48 in")
        Else
            ' Metric labels in the same 23 positions as the English ones, so one position means
            ' one table column in either mode.
            cboxPipeSize.Items.Add("15 mm")
            cboxPipeSize.Items.Add("20 mm")
            cboxPipeSize.Items.Add("25 mm")
            cboxPipeSize.Items.Add("32 mm")
            cboxPipeSize.Items.Add("40 mm")
            cboxPipeSize.Items.Add("50 mm")
            cboxPipeSize.Items.Add("65 mm")
            cboxPipeSize.Items.Add("80 mm")
            cboxPipeSize.Items.Add("100 mm")
            cboxPipeSize.Items.Add("125 mm")
            cboxPipeSize.Items.Add("150 mm")
            cboxPipeSize.Items.Add("200 mm")
            cboxPipeSize.Items.Add("250 mm")
            cboxPipeSize.Items.Add("300 mm")
            cboxPipeSize.Items.Add("350 mm")
            cboxPipeSize.Items.Add("400 mm")
            cboxPipeSize.Items.Add("450 mm")
            cboxPipeSize.Items.Add("500 mm")
            cboxPipeSize.Items.Add("600 mm")
            'The following diameters are not available for Copper Type L from Mexico
            cboxPipeSize.Items.Add("750 mm") 'Pipe diameter values for PVC Pipe when above 600 mm løs.
            cboxPipeSize.Items.Add("900 mm")
            cboxPipeSize.Items.Add("1100 mm")
            cboxPipeSize.Items.Add("1200 mm")
        End If

        ' A saved value of -1, meaning nothing was chosen, leaves the list unselected. Any other
        ' value differs from the cleared selection, so this assignment raises
        ' cboxPipeSize_SelectedIndexChanged, which shows any warning and runs the four updates.
        cboxPipeSize.SelectedIndex = oldindex

        'Pipe Inside Diameter and cross-sectional areas
        '--------------------------------------------------
        'Values were calculated in SI units.
        'Conversion factor to use is
        'Multiply SI Units to Obtain English Units
        '1 sq cm = 0.155 sq in

        'Areas in square meters
        '-----------------------
        'gPipeArea() ='Pipe Diameter multiplied by pi (3.14) divided by 4

        'Steel Pipe
        gPipeArea(1, 1) = 0.00211 '1/2
        ' Row 1 areas. Column n matches list position n - 1, so "1/2 in" or "15 mm" is column 1
        ' and "48 in" or "1200 mm" is column 23. UpdateVelocity divides by these values, and a
        ' zero entry makes it hide the pipe boxes instead.
        gPipeArea(1, 2) = 0.0037 '3/4
        gPipeArea(1, 3) = 0.006 ' 1
        gPipeArea(1, 4) = 0.01039 '1-1/4
        gPipeArea(1, 5) = 0.01414 '1-1/2 
        gPipeArea(1, 6) = 0.02333 ' 2
        gPipeArea(1, 7) = 0.03326 '2-1/2
        gPipeArea(1, 8) = 0.05132 ' 3
        gPipeArea(1, 9) = 0.0884    ' 4
        gPipeArea(1, 10) = 0.139    ' 5
        gPipeArea(1, 11) = 0.2006   ' 6
        gPipeArea(1, 12) = 0.3472   ' 8
        gPipeArea(1, 13) = 0.5479   ' 10
        gPipeArea(1, 14) = 0.7771  ' 12
        gPipeArea(1, 15) = 0.9396  ' 14
        gPipeArea(1, 16) = 1.227  ' 16
        gPipeArea(1, 17) = 1.553 ' 18
        gPipeArea(1, 18) = 1.931 ' 20
        gPipeArea(1, 19) = 2.792 ' 24
        'From Mexican Catalogue (Greenfield Catalog)
        gPipeArea(1, 20) = 4.508 ' 30
        gPipeArea(1, 21) = 6.492 ' 36
        gPipeArea(1, 22) = 9.621 ' 42
        gPipeArea(1, 23) = 12.57 ' 48
        '-------------------------------------------------------------------------------------------------------------------------------------

        'Inside Diameters
        '----------------
        'gPipeDia1(x,111) = Pipe Material {Dimensions in Inches}
        'gPipeDia1(x,112) = Inside Diameter ID {Dimesions in Inches}

        'Values were calculated in SI units.
        'Conversion factor to use is
        'Multiply SI Units to Obtain English Units
        '1 m = 39.37 in (based on 25.4 mm/in)

        '-------------------------------------------------------------------------------------------------------------------------------------
        'Steel Pipe
        gPipeDia(1, 1) = 0.0518 '1/2 
        ' Each diameter pairs with the area at the same index through area = pi × D² / 4. For
        ' example, 3.1416 × 0.0518² / 4 ≈ 0.00211, which is the area in column 1. Changing one
        ' table therefore needs the matching change in the other.
        gPipeDia(1, 2) = 0.0687 '3/4
        gPipeDia(1, 3) = 0.0874 ' 1
        gPipeDia(1, 4) = 0.115 '1-1/4
        gPipeDia(1, 5) = 0.1342 '1-1/2
        gPipeDia(1, 6) = 0.1723 ' 2
        gPipeDia(1, 7) = 0.2058 '2-1/2
        gPipeDia(1, 8) = 0.2557 ' 3
        gPipeDia(1, 9) = 0.3355 ' 4
        gPipeDia(1, 10) = 0.4206 ' 5
        gPipeDia(1, 11) = 0.5054 ' 6
        gPipeDia(1, 12) = 0.6651 ' 8
        gPipeDia(1, 13) = 0.835 ' 10
        gPipeDia(1, 14) = 0.9948 ' 12
        gPipeDia(1, 15) = 1.094 ' 14
        gPipeDia(1, 16) = 1.25   ' 16
        gPipeDia(1, 17) = 1.406 '18
        gPipeDia(1, 18) = 1.568 '20
        gPipeDia(1, 19) = 1.886 '24
        'From Mexican Catalogue (Greenfield Catalog)
        gPipeDia(1, 20) = 2.396 '30
        gPipeDia(1, 21) = 2.875 '36
        gPipeDia(1, 22) = 3.5 '42
        gPipeDia(1, 23) = 4 '48

        '------------------------------------------------------------------------------------------------------------------
        'Conversion factor to use is 
        'Multiply SI Units to Obtain English Units
        '1 m2 = 1540 square inches (based on 39.386 in2/m2)

        'Pipe Area only for Type L Copper
        'From Meriam Page 10-C-6 - for 1/8" to 24"
        gPipeArea(2, 1) = 0.0016 '1/2 in
        ' Material 2 defines only columns 1 to 14, ending at the fourteenth list entry ("12 in" or
        ' "300 mm"). The size handler warns for any position above 13 while this material is
        ' selected.
        gPipeArea(2, 2) = 0.0034  '3/4 in
        gPipeArea(2, 3) = 0.0057 '1 in
        gPipeArea(2, 4) = 0.0087 '1-1/4 in
        gPipeArea(2, 5) = 0.0123 '1-1/2 in
        gPipeArea(2, 6) = 0.0213 '2 in
        gPipeArea(2, 7) = 0.033 '2-1/2 in
        gPipeArea(2, 8) = 0.0471 '3 in
        gPipeArea(2, 9) = 0.0831 '4 in
        gPipeArea(2, 10) = 0.1296 '5 in
        gPipeArea(2, 11) = 0.1863 '6 in
        gPipeArea(2, 12) = 0.3254 '8 in
        gPipeArea(2, 13) = 0.5054 '10 in
        gPipeArea(2, 14) = 0.7292 '12 in

        '----------------------------------------------------------------------------------------
        'Inside Diameters
        '----------------
        'Conversion factor to use is 
        'Multiply SI Units to Obtain English Units
        '1 m = 39.37 in (based on 25.4 mm/in)

        'Pipe Diameters only for Type L Copper
        gPipeDia(2, 1) = 0.0452 '1/2 in
        ' Same area relation as row 1. For example, 3.1416 × 0.0452² / 4 ≈ 0.0016, which is column
        ' 1 of the material 2 area row.
        gPipeDia(2, 2) = 0.0653 '3/4 in
        gPipeDia(2, 3) = 0.0854 '1 in
        gPipeDia(2, 4) = 0.105 '1-1/4 in
        gPipeDia(2, 5) = 0.125 '1-1/2 in
        gPipeDia(2, 6) = 0.165 '2 in
        gPipeDia(2, 7) = 0.205 '2-1/2 in
        gPipeDia(2, 8) = 0.245 '3 in
        gPipeDia(2, 9) = 0.325 '4 in
        gPipeDia(2, 10) = 0.406 '5 in
        gPipeDia(2, 11) = 0.487 '6 in
        gPipeDia(2, 12) = 0.643 '8 in
        gPipeDia(2, 13) = 0.801 '10 in
        gPipeDia(2, 14) = 0.963 '12 in

        '==============================================================================================================================
        'From ASHRAE 2001 Fundamentals, p.36.43
        'Inside diameter in inches
        'Nominal Size is 1/2 to 6 in

        '----------------------------------------------------------------------------------------
        'Inside Diameters
        '----------------
        'Conversion factor to use is
        'Multiply SI Units to Obtain English Units
        '1 m = 39.37 in (based on 25.4 mm/in)

        'Pipe Area only in square meters
        gPipeArea(3, 1) = 0.002 ' 1/2 in
        ' Material 3 has columns 1 to 16, ending at "16 in" or "400 mm". Its values are the row 1
        ' areas rounded to three places; for example, 0.00211 becomes 0.002 and 0.01039 becomes
        ' 0.01.
        gPipeArea(3, 2) = 0.004 '3/4 in
        gPipeArea(3, 3) = 0.006 ' 1 in
        gPipeArea(3, 4) = 0.01 ' 1-1/4 in
        gPipeArea(3, 5) = 0.014 '1-1/2 in
        gPipeArea(3, 6) = 0.023 ' 2 in
        gPipeArea(3, 7) = 0.033 '2-1/2 in
        gPipeArea(3, 8) = 0.051 ' 3 in
        gPipeArea(3, 9) = 0.088 ' 4 in
        gPipeArea(3, 10) = 0.139 ' 5 in
        gPipeArea(3, 11) = 0.201 '6 in
        gPipeArea(3, 12) = 0.347 '8 in
        gPipeArea(3, 13) = 0.548 ' 10 in
        gPipeArea(3, 14) = 0.777 '12 in
        gPipeArea(3, 15) = 0.939 ' 14 in
        gPipeArea(3, 16) = 1.227 '16 in

        '----------------------------------------------------------------------------------------

        '----------------------------------------------------------------------------------------
        'Pipe Diameters in inches
        gPipeDia(3, 1) = 0.052 '1/2 
        ' Row 1 diameters rounded to three places over the same 16 columns. For example, 0.0518
        ' becomes 0.052 and 0.1342 becomes 0.134.
        gPipeDia(3, 2) = 0.069 '3/4
        gPipeDia(3, 3) = 0.087 ' 1
        gPipeDia(3, 4) = 0.115 '1-1/4
        gPipeDia(3, 5) = 0.134 '1-1/2
        gPipeDia(3, 6) = 0.172 ' 2
        gPipeDia(3, 7) = 0.206 '2-1/2
        gPipeDia(3, 8) = 0.256 ' 3
        gPipeDia(3, 9) = 0.336 ' 4
        gPipeDia(3, 10) = 0.421 ' 5
        gPipeDia(3, 11) = 0.505 ' 6
        gPipeDia(3, 12) = 0.665 ' 8
        gPipeDia(3, 13) = 0.835 ' 10
        gPipeDia(3, 14) = 0.995 ' 12
        gPipeDia(3, 15) = 1.094 ' 14
        gPipeDia(3, 16) = 1.25   ' 16

        '----------------------------------------------------------------------------------------

        'values based on Water System Design Rev. 2002 - Doc DG-0000-X00007 Rev 02
        gPipeFlowMax(1) = 20 'gpm
        ' Indexed by size column only, not by material, using the same position-plus-one rule as
        ' the area tables. The first entry's comment gives the unit as gpm.
        gPipeFlowMax(2) = 40
        gPipeFlowMax(3) = 80
        gPipeFlowMax(4) = 150
        gPipeFlowMax(5) = 200
        gPipeFlowMax(6) = 300
        gPipeFlowMax(7) = 500
        gPipeFlowMax(8) = 700
        'INDI data
        gPipeFlowMax(9) = 1200
        gPipeFlowMax(10) = 2000
        gPipeFlowMax(11) = 3000
        gPipeFlowMax(12) = 5000
        gPipeFlowMax(13) = 7500
        gPipeFlowMax(14) = 15000
        gPipeFlowMax(15) = 25000
        gPipeFlowMax(16) = 40000
        gPipeFlowMax(17) = 45000
        gPipeFlowMax(18) = 70000
        gPipeFlowMax(19) = 120000
        gPipeFlowMax(20) = 100000
        gPipeFlowMax(21) = 200000
        gPipeFlowMax(22) = 400000
        gPipeFlowMax(23) = 600000


        '----------------------------------------------------------------------------------------
        'K Values for Pipel (derived from ASHRAE Chart)
        '----------------------------------------------------------------------------------------
        'K = Pipe Friction Loss Factor (Pdf/100 feet) for given flow (gfm) and pipe diameters (in)

        'Reg 90
        gKValue(1, 1) = 0.81 '0.5"
        ' Each of rows 1 to 15 gives one factor per size column, stopping at column 19 ("24 in" or
        ' "600 mm"). No row writes columns 20 to 23.
        gKValue(1, 2) = 0.75 '0.75"
        gKValue(1, 3) = 0.69 '1"
        gKValue(1, 4) = 0.66 '1.25"
        gKValue(1, 5) = 0.63 '1.5"
        gKValue(1, 6) = 0.57 '2" 
        gKValue(1, 7) = 0.54 '2.5"
        gKValue(1, 8) = 0.54 '3"

        gKValue(1, 9) = 0.51 '4"
        gKValue(1, 10) = 0.51 '5"
        gKValue(1, 11) = 0.45 '6"
        gKValue(1, 12) = 0.42 '8"
        gKValue(1, 13) = 0.42 '10"
        gKValue(1, 14) = 0.39 '12"
        gKValue(1, 15) = 0.39 '14"
        gKValue(1, 16) = 0.39 '16"
        gKValue(1, 17) = 0.36 '18"
        gKValue(1, 18) = 0.36 '20"
        gKValue(1, 19) = 0.36 '24"

        'Long 90
        gKValue(2, 1) = 0.43 '0.5"
        gKValue(2, 2) = 0.4 '0.75"
        gKValue(2, 3) = 0.37 '1"
        gKValue(2, 4) = 0.35 '1.25"
        gKValue(2, 5) = 0.34 '1.5"
        gKValue(2, 6) = 0.3 '2" 
        gKValue(2, 7) = 0.29 '2.5"
        gKValue(2, 8) = 0.29 '3"
        gKValue(2, 9) = 0.27 '4"
        gKValue(2, 10) = 0.27 '5"
        gKValue(2, 11) = 0.24 '6"
        gKValue(2, 12) = 0.22 '8"
        gKValue(2, 13) = 0.22 '10"
        gKValue(2, 14) = 0.21 '12"
        gKValue(2, 15) = 0.21 '14"
        gKValue(2, 16) = 0.21 '16"
        gKValue(2, 17) = 0.19 '18"
        gKValue(2, 18) = 0.19 '20"
        gKValue(2, 19) = 0.19 '24"

        'Reg 45
        gKValue(3, 1) = 0.43 '0.5"
        gKValue(3, 2) = 0.4 '0.75"
        gKValue(3, 3) = 0.37 '1"
        gKValue(3, 4) = 0.35 '1.25"
        gKValue(3, 5) = 0.34 '1.5"
        gKValue(3, 6) = 0.3 '2" 
        gKValue(3, 7) = 0.29 '2.5"
        gKValue(3, 8) = 0.29 '3"
        gKValue(3, 9) = 0.27 '4"
        gKValue(3, 10) = 0.27 '5"
        gKValue(3, 11) = 0.24 '6"
        gKValue(3, 12) = 0.22 '8"
        gKValue(3, 13) = 0.22 '10"
        gKValue(3, 14) = 0.21 '12"
        gKValue(3, 15) = 0.21 '14"
        gKValue(3, 16) = 0.21 '16"
        gKValue(3, 17) = 0.19 '18"
        gKValue(3, 18) = 0.19 '20"
        gKValue(3, 19) = 0.19 '24"

        'Tees, Line Flow
        gKValue(4, 1) = 0.54 '0.5"
        gKValue(4, 2) = 0.5 '0.75"
        gKValue(4, 3) = 0.46 '1"
        gKValue(4, 4) = 0.44 '1.25"
        gKValue(4, 5) = 0.42 '1.5"
        gKValue(4, 6) = 0.38 '2" 
        gKValue(4, 7) = 0.36 '2.5"
        gKValue(4, 8) = 0.36 '3"
        gKValue(4, 9) = 0.34 '4"
        gKValue(4, 10) = 0.34 '5"
        gKValue(4, 11) = 0.3 '6"
        gKValue(4, 12) = 0.28 '8"
        gKValue(4, 13) = 0.28 '10"
        gKValue(4, 14) = 0.26 '12"
        gKValue(4, 15) = 0.26 '14"
        gKValue(4, 16) = 0.26 '16"
        gKValue(4, 17) = 0.24 '18"
        gKValue(4, 18) = 0.24 '20"
        gKValue(4, 19) = 0.24 '24"

        'Tees, Branch Flow
        gKValue(5, 1) = 1.62 '0.5"
        gKValue(5, 2) = 1.5 '0.75"
        gKValue(5, 3) = 1.38 '1"
        gKValue(5, 4) = 1.32 '1.25"
        gKValue(5, 5) = 1.26 '1.5"
        gKValue(5, 6) = 1.14 '2" 
        gKValue(5, 7) = 1.08 '2.5"
        gKValue(5, 8) = 1.08 '3"
        gKValue(5, 9) = 1.02 '4"
        gKValue(5, 10) = 1.02 '5"
        gKValue(5, 11) = 0.9 '6"
        gKValue(5, 12) = 0.84 '8"
        gKValue(5, 13) = 0.84 '10"
        gKValue(5, 14) = 0.78 '12"
        gKValue(5, 15) = 0.78 '14"
        gKValue(5, 16) = 0.78 '16"
        gKValue(5, 17) = 0.72 '18"
        gKValue(5, 18) = 0.72 '20"
        gKValue(5, 19) = 0.72 '24"

        'Returns
        gKValue(6, 1) = 1.35 '0.5"
        gKValue(6, 2) = 1.25 '0.75"
        gKValue(6, 3) = 1.15 '1"
        gKValue(6, 4) = 1.1 '1.25"
        gKValue(6, 5) = 1.05 '1.5"
        gKValue(6, 6) = 0.95 '2" 
        gKValue(6, 7) = 0.9 '2.5"
        gKValue(6, 8) = 0.9 '3"
        gKValue(6, 9) = 0.85 '4"
        gKValue(6, 10) = 0.85 '5"
        gKValue(6, 11) = 0.75 '6"
        gKValue(6, 12) = 0.7 '8"
        gKValue(6, 13) = 0.7 '10"
        gKValue(6, 14) = 0.65 '12"
        gKValue(6, 15) = 0.65 '14"
        gKValue(6, 16) = 0.65 '16"
        gKValue(6, 17) = 0.6 '18"
        gKValue(6, 18) = 0.6 '20"
        gKValue(6, 19) = 0.6 '24"

        'Globe Valve, Open
        gKValue(7, 1) = 9.2 '0.5"
        gKValue(7, 2) = 8.5 '0.75"
        gKValue(7, 3) = 7.8 '1"
        gKValue(7, 4) = 7.5 '1.25"
        gKValue(7, 5) = 7.1 '1.5"
        gKValue(7, 6) = 6.5 '2" 
        gKValue(7, 7) = 6.1 '2.5"
        gKValue(7, 8) = 6.1 '3"
        gKValue(7, 9) = 5.8 '4"
        gKValue(7, 10) = 5.8 '5"
        gKValue(7, 11) = 5.1 '6"
        gKValue(7, 12) = 4.8 '8"
        gKValue(7, 13) = 4.8 '10"
        gKValue(7, 14) = 4.4 '12"
        gKValue(7, 15) = 4.4 '14"
        gKValue(7, 16) = 4.4 '16"
        gKValue(7, 17) = 4.1 '18"
        gKValue(7, 18) = 4.1 '20"
        gKValue(7, 19) = 4.1 '24"

        'Gate Valve, Open
        gKValue(8, 1) = 0.22 '0.5"
        gKValue(8, 2) = 0.2 '0.75"
        gKValue(8, 3) = 0.18 '1"
        gKValue(8, 4) = 0.18 '1.25"
        gKValue(8, 5) = 0.15 '1.5"
        gKValue(8, 6) = 0.15 '2" 
        gKValue(8, 7) = 0.14 '2.5"
        gKValue(8, 8) = 0.14 '3"
        gKValue(8, 9) = 0.14 '4"
        gKValue(8, 10) = 0.14 '5"
        gKValue(8, 11) = 0.12 '6"
        gKValue(8, 12) = 0.11 '8"
        gKValue(8, 13) = 0.11 '10"
        gKValue(8, 14) = 0.1 '12"
        gKValue(8, 15) = 0.1 '14"
        gKValue(8, 16) = 0.1 '16"
        gKValue(8, 17) = 0.1 '18"
        gKValue(8, 18) = 0.1 '20"
        gKValue(8, 19) = 0.1 '24"

        'Angle Valve, Open
        gKValue(9, 1) = 6.1 '0.5"
        gKValue(9, 2) = 6.1 '0.75"
        gKValue(9, 3) = 4.8 '1"
        gKValue(9, 4) = 3.7 '1.25"
        gKValue(9, 5) = 3 '1.5"
        gKValue(9, 6) = 2.5 '2" 
        gKValue(9, 7) = 2.3 '2.5"
        gKValue(9, 8) = 2.2 '3"
        gKValue(9, 9) = 2.1 '4"
        gKValue(9, 10) = 2.1 '5"
        gKValue(9, 11) = 2.1 '6"
        gKValue(9, 12) = 2.1 '8"
        gKValue(9, 13) = 2.1 '10"
        gKValue(9, 14) = 2.1 '12"
        gKValue(9, 15) = 0.1 '14"
        gKValue(9, 16) = 0.1 '16"
        gKValue(9, 17) = 0.1 '18"
        gKValue(9, 18) = 0.1 '20"
        gKValue(9, 19) = 0.1 '24"

        'Swing Check Valve, Forward Flow
        gKValue(10, 1) = 2.7 '0.5"
        gKValue(10, 2) = 2.5 '0.75"
        gKValue(10, 3) = 2.3 '1"
        gKValue(10, 4) = 2.2 '1.25"
        gKValue(10, 5) = 2.1 '1.5"
        gKValue(10, 6) = 1.9 '2" 
        gKValue(10, 7) = 1.8 '2.5"
        gKValue(10, 8) = 1.8 '3"
        gKValue(10, 9) = 1.7 '4"
        gKValue(10, 10) = 1.7 '5"
        gKValue(10, 11) = 1.5 '6"
        gKValue(10, 12) = 1.4 '8"
        gKValue(10, 13) = 1.4 '10"
        gKValue(10, 14) = 1.3 '12"
        gKValue(10, 15) = 1.3 '14"
        gKValue(10, 16) = 1.3 '16"
        gKValue(10, 17) = 1.2 '18"
        gKValue(10, 18) = 1.2 '20"
        gKValue(10, 19) = 1.2 '24"

        'Lift Check Valve
        gKValue(11, 1) = 16.2 '0.5"
        gKValue(11, 2) = 15 '0.75"
        gKValue(11, 3) = 13.8 '1"
        gKValue(11, 4) = 13.2 '1.25"
        gKValue(11, 5) = 12.6 '1.5"
        gKValue(11, 6) = 11.4 '2" 
        gKValue(11, 7) = 10.8 '2.5"
        gKValue(11, 8) = 10.8 '3"
        gKValue(11, 9) = 10.2 '4"
        gKValue(11, 10) = 10.2 '5"
        gKValue(11, 11) = 9 '6"
        gKValue(11, 12) = 8.4 '8"
        gKValue(11, 13) = 8.4 '10"
        gKValue(11, 14) = 7.8 '12"
        gKValue(11, 15) = 7.8 '14"
        gKValue(11, 16) = 7.8 '16"
        gKValue(11, 17) = 7.2 '18"
        gKValue(11, 18) = 7.2 '20"
        gKValue(11, 19) = 7.2 '24"

        'Tilt-Disk Check Valve
        gKValue(12, 1) = 11.3 '0.5"
        gKValue(12, 2) = 10.5 '0.75"
        gKValue(12, 3) = 9.7 '1"
        gKValue(12, 4) = 9.3 '1.25"
        gKValue(12, 5) = 8.8 '1.5"
        gKValue(12, 6) = 8 '2" 
        gKValue(12, 7) = 7.6 '2.5"
        gKValue(12, 8) = 7.6 '3"
        gKValue(12, 9) = 7.1 '4"
        gKValue(12, 10) = 6.3 '5"
        gKValue(12, 11) = 5.9 '6"
        gKValue(12, 12) = 5.9 '8"
        gKValue(12, 13) = 5.9 '10"
        gKValue(12, 14) = 5.5 '12"
        gKValue(12, 15) = 5.5 '14"
        gKValue(12, 16) = 5.5 '16"
        gKValue(12, 17) = 5 '18"
        gKValue(12, 18) = 5 '20"
        gKValue(12, 19) = 5 '24"

        'Flex Flapper Check Valve
        gKValue(13, 1) = 2 '0.5"
        gKValue(13, 2) = 1.9 '0.75"
        gKValue(13, 3) = 1.7 '1"
        gKValue(13, 4) = 1.7 '1.25"
        gKValue(13, 5) = 1.7 '1.5"
        gKValue(13, 6) = 1.4 '2" 
        gKValue(13, 7) = 1.4 '2.5"
        gKValue(13, 8) = 1.4 '3"
        gKValue(13, 9) = 1.3 '4"
        gKValue(13, 10) = 1.3 '5"
        gKValue(13, 11) = 1.1 '6"
        gKValue(13, 12) = 1.1 '8"
        gKValue(13, 13) = 1.1 '10"
        gKValue(13, 14) = 1 '12"
        gKValue(13, 15) = 1 '14"
        gKValue(13, 16) = 1 '16"
        gKValue(13, 17) = 0.9 '18"
        gKValue(13, 18) = 0.9 '20"
        gKValue(13, 19) = 0.9 '24"

        'Butterfly Valve, Open
        gKValue(14, 6) = 2.3 '2" 
        gKValue(14, 7) = 2.2 '2.5"
        gKValue(14, 8) = 2.2 '3"
        gKValue(14, 9) = 2 '4"
        gKValue(14, 10) = 2 '5"
        gKValue(14, 11) = 1.8 '6"
        gKValue(14, 12) = 1.7 '8"
        gKValue(14, 13) = 1.7 '10"
        gKValue(14, 14) = 1.2 '12"
        gKValue(14, 15) = 1.2 '14"
        gKValue(14, 16) = 1.2 '16"
        gKValue(14, 17) = 0.72 '18"
        gKValue(14, 18) = 0.72 '20"
        gKValue(14, 19) = 0.72 '24"

        'CURRENT EXCEL sheet
        'Ball Valve
        gKValue(15, 1) = 0.08 '0.5"
        gKValue(15, 2) = 0.08 '0.75"
        gKValue(15, 3) = 0.07 '1"
        gKValue(15, 4) = 0.07 '1.25"
        gKValue(15, 5) = 0.06 '1.5"
        gKValue(15, 6) = 0.06 '2" 
        gKValue(15, 7) = 0.05 '2.5"
        gKValue(15, 8) = 0.05 '3"
        gKValue(15, 9) = 0.05 '4"
        gKValue(15, 10) = 0.05 '5"
        gKValue(15, 11) = 0.05 '6"
        gKValue(15, 12) = 0.04 '8"
        gKValue(15, 13) = 0.04 '10"
        gKValue(15, 14) = 0.04 '12"
        gKValue(15, 15) = 0.04 '14"
        gKValue(15, 16) = 0.04 '16"
        gKValue(15, 17) = 0.04 '18"
        gKValue(15, 18) = 0.04 '20"
        gKValue(15, 19) = 0.04 '24"


        '=================================================================================================
        'GLOBAL TABLES
        '=================================================================================================

        '=================================================================================================
        'Atmospheric Pressure (psia) (-psig) for elevation level (ft)
        'Form Reference Hanbook 2005 - Chapter 2 (p. 2.6) : 
        'Sample p psia at stadard altitude (psig) in ft
        'p = 14.7 at 0       (-0.3) at -1000
        '   = 14.2               1000         -1.0      -2000
        '   = 13.7               2000         -1.7      -3000
        '   = 13.2               3000         -2.4      -4000
        '   = 12.7               4000         -3,1      -5000'
        '   = 12.2               5000         -3.8      -6000
        '   = 11.8               6000         -4.4      -7000
        '   = 11                7000         -5.8      -8000
        '   = 10.2              8000         -6.7      -9000'
        gAtmPressure(1) = 14.7 '0 
        ' One entry per 1000 ft step starting at sea level, so index = elevation / 1000 + 1. For
        ' example, 3000 ft gives index 4, which is 13.2 psia.
        gAtmPressure(2) = 14.2 '1000
        gAtmPressure(3) = 13.7 '2000
        gAtmPressure(4) = 13.2 '3000
        gAtmPressure(5) = 12.7 '4000
        gAtmPressure(6) = 12.2 '5000
        gAtmPressure(7) = 11.8 '6000
        gAtmPressure(8) = 11 '7000
        gAtmPressure(9) = 10.2 '8000
        '========================================================================================================================================================

    End Sub

    ''' <summary>
    ''' Empty handler: clicking this label does nothing.
    ''' </summary>
    Private Sub lblTLConvCMH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTLConvCMH.Click

    End Sub

    ''' <summary>
    ''' Empty handler: edits to this box start no calculation.
    ''' </summary>
    Private Sub txtTLLiterSec_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTLLiterSec.TextChanged

    End Sub


    ''' <summary>
    ''' The parameters and the result are untyped Objects, so the result may be a number, a
    ''' formatted string or an empty string. A non-zero ConvertTo multiplies by 0.00379, and zero
    ''' divides by it. For example, 100 with ConvertTo = 1 gives 0.379. Any non-zero FormatReturn,
    ''' not only 1, applies the "#0.00" pattern and yields "0.38".
    ''' </summary>
    Function ConvertGPM_CMM(ByVal ConvertedValue, ByVal ConvertTo, ByVal FormatReturn)

        'ConvertTo = 0 = CMM = 1 = GPM
        'FormatReturn = 0 = No = 1 =  By 2

        'Conversion from Gallons per Minute to Cubic Meters per Minute

        'Name             Symbol      Equivalent
        'Gallon - US    gal          0.003785 cubic meters
        'Cubic Meter    CMM           264.172 gal - US

        If IsNumeric(ConvertedValue) Then
            If ConvertTo Then
                ConvertGPM_CMM = ConvertedValue * 0.00379 'm3
            Else
                ConvertGPM_CMM = ConvertedValue / 0.00379
            End If

            If FormatReturn Then
                ' Format returns a String, so whenever FormatReturn is non-zero the caller
                ' receives text rather than a number.
                ConvertGPM_CMM = Format(ConvertGPM_CMM, "#0.00")
            End If
        Else
            ' Non-numeric input, including an empty box, yields an empty string without raising an
            ' error. A caller can assign that result straight to a text box to blank it.
            ConvertGPM_CMM = ""
        End If

    End Function

    Private Sub txtTLFlow_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTLFlow.GotFocus

        ' The reset runs before the two flags are set, so the values assigned below are what
        ' remain once focus is in the flow box, whatever the reset did to them.
        ResetTempLoadFocus()

        gTLFlowFocus = True 'We want to solve for flow rate
        gTLSolve4Flow = False 'Means we want to solve for flow rate

    End Sub

    Private Sub txtTLFlow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTLFlow.TextChanged

        ' Runs on every change, including programmatic ones such as the assignment in
        ' TabPage1_Enter. Input that fails the check blanks the converted values rather than
        ' leaving figures from an earlier number.
        If AdvancedNumericCheck(txtTLFlow.Text, False, True) = False Then
            ClearTLConvFlowBoxes()
            Exit Sub
        Else
            RunTempLoadCalc()
        End If

    End Sub

    ''' <summary>
    ''' Blanks all seven flow-conversion boxes on the page holding txtTLFlow. Called when the flow
    ''' entry is not a valid number.
    ''' </summary>
    Sub ClearTLConvFlowBoxes()

        txtTLConGPM.Text = ""
        txtTLCFM.Text = ""
        txtTLCMM.Text = ""
        txtTLcmh.Text = ""

        txtTLLiterHour.Text = ""
        txtTLLiterMin.Text = ""
        txtTLLiterSec.Text = ""

    End Sub

    ''' <summary>
    ''' Empty handler: edits to this box start no calculation.
    ''' </summary>
    Private Sub txtTLBTUHR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTLBTUHR.TextChanged
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no event on this form reaches it through that route, and its body
    ''' is empty.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Velocity is flow times 0.002228, the gallons-per-minute to cubic-feet-per-second factor,
    ''' divided by the selected inside area. The result is shown as feet per second. For example, 20
    ''' gpm with material position 0 and size position 0 (area 0.00211) gives 20 × 0.002228 =
    ''' 0.04456, and 0.04456 / 0.00211 ≈ 21.12, displayed as "21.12".
    ''' </summary>
    Sub UpdateVelocity()

        ' A zero or negative flow skips all lookups, blanks the pipe conversion boxes and sets
        ' gPipeVelocity to 0, so an old velocity is not left behind.
        If gFlowRate > 0 Then

            ' With no material or no size chosen, including the -1 left while the list is being
            ' rebuilt, the routine returns. Every box and gPipeVelocity keep their earlier
            ' contents.
            If cboxPipeMaterial.SelectedIndex < 0 Then Exit Sub
            If cboxPipeSize.SelectedIndex < 0 Then Exit Sub

            Dim PipeIndex As Integer, PipeSize As Integer

            ' Combo positions start at 0 while the tables start at 1, hence the + 1. For example,
            ' the third material and the first size read gPipeArea(3, 1).
            PipeIndex = cboxPipeMaterial.SelectedIndex + 1
            PipeSize = cboxPipeSize.SelectedIndex + 1

            ' A zero area stands for a size with no data for this material. The boxes are hidden
            ' instead of dividing by zero, and gPipeVelocity keeps its earlier value.
            If gPipeArea(PipeIndex, PipeSize) = 0 Then
                HidePipeBoxes()
                Exit Sub
            Else
                gPipeVelocity = gFlowRate * 0.002228 / gPipeArea(PipeIndex, PipeSize)
            End If

            ' The main velocity box follows gUnits, while the ft/s and m/s boxes further down are
            ' both filled in either mode.
            If gUnits = "METRIC" Then
                txtPipeVelocity.Text = ConvertFeet_Meters(gPipeVelocity, True, True)
            Else
                txtPipeVelocity.Text = Format(gPipeVelocity, "#0.00")
            End If

            ' gFlowRate is assigned without formatting, so the box shows every digit the value
            ' holds, unlike the two-decimal conversions beside it.
            txtPipeFlowGPM.Text = gFlowRate

            txtPipeCMH.Text = ConvertGPM_CMH(gFlowRate, True, True)
            txtPipeCFM.Text = ConvertGPM_CFM(gFlowRate, True, True)

            'Flows for Liters per Hour to Liters per Second
            txtPipeLPH.Text = ConvertGPM_LiterHR(gFlowRate, True, True)
            txtPipeLPM.Text = ConvertGPM_LiterMin(gFlowRate, True, True)
            txtPipeLPS.Text = ConvertGPM_LiterSec(gFlowRate, True, True)

            txtPipeVelFTSEC.Text = Format(gPipeVelocity, "#0.00")
            txtPipeVelocityMS.Text = ConvertFeet_Meters(gPipeVelocity, True, True)

        Else
            ClearPipeConvFlow()
            gPipeVelocity = 0
        End If

    End Sub

    ''' <summary>
    ''' Empty handler: clicking this label does nothing.
    ''' </summary>
    Private Sub lblTLGPMTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTLGPMTON.Click

    End Sub


    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter

        ' Refills the flow entry from the shared gFlowRate each time the tab is entered. Metric
        ' mode uses ConvertGPM_CMH; otherwise the value appears as gpm with two decimals. The
        ' assignment raises txtTLFlow_TextChanged, which reruns that page's calculation.
        If gUnits = "METRIC" Then
            txtTLFlow.Text = ConvertGPM_CMH(gFlowRate, True, True)
        Else
            txtTLFlow.Text = Format(gFlowRate, "#0.00")
        End If

        ' Both tab handlers set this same width, so the control ends at 706 whichever of the two
        ' tabs is entered.
        TabControl1.Width = 706

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter

        ' gPipeTEL goes through ConvertFeet_Meters in metric mode, so it is held in feet. Flow and
        ' length are refreshed together so the page shows the shared values on entry.
        If gUnits = "METRIC" Then
            txtPipeFlow.Text = ConvertGPM_CMH(gFlowRate, True, True)
            txtPipeLength.Text = ConvertFeet_Meters(gPipeTEL, True, True)
        Else
            txtPipeFlow.Text = Format(gFlowRate, "#0.00")
            txtPipeLength.Text = Format(gPipeTEL, "#0.00")
        End If

        TabControl1.Width = 706

    End Sub

    Private Sub cboxPipeSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPipeSize.SelectedIndexChanged

        ' Material position 1 reads table row 2, which has 14 sizes, so any position above 13
        ' (past "12 in" or "300 mm") gets a warning. The message language follows rbLanguageENG,
        ' and the quoted limit follows gUnits.
        If cboxPipeMaterial.SelectedIndex = 1 Then 'Type L Copper
            If cboxPipeSize.SelectedIndex > 13 Then
                If gUnits = "METRIC" Then
                    If rbLanguageENG.Checked = True Then
                        MsgBox("Program only goes up to 300mm for Type L Copper", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox("El programa es para tubería de Cobre Tipo L de hasta 300 mm", MsgBoxStyle.Exclamation)
                    End If
                Else
                    If rbLanguageENG.Checked = True Then
                        MsgBox("Program only goes up to 12 in for Type L Copper", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox("El programa es para tubería de Cobre Tipo L de hasta 12 pul.", MsgBoxStyle.Exclamation)

                    End If
                End If
            End If
        ElseIf cboxPipeMaterial.SelectedIndex = 2 Then 'PVC Pipe
            ' Material position 2 is PVC. Size position 15 is 16 in or 400 mm, the last size
            ' allowed without a warning.
            If cboxPipeSize.SelectedIndex > 15 Then
                If gUnits = "METRIC" Then
                    If rbLanguageENG.Checked = True Then
                        MsgBox("Program only goes up to 400mm for PVC Pipe", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox("El programa es para tubería de PVC/CPVC  de hasta 400 mm", MsgBoxStyle.Exclamation)

                    End If
                Else
                    If rbLanguageENG.Checked = True Then
                        MsgBox("Program only goes up to 16 in for PVC Pipe", MsgBoxStyle.Exclamation)
                    Else
                        MsgBox("El programa es para tubería de PVC/CPVC  de hasta 16 pulg.", MsgBoxStyle.Exclamation)
                    End If
                End If
            End If
        End If

        ' The warnings do not block the choice: all four updates run for every selection. Velocity
        ' goes first, so gPipeVelocity is already refreshed when UpdateLoss, UpdatePipeCost and
        ' UpdateASHRAEMax run.
        UpdateVelocity()
        UpdateLoss()
        UpdatePipeCost()
        UpdateASHRAEMax()

    End Sub

#End Region

End Class
