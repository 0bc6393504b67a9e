' Stand-in for GrapeCity InputMan GcDate: a text box holding a Date? Value, shown in the format
' of its DisplayFields and, while it has the focus, of its Fields (year, month, day and literal
' fields). Typed text with a year, a month and a day in that order becomes the Value
' (ValueChanged) when it is a date within MinDate..MaxDate. The value starts at today.

Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports GrapeCity.Win.Editors.Fields

Namespace GrapeCity.Win.Editors

    Public Class GcDate
        Inherits EditBase

        Private mValue As Date? = Date.Today
        Private mShowing As Boolean
        Private mEditing As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The designer has set the fields: show the value in their format.</summary>
        Public Overrides Sub EndInit()
            SetValue(mValue, True)
        End Sub

        Public ReadOnly Property Fields As New List(Of DateField)
        Public ReadOnly Property DisplayFields As New List(Of DateDisplayField)
        Public Property MinDate As Date = Date.MinValue
        Public Property MaxDate As Date = Date.MaxValue
        Public Property HighlightText As HighlightText
        Public ReadOnly Property Spin As New Spin

        Protected Overrides ReadOnly Property SelectsAllOnEnter As Boolean
            Get
                Return HighlightText <> HighlightText.None
            End Get
        End Property

        Public Property Value As Date?
            Get
                Return mValue
            End Get
            Set(ByVal value As Date?)
                SetValue(value, True)
            End Set
        End Property

        ''' <summary>The value in the display format, whether or not the control is being edited.</summary>
        Public ReadOnly Property DisplayText As String
            Get
                If Not mValue.HasValue Then Return String.Empty
                If DisplayFields.Count = 0 Then Return EditText(mValue.Value)
                Return String.Concat(DisplayFields.Select(Function(f) f.Render(mValue.Value)))
            End Get
        End Property

        ''' <summary>Text set from code is read as a date, as if typed.</summary>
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

        Private Sub SetValue(ByVal value As Date?, ByVal show As Boolean)
            Dim changed As Boolean = Not Nullable.Equals(mValue, value)
            mValue = value
            If show Then
                mShowing = True
                MyBase.Text = If(mEditing AndAlso mValue.HasValue, EditText(mValue.Value), DisplayText)
                mShowing = False
            End If
            If changed Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Function EditText(ByVal v As Date) As String
            If Fields.Count = 0 Then Return v.ToString("yyyy/MM/dd")
            Return String.Concat(Fields.Select(Function(f) f.Render(v)))
        End Function

        ''' <summary>The date in a text holding year, month and day numbers in that order; Nothing if none.</summary>
        Private Function Parse(ByVal text As String) As Date?
            Dim numbers As MatchCollection = Regex.Matches(If(text, String.Empty), "\d+")
            If numbers.Count <> 3 Then Return Nothing
            Dim y As Integer = CInt(numbers(0).Value), m As Integer = CInt(numbers(1).Value), d As Integer = CInt(numbers(2).Value)
            If y < 1 OrElse y > 9999 OrElse m < 1 OrElse m > 12 OrElse d < 1 OrElse d > Date.DaysInMonth(y, m) Then Return Nothing
            Dim v As New Date(y, m, d)
            If v < MinDate.Date OrElse v > MaxDate Then Return Nothing
            Return v
        End Function

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            mEditing = True
            SetValue(mValue, True)
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            mEditing = False
            SetValue(mValue, True)
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>Typing updates Value once the text is a whole date, or clears it when the text is emptied.</summary>
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not mShowing Then
                Dim v As Date? = Parse(MyBase.Text)
                If v.HasValue OrElse MyBase.Text.Trim().Length = 0 Then SetValue(v, False)
            End If
            MyBase.OnTextChanged(e)
        End Sub

    End Class

End Namespace
