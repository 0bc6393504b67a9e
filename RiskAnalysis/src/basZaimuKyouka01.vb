' Reads lookup and analysis rows for the financial-strengthening simple-method analysis, and saves
' edited rows back to td_ZaiKyoukaKani. Each read function builds a SELECT in a StringBuilder,
' opens its own short-timeout DBAccess, and fills a typed table from dstZaimuKyouka01 through
' DbSelect. The connection is disposed in Finally, and on any exception the error is shown and
' Nothing is returned, so callers must test for Nothing separately from an empty table. Saving
' goes through funcSaveZaiKyoukaKani, which opens one transaction and passes that same DBAccess to
' funcSaveZaiKyoukaKaniDetail twice, then to the state and change-date updates, before committing.
Imports System.Text

Module basZaimuKyouka01

    ''' <summary>
    ''' 使用年数データ取得
    ''' </summary>
    ''' <returns>使用年数データ</returns>
    Public Function funcSelectSiyouNensu() As DataTable
        ' Reads every row of tm_SiyouNensu with no filter or ORDER BY, so row order is whatever
        ' the database returns; ISNULL turns null codes and names into empty strings.
        Dim strSql As New StringBuilder
        Dim dtb As New dstZaimuKyouka01.TDSIYOUNENSUDataTable
        Dim DBCn As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        strSql.Append(" SELECT ")
        strSql.Append("        ISNULL(ObjCd, '')   AS ObjCd ")
        strSql.Append("      , ISNULL(ObjNmsl, '') AS ObjNmsl ")
        strSql.Append("   FROM tm_SiyouNensu ")


        Try
            '---------------------------------------------------------------------
            'DB接続
            '---------------------------------------------------------------------
            DBCn.DbConnect()

            '---------------------------------------------------------------------
            'SELECT処理
            '---------------------------------------------------------------------
            dtb = DBCn.DbSelect(strSql.ToString, dtb)
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            ' Finally still runs DbDispose before this value leaves the function; returning
            ' Nothing rather than the empty table lets callers tell a failed read from one that
            ' found no rows.
            Return Nothing
        Finally
            '---------------------------------------------------------------------
            'DB切断
            '---------------------------------------------------------------------
            DBCn.DbDispose()
        End Try

        Return dtb
    End Function
