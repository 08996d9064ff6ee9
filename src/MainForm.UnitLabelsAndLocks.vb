Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This reads gUnits, gCVHeadMode and rbLanguageENG at the time of the call. It has to run
    ''' again after any of them changes for the labels to follow.
    ''' </summary>
    Public Sub SetUnitLabels()
        'added version 4.21

        If gCVHeadMode = "PRESSURE" Then
            ' Any gUnits value other than "METRIC" gets the imperial labels.
            If gUnits = "METRIC" Then
                ' Pressure units are the same in both languages, so they skip the language check.
                lblCVKnownHeadUnit.Text = "BAR"
                lblCVUnKnownHeadUnit.Text = "BAR"
            Else
                lblCVKnownHeadUnit.Text = "PSI"
                lblCVUnKnownHeadUnit.Text = "PSI"
            End If
        Else
            If gUnits = "METRIC" Then
                ' IIf evaluates both choices and returns an Object, which is converted to String
                ' on assignment. Any state other than English checked shows Spanish.
                lblCVKnownHeadUnit.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
                lblCVUnKnownHeadUnit.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            Else
                lblCVKnownHeadUnit.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
                lblCVUnKnownHeadUnit.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            End If
        End If


        'it was set to a "METRIC" when the app loaded..see overview
        'get the language direction 

        If gUnits = "METRIC" Then
            lblPipeLossUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters/100 Meters", "Metros/100 Metros")

            lblPipeVelocityUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters/Sec", "Metros/Seg")
            lblPipeLengthUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            lblPDLengthUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            lblPDLossUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters/100 Meters", "Metros/100 Metros")
            lblPDTotalUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            lblCSHeadUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            lblPDRunUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            lblSuctionLossUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            lblNPSHDimZUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            lblNPSHAnswerUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            ' This label is not translated. Both unit systems show gauge pressure.
            lblNPSHPointAUnits.Text = "BARg"
            lblCVConvUNmeters.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
            lblCSConvMeters.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
        Else
            lblPipeLossUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet/100 Feet", "Pies/100 Pies")

            lblPipeVelocityUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet/Sec", "Pies/Seg")
            lblPipeLengthUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            lblPDLengthUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            lblPDLossUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet/100 Feet", "Pies/100 Pies")
            lblPDTotalUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            lblCSHeadUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            lblPDRunUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            lblSuctionLossUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            lblNPSHDimZUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            lblNPSHAnswerUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
            lblNPSHPointAUnits.Text = "PSIg"
        End If

        ' The conversion labels show both unit systems side by side. They depend only on language
        ' and are set whatever gUnits is.
        lblTLConvCFM.Text = IIf(rbLanguageENG.Checked = True, "Cubic Feet/Min", "Pies Cubicos/Min.")
        lbTLConvcmm.Text = IIf(rbLanguageENG.Checked = True, "Cubic Meters/Min", "Metros Cubicos/Min.")
        lblTLConvCMH.Text = IIf(rbLanguageENG.Checked = True, "Cubic Meters/Hr", "Metros Cubicos/Hora")
        lblTLConvLiterSec.Text = IIf(rbLanguageENG.Checked = True, "Liters/Sec", "Litros/Seg.")
        lblTLConvLitersMin.Text = IIf(rbLanguageENG.Checked = True, "Liters/Min", "Litros/Min.")
        lblTLConvLiterHour.Text = IIf(rbLanguageENG.Checked = True, "Liters/Hr", "Litros/Hora")

        lblCVConvKNmeters.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
        lblCVConvUNmeters.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
        lblCVConvKNFeet.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
        lblCVConvUNFeet.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
        lblCvConvKNLiterSec.Text = IIf(rbLanguageENG.Checked = True, "Liters/Sec", "Litros/Seg.")
        lblCvConvUNLiterSec.Text = IIf(rbLanguageENG.Checked = True, "Liters/Sec", "Litros/Seg.")
        lblCvConvKNLiterMin.Text = IIf(rbLanguageENG.Checked = True, "Liters/Min", "Litros/Min.")
        lblCvConvUNLiterMin.Text = IIf(rbLanguageENG.Checked = True, "Liters/Min", "Litros/Min.")
        lblCvConvKNLiterHr.Text = IIf(rbLanguageENG.Checked = True, "Liters/Hr", "Litros/Hora")
        lblCvConvUNLiterHr.Text = IIf(rbLanguageENG.Checked = True, "Liters/Hr", "Litros/Hora")
        lblCVConvKNCFM.Text = IIf(rbLanguageENG.Checked = True, "Cubic Feet/Min", "Pies Cubicos/Min.")
        lblCVConvUnCFM.Text = IIf(rbLanguageENG.Checked = True, "Cubic Feet/Min", "Pies Cubicos/Min.")

        lblPipeConvFeetSec.Text = IIf(rbLanguageENG.Checked = True, "Feet/Sec", "Pies/Seg")
        lblPipeConvMetersSec.Text = IIf(rbLanguageENG.Checked = True, "Meters/Sec", "Metros/Seg")
        lblPipeConvCFM.Text = IIf(rbLanguageENG.Checked = True, "Cubic Feet/Min", "Pies Cubicos/Min.")
        lblPipeConvCMH.Text = IIf(rbLanguageENG.Checked = True, "Cubic Meters/Hr", "Metros Cubicos/Hora")

        lblPDConvFeetUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
        lblPDConvMeterUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
        lblPDConvMeterTOTUnits.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
        lblPDConvFeetTotUnits.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")

        lblCSConvCFM.Text = IIf(rbLanguageENG.Checked = True, "Cubic Feet/Min", "Pies Cubicos/Min.")
        lblCSConvCMM.Text = IIf(rbLanguageENG.Checked = True, "Cubic Meters/Min", "Metros Cubicos/Min.")
        lblCSConvCMH.Text = IIf(rbLanguageENG.Checked = True, "Cubic Meters/Hr", "Metros Cubicos/Hora")
        lblCSConvLiterSec.Text = IIf(rbLanguageENG.Checked = True, "Liters/Sec", "Litros/Seg.")
        lblCSConvLitersMin.Text = IIf(rbLanguageENG.Checked = True, "Liters/Min", "Litros/Min.")
        lblCSConvLiterHour.Text = IIf(rbLanguageENG.Checked = True, "Liters/Hr", "Litros/Hora")

        lblCSConvFeet.Text = IIf(rbLanguageENG.Checked = True, "Feet", "Pies")
        lblCSConvMeters.Text = IIf(rbLanguageENG.Checked = True, "Meters", "Metros")
    End Sub

    Private Sub picTLLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTLLoad.Click
        'the object has just been clicked
        'need to see if it and its's pair are locked
        'First step.. if something has just been clicked then reset the solve functions
        'this system works.. I tried to mix solve with load and if one was pigeon holed and I used the 
        'other solved.. that worked. Can't use the you solved me approach.. continual loops. So, now
        'the load to the system.

        ResetTempLoadSolveFlags() 'added 3.20 temp load



        ' Clicking an unlocked icon clears all four locks and then locks only this one, so at most
        ' one value is fixed. Clicking it again clears only this flag, but every icon is still
        ' shown unlocked.
        If gTLLockLoad = False Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetTLLocks(True, True, True, True)

            'set lock to true
            gTLLockLoad = True
            ' This must come after ResetTLLocks, which sets every icon back to unlocked and clears
            ' the flags. In the other order the new lock would be undone at once.
            picTLLoad.Image = picMasterLock.Image
            ' The locked value is the fixed given, so its box cannot be typed over while the lock
            ' holds.
            txtTLLoad.Enabled = False

        ElseIf gTLLockLoad = True Then
            'disable the icon
            ResetTLLocks(False, False, True, False)
        End If

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub picTLTempIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTLTempIn.Click
        'the object has just been clicked
        'need to see if it and its's pair are locked
        'First step.. if something has just been clicked then reset the solve functions
        'this system works.. I tried to mix solve with load and if one was pigeon holed and I used the 
        'other solved.. that worked. Can't use the you solved me approach.. continual loops. So, now
        'the load to the system.

        ResetTempLoadSolveFlags()
        'added 3.20


        If gTLLockTempLow = False Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetTLLocks(True, True, True, True)

            'set lock to true
            gTLLockTempLow = True
            ' The "TempIn" icon drives the low-temperature lock and box.
            picTLTempIn.Image = picMasterLock.Image
            txtTLTempLow.Enabled = False

        ElseIf gTLLockTempLow = True Then
            'disable the icon
            ResetTLLocks(True, False, False, False)
        End If

    End Sub

    Private Sub picTLFlow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTLFlow.Click
        'the object has just been clicked
        'need to see if it and its's pair are locked
        'First step.. if something has just been clicked then reset the solve functions
        'this system works.. I tried to mix solve with load and if one was pigeon holed and I used the 
        'other solved.. that worked. Can't use the you solved me approach.. continual loops. So, now
        'the load to the system.

        ResetTempLoadSolveFlags()
        'added 3.20


        If gTLLockFlow = False Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetTLLocks(True, True, True, True)

            'set lock to true
            gTLLockFlow = True
            picTLFlow.Image = picMasterLock.Image
            txtTLFlow.Enabled = False

        ElseIf gTLLockFlow = True Then
            'disable the icon
            ResetTLLocks(False, False, False, True)
        End If

    End Sub

    Private Sub picTLTempOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTLTempOut.Click
        'the object has just been clicked
        'need to see if it and its's pair are locked
        'First step.. if something has just been clicked then reset the solve functions
        'this system works.. I tried to mix solve with load and if one was pigeon holed and I used the 
        'other solved.. that worked. Can't use the you solved me approach.. continual loops. So, now
        'the load to the system.

        ResetTempLoadSolveFlags()
        'added 3.20

        If gTLLockTempHigh = False Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetTLLocks(True, True, True, True)

            'set lock to true
            gTLLockTempHigh = True
            ' The "TempOut" icon drives the high-temperature lock and box.
            picTLTempOut.Image = picMasterLock.Image
            txtTLTempHigh.Enabled = False

        ElseIf gTLLockTempHigh = True Then
            'disable the icon
            ResetTLLocks(False, True, False, False)
        End If

    End Sub

    ''' <summary>
    ''' The arguments choose only which lock flags are cleared. Every icon is shown unlocked and
    ''' every box is enabled whatever is passed. A flag kept True therefore has no lock icon until a
    ''' caller redraws it. The argument order is In (low temp), Out (high temp), Load, Flow, and all
    ''' four are positional Booleans, so a swap clears the wrong lock.
    ''' </summary>
    Public Sub ResetTLLocks(ByVal vIn As Boolean, ByVal vOut As Boolean, ByVal vload As Boolean, ByVal vflow As Boolean)
        'reset Locks

        'reset icon
        picTLTempIn.Image = picMasterUnlock.Image
        txtTLTempLow.Enabled = True

        'reset icon
        picTLTempOut.Image = picMasterUnlock.Image
        txtTLTempHigh.Enabled = True

        'reset icon
        picTLFlow.Image = picMasterUnlock.Image
        txtTLFlow.Enabled = True

        'reset icon
        picTLLoad.Image = picMasterUnlock.Image
        txtTLLoad.Enabled = True

        If vload = True Then gTLLockLoad = False

        If vflow = True Then gTLLockFlow = False

        If vOut = True Then gTLLockTempHigh = False

        If vIn = True Then gTLLockTempLow = False

    End Sub

    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Only the boxes selected by the arguments are counted, and only an exactly empty Text counts
    ''' as blank, so " " counts as filled. For example, with vIn and vOut True, TempLow "" and
    ''' TempHigh "70" give a count of 1. The result is True and the results are cleared. With no
    ''' declared return type the function returns an Object holding the Boolean.
    ''' </summary>
    Public Function TestTLUnknowns(ByVal vIn As Boolean, ByVal vOut As Boolean, ByVal vload As Boolean, ByVal vflow As Boolean)
        'counts the selected values that are still blank

        Dim vCount As Integer = 0

        If vload = True Then
            If txtTLLoad.Text = "" Then vCount = vCount + 1
        End If

        If vflow = True Then
            If txtTLFlow.Text = "" Then vCount = vCount + 1
        End If

        If vOut = True Then
            If txtTLTempHigh.Text = "" Then vCount = vCount + 1
        End If

        If vIn = True Then
            If txtTLTempLow.Text = "" Then vCount = vCount + 1
        End If

        ' Results are cleared only when something is missing. When every selected box is filled,
        ' the shown results are left as they are.
        If vCount > 0 Then
            TestTLUnknowns = True
            HideTLResults()
        Else
            TestTLUnknowns = False
        End If
    End Function

    Private Sub picCVCv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCVCv.Click


        'what is going on here
        'if The lock has been active then deactives.. if not then make it active
        'we need to test both locks..if one or more already locks, and we try to activate the Cv
        'then active it also
        '*****************************************
        ResetCVSolveFlags()

        ' Locking any of Cv, known flow or known head first clears all three locks. It then locks
        ' this one and clears and disables both unknown boxes, so at most one CV value is fixed at
        ' a time.
        If gCVLockCv = False Then
            'set locks to false
            'and set lock to true

            'set locks to false
            'locks have to be sequential because if we try reset all 3
            'the other locked pair calls this sub broke the code.. code not refresh to show a pair change
            'so if we lock Cv then unlock Flow and head 
            ResetCVLocks(True, True, True)
            'set lock to true
            gCVLockCv = True
            ' As with the TL locks, this comes after ResetCVLocks, which would otherwise reset
            ' this icon and box.
            picCVCv.Image = picMasterLock.Image
            txtCVCv.Enabled = False

            ' 0 clears the unknown flow and head, resets their solve flags and disables both
            ' boxes.
            ResetCvUnknowns(0) 'disable Cv unknowns
            gCVLockUnknowns = True

        ElseIf gCVLockCv = True Then
            'disable the icon, set the locks to false
            ResetCVLocks(True, False, False)
            gCVLockUnknowns = False
        End If

    End Sub

    ''' <summary>
    ''' Only Cv and the known flow and head have locks. The unknown boxes are handled by
    ''' ResetCvUnknowns.
    ''' </summary>
    Public Sub ResetCVLocks(ByVal vCv As Boolean, ByVal vFlow As Boolean, ByVal vHead As Boolean)
        'reset Locks

        'reset icon
        picCVCv.Image = picMasterUnlock.Image
        txtCVCv.Enabled = True

        'reset icon

        picCVFlow.Image = picMasterUnlock.Image
        txtCVKNFlow.Enabled = True

        'reset icon
        picCVHead.Image = picMasterUnlock.Image
        txtCVKNHead.Enabled = True

        If vCv = True Then gCVLockCv = False

        If vFlow = True Then gCVLockFlow = False

        If vHead = True Then gCVLockHead = False

    End Sub

    Private Sub picCVFlow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCVFlow.Click
        'locks also function in this way!
        ResetCVSolveFlags()

        If gCVLockFlow = False Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetCVLocks(True, True, True)

            'set lock to true
            gCVLockFlow = True
            picCVFlow.Image = picMasterLock.Image
            txtCVKNFlow.Enabled = False

            ResetCvUnknowns(0) 'disable Cv unknowns
            gCVLockUnknowns = True
        ElseIf gCVLockFlow = True Then
            'disable the icon
            ResetCVLocks(False, True, False)
            gCVLockUnknowns = False
        End If
    End Sub

    Private Sub picCVHead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCVHead.Click
        'locks also function in this way!
        ResetCVSolveFlags()

        If gCVLockHead = False Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetCVLocks(True, True, True)

            'set lock to true
            gCVLockHead = True
            picCVHead.Image = picMasterLock.Image
            txtCVKNHead.Enabled = False

            ResetCvUnknowns(0)
            gCVLockUnknowns = True
        ElseIf gCVLockHead = True Then
            'disable the icon
            ResetCVLocks(False, False, True)
            gCVLockUnknowns = False
        End If
    End Sub

    ''' <summary>
    ''' vEnable is an Integer and Not on it is bitwise. 0 gives -1, so both unknown boxes and their
    ''' solve flags are cleared. -1 gives 0, so they are kept. Any other value, such as 1, also
    ''' clears them (Not 1 = -2, which is nonzero).
    ''' </summary>
    Public Sub ResetCvUnknowns(ByVal vEnable As Integer)
        If Not vEnable Then
            txtCVUNFlow.Text = ""
            txtCVUNHead.Text = ""

            gCVSolve4UNFlow = False
            gCVSolve4UNHead = False
        End If

        ' The Integer becomes a Boolean here: 0 disables and any nonzero value enables. So
        ' ResetCvUnknowns(0) both clears and disables the unknown boxes.
        txtCVUNFlow.Enabled = vEnable
        txtCVUNHead.Enabled = vEnable

    End Sub

    Public Sub HideTLResults()

        txtTLConGPM.Text = ""
        txtTLGPMTon.Text = ""
        txtTLBTUHR.Text = ""
        txtTLTon.Text = ""
        txtTLKw.Text = ""

        txtTLConGPM.Text = ""
        txtTLCFM.Text = ""
        txtTLCMM.Text = ""
        txtTLcmh.Text = ""
        txtTLLiterHour.Text = ""
        txtTLLiterMin.Text = ""
        txtTLLiterSec.Text = ""

    End Sub

    Private Sub lblPDLoss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPDLoss.Click

    End Sub

    Private Sub picPDLockLength_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPDLockLength.Click
        'so seems that locks have two jobs.. they can be set to unlocked or locked
        'when set to unlocked, they unlock.. and when locked, the first one clicked is the one that get's solved if the
        'length, loss, or total is locked.. so if the pipe has been locked and now, with the set locks open, click the Length
        'lock, if the loss is still locked.. length will be calculated

        ' Zero = unlock.. -1 = lock

        ResetPDSolveFlags()

        ' PD lock flags use 0 for unlocked and -1 for locked. Assigning True below stores -1, and
        ' a Boolean True also compares equal to -1, so the ElseIf matches it. A value other than 0
        ' or -1 matches neither branch, and the click changes nothing.
        If gPDLockLength = 0 Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetPDLocks(True, True, True)

            'set lock to true
            gPDLockLength = True
            ' This comes after ResetPDLocks, which sets every PD icon to unlocked and enables
            ' every box.
            picPDLockLength.Image = picMasterLock.Image
            txtPDLength.Enabled = False

        ElseIf gPDLockLength = -1 Then
            'disable the icon
            ResetPDLocks(True, False, False)
        End If

    End Sub

    Private Sub picPDLockLoss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPDLockLoss.Click
        ResetPDSolveFlags()

        If gPDLockLoss = 0 Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetPDLocks(True, True, True)

            'set lock to true
            gPDLockLoss = True
            picPDLockLoss.Image = picMasterLock.Image
            txtPDLoss.Enabled = False

        ElseIf gPDLockLoss = -1 Then
            'disable the icon
            ResetPDLocks(False, True, False)
        End If
    End Sub

    Public Sub ResetPDLocks(ByVal vLength As Boolean, ByVal vLoss As Boolean, ByVal vTotal As Boolean)
        'reset Locks

        'reset icon
        picPDLockLength.Image = picMasterUnlock.Image
        txtPDLength.Enabled = True

        'reset icon

        picPDLockLoss.Image = picMasterUnlock.Image
        txtPDLoss.Enabled = True

        'reset icon
        picPDLockTotal.Image = picMasterUnlock.Image
        txtPDTotal.Enabled = True

        ' Clearing writes 0, not False, to keep the 0/-1 convention the click handlers test.
        If vLength = True Then gPDLockLength = 0
        If vLoss = True Then gPDLockLoss = 0
        If vTotal = True Then gPDLockTotal = 0


    End Sub

    ''' <summary>
    ''' All three solve flags go to 0 together, so no earlier choice of which value to solve
    ''' survives a new click or focus.
    ''' </summary>
    Public Sub ResetPDSolveFlags()
        gPDSolve4Length = 0
        gPDSolve4Loss = 0
        gPDSolve4Total = 0
    End Sub

    Private Sub picPDLockTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPDLockTotal.Click
        ResetPDSolveFlags()

        If gPDLockTotal = 0 Then
            'set locks to false
            'and set lock to true

            'set locks to false
            ResetPDLocks(True, True, True)

            'set lock to true
            gPDLockTotal = True
            picPDLockTotal.Image = picMasterLock.Image
            txtPDTotal.Enabled = False

        ElseIf gPDLockTotal = -1 Then
            'disable the icon
            ResetPDLocks(False, False, True)
        End If
    End Sub

    ''' <summary>
    ''' The focus flags are cleared before this one is set, so only the last entered PD box has its
    ''' focus flag set. All solve flags are cleared as well.
    ''' </summary>
    Private Sub txtPDLength_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDLength.GotFocus
        ResetPDFocus()
        ResetPDSolveFlags()
        gPDLengthFocus = True
        gPDSolve4Length = 0

    End Sub

    Private Sub txtPDLength_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDLength.TextChanged
        ' The calculation reruns on every change that AdvancedNumericCheck accepts. Other text
        ' leaves the shown results as they were. If RunPDCalc writes into one of these boxes, that
        ' box's TextChanged runs again.
        If AdvancedNumericCheck(txtPDLength.Text, False, True) = True Then RunPDCalc()
    End Sub

    ''' <summary>
    ''' Focus flags use 0 for clear. The GotFocus handlers set True, which is -1.
    ''' </summary>
    Public Sub ResetPDFocus()
        gPDLengthFocus = 0
        gPDLossFocus = 0
        gPDTotalFocus = 0
    End Sub

    Private Sub txtPDLoss_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDLoss.GotFocus
        ResetPDFocus()
        ResetPDSolveFlags()

        gPDLossFocus = True
        gPDSolve4Loss = 0
    End Sub

    Private Sub txtPDLoss_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDLoss.TextChanged
        If AdvancedNumericCheck(txtPDLoss.Text, False, True) = True Then RunPDCalc()
    End Sub

    Private Sub txtPDTotal_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDTotal.GotFocus
        ResetPDFocus()
        ResetPDSolveFlags()

        gPDTotalFocus = True
        gPDSolve4Total = 0

    End Sub

    Private Sub txtPDTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPDTotal.TextChanged
        If AdvancedNumericCheck(txtPDTotal.Text, False, True) = True Then RunPDCalc()
    End Sub
End Class
