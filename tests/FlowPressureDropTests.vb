''' <summary>
''' Checks the pipe tab at index 2. There, material and size indexes plus a flow give velocity,
''' loss, flow regime, friction factor and, once a length is typed, a cost. A blank flow clears the
''' derived results. Sizes past a material's table raise a message. Unit switches convert the shown
''' values but leave the cost text as it was.
''' </summary>
Public Class FlowPressureDropTests
    Inherits FormDriver

    <Fact>
    Public Sub MaterialSizeAndFlowGiveVelocityLossAndCost()
        ShowTab(2)
        Form.cboxPipeMaterial.SelectedIndex = 0
        Form.cboxPipeSize.SelectedIndex = 8
        Type(Form.txtPipeFlow, "200")
        Assert.Equal(5.04, Num(Form.txtPipeVelocity), 2)
        Assert.Equal(2.27, Num(Form.txtPipeLoss), 1)
        Assert.Equal("Transition Flow", Form.txtPipeFlowType.Text)
        Assert.NotEqual("", Form.txtPipeFrictionFactor.Text)
        Assert.Equal("320", Form.txtASHRAEMaxValue.Text)
        Assert.Equal("Steel Pipe thru 24"" is Schedule 40", Form.lblPipeSteelNote.Text)
        Type(Form.txtPipeLength, "500")
        ' The cost text carries a $ sign and thousands separators, which are stripped before it is
        ' read.
        Assert.Equal(468, Val(Replace(Replace(Form.txtPipeCost.Text, "$", ""), ",", "")), 0)

        Type(Form.txtPipeFlow, "")
        Assert.Equal("", Form.txtPipeFrictionFactor.Text)
        Assert.Equal("", Form.txtPipeCost.Text)
    End Sub

    <Fact>
    Public Sub SizePastTheTableWarns_LossPastRangeShowsOutOfRange()
        ShowTab(2)
        Form.cboxPipeMaterial.SelectedIndex = 2
        ' PressingOK dismisses the warning and returns its text, while the next size down raises
        ' nothing.
        Dim messages = PressingOK(Sub() Form.cboxPipeSize.SelectedIndex = 16)
        Assert.Equal({"Program only goes up to 16 in for PVC Pipe"}, messages)
        Assert.Empty(PressingOK(Sub() Form.cboxPipeSize.SelectedIndex = 15))

        Form.cboxPipeMaterial.SelectedIndex = 0
        Form.cboxPipeSize.SelectedIndex = 0
        Type(Form.txtPipeFlow, "100")
        ' Size index 0 at 100 GPM lands outside the loss range, and no cost is shown then.
        Assert.Equal("Out of Range", Form.txtPipeLoss.Text)
        Assert.Equal("", Form.txtPipeCost.Text)
    End Sub

    <Fact>
    Public Sub MetricAndBackKeepFlowVelocityAndCost()
        ShowTab(2)
        Form.cboxPipeMaterial.SelectedIndex = 0
        Form.cboxPipeSize.SelectedIndex = 8
        Type(Form.txtPipeFlow, "100")
        Dim cost = Form.txtPipeCost.Text
        Dim feetPerSecond = Num(Form.txtPipeVelocity)

        Form.rbMetricUnits.PerformClick()
        Application.DoEvents()
        ' 100 GPM is 22.7 m³/h, velocity converts by 0.3048 m per ft, and the untyped default
        ' length of 500 ft shows as 152.4 m.
        Assert.Equal(22.7, Num(Form.txtPipeFlow), 2)
        Assert.Equal(feetPerSecond * 0.3048, Num(Form.txtPipeVelocity), 2)
        Assert.Equal(152.4, Num(Form.txtPipeLength), 1)
        Assert.Equal(cost, Form.txtPipeCost.Text)
        Assert.Equal("Meters/Sec", Form.lblPipeConvMetersSec.Text)

        Form.rbEnglishUnits.PerformClick()
        Application.DoEvents()
        Assert.Equal(100, Num(Form.txtPipeFlow), 2)
        Assert.Equal(feetPerSecond, Num(Form.txtPipeVelocity), 2)
        Assert.Equal(cost, Form.txtPipeCost.Text)
    End Sub
End Class
