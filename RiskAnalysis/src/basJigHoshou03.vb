''' <summary>
''' Reads and rewrites the 事業保証計算方法 data held in a header table and a detail table, and loads the
''' code lists the screen needs. The update entry point opens one connection and transaction, runs
''' the header writer and the detail writer twice each, first with the data as loaded and then with
''' the edited data, and then updates the analysis state and change date; any failure rolls all of
''' it back. The read functions each open their own short-lived connection, replace database nulls
''' with empty strings or zero, and return Nothing after showing the error if the query fails.
''' </summary>
Module basJigHoshou03

    ''' <summary>
    ''' 事業保証計算方法の更新を行う
    ''' </summary>
    ''' <param name="vdtRkJigBkJkHedOrg">DBロード時の帳票用データヘッダ</param>
    ''' <param name="vdtRkJigBkJkMeiOrg">DBロード時の帳票用データ明細</param>
    ''' <param name="vdtRkJigBkJkHed">更新時の帳票用データヘッダ</param>
    ''' <param name="vdtRkJigBkJkMei">更新時の帳票用データ明細</param>
    ''' <param name="vstrLicenseNo">ライセンスNO</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrFunctionID">機能ID</param>
    ''' <returns>正常終了OR異常終了</returns>
    ''' <remarks></remarks>
    Public Function funcUpdateJigyohoshoBkJk( _
                                      ByVal vdtRkJigBkJkHedOrg As dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable _
                                    , ByVal vdtRkJigBkJkMeiOrg As dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable _
                                    , ByVal vdtRkJigBkJkHed As dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable _
                                    , ByVal vdtRkJigBkJkMei As dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable _
                                    , ByVal vstrLicenseNo As String _
                                    , ByVal vdecBunsekiRenban As Decimal _
                                    , ByVal vstrFunctionID As String _
                                    ) As Boolean
        ' This one DBAccess instance carries the connection and transaction through every helper
        ' below, so all writes commit or roll back together; the Finally block disposes it on
        ' every exit, including the early returns.
        Dim dbAcs As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' The header writer runs with the loaded table, then with the edited table; each run
        ' deletes the row matching row 0's key and inserts row 0. The detail writer then runs with
        ' edit code "1" and the loaded rows, then with "2" and the edited rows; each run deletes
        ' by license, analysis number and that code and inserts every row of its table. Only after
        ' all four succeed are the state and change date updated and the transaction committed.
        Try
            'DB接続
            dbAcs.DbConnect()

            'トランザクション開始
            dbAcs.DbBeginTrans()

            '削除
            If Not funcUpdateJigyohoshoBkJkHed(dbAcs, vdtRkJigBkJkHedOrg) Then
                ' The writers return False without throwing when DbUpdate returns a value below 1;
                ' rolling back here undoes every earlier step of this call before Finally disposes
                ' the connection.
                dbAcs.DbRollback()
                Return False
            End If

            '再度挿入
            If Not funcUpdateJigyohoshoBkJkHed(dbAcs, vdtRkJigBkJkHed) Then
                dbAcs.DbRollback()
                Return False
            End If

            '削除
            If Not funcUpdateJigyohoshoBkJkMei(dbAcs, vstrLicenseNo, vdecBunsekiRenban, "1", vdtRkJigBkJkMeiOrg) Then
                ' A False here comes from one loaded detail row whose insert failed; this rollback
                ' also discards both header writes and any detail rows inserted before it.
                dbAcs.DbRollback()
                Return False
            End If

            '再度挿入
            If Not funcUpdateJigyohoshoBkJkMei(dbAcs, vstrLicenseNo, vdecBunsekiRenban, "2", vdtRkJigBkJkMei) Then
                dbAcs.DbRollback()
                Return False
            End If

            '状態更新
            ComDataUpdate.Update_tdBunsekiState(vstrLicenseNo, vdecBunsekiRenban, vstrFunctionID, dbAcs)

            '分析変更年月日更新
            ComDataUpdate.Update_HenkoYmd(vstrLicenseNo, vdecBunsekiRenban, dbAcs)

            'コミット
            dbAcs.DbCommit()

        Catch ex As Exception
            ' Exceptions rethrown by the writers land here, including the index error when a
            ' header table has no rows, as do exceptions from the two ComDataUpdate calls; the
            ' message is shown before the rollback.
            ShowExErrorMsg(ex)
            dbAcs.DbRollback()
            Return False
        Finally
            '終了処理
            dbAcs.DbDispose()
        End Try

        ' Reached only after the commit; the two ComDataUpdate calls are not tested for a result,
        ' so only an exception from them stops the commit.
        Return True
    End Function


    ''' <summary>
    ''' 事業保証計算方法DBヘッダの更新処理
    ''' </summary>
    ''' <param name="rdbAcs">DBアクセス情報</param>
    ''' <param name="vtblData">事業保証計算方法情報</param>
    ''' <returns>成否</returns>
    ''' <remarks></remarks>
    Public Function funcUpdateJigyohoshoBkJkHed( _
                     ByRef rdbAcs As DBAccess _
                    , ByVal vtblData As dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable _
                    ) As Boolean

        Dim sqlBuf As New System.Text.StringBuilder
        Dim intReturnCode As Integer

        Try
            ' The DELETE and INSERT go to the database as one batch in a single DbUpdate call, so
            ' the row for row 0's key is replaced; only row 0 of the table is used, and an empty
            ' table throws when indexed.
            sqlBuf.Append(" DELETE FROM td_JigyohoshoBkJkHed ")
            sqlBuf.Append("  WHERE LicenseNo       = " & SetSQLStr(vtblData(0).LicenseNo))
            sqlBuf.Append("    AND BunsekiRenban   = " & SetSQLNum(vtblData(0).BunsekiRenban))
            sqlBuf.Append("    AND RenkeiEditKbnCd = " & SetSQLStr(vtblData(0).RenkeiEditKbnCd))

            sqlBuf.Append(" INSERT INTO td_JigyohoshoBkJkHed(")
            sqlBuf.Append("        LicenseNo ")
            sqlBuf.Append("      , BunsekiRenban ")
            sqlBuf.Append("      , RenkeiEditKbnCd ")
            sqlBuf.Append("      , ShiyouNensuCd ")
            sqlBuf.Append("      , ShiyouchiCd ")
            sqlBuf.Append("      , FukumiSoneki ")
            sqlBuf.Append("      , HitsuyoHosyoFukumiSon ")
            sqlBuf.Append("      , HoujinKoryoGaku ")
            sqlBuf.Append("      , HitsuyoHoshoGaku ")
            sqlBuf.Append(" ) VALUES ( ")

            sqlBuf.Append("  " & SetSQLStr(vtblData(0).LicenseNo))
            sqlBuf.Append(" ," & SetSQLNum(vtblData(0).BunsekiRenban))
            sqlBuf.Append(" ," & SetSQLStr(vtblData(0).RenkeiEditKbnCd))
            sqlBuf.Append(" ," & SetSQLStr(vtblData(0).ShiyouNensuCd))
            sqlBuf.Append(" ," & SetSQLStr(vtblData(0).ShiyouchiCd))
            sqlBuf.Append(" ," & SetSQLNum(vtblData(0).FukumiSoneki))
            sqlBuf.Append(" ," & SetSQLNum(vtblData(0).HitsuyoHosyoFukumiSon))
            sqlBuf.Append(" ," & SetSQLNum(vtblData(0).HoujinKoryoGaku))
            sqlBuf.Append(" ," & SetSQLNum(vtblData(0).HitsuyoHoshoGaku))

            sqlBuf.Append(" )")

            ' A result below 1 is returned as False rather than thrown, leaving the rollback to
            ' the caller.
            intReturnCode = rdbAcs.DbUpdate(sqlBuf.ToString)
            If intReturnCode < 1 Then
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 事業保証計算方法DB明細部の更新処理
    ''' </summary>
    ''' <param name="rdbAcs">DBアクセス情報</param>
    ''' <param name="vstrLicenseNo">ライセンスNO</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携加工区分コード</param>
    ''' <param name="vdtRkJigBkJkMei">帳票用データ</param>
    ''' <returns>成否</returns>
    ''' <remarks></remarks>
    Public Function funcUpdateJigyohoshoBkJkMei(ByRef rdbAcs As DBAccess _
                                           , ByVal vstrLicenseNo As String _
                                           , ByVal vdecBunsekiRenban As Decimal _
                                           , ByVal vstrRenkeiEditKbnCd As String _
                                           , ByVal vdtRkJigBkJkMei As dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable _
                                           ) As Boolean

        Dim sbSql As New Text.StringBuilder
        Dim sbInsert As New Text.StringBuilder

        Dim intReturnCode As Integer
        Dim intRowsCounter As Integer

        Try
            sbSql.Length = 0
            ' Deletes every detail row for the license, analysis number and edit code passed in;
            ' the count returned is not checked, so finding nothing to delete is not a failure.
            sbSql.Append(" DELETE FROM td_JigyohoshoBkJkMei ")
            sbSql.Append("  WHERE LicenseNo       = " & SetSQLStr(vstrLicenseNo))
            sbSql.Append("    AND BunsekiRenban   = " & SetSQLNum(vdecBunsekiRenban))
            sbSql.Append("    AND RenkeiEditKbnCd = " & SetSQLStr(vstrRenkeiEditKbnCd))

            intReturnCode = rdbAcs.DbUpdate(sbSql.ToString)

            ' Inserts one row per DataTable row in table order; an empty table leaves the key with
            ' no detail rows and still returns True. The key columns inserted come from each row,
            ' not from the parameters, so they match the delete only when the rows carry the same
            ' license, number and edit code.
            For intRowsCounter = 0 To vdtRkJigBkJkMei.Rows.Count - 1

                ' Clears the builder so each INSERT is sent on its own.
                sbInsert.Length = 0

                sbInsert.Append(" INSERT INTO td_JigyohoshoBkJkMei(")
                sbInsert.Append("        LicenseNo ")
                sbInsert.Append("      , BunsekiRenban ")
                sbInsert.Append("      , RenkeiEditKbnCd ")
                sbInsert.Append("      , YouyakuKmkCd ")
                sbInsert.Append("      , Boka ")
                sbInsert.Append("      , Jika ")
                sbInsert.Append("      , HyoukaWariai ")
                sbInsert.Append(" ) VALUES ( ")

                sbInsert.Append("  " & SetSQLStr(vdtRkJigBkJkMei(intRowsCounter).LicenseNo))
                sbInsert.Append(" ," & SetSQLNum(vdtRkJigBkJkMei(intRowsCounter).BunsekiRenban))
                sbInsert.Append(" ," & SetSQLStr(vdtRkJigBkJkMei(intRowsCounter).RenkeiEditKbnCd))
                sbInsert.Append(" ," & SetSQLStr(vdtRkJigBkJkMei(intRowsCounter).YouyakuKmkCd))
                sbInsert.Append(" ," & SetSQLNum(vdtRkJigBkJkMei(intRowsCounter).Boka))
                sbInsert.Append(" ," & SetSQLNum(vdtRkJigBkJkMei(intRowsCounter).Jika))
                sbInsert.Append(" ," & SetSQLNum(vdtRkJigBkJkMei(intRowsCounter).HyoukaWariai))

                sbInsert.Append(" )")

                ' Stops at the first insert returning below 1; rows inserted before it remain in
                ' the open transaction until the caller rolls back.
                intReturnCode = rdbAcs.DbUpdate(sbInsert.ToString)
                If intReturnCode < 1 Then
                    Return False
                End If
            Next

        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 事業保証計算方法データを抽出するSELECT文
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNO</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携加工区分コード</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function funcSelectJigBokaJikaHed(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As DataTable

        Dim sbSelect As New Text.StringBuilder                      'SQL作成用
        Dim tbllocal As New dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable
        Dim dbAcs As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' ISNULL turns database nulls into '' for code columns and 0 for amounts, so the typed
        ' table never receives a null.
        sbSelect.Append(" SELECT ")
        sbSelect.Append("        ISNULL(LicenseNo, '')            AS LicenseNo ")
        sbSelect.Append("      , ISNULL(BunsekiRenban, 0)         AS BunsekiRenban ")
        sbSelect.Append("      , ISNULL(RenkeiEditKbnCd, '')      AS RenkeiEditKbnCd ")
        sbSelect.Append("      , ISNULL(ShiyouNensuCd, '')        AS ShiyouNensuCd ")
        sbSelect.Append("      , ISNULL(ShiyouchiCd, '')          AS ShiyouchiCd ")
        sbSelect.Append("      , ISNULL(FukumiSoneki, 0)          AS FukumiSoneki ")
        sbSelect.Append("      , ISNULL(HitsuyoHosyoFukumiSon, 0) AS HitsuyoHosyoFukumiSon ")
        sbSelect.Append("      , ISNULL(HoujinKoryoGaku, 0)       AS HoujinKoryoGaku ")
        sbSelect.Append("      , ISNULL(HitsuyoHoshoGaku, 0)      AS HitsuyoHoshoGaku ")

        sbSelect.Append("   FROM td_JigyohoshoBkJkHed ")
        ' Matches the same three-part key the header writer deletes by.
        sbSelect.Append("  WHERE LicenseNo       = " & SetSQLStr(vstrLicenseNo))
        sbSelect.Append("    AND BunsekiRenban   = " & SetSQLNum(vdecBunsekiRenban))
        sbSelect.Append("    AND RenkeiEditKbnCd = " & SetSQLStr(vstrRenkeiEditKbnCd))

        ' The connection is opened only after the SQL is built and is used without a transaction;
        ' Finally disposes it whether the query succeeds or not.
        Try
            'DB接続
            dbAcs.DbConnect()

            'SQL発行
            tbllocal = dbAcs.DbSelect(sbSelect.ToString(), tbllocal)

        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' Any failure yields Nothing instead of a table, so callers must check for Nothing
            ' before reading rows.
            Return Nothing
        Finally
            '終了処理
            dbAcs.DbDispose()
        End Try
        Return tbllocal
    End Function


    ''' <summary>
    ''' 事業保証計算方法データを抽出するSELECT文
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNO</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携加工区分コード</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function funcSelectJigBokaJikaMei(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As DataTable

        Dim sbSelect As New Text.StringBuilder                       'SQL作成用
        Dim tbllocal As New dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable
        Dim dbAcs As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        sbSelect.Append(" SELECT ")
        sbSelect.Append("        ISNULL(LicenseNo, '')       AS LicenseNo ")
        sbSelect.Append("      , ISNULL(BunsekiRenban, 0)    AS BunsekiRenban ")
        sbSelect.Append("      , ISNULL(RenkeiEditKbnCd, '') AS RenkeiEditKbnCd ")
        sbSelect.Append("      , ISNULL(YouyakuKmkCd, '')    AS YouyakuKmkCd ")
        sbSelect.Append("      , ISNULL(Boka, 0)             AS Boka ")
        sbSelect.Append("      , ISNULL(Jika, 0)             AS Jika ")
        sbSelect.Append("      , ISNULL(HyoukaWariai, 0)     AS HyoukaWariai ")

        sbSelect.Append("   FROM td_JigyohoshoBkJkMei ")
        sbSelect.Append("  WHERE LicenseNo       = " & SetSQLStr(vstrLicenseNo))
        sbSelect.Append("    AND BunsekiRenban   = " & SetSQLNum(vdecBunsekiRenban))
        sbSelect.Append("    AND RenkeiEditKbnCd = " & SetSQLStr(vstrRenkeiEditKbnCd))
        ' Sorts by the numeric value of the summary item code, so codes "1", "2", "10" come back
        ' in that order rather than text order "1", "10", "2"; a null code sorts as 0, and a code
        ' that is not a whole number makes CONVERT fail, which takes the Nothing path below.
        sbSelect.Append(" ORDER BY CONVERT(INTEGER, ISNULL(YouyakuKmkCd, '0')) ")

        Try
            'DB接続
            dbAcs.DbConnect()

            'SQL発行
            tbllocal = dbAcs.DbSelect(sbSelect.ToString(), tbllocal)

        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            '終了処理
            dbAcs.DbDispose()
        End Try
        Return tbllocal
    End Function

    ''' <summary>
    ''' 要約科目の取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNO</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function funcSelectYoyakuKmk(ByVal vstrLicenseNo As String _
                                       , ByVal vdecBunsekiRenban As Decimal _
                                       ) As DataTable

        Dim sbSelect As New Text.StringBuilder                  'SQL作成用
        Dim tbllocal As New dstJigHoshou03.TDYOUYAKUKMKDataTable
        Dim dbAcs As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        sbSelect.Append(" SELECT ")
        sbSelect.Append("        ISNULL(You.YouyakuKmkCd, '') AS YouyakuKmkCd ")
        sbSelect.Append("      , ISNULL(You.ObjNml, '')       AS ObjNml ")

        ' Master rows are kept only when an analysis header exists for the given license and
        ' analysis number and its HoujinBsSelKbnCd equals the item's HoujinSelKbnCd; with no such
        ' header the result is empty.
        sbSelect.Append("   FROM tm_YouyakuKmk You ")

        'TB_分析_法人分析(財表要約区分)との結合処理
        '法人分析[加工法人(連結含む)用]
        sbSelect.Append("   INNER JOIN td_BunsekiH Hed ")
        '決算書No
        sbSelect.Append("           ON Hed.LicenseNo        = " & SetSQLStr(vstrLicenseNo))
        '分析連番 
        sbSelect.Append("          AND Hed.BunsekiRenban    = " & SetSQLNum(vdecBunsekiRenban))
        '法人要約科目選択区分 
        sbSelect.Append("          AND Hed.HoujinBsSelKbnCd = You.HoujinSelKbnCd ")

        ' Keeps only items whose BsPlKbnCd is "1".
        sbSelect.Append("  WHERE You.BsPlKbnCd   = " & SetSQLStr("1"))

        ' Numeric sort as in the detail query but without ISNULL; a non-numeric code fails the
        ' query and returns Nothing.
        sbSelect.Append("  ORDER BY CONVERT(INT,You.YouyakuKmkCd) ")

        Try
            'DB接続
            dbAcs.DbConnect()

            'SQL発行
            tbllocal = dbAcs.DbSelect(sbSelect.ToString(), tbllocal)

        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            '終了処理
            dbAcs.DbDispose()
        End Try

        Return tbllocal
    End Function

    ''' <summary>
    ''' 使用年数の取得
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function funcSelectSiyouNensu() As DataTable

        Dim sbSelect As New Text.StringBuilder                  'SQL作成用
        Dim tbllocal As New dstJigHoshou03.TDSIYOUNENSUDataTable
        Dim dbAcs As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' Reads the whole master with no filter and no ORDER BY, so the database decides the row
        ' order; each row is a code and its short name.
        sbSelect.Append(" SELECT ")
        sbSelect.Append("        ISNULL(ObjCd, '')   AS ObjCd ")
        sbSelect.Append("      , ISNULL(ObjNmsl, '') AS ObjNmsl ")
        sbSelect.Append("   FROM tm_SiyouNensu ")

        Try
            'DB接続
            dbAcs.DbConnect()

            'SQL発行
            tbllocal = dbAcs.DbSelect(sbSelect.ToString(), tbllocal)

        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            '終了処理
            dbAcs.DbDispose()
        End Try

        Return tbllocal
    End Function

    ''' <summary>
    ''' 使用知の取得
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function funcSelectSiyouti() As DataTable

        Dim sbSelect As New Text.StringBuilder                  'SQL作成用
        Dim tbllocal As New dstJigHoshou03.TDSIYOUTIDataTable
        Dim dbAcs As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' Same shape as the 使用年数 list: every ObjCd/ObjNmsl pair of this master, in no guaranteed
        ' order.
        sbSelect.Append(" SELECT ")
        sbSelect.Append("        ISNULL(ObjCd, '')   AS ObjCd ")
        sbSelect.Append("      , ISNULL(ObjNmsl, '') AS ObjNmsl ")
        sbSelect.Append("   FROM tm_Siyouti ")

        Try
            'DB接続
            dbAcs.DbConnect()

            'SQL発行
            tbllocal = dbAcs.DbSelect(sbSelect.ToString(), tbllocal)

        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            '終了処理
            dbAcs.DbDispose()
        End Try

        Return tbllocal
    End Function

End Module
