''' <summary>
''' Checks the length tab at index 3, which takes its size, flow and loss from the pipe tab, so
''' OpenWithPipe fills that tab first. Total head is the loss per 100 length units times the length.
''' The lock picture makes a typed total solve the length instead. With the help box checked, the
''' length is the run plus each fitting, diffuser, valve and component entry.
''' </summary>
Public Class LengthPressureDropTests
    Inherits FormDriver

    ''' <summary>Sizes the pipe on the Flow/Pressure Drop tab, then opens Length/Pressure Drop.</summary>
    Private Sub OpenWithPipe(size As Integer, flow As String)
        ShowTab(2)
        Form.cboxPipeMaterial.SelectedIndex = 0
        Form.cboxPipeSize.SelectedIndex = size
        Type(Form.txtPipeFlow, flow)
        ShowTab(3)
    End Sub

    <Fact>
    Public Sub LengthAndLossGiveTotal_LockSolvesLength_FittingsAndComponentsAddLength()
        OpenWithPipe(8, "200")
        Assert.Equal(500, Num(Form.txtPDLength), 2)
        Assert.Equal(2.27, Num(Form.txtPDLoss), 2)
        ' 500 ft at 2.27 per 100 gives 11.35 ft, and 11.35 / 2.31 = 4.91 psi.
        Assert.Equal(11.35, Num(Form.txtPDTotal), 1)
        Assert.Equal(4.91, Num(Form.txtPDConvTOTPSI), 1)

        ClickOn(Form.picPDLockLength)
        Type(Form.txtPDTotal, "22.7")
        ' While locked, the total drives the length: 22.7 / 2.27 × 100 = 1000. The second click
        ' unlocks it.
        Assert.Equal(1000, Num(Form.txtPDLength), 0)
        ClickOn(Form.picPDLockLength)

        Form.checkLenTELHelp.Checked = True
        Type(Form.txtPDRun, "500")
        Type(Form.txtPDReg90Qty, "1")
        ' One regular 90 adds 8.86 ft to the 500 ft run. Component 4 then adds 10 under units
        ' index 4, and changing it to 10.5 adds 0.5 more without any message.
        Assert.Equal(508.86, Num(Form.txtPDLength), 1)
        Type(Form.txtPDComp4, "10")
        Form.cboxPDUnits4.SelectedIndex = 4
        Application.DoEvents()
        Assert.Equal(518.86, Num(Form.txtPDLength), 1)
        Assert.Empty(PressingOK(Sub() Type(Form.txtPDComp4, "10.5")))
        Assert.Equal(519.36, Num(Form.txtPDLength), 1)
    End Sub

    <Fact>
    Public Sub FittingTables_FortyFiveMatchesLongRadiusAtThreeInch_EachEightInchDiffuserAddsItsOwn_DiffuserAndValveAddTheSameLengthInMetric()
        OpenWithPipe(7, "100")
        Form.checkLenTELHelp.Checked = True
        Type(Form.txtPDRun, "100")
        Type(Form.txtPDLong90Qty, "1")
        Dim longRadius = Num(Form.txtPDLength)
        Type(Form.txtPDLong90Qty, "")
        Type(Form.txtPDreg45Qty, "1")
        ' On this size, one 45 must add exactly what one long-radius 90 did.
        Assert.Equal(longRadius, Num(Form.txtPDLength), 2)
        Type(Form.txtPDreg45Qty, "")

        Form.checkLenTELHelp.Checked = False
        OpenWithPipe(11, "1000")
        Form.checkLenTELHelp.Checked = True
        Assert.Equal(3, Form.cboxPDPumpSD.Items.Count)
        Form.cboxPDPumpSD.SelectedIndex = 1
        Dim eightBySix = Num(Form.txtPDLength)
        Form.cboxPDPumpSD.SelectedIndex = 2
        ' The second diffuser choice adds less length than the first.
        Assert.True(Num(Form.txtPDLength) < eightBySix)
        Form.cboxPDPumpTDV.SelectedIndex = 1
        Dim withValve = Num(Form.txtPDLength)
        Form.rbMetricUnits.PerformClick()
        Application.DoEvents()
        ' The switch only converts the shown length; picking the valve again works it out in metric.
        Form.cboxPDPumpTDV.SelectedIndex = 0
        Form.cboxPDPumpTDV.SelectedIndex = 1
        Assert.Equal(withValve * 0.3048, Num(Form.txtPDLength), 2)
    End Sub

    <Fact>
    Public Sub LargestPipeSizeOffersNoReducer()
        OpenWithPipe(19, "2000")
        ' At size index 19 only the placeholder entry remains.
        Assert.Equal({"No Pipe Reducer"}, Form.cBoxPDReducer.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub MetricKeepsLossTotalAndEquivalentLength()
        Form.rbMetricUnits.PerformClick()
        OpenWithPipe(8, "45.4")
        Assert.Equal(152.4, Num(Form.txtPDLength), 1)
        Assert.Equal(2.27, Num(Form.txtPDLoss), 2)
        ' The loss per 100 stays 2.27 in metric, so 152.4 m gives 3.46 m. This must hold through
        ' tab changes and switches both ways.
        Assert.Equal(3.46, Num(Form.txtPDTotal), 2)
        ShowTab(2)
        ShowTab(3)
        Assert.Equal(2.27, Num(Form.txtPDLoss), 2)

        Form.rbEnglishUnits.PerformClick()
        Application.DoEvents()
        Assert.Equal(2.27, Num(Form.txtPDLoss), 2)
        Assert.Equal(11.35, Num(Form.txtPDTotal), 1)
        Form.rbMetricUnits.PerformClick()
        Application.DoEvents()
        Assert.Equal(2.27, Num(Form.txtPDLoss), 2)
        Assert.Equal(3.46, Num(Form.txtPDTotal), 2)

        Form.checkLenTELHelp.Checked = True
        Type(Form.txtPDRun, "152.4")
        Assert.Equal(152.4, Num(Form.txtPDLength), 1)
        Type(Form.txtPDReg90Qty, "1")
        ' The elbow's 8.86 ft shows as 2.7 m, and blanking the run leaves only the elbow.
        Assert.Equal(155.1, Num(Form.txtPDLength), 1)
        Type(Form.txtPDRun, "")
        Assert.Equal(2.7, Num(Form.txtPDLength), 1)

        Form.rbEnglishUnits.PerformClick()
        Form.cboxPDUnits1.SelectedIndex = 2
        Type(Form.txtPDComp1, "4")
        ' Any dialog the switch raises is dismissed without checking its text; only the converted
        ' component value is asserted.
        PressingOK(Sub() Form.rbMetricUnits.PerformClick())
        Assert.Equal(0.28, Num(Form.txtPDComp1), 2)
    End Sub
End Class
