' Stand-in for SplashScreenControl.SplashScreen, an outside splash-screen library: a small
' borderless window that shows the background image, a title and a commentary line between
' BeginDisplay and EndDisplay.
Public Class SplashScreen
    Inherits Form

    Private Shared _instance As SplashScreen
    Private ReadOnly TitleLabel As New Label With {.Dock = DockStyle.Top, .Height = 40, .BackColor = Color.Transparent, .TextAlign = ContentAlignment.MiddleCenter}
    Private ReadOnly CommentaryLabel As New Label With {.Dock = DockStyle.Bottom, .Height = 40, .BackColor = Color.Transparent, .TextAlign = ContentAlignment.MiddleCenter}

    Private Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ShowInTaskbar = False
        RightToLeft = RightToLeft.Yes
        Size = New Size(400, 250)
        BackgroundImageLayout = ImageLayout.Stretch
        Controls.Add(TitleLabel)
        Controls.Add(CommentaryLabel)
    End Sub

    Public Shared ReadOnly Property Instance As SplashScreen
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then _instance = New SplashScreen
            Return _instance
        End Get
    End Property

    Public Shared Sub SetBackgroundImage(ByVal image As Image)
        Instance.BackgroundImage = image
    End Sub

    Public Shared Sub SetTitleString(ByVal title As String)
        Instance.TitleLabel.Text = title
    End Sub

    Public Shared Sub SetCommentaryString(ByVal commentary As String)
        Instance.CommentaryLabel.Text = commentary
        Instance.Refresh()
        Application.DoEvents()
    End Sub

    Public Shared Sub BeginDisplay()
        If Not Instance.Visible Then Instance.Show()
        Instance.Refresh()
        Application.DoEvents()
    End Sub

    Public Shared Sub EndDisplay()
        Instance.Hide()
    End Sub
End Class
