' Stand-in for Namvar.Ctrl.fMsgBox, part of the author's control library that no registry serves:
' a right-to-left message box that returns the button the user chose.
Public Class fMsgBox
    Private Const RightToLeftOptions As MessageBoxOptions = MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading

    Public Shared Function Show(ByVal text As String) As DialogResult
        Return MessageBox.Show(text, "", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1, RightToLeftOptions)
    End Function

    Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(text, caption, buttons, icon, MessageBoxDefaultButton.Button1, RightToLeftOptions)
    End Function
End Class
