' Stand-in for GrapeCity PlusPak GcTabControl and GcTabPage (GrapeCity.Win.Containers): a
' Windows Forms tab control that paints its tabs itself in the colours of TabStyle and, for
' the selected tab, SelectedStyle, at the tab size TabStyle gives. With TransparentBackground
' the controls behind the strip beside the tabs stay visible. Its other appearance options
' are designer settings kept as plain properties.

Imports GrapeCity.Win.Common

Namespace GrapeCity.Win.Containers

    Public Enum TabAppearance
        Button = 1
    End Enum

    Public Enum HotTrackEffect
        Color = 1
    End Enum

    Public Class TabStyle
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Friend ReadOnly TabSize As Size

        Public Sub New()
        End Sub

        Public Sub New(ByVal backColor As Color, ByVal foreColor As Color, ByVal font As Font, ByVal effect As TextEffect,
                       ByVal hAlign As TextHAlign, ByVal vAlign As TextVAlign, ByVal imageAlign As ImageAlign,
                       ByVal wrapMode As TextWrapMode, ByVal ellipsis As EllipsisMode, ByVal pattern As PatternEffect,
                       ByVal gradient As GradientEffect, ByVal margins As Margins, ByVal tabSize As Size)
            Me.BackColor = backColor
            Me.ForeColor = foreColor
            Me.TabSize = tabSize
        End Sub
    End Class

    Public Class GcTabControl
        Inherits TabControl

        Private mTabStyle As New TabStyle

        Public Sub New()
            DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub

        Public ReadOnly Property SelectedStyle As New TabStyle
        ' Designer options with no effect here.
        Public Shadows Property Appearance As TabAppearance
        Public Property HotTrackEffect As HotTrackEffect
        Public Property TabSpace As Integer

        ' Distance of the first tab from the left edge. A TabControl always starts its tabs at the
        ' edge, so with an indentation each tab gets a header in front of the parent at that place,
        ' which selects the tab when clicked.
        Public Property TabIndentation As Integer

        Public Property TransparentBackground As Boolean

        ''' <summary>
        ''' With TransparentBackground, the controls behind the strip right of the tabs are
        ''' brought in front of it, as if the strip let them through.
        ''' </summary>
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If TabIndentation > 0 AndAlso Parent IsNot Nothing Then
                Dim x As Integer = Left + TabIndentation
                For i As Integer = 0 To TabCount - 1
                    Dim index As Integer = i
                    Dim size As Size = TextRenderer.MeasureText(TabPages(i).Text, Font) + New Size(12, 10)
                    Dim head As New Label With {.Text = TabPages(i).Text, .Font = Font, .BorderStyle = BorderStyle.FixedSingle,
                                                .TextAlign = ContentAlignment.MiddleCenter, .BackColor = SystemColors.Control,
                                                .Bounds = New Rectangle(New Point(x, Top), size)}
                    AddHandler head.Click, Sub() SelectedIndex = index
                    Parent.Controls.Add(head)
                    head.BringToFront()
                    x += size.Width + TabSpace
                Next
            End If
            If Not TransparentBackground OrElse TabCount = 0 OrElse Parent Is Nothing Then Return
            Dim tabsRight As Integer = Left + GetTabRect(TabCount - 1).Right
            Dim strip As New Rectangle(tabsRight, Top, Right - tabsRight, DisplayRectangle.Top)
            For Each sibling As Control In Parent.Controls.Cast(Of Control).ToArray()
                If sibling IsNot Me AndAlso sibling.Bounds.IntersectsWith(strip) Then sibling.BringToFront()
            Next
        End Sub

        Public Property TabStyle As TabStyle
            Get
                Return mTabStyle
            End Get
            Set(ByVal value As TabStyle)
                mTabStyle = value
                If Not value.TabSize.IsEmpty Then
                    SizeMode = TabSizeMode.Fixed
                    ItemSize = value.TabSize
                End If
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            Dim style As TabStyle = If(e.Index = SelectedIndex, SelectedStyle, mTabStyle)
            Dim back As Color = If(style.BackColor.IsEmpty, SystemColors.Control, style.BackColor)
            Dim fore As Color = If(style.ForeColor.IsEmpty, SystemColors.ControlText, style.ForeColor)
            Using brush As New SolidBrush(back)
                e.Graphics.FillRectangle(brush, e.Bounds)
            End Using
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, fore,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class GcTabPage
        Inherits TabPage
    End Class

End Namespace
