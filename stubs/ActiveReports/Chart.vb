' Stand-in for the ActiveReports chart control (DataDynamics.ActiveReports.Chart): holds the settings that the report
' designers give it; it draws nothing and adds no text to the page.
Namespace DataDynamics.ActiveReports

    Public Class ChartControl
        Inherits ARControl
        Public Property AutoRefresh As Boolean
        Public Property Backdrop As Chart.BackdropItem
        Public ReadOnly Property ChartAreas As New List(Of Chart.ChartArea)
        Public Property ChartBorder As Chart.Border
        Public Property ColorPalette As Chart.ColorPalette
        Public ReadOnly Property Series As New List(Of Chart.Series)
        Public ReadOnly Property Titles As New List(Of Chart.Title)
        Public Property UIOptions As Chart.UIOptions
        Public Property DataSource As Object
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Chart

    Public Class ChartArea
        Public Property Name As String
        Public Property AntiAliasMode As Graphics.AntiAliasMode
        Public ReadOnly Property Axes As New List(Of AxisBase)
        Public Property Backdrop As BackdropItem
        Public Property Border As Border
        Public Property Light As Light
    End Class

    Public Class AxisBase
        Public Property AxisType As AxisType
        Public Property DisplayScale As Boolean
        Public Property LabelFont As FontInfo
        Public ReadOnly Property Labels As New List(Of String)
        Public Property LabelsGap As Integer
        Public Property LabelsVisible As Boolean = True
        Public Property Line As Graphics.Line
        Public Property MajorTick As Tick
        Public Property MinorTick As Tick
        Public Property Min As Double
        Public Property Position As Double
        Public Property Scale As Double
        Public Property TickOffset As Double
        Public Property TitleFont As FontInfo
        Public Property Visible As Boolean = True
    End Class

    Public Class Axis
        Inherits AxisBase
    End Class

    Public Class Series
        Public Property Name As String
        Public Property AxisX As Axis
        Public Property AxisY As Axis
        Public Property ChartArea As ChartArea
        Public Property Legend As Object
        Public Property LegendText As String
        Public Property Properties As CustomProperties
        Public Property Type As ChartType
        Public Property ValueMemberX As String
        Public Property ValueMembersY As String
        Public Property Line As New Graphics.Line
    End Class

    Public Class Title
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public Property Alignment As Alignment
        Public Property Border As Border
        Public Property DockArea As ChartArea
        Public Property Docking As DockType
        Public Property Font As FontInfo
    End Class

    Public Class FontInfo
        ''' <summary>
        ''' Both constructors discard their color, font and angle. The Tick, BackdropItem, Border,
        ''' Light, CustomProperties, KeyValuePair and Point3d constructors below also discard all
        ''' their arguments, so none of these objects keeps the settings it is built with. The chart
        ''' library's classes keep them for drawing.
        ''' </summary>
        Public Sub New(ByVal color As Color, ByVal font As Font)
        End Sub

        Public Sub New(ByVal color As Color, ByVal font As Font, ByVal angle As Single)
        End Sub
    End Class

    Public Class Tick
        Public Sub New(ByVal line As Graphics.Line, ByVal gridLine As Graphics.Line, ByVal stepValue As Double, ByVal length As Single, ByVal visible As Boolean)
        End Sub
    End Class

    Public Class BackdropItem
        Inherits Graphics.Backdrop

        Public Sub New(ByVal gradient As Graphics.GradientType, ByVal color As Color, ByVal color2 As Color)
        End Sub

        Public Sub New(ByVal style As Graphics.BackdropStyle, ByVal color As Color, ByVal color2 As Color, ByVal gradient As Graphics.GradientType,
                       ByVal hatch As System.Drawing.Drawing2D.HatchStyle, ByVal picture As Image, ByVal putStyle As Graphics.PicturePutStyle)
        End Sub
    End Class

    Public Class Border
        Public Sub New(ByVal line As Graphics.Line, ByVal shadow As Integer, ByVal shadowColor As Color)
        End Sub
    End Class

    Public Class Light
        Public Sub New(ByVal source As Graphics.Point3d, ByVal type As LightType, ByVal ambient As Single)
        End Sub
    End Class

    Public Class CustomProperties
        Public Sub New(ByVal items As KeyValuePair())
        End Sub
    End Class

    Public Class KeyValuePair
        Public Sub New(ByVal key As String, ByVal value As Object)
        End Sub
    End Class

    Public Enum ChartType
        Line = 24
    End Enum

    Public Enum ColorPalette
        [Default]
    End Enum

    Public Enum Alignment
        Center = 8
    End Enum

    Public Enum AxisType
        Numerical
        Categorical
    End Enum

    Public Enum BarType
        Bar
    End Enum

    Public Enum DockType
        Top
        Bottom
    End Enum

    Public Enum LightType
        InfiniteDirectional
    End Enum

    Public Enum UIOptions
        None
        ForceHitTesting
    End Enum

End Namespace

Namespace DataDynamics.ActiveReports.Chart.Graphics

    Public Class Line
        Public Property Color As Color

        Public Sub New()
        End Sub

        Public Sub New(ByVal color As Color)
            Me.Color = color
        End Sub

        ''' <summary>
        ''' Only the color is kept. The style here, and the thickness in the next overload, are
        ''' dropped, unlike the chart library's Line, which keeps both.
        ''' </summary>
        Public Sub New(ByVal color As Color, ByVal style As LineStyle)
            Me.Color = color
        End Sub

        Public Sub New(ByVal color As Color, ByVal thickness As Integer, ByVal style As LineStyle)
            Me.Color = color
        End Sub
    End Class

    Public Class Backdrop
    End Class

    Public Structure Point3d
        Public Sub New(ByVal x As Single, ByVal y As Single, ByVal z As Single)
        End Sub
    End Structure

    Public Enum LineStyle
        None
        Solid
        Dash
        Dot
        DashDot
    End Enum

    Public Enum GradientType
        Horizontal
        Vertical
    End Enum

    Public Enum AntiAliasMode
        Graphics
    End Enum

    Public Enum BackdropStyle
        Solid
        Transparent
    End Enum

    Public Enum PicturePutStyle
        Stretched
    End Enum

End Namespace
