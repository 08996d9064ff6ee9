''' <summary>
''' Checks the Cv tab at index 1 against Cv = GPM / √psi, with head in feet equal to psi × 2.31, and
''' its metric form Kv = m³/h / √bar. Once two of Cv, flow and head are typed, the form solves the
''' third.
''' </summary>
Public Class CvTests
    Inherits FormDriver

    <Fact>
    Public Sub CvAndKnownFlowGiveHead_ThenUnknownFlowGivesHead_KnownPairGivesCv()
        ShowTab(1)
        Type(Form.txtCVCv, "5")
        Type(Form.txtCVKNFlow, "10")
        ' (10 / 5)² = 4 psi, or 9.24 ft. Then 20 GPM gives 16 psi, or 36.96 ft, and 10 GPM at 2
        ' psi gives 10 / √2 = 7.07.
        Assert.Equal(9.24, Num(Form.txtCVKNHead), 2)
        Assert.True(Form.txtCVUNFlow.Enabled)
        Assert.Equal(0.63, Num(Form.txtCVConvKNLPS), 2)

        Type(Form.txtCVUNFlow, "20")
        Assert.Equal(36.96, Num(Form.txtCVUNHead), 2)

        Type(Form.txtCVKNHead, "4.62")
        Assert.Equal(7.07, Num(Form.txtCVCv), 2)

        Form.rbPressure.PerformClick()
        Application.DoEvents()
        Assert.Equal(2.0, Num(Form.txtCVKNHead), 2)
    End Sub

    <Fact>
    Public Sub MetricGivesKv()
        ShowTab(1)
        Type(Form.txtCVKNFlow, "10")
        Type(Form.txtCVKNHead, "9.24")
        Assert.Equal(5.0, Num(Form.txtCVCv), 2)
        Form.rbMetricUnits.PerformClick()
        Application.DoEvents()
        ' Kv is Cv × 0.865, so 5 becomes 4.33.
        Assert.Equal(4.33, Num(Form.txtCVCv), 2)
        Assert.Equal("Kv Value", Form.lblCvKv.Text)

        Type(Form.txtCVKNFlow, "10")
        ' 10.2 m of head is about 1 bar, so 10 m³/h gives Kv 10.
        Type(Form.txtCVKNHead, "10.2")
        Assert.Equal(10.0, Num(Form.txtCVCv), 1)

        Form.rbPressure.PerformClick()
        Application.DoEvents()
        Type(Form.txtCVKNHead, "1")
        Assert.Equal(10.0, Num(Form.txtCVCv), 1)

        Type(Form.txtCVCv, "10")
        Type(Form.txtCVKNFlow, "10")
        Assert.Equal(1.0, Num(Form.txtCVKNHead), 2)
        Type(Form.txtCVUNFlow, "20")
        Assert.Equal(4.0, Num(Form.txtCVUNHead), 2)
    End Sub
End Class
