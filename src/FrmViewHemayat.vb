''' <summary>
''' Shows a fixed multi-line message when the dialog loads, closes on the exit button, and hands
''' three link targets to the operating system's default handlers. The handlers share no state, and
''' each runs independently on its own event.
''' </summary>
Public Class FrmViewHemayat

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Handles MyBase.Load clause, not the method name, binds this to the form's Load event.
    ''' Lines are joined with vbCrLf so a multiline text box shows each on its own row, and the text
    ''' is replaced on every load.
    ''' </summary>
    Private Sub FormVewSumDSW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_Hemayat.Text = "سلام،استفاده کننده محترم" & vbCrLf & "اگراین برنامه برای شما مفید بود" & vbCrLf & "درصورت تمایل مبلغی (به دلخواه) بعنوان حمایت  " & vbCrLf & "به شماره کارت  " & vbCrLf & "0000-0000-0000-0000" & vbCrLf & "واریز نمایید  " & vbCrLf & "همچنین ازنقطه نظرات استفاده کتتدگاه محترم استقبال می کنم" & vbCrLf & "نظرات خود را به " & vbCrLf & "author@mail.example" & vbCrLf & "https//eitaa.com/SampleAuthor" & vbCrLf & "https//t.me/SampleAuthor" & vbCrLf & "ارسال نمایید"

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The operating system resolves the URI to its registered handler. Any failure is caught
        ' and discarded, so the click then does nothing visible.
        Try
            System.Diagnostics.Process.Start("https://eitaa.com/SampleAuthor")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start("https://t.me/SampleAuthor")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            ' A mailto URI opens the default mail client, with the subject taken from the query
            ' part.
            System.Diagnostics.Process.Start("mailto:author@mail.example?subject=TORROLOR file Editor")
        Catch ex As Exception

        End Try
    End Sub
End Class
