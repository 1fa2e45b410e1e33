' Stand-in for Namvar.Ctrl.MyToolTipFormatText, part of the author's control library that no
' registry serves: a TextBox with only the members the program's forms set and read.
Public Class MyToolTipFormatText
    Inherits TextBox

    Private _thousandSeparator As Boolean
    Private _formatting As Boolean

    Public Property EnterToTab As Boolean
    Public Property LimitTONumber As Boolean
    Public Property ConDefKey As Boolean
    Public Property Dec_number As Boolean
    Public Property decimailValue As Decimal
    Public Property FarsiLanguage As Boolean
    Public Property FormatNumber As Boolean
    Public Property IsFromated As Boolean
    Public Property KeyStringDown As String
    Public Property ShowRial As Boolean
    Public Property ShowToolTip As Boolean
    Public Property SSS As Boolean

    ''' <summary>
    ''' The number the text shows, read without thousand separators; 0 when the text holds none.
    ''' The value the designers store is a design-time copy only and never changes the text.
    ''' </summary>
    Public Property NormalValue As Double
        Get
            Return Val(Text.Replace(",", ""))
        End Get
        Set(ByVal value As Double)
        End Set
    End Property

    ''' <summary>
    ''' While True, a numeric text is shown grouped by thousands, e.g. 1234567 as 1,234,567.
    ''' </summary>
    Public Property ThousandSeparator As Boolean
        Get
            Return _thousandSeparator
        End Get
        Set(ByVal value As Boolean)
            _thousandSeparator = value
            If value Then ShowGrouped()
        End Set
    End Property

    Private Sub ShowGrouped()
        Dim plain As String = Text.Replace(",", "").Trim
        Dim number As Double
        If _formatting OrElse plain = "" Then Exit Sub
        If Not Double.TryParse(plain, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then Exit Sub
        Dim fromEnd As Integer = TextLength - SelectionStart
        _formatting = True
        Text = number.ToString("#,##0.##########", Globalization.CultureInfo.InvariantCulture)
        SelectionStart = Math.Max(0, TextLength - fromEnd)
        _formatting = False
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        If _thousandSeparator Then ShowGrouped()
        MyBase.OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If LimitTONumber AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MoveOnEnter(Me, EnterToTab, e)
        MyBase.OnKeyDown(e)
    End Sub
End Class
