''' <summary>
''' Checks the circuit-setter tab at index 5 both ways. In gauge mode, a valve type, size index and
''' setting give a Cv, and with the head also a flow. In preset mode, a flow and head give the
''' setting. ChooseValve runs before anything is typed, because each valve type's table decides the
''' numbers. The form's own change handlers do all the work, driven through FormDriver's Type and
''' PerformClick.
''' </summary>
Public Class CircuitSetterTests
    Inherits FormDriver

    ''' <summary>
    ''' The type is clicked before the size index is set, and DoEvents lets both handlers finish
    ''' before the test types anything.
    ''' </summary>
    Private Sub ChooseValve(type As RadioButton, size As Integer)
        type.PerformClick()
        Form.cboxValveSize.SelectedIndex = size
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub GaugeModeGivesCvAndFlow_PreSetModeGivesSetting()
        ShowTab(5)
        ChooseValve(Form.rbCSTypeCS, 0)
        Type(Form.txtCSUserSetting, "0")
        Type(Form.txtCSHead, "4")
        ' A head of 4 ft is 4 / 2.31 = 1.73 psi, whose root is 1.316, so Cv 1.75 at setting 0
        ' gives 1.75 × 1.316 = 2.30 GPM.
        Assert.Equal(1.75, Num(Form.txtCSCvValue), 2)
        Assert.Equal(2.3, Num(Form.txtCSFlow), 2)
        Form.rbCSHeadInches.PerformClick()
        Application.DoEvents()
        ' Switching to inches only rescales the head, 4 ft to 48 in, so the flow stays 2.30.
        Assert.Equal(48, Num(Form.txtCSHead), 2)
        Assert.Equal(2.3, Num(Form.txtCSFlow), 2)
        Form.rbCSHeadFeet.PerformClick()
        Type(Form.txtCSUserSetting, "50")
        Assert.Equal(Color.Red, Form.txtCSUserSetting.BackColor)

        Form.rbCSPreSetMode.PerformClick()
        Type(Form.txtCSFlow, "2")
        Type(Form.txtCSHead, "4")
        ' Preset mode runs the lookup the other way: 2 GPM over a root of 1.316 needs Cv 1.52,
        ' shown as setting 9.52.
        Assert.Equal(9.52, Num(Form.txtCSUserSetting), 2)
    End Sub

    <Fact>
    Public Sub GaugeModeInterpolatesValvesWhoseSettingsStartAboveZero()
        ShowTab(5)
        ChooseValve(Form.rbCSTypeTDV, 0)
        ' 4.62 ft is exactly 2 psi, so each flow below is the Cv times √2.
        Type(Form.txtCSHead, "4.62")
        Type(Form.txtCSUserSetting, "15")
        Assert.Equal(18.79, Num(Form.txtCSCvValue), 2)
        Type(Form.txtCSUserSetting, "95")
        Assert.Equal(110.15, Num(Form.txtCSCvValue), 2)

        Form.rbCSPreSetMode.PerformClick()
        Type(Form.txtCSFlow, "30")
        Type(Form.txtCSHead, "4.62")
        ' 30 GPM / 1.414 needs Cv 21.2, found at setting 16.6. Typing 16.60 back in gauge mode
        ' must return 30, so the two lookups undo each other.
        Assert.Equal(16.6, Num(Form.txtCSUserSetting), 2)
        Form.rbCSGaugeMode.PerformClick()
        Type(Form.txtCSUserSetting, "16.60")
        Assert.Equal(30, Num(Form.txtCSFlow), 0)

        ' The same setting gives 114.5 here, not 110.15, so each type keeps its own table.
        ChooseValve(Form.rbCSTypeTDV_B, 0)
        Type(Form.txtCSUserSetting, "95")
        Assert.Equal(114.5, Num(Form.txtCSCvValue), 2)
    End Sub

    <Fact>
    Public Sub MetricShowsFlowInCubicMetresAndTakesHeadInMetres()
        ShowTab(5)
        ChooseValve(Form.rbCSTypeCS, 0)
        Type(Form.txtCSUserSetting, "0")
        Type(Form.txtCSHead, "2")
        Form.rbMetricUnits.PerformClick()
        Application.DoEvents()
        ' 2 ft becomes 0.61 m and 2 / 2.31 = 0.866 psi; 1.75 × √0.866 = 1.63 GPM, shown as 0.37
        ' m³/h.
        Assert.Equal(0.61, Num(Form.txtCSHead), 2)
        Assert.Equal(0.866, Val(Form.txtCSConvPSI.Text), 2)
        Assert.Equal(0.37, Num(Form.txtCSFlow), 2)

        Form.rbEnglishUnits.PerformClick()
        Form.rbCSHeadInches.PerformClick()
        Form.rbMetricUnits.PerformClick()
        ' With inches picked in English, metric still takes the head in metres: 1.22 m is 4 ft, or
        ' 1.73 psi, giving 2.30 GPM, shown as 0.52 m³/h.
        Type(Form.txtCSHead, "1.22")
        Assert.Equal(1.73, Val(Form.txtCSConvPSI.Text), 2)
        Assert.Equal(0.52, Num(Form.txtCSFlow), 2)
    End Sub

    <Fact>
    Public Sub ViscousFluidCorrectsTheFlowFromItsBand()
        Form.ckboxCVTemperateWater.Checked = False
        Form.cboxFluidType.SelectedIndex = 3
        Type(Form.txtFluidSpecificGravity, "1")
        Type(Form.txtFluidViscosity, "12")
        ShowTab(5)
        ChooseValve(Form.rbCSTypeCS, 0)
        Type(Form.txtCSUserSetting, "0")
        Type(Form.txtCSHead, "4")
        ' 12 cP lies between 10 (0.95) and 15 (0.9): 0.93 of the water flow, 2.30 GPM.
        Assert.Equal(2.14, Num(Form.txtCSFlow), 2)
    End Sub

    <Fact>
    Public Sub SettingsFollowTheTableBetweenItsPoints()
        ShowTab(5)
        ChooseValve(Form.rbCSTypeCS, 6)
        Form.rbCSPreSetMode.PerformClick()
        Type(Form.txtCSFlow, "14.4")
        Type(Form.txtCSHead, "2.31")
        ' Cv 14.4 lies just below the 1-1/2 CB's 14.5 at setting 20, before the next point at 24.
        Assert.InRange(Num(Form.txtCSUserSetting), 20, 24)

        ChooseValve(Form.rbCSTypeTDV, 10)
        ' The 2.31 ft head stays from above; that is 1 psi, so the Cv sought equals the flow
        ' typed.
        Type(Form.txtCSFlow, "165")
        ' Cv 165 lies just below the 3 3DS's 165.26 at 70 % open.
        Assert.InRange(Num(Form.txtCSUserSetting), 60, 70)
        Form.rbCSGaugeMode.PerformClick()
        Type(Form.txtCSUserSetting, "65")
        Assert.InRange(Num(Form.txtCSCvValue), 129.19, 165.26)
    End Sub
End Class
