''' <summary>
''' Drives the NPSH tab through open and closed tank layouts in both unit systems, reading the
''' answer box after each typed input. Entries persist between steps, so each later assertion
''' depends on values typed earlier in the same test.
''' </summary>
Public Class NpshTests
    Inherits FormDriver

    <Fact>
    Public Sub OpenAndClosedLayoutsGiveNpsha_NegativeIsRed_FlashWarns()
        ShowTab(4)
        Form.rbNPSHOpenBelow.PerformClick()
        Type(Form.txtNPSHDimZ, "10")
        Type(Form.txtNPSHFriction, "2")
        Assert.Equal(21.3, Num(Form.txtNPSHAnswer), 1)

        ' The closed layout keeps the Z of 10 and friction of 2 typed above; only Point A is
        ' added.
        Form.rbNPSHClosedNear.PerformClick()
        Type(Form.txtNPSHPointA, "10")
        Assert.Equal(44.4, Num(Form.txtNPSHAnswer), 1)

        Type(Form.txtNPSHDimZ, "60")
        Assert.True(Num(Form.txtNPSHAnswer) < 0)
        ' A negative answer is flagged by a red background.
        Assert.Equal(Color.Red, Form.txtNPSHAnswer.BackColor)

        Assert.False(Form.txtNPSHFlash.Visible)
        ' The flash warning appears only after temperate water is unchecked and a high minimum
        ' temperature is entered.
        Form.ckboxCVTemperateWater.Checked = False
        Type(Form.txtMinFluidTemperature, "250")
        Assert.True(Form.txtNPSHFlash.Visible)
    End Sub

    <Fact>
    Public Sub MetricPointAIsGaugeBar_ElevationsInMetres()
        Form.rbMetricUnits.PerformClick()
        ShowTab(4)
        Form.rbNPSHClosedNear.PerformClick()
        Type(Form.txtNPSHDimZ, "3")
        Type(Form.txtNPSHFriction, "0.6")
        Type(Form.txtNPSHPointA, "1")
        Assert.Equal(16.75, Num(Form.txtNPSHAnswer), 1)
        Assert.Equal("BARg", Form.lblNPSHPointAUnits.Text)
        Assert.Equal("305", Form.cboxElevation.Items(1))
        Assert.Equal("3,048", Form.cboxElevation.Items(8))
    End Sub
End Class
