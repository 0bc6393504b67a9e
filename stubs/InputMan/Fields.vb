' Stand-in for GrapeCity InputMan's field objects (GrapeCity.Win.Editors.Fields): the parts
' of the input format (Fields) and of the display format (DisplayFields) of GcNumber and
' GcDate. Each display field renders its part of a value; GcNumber and GcDate join them.

Namespace GrapeCity.Win.Editors.Fields

    Public Enum NumberSignDisplayPattern
        NoValue = 1
    End Enum

    ''' <summary>Input format of GcNumber.</summary>
    Public Class NumberFields
        Public ReadOnly Property SignPrefix As New NumberSignField
        Public ReadOnly Property IntegerPart As New NumberIntegerPartField
        Public ReadOnly Property DecimalPart As New NumberDecimalPartField
    End Class

    Public Class NumberSignField
        Public Property NegativePattern As String = "-"
    End Class

    Public Class NumberIntegerPartField
        Public Property MinDigits As Integer = 1
        Public Property MaxDigits As Integer = 28
        Public Property GroupSizes As Integer() = {3}
    End Class

    Public Class NumberDecimalPartField
        Public Property MinDigits As Integer
        Public Property MaxDigits As Integer = 2
    End Class

    Public MustInherit Class NumberDisplayField
        ''' <summary>This field's text for a value, given its integer and decimal digits.</summary>
        Friend MustOverride Function Render(ByVal value As Decimal) As String
    End Class

    Public Class NumberSignDisplayField
        Inherits NumberDisplayField
        ''' <summary>Shown before a negative value.</summary>
        Public Property Text As String = "-"
        Public Property Pattern As NumberSignDisplayPattern
        Friend Overrides Function Render(ByVal value As Decimal) As String
            Return If(value < 0, Text, String.Empty)
        End Function
    End Class

    Public Class NumberIntegerPartDisplayField
        Inherits NumberDisplayField
        Public Property GroupSizes As Integer() = {3}
        Friend Overrides Function Render(ByVal value As Decimal) As String
            Return NumberFormat.IntegerText(value, 1, GroupSizes)
        End Function
    End Class

    Public Class NumberDecimalSeparatorDisplayField
        Inherits NumberDisplayField
        Friend Overrides Function Render(ByVal value As Decimal) As String
            Return "."
        End Function
    End Class

    Public Class NumberDecimalPartDisplayField
        Inherits NumberDisplayField
        Public Property MinDigits As Integer
        Public Property MaxDigits As Integer = 2
        Friend Overrides Function Render(ByVal value As Decimal) As String
            Return NumberFormat.DecimalText(value, MinDigits, MaxDigits)
        End Function
    End Class

    ''' <summary>Number text in parts: grouped integer digits and trimmed decimal digits.</summary>
    Friend Module NumberFormat

        Function IntegerText(ByVal value As Decimal, ByVal minDigits As Integer, ByVal groupSizes As Integer()) As String
            Dim digits As String = Decimal.Truncate(Math.Abs(value)).ToString(Globalization.CultureInfo.InvariantCulture).PadLeft(minDigits, "0"c)
            Dim parts As New List(Of String)
            Dim i As Integer = 0
            Do While groupSizes IsNot Nothing AndAlso groupSizes.Length > 0
                Dim size As Integer = groupSizes(Math.Min(i, groupSizes.Length - 1))
                If size <= 0 OrElse digits.Length <= size Then Exit Do
                parts.Insert(0, digits.Substring(digits.Length - size))
                digits = digits.Substring(0, digits.Length - size)
                i += 1
            Loop
            parts.Insert(0, digits)
            Return String.Join(",", parts)
        End Function

        Function DecimalText(ByVal value As Decimal, ByVal minDigits As Integer, ByVal maxDigits As Integer) As String
            Dim fraction As Decimal = Math.Abs(value) - Decimal.Truncate(Math.Abs(value))
            Dim text As String = fraction.ToString("F" & maxDigits, Globalization.CultureInfo.InvariantCulture)
            text = If(text.Contains("."), text.Substring(text.IndexOf("."c) + 1), String.Empty)
            Return text.TrimEnd("0"c).PadRight(minDigits, "0"c)
        End Function

    End Module

    ' ---- GcDate fields ----

    Public MustInherit Class DateField
        Friend MustOverride Function Render(ByVal value As Date) As String
    End Class

    Public Class DateYearField
        Inherits DateField
        Friend Overrides Function Render(ByVal value As Date) As String
            Return value.Year.ToString("0000")
        End Function
    End Class

    Public Class DateMonthField
        Inherits DateField
        Friend Overrides Function Render(ByVal value As Date) As String
            Return value.Month.ToString("00")
        End Function
    End Class

    Public Class DateDayField
        Inherits DateField
        Friend Overrides Function Render(ByVal value As Date) As String
            Return value.Day.ToString("00")
        End Function
    End Class

    Public Class DateLiteralField
        Inherits DateField
        Public Property Text As String = String.Empty
        Friend Overrides Function Render(ByVal value As Date) As String
            Return Text
        End Function
    End Class

    Public MustInherit Class DateDisplayField
        Friend MustOverride Function Render(ByVal value As Date) As String
    End Class

    Public Class DateYearDisplayField
        Inherits DateDisplayField
        Friend Overrides Function Render(ByVal value As Date) As String
            Return value.Year.ToString("0000")
        End Function
    End Class

    Public Class DateMonthDisplayField
        Inherits DateDisplayField
        Public Property ShowLeadingZero As Boolean
        Friend Overrides Function Render(ByVal value As Date) As String
            Return value.Month.ToString(If(ShowLeadingZero, "00", "0"))
        End Function
    End Class

    Public Class DateDayDisplayField
        Inherits DateDisplayField
        Public Property ShowLeadingZero As Boolean
        Friend Overrides Function Render(ByVal value As Date) As String
            Return value.Day.ToString(If(ShowLeadingZero, "00", "0"))
        End Function
    End Class

    Public Class DateLiteralDisplayField
        Inherits DateDisplayField
        Public Property Text As String = String.Empty
        Friend Overrides Function Render(ByVal value As Date) As String
            Return Text
        End Function
    End Class

End Namespace
