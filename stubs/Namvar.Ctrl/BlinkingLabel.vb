' Stand-in for Namvar.Ctrl.BlinkingLabel, part of the author's control library that no registry
' serves: a Label whose text blinks while Blink is True, drawn with a 3D border.
Public Class BlinkingLabel
    Inherits Label

    Private WithEvents BlinkTimer As New Timer With {.Interval = 500}
    Private _textShown As Boolean = True

    Public Shadows Property BorderStyle As Border3DStyle = Border3DStyle.Flat

    Public Property Blink As Boolean
        Get
            Return BlinkTimer.Enabled
        End Get
        Set(ByVal value As Boolean)
            BlinkTimer.Enabled = value
            _textShown = True
            Invalidate()
        End Set
    End Property

    Private Sub BlinkTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles BlinkTimer.Tick
        _textShown = Not _textShown
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If _textShown Then MyBase.OnPaint(e)
        ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, BorderStyle)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then BlinkTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
