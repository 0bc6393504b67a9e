' Stand-in for GrapeCity PlusPak GcButton and GcDropDownButton (GrapeCity.Win.Buttons):
' Windows Forms buttons; the drop-down one opens its DropDown menu under itself when clicked.
' Text appearance and flat style are designer options kept as plain properties.

Imports GrapeCity.Win.Common

Namespace GrapeCity.Win.Buttons

    Public Enum TextAdjustment
        Inside
    End Enum

    Public Class OrientationTextAppearance
        Public Sub New(ByVal effect As TextEffect, ByVal orientation As TextOrientation, ByVal adjustment As TextAdjustment)
        End Sub
    End Class

    Public Class GcButtonBase
        Inherits Button
        Public Shadows Property FlatStyle As FlatStyleEx
    End Class

    Public Class GcButton
        Inherits GcButtonBase
        Public Property TextAppearance As OrientationTextAppearance
    End Class

    Public Class GcDropDownButton
        Inherits GcButtonBase

        Public Property DropDown As ToolStripDropDown
        Public Property ShowDropDownArrow As Boolean

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If DropDown IsNot Nothing Then DropDown.Show(Me, New Point(0, Height))
        End Sub
    End Class

End Namespace
