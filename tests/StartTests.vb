''' <summary>
''' Checks the main window's initial tabs, panels and menu, and that two quick-link pictures switch
''' tabs.
''' </summary>
Public Class StartTests
    Inherits FormDriver

    <Fact>
    Public Sub MainWindowOpensWithItsTabsPanelsAndPrintMenu()
        Assert.EndsWith(" V1.0", Form.Text)
        Assert.Equal(6, Form.TabControl1.TabPages.Count)
        Assert.Equal("Temp/Load", Form.TabControl1.TabPages(0).Text)
        ' Trim allows padding around the last tab's caption.
        Assert.Equal("Circuit Setter", Form.TabControl1.TabPages(5).Text.Trim())
        Assert.True(Form.groupTemperature.Visible)
        Assert.True(Form.lblLanguageFrame.Visible)
        Assert.True(Form.frameUnits.Visible)
        Assert.Equal("Print", Form.ToolStripMenuItem2.Text)
    End Sub

    <Fact>
    Public Sub QuickLinkPicturesOpenCvAndCircuitSetter()
        ClickOn(Form.PictureBox1)
        Assert.Equal(1, Form.TabControl1.SelectedIndex)
        ClickOn(Form.PictureBox2)
        ' Index 5 is the sixth tab, captioned Circuit Setter per the first test.
        Assert.Equal(5, Form.TabControl1.SelectedIndex)
    End Sub
End Class
