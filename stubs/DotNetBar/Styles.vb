' Stand-in for the DevComponents DotNetBar control suite: the enums and style objects that the tab
' control and the progress wheel take from their designers.

Namespace DevComponents.DotNetBar

    Public Enum eTabStripStyle
        Office2007Document
    End Enum

    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    <Flags()>
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Bottom = 8
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eCircularProgressType
        Donut
    End Enum

    Public Enum eDotNetBarStyle
        Office2000
    End Enum

    Public Class ColorEx
        Public Property Color As Color
    End Class

    ''' <summary>How a tab panel paints its background and border.</summary>
    Public Class ItemStyle
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
    End Class

    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
    End Class

End Namespace