#Region "商業施設の初期値取得"
    ''' <summary>
    ''' 商業施設の初期値取得
    ''' </summary>
    Public Function funcSelectShoyoInitValue() As dstZaimuKyouka01.TDSHOYOINITVALUEDataTable
        ' Also unfiltered: every tm_ShoyoInitValue row is returned, with a null Shoyo read as 0.
        Dim strSql As New StringBuilder
        Dim dtb As New dstZaimuKyouka01.TDSHOYOINITVALUEDataTable
        Dim DBCn As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        strSql.Append(" SELECT ")
        strSql.Append("        ISNULL(Shoyo, 0)   AS Shoyo ")
        strSql.Append("   FROM tm_ShoyoInitValue ")

        Try
            '---------------------------------------------------------------------
            'DB接続
            '---------------------------------------------------------------------
            DBCn.DbConnect()

            '---------------------------------------------------------------------
            'SELECT処理
            '---------------------------------------------------------------------
            dtb = DBCn.DbSelect(strSql.ToString, dtb)
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            '---------------------------------------------------------------------
            'DB切断
            '---------------------------------------------------------------------
            DBCn.DbDispose()
        End Try

        Return dtb
    End Function
#End Region

#Region "財務強化簡易方式の分析データ取得"
    ''' <summary>
    ''' 財務強化簡易方式の分析データ取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">免許番号</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>財務強化簡易方式の分析データ</returns>
    Public Function funcSelectZaiKyoukaKani(ByVal vstrLicenseNo As String, _
                                            ByVal vdecBunsekiRenban As Decimal, _
                                            ByVal vstrRenkeiEditKbnCd As String) As DataTable
        Dim strSql As New StringBuilder
        Dim dtb As New dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable
        Dim DBCn As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)


        ' The ISNULL defaults ('' for codes, 0 for amounts and RowNo) keep DBNull out of the typed
        ' columns of the returned rows.
        strSql.Append(" SELECT ")
        strSql.Append("        ISNULL(LicenseNo, '')       AS LicenseNo ")
        strSql.Append("      , ISNULL(BunsekiRenban, 0)    AS BunsekiRenban ")
        strSql.Append("      , ISNULL(RenkeiEditKbnCd, '') AS RenkeiEditKbnCd ")
        strSql.Append("      , ISNULL(ShiyouNensuCd, '')   AS ShiyouNensuCd ")
        strSql.Append("      , ISNULL(RowNo, 0)            AS RowNo ")
        strSql.Append("      , ISNULL(MaxRieki, 0)         AS MaxRieki ")
        strSql.Append("      , ISNULL(AveRieki, 0)         AS AveRieki ")
        strSql.Append("      , ISNULL(MinRieki, 0)         AS MinRieki ")
        strSql.Append("      , ISNULL(Shoyo, 0)            AS Shoyo ")
        strSql.Append("      , ISNULL(MaxHokenryo, 0)      AS MaxHokenryo ")
        strSql.Append("      , ISNULL(AveHokenryo, 0)      AS AveHokenryo ")
        strSql.Append("      , ISNULL(MinHokenryo, 0)      AS MinHokenryo ")
        strSql.Append("   FROM td_ZaiKyoukaKani ")
        ' These three conditions are the same key funcSaveZaiKyoukaKaniDetail deletes by, so a
        ' read returns the block of rows last saved for that license, renban and RenkeiEditKbnCd;
        ' no match gives an empty table, not Nothing.
        strSql.Append("  WHERE LicenseNo       = " & SetSQLStr(vstrLicenseNo))
        strSql.Append("    AND BunsekiRenban   = " & SetSQLNum(vdecBunsekiRenban))
        strSql.Append("    AND RenkeiEditKbnCd = " & SetSQLStr(vstrRenkeiEditKbnCd))
        ' RowNo is stored from each row on insert, so sorting by it restores the row order the
        ' rows were saved in.
        strSql.Append(" ORDER BY RowNo ")

        Try
            '---------------------------------------------------------------------
            'DB接続
            '---------------------------------------------------------------------
            DBCn.DbConnect()

            '---------------------------------------------------------------------
            'SELECT処理
            '---------------------------------------------------------------------
            dtb = DBCn.DbSelect(strSql.ToString, dtb)
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            '---------------------------------------------------------------------
            'DB切断
            '---------------------------------------------------------------------
            DBCn.DbDispose()
        End Try

        Return dtb
    End Function
#End Region

#Region "要約項目データ取得"
    ''' <summary>
    ''' 要約項目データ取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">免許番号</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>要約項目データ</returns>
    Public Function funcSelectYoyakuKmk(ByVal vstrLicenseNo As String, _
                                        ByVal vdecBunsekiRenban As Decimal) As DataTable
        Dim strSql As New StringBuilder
        Dim dtb As New dstZaimuKyouka01.TDYOUYAKUKMKDataTable
        Dim DBCn As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        strSql.Append(" SELECT ")
        strSql.Append("        ISNULL(You.YouyakuKmkCd, '') AS YouyakuKmkCd ")
        strSql.Append("      , ISNULL(You.ObjNml, '')       AS ObjNml ")
        strSql.Append("   FROM tm_YouyakuKmk You ")
        strSql.Append("   INNER JOIN td_BunsekiH Hed ")
        ' The header conditions sit in the ON clause; if no td_BunsekiH row matches the license
        ' and renban, the inner join yields no rows at all.
        strSql.Append("           ON Hed.LicenseNo        = " & SetSQLStr(vstrLicenseNo))
        strSql.Append("          AND Hed.BunsekiRenban    = " & SetSQLNum(vdecBunsekiRenban))
        ' Only summary items whose HoujinSelKbnCd equals the header's HoujinPLSelKbnCd are kept,
        ' so the item list follows the selection stored on that header.
        strSql.Append("          AND Hed.HoujinPLSelKbnCd = You.HoujinSelKbnCd ")
        strSql.Append("  WHERE You.BsPlKbnCd   = " & SetSQLStr("2"))
        ' Converting the code to INT sorts numerically, placing '10' after '9' instead of after
        ' '1'; a code that is not numeric makes the query fail, which the Catch turns into
        ' Nothing.
        strSql.Append("  ORDER BY CONVERT(INT,You.YouyakuKmkCd) ")

        Try
            '---------------------------------------------------------------------
            'DB接続
            '---------------------------------------------------------------------
            DBCn.DbConnect()

            '---------------------------------------------------------------------
            'SELECT処理
            '---------------------------------------------------------------------
            dtb = DBCn.DbSelect(strSql.ToString, dtb)
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            '---------------------------------------------------------------------
            'DB切断
            '---------------------------------------------------------------------
            DBCn.DbDispose()
        End Try

        Return dtb
    End Function
#End Region

#Region "分析ヘッダデータを取得"
    ''' <summary>
    ''' 分析ヘッダデータを取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">免許番号</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>分析ヘッダデータ</returns>
    Public Function Select_tdBunsekiH(ByVal vstrLicenseNo As String, _
                                        ByVal vdecBunsekiRenban As Decimal) As dstZaimuKyouka01.TDBUNSEKIHEDDataTable

        Dim DBCn As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New StringBuilder
        Dim dtb As New dstZaimuKyouka01.TDBUNSEKIHEDDataTable

        strSql.Length = 0
        strSql.Append(" SELECT ")
        ' Unlike the other reads, these columns have no ISNULL default, so a null in td_BunsekiH
        ' reaches the typed row as DBNull.
        strSql.Append("  HoujinBsSelKbnCd ")
        strSql.Append(" ,HoujinPlSelKbnCd ")
        strSql.Append(" ,KityuDataSaiyouKbnCd ")
        strSql.Append(" FROM td_BunsekiH ")
        strSql.Append(" WHERE LicenseNo       = " & SetSQLStr(vstrLicenseNo))
        ' The renban is concatenated through Visual Basic's Decimal-to-String conversion rather
        ' than through SetSQLNum as in the other queries.
        strSql.Append("   AND BunsekiRenban   = " & vdecBunsekiRenban)

        Try
            DBCn.DbConnect()
            dtb = DBCn.DbSelect(strSql.ToString(), dtb)
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            DBCn.DbDispose()
        End Try

        Return dtb
    End Function
#End Region


#Region "財務強化簡易方式の分析データ更新"
    ''' <summary>
    ''' 財務強化簡易方式の分析データ更新
    ''' </summary>
    ''' <param name="vdtZaiKyoukaKaniOrg">元の財務強化簡易方式の分析データ</param>
    ''' <param name="vdtZaikyoukaKani">更新対象の財務強化簡易方式の分析データ</param>
    ''' <param name="vstrFunctionID">処理を行っている画面ID</param>
    ''' <returns>処理結果</returns>
    Public Function funcSaveZaiKyoukaKani(ByVal vdtZaiKyoukaKaniOrg As dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable, _
                                          ByVal vdtZaikyoukaKani As dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable, _
                                          ByVal vstrFunctionID As String) As Boolean

        ' One DBAccess carries the whole transaction; every step below runs on it so that a
        ' rollback undoes all of them together.
        Dim DBCn As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            ' ---------------------------------------------------
            ' トランザクション開始
            ' ---------------------------------------------------
            DBCn.DbConnect()
            DBCn.DbBeginTrans()

            ' The original rows are written first, then the edited ones, and each call deletes by
            ' the key of its own first row. Example: if both tables carry (L, 3, '1'), the second
            ' call deletes what the first inserted and only the edited rows survive; if the edited
            ' table carries (L, 3, '2'), both blocks are kept. Both tables need at least one row,
            ' since row 0 is read unconditionally.
            If Not funcSaveZaiKyoukaKaniDetail(vdtZaiKyoukaKaniOrg, DBCn) Then
                ' A False from the helper means an insert affected no rows; rolling back also
                ' undoes the delete and any inserts already made.
                DBCn.DbRollback()   'ロールバック
                Return False
            End If

            If Not funcSaveZaiKyoukaKaniDetail(vdtZaikyoukaKani, DBCn) Then
                DBCn.DbRollback()   'ロールバック
                Return False
            End If

            '処理状態を更新する
            Call Update_tdBunsekiState(vdtZaiKyoukaKaniOrg(0).LicenseNo, _
                                       vdtZaiKyoukaKaniOrg(0).BunsekiRenban, _
                                       vstrFunctionID, DBCn)

            ' 変更日更新処理(分析ヘッダ)
            Call Update_HenkoYmd(vdtZaiKyoukaKaniOrg(0).LicenseNo, _
                                 vdtZaiKyoukaKaniOrg(0).BunsekiRenban, _
                                 DBCn)

            ' コミット
            DBCn.DbCommit()
        Catch ex As Exception
            ' Exceptions rethrown by the helper (including an index error on an empty table) and
            ' any exception from the state or change-date updates end here: the message is shown,
            ' the transaction is rolled back and False is returned, with Finally still disposing
            ' the connection.
            Call ShowExErrorMsg(ex)
            DBCn.DbRollback()   'ロールバック
            Return False
        Finally
            DBCn.DbDispose()
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 財務強化簡易方式の分析データ更新処理
    ''' </summary>
    ''' <param name="vtblData">財務強化簡易方式の分析データ</param>
    ''' <param name="rdbAcs">DBコネクション</param>
    ''' <returns>処理結果</returns>
    Public Function funcSaveZaiKyoukaKaniDetail(ByVal vtblData As dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable, _
                          ByRef rdbAcs As DBAccess) As Boolean

        ' strSql holds the single DELETE; strSql2 is cleared and rebuilt for each INSERT.
        Dim strSql As New StringBuilder
        Dim strSql2 As New StringBuilder
        Dim lngCnt As Integer

        Try

            ' Replaces the stored block by delete-then-insert, keyed only on row 0. Rows whose
            ' LicenseNo, BunsekiRenban or RenkeiEditKbnCd differ from row 0 are still inserted,
            ' without any earlier delete of their own key.
            strSql.Append(" DELETE FROM td_ZaiKyoukaKani ")
            strSql.Append("  WHERE LicenseNo       = " & SetSQLStr(vtblData(0).LicenseNo))
            strSql.Append("    AND BunsekiRenban   = " & SetSQLNum(vtblData(0).BunsekiRenban))
            strSql.Append("    AND RenkeiEditKbnCd = " & SetSQLStr(vtblData(0).RenkeiEditKbnCd))
            ' The delete count is not checked, so a first save with nothing stored yet proceeds
            ' the same way.
            lngCnt = rdbAcs.DbUpdate(strSql.ToString)

            For i As Integer = 0 To vtblData.Rows.Count - 1
                strSql2.Length = 0
                strSql2.Append(" INSERT INTO td_ZaiKyoukaKani(")
                strSql2.Append("        LicenseNo ")
                strSql2.Append("      , BunsekiRenban ")
                strSql2.Append("      , RenkeiEditKbnCd ")
                strSql2.Append("      , ShiyouNensuCd ")
                strSql2.Append("      , RowNo ")
                strSql2.Append("      , MaxRieki ")
                strSql2.Append("      , AveRieki ")
                strSql2.Append("      , MinRieki ")
                strSql2.Append("      , Shoyo ")
                strSql2.Append("      , MaxHokenryo ")
                strSql2.Append("      , AveHokenryo ")
                strSql2.Append("      , MinHokenryo ")
                strSql2.Append(" ) VALUES ( ")
                ' Values are written into the SQL text through SetSQLStr and SetSQLNum, in the
                ' same column order as the list above.
                strSql2.Append("  " & SetSQLStr(vtblData(i).LicenseNo))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).BunsekiRenban))
                strSql2.Append(" ," & SetSQLStr(vtblData(i).RenkeiEditKbnCd))
                strSql2.Append(" ," & SetSQLStr(vtblData(i).ShiyouNensuCd))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).RowNo))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).MaxRieki))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).AveRieki))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).MinRieki))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).Shoyo))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).MaxHokenryo))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).AveHokenryo))
                strSql2.Append(" ," & SetSQLNum(vtblData(i).MinHokenryo))
                strSql2.Append(" )")
                lngCnt = rdbAcs.DbUpdate(strSql2.ToString)
                ' An insert that affects no rows stops the loop with False without raising an
                ' exception; the remaining rows are skipped and the caller rolls back.
                If lngCnt < 1 Then
                    Return False
                End If
            Next

        Catch ex As Exception
            ' Rethrown rather than handled, so the caller's Catch can show the error and roll back
            ' the shared transaction.
            Throw ex
        End Try


        Return True

    End Function
#End Region


End Module
