' Reads the simplified business-correction calculation rows from td_JigyohoshoKaniCal for one key:
' license number, analysis serial number and link/edit category code. One function returns the
' full column set as a typed table, and the other only reports whether any row matches. Each
' function opens its own DBAccess, connects, begins a transaction, builds the SQL text by
' appending fragments, and disposes the connection in Finally. Errors are shown through
' ShowExErrorMsg and then turned into a fallback return value instead of being rethrown.
Imports System.Text


Module basRptJigKani02
    '------------------------------------------------------------------------------------------------
    '   Module      : ｴｸｾﾙ帳票
    '   Name        : 事業補正簡易計算ワークシート
    '   Create      : 2013.11.08
    '------------------------------------------------------------------------------------------------

    ''' <summary>
    ''' 事業補正簡易計算の取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">キーLicenseNo</param>
    ''' <param name="vintBunsekiRenban">キーBunsekiRenban</param>
    ''' <param name="vstrRenkeiEditKbnCd">キーRenkeiEditKbnCd</param>
    ''' <returns>事業補正簡易計算データセット</returns>
    ''' <remarks></remarks>
    Public Function funcSelectJigyoKaniCal(ByVal vstrLicenseNo As String _
                                         , ByVal vintBunsekiRenban As Integer _
                                         , ByVal vstrRenkeiEditKbnCd As String) As dstRptJigKani02.TDJIGYOHOSHOKANICALDataTable

        ' Every fragment starts with spaces so that appended pieces never run together into one
        ' SQL token.
        Dim strSQL As New StringBuilder
        ' The typed table is handed to DbSelect, and the table that call returns becomes the
        ' function's result.
        Dim dtb As New dstRptJigKani02.TDJIGYOHOSHOKANICALDataTable
        Dim db As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' This one unit code is the second argument of every f_ChgTaniKingaku call below, so
        ' changing it here changes every converted amount column at once.
        Dim strUnitCd As String = "2"       '単位項目コード(固定)

        Try
            db.DbConnect()
            ' The transaction is begun before the query on the same DBAccess instance that Finally
            ' disposes.
            db.DbBeginTrans()

            'SELECT
            strSQL.Append(" SELECT ")
            ' The ISNULL defaults keep every selected column non-null: text keys become '' and
            ' numeric columns become 0, so the typed table always receives a value.
            strSQL.Append("        ISNULL(LicenseNo, '')                AS LicenseNo ")
            strSQL.Append("      , ISNULL(BunsekiRenban, 0)             AS BunsekiRenban ")
            strSQL.Append("      , ISNULL(RenkeiEditKbnCd, '')          AS RenkeiEditKbnCd  ")
            ' ISNULL runs before the conversion, so f_ChgTaniKingaku always gets a number. For
            ' example, a NULL KariireKin_Ka is passed in as 0 with unit code "2".
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(KariireKin_Ka, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS KariireKin_Ka ")
            ' Rates, ratios, year counts and selection columns such as this one are returned as
            ' stored; only the monetary columns pass through f_ChgTaniKingaku.
            strSQL.Append("      , ISNULL(HoujinKoryo_Ka, 0)            AS HoujinKoryo_Ka ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(HitsuyoTaisakuShikin_Ka, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS HitsuyoTaisakuShikin_Ka ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(UriageDaka_U, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS UriageDaka_U ")
            strSQL.Append("      , ISNULL(ArariekiRitu_U, 0)            AS ArariekiRitu_U ")
            strSQL.Append("      , ISNULL(GerakuWariai_U, 0)            AS GerakuWariai_U ")
            strSQL.Append("      , ISNULL(HitsuyoNensu_U, 0)            AS HitsuyoNensu_U ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(HitsuyoTaisakuShikin_U, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS HitsuyoTaisakuShikin_U ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(JishaKabuKakaku_Ji, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS JishaKabuKakaku_Ji ")
            strSQL.Append("      , ISNULL(JishaKabuHoshiki_Ji, 0)       AS JishaKabuHoshiki_Ji ")
            strSQL.Append("      , ISNULL(HoujinKoryo_Ji, 0)            AS HoujinKoryo_Ji ")
            strSQL.Append("      , ISNULL(MotiKabuHiritu_Ji, 0)         AS MotiKabuHiritu_Ji ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(HitsuyoTaisakuShikin_Ji, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS HitsuyoTaisakuShikin_Ji ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(LastHoshuTsukigaku_So, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS LastHoshuTsukigaku_So ")
            strSQL.Append("      , ISNULL(YakuinZaininNensu_So, 0)      AS YakuinZaininNensu_So ")
            strSQL.Append("      , ISNULL(KousekiRate_So, 0)            AS KousekiRate_So ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(HitsuyoTaisakuShikin_So, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS HitsuyoTaisakuShikin_So ")
            ' The selection flags Shibo1Sel_So and Shibo2Sel_So are not converted, while the
            ' amounts paired with them are.
            strSQL.Append("      , ISNULL(Shibo1Sel_So, 0)              AS Shibo1Sel_So ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(LastHoshuTsukigaku_Shibo1_So, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS LastHoshuTsukigaku_Shibo1_So ")
            strSQL.Append("      , ISNULL(Shibo2Sel_So, 0)              AS Shibo2Sel_So ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(LastHoshuTsukigaku_Shibo2_So, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS LastHoshuTsukigaku_Shibo2_So ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(HitsuyoTaisakuShikin_Shibo_So, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS HitsuyoTaisakuShikin_Shibo_So ")
            ' The total column is converted with the same unit code as the individual amounts.
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(HitsuyoTaisakuShikin_Goukei, 0), ")
            strSQL.Append(DBConvert.SetSQLStr(strUnitCd)).Append(")    AS HitsuyoTaisakuShikin_Goukei ")

            'FROM 
            strSQL.Append("   FROM td_JigyohoshoKaniCal ")

            'WHRER
            strSQL.Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))          'ライセンス№
            ' The integer key goes through SetSQLNum, while the two string keys use SetSQLStr.
            strSQL.Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))      '分析連番
            strSQL.Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))    '連携・編集区分コード

            dtb = db.DbSelect(strSQL.ToString(), dtb)

            Return dtb

        Catch ex As Exception
            ' After any exception the user is shown the error and Nothing is returned, so callers
            ' must check for Nothing before reading rows.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            ' DbDispose runs on both the success and the exception path, after the return value
            ' has been chosen.
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 事業補正概況件数の取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">キーLicenseNo</param>
    ''' <param name="vintBunsekiRenban">キーBunsekiRenban</param>
    ''' <param name="vstrRenkeiEditKbnCd">キーRenkeiEditKbnCd</param>
    ''' <returns>データ有無</returns>
    ''' <remarks></remarks>
    Public Function funcSelectCntJigKaniCal(ByVal vstrLicenseNo As String _
                                         , ByVal vintBunsekiRenban As Integer _
                                         , ByVal vstrRenkeiEditKbnCd As String) As Boolean

        Dim strSQL As New StringBuilder
        Dim db As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dtb As DataTable

        Try
            db.DbConnect()
            db.DbBeginTrans()

            'SELECT
            strSQL.Append(" SELECT ")
            ' Only LicenseNo is selected, because the caller needs to know only whether a row
            ' exists, not its contents.
            strSQL.Append("        LicenseNo ")

            'FROM 
            strSQL.Append("   FROM td_JigyohoshoKaniCal ")

            'WHRER
            strSQL.Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))          'ライセンス№
            strSQL.Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))      '分析連番
            strSQL.Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))    '連携・編集区分コード

            ' The result is judged by the number of rows in the returned DataTable, not by any
            ' count value inside it.
            dtb = db.DbSelectCount(strSQL.ToString())

            ' Zero rows yields False, and one or more yields True. A key that matches two rows
            ' still yields True.
            If dtb.Rows.Count <= 0 Then
                Return False
            End If

            Return True

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            ' An exception also yields False, so the caller cannot tell a failed query from a key
            ' with no data.
            Return False
        Finally
            ' The connection is disposed whichever Return was taken.
            db.DbDispose()
        End Try

    End Function

End Module
