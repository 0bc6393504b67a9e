' Stand-in for the GrapeCity.Win.Common namespace shared by InputMan and PlusPak: the enums
' and small types that the designers pass to the tab and button stand-ins. Only the members
' the RiskAnalysis designers name are declared; the values they cast from numbers need none.

Namespace GrapeCity.Win.Common

    Public Enum TextEffect
        Standard
    End Enum

    Public Enum TextOrientation
        Upward = 1
    End Enum

    Public Enum TextHAlign
        Left
    End Enum

    Public Enum TextVAlign
        Top
    End Enum

    Public Enum ImageAlign
        Left
    End Enum

    Public Enum TextWrapMode
        NoWrap
    End Enum

    Public Enum EllipsisMode
        None
    End Enum

    Public Enum FlatStyleEx
        Standard
    End Enum

    Public Class PatternEffect
    End Class

    Public Class GradientEffect
    End Class

    Public Class Margins
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
        End Sub
    End Class

End Namespace
