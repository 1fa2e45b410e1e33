' Stand-in for Namvar.Ctrl.CButton, part of the author's control library that no registry serves:
' a plain Button that keeps the appearance settings FormAboutMe gives it and raises
' ClickButtonArea when clicked.
Public Class CButton
    Inherits Button

    Public Enum eFillType
        Solid
        GradientOne
        GradientTwo
    End Enum

    Public Enum eShape
        Rectangle
        Ellipse
    End Enum

    Public Class CornersProperty
        Public Property All As Short
        Public Property LowerLeft As Short
        Public Property LowerRight As Short
        Public Property UpperLeft As Short
        Public Property UpperRight As Short
    End Class

    Public Event ClickButtonArea(ByVal Sender As Object, ByVal e As EventArgs)

    Public ReadOnly Property Corners As New CornersProperty
    Public Property ColorFillBlend As cBlendItems
    Public Property ColorFillSolid As Color
    Public Property FillType As eFillType
    Public Property FillTypeLinear As Drawing2D.LinearGradientMode
    Public Property FocalPoints As cFocalPoints
    Public Property ImageSize As Size
    Public Property Shape As eShape
    Public Property SideImage As Image
    Public Property SideImageAlign As ContentAlignment
    Public Property SideImageBehindText As Boolean
    Public Property SideImageSize As Size
    Public Property TextMargin As Padding
    Public Property TextShadow As Color
    Public Property TextShadowShow As Boolean

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent ClickButtonArea(Me, e)
    End Sub
End Class

''' <summary>Colours and their positions (0 to 1) of a CButton gradient.</summary>
Public Class cBlendItems
    Public Property iColor As Color()
    Public Property iPoint As Single()
End Class

''' <summary>Centre and focus scales of a CButton path gradient.</summary>
Public Class cFocalPoints
    Public Property CenterPoint As PointF
    Public Property FocusScales As PointF
End Class
