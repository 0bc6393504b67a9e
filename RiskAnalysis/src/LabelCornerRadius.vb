' Draws a Label whose background and optional black border follow rounded corners, with four
' corner sizes for the background and a separate four for the border. OnPaintBackground fills a
' shape built from the RadiusTopLeft-style values. OnPaint then fills and strokes a second shape
' built from the ...Border values, and finally lets the base Label draw the text on top. Both
' paint methods read the shadowing BackColor, BorderStyle and BorderWidth properties declared
' here, while the base Label's own BackColor stays Transparent and its BorderStyle stays None.
' Every property setter calls Invalidate, so a change repaints at once.
Imports System.ComponentModel

Public Class LabelCornerRadius
    Inherits Label

    ''' <summary>
    ''' Backing value for the shadowing BackColor. While it equals Color.Empty, which is its initial
    ''' value, the getter falls back to the parent's color.
    ''' </summary>
    Private _BackColor As Color
    Private _BorderStyle As BorderStyle
    ''' <summary>
    ''' Starts at 1 to match the DefaultValue(1) attribute on BorderWidth, so the designer treats an
    ''' unchanged width as the default and does not serialize it.
    ''' </summary>
    Private _BorderWidth As Integer = 1

    ''' <summary>
    ''' Corner sizes for the outline built in OnPaint; a value of 0 keeps that corner square.
    ''' </summary>
    Private _RadiusTopLeftBorder As Integer
    Private _RadiusTopRightBorder As Integer
    Private _RadiusBottomLeftBorder As Integer
    Private _RadiusBottomRightBorder As Integer

    ''' <summary>
    ''' Corner sizes for the shape filled in OnPaintBackground, independent of the border values
    ''' above.
    ''' </summary>
    Private _RadiusTopLeft As Integer
    Private _RadiusTopRight As Integer
    Private _RadiusBottomLeft As Integer
    Private _RadiusBottomRight As Integer


    Public Sub New()
        MyBase.New()
        ' The base Label keeps a transparent color and no border of its own, so everything visible
        ' except the text comes from the shapes painted by this class.
        MyBase.BackColor = Color.Transparent
        MyBase.BorderStyle = BorderStyle.None
    End Sub

    ' 在枠を表示するためのメソッド(OnPaint()をオーバーライド)
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' The pen is centred on the path, so the rectangle is moved in by half the border width
        ' and shrunk by the full width plus one to keep the stroke inside the client area.
        ' ClientRectangle starts at 0,0, so with BorderWidth 3 on a 100 by 40 control, X and Y
        ' become Floor(1.5) = 1 and the size becomes 96 by 36.
        Dim rect As Rectangle = Me.ClientRectangle
        rect.X += rect.X + CInt(Math.Floor(Me.BorderWidth / 2))
        rect.Y += rect.Y + CInt(Math.Floor(Me.BorderWidth / 2))
        rect.Width -= (Me.BorderWidth + 1)
        rect.Height -= (Me.BorderWidth + 1)

        Dim canRound As Boolean
        Dim r2 As Rectangle = Me.ClientRectangle

        ' A control too small for the inset turns off every arc and the anti-aliasing, so the path
        ' falls back to the full client-area corners. For example, BorderWidth 3 on a 4-pixel-wide
        ' control gives a width of 0.
        If rect.Width <= 0 OrElse rect.Height <= 0 Then canRound = False Else canRound = True

        Using pth As New System.Drawing.Drawing2D.GraphicsPath()

            ' Corners are added clockwise from the top-right, with start angles 270, 0, 90 and
            ' 180. Within one figure, GraphicsPath joins each segment to the next with a straight
            ' line, and these lines form the straight edges.
            pth.StartFigure()

            If Me.RadiusTopRightBorder > 0 AndAlso canRound Then

                ' The corner value sets the width and height of the arc's bounding box, clamped to
                ' the inset rectangle, so the curve spans half of it along each edge. With
                ' RadiusTopRightBorder 20 on the 96 by 36 rectangle, the box is 20 by 20 and the
                ' curve ends 10 pixels in from the corner on both sides. A value of 60 would give
                ' a 60 by 36 box, which makes an elliptical corner.
                Dim wArc As Integer = Me.RadiusTopRightBorder
                If Me.RadiusTopRightBorder > rect.Width Then
                    wArc = rect.Width
                End If

                Dim hArc As Integer = Me.RadiusTopRightBorder
                If Me.RadiusTopRightBorder > rect.Height Then
                    hArc = rect.Height
                End If

                pth.AddArc(rect.Right - wArc, rect.Top, wArc, hArc, 270, 90)
            Else
                ' A zero-length line only adds the corner point, so this corner stays square. It
                ' uses the full client rectangle r2 rather than the inset rect.
                pth.AddLine(r2.Right, r2.Top, r2.Right, r2.Top)
            End If

            If Me.RadiusBottomRightBorder > 0 AndAlso canRound Then

                Dim wArc As Integer = Me.RadiusBottomRightBorder
                If Me.RadiusBottomRightBorder > rect.Width Then
                    wArc = rect.Width
                End If

                Dim hArc As Integer = Me.RadiusBottomRightBorder
                If Me.RadiusBottomRightBorder > rect.Height Then
                    hArc = rect.Height
                End If

                ' The box is anchored to the bottom-right of the inset rectangle, and the arc
                ' sweeps from the right edge round to the bottom edge.
                pth.AddArc(rect.Right - wArc, rect.Bottom - hArc, wArc, hArc, 0, 90)
            Else
                pth.AddLine(r2.Right, r2.Bottom, r2.Right, r2.Bottom)
            End If

            If Me.RadiusBottomLeftBorder > 0 AndAlso canRound Then

                Dim wArc As Integer = Me.RadiusBottomLeftBorder
                If Me.RadiusBottomLeftBorder > rect.Width Then
                    wArc = rect.Width
                End If

                Dim hArc As Integer = Me.RadiusBottomLeftBorder
                If Me.RadiusBottomLeftBorder > rect.Height Then
                    hArc = rect.Height
                End If

                pth.AddArc(rect.Left, rect.Bottom - hArc, wArc, hArc, 90, 90)
            Else
                pth.AddLine(r2.Left, r2.Bottom, r2.Left, r2.Bottom)
            End If

            If Me.RadiusTopLeftBorder > 0 AndAlso canRound Then

                Dim wArc As Integer = Me.RadiusTopLeftBorder
                If Me.RadiusTopLeftBorder > rect.Width Then
                    wArc = rect.Width
                End If

                Dim hArc As Integer = Me.RadiusTopLeftBorder
                If Me.RadiusTopLeftBorder > rect.Height Then
                    hArc = rect.Height
                End If

                pth.AddArc(rect.Left, rect.Top, wArc, hArc, 180, 90)
            Else
                pth.AddLine(r2.Left, r2.Top, r2.Left, r2.Top)
            End If

            ' Closing the figure joins the end of the top-left corner back to the start of the
            ' top-right corner, which forms the top edge.
            pth.CloseFigure()

            ' Anti-aliasing is turned on only when arcs could be drawn. It is reset to Default
            ' afterwards so that later drawing on the same Graphics is not affected.
            If canRound Then
                e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            End If

            ' Because this outline is filled here as well as in OnPaintBackground, its color
            ' covers the background shape wherever the two overlap. Both fills use the BackColor
            ' property declared below, not the base Label's transparent color.
            Using brush As New SolidBrush(Me.BackColor)
                e.Graphics.FillPath(brush, pth)
            End Using
            ' Any style other than None draws the same black stroke; the specific style value is
            ' not otherwise read.
            If Me.BorderStyle <> BorderStyle.None Then
                Using pen As New Pen(Color.Black, CSng(Me.BorderWidth)) '色、幅
                    e.Graphics.DrawPath(pen, pth)
                End Using
            End If

            If canRound Then
                e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.Default
            End If
        End Using

        ' Called last, so the base Label draws its text over the filled shape and border rather
        ' than underneath them.
        MyBase.OnPaint(e)
    End Sub


    ' 背景を設定するメソッド(OnPaintBackground()をオーバーライド)
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        ' Base painting runs first, so the shape filled below lands on top of whatever the base
        ' paints with its transparent color.
        MyBase.OnPaintBackground(pevent)

        ' There is no border offset here. Shrinking by one pixel keeps the right and bottom edges
        ' of the path inside the client area, so a 100 by 40 control gives a 99 by 39 shape.
        Dim rect As Rectangle = Me.ClientRectangle
        rect.Width -= 1
        rect.Height -= 1
        Dim canRound As Boolean
        Dim r2 As Rectangle = Me.ClientRectangle

        If rect.Width <= 0 OrElse rect.Height <= 0 Then canRound = False Else canRound = True
        Using pth As New System.Drawing.Drawing2D.GraphicsPath()

            pth.StartFigure()

            ' Uses the same corner order, clamping and square-corner fallback as OnPaint, but is
            ' driven by the RadiusTopLeft-style values and draws no border.
            If Me.RadiusTopRight > 0 AndAlso canRound Then

                Dim wArc As Integer = Me.RadiusTopRight
                If Me.RadiusTopRight > rect.Width Then
                    wArc = rect.Width
                End If

                Dim hArc As Integer = Me.RadiusTopRight
                If Me.RadiusTopRight > rect.Height Then
                    hArc = rect.Height
                End If
                pth.AddArc(rect.Right - wArc, rect.Top, wArc, hArc, 270, 90)
            Else
                pth.AddLine(r2.Right, r2.Top, r2.Right, r2.Top)
            End If

            If Me.RadiusBottomRight > 0 AndAlso canRound Then

                Dim wArc As Integer = Me.RadiusBottomRight
                If Me.RadiusBottomRight > rect.Width Then
                    wArc = rect.Width
                End If

                Dim hArc As Integer = Me.RadiusBottomRight
                If Me.RadiusBottomRight > rect.Height Then
                    hArc = rect.Height
                End If

                pth.AddArc(rect.Right - wArc, rect.Bottom - hArc, wArc, hArc, 0, 90)
            Else
                pth.AddLine(r2.Right, r2.Bottom, r2.Right, r2.Bottom)
            End If

            If Me.RadiusBottomLeft > 0 AndAlso canRound Then

                Dim wArc As Integer = Me.RadiusBottomLeft
                If Me.RadiusBottomLeft > rect.Width Then
                    wArc = rect.Width
                End If

                Dim hArc As Integer = Me.RadiusBottomLeft
                If Me.RadiusBottomLeft > rect.Height Then
                    hArc = rect.Height
                End If

                pth.AddArc(rect.Left, rect.Bottom - hArc, wArc, hArc, 90, 90)
            Else
                pth.AddLine(r2.Left, r2.Bottom, r2.Left, r2.Bottom)
            End If

            If Me.RadiusTopLeft > 0 AndAlso canRound Then

                Dim wArc As Integer = Me.RadiusTopLeft
                If Me.RadiusTopLeft > rect.Width Then
                    wArc = rect.Width
                End If

                Dim hArc As Integer = Me.RadiusTopLeft
                If Me.RadiusTopLeft > rect.Height Then
                    hArc = rect.Height
                End If

                pth.AddArc(rect.Left, rect.Top, wArc, hArc, 180, 90)
            Else
                pth.AddLine(r2.Left, r2.Top, r2.Left, r2.Top)
            End If

            pth.CloseFigure()

            If canRound Then
                pevent.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            End If

            Using brush As New SolidBrush(Me.BackColor)
                pevent.Graphics.FillPath(brush, pth)
            End Using

            If canRound Then
                pevent.Graphics.SmoothingMode = Drawing2D.SmoothingMode.Default
            End If

        End Using

    End Sub

    ''' <summary>
    ''' Overloads hides the base Label.BackColor. Code that holds the control through a Label-typed
    ''' reference therefore reads and writes the base, transparent value instead of this one.
    ''' </summary>
    Public Overloads Property BackColor() As Color
        Get
            'コントロール自身のBackColorが何も設定されていない時は
            '親コントロールのBackColorを返す
            If Me._BackColor = Color.Empty Then
                ' An unset color follows the parent's current color. With no parent, a freshly
                ' created control reports DefaultBackColor.
                If Not Parent Is Nothing Then
                    Return Parent.BackColor
                Else
                    Return DefaultBackColor
                End If
            Else
                Return Me._BackColor
            End If
        End Get
        Set(ByVal Value As Color)
            ' Invalidate causes both paint methods to run again, and both read this value.
            Me._BackColor = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Clearing the value to Empty restores the parent-following behaviour, and the setter repaints
    ''' the control.
    ''' </summary>
    Public Overrides Sub ResetBackColor()
        Me.BackColor = Color.Empty
    End Sub

    ''' <summary>
    ''' The designer finds this method by its ShouldSerialize-plus-property-name pattern. It writes
    ''' BackColor into the designer code only when a color was set explicitly.
    ''' </summary>
    Private Function ShouldSerializeBackColor() As Boolean
        Return Me._BackColor <> Color.Empty
    End Function

    ''' <summary>
    ''' コントロールの境界線スタイルを取得または設定します。
    ''' </summary>
    <Description("コントロールの境界線スタイルを取得または設定します。")> _
    <DefaultValue(GetType(BorderStyle), "None")> _
    <Category("表示")> _
    Public Overloads Property BorderStyle() As BorderStyle
        Get
            Return _BorderStyle
        End Get
        Set(ByVal Value As BorderStyle)
            ' Only None versus any other value matters to OnPaint; the base Label's BorderStyle
            ' stays None.
            _BorderStyle = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの境界線の幅を取得または設定します。
    ''' </summary>
    <DefaultValue(1)> _
    <Category("表示")> _
    <Description("コントロールの境界線の幅を取得または設定します。")> _
    Public Overloads Property BorderWidth() As Integer
        Get
            Return _BorderWidth
        End Get
        Set(ByVal Value As Integer)
            ' There is no range check. The value feeds both the pen width and the inset in
            ' OnPaint, so larger values shrink the border outline until its size reaches zero, at
            ' which point the corners stop rounding.
            _BorderWidth = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの左上境界線の角の半径を取得または設定します。
    ''' </summary>
    <Description("コントロールの左上境界線の角の半径を取得または設定します。")> _
    <DefaultValue(0)> _
    <Category("表示")> _
    Public Overloads Property RadiusTopLeftBorder() As Integer
        Get
            ' Used only by OnPaint for the border outline; the background shape takes its corners
            ' from the RadiusTopLeft-style properties.
            Return _RadiusTopLeftBorder
        End Get
        Set(ByVal Value As Integer)
            _RadiusTopLeftBorder = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの右上境界線の角の半径を取得または設定します。
    ''' </summary>
    <Description("コントロールの右上境界線の角の半径を取得または設定します。")> _
    <DefaultValue(0)> _
    <Category("表示")> _
    Public Overloads Property RadiusTopRightBorder() As Integer
        Get
            Return _RadiusTopRightBorder
        End Get
        Set(ByVal Value As Integer)
            _RadiusTopRightBorder = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの左下境界線の角の半径を取得または設定します。
    ''' </summary>
    <Description("コントロールの左下境界線の角の半径を取得または設定します。")> _
    <DefaultValue(0)> _
    <Category("表示")> _
    Public Overloads Property RadiusBottomLeftBorder() As Integer
        Get
            Return _RadiusBottomLeftBorder
        End Get
        Set(ByVal Value As Integer)
            _RadiusBottomLeftBorder = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの右下境界線の角の半径を取得または設定します。
    ''' </summary>
    <Description("コントロールの右下境界線の角の半径を取得または設定します。")> _
    <DefaultValue(0)> _
    <Category("表示")> _
    Public Overloads Property RadiusBottomRightBorder() As Integer
        Get
            Return _RadiusBottomRightBorder
        End Get
        Set(ByVal Value As Integer)
            _RadiusBottomRightBorder = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの左上の角の半径を取得または設定します。
    ''' </summary>
    <Description("コントロールの左上の角の半径を取得または設定します。")> _
    <DefaultValue(0)> _
    <Category("表示")> _
    Public Overloads Property RadiusTopLeft() As Integer
        Get
            ' Used only by OnPaintBackground; a value larger than the control is clamped to the
            ' control's size when drawn.
            Return _RadiusTopLeft
        End Get
        Set(ByVal Value As Integer)
            _RadiusTopLeft = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの右上の角の半径を取得または設定します。
    ''' </summary>
    <Description("コントロールの右上の角の半径を取得または設定します。")> _
    <DefaultValue(0)> _
    <Category("表示")> _
    Public Overloads Property RadiusTopRight() As Integer
        Get
            Return _RadiusTopRight
        End Get
        Set(ByVal Value As Integer)
            _RadiusTopRight = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの左下の角の半径を取得または設定します。
    ''' </summary>
    <Description("コントロールの左下の角の半径を取得または設定します。")> _
    <DefaultValue(0)> _
    <Category("表示")> _
    Public Overloads Property RadiusBottomLeft() As Integer
        Get
            Return _RadiusBottomLeft
        End Get
        Set(ByVal Value As Integer)
            _RadiusBottomLeft = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' コントロールの右下の角の半径を取得または設定します。
    ''' </summary>
    <Description("コントロールの右下の角の半径を取得または設定します。")> _
    <DefaultValue(0)> _
    <Category("表示")> _
    Public Overloads Property RadiusBottomRight() As Integer
        Get
            Return _RadiusBottomRight
        End Get
        Set(ByVal Value As Integer)
            _RadiusBottomRight = Value
            Invalidate()
        End Set
    End Property

End Class
