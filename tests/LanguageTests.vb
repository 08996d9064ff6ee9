''' <summary>
''' Checks that the Spanish radio button swaps the Cv tab's instructions and captions, that a
''' metric-and-back switch keeps the Spanish Cv caption rather than resetting it to English, and
''' that English restores both.
''' </summary>
Public Class LanguageTests
    Inherits FormDriver

    <Fact>
    Public Sub EspanolChangesCaptionsAndEnglishBringsThemBack()
        ShowTab(1)
        Form.rbLanguageTALDEVAN.PerformClick()
        Application.DoEvents()
        Assert.True(Form.lblCvTALDEVANInstructions.Visible)
        Assert.False(Form.lblCvEngInstructions.Visible)
        Assert.Equal("Lengua", Form.lblLanguageFrame.Text)
        Form.rbMetricUnits.PerformClick()
        Form.rbEnglishUnits.PerformClick()
        Application.DoEvents()
        Assert.Equal("Valor de Cv", Form.lblCvKv.Text)

        Form.rbLanguageENG.PerformClick()
        Application.DoEvents()
        Assert.True(Form.lblCvEngInstructions.Visible)
        Assert.Equal("Language", Form.lblLanguageFrame.Text)
    End Sub
End Class
