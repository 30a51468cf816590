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

    'Runs open, which shows a modal dialog, and clicks the dialog's button captioned caption.
    Friend Sub Answer(ByVal caption As String, ByVal open As Action)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms
                    Dim button As Button = Find(form, caption)
                    If form.Modal AndAlso button IsNot Nothing Then
                        timer.Stop()
                        button.PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        open()
        timer.Dispose()
    End Sub

    Private Function Find(ByVal parent As Control, ByVal caption As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = caption Then Return CType(child, Button)
            Dim found As Button = Find(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Module
