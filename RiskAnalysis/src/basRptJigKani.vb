' Reads the stored results of a simplified business-guarantee analysis, and the per-officer
' guarantee amounts behind it, for one license number, analysis serial and link-edit category.
' Each function creates its own DBAccess with the short timeout, connects, begins a transaction,
' builds SQL text in a StringBuilder, runs it and releases the connection in Finally. The
' functions share no state and can be called in any order. funcSelectCntJigKani only reports
' whether a matching td_JigyohoshoKani row exists, while the other two return typed tables from
' dstRptJigKani. Every exception is shown through ShowExErrorMsg and then turned into Nothing or
' False.
Option Explicit On

Imports Common
Imports System.Text


''' <summary>
''' Friend keeps these helpers visible only inside this assembly.
''' </summary>
Friend Module basRptJigKani

    ''' <summary>
    ''' 事業保証書簡易データテーブル取得(td_JigyohoshoKani)
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスキー</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携データ区分</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function funcSelectJigyoKani(ByVal vstrLicenseNo As String, _
                                        ByVal vintBunsekiRenban As Integer, _
                                        ByVal vstrRenkeiEditKbnCd As String) As dstRptJigKani.TDJIGYOHOSHOKANIDataTable

        Dim strSQL As New System.Text.StringBuilder
        Dim objJigyoKaniDt As New dstRptJigKani.TDJIGYOHOSHOKANIDataTable
        ' The connection belongs to this call alone, and the Finally block disposes it on every
        ' path, including the Return inside Try and the one inside Catch.
        Dim cnDBAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' Every amount column wrapped in dbo.f_ChgTaniKingaku gets this same value as its second
        ' argument, so changing it changes all of those columns at once.
        Dim strUnitCd As String = "2"

        Try
            '------ オープン処理 ------
            Call cnDBAccess.DbConnect()

            'トランザクション開始
            Call cnDBAccess.DbBeginTrans()

            With strSQL

                .Append(" SELECT ")
                ' The ISNULL defaults keep DBNull out of the typed table: text becomes '' and
                ' numbers become 0, so the caller cannot tell a stored NULL from a stored zero or
                ' empty code.
                .Append("        ISNULL(LicenseNo, '')               AS LicenseNo ")
                .Append("      , ISNULL(BunsekiRenban, 0)            AS BunsekiRenban ")
                .Append("      , ISNULL(RenkeiEditKbnCd, '')         AS RenkeiEditKbnCd  ")
                .Append("      , ISNULL(ShiyouNensuCd, '')           AS ShiyouNensuCd  ")
                .Append("      , ISNULL(ShiyouchiCd, '')             AS ShiyouchiCd  ")
                ' The four SentakuShiki values are returned as stored, with no unit conversion.
                .Append("      , ISNULL(SentakuShiki1, 0)            AS SentakuShiki1  ")
                .Append("      , ISNULL(SentakuShiki2, 0)            AS SentakuShiki2  ")
                .Append("      , ISNULL(SentakuShiki3, 0)            AS SentakuShiki3  ")
                .Append("      , ISNULL(SentakuShiki4, 0)            AS SentakuShiki4  ")
                ' ISNULL sits inside the function call, so f_ChgTaniKingaku receives 0 rather than
                ' NULL for a missing amount.
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal1RyudoFusai, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal1RyudoFusai ")
                ' HoujinKoryoGaku columns, like Cal2HitsuyoTsukisu below, skip f_ChgTaniKingaku; a
                ' new column must be placed in the converted or the unconverted group
                ' deliberately.
                .Append("      , ISNULL(Cal1HoujinKoryoGaku, 0)      AS Cal1HoujinKoryoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal1JugyoinKyuyoSoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal1JugyoinKyuyoSoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal1HitsuyoHoshoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal1HitsuyoHoshoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal2FusaiSoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal2FusaiSoGaku ")
                .Append("      , ISNULL(Cal2HoujinKoryoGaku, 0)      AS Cal2HoujinKoryoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal2UriageDaka, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal2UriageDaka ")
                .Append("      , ISNULL(Cal2HitsuyoTsukisu, 0)       AS Cal2HitsuyoTsukisu ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal2HitsuyoHoshoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal2HitsuyoHoshoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal3RyudoFusai, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal3RyudoFusai ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal3KoteiFusai, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal3KoteiFusai ")
                .Append("      , ISNULL(Cal3HoujinKoryoGaku, 0)      AS Cal3HoujinKoryoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal3JugyoinKyuyoSoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal3JugyoinKyuyoSoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal3HitsuyoHoshoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal3HitsuyoHoshoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal4FusaiSoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal4FusaiSoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal4RyudoShisan, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal4RyudoShisan ")
                .Append("      , ISNULL(Cal4HoujinKoryoGaku, 0)      AS Cal4HoujinKoryoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Cal4HitsuyoHoshoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS Cal4HitsuyoHoshoGaku ")
                ' The three summary amounts (Saiko, Heikin, Saitei) go through the same conversion
                ' as the per-calculation amounts.
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(SaikoHoshoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS SaikoHoshoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(HeikinHoshoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS HeikinHoshoGaku ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(SaiteiHoshoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(")   AS SaiteiHoshoGaku ")
                .Append("   FROM td_JigyohoshoKani ")
                ' The three key values are passed through DBConvert.SetSQLStr or SetSQLNum and
                ' concatenated into the SQL text; no command parameters are used.
                .Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
                .Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
                .Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            End With

            'データテーブルに結果格納
            objJigyoKaniDt = CType(cnDBAccess.DbSelect(strSQL.ToString, objJigyoKaniDt), dstRptJigKani.TDJIGYOHOSHOKANIDataTable)

            ' Inside this function Nothing comes only from the Catch branch, so a Nothing result
            ' means an error message has already been shown.
            Return objJigyoKaniDt

        Catch ex As Exception
            '例外が発生した時の処理
            ShowExErrorMsg(ex)
            ' Callers must test for Nothing before reading rows, because no empty table is
            ' returned on failure.
            Return Nothing

        Finally
            '------ クローズ処理 ------
            Call cnDBAccess.DbDispose()

        End Try

    End Function

    ''' <summary>
    ''' 事業保証書簡易件数取得(td_JigyohoshoKani)
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスキー</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携データ区分</param>
    ''' <returns>件数</returns>
    ''' <remarks></remarks>
    Public Function funcSelectCntJigKani(ByVal vstrLicenseNo As String, _
                                         ByVal vintBunsekiRenban As Integer, _
                                         ByVal vstrRenkeiEditKbnCd As String) As Boolean

        Dim strSQL As New StringBuilder
        ' Holds whatever DbSelectCount returns, and only its row count is read.
        Dim dtTarget As DataTable
        Dim cnDBAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            '------ オープン処理 ------
            Call cnDBAccess.DbConnect()

            'トランザクション開始
            Call cnDBAccess.DbBeginTrans()

            '--------------------------
            ' 事業保証書簡易データ件数取得
            '--------------------------

            With strSQL

                ' Only LicenseNo is selected because the result is used just to test whether a
                ' matching row exists.
                .Append(" SELECT ")
                .Append("        LicenseNo ")
                .Append("   FROM td_JigyohoshoKani ")
                .Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
                .Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
                .Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            End With

            '件数取得
            dtTarget = cnDBAccess.DbSelectCount(strSQL.ToString)

            ' For example, two matching rows give Count 2 and True, while no matching rows give 0
            ' and False.
            If (dtTarget.Rows.Count <= 0) Then
                Return False
            End If

            Return True


        Catch ex As Exception
            '例外が発生した時の処理
            ShowExErrorMsg(ex)
            ' A failed query also yields False, so a caller sees "no data" and "error" the same
            ' way except for the message already shown.
            Return False

        Finally
            '------ クローズ処理 ------
            Call cnDBAccess.DbDispose()
        End Try
    End Function

    ''' <summary>
    ''' 役員保証書明細”簡易”データテーブル取得(td_YakuinHoshoMeiKani)
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスキー</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携データ区分</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function funcSelectYakuinMeiKani(ByVal vstrLicenseNo As String, _
                                            ByVal vintBunsekiRenban As Integer, _
                                            ByVal vstrRenkeiEditKbnCd As String) As dstRptJigKani.TDYAKUINHOSHOMEIBKJKDataTable

        Dim strSQL As New System.Text.StringBuilder
        Dim objYakuinMeiKaniDt As New dstRptJigKani.TDYAKUINHOSHOMEIBKJKDataTable
        Dim cnDBAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' The same unit argument is passed to f_ChgTaniKingaku for Kingaku, the only converted
        ' column in this query.
        Dim strUnitCd As String = "2"

        Try
            '------ オープン処理 ------
            Call cnDBAccess.DbConnect()

            'トランザクション開始
            Call cnDBAccess.DbBeginTrans()

            With strSQL

                ' Returns one row per officer in td_RenkeiYakuin that has a header flagged for
                ' printing. The columns are renamed to No, Name, Sex, Age, Position, FutanWari and
                ' Kingaku.
                .Append(" SELECT ")
                .Append("        ISNULL(YAK.YakuinRenBan, 0)      AS No  ")
                .Append("      , ISNULL(YAK.YakuinNml, '')        AS Name  ")
                .Append("      , ISNULL(SEI.ObjNmsl, '')          AS Sex  ")
                .Append("      , ISNULL(YAK.Nenrei, 0)            AS Age  ")
                .Append("      , ISNULL(YAK.YakuSyokuNml, '')     AS Position  ")
                .Append("      , ISNULL(Hed.KeieiFutanWariai, 0)  AS FutanWari  ")
                .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Mei.HitsuyoHoshoGaku, 0), ")
                .Append(DBConvert.SetSQLStr(strUnitCd)).Append(") AS Kingaku ")
                .Append("   FROM td_RenkeiYakuin Yak ")
                ' The INNER JOIN with SentakuPrint = 1 drops any officer whose header is not
                ' flagged for selective printing, or who has no header for these three keys.
                .Append("   INNER JOIN td_YakuinHoshoHed Hed ")
                .Append("           ON Hed.YakuinRenBan = Yak.YakuinRenBan ")
                .Append("          AND Hed.SentakuPrint = 1 ")  '選択印刷フラグ＝１
                ' The key filters go in the ON clause so that only the header for this analysis
                ' joins; without them, headers from other analyses with the same YakuinRenBan
                ' would also match.
                .Append("          AND Hed.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
                .Append("          AND Hed.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
                .Append("          AND Hed.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
                ' The LEFT OUTER JOIN keeps officers with no detail row, and ISNULL then makes
                ' their Kingaku the converted value of 0.
                .Append("   LEFT OUTER JOIN td_YakuinHoshoMeiKani Mei ")
                .Append("           ON Mei.YakuinRenBan = Yak.YakuinRenBan ")
                .Append("          AND Mei.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
                .Append("          AND Mei.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
                .Append("          AND Mei.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
                ' The gender master is optional; an officer whose SeibetuCd has no match gets ''
                ' as Sex.
                .Append("   LEFT OUTER JOIN tm_SeiBetuKbn SEI ")
                .Append("          ON SEI.ObjCd = YAK.SeibetuCd  ")
                ' The WHERE clause restricts the driving td_RenkeiYakuin rows to the same three
                ' keys that are repeated in each join.
                .Append("  WHERE Yak.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
                .Append("    AND Yak.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
                .Append("    AND Yak.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            End With

            'データテーブルに結果格納
            objYakuinMeiKaniDt = CType(cnDBAccess.DbSelect(strSQL.ToString, objYakuinMeiKaniDt), dstRptJigKani.TDYAKUINHOSHOMEIBKJKDataTable)

            ' The cast assumes DbSelect hands back the typed table it was given, filled with the
            ' selected columns.
            Return objYakuinMeiKaniDt

        Catch ex As Exception
            '例外が発生した時の処理
            ShowExErrorMsg(ex)
            ' As in funcSelectJigyoKani, Nothing here follows an error that ShowExErrorMsg has
            ' already displayed.
            Return Nothing

        Finally
            '------ クローズ処理 ------
            Call cnDBAccess.DbDispose()

        End Try

    End Function


End Module
