''' <summary>
''' Exercises the Temp/Load tab, where temperatures, flow and load are linked so typing one
''' recalculates the others. xUnit's precision argument rounds both values to that many decimals
''' before comparing.
''' </summary>
Public Class TempLoadTests
    Inherits FormDriver

    <Fact>
    Public Sub TemperaturesAndFlowGiveLoad_LowAboveHighWarns()
        Type(Form.txtTLTempLow, "45")
        Type(Form.txtTLTempHigh, "55")
        Type(Form.txtTLFlow, "10")
        Assert.Equal(50, Num(Form.txtTLLoad), 0)
        ' 4.17 is the load of 50 divided by 12.
        Assert.Equal(4.17, Num(Form.txtTLTon), 2)

        ' Low above high shows the warning and blanks the tonnage.
        Type(Form.txtTLTempLow, "60")
        Assert.Equal("High Temp must be > than low temp", Form.lblTLWarnTemp.Text)
        Assert.Equal("", Form.txtTLTon.Text)
    End Sub

    <Fact>
    Public Sub LoadGivesFlow_LockedHighTemperatureIsSolved()
        Type(Form.txtTLTempLow, "45")
        Type(Form.txtTLTempHigh, "55")
        Type(Form.txtTLLoad, "100")
        Assert.Equal(20, Num(Form.txtTLFlow), 1)

        ' Locking the outlet temperature makes a new flow solve it: load 100 at flow 10 needs a
        ' 20-degree rise, so 45 + 20 = 65.
        ClickOn(Form.picTLTempOut)
        Type(Form.txtTLFlow, "10")
        Assert.Equal(65, Num(Form.txtTLTempHigh), 0)
        Assert.False(Form.txtTLTempHigh.Enabled)
    End Sub

    <Fact>
    Public Sub GivenLoadKeepsItsQuantityAcrossUnits()
        Type(Form.txtTLTempLow, "45")
        Type(Form.txtTLTempHigh, "55")
        Type(Form.txtTLLoad, "100")
        Form.rbMetricUnits.PerformClick()
        Application.DoEvents()
        ' 7.22 and 12.78 are 45 and 55 °F in Celsius; DoEvents lets conversion handlers run first.
        Assert.Equal(7.22, Num(Form.txtTLTempLow), 2)
        Assert.Equal(12.78, Num(Form.txtTLTempHigh), 2)
        Assert.Equal(29, Num(Form.txtTLLoad), 0)
        Assert.Equal(4.5, Num(Form.txtTLFlow), 1)

        Form.rbEnglishUnits.PerformClick()
        Application.DoEvents()
        ' Ranges absorb rounding from the round trip.
        Assert.InRange(Num(Form.txtTLLoad), 99, 101)
        Assert.InRange(Num(Form.txtTLFlow), 19.5, 20.5)
    End Sub
End Class
