' Stand-in for Namvar.Ctrl.MyCheckBox, part of the author's control library that no registry
' serves: a CheckBox that moves to the next control on Enter while EnterToTab is True.
Public Class MyCheckBox
    Inherits CheckBox

    Public Property EnterToTab As Boolean

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MoveOnEnter(Me, EnterToTab, e)
        MyBase.OnKeyDown(e)
    End Sub
End Class
