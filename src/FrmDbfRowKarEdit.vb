''' <summary>
''' Dialog form whose save button closes it and reports OK to the caller.
''' </summary>
Public Class FrmDbfRowKarEdit
    Public code_persenely As String
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' On a form shown with ShowDialog, assigning DialogResult closes it and ShowDialog returns
        ' OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
