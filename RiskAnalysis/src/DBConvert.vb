''' <summary>
''' DBで使うデータタイプの整形をする関数クラス
''' </summary>
Public Class DBConvert
    ''' <summary>
    ''' DB初期値
    ''' </summary>
    ''' <remarks>DBの初期値は固定だが、他では基本DateTime.MinValueが使われるのため修正</remarks>
    Public Shared ReadOnly Property DefaultDate() As Date
        Get
            ' The string literal is converted to Date on return; NullstrToDefdate uses this date
            ' as the fill value for blank dates.
            Return "1900/01/01"
        End Get
    End Property
    ''' <summary>
    ''' NULLであった場合Spaceに変換する
    ''' </summary>
    ''' <param name="vstrValue">チェック対象の値</param>
    ''' <returns>チェック結果</returns>
    Public Shared Function NullStringToSpace(ByVal vstrValue As String) As String
        ' Nothing, empty and whitespace-only input all become a single space; other input is
        ' returned unchanged, so "ab " stays "ab ".
        Dim strSpace As New String(" "c, 1)

        If vstrValue Is Nothing Then
            NullStringToSpace = strSpace

        Else
            NullStringToSpace = vstrValue

            If NullStringToSpace.Trim() = "" Then
                NullStringToSpace = strSpace
            End If

        End If

    End Function
    ''' <summary>
    ''' NULLであった場合規定値に変換する
    ''' </summary>
    ''' <param name="vstrDate">チェック対象の日付</param>
    ''' <returns>チェック結果</returns>
    Public Shared Function NullstrToDefdate(ByVal vstrDate As String, _
                                            Optional ByVal vblnSlash As Boolean = True) As String
        ' Trim is called on vstrDate, so it must not be Nothing. Blank input becomes DefaultDate
        ' formatted as yyyy/MM/dd, or as yyyyMMdd when vblnSlash is False. Non-blank input is
        ' returned as is, untrimmed.
        If vstrDate.Trim() = "" Then
            If vblnSlash Then
                NullstrToDefdate = Format(DefaultDate, "yyyy/MM/dd")
            Else
                NullstrToDefdate = Format(DefaultDate, "yyyyMMdd")
            End If

        Else
            NullstrToDefdate = vstrDate

        End If

    End Function

    ''' <summary>
    ''' YYYYMMDDであった場合YYYY/MM/DDに変換する
    ''' </summary>
    Public Shared Function FormatDate(ByVal vstrDate As String) As String

        If vstrDate.Trim() = "" Then
            Return vstrDate
        End If

        ' The result depends on length. Eight characters "12345678" become "1234/56/78". Fourteen
        ' characters "12345678123456" become "1234/56/78 12:34:56". Ten characters or any other
        ' length are returned unchanged.
        Select Case vstrDate.Length
            Case 8
                Return vstrDate.Substring(0, 4) & "/" & vstrDate.Substring(4, 2) & "/" & vstrDate.Substring(6, 2)
            Case 10
                Return vstrDate
            Case 14
                Return vstrDate.Substring(0, 4) & "/" & vstrDate.Substring(4, 2) & "/" & vstrDate.Substring(6, 2) & " " & _
                       vstrDate.Substring(8, 2) & ":" & vstrDate.Substring(10, 2) & ":" & vstrDate.Substring(12, 2)
            Case Else
                Return vstrDate
        End Select

    End Function

    ''' <summary>
    ''' SQL文の文字列の整形
    ''' </summary>
    ''' <param name="vstrSQL">変更対象の文字列</param>
    ''' <returns>整形済みの文字列</returns>
    Public Shared Function SQL(ByVal vstrSQL As String) As String
        If vstrSQL = "" Then
            Return ""
        End If
        ' Doubles each single quote so the text can sit inside a quoted SQL literal: it's becomes
        ' it''s.
        Return vstrSQL.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Objectをstringに変換する
    ''' </summary>
    ''' <param name="vobjValue">変換対象のObject</param>
    ''' <returns>Stringに変換したデータ</returns>
    ''' <remarks>NULLを回避する</remarks>
    Public Shared Function ConvStr(ByVal vobjValue As Object) As String
        If IsDBNull(vobjValue) Then
            Return ""
        Else
            Return CStr(vobjValue)
        End If

    End Function

    ''' <summary>
    ''' DateTime型データをYYYYMMDDhhmmss形式にする
    ''' </summary>
    ''' <param name="vobjValue">変換対象の値</param>
    ''' <returns>整形後の文字列</returns>
    ''' <remarks>DateTime型で扱われる日時を、区切り文字を含まないYYYYMMDDhhmmss形式にする</remarks>
    Public Shared Function ConvDTStr1(ByVal vobjValue As Object) As String
        Dim strDateTime As String

        If IsDBNull(vobjValue) Then
            Return ""
        End If

        If TypeOf vobjValue Is Date Then
            ' A Date is formatted directly with the invariant culture, so a time of 14:05:09 ends
            ' in 140509.
            Return CDate(vobjValue).ToString("yyyyMMddHHmmss", System.Globalization.CultureInfo.InvariantCulture)
        End If

        strDateTime = CStr(vobjValue)
        ' Other values are read as text at fixed positions, taking characters 1-4, 6-7, 9-10,
        ' 12-13, 15-16 and 18-19. This skips the separators of a yyyy-MM-dd HH:mm:ss layout, and
        ' any string shorter than 19 characters throws.
        Return strDateTime.Substring(0, 4) + _
                strDateTime.Substring(5, 2) + _
                strDateTime.Substring(8, 2) + _
                strDateTime.Substring(11, 2) + _
                strDateTime.Substring(14, 2) + _
                strDateTime.Substring(17, 2)

    End Function

    ''' <summary>
    ''' DateTime型データの"-"をスラッシュ"/"に変換する
    ''' </summary>
    ''' <param name="vobjValue">スラッシュへの変換対象</param>
    ''' <returns>スラッシュに変換された文字列</returns>
    Public Shared Function ConvDTStr2(ByVal vobjValue As Object) As String
        Dim strDateTime As String

        If IsDBNull(vobjValue) Then
            Return ""
        End If

        strDateTime = CStr(vobjValue)
        ' Replaces every hyphen, so "1234-56-78" becomes "1234/56/78".
        Return strDateTime.Replace("-", "/")

    End Function

    ''' <summary>
    ''' データ型を数値に戻す
    ''' </summary>
    ''' <param name="vobjValue">数値に変換する値</param>
    ''' <returns>整形後の値</returns>
    Public Shared Function ConvInt(ByVal vobjValue As Object) As Integer
        If IsDBNull(vobjValue) Then
            Return 0
        Else
            ' DBNull maps to 0. CInt rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
            Return CInt(vobjValue)
        End If

    End Function

    ''' <summary>
    ''' データを小数に戻す
    ''' </summary>
    ''' <param name="vobjValue">数値に変換する値</param>
    ''' <returns>整形後の値</returns>
    Public Shared Function ConvDec(ByVal vobjValue As Object) As Decimal
        If IsDBNull(vobjValue) Then
            ' DBNull maps to 0; other values go through CDec.
            Return 0
        Else
            Return CDec(vobjValue)
        End If

    End Function

    ''' <summary>
    ''' SQL文の文字列の整形
    ''' </summary>
    ''' <param name="vobjValue">変更対象の文字列</param>
    ''' <returns>整形済みの文字列</returns>
    Public Shared Function SetSQLStr(ByVal vobjValue As Object) As String

        ' Builds an SQL literal. DBNull or blank text gives the keyword NULL; any other text is
        ' quoted with inner quotes doubled, so it's becomes 'it''s'.
        If IsDBNull(vobjValue) Then
            Return "NULL"
        End If

        If CStr(vobjValue).Trim().Equals(String.Empty) Then
            Return "NULL"
        Else
            Return "'" & DBConvert.SQL(CStr(vobjValue)) & "'"
        End If

    End Function

    ''' <summary>
    ''' Same steps as SetSQLStr, except that DBNull and blank text give the empty literal '' instead
    ''' of NULL.
    ''' </summary>
    Public Shared Function SetSQLStrNotNull(ByVal vobjValue As Object) As String

        If IsDBNull(vobjValue) Then
            Return "''"
        End If

        If CStr(vobjValue).Trim().Equals(String.Empty) Then
            Return "''"
        Else
            Return "'" & DBConvert.SQL(CStr(vobjValue)) & "'"
        End If

    End Function

    ''' <summary>
    ''' DB使用可能な数値フォーマットへの変換
    ''' </summary>
    ''' <param name="vobjValue">変換対象の値</param>
    ''' <returns>DB格納可能な整形後文字列</returns>
    ''' <remarks>データが空であればNull、そうでないなら値をそのまま文字列で返す</remarks>
    Public Shared Function SetSQLNum(ByVal vobjValue As Object) As String

        ' Non-blank text is inserted as written, without quotes, so it must already be numeric
        ' text; blank or DBNull gives NULL.
        If IsDBNull(vobjValue) Then
            Return "NULL"
        End If

        If CStr(vobjValue).Trim().Equals(String.Empty) Then
            Return "NULL"
        Else
            Return CStr(vobjValue)
        End If

    End Function

    ''' <summary>
    ''' DB使用可能な年月日形式への変換
    ''' </summary>
    ''' <param name="vobjValue">変換対象の値</param>
    ''' <returns>DB格納可能な整形後文字列</returns>
    ''' <remarks>データが空であればNull、そうでないならString型からDBで使える日付文字列に変換</remarks>
    Public Shared Function SetSQLYmd(ByVal vobjValue As Object) As String

        ' Wraps the quoted text in CONVERT(DATETIME, ...), so the server parses the date; blank or
        ' DBNull gives NULL.
        If IsDBNull(vobjValue) Then
            Return "NULL"
        End If

        If CStr(vobjValue).Trim().Equals(String.Empty) Then
            Return "NULL"
        Else
            Return "CONVERT(DATETIME, " & "'" & DBConvert.SQL(CStr(vobjValue)) & "')"
        End If

    End Function
End Class
