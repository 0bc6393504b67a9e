' Stand-in for GrapeCity InputMan's editor base (EditBase) and the small option types the
' designers set on GcNumber, GcDate and GcTextBox. The editors are Windows Forms text boxes;
' designer options that change nothing visible here (MaxMinBehavior, spin, calculator) are
' kept as plain properties.

Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Enum MaxMinBehavior
        Typical
        Keep
        AllowNull
        Neither
        InputAndSet
        IgnoreFixedDecimalDigits
        HighlightAll
        ChangeValue
        CancelInput
    End Enum

    Public Enum LengthUnit
        [Char]
        [Byte]
    End Enum

    ''' <summary>What GcDate selects when it gets the focus.</summary>
    Public Enum HighlightText
        None
        Field
        All
    End Enum

    Public Enum ValueSignControl
        Positive = 1
    End Enum

    Public Class Spin
        Public Property AllowSpin As Boolean
    End Class

    Public Class PopUpCalculator
        Public Property Cursor As Cursor
    End Class

    ''' <summary>
    ''' Text box under the InputMan editors: ContentAlignment as the text alignment, the text
    ''' selected on entry when the editor asks for it, and designer initialisation.
    ''' </summary>
    Public MustInherit Class EditBase
        Inherits TextBox
        Implements ISupportInitialize

        Protected MustOverride ReadOnly Property SelectsAllOnEnter As Boolean

        Public Property ContentAlignment As ContentAlignment
            Get
                Select Case TextAlign
                    Case HorizontalAlignment.Right : Return Drawing.ContentAlignment.MiddleRight
                    Case HorizontalAlignment.Center : Return Drawing.ContentAlignment.MiddleCenter
                    Case Else : Return Drawing.ContentAlignment.MiddleLeft
                End Select
            End Get
            Set(ByVal value As ContentAlignment)
                Dim name As String = value.ToString()
                TextAlign = If(name.EndsWith("Right"), HorizontalAlignment.Right,
                               If(name.EndsWith("Center"), HorizontalAlignment.Center, HorizontalAlignment.Left))
            End Set
        End Property

        Private mSelectOnMouseUp As Boolean

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If SelectsAllOnEnter Then SelectAll()
            ' A click that gives the focus moves the caret after this; the first mouse-up before
            ' any key selects again.
            mSelectOnMouseUp = SelectsAllOnEnter
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            mSelectOnMouseUp = False
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If mSelectOnMouseUp Then SelectAll()
            mSelectOnMouseUp = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
