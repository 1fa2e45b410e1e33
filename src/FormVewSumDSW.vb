''' <summary>
''' Form whose exit button closes it; its Load handler is empty, so opening it runs no setup.
''' </summary>
Public Class FormVewSumDSW

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()

    End Sub

    Private Sub FormVewSumDSW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
