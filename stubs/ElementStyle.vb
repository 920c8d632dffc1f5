' Stand-in for the DevComponents.DotNetBar library: the style settings and enums that the designer
' code sets. They are kept as plain values; no theme, gradient or border is drawn from them.
Namespace DevComponents.DotNetBar

    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColor As Color
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderRightColor As Color
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property TextColor As Color
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextShadowColor As Color
        Public Property TextShadowOffset As Point
    End Class

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum eVerticalItemsAlignment
        Top
        Middle
    End Enum

    Public Enum eHorizontalItemsAlignment
        Left
        Right
    End Enum

    ''' <summary>
    ''' Only three border types exist here; the library's eStyleBorderType also has others, such as
    ''' Dash, Dot and Double.
    ''' </summary>
    Public Enum eStyleBorderType
        None
        Solid
        Etched
    End Enum

    ''' <summary>
    ''' Only Near and Center exist in this stub; the library's eStyleTextAlignment also has Far.
    ''' </summary>
    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eHotTrackingStyle
        [Default]
        Image
    End Enum

    Public Enum eBorderSide
        None
        Bottom
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

End Namespace
