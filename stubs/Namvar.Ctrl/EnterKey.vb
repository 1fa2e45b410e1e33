' Part of the Namvar.Ctrl stand-in: Enter moves to the next control while EnterToTab is True.
Friend Module EnterKey
    Friend Sub MoveOnEnter(ByVal control As Control, ByVal enterToTab As Boolean, ByVal e As KeyEventArgs)
        If enterToTab AndAlso e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            control.Parent.SelectNextControl(control, True, True, True, True)
        End If
    End Sub
End Module
