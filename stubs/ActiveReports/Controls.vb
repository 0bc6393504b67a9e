' Stand-in for the ActiveReports report controls (DataDynamics.ActiveReports): position and the properties the
' report designers set; labels and text boxes give the text a page holds, the drawing controls give none.
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    ''' <summary>
    ''' The constructor ignores all four arguments, so every PaddingEx here holds no padding. The
    ''' ActiveReports PaddingEx structure keeps the left, top, right and bottom values it is given.
    ''' </summary>
    Public Class ARControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property BackColor As Color

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Overridable Function DisplayText() As String
            Return Nothing
        End Function
    End Class

    Public Class ControlCollection
        Inherits List(Of ARControl)
    End Class

    Public Class Label
        Inherits ARControl
        Public Property Text As String = ""
        Public Property DataField As String = ""
        Public Property Style As String
        Public Property Padding As PaddingEx
        Public Property HyperLink As String
        Public Property MultiLine As Boolean = True
        Public Property LineSpacing As Single
        Public Property CharacterSpacing As Single

        Friend Overrides Function DisplayText() As String
            Return Text
        End Function
    End Class

    Public Class TextBox
        Inherits Label
        Public Property OutputFormat As String
        Public Property CanGrow As Boolean = True
        Public Property SummaryGroup As String
        Public Property SummaryRunning As SummaryRunning
        Public Property SummaryType As SummaryType
        Friend mdecSum As Decimal
        Private mobjValue As Object

        ''' <summary>The bound value; setting it sets Text, formatted by OutputFormat.</summary>
        Public Property Value As Object
            Get
                Return mobjValue
            End Get
            Set(ByVal v As Object)
                mobjValue = v
                If v Is Nothing OrElse IsDBNull(v) Then
                    Text = ""
                ElseIf Not String.IsNullOrEmpty(OutputFormat) AndAlso TypeOf v Is IFormattable Then
                    Text = DirectCast(v, IFormattable).ToString(OutputFormat, Nothing)
                Else
                    Text = Convert.ToString(v)
                End If
            End Set
        End Property
    End Class

    Public Class Line
        Inherits ARControl
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
        Public Property LineColor As Color
        Public Property LineStyle As LineStyle
        Public Property LineWeight As Single
    End Class

    Public Class Shape
        Inherits ARControl
        Public Property LineColor As Color
        Public Property LineStyle As LineStyle
        Public Property LineWeight As Single
        Public Property RoundingRadius As Single
        Public Property Style As ShapeType
    End Class

    Public Class CrossSectionLine
        Inherits ARControl
        Public Property Bottom As Single
        Public Property LineWeight As Single
    End Class

    Public Class CrossSectionBox
        Inherits CrossSectionLine
        Public Property Right As Single
        Public Property LineColor As Color
    End Class

    ''' <summary>Runs Report in place when its section is laid out.</summary>
    Public Class SubReport
        Inherits ARControl
        Public Property Report As ActiveReport
        Public Property ReportName As String
        Public Property CloseBorder As Boolean
    End Class

    Public Structure PaddingEx
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
        End Sub
    End Structure

    Public Enum LineStyle
        Solid
        Dash
        Dot
    End Enum

    Public Enum ShapeType
        Rectangle
        Ellipse
    End Enum

    Public Enum SummaryType
        None
        SubTotal
        PageCount
    End Enum

    Public Enum SummaryRunning
        None
        Group
        All
    End Enum

End Namespace
