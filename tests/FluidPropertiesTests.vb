''' <summary>
''' Checks the properties given by fluid index, minimum temperature and concentration, and that the
''' chosen fluid feeds the load and pipe tabs. ChooseFluid clears the temperate-water box first,
''' because checking that box brings water back, as the first test's last step shows. The
''' out-of-range label and the unit switch are checked on the same fields.
''' </summary>
Public Class FluidPropertiesTests
    Inherits FormDriver

    Private Sub ChooseFluid(index As Integer, temperature As String, concentration As String)
        Form.ckboxCVTemperateWater.Checked = False
        Form.cboxFluidType.SelectedIndex = index
        Type(Form.txtMinFluidTemperature, temperature)
        Type(Form.txtFluidConcentration, concentration)
    End Sub

    <Fact>
    Public Sub EachFluidGivesItsProperties_AndFeedsTheOtherTabs()
        ' Before anything changes, the form shows water's properties.
        Assert.Equal("1.12", Form.txtFluidViscosity.Text)
        Assert.Equal("1.00", Form.txtFluidSpecificGravity.Text)
        Assert.Equal("1.00", Form.txtFluidSpecificHeat.Text)
        Assert.Equal("0.3", Form.txtFluidVP.Text)

        ChooseFluid(2, "60", "80")
        Assert.Equal(1.1, Num(Form.txtFluidSpecificGravity), 2)
        ChooseFluid(2, "60", "95")
        Assert.Equal(21.4, Num(Form.txtFluidViscosity), 1)
        ChooseFluid(1, "60", "50")
        Assert.Equal(1.04, Num(Form.txtFluidSpecificGravity), 2)

        ChooseFluid(2, "60", "50")
        Assert.Equal(1.07, Num(Form.txtFluidSpecificGravity), 2)
        Type(Form.txtTLTempLow, "45")
        Type(Form.txtTLTempHigh, "55")
        Type(Form.txtTLFlow, "10")
        ' This load comes from the 50 % mix chosen just above, not from water.
        Assert.Equal(40, Num(Form.txtTLLoad), 0)

        ShowTab(2)
        Form.cboxPipeMaterial.SelectedIndex = 0
        Form.cboxPipeSize.SelectedIndex = 8
        Type(Form.txtPipeFlow, "10")
        ' The pipe flow is typed before the fluid changes, so the pipe tab must recompute when the
        ' fluid changes; 500 cP at 10 GPM makes the flow laminar.
        ChooseFluid(3, "60", "100")
        Type(Form.txtFluidSpecificGravity, "1")
        Type(Form.txtFluidViscosity, "500")
        Assert.Equal("Laminar Flow", Form.txtPipeFlowType.Text)
        Assert.Equal(1.2, Num(Form.txtPipeLoss), 1)

        Form.rbLanguageTALDEVAN.PerformClick()
        Form.cboxFluidType.SelectedIndex = 1
        ' Checking the box restores water, named in the Spanish captions, with gravity 1.00.
        Form.ckboxCVTemperateWater.Checked = True
        Application.DoEvents()
        Assert.Equal("Aqua", Form.cboxFluidType.Text)
        Assert.Equal("1.00", Form.txtFluidSpecificGravity.Text)
    End Sub

    <Fact>
    Public Sub TemperatureOrConcentrationOutOfRangeIsFlagged()
        ChooseFluid(0, "20", "100")
        Assert.True(Form.lblOutofRange.Visible)
        Type(Form.txtMinFluidTemperature, "60")
        Assert.False(Form.lblOutofRange.Visible)

        ChooseFluid(1, "-20", "100")
        Assert.False(Form.lblOutofRange.Visible)
        Type(Form.txtFluidConcentration, "20")
        ' At -20, both 20 % and 5 % are flagged, while 100 % and 50 % are not.
        Assert.True(Form.lblOutofRange.Visible)
        Type(Form.txtFluidConcentration, "5")
        Assert.True(Form.lblOutofRange.Visible)
        Type(Form.txtFluidConcentration, "50")
        Assert.False(Form.lblOutofRange.Visible)
    End Sub

    <Fact>
    Public Sub MetricAndBackKeepSpecificHeatAndVapourPressure()
        Type(Form.txtTLTempLow, "45")
        Type(Form.txtTLTempHigh, "55")
        Type(Form.txtTLFlow, "10")
        Form.rbMetricUnits.PerformClick()
        Application.DoEvents()
        Assert.Equal("4.19", Form.txtFluidSpecificHeat.Text)
        Assert.Equal("0.01", Form.txtFluidVP.Text)
        Assert.Equal("BARa", Form.lblFluidVPUnit.Text)
        ' Water from 45 to 55 °F at 10 GPM is 500 × 10 × 10 = 50,000 BTU/h, about 14.7 kW.
        Assert.Equal(14.7, Num(Form.txtTLKw), 0)

        ShowTab(1)
        ChooseFluid(0, "50", "100")
        Assert.Equal("0.12", Form.txtFluidVP.Text)

        Form.rbEnglishUnits.PerformClick()
        Application.DoEvents()
        Assert.Equal("1.00", Form.txtFluidSpecificHeat.Text)
        ' 0.12 bar comes back as 1.7 psia, and specific heat returns to 1.00.
        Assert.Equal("1.7", Form.txtFluidVP.Text)
        Assert.Equal("PSIa", Form.lblFluidVPUnit.Text)
    End Sub
End Class
