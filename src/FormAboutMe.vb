' A small form whose buttons close it or open other forms modally, plus a handler that opens a new
' mail message through the shell.
Imports System.Data.SqlClient
Public Class FormAboutMe
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            ' Process.Start hands the mailto URI to the system's default mail handler; any
            ' exception is caught and ignored.
            System.Diagnostics.Process.Start("mailto:support@mail.example?subject=TORROLOR file Editor")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CButton1_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.ClickButtonArea
        Me.Close()

    End Sub

    Private Sub CButton2_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs)

        Dim frm As New frmMaleMan
        frm.ShowDialog()

    End Sub

    Private Sub CButton3_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.ClickButtonArea
        Dim frm As New FrmViewHemayat
        frm.ShowDialog()
        ' Forms shown with ShowDialog are not disposed when they close, so this releases it
        ' explicitly.
        frm.Dispose()
    End Sub

    Private Sub FormAboutMe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
