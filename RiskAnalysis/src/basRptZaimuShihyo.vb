' Reads the data behind a financial indicator report from the database, keyed by license number,
' analysis serial number and link edit category code. It offers an existence check against the
' header table, a query for the lower detail section, and a query for the upper section that joins
' header, detail and master tables. Each function follows the same order: create its own DBAccess,
' connect, begin a transaction, build SQL with values formatted by DBConvert, run it, and dispose
' in Finally. Failures are shown with ShowExErrorMsg and reported to the caller as False or
' Nothing rather than rethrown.
Option Explicit On

Imports System.Text

''' <summary>
''' Holds no module-level state, so the functions share no connection or transaction and can be
''' called in any order.
''' </summary>
Module basRptZaimuShihyo

    ''' <summary>
    ''' 財務指標票の存在チェック
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス番号</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携修正区分コード</param>
    ''' <returns>対象データの有無[True:成功 False:失敗]</returns>
    Public Function funcSelectCntZaimuShihyo(ByVal vstrLicenseNo As String _
                                           , ByVal vintBunsekiRenban As Integer _
                                           , ByVal vstrRenkeiEditKbnCd As String) As Boolean

        ' Each call owns this DBAccess instance, and it is released in the Finally block on every
        ' exit path.
        Dim cmdDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dt As DataTable

        ' The connect, begin-transaction and query steps all sit inside Try, so a connection
        ' failure is also caught and reported as False.
        Dim strSQL As New System.Text.StringBuilder
        Try

            'DB接続
            cmdDB.DbConnect()
            'トラン開始
            cmdDB.DbBeginTrans()

            '存在チェックSQL
            strSQL.Append(" SELECT ")
            ' Only one column is selected because the result is used just to count rows, not to
            ' read values.
            strSQL.Append("        LicenseNo ")
            strSQL.Append("   FROM td_ZaimuShihyoHed ")
            ' The three key values are formatted by DBConvert (SetSQLStr for text, SetSQLNum for
            ' the integer) before being concatenated into the statement.
            strSQL.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            'SQL (レコード数取得)
            dt = cmdDB.DbSelectCount(strSQL.ToString())

            '未取得時、対象データ無し
            If dt.Rows.Count <= 0 Then
                ' Returning inside Try still runs the Finally block, so the connection is disposed
                ' before the caller sees False.
                Return False
            End If

        Catch ex As Exception
            ' Any exception is shown to the user and then mapped to False, so the caller cannot
            ' tell a database error apart from a missing header.
            Call ShowExErrorMsg(ex)
            Return False
        Finally
            cmdDB.DbDispose()
        End Try

        ' Reached only when the count query returned at least one row and no exception occurred.
        Return True

    End Function

    ''' <summary>
    ''' 財務指標明細（下段）の取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス番号</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携修正区分コード</param>
    ''' <returns>dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBDataTable型</returns>
    Public Function funcSelectZaimuShihyoMeiSub(ByVal vstrLicenseNo As String _
                                              , ByVal vintBunsekiRenban As Integer _
                                              , ByVal vstrRenkeiEditKbnCd As String) As dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBDataTable

        Dim cmdDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' The empty typed table is passed to DbSelect so the result arrives with the report
        ' dataset's schema; the returned table then replaces this reference.
        Dim dt As New dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBDataTable
        Dim strSQL As New System.Text.StringBuilder
        Try

            'DB接続
            cmdDB.DbConnect()
            'トラン開始
            cmdDB.DbBeginTrans()

            strSQL.Append(" SELECT ")
            ' Key-like columns are wrapped in ISNULL so blank text or 0 reaches the report, while
            ' the calculated and standard-value columns are left unwrapped and can come back as
            ' NULL.
            strSQL.Append("        ISNULL(ZaimuShihyoKbn, '') AS ZaimuShihyoKbn  ")
            strSQL.Append("      , ISNULL(KiSuu_5, 0)         AS KiSuu_5  ")
            ' For indicator kinds '1' and '11' the stored value is passed to dbo.f_ChgTaniKingaku
            ' with argument '2' and then divided by 1000; for example a function result of
            ' 5,000,000 yields 5000. Every other kind, and a NULL kind, falls to ELSE and returns
            ' the stored value unchanged.
            strSQL.Append("      , CASE ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_5, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_5, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE Sanshutsuchi_5 ")
            strSQL.Append("        END as Sanshutsuchi_5 ")
            strSQL.Append("      , GyoushubetsuHyoujunchi_5   AS GyoushubetsuHyoujunchi_5  ")
            ' The same CASE pattern repeats for each period suffix from 5 down to 1, so a change
            ' to the conversion rule must be made in all five blocks.
            strSQL.Append("      , ISNULL(KiSuu_4, 0)         AS KiSuu_4  ")
            strSQL.Append("      , CASE ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_4, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_4, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE Sanshutsuchi_4 ")
            strSQL.Append("        END as Sanshutsuchi_4 ")
            strSQL.Append("      , GyoushubetsuHyoujunchi_4   AS GyoushubetsuHyoujunchi_4  ")
            strSQL.Append("      , ISNULL(KiSuu_3, 0)         AS KiSuu_3  ")
            strSQL.Append("      , CASE ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_3, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_3, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE Sanshutsuchi_3 ")
            strSQL.Append("        END as Sanshutsuchi_3 ")
            strSQL.Append("      , GyoushubetsuHyoujunchi_3   AS GyoushubetsuHyoujunchi_3  ")
            strSQL.Append("      , ISNULL(KiSuu_2, 0)         AS KiSuu_2  ")
            strSQL.Append("      , CASE ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_2, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_2, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE Sanshutsuchi_2 ")
            strSQL.Append("        END as Sanshutsuchi_2 ")
            strSQL.Append("      , GyoushubetsuHyoujunchi_2   AS GyoushubetsuHyoujunchi_2  ")
            strSQL.Append("      , ISNULL(KiSuu_1, 0)         AS KiSuu_1  ")
            strSQL.Append("      , CASE ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_1, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_1, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE Sanshutsuchi_1 ")
            strSQL.Append("        END as Sanshutsuchi_1 ")
            strSQL.Append("      , GyoushubetsuHyoujunchi_1   AS GyoushubetsuHyoujunchi_1  ")
            ' Reads detail rows only, so no rows are returned when the key has no detail records.
            strSQL.Append("   FROM td_ZaimuShihyoMei ")
            ' Uses the same three-part key as the existence check; there is no ORDER BY, so row
            ' order is whatever the database returns.
            strSQL.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            'SQL (データ取得)
            dt = cmdDB.DbSelect(strSQL.ToString(), dt)

        Catch ex As Exception
            ' Returns Nothing on failure instead of an empty table, so callers must test for
            ' Nothing before reading rows.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            cmdDB.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' 財務指標明細（上段）の取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス番号</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携修正区分コード</param>
    ''' <returns>dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable型</returns>
    Public Function funcSelectZaimuShihyoMei(ByVal vstrLicenseNo As String _
                                           , ByVal vintBunsekiRenban As Integer _
                                           , ByVal vstrRenkeiEditKbnCd As String) As dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable

        Dim cmdDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' Typed table for the upper section, filled in the same way as the lower-section query.
        Dim dt As New dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable
        Dim strSQL As New System.Text.StringBuilder
        Try

            'DB接続
            cmdDB.DbConnect()
            'トラン開始
            cmdDB.DbBeginTrans()

            strSQL.Append(" SELECT ")
            ' Header columns come from ZSH, and detail columns come through a LEFT JOIN, so a
            ' header with no details still yields one row whose detail text fields become '' and
            ' numbers become 0.
            strSQL.Append("        ISNULL(ZSH.LicenseNo, '')                 AS LicenseNo ")
            strSQL.Append("      , ISNULL(ZSH.BunsekiRenban, 0)              AS BunsekiRenban ")
            strSQL.Append("      , ISNULL(ZSH.RenkeiEditKbnCd, '')           AS RenkeiEditKbnCd  ")
            strSQL.Append("      , ISNULL(ZSM.ZaimuShihyoKbn, '')            AS ZaimuShihyoKbn  ")
            ' Each part of the name is wrapped in ISNULL separately so that a missing group name
            ' or item name does not turn the whole concatenation into NULL.
            strSQL.Append("      , ISNULL(ZSK.ObjGrpNm, '') + ISNULL(ZSK.ObjNml, '') AS ZaimuShihyouNml  ")
            strSQL.Append("      , ISNULL(ZSM.Keisanchi1Nml, '')             AS Keisanchi1Nml  ")
            strSQL.Append("      , ISNULL(ZSM.Keisanchi2Nml, '')             AS Keisanchi2Nml  ")
            strSQL.Append("      , ISNULL(ZSM.Keisanchi3Nml, '')             AS Keisanchi3Nml  ")
            strSQL.Append("      , ISNULL(ZSM.SanshutsuchiNml, '')           AS SanshutsuchiNml  ")
            strSQL.Append("      , ISNULL(ZSM.GyoushubetsuHyoujunchiNml, '') AS GyoushubetsuHyoujunchiNml  ")
            strSQL.Append("      , ISNULL(ZSM.KiSuu_5, 0)                    AS KiSuu_5  ")
            ' Same unit conversion as the lower section: kinds '1' and '11' go through
            ' dbo.f_ChgTaniKingaku with '2' and divide by 1000; other kinds pass through
            ' unchanged.
            strSQL.Append("      , CASE ZSM.ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_5, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_5, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE ZSM.Sanshutsuchi_5 ")
            strSQL.Append("        END as Sanshutsuchi_5 ")
            strSQL.Append("      , ZSM.GyoushubetsuHyoujunchi_5              AS GyoushubetsuHyoujunchi_5  ")
            strSQL.Append("      , ISNULL(ZSM.KiSuu_4, 0)                    AS KiSuu_4  ")
            strSQL.Append("      , CASE ZSM.ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_4, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_4, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE ZSM.Sanshutsuchi_4 ")
            strSQL.Append("        END as Sanshutsuchi_4 ")
            strSQL.Append("      , ZSM.GyoushubetsuHyoujunchi_4              AS GyoushubetsuHyoujunchi_4  ")
            strSQL.Append("      , ISNULL(ZSM.KiSuu_3, 0)                    AS KiSuu_3  ")
            strSQL.Append("      , CASE ZSM.ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_3, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_3, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE ZSM.Sanshutsuchi_3 ")
            strSQL.Append("        END as Sanshutsuchi_3 ")
            strSQL.Append("      , ZSM.GyoushubetsuHyoujunchi_3              AS GyoushubetsuHyoujunchi_3  ")
            strSQL.Append("      , ISNULL(ZSM.KiSuu_2, 0)                    AS KiSuu_2  ")
            strSQL.Append("      , CASE ZSM.ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_2, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_2, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE ZSM.Sanshutsuchi_2 ")
            strSQL.Append("        END as Sanshutsuchi_2 ")
            strSQL.Append("      , ZSM.GyoushubetsuHyoujunchi_2              AS GyoushubetsuHyoujunchi_2  ")
            strSQL.Append("      , ISNULL(ZSM.KiSuu_1, 0)                    AS KiSuu_1  ")
            strSQL.Append("      , CASE ZSM.ZaimuShihyoKbn ")
            strSQL.Append("        WHEN '1'  THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_1, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        WHEN '11' THEN dbo.f_ChgTaniKingaku(ZSM.Sanshutsuchi_1, " & DBConvert.SetSQLStr("2") & ") / 1000 ")
            strSQL.Append("        ELSE ZSM.Sanshutsuchi_1 ")
            strSQL.Append("        END as Sanshutsuchi_1 ")
            strSQL.Append("      , ZSM.GyoushubetsuHyoujunchi_1              AS GyoushubetsuHyoujunchi_1  ")
            ' Industry and mid-category codes are taken from the header, and their display names
            ' are resolved from the master tables joined below.
            strSQL.Append("      , ISNULL(ZSH.JugyoinChuBunruiKbn, '')       AS JugyoinChuBunruiKbn ")
            strSQL.Append("      , ISNULL(ZSH.GyoushuCd, '')                 AS GyoushuCd ")
            strSQL.Append("      , ISNULL(GS.ObjNml, '')                     AS GyoushuNm ")
            strSQL.Append("      , ISNULL(ZSH.ChuBunruiCd, '')               AS ChuBunruiCd ")
            strSQL.Append("      , ISNULL(CB.ObjNml, '')                     AS ChuBunruiNm ")
            strSQL.Append("   FROM td_ZaimuShihyoHed ZSH ")
            strSQL.Append("        LEFT JOIN td_ZaimuShihyoMei ZSM ")
            strSQL.Append("               ON ZSM.LicenseNo       = ZSH.LicenseNo ")
            strSQL.Append("              AND ZSM.BunsekiRenban   = ZSH.BunsekiRenban ")
            strSQL.Append("              AND ZSM.RenkeiEditKbnCd = ZSH.RenkeiEditKbnCd ")
            ' The industry master is matched on code alone; a missing master row leaves GyoushuNm
            ' as ''.
            strSQL.Append("        LEFT JOIN tm_Gyoushu GS ")
            strSQL.Append("               ON GS.ObjCd     = ZSH.GyoushuCd ")
            ' Mid-category codes are matched together with the industry code, so the same
            ' mid-category code under another industry is not picked up.
            strSQL.Append("        LEFT JOIN tm_ChuBunrui CB ")
            strSQL.Append("               ON CB.GyoushuCd = ZSH.GyoushuCd ")
            strSQL.Append("              AND CB.ObjCd     = ZSH.ChuBunruiCd ")
            ' The indicator kind master is joined through the detail row, so it contributes
            ' nothing when the header has no details.
            strSQL.Append("        LEFT JOIN tm_ZaimuShihyoKbn ZSK ")
            strSQL.Append("               ON ZSK.ObjCd = ZSM.ZaimuShihyoKbn ")
            ' Filtering is on the header alias, which is what keeps header-only keys in the result
            ' despite the LEFT JOIN.
            strSQL.Append("  WHERE ZSH.LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND ZSH.BunsekiRenban   = " & DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("    AND ZSH.RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            strSQL.Append("  ORDER BY ")
            ' Sorting on the numeric cast puts kind '11' after '2' instead of between '1' and '2'
            ' as a text sort would, and a NULL kind from a header-only row becomes 0 and sorts
            ' first.
            strSQL.Append("        CAST(ISNULL(ZSM.ZaimuShihyoKbn, '0') AS NUMERIC) ")

            'SQL (データ取得)
            dt = cmdDB.DbSelect(strSQL.ToString(), dt)

        Catch ex As Exception
            ' Errors are shown to the user and reported as Nothing, matching the lower-section
            ' query.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            cmdDB.DbDispose()
        End Try

        ' Returned after Finally has disposed the DBAccess instance; the table itself holds the
        ' already-read rows.
        Return dt

    End Function

End Module
