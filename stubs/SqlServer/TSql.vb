' Stand-in for SQL Server's T-SQL dialect: rewrites the T-SQL forms that RiskAnalysis's SQL uses
' (ISNULL, CONVERT, CAST AS DATETIME/VARCHAR, GETDATE, SERVERPROPERTY, dbo.f_ChgTaniKingaku,
' string +, DELETE without FROM, SELECT alias = expr, COLLATE, varchar < number) into SQLite, and gives SQLite the helper functions for them.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace SqlServerStandIn

    Public Module TSql

        ''' <summary>Splits a batch at top-level semicolons, and before a top-level INSERT, DELETE or UPDATE
        ''' that follows other text (T-SQL needs no separator), skipping quotes, brackets and comments.</summary>
        Public Function SplitStatements(ByVal vstrSql As String) As List(Of String)
            Dim result As New List(Of String)
            Dim start As Integer = 0
            Dim i As Integer = 0
            Dim depth As Integer = 0
            While i < vstrSql.Length
                i = SkipLiteral(vstrSql, i)
                If i < vstrSql.Length AndAlso vstrSql(i) = ";"c Then
                    result.Add(vstrSql.Substring(start, i - start))
                    start = i + 1
                ElseIf i < vstrSql.Length AndAlso vstrSql(i) = "("c Then
                    depth += 1
                ElseIf i < vstrSql.Length AndAlso vstrSql(i) = ")"c Then
                    depth -= 1
                ElseIf depth = 0 AndAlso i > start AndAlso Char.IsWhiteSpace(vstrSql(i - 1)) AndAlso vstrSql.Substring(start, i - start).Trim() <> "" _
                       AndAlso Regex.IsMatch(vstrSql.Substring(i), "^(INSERT|DELETE|UPDATE)\b", RegexOptions.IgnoreCase) _
                       AndAlso Not Regex.IsMatch(StripComments(vstrSql.Substring(start, i - start)), "^\s*WITH\b", RegexOptions.IgnoreCase) Then
                    result.Add(vstrSql.Substring(start, i - start))
                    start = i
                End If
                i += 1
            End While
            result.Add(vstrSql.Substring(start))
            Return result.Where(Function(s) StripComments(s).Trim() <> "").ToList()
        End Function

        ''' <summary>If a quote, bracket or comment starts at i, returns the index of its last char.</summary>
        Private Function SkipLiteral(ByVal s As String, ByVal i As Integer) As Integer
            Dim c As Char = s(i)
            Dim closing As String = Nothing
            If c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"
            ElseIf c = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
                closing = vbLf
            ElseIf c = "/"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "*"c Then
                closing = "*/"
                i += 1
            Else
                Return i
            End If
            Dim e As Integer = s.IndexOf(closing, i + 1, StringComparison.Ordinal)
            If e < 0 Then Return s.Length - 1
            Return e + closing.Length - 1
        End Function

        Private Function StripComments(ByVal s As String) As String
            Return Regex.Replace(s, "--[^\n]*|/\*.*?\*/", "", RegexOptions.Singleline)
        End Function

        ''' <summary>Rewrites one T-SQL statement into SQLite.</summary>
        Public Function Rewrite(ByVal vstrSql As String) As String
            Dim s As String = RewriteCalls(vstrSql)
            ' string concatenation: + next to a string literal or a string-defaulted ifnull(…, '')
            Const strOperand As String = "(?:'(?:[^']|'')*'|ifnull\([^()]*,\s*'(?:[^']|'')*'\))"
            ' A + between two non-literal string operands, such as two columns, is left as +,
            ' which SQLite evaluates as numeric addition, while SQL Server joins varchar operands
            ' with +.
            s = Regex.Replace(s, "(" & strOperand & ")\s*\+", "$1 ||")
            s = Regex.Replace(s, "\+(\s*" & strOperand & ")", "||$1")
            ' DELETE table WHERE … (T-SQL allows leaving out FROM)
            s = Regex.Replace(s, "^(\s*DELETE)\s+(?!FROM\b)", "$1 FROM ", RegexOptions.IgnoreCase)
            ' a column ordered against a number compares as a number (T-SQL converts the varchar side)
            s = Regex.Replace(s, "(?<![@\w.])([A-Za-z_][\w.]*)\s*(<=|>=|<(?![>=])|>(?!=))\s*(\d+)(?![\w.])", "CAST($1 AS NUMERIC) $2 $3")
            ' COLLATE Japanese_…: case-insensitive ones as NOCASE, the others as BINARY
            s = Regex.Replace(s, "\bCOLLATE\s+Japanese_CI\w*", "COLLATE NOCASE", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\bCOLLATE\s+Japanese_\w+", "COLLATE BINARY", RegexOptions.IgnoreCase)
            ' SELECT alias = expression FROM …
            s = Regex.Replace(s, "^(\s*SELECT\s+)(\w+)\s*=(.*?)(\s+FROM\b)", "$1$3 AS $2$4", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Return s
        End Function

        Private Function RewriteCalls(ByVal s As String) As String
            Dim sb As New StringBuilder
            Dim i As Integer = 0
            While i < s.Length
                Dim e As Integer = SkipLiteral(s, i)
                If e <> i OrElse Not (Char.IsLetter(s(i)) OrElse s(i) = "_"c) Then
                    sb.Append(s, i, e - i + 1)
                    i = e + 1
                    Continue While
                End If
                Dim j As Integer = i
                While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "."c)
                    j += 1
                End While
                Dim word As String = s.Substring(i, j - i)
                Dim k As Integer = j
                While k < s.Length AndAlso Char.IsWhiteSpace(s(k))
                    k += 1
                End While
                Dim name As String = word.ToUpperInvariant()
                If name.StartsWith("DBO.") Then name = name.Substring(4)
                Dim known As Boolean = k < s.Length AndAlso s(k) = "("c AndAlso _
                    Array.IndexOf(New String() {"ISNULL", "CONVERT", "CAST", "GETDATE", "SERVERPROPERTY", "F_CHGTANIKINGAKU"}, name) >= 0
                If Not known Then
                    sb.Append(word)
                    i = j
                    Continue While
                End If
                Dim args As New List(Of String)
                Dim close As Integer = ReadArgs(s, k, args)
                For a As Integer = 0 To args.Count - 1
                    args(a) = RewriteCalls(args(a))
                Next
                sb.Append(Translate(name, args))
                i = close + 1
            End While
            Return sb.ToString()
        End Function

        ''' <summary>Reads the comma-separated arguments after the "(" at index open; returns the index of ")".</summary>
        Private Function ReadArgs(ByVal s As String, ByVal open As Integer, ByVal args As List(Of String)) As Integer
            Dim depth As Integer = 0
            Dim start As Integer = open + 1
            Dim i As Integer = open + 1
            While i < s.Length
                Dim e As Integer = SkipLiteral(s, i)
                If e = i Then
                    Select Case s(i)
                        Case "("c : depth += 1
                        Case ")"c
                            If depth = 0 Then
                                If s.Substring(start, i - start).Trim() <> "" Then args.Add(s.Substring(start, i - start))
                                Return i
                            End If
                            depth -= 1
                        Case ","c
                            If depth = 0 Then
                                args.Add(s.Substring(start, i - start))
                                start = i + 1
                            End If
                    End Select
                End If
                i = e + 1
            End While
            Throw New FormatException("Incorrect syntax near '('.")
        End Function

        Private Function Translate(ByVal name As String, ByVal args As List(Of String)) As String
            Select Case name
                Case "ISNULL"
                    Return "ifnull(" & String.Join(",", args) & ")"
                Case "GETDATE"
                    ' GETDATE gives local time as text to the second, while SQL Server returns a
                    ' datetime value that keeps milliseconds.
                    Return "strftime('%Y-%m-%d %H:%M:%S','now','localtime')"
                Case "SERVERPROPERTY"
                    ' Every SERVERPROPERTY call yields this one fixed text whatever property name
                    ' is passed, while SQL Server returns the value of the property asked for.
                    Return "'11.0.2100.60'"
                Case "F_CHGTANIKINGAKU"
                    Return "f_ChgTaniKingaku(" & String.Join(",", args) & ")"
                Case "CONVERT"
                    Return ConvertTo(args(0), args(1), If(args.Count > 2, args(2), "0"))
                Case Else  ' CAST(x AS type)
                    Dim m As Match = Regex.Match(args(0), "^(.*)\sAS\s+([A-Za-z]+.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                    Return ConvertTo(m.Groups(2).Value, m.Groups(1).Value, "0")
            End Select
        End Function

        Private Function ConvertTo(ByVal vstrType As String, ByVal vstrExpr As String, ByVal vstrStyle As String) As String
            Dim t As String = vstrType.Trim().ToUpperInvariant()
            ' The length in a type such as VARCHAR(10) is dropped, so the result is not cut to
            ' that length as SQL Server would cut it.
            If t.Contains("CHAR") Then Return "ms_format(" & vstrExpr & "," & vstrStyle & ")"
            If t.Contains("DATE") Then Return "ms_datetime(" & vstrExpr & ")"
            If t.Contains("INT") Then Return "CAST(" & vstrExpr & " AS INTEGER)"
            ' Precision and scale in DECIMAL(p,s) or NUMERIC(p,s) are dropped, so the value is not
            ' rounded to s places as SQL Server rounds it.
            Return "CAST(" & vstrExpr & " AS NUMERIC)"
        End Function

        Private ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", _
            "yyyy-MM-ddTHH:mm:ss", "yyyy/M/d", "yyyy/M/d H:mm:ss", "yyyyMMdd", "yyyyMMddHHmmss"}

        ''' <summary>Reads date text in the forms the program and SQLite write; Nothing when it is none.</summary>
        Public Function ParseDate(ByVal v As Object) As Date?
            If TypeOf v Is Date Then Return CDate(v)
            If Not TypeOf v Is String Then Return Nothing
            Dim s As String = CStr(v).Trim()
            Dim d As Date
            If Date.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            For Each c As String In New String() {"en-US", "ja-JP"}
                If Date.TryParse(s, CultureInfo.GetCultureInfo(c), DateTimeStyles.None, d) Then Return d
            Next
            Return Nothing
        End Function
    End Module

    ''' <summary>CONVERT(DATETIME, x): the stored form 'yyyy-MM-dd HH:mm:ss'.</summary>
    <SqliteFunction(Name:="ms_datetime", Arguments:=1, FuncType:=FunctionType.Scalar)> _
    Public Class MsDateTimeFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d As Date? = ParseDate(args(0))
            If d Is Nothing Then Return DBNull.Value
            Return d.Value.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function
    End Class

    ''' <summary>CONVERT(VARCHAR, x [, style]): styles 111 (yyyy/MM/dd), 112 (yyyyMMdd), 120.</summary>
    <SqliteFunction(Name:="ms_format", Arguments:=2, FuncType:=FunctionType.Scalar)> _
    Public Class MsFormatFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim v As Object = args(0)
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If TypeOf v Is Double Then Return CDbl(v).ToString("0.############", CultureInfo.InvariantCulture)
            If Not TypeOf v Is String Then Return Convert.ToString(v, CultureInfo.InvariantCulture)
            Dim style As Integer = CInt(args(1))
            ' Style 0 returns the text as it is, and every style but 111 and 112 gives the
            ' style-120 layout, while SQL Server turns a datetime with style 0 into the mon dd
            ' yyyy hh:miAM form and gives each other style its own layout.
            Dim d As Date? = If(style = 0, Nothing, ParseDate(v))
            If d Is Nothing Then Return v
            Select Case style
                Case 111 : Return d.Value.ToString("yyyy/MM/dd", CultureInfo.InvariantCulture)
                Case 112 : Return d.Value.ToString("yyyyMMdd", CultureInfo.InvariantCulture)
                Case Else : Return d.Value.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            End Select
        End Function
    End Class

    ''' <summary>The database's dbo.f_ChgTaniKingaku: an amount in yen shown in the unit code given
    ''' ("2" thousands … "6" hundred millions), truncated toward zero.</summary>
    <SqliteFunction(Name:="f_ChgTaniKingaku", Arguments:=2, FuncType:=FunctionType.Scalar)> _
    Public Class ChgTaniKingakuFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse IsDBNull(args(0)) Then Return DBNull.Value
            Dim amount As Decimal = Convert.ToDecimal(args(0), CultureInfo.InvariantCulture)
            Dim divisor As Decimal = 1
            Select Case Convert.ToString(args(1)).Trim()
                Case "2" : divisor = 1000D
                Case "3" : divisor = 10000D
                Case "4" : divisor = 1000000D
                Case "5" : divisor = 10000000D
                Case "6" : divisor = 100000000D
            End Select
            If divisor = 1 Then Return CDbl(amount)
            Return CDbl(Decimal.Truncate(amount / divisor))
        End Function
    End Class

End Namespace
