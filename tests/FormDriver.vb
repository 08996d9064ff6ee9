' Drives the real MainForm as a user does: focus a box, set its Text, let the form's events run.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class FormDriver
    Implements IDisposable

    Protected ReadOnly Form As TALDEVAN.MainForm

    Protected Sub New()
        Form = New TALDEVAN.MainForm()
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Focuses the box and types the text into it.</summary>
    Protected Sub Type(box As Control, text As String)
        box.Focus()
        Application.DoEvents()
        box.Text = text
        Application.DoEvents()
    End Sub

    ''' <summary>Reads a result box as a number, separators removed.</summary>
    Protected Shared Function Num(box As Control) As Double
        Return Val(Replace(box.Text, ",", ""))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
        Application.DoEvents()
    End Sub
End Class
