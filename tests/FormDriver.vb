' Drives the real MainForm as a user does: focus a box, set its Text, let the form's events run.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class FormDriver
    Implements IDisposable

    Protected ReadOnly Form As TALDEVAN.MainForm

    Protected Sub New()
        Form = New TALDEVAN.MainForm()
        ' Each window opens where the last one did, not cascaded off the screen that Print copies.
        Form.StartPosition = FormStartPosition.Manual
        Form.Location = Point.Empty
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

    ''' <summary>Picks a tab as a user does, the tab strip taking the focus first.</summary>
    Protected Sub ShowTab(index As Integer)
        Form.TabControl1.Focus()
        Form.TabControl1.SelectedIndex = index
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a lock picture.</summary>
    Protected Shared Sub ClickOn(target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Reads a result box as a number, separators removed.</summary>
    Protected Shared Function Num(box As Control) As Double
        Return Val(Replace(box.Text, ",", ""))
    End Function

    ''' <summary>
    ''' Runs the action and, as a user does, presses OK on each dialog it opens; returns the texts
    ''' of the message boxes seen.
    ''' </summary>
    Protected Function PressingOK(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Form).ToList()
                    Dim ok = dialog.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK")
                    If ok Is Nothing Then Continue For
                    Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    seen.Add(If(message Is Nothing, dialog.Text, CStr(message.GetValue(dialog))))
                    ok.PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
        Application.DoEvents()
    End Sub
End Class
