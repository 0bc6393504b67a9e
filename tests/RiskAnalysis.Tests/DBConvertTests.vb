Namespace RiskAnalysis.Tests

    ' DBConvert builds the literal values of every SQL text the program sends.
    Public Class DBConvertTests

        <Fact>
        Public Sub StringValuesAreQuotedWithDoubledQuotesAndBlankIsNull()
            ' A quote inside the value is doubled and the whole value is wrapped in quotes. A
            ' value of only blanks and DBNull both give the bare word NULL.
            Assert.Equal("'a''b'", Global.RiskAnalysis.DBConvert.SetSQLStr("a'b"))
            Assert.Equal("NULL", Global.RiskAnalysis.DBConvert.SetSQLStr("  "))
            Assert.Equal("NULL", Global.RiskAnalysis.DBConvert.SetSQLStr(DBNull.Value))
            ' SetSQLStrNotNull turns blanks into an empty quoted string instead of NULL.
            Assert.Equal("''", Global.RiskAnalysis.DBConvert.SetSQLStrNotNull("  "))
        End Sub

        <Fact>
        Public Sub NumbersAndDatesBecomeSqlLiterals()
            ' Numbers pass unquoted, an empty number becomes NULL, and a date string is wrapped in
            ' a CONVERT to DATETIME.
            Assert.Equal("12.5", Global.RiskAnalysis.DBConvert.SetSQLNum("12.5"))
            Assert.Equal("NULL", Global.RiskAnalysis.DBConvert.SetSQLNum(""))
            Assert.Equal("CONVERT(DATETIME, '2024/04/01')", Global.RiskAnalysis.DBConvert.SetSQLYmd("2024/04/01"))
        End Sub

    End Class

End Namespace
