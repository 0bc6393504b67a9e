' Stand-in for GrapeCity InputMan GcNumber: a text box holding a Decimal? Value. It shows the
' value in the format of its DisplayFields and, while it has the focus, in the format of its
' Fields; typed text is parsed into Value (ValueChanged) within MinValue..MaxValue and the
' digit counts of Fields. Values set from code are brought into MinValue..MaxValue. The value
' starts at 0.

Imports System.ComponentModel
Imports System.Globalization
Imports GrapeCity.Win.Editors.Fields

Namespace GrapeCity.Win.Editors

    Public Class GcNumber
        Inherits EditBase

        Private mValue As Decimal? = 0D
        Private mShowing As Boolean
        Private mEditing As Boolean
        Private mEdited As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            ShowValue()
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        ''' <summary>The designer has set the fields: show the value in their format.</summary>
        Public Overrides Sub EndInit()
            ShowValue()
        End Sub

        Public ReadOnly Property Fields As New NumberFields
        Public ReadOnly Property DisplayFields As New List(Of NumberDisplayField)
        Public Property MaxValue As Decimal = Decimal.MaxValue
        Public Property MinValue As Decimal = Decimal.MinValue
        Public Property ValueSign As ValueSignControl
        Public Property HighlightText As Boolean
        ' Designer options with no effect here.
        Public Property MaxMinBehavior As MaxMinBehavior
        Public Property NegativeColor As Color
        Public ReadOnly Property Spin As New Spin
        Public ReadOnly Property PopUpCalculator As New PopUpCalculator

        Protected Overrides ReadOnly Property SelectsAllOnEnter As Boolean
            Get
                Return HighlightText
            End Get
        End Property

        Public Property Value As Decimal?
            Get
                Return mValue
            End Get
            Set(ByVal value As Decimal?)
                If value.HasValue Then value = Math.Min(Math.Max(value.Value, MinValue), MaxValue)
                SetValue(value, True)
            End Set
        End Property

        ''' <summary>Text set from code is read as a number, as if typed.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If mShowing Then
                    MyBase.Text = value
                Else
                    Me.Value = Parse(value)
                End If
            End Set
        End Property

        Public Shadows Sub Clear()
            Value = Nothing
        End Sub

        Private Sub SetValue(ByVal value As Decimal?, ByVal show As Boolean)
            Dim changed As Boolean = Not Nullable.Equals(mValue, value)
            mValue = value
            If show Then ShowValue()
            If changed Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Shows Value in the input format while editing, else in the display format.</summary>
        Private Sub ShowValue()
            mShowing = True
            MyBase.Text = If(Not mValue.HasValue, String.Empty, If(mEditing, EditText(mValue.Value), DisplayText(mValue.Value)))
            mShowing = False
            mEdited = False
        End Sub

        Private Function EditText(ByVal v As Decimal) As String
            With Fields
                v = Math.Round(v, .DecimalPart.MaxDigits, MidpointRounding.AwayFromZero)
                Dim decimals As String = NumberFormat.DecimalText(v, .DecimalPart.MinDigits, .DecimalPart.MaxDigits)
                Return If(v < 0, .SignPrefix.NegativePattern, String.Empty) &
                    NumberFormat.IntegerText(v, .IntegerPart.MinDigits, .IntegerPart.GroupSizes) &
                    If(decimals.Length > 0, "." & decimals, String.Empty)
            End With
        End Function

        Private Function DisplayText(ByVal v As Decimal) As String
            If DisplayFields.Count = 0 Then Return EditText(v)
            Dim part As NumberDecimalPartDisplayField = DisplayFields.OfType(Of NumberDecimalPartDisplayField).FirstOrDefault()
            v = Math.Round(v, If(part Is Nothing, 0, part.MaxDigits), MidpointRounding.AwayFromZero)
            Dim text As New System.Text.StringBuilder
            For i As Integer = 0 To DisplayFields.Count - 1
                ' The decimal separator is left out when no decimal digits follow it.
                If TypeOf DisplayFields(i) Is NumberDecimalSeparatorDisplayField AndAlso
                   (i = DisplayFields.Count - 1 OrElse DisplayFields(i + 1).Render(v).Length = 0) Then Continue For
                text.Append(DisplayFields(i).Render(v))
            Next
            Return text.ToString()
        End Function

        ''' <summary>The number in a typed text (group separators and a sign allowed); Nothing if none.</summary>
        Private Function Parse(ByVal text As String) As Decimal?
            Dim s As String = If(text, String.Empty).Replace(",", "").Trim()
            Dim negative As Boolean = s.StartsWith("-")
            If negative Then s = s.Substring(1)
            Dim v As Decimal
            If Not Decimal.TryParse(s, NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, v) Then Return Nothing
            Return If(negative, -v, v)
        End Function

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            mEditing = True
            ShowValue()
            MyBase.OnEnter(e)
        End Sub

        ''' <summary>Leaving takes the typed value if it is a number in range, else the last good one.</summary>
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If mEdited Then
                Dim v As Decimal? = Parse(MyBase.Text)
                If MyBase.Text.Trim().Length = 0 OrElse (v.HasValue AndAlso v.Value >= MinValue AndAlso v.Value <= MaxValue) Then SetValue(v, False)
            End If
            mEditing = False
            ShowValue()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not mShowing Then
                mEdited = True
                Dim v As Decimal? = Parse(MyBase.Text)
                If v.HasValue AndAlso v.Value >= MinValue AndAlso v.Value <= MaxValue Then SetValue(v, False)
                If MyBase.Text.Trim().Length = 0 Then SetValue(Nothing, False)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>Lets through digits and one decimal point within the Fields' digit counts; "-" and "+" set the sign.</summary>
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            e.Handled = True
            Dim text As String = MyBase.Text
            If e.KeyChar = "-"c OrElse e.KeyChar = "+"c Then
                Dim negative As Boolean = e.KeyChar = "-"c AndAlso Not text.StartsWith("-") AndAlso ValueSign <> ValueSignControl.Positive AndAlso MinValue < 0
                Dim body As String = text.TrimStart("-"c)
                MyBase.Text = If(negative, "-", String.Empty) & body
                SelectionStart = MyBase.Text.Length
                Return
            End If
            If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c) Then Return
            Dim candidate As String = (text.Substring(0, SelectionStart) & e.KeyChar & text.Substring(SelectionStart + SelectionLength)).Replace(",", "").TrimStart("-"c)
            Dim dot As Integer = candidate.IndexOf("."c)
            Dim intDigits As Integer = If(dot < 0, candidate.Length, dot)
            Dim decDigits As Integer = If(dot < 0, 0, candidate.Length - dot - 1)
            If candidate.Count(Function(c) c = "."c) > 1 OrElse (dot >= 0 AndAlso Fields.DecimalPart.MaxDigits = 0) Then Return
            If intDigits > Fields.IntegerPart.MaxDigits OrElse decDigits > Fields.DecimalPart.MaxDigits Then Return
            e.Handled = False
        End Sub

    End Class

End Namespace
