Imports System.Reflection

'Raises a control's own events as a user's clicks would, and answers the modal dialogs that they open.
Friend Module Ui

    Friend Sub Click(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Friend Sub MouseClick(ByVal control As Control, ByVal x As Integer, ByVal y As Integer)
        Raise(control, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Private Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {e})
    End Sub

    'Runs open, which shows a modal dialog, and clicks the dialog's controls captioned captions in turn;
    'with no captions it closes the dialog.
    Friend Sub Answer(ByVal open As Action, ByVal ParamArray captions As String())
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms
                    If form.Modal AndAlso (captions.Length = 0 OrElse Find(form, captions(0)) IsNot Nothing) Then
                        timer.Stop()
                        For Each caption As String In captions
                            Click(Find(form, caption))
                        Next
                        If captions.Length = 0 Then
                            Application.DoEvents()
                            form.Close()
                        End If
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        open()
        timer.Dispose()
    End Sub

    Private Function Find(ByVal parent As Control, ByVal caption As String) As Control
        For Each child As Control In parent.Controls
            If child.Text.Replace("&", "") = caption Then Return child
            Dim found As Control = Find(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Module
