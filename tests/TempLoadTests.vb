Public Class TempLoadTests
    Inherits FormDriver

    <Fact>
    Public Sub TemperaturesAndFlowGiveLoad_LowAboveHighWarns()
        Type(Form.txtTLTempLow, "45")
        Type(Form.txtTLTempHigh, "55")
        Type(Form.txtTLFlow, "10")
        Assert.Equal(50, Num(Form.txtTLLoad), 0)
        Assert.Equal(4.17, Num(Form.txtTLTon), 2)

        Type(Form.txtTLTempLow, "60")
        Assert.Equal("High Temp must be > than low temp", Form.lblTLWarnTemp.Text)
        Assert.Equal("", Form.txtTLTon.Text)
    End Sub
End Class
