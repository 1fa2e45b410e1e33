' Stand-in for Namvar.Ctrl.MyCombobox, part of the author's control library that no registry
' serves: a ComboBox that moves to the next control on Enter while EnterToTab is True.
Public Class MyCombobox
    Inherits ComboBox

    Public Property EnterToTab As Boolean

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        If EnterToTab AndAlso e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Parent.SelectNextControl(Me, True, True, True, True)
        End If
        MyBase.OnKeyDown(e)
    End Sub
End Class
