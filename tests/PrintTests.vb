''' <summary>
''' Checks printing by counting PDF files in a PDF folder under the user profile before and after
''' clicking the Print menu item.
''' </summary>
Public Class PrintTests
    Inherits FormDriver

    <Fact>
    Public Sub PrintMenuPrintsTheTabToTheDefaultPrinter()
        Dim folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf").Length, 0)
        Type(Form.txtTLTempLow, "45")
        Type(Form.txtTLTempHigh, "55")
        Type(Form.txtTLFlow, "10")

        PressingOK(Sub() Form.ToolStripMenuItem2.PerformClick())

        ' Output arrives asynchronously, so the count is re-read every 200 ms for up to 30
        ' seconds; a missing folder counts as zero.
        Dim waited = Stopwatch.StartNew()
        Do While waited.Elapsed.TotalSeconds < 30 AndAlso
            If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf").Length, 0) = before
            Threading.Thread.Sleep(200)
        Loop
        Assert.True(IO.Directory.GetFiles(folder, "*.pdf").Length > before)
    End Sub
End Class
