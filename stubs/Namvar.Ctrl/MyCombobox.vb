' Stand-in for Namvar.Ctrl.MyCombobox, part of the author's control library that no registry
' serves: a ComboBox that moves to the next control on Enter while EnterToTab is True.
Public Class MyCombobox
    Inherits ComboBox

    Public Property EnterToTab As Boolean

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MoveOnEnter(Me, EnterToTab, e)
        MyBase.OnKeyDown(e)
    End Sub
End Class
