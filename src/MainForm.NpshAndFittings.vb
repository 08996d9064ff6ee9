' Computes net positive suction head (NPSH) for four suction layouts and keeps the pipe-fitting
' option lists in step with the selected pipe size. Text and radio-button handlers parse user
' input into shared module-level values (elevation, friction drop, vapour pressure, point-A
' pressure), converting metric entries first, and then call CalcNPSH, which combines those values
' and paints the answer box. The fitting lists (suction diffuser, triple duty valve, increaser,
' reducer) are rebuilt from lookup tables indexed by pipe size, and each tries to reselect the
' entry last stored in its g...Selected string. Changing any selection or quantity feeds
' CalcTotalEquivLength. Also holds the screen-capture print command, the unit-label rebuild for
' component combo boxes and a psi/kPa converter.
Imports System.Math
Imports System.Drawing.Drawing2D


Partial Public Class MainForm

    ''' <summary>
    ''' Reads only shared state and form controls and writes gNPSH plus the answer box; every NPSH
    ''' input handler ends by calling it, so it must stay cheap and free of side effects on the
    ''' inputs.
    ''' </summary>
    Sub CalcNPSH()

        ' Skips work while gUpdating is set, so bulk updates to the inputs don't trigger a
        ' recalculation for each field.
        If gUpdating = True Then Exit Sub
        Dim dblAtmPressure As Double
        Dim dblVaporPressure As Double
        Dim dblVelocityHead As Double = 0


        '============================================
        'Calculate Velocity Head
        '============================================
        If checkNPSHVelHead.Checked Then
            ' Velocity head is v squared over 2g with g = 32.2, which gives feet for a velocity in
            ' ft/s; for example 10 ft/s gives 100 / 64.4, about 1.55 ft. It stays 0 when the box
            ' is unchecked.
            dblVelocityHead = gPipeVelocity * gPipeVelocity / (2 * 32.2)
        End If

        '============================================
        'Convert pressures into feet
        '============================================
        dblAtmPressure = ConvertFeet_PSI(gAtmPressure(cboxElevation.SelectedIndex + 1), False, False)
        dblVaporPressure = ConvertFeet_PSI(gVaporPressure, False, False)

        '============================================
        'Determine which type of NPSH is to be calculated
        '============================================
        If rbNPSHOpenBelow.Checked Then
            ' The four layouts differ only in the sign of gElevDelta and in whether gNPSHPressureA
            ' is added; friction and vapour pressure are always subtracted and velocity head
            ' always added, so all terms must share one unit.
            gNPSH = dblAtmPressure - gElevDelta - gTotalDrop - dblVaporPressure + dblVelocityHead
        ElseIf rbNPSHOpenAbove.Checked Then
            gNPSH = dblAtmPressure + gElevDelta - gTotalDrop - dblVaporPressure + dblVelocityHead
        ElseIf rbNPSHClosedNear.Checked Then
            gNPSH = dblAtmPressure + gNPSHPressureA - gElevDelta - gTotalDrop - dblVaporPressure + dblVelocityHead
        ElseIf rbNPSHClosedTop.Checked Then
            gNPSH = dblAtmPressure + gNPSHPressureA + gElevDelta - gTotalDrop - dblVaporPressure + dblVelocityHead
        Else
            ' With no layout selected the result is forced to 0, which the check below then paints
            ' red.
            gNPSH = 0
        End If


        '============================================
        'Warn user if flash may be occuring
        '============================================
        If dblVaporPressure > (dblAtmPressure + gNPSHPressureA) * 1.0000001 Then
            txtNPSHFlash.Visible = True
        Else
            txtNPSHFlash.Visible = False
        End If


        ' Zero or negative NPSH is flagged in red; any positive value resets the colour to silver.
        If gNPSH <= 0 Then
            txtNPSHAnswer.BackColor = Color.Red
        Else
            txtNPSHAnswer.BackColor = Color.Silver
        End If

        ' The display unit follows gUnits, while the input handlers test the unit radio buttons
        ' directly.
        If gUnits = "METRIC" Then
            txtNPSHAnswer.Text = ConvertFeet_Meters(gNPSH, True, True)
        Else
            txtNPSHAnswer.Text = Format(gNPSH, "#0.0")
        End If

    End Sub

    Private Sub txtNPSHDimZ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNPSHDimZ.TextChanged
        ' Text that fails the numeric check leaves gElevDelta at its last good value and skips the
        ' recalculation.
        If AdvancedNumericCheck(txtNPSHDimZ.Text, False, False) Then

            If Me.rbEnglishUnits.Checked Then
                gElevDelta = Val(txtNPSHDimZ.Text)
            Else
                ' Metric entries go through ConvertFeet_Meters with False so gElevDelta is kept in
                ' the same unit as an English entry.
                gElevDelta = ConvertFeet_Meters(Val(txtNPSHDimZ.Text), False, False)
            End If

            CalcNPSH()
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the friction box from gTotalDrop whenever the tab is entered. Setting the text
    ''' fires txtNPSHFriction_TextChanged, which parses it back into gTotalDrop, so the stored value
    ''' ends up rounded to the displayed precision.
    ''' </summary>
    Private Sub TabPage6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Enter

        If gUnits = "METRIC" Then

            txtNPSHFriction.Text = ConvertFeet_Meters(gTotalDrop, True, True)
        Else
            txtNPSHFriction.Text = Format(gTotalDrop, "#0.00")
        End If

        ' With zero velocity the velocity-head option can add nothing, so it is unchecked and
        ' locked; unchecking fires its CheckedChanged handler, which recalculates.
        If gPipeVelocity = 0 Then
            checkNPSHVelHead.Checked = False
            checkNPSHVelHead.Enabled = False
        Else
            checkNPSHVelHead.Enabled = True
        End If

        ' Both the suction tab and TabPage5 set the same fixed width on entry.
        Me.TabControl1.Width = 706

    End Sub

    ''' <summary>
    ''' Each layout radio button swaps the picture and shows or hides the point-A pressure inputs.
    ''' The image line sits outside the Checked test, so it also runs when this button is being
    ''' unchecked.
    ''' </summary>
    Private Sub rbNPSHOpenAbove_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNPSHOpenAbove.CheckedChanged

        picNPSHType.Image = picNPSH1.Image
        If rbNPSHOpenAbove.Checked = True Then
            ' Open layouts hide point A, but gNPSHPressureA keeps its last value.
            lblNPSHPointA.Visible = False
            lblNPSHPointAUnits.Visible = False
            txtNPSHPointA.Visible = False
        End If

        CalcNPSH()

    End Sub

    Private Sub rbNPSHOpenBelow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNPSHOpenBelow.CheckedChanged
        picNPSHType.Image = picNPSH2.Image
        If rbNPSHOpenBelow.Checked = True Then
            lblNPSHPointA.Visible = False
            lblNPSHPointAUnits.Visible = False
            txtNPSHPointA.Visible = False
        End If

        CalcNPSH()
    End Sub

    Private Sub txtNPSHFriction_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNPSHFriction.TextChanged
        If AdvancedNumericCheck(txtNPSHFriction.Text, False, True) = True Then
            ' Commas are stripped before Val, since Val stops at the first comma and would read
            ' "1,250" as 1.
            gTotalDrop = Val(Replace(txtNPSHFriction.Text, ",", ""))


            If rbMetricUnits.Checked = True Then
                ' Metric input is converted so gTotalDrop always holds the unit CalcNPSH expects.
                gTotalDrop = ConvertFeet_Meters(gTotalDrop, False, False)
            End If

            CalcNPSH()
        End If
    End Sub

    Private Sub txtFluidVP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFluidVP.TextChanged
        ' Vapour pressure is stored in psi; metric entries are converted from bar first. No NPSH
        ' recalculation is triggered here.
        If AdvancedNumericCheck(txtFluidVP.Text, False, True) = True Then


            If Me.rbMetricUnits.Checked Then
                gVaporPressure = ConvertPSI_Bar(Val(txtFluidVP.Text), False, False)
            Else
                gVaporPressure = Val(txtFluidVP.Text)
            End If
        End If
        ' For a user-defined fluid ("Other") the dependent properties are refreshed even when the
        ' text was rejected, using the last accepted value.
        If gFluidCode = "Other" Then
            UpdateValveCorrectionFactor()
            UpdateFluidProperties()
        End If

    End Sub

    Private Sub txtFluidViscosity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFluidViscosity.TextChanged
        If AdvancedNumericCheck(txtFluidViscosity.Text, False, True) = True Then
            gFluidViscosity = Val(txtFluidViscosity.Text)
        End If
        ' Same pattern as vapour pressure: accepted text updates gFluidViscosity, and "Other"
        ' fluids then refresh the valve correction factor and fluid properties.
        If gFluidCode = "Other" Then
            UpdateValveCorrectionFactor()
            UpdateFluidProperties()
        End If

    End Sub

    Private Sub txtFluidSpecificGravity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFluidSpecificGravity.TextChanged
        If AdvancedNumericCheck(txtFluidSpecificGravity.Text, False, True) = True Then
            gSpecificGravity = Val(txtFluidSpecificGravity.Text)
        End If

        If gFluidCode = "Other" Then
            UpdateValveCorrectionFactor()
            UpdateFluidProperties()
        End If

    End Sub

    Private Sub picNPSH3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNPSH3.Click

    End Sub

    Private Sub rbNPSHClosedNear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNPSHClosedNear.CheckedChanged
        picNPSHType.Image = picNPSH3.Image
        If rbNPSHClosedNear.Checked = True Then
            ' The closed layouts use the point-A pressure, so its label, unit and box become
            ' visible.
            lblNPSHPointA.Visible = True
            lblNPSHPointAUnits.Visible = True
            txtNPSHPointA.Visible = True
        End If
        CalcNPSH()
    End Sub

    Private Sub rbNPSHClosedTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNPSHClosedTop.CheckedChanged
        picNPSHType.Image = picNPSH4.Image
        If rbNPSHClosedTop.Checked = True Then
            lblNPSHPointA.Visible = True
            lblNPSHPointAUnits.Visible = True
            txtNPSHPointA.Visible = True
        End If
        CalcNPSH()
    End Sub

    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    ''' <summary>
    ''' Quantity boxes pass True as the second check argument, unlike the value boxes; an accepted
    ''' change recomputes the total equivalent length.
    ''' </summary>
    Private Sub txtPDButterflyQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDButterflyQty.TextChanged
        If AdvancedNumericCheck(txtPDButterflyQty.Text, True, True) Then
            CalcTotalEquivLength()
        End If

    End Sub

    Private Sub txtPDPoppetQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDPoppetQty.TextChanged
        If AdvancedNumericCheck(txtPDPoppetQty.Text, True, True) Then
            CalcTotalEquivLength()
        End If
    End Sub

    Private Sub txtPDHingedFootQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDHingedFootQty.TextChanged
        If AdvancedNumericCheck(txtPDHingedFootQty.Text, True, True) Then
            CalcTotalEquivLength()
        End If
    End Sub

    Private Sub txtPDEntranceProjQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDEntranceProjQty.TextChanged
        If AdvancedNumericCheck(txtPDEntranceProjQty.Text, True, True) Then
            ' Entrance and exit fittings are limited to one per line. Writing "1" back re-fires
            ' this handler, which runs CalcTotalEquivLength, and the outer call then runs it a
            ' second time.
            If Val(txtPDEntranceProjQty.Text) > 1 Then
                MsgBox("Value can't be greater than 1")
                txtPDEntranceProjQty.Text = 1
            End If
            CalcTotalEquivLength()
        End If

    End Sub

    Private Sub txtPDEntranceSharpQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDEntranceSharpQty.TextChanged
        If AdvancedNumericCheck(txtPDEntranceSharpQty.Text, True, True) Then
            If Val(txtPDEntranceSharpQty.Text) > 1 Then
                MsgBox("Value can't be greater than 1")
                txtPDEntranceSharpQty.Text = 1
            End If
            CalcTotalEquivLength()
        End If
    End Sub

    Private Sub txtPDPipeExitQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDPipeExitQty.TextChanged
        If AdvancedNumericCheck(txtPDPipeExitQty.Text, True, True) Then
            If Val(txtPDPipeExitQty.Text) > 1 Then
                MsgBox("Value can't be greater than 1")
                txtPDPipeExitQty.Text = 1
            End If
            CalcTotalEquivLength()
        End If
    End Sub

    Private Sub txtPDLiftCheckQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDLiftCheckQty.TextChanged
        If AdvancedNumericCheck(txtPDLiftCheckQty.Text, True, True) Then
            CalcTotalEquivLength()
        End If
    End Sub

    Private Sub txtPDComp4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDComp4.TextChanged
        If AdvancedNumericCheck(txtPDComp4.Text, False, True) Then
            CalcTotalEquivLength()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the suction-diffuser list for the current pipe size and tries to reselect the entry
    ''' whose text matches gPDSDSelected; SDToSelect starts at 0, so the "no diffuser" entry is
    ''' selected when nothing matches.
    ''' </summary>
    Sub LoadPDPumpSD()
        Dim SDToSelect As Integer
        Dim sTemp As String


        Me.cboxPDPumpSD.Items.Clear()

        sTemp = "No Pump Suction Diffuser"
        Me.cboxPDPumpSD.Items.Add(sTemp)

        If gPDTDVSelected = sTemp Then
            SDToSelect = 0
        End If


        ' Diffusers are offered only for pipe-size indices 5 to 12. Column 1 of gSDSize is always
        ' added for those sizes; columns 2 and 3 only when the matching gSDValues entry is
        ' positive.
        If Me.cboxPipeSize.SelectedIndex > 4 And Me.cboxPipeSize.SelectedIndex < 13 Then

            sTemp = gSDSize(Me.cboxPipeSize.SelectedIndex + 1, 1)
            Me.cboxPDPumpSD.Items.Add(sTemp)
            If gPDSDSelected = sTemp Then
                SDToSelect = 1
            End If

            If gSDValues(Me.cboxPipeSize.SelectedIndex + 1, 2) > 0 Then

                sTemp = gSDSize(Me.cboxPipeSize.SelectedIndex + 1, 2)
                Me.cboxPDPumpSD.Items.Add(sTemp)
                If gPDSDSelected = sTemp Then
                    SDToSelect = 2
                End If

            End If

            If gSDValues(Me.cboxPipeSize.SelectedIndex + 1, 3) > 0 Then

                sTemp = gSDSize(Me.cboxPipeSize.SelectedIndex + 1, 3)
                Me.cboxPDPumpSD.Items.Add(sTemp)
                If gPDSDSelected = sTemp Then
                    SDToSelect = 3
                End If

            End If

        End If

        If SDToSelect < 0 Then

            SDToSelect = 0
        End If

        ' Setting SelectedIndex raises SelectedIndexChanged, which stores the text back into
        ' gPDSDSelected and recomputes equivalent length.
        Me.cboxPDPumpSD.SelectedIndex = SDToSelect
    End Sub



    ''' <summary>
    ''' Rebuilds the triple duty valve list. Each of three size ranges adds at most one entry from
    ''' the flat gCSSize array, and NumTDVItems tracks the list position so a matching
    ''' gPDTDVSelected maps to the right index.
    ''' </summary>
    Sub LoadPDPumpTDV()
        Dim NumTDVItems As Integer
        Dim TDVToSelect As Integer
        Dim sTemp As String


        Me.cboxPDPumpTDV.Items.Clear()

        sTemp = "No Triple Duty Valve"
        Me.cboxPDPumpTDV.Items.Add(sTemp)

        If gPDTDVSelected = sTemp Then
            TDVToSelect = 0
        End If

        '*************************************
        'Add DA items..
        '*************************************
        If Me.cboxPipeSize.SelectedIndex > 4 And Me.cboxPipeSize.SelectedIndex < 13 Then

            ' The three groups sit at offsets 11, 19 and 27 in gCSSize. For pipe index 8 all three
            ' ranges match, giving gCSSize(19), gCSSize(27) and gCSSize(35) at list positions 1, 2
            ' and 3; index 5 gets only gCSSize(16) and gCSSize(24).
            sTemp = gCSSize(Me.cboxPipeSize.SelectedIndex + 11)
            Me.cboxPDPumpTDV.Items.Add(sTemp)
            NumTDVItems = NumTDVItems + 1
            If gPDTDVSelected = sTemp Then
                TDVToSelect = NumTDVItems
            End If

        End If

        '*************************************
        'Add CS items..
        '*************************************
        If Me.cboxPipeSize.SelectedIndex > 4 And Me.cboxPipeSize.SelectedIndex < 15 Then

            sTemp = gCSSize(Me.cboxPipeSize.SelectedIndex + 19)
            Me.cboxPDPumpTDV.Items.Add(sTemp)
            NumTDVItems = NumTDVItems + 1
            If gPDTDVSelected = sTemp Then
                TDVToSelect = NumTDVItems
            End If

        End If

        '*************************************
        'Add GW items..
        '*************************************
        If Me.cboxPipeSize.SelectedIndex > 6 And Me.cboxPipeSize.SelectedIndex < 16 Then

            sTemp = gCSSize(Me.cboxPipeSize.SelectedIndex + 27)
            Me.cboxPDPumpTDV.Items.Add(sTemp)
            NumTDVItems = NumTDVItems + 1
            If gPDTDVSelected = sTemp Then
                TDVToSelect = NumTDVItems
            End If

        End If

        If TDVToSelect < 0 Then

            TDVToSelect = 0
        End If

        Me.cboxPDPumpTDV.SelectedIndex = TDVToSelect
    End Sub

    Private Sub cboxPDPumpTDV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPDPumpTDV.SelectedIndexChanged
        ' The stored text is what the Load routines later match against when the list is rebuilt.
        gPDTDVSelected = cboxPDPumpTDV.Text

        CalcTotalEquivLength()

    End Sub

    Private Sub cboxPDPumpSD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPDPumpSD.SelectedIndexChanged
        gPDSDSelected = cboxPDPumpSD.Text

        CalcTotalEquivLength()

    End Sub

    Private Sub txtNPSHPointA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNPSHPointA.TextChanged

        ' Point-A pressure is taken in psi, or in bar for metric and converted to psi, then passed
        ' through ConvertFeet_PSI so it can be added to the other terms in CalcNPSH.
        If AdvancedNumericCheck(txtNPSHPointA.Text, False, True) = True Then

            If rbEnglishUnits.Checked Then
                gNPSHPressureA = Val(txtNPSHPointA.Text)
            Else
                gNPSHPressureA = ConvertPSI_Bar(txtNPSHPointA.Text, False, False)
            End If

            gNPSHPressureA = ConvertFeet_PSI(gNPSHPressureA, False, False)

            CalcNPSH()
        End If

    End Sub


    ''' <summary>
    ''' Prints a picture of the tab control taken from the screen. The bitmap is sized to the tab,
    ''' and its screen origin is the form location plus the tab offset, a fixed 5 horizontally and
    ''' the menu height plus 25 vertically.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim mygraphics As Graphics = Me.CreateGraphics
        Dim formX, formY As Object
        Dim tabSize As System.Drawing.Size
        Dim actualgraphic As Graphics

        formX = Me.Location.X
        formY = Me.Location.Y

        tabSize = Me.TabControl1.Size

        Dim menuSize As System.Drawing.Size = Me.MenuStrip1.Size

        ' The previous capture is disposed before it is replaced, so repeated prints don't hold on
        ' to old bitmaps.
        If gmemoryImage IsNot Nothing Then gmemoryImage.Dispose()
        gmemoryImage = New Bitmap(tabSize.Width, tabSize.Height, mygraphics)

        actualgraphic = Graphics.FromImage(gmemoryImage)

        ' CopyFromScreen copies the screen pixels, so anything drawn over the window at that
        ' moment is captured too.
        actualgraphic.CopyFromScreen(TabControl1.Left + formX + 5,
                                     TabControl1.Top + formY + menuSize.Height + 25,
                                     0, 0, tabSize)
        actualgraphic.Dispose()
        mygraphics.Dispose()

        ' The print text is prepared before the dialog; printing only runs when the user confirms
        ' with OK.
        LoadPrintTextBox()

        PrintDialog1.Document = PrintDocument1

        If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Lists up to five increasers for the pipe size from row PipeIndexNum of gIncreaser, skipping
    ''' blank cells. Entries carry the "Increaser " prefix, and gPDIncrSelected holds that prefixed
    ''' text, so it matches on reload.
    ''' </summary>
    Sub LoadPDIncreaser()
        Dim NumIncreaserItems As Integer
        Dim IncreaserToSelect As Integer
        Dim sTemp As String
        Dim PipeIndexNum As Integer =
            Me.cboxPipeSize.SelectedIndex + 1

        Me.cBoxPDIncreaser.Items.Clear()

        sTemp = "No Pipe Increaser"
        Me.cBoxPDIncreaser.Items.Add(sTemp)

        If gPDIncrSelected = sTemp Then
            IncreaserToSelect = 0
        End If

        ' Only combo indices below 19 are looked up in the increaser table.
        If Me.cboxPipeSize.SelectedIndex < 19 Then

            For j As Integer = 1 To 5

                If gIncreaser(PipeIndexNum, j) <> "" Then

                    sTemp = "Increaser " & gIncreaser(PipeIndexNum, j)
                    Me.cBoxPDIncreaser.Items.Add(sTemp)
                    NumIncreaserItems = NumIncreaserItems + 1
                    If gPDIncrSelected = sTemp Then
                        ' NumIncreaserItems counts only added entries, so blanks in the table
                        ' don't shift the selected index.
                        IncreaserToSelect = NumIncreaserItems
                    End If

                End If

            Next

        End If

        If IncreaserToSelect < 0 Then

            IncreaserToSelect = 0
        End If

        Me.cBoxPDIncreaser.SelectedIndex = IncreaserToSelect
    End Sub

    ''' <summary>
    ''' Same scheme as LoadPDIncreaser, using gReducer and the "Reducer " prefix; an unmatched
    ''' previous choice falls back to "No Pipe Reducer".
    ''' </summary>
    Sub LoadPDReducer()
        Dim NumReducerItems As Integer
        Dim ReducerToSelect As Integer
        Dim sTemp As String
        Dim PipeIndexNum As Integer =
            Me.cboxPipeSize.SelectedIndex + 1

        Me.cBoxPDReducer.Items.Clear()

        sTemp = "No Pipe Reducer"
        Me.cBoxPDReducer.Items.Add(sTemp)
        If gPDReducerSelected = sTemp Then
            ReducerToSelect = 0
        End If

        If Me.cboxPipeSize.SelectedIndex < 19 Then
            For j As Integer = 1 To 5
                If gReducer(PipeIndexNum, j) <> "" Then

                    sTemp = "Reducer " & gReducer(PipeIndexNum, j)
                    Me.cBoxPDReducer.Items.Add(sTemp)
                    NumReducerItems = NumReducerItems + 1
                    If gPDReducerSelected = sTemp Then
                        ReducerToSelect = NumReducerItems
                    End If

                End If

            Next

        End If

        If ReducerToSelect < 0 Then

            ReducerToSelect = 0
        End If

        Me.cBoxPDReducer.SelectedIndex = ReducerToSelect
    End Sub

    Private Sub checkNPSHVelHead_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkNPSHVelHead.CheckedChanged
        CalcNPSH()
    End Sub

    Private Sub TabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub cBoxPDIncreaser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cBoxPDIncreaser.SelectedIndexChanged
        gPDIncrSelected = cBoxPDIncreaser.Text

        CalcTotalEquivLength()

    End Sub

    Private Sub cBoxPDReducer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cBoxPDReducer.SelectedIndexChanged
        gPDReducerSelected = cBoxPDReducer.Text

        CalcTotalEquivLength()

    End Sub

    ''' <summary>
    ''' Rebuilds a component-units combo box for the current language and unit system and restores
    ''' the previous index. Every branch adds five items in the same order (K value, flow
    ''' coefficient, pressure drop, head drop, equivalent length), so the restored index keeps its
    ''' meaning across switches.
    ''' </summary>
    Sub AddPipingComponent(ByRef cBoxUnits)
        Dim iTemp As Integer

        ' The index is saved before Clear, which drops the selection; a box with no selection
        ' stays unselected after the restore.
        iTemp = cBoxUnits.SelectedIndex
        cBoxUnits.Items.Clear()


        If Me.rbLanguageENG.Checked = True Then


            cBoxUnits.Items.Add("K Value")

            ' Cv goes with English units and Kv with metric; the pressure and head labels follow
            ' the same switch.
            If Me.rbEnglishUnits.Checked Then
                cBoxUnits.Items.Add("Cv")
            Else
                cBoxUnits.Items.Add("Kv")
            End If

            If Me.rbEnglishUnits.Checked Then
                cBoxUnits.Items.Add("PD (PSI)")
                cBoxUnits.Items.Add("PD (Feet)")
                cBoxUnits.Items.Add("Equiv Len")

            Else
                cBoxUnits.Items.Add("PD (Bar)")
                cBoxUnits.Items.Add("PD (Meter)")
                cBoxUnits.Items.Add("Equiv Len")

            End If

        Else

            cBoxUnits.Items.Add("K Válvula")

            If Me.rbEnglishUnits.Checked Then
                cBoxUnits.Items.Add("Cv")
            Else
                cBoxUnits.Items.Add("Kv")
            End If

            If Me.rbEnglishUnits.Checked Then
                cBoxUnits.Items.Add("CP (PSI)")
                cBoxUnits.Items.Add("CP (Pies)")
                cBoxUnits.Items.Add("Equiv Len")

            Else
                cBoxUnits.Items.Add("CP (Bar)")
                cBoxUnits.Items.Add("CP (Metros)")
                cBoxUnits.Items.Add("Equiv longitud")

            End If
        End If

        cBoxUnits.SelectedIndex = iTemp

    End Sub

    Private Sub TabPage5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        Me.TabControl1.Width = 706
    End Sub

    Private Sub ToolStripContainer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripContainer2.Click

    End Sub

    Private Sub txtPipeFlowType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPipeFlowType.TextChanged

    End Sub

    Private Sub txtDocument_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDocument.TextChanged

    End Sub

    Private Sub lblPDAngle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPDAngle.Click

    End Sub

    Private Sub txtPDBallQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDBallQty.TextChanged
        If AdvancedNumericCheck(txtPDBallQty.Text, True, True) Then
            CalcTotalEquivLength()
        End If
    End Sub

    Private Sub txtPDConvTOTBars_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDConvTOTBars.TextChanged

    End Sub

    Private Sub txtPDConvTOTkPa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDConvTOTkPa.TextChanged

    End Sub

    ''' <summary>
    ''' Converts between psi and kPa at 6.8948 kPa per psi: ConvertTo True multiplies (psi to kPa),
    ''' False divides. With FormatReturn the result becomes a two-decimal string, so 10 psi gives
    ''' "68.95".
    ''' </summary>
    Private Function ConvertPSI_kPa(ByVal ConvertValue As Object, ByVal ConvertTo As Object, ByVal FormatReturn As Object) As Object

        If IsNumeric(ConvertValue) Then

            If ConvertTo Then
                ConvertPSI_kPa = ConvertValue * 6.8948
            Else
                ConvertPSI_kPa = ConvertValue / 6.8948
            End If

            If FormatReturn Then ConvertPSI_kPa = Format(ConvertPSI_kPa, "0.00")
        Else
            ' Non-numeric input returns an empty string rather than raising an error.
            ConvertPSI_kPa = ""
        End If

    End Function

    Private Sub txtCSConvBars_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSConvBars.TextChanged

    End Sub

    Private Sub txtNPSHAnswer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNPSHAnswer.TextChanged

    End Sub

End Class
