' Stand-in for GrapeCity InputMan GcTextBox: a Windows Forms text box whose MaxLength may count
' bytes (MaxLengthUnit, Shift_JIS widths: wide characters take two) and whose Format limits the
' characters typed ("9" digits, "A" capital letters, "#" digits and the signs of numbers and
' phone numbers).

Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Class GcTextBox
        Inherits EditBase

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property HighlightText As Boolean
        Public Property MaxLengthUnit As LengthUnit
        Public Property Format As String = String.Empty

        Protected Overrides ReadOnly Property SelectsAllOnEnter As Boolean
            Get
                Return HighlightText
            End Get
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            Dim c As Char = e.KeyChar
            If Format.Length > 0 AndAlso Not ((Format.Contains("9") AndAlso c >= "0"c AndAlso c <= "9"c) OrElse
                                              (Format.Contains("A") AndAlso c >= "A"c AndAlso c <= "Z"c) OrElse
                                              (Format.Contains("#") AndAlso "0123456789-+()., ".IndexOf(c) >= 0)) Then
                e.Handled = True
            ElseIf MaxLengthUnit = LengthUnit.Byte Then
                Dim candidate As String = Text.Substring(0, SelectionStart) & c & Text.Substring(SelectionStart + SelectionLength)
                If ByteCount(candidate) > MaxLength Then e.Handled = True
            End If
        End Sub

        Private Shared Function ByteCount(ByVal s As String) As Integer
            ' One byte for ASCII and half-width katakana, two for the rest.
            Return s.Sum(Function(ch) If(AscW(ch) < &H80 OrElse (AscW(ch) >= &HFF61 AndAlso AscW(ch) <= &HFF9F), 1, 2))
        End Function

    End Class

End Namespace
