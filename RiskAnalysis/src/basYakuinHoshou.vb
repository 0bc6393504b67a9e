' Reads and saves officer guarantee data for one analysis, identified by license number, analysis
' serial number and link edit category code. The three select functions each open their own
' connection, build a SQL string, fill a typed table and return it; on failure they show the error
' and return Nothing. Save_Yakuin opens one connection and transaction and passes it to three
' helpers in a fixed order: header, then simple, then partial. Each helper deletes the existing
' rows for its key and inserts every row of its table. The transaction is committed only if all
' three succeed; otherwise it is rolled back.
Imports System.Text


Module basYakuinHoshou

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''     TDJIGYOHOSHOKANIデータの抽出（将来設計）</summary>
    ''' <param name="vstrLicenseNo">
    '''     ライセンスNo</param>
    ''' <param name="vintBunsekiRenban">
    '''     分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">
    '''     連携編集区分コード</param>
    ''' <remarks>
    ''' </remarks>
    ''' -------------------------------------------------------------------------------
    Public Function funcSelectJigyoKani( _
                                    ByVal vstrLicenseNo As String, _
                                    ByVal vintBunsekiRenban As Integer, _
                                    ByVal vstrRenkeiEditKbnCd As String) _
                                        As dstYakuinHoshou.TDJIGYOHOSHOKANIDataTable

        Dim strSql As New StringBuilder
        Dim tblData As New dstYakuinHoshou.TDJIGYOHOSHOKANIDataTable
        ' The connection uses the short timeout. It is disposed in Finally on every path,
        ' including the Return inside Try.
        Dim db As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            db.DbConnect()
            db.DbBeginTrans()

            strSql.Append(" SELECT ")
            ' ISNULL turns a null amount into 0. If no row matches the keys, the returned table is
            ' simply empty and holds no 0 row.
            strSql.Append("        ISNULL(HeikinHoshoGaku, 0) AS HeikinHoshoGaku  ")
            strSql.Append("   FROM td_JigyohoshoKani ")
            ' The three keys are formatted into SQL literals by SetSQLStr and SetSQLNum. Together
            ' they pick the rows of one analysis.
            strSql.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSql.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vintBunsekiRenban))
            strSql.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            ' DbSelect fills the passed table, and its return value replaces the local reference.
            tblData = db.DbSelect(strSql.ToString, tblData)

            Return tblData

        Catch ex As Exception
            ' Any exception is shown here and Nothing is returned. Callers must tell Nothing (an
            ' error) apart from an empty table (no data).
            ShowExErrorMsg(ex)

            Return Nothing

        Finally
            db.DbDispose()

        End Try

    End Function

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''     TDJIGYOHOSHOBKJKデータの抽出（将来設計）</summary>
    ''' <param name="vstrLicenseNo">
    '''     ライセンスNo</param>
    ''' <param name="vintBunsekiRenban">
    '''     分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">
    '''     連携編集区分コード</param>
    ''' <remarks>
    ''' </remarks>
    ''' -------------------------------------------------------------------------------
    Public Function funcSelectJigyoBkJk( _
                                    ByVal vstrLicenseNo As String, _
                                    ByVal vintBunsekiRenban As Integer, _
                                    ByVal vstrRenkeiEditKbnCd As String) _
                                        As dstYakuinHoshou.TDJIGYOHOSHOBKJKDataTable

        Dim strSql As New StringBuilder
        Dim tblData As New dstYakuinHoshou.TDJIGYOHOSHOBKJKDataTable
        ' Same pattern as funcSelectJigyoKani, but it reads HitsuyoHoshoGaku from
        ' td_JigyohoshoBkJkHed.
        Dim db As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            db.DbConnect()
            db.DbBeginTrans()

            strSql.Append(" SELECT ")
            strSql.Append("        ISNULL(HitsuyoHoshoGaku, 0) AS HitsuyoHoshoGaku  ")
            strSql.Append("   FROM td_JigyohoshoBkJkHed ")
            strSql.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSql.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vintBunsekiRenban))
            strSql.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            tblData = db.DbSelect(strSql.ToString, tblData)

            Return tblData

        Catch ex As Exception
            ' On error the message is shown and Nothing is returned, the same as the other
            ' selects.
            ShowExErrorMsg(ex)

            Return Nothing

        Finally
            db.DbDispose()

        End Try

    End Function

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''     TDRENKEIYAKUINデータの抽出役員</summary>
    ''' <param name="vstrLicenseNo">
    '''     ライセンスNo</param>
    ''' <param name="vintBunsekiRenban">
    '''     分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">
    '''     連携編集区分コード</param>
    ''' <remarks>
    ''' </remarks>
    ''' -------------------------------------------------------------------------------
    Public Function funcSelectYakuin( _
                                    ByVal vstrLicenseNo As String, _
                                    ByVal vintBunsekiRenban As Integer, _
                                    ByVal vstrRenkeiEditKbnCd As String) _
                                        As dstYakuinHoshou.TDRENKEIYAKUINDataTable

        Dim strSql As New StringBuilder
        Dim tblData As New dstYakuinHoshou.TDRENKEIYAKUINDataTable
        Dim db As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            db.DbConnect()
            db.DbBeginTrans()

            strSql.Append(" SELECT ")
            ' Each amount and name column is wrapped in ISNULL. Missing join partners therefore
            ' come back as 0 or an empty string rather than DBNull.
            strSql.Append("        ISNULL(YAK.YakuinRenBan, 0)      AS YakuinRenBan  ")
            strSql.Append("      , ISNULL(YAK.YakuinNml, '')        AS YakuinNml  ")
            strSql.Append("      , ISNULL(SEI.ObjNmsl, '')          AS Seibetu  ")
            strSql.Append("      , ISNULL(YAK.Nenrei, 0)            AS Nenrei  ")
            strSql.Append("      , ISNULL(YAK.YakuSyokuNml, '')     AS YakuSyokuNml  ")
            strSql.Append("      , ISNULL(Tai.TaishokuKin, 0)      AS TaishokuKin  ")
            strSql.Append("      , ISNULL(Tai.KoroKasanKin, 0)     AS KoroKasanKin  ")
            strSql.Append("      , ISNULL(Tai.ChoiKinGyomuChu, 0)  AS ChoiKinGyomuChu  ")
            strSql.Append("   FROM td_RenkeiYakuin YAK ")
            ' The left join keeps officers whose SeibetuCd has no match in tm_SeiBetuKbn; for them
            ' Seibetu becomes an empty string.
            strSql.Append("   LEFT OUTER JOIN tm_SeiBetuKbn SEI ")
            strSql.Append("                ON SEI.ObjCd = YAK.SeibetuCd  ")
            ' The key filters for td_TaishokuKouseki sit in the ON clause, not in WHERE. An
            ' officer with no matching row there is still returned, with all three amounts as 0.
            ' Moving these filters to WHERE would drop such officers. If several rows match one
            ' officer, that officer appears once per match.
            strSql.Append("   LEFT OUTER JOIN td_TaishokuKouseki Tai ")
            strSql.Append("                ON Tai.YakuinRenBan    = YAK.YakuinRenBan  ")
            strSql.Append("               AND Tai.LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSql.Append("               AND Tai.BunsekiRenban   = " & DBConvert.SetSQLNum(vintBunsekiRenban))
            strSql.Append("               AND Tai.RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            strSql.Append("  WHERE YAK.LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSql.Append("    AND YAK.BunsekiRenban   = " & DBConvert.SetSQLNum(vintBunsekiRenban))
            strSql.Append("    AND YAK.RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' Rows come back ordered by YakuinRenBan.
            strSql.Append("  ORDER BY YAK.YakuinRenBan ")

            tblData = db.DbSelect(strSql.ToString, tblData)

            Return tblData

        Catch ex As Exception
            ' On failure the error is shown and Nothing is returned in place of a table.
            ShowExErrorMsg(ex)

            Return Nothing

        Finally
            db.DbDispose()

        End Try

    End Function

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''     登録処理</summary>
    ''' <param name="vtblHed">
    '''     保証対象のデータセット</param>
    ''' <param name="vtblMeiKni">
    '''     保証対象のデータセット</param>
    ''' <param name="vtblMeiBkJk">
    '''     保証対象のデータセット</param>
    ''' <returns>
    '''     True:正常終了  False:異常終了</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -------------------------------------------------------------------------------
    Public Function Save_Yakuin( _
                                    ByVal vtblHed As dstYakuinHoshou.TDYAKUINHOSHOHEDDataTable, _
                                    ByVal vtblMeiKni As dstYakuinHoshou.TDYAKUINHOSHOMEIKANIDataTable, _
                                    ByVal vtblMeiBkJk As dstYakuinHoshou.TDYAKUINHOSHOMEIBKJKDataTable) _
                                    As Boolean

        Dim strSql As New StringBuilder
        ' A single DBAccess is shared by all three helpers, so every delete and insert runs on the
        ' same connection.
        Dim db As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            db.DbConnect()
            ' One transaction covers the three table rewrites and the date update, so they are
            ' committed or rolled back together.
            db.DbBeginTrans()

            'td_YakuinHosho_Hed
            If Not Save_YakuinHed(db, vtblHed) Then
                ' A False from a helper means an insert affected no row. The rollback undoes any
                ' deletes and inserts already done, and False is returned without a message.
                db.DbRollback()
                Return False
            End If
            'td_YakuinHosho_MeiKani
            If Not Save_YakuinMeiKani(db, vtblMeiKni) Then
                ' The header has already been rewritten at this point. The rollback also undoes
                ' it.
                db.DbRollback()
                Return False
            End If
            'td_YakuinHosho_MeiBkJk
            If Not Save_YakuinMeiBkJk(db, vtblMeiBkJk) Then
                ' The rollback here undoes both the header and the simple-table rewrites.
                db.DbRollback()
                Return False
            End If

            '「更新日付」の更新
            ComDataUpdate.Update_HenkoYmd(vtblHed.Item(0).LicenseNo,
                                          vtblHed.Item(0).BunsekiRenban, db)
            ' Commit is reached only after all three helpers return True and the date update,
            ' which uses the key of the header's first row, has run.
            db.DbCommit()

        Catch ex As Exception
            ' This catches exceptions rethrown by the helpers. It also catches the error raised by
            ' Item(0) when the header table is empty. The error is shown, then the transaction is
            ' rolled back before Finally disposes the connection.
            ShowExErrorMsg(ex)
            db.DbRollback()
            Return False

        Finally
            db.DbDispose()

        End Try

        ' Reached only after a successful commit.
        Return True

    End Function

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 役員保証情報ヘッダテーブル[削除→登録]</summary>
    ''' <param name="rdbAcs">
    ''' DBAccess</param>
    ''' <param name="vtblData">
    ''' 役員保証情報ヘッダを表すデータテーブル</param>
    ''' <remarks>
    ''' </remarks>
    ''' -------------------------------------------------------------------------------
    Public Function Save_YakuinHed(ByRef rdbAcs As DBAccess, _
                                    ByVal vtblData As dstYakuinHoshou.TDYAKUINHOSHOHEDDataTable) As Boolean

        Dim strSQL As New StringBuilder
        Dim intRecCnt As Integer

        Try
            ' The rewrite is delete then insert. The delete key comes from the first row only, so
            ' every row is expected to share that key. A row with a different key would be
            ' inserted without its old rows being removed. An empty table throws on Item(0), and
            ' the exception reaches Save_Yakuin.
            strSQL.Append(" DELETE FROM td_YakuinHoshoHed ")
            strSQL.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQL.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))

            ' The delete count is not checked. Deleting zero rows, as on a first save, is normal.
            intRecCnt = rdbAcs.DbUpdate(strSQL.ToString)

            ' Each row becomes its own INSERT. For example, three header rows sharing one key give
            ' one DELETE plus three INSERTs, which is four DbUpdate calls.
            For intI As Integer = 0 To vtblData.Rows.Count - 1
                ' The builder still holds the previous statement, so it is cleared before each
                ' INSERT is built.
                strSQL.Clear()

                '保証対象の登録
                strSQL.Append(" INSERT INTO td_YakuinHoshoHed ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,YakuinRenBan ")
                strSQL.Append(" ,KeieiFutanWariai ")
                strSQL.Append(" ,SentakuPrint ")
                strSQL.Append(" ) VALUES ( ")
                strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(intI).LicenseNo))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).BunsekiRenban))
                strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(intI).RenkeiEditKbnCd))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).YakuinRenBan))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).KeieiFutanWariai))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).SentakuPrint))
                strSQL.Append(" ) ")

                intRecCnt = rdbAcs.DbUpdate(strSQL.ToString)
                ' An insert that reports fewer than one affected row stops the loop and returns
                ' False. Rows inserted so far stay in the open transaction for the caller to roll
                ' back.
                If intRecCnt < 1 Then
                    Return False
                End If
            Next

        Catch ex As Exception
            ' Errors are rethrown so that Save_Yakuin's handler shows them and rolls back.
            Throw ex

        End Try

        Return True

    End Function

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 役員保証情報保証対象_簡易決算[削除→登録]</summary>
    ''' <param name="rdbAcs">
    ''' DBAccess</param>
    ''' <param name="vtblData">
    ''' 役員保証情報保証対象_簡易決算を表すデータテーブル</param>
    ''' <remarks>
    ''' </remarks>
    ''' -------------------------------------------------------------------------------
    Public Function Save_YakuinMeiKani(ByRef rdbAcs As DBAccess, _
                                    ByVal vtblData As dstYakuinHoshou.TDYAKUINHOSHOMEIKANIDataTable) As Boolean

        ' This helper runs second on the caller's connection and transaction. It uses the same
        ' delete-then-insert steps as the header helper, with fewer columns.
        Dim strSQL As New StringBuilder
        Dim intRecCnt As Integer

        Try
            ' The delete uses the key of the first row, so an empty table throws here.
            strSQL.Append(" DELETE FROM td_YakuinHoshoMeiKani ")
            strSQL.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQL.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))

            intRecCnt = rdbAcs.DbUpdate(strSQL.ToString)

            ' One INSERT per row, each carrying YakuinRenBan and HitsuyoHoshoGaku.
            For intI As Integer = 0 To vtblData.Rows.Count - 1
                ' Clear drops the previous statement before the next INSERT is built.
                strSQL.Clear()

                '保証対象の登録
                strSQL.Append(" INSERT INTO td_YakuinHoshoMeiKani ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,YakuinRenBan ")
                strSQL.Append(" ,HitsuyoHoshoGaku ")
                strSQL.Append(" ) VALUES ( ")
                strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(intI).LicenseNo))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).BunsekiRenban))
                strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(intI).RenkeiEditKbnCd))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).YakuinRenBan))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).HitsuyoHoshoGaku))
                strSQL.Append(" ) ")

                intRecCnt = rdbAcs.DbUpdate(strSQL.ToString)
                ' A zero-row insert returns False, and the caller rolls back the whole save.
                If intRecCnt < 1 Then
                    Return False
                End If
            Next

        Catch ex As Exception
            ' Rethrown to the caller, which shows the error and rolls back.
            Throw ex

        End Try

        Return True

    End Function

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 役員保証情報保証対象保証対象_部分BS・JKBS[削除→登録]</summary>
    ''' <param name="rdbAcs">
    ''' DBAccess</param>
    ''' <param name="vtblData">
    ''' 役員保証情報保証対象_部分BS・JKBSを表すデータテーブル</param>
    ''' <remarks>
    ''' </remarks>
    ''' -------------------------------------------------------------------------------
    Public Function Save_YakuinMeiBkJk(ByRef rdbAcs As DBAccess, _
                                    ByVal vtblData As dstYakuinHoshou.TDYAKUINHOSHOMEIBKJKDataTable) As Boolean

        ' This helper runs last. Its columns match the simple helper's, but it targets
        ' td_YakuinHoshoMeiBkJk.
        Dim strSQL As New StringBuilder
        Dim intRecCnt As Integer

        Try
            ' Only first-row keys drive the delete. An empty table raises an exception that the
            ' caller catches.
            strSQL.Append(" DELETE FROM td_YakuinHoshoMeiBkJk ")
            strSQL.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQL.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))

            ' A delete that removes no rows is accepted, just as in the other helpers.
            intRecCnt = rdbAcs.DbUpdate(strSQL.ToString)

            For intI As Integer = 0 To vtblData.Rows.Count - 1
                strSQL.Clear()

                '保証対象の登録
                strSQL.Append(" INSERT INTO td_YakuinHoshoMeiBkJk ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,YakuinRenBan ")
                strSQL.Append(" ,HitsuyoHoshoGaku ")
                strSQL.Append(" ) VALUES ( ")
                strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(intI).LicenseNo))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).BunsekiRenban))
                strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(intI).RenkeiEditKbnCd))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).YakuinRenBan))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intI).HitsuyoHoshoGaku))
                strSQL.Append(" ) ")

                intRecCnt = rdbAcs.DbUpdate(strSQL.ToString)
                ' A zero-row insert returns False, and Save_Yakuin then rolls back all three
                ' tables.
                If intRecCnt < 1 Then
                    Return False
                End If
            Next

        Catch ex As Exception
            ' Rethrown so that the caller's catch handles the message and the rollback.
            Throw ex

        End Try

        ' True means every row of this table was inserted.
        Return True

    End Function

End Module
