' Reads and saves the figures for one analysis, picked by license number and analysis sequence, by
' building SQL text in StringBuilders and running it through DBAccess. One query returns the
' linked amounts for either the balance sheet or the income statement, joined to the summary item
' master for their names. Another query returns the strategy target row. The update replaces that
' row by deleting and then inserting, inside one transaction. Each method opens its own DBAccess,
' connects, and disposes it in Finally whether or not the call succeeded; read failures come back
' as Nothing and update failures as False, after an error message is shown.
Imports System.Text

Imports RiskAnalysis.DBConvert

Module basZaiKyouka03

    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <param name="vstrBsPlKbnCd">B/S、P/L区分コード</param>
    ''' <remarks>指定されたライセンスNoと分析連番の
    '''          貸借対照表または損益計算書の連携金額のデータテーブルを返します。</remarks>
    Public Function funcSelectZaimuKyoukaForRenkeiKingaku(ByVal vstrLicenseNo As String, _
                                             ByVal vdecBunsekiRenban As Decimal, _
                                             ByVal vstrRenkeiEditKbnCd As Decimal, _
                                             ByVal vstrBsPlKbnCd As String) As dstZaikyouka03.TDRENKEIKINGAKUDataTable

        'DBアクセスインスタンス化
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dtRet As dstZaikyouka03.TDRENKEIKINGAKUDataTable
        Dim sbSQL As New StringBuilder

        ' An empty typed table is created first and passed to DbSelect; the table that DbSelect
        ' returns then replaces it as the result.
        dtRet = New dstZaikyouka03.TDRENKEIKINGAKUDataTable

        '文字列連結でSQL文を作成
        sbSQL.Append(" SELECT ")
        sbSQL.Append("  Rkn.LicenseNo ")
        sbSQL.Append(" ,Rkn.BunsekiRenban ")
        sbSQL.Append(" ,Rkn.YouyakuKmkCd ")
        sbSQL.Append(" ,Rkn.RenkeiEditKbnCd ")
        sbSQL.Append(" ,Rkn.BsPlKbnCd ")
        sbSQL.Append(" ,Rkn.RenKeiKinBf5 ")
        sbSQL.Append(" ,Rkn.RenKeiKinBf4 ")
        sbSQL.Append(" ,Rkn.RenKeiKinBf3 ")
        sbSQL.Append(" ,Rkn.RenKeiKinBf2 ")
        sbSQL.Append(" ,Rkn.RenKeiKinBf1 ")
        sbSQL.Append(" ,Rkn.RenKeiKinKityu ")
        sbSQL.Append(" ,Rkn.RenKeiKinYosan ")
        sbSQL.Append(" ,Rkn.RenKeiKinYosanHireiHaibun ")
        sbSQL.Append(" ,Kmk.ObjNml AS KmkNml ")
        sbSQL.Append("   FROM td_RenkeiKingaku Rkn ")
        ' The inner join to the analysis header keeps only linked amounts whose analysis exists
        ' there, and it supplies the selection codes used to choose item names.
        sbSQL.Append("        INNER JOIN td_BunsekiH Bnh ")
        sbSQL.Append("                ON Rkn.LicenseNo     = Bnh.LicenseNo ")
        sbSQL.Append("               AND Rkn.BunsekiRenban = Bnh.BunsekiRenban ")
        sbSQL.Append("        INNER JOIN tm_YouyakuKmk Kmk ")
        ' B/S、P/L区分コードが"1"の場合
        If vstrBsPlKbnCd.Equals("1") Then
            ' When the B/S, P/L code is "1", item master rows are matched on the header's balance
            ' sheet selection code. Any other value, including an unexpected one, goes to the
            ' income statement selection code in the Else branch.
            sbSQL.Append("            ON Bnh.HoujinBsSelKbnCd  = Kmk.HoujinSelKbnCd ")
        Else
            sbSQL.Append("            ON Bnh.HoujinPlSelKbnCd  = Kmk.HoujinSelKbnCd ")
        End If
        ' Item code and B/S, P/L code must also match, so a linked amount with no master row of
        ' the chosen selection kind is dropped, not returned with an empty name.
        sbSQL.Append("               AND Rkn.YouyakuKmkCd      = Kmk.YouyakuKmkCd ")
        sbSQL.Append("               AND Rkn.BsPlKbnCd         = Kmk.BsPlKbnCd ")
        sbSQL.Append("  WHERE Rkn.LicenseNo       = ").Append(SetSQLStr(vstrLicenseNo))
        sbSQL.Append("    AND Rkn.BunsekiRenban   = ").Append(SetSQLNum(vdecBunsekiRenban))
        sbSQL.Append("    AND Rkn.RenkeiEditKbnCd = ").Append(SetSQLStr(vstrRenkeiEditKbnCd))
        sbSQL.Append("    AND Rkn.BsPlKbnCd       = ").Append(SetSQLStr(vstrBsPlKbnCd))
        sbSQL.Append("  ORDER BY ")
        ' Item codes are sorted as numbers, so "10" comes after "9"; a plain text sort would put
        ' it straight after "1".
        sbSQL.Append("  CAST(Rkn.YouyakuKmkCd AS NUMERIC) ")

        Try
            ' DB接続
            db.DbConnect()

            '対象データ取得（要約科目名はZaiKyouka01フォームで表示されているものを表示する）
            dtRet = db.DbSelect(sbSQL.ToString(), dtRet)

            Return dtRet

        Catch ex As Exception
            ' The error is shown here and not rethrown; the Finally block still disconnects before
            ' the caller receives Nothing.
            Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 指定されたライセンスNo. 分析連番に該当する
    ''' 財務強化戦略目標金額データを格納する
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo.</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>財務強化戦略データテーブル</returns>
    Public Function funcSelectZaimuKyoukaSenryakuKingaku(ByVal vstrLicenseNo As String, _
                                             ByVal vdecBunsekiRenban As Decimal, _
                                             ByVal vstrRenkeiEditKbnCd As Decimal) As dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable

        'DBアクセスインスタンス化
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dtRet As dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable
        Dim sbSQL As New StringBuilder

        dtRet = New dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable

        '文字列連結でSQL文を作成
        sbSQL.Append(" SELECT ")
        sbSQL.Append("  LicenseNo ")
        sbSQL.Append(" ,BunsekiRenban ")
        sbSQL.Append(" ,RenkeiEditKbnCd ")
        sbSQL.Append(" ,ZeibikiMaeRieki ")
        sbSQL.Append(" ,GenkaSyokyaku ")
        sbSQL.Append(" ,GinkoHensai ")
        sbSQL.Append(" ,Total1 ")
        sbSQL.Append(" ,ZeibikiGoRieki ")
        sbSQL.Append(" ,Total2 ")
        sbSQL.Append(" ,EigyoCashFlow ")
        sbSQL.Append(" ,TosiCashFlow ")
        sbSQL.Append(" ,Total3 ")
        sbSQL.Append(" ,GenkinYokinZoka ")
        sbSQL.Append(" ,GenkinYokinZokaBiko ")
        sbSQL.Append(" ,Total4 ")
        sbSQL.Append(" ,Nen ")
        sbSQL.Append("   FROM td_ZaiKyoukaSenryaku ")
        sbSQL.Append("  WHERE LicenseNo       = ").Append(SetSQLStr(vstrLicenseNo))
        sbSQL.Append("    AND BunsekiRenban   = ").Append(SetSQLNum(vdecBunsekiRenban))
        ' The edit code always narrows this read, unlike the delete in the update method, which
        ' narrows only for code 2.
        sbSQL.Append("    AND RenkeiEditKbnCd = ").Append(SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            ' DB接続
            db.DbConnect()

            '対象データ取得
            dtRet = db.DbSelect(sbSQL.ToString(), dtRet)

            Return dtRet

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            ' Failure gives Nothing, while a successful query with no matching row gives an empty
            ' table, so callers can tell the two apart.
            Return Nothing
        Finally
            'DB切断
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 財務強化戦略データを更新する
    ''' </summary>
    ''' <param name="dtTarget">更新するデータ</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <param name="vstrFunctionID">機能ID</param>
    ''' <param name="visFirst">初回かどうかを判断するフラグ</param>
    ''' <returns>True:成功、False：失敗</returns>
    Public Function funcUpdateZaimuKyoukaSenryakuKingaku(ByVal dtTarget As dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable, _
                                                         ByVal vstrRenkeiEditKbnCd As Decimal, _
                                                         ByVal vstrFunctionID As String, _
                                                         ByVal visFirst As Boolean) As Boolean

        Dim db As DBAccess
        Dim iUpdCnt As Integer
        Dim rtn As Boolean
        Dim sbSQL As StringBuilder
        Dim sbInsert As StringBuilder

        rtn = False
        db = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        sbSQL = New StringBuilder
        sbInsert = New StringBuilder

        ' Only row 0 of dtTarget supplies the key and the values, so any further rows are ignored.
        ' An empty table throws at dtTarget(0) and the method ends with False through the Catch.
        Try

            '------------------------
            'DB接続
            '------------------------
            db.DbConnect()

            'トランザクション開始
            db.DbBeginTrans()

            '------------------------
            '財務強化戦略データ削除
            '------------------------
            sbSQL.Length = 0
            ' The existing rows are removed first and the row is then inserted again, all between
            ' DbBeginTrans and DbCommit.
            sbSQL.Append(" DELETE td_ZaiKyoukaSenryaku ")
            sbSQL.Append(" WHERE LicenseNo       = ").Append(SetSQLStr(dtTarget(0).LicenseNo))
            sbSQL.Append("   AND BunsekiRenban   = ").Append(SetSQLNum(dtTarget(0).BunsekiRenban))
            ' 連携編集区分コードが"2"の場合
            If CType(vstrRenkeiEditKbnCd, Double) = CType("2", Double) Then
                ' The delete is narrowed to one code only when the edit code equals 2 numerically.
                ' For any other code, such as 1, every row of this license number and analysis
                ' sequence is deleted, including rows stored under code 2. With 2 (or 2.0), rows
                ' under other codes are kept.
                sbSQL.Append("   AND RenkeiEditKbnCd = ").Append(SetSQLStr(vstrRenkeiEditKbnCd))
            End If
            ' The delete count is not checked, so deleting zero rows on a first save is not
            ' treated as an error.
            iUpdCnt = db.DbUpdate(sbSQL.ToString)

            '------------------------
            '財務強化戦略データ追加
            '------------------------
            sbInsert.Length = 0
            sbInsert.Append(" INSERT INTO td_ZaiKyoukaSenryaku ( ")
            sbInsert.Append("  LicenseNo ")
            sbInsert.Append(" ,BunsekiRenban ")
            sbInsert.Append(" ,RenkeiEditKbnCd ")
            sbInsert.Append(" ,ZeibikiMaeRieki ")
            sbInsert.Append(" ,GenkaSyokyaku ")
            sbInsert.Append(" ,GinkoHensai ")
            sbInsert.Append(" ,Total1 ")
            sbInsert.Append(" ,ZeibikiGoRieki ")
            sbInsert.Append(" ,Total2 ")
            sbInsert.Append(" ,EigyoCashFlow ")
            sbInsert.Append(" ,TosiCashFlow ")
            sbInsert.Append(" ,Total3 ")
            sbInsert.Append(" ,GenkinYokinZoka ")
            sbInsert.Append(" ,GenkinYokinZokaBiko ")
            sbInsert.Append(" ,Total4 ")
            sbInsert.Append(" ,Nen ")
            sbInsert.Append(" ) VALUES ( ")

            With dtTarget(0)
                sbInsert.Append("  ").Append(SetSQLStr(.LicenseNo))
                sbInsert.Append(" ,").Append(SetSQLNum(.BunsekiRenban))
                ' The edit code column takes the parameter, not the row's own value, so the row is
                ' stored under the code passed to this method.
                sbInsert.Append(" ,").Append(SetSQLStr(vstrRenkeiEditKbnCd))
                sbInsert.Append(" ,").Append(SetSQLNum(.ZeibikiMaeRieki))
                sbInsert.Append(" ,").Append(SetSQLNum(.GenkaSyokyaku))
                sbInsert.Append(" ,").Append(SetSQLNum(.GinkoHensai))
                sbInsert.Append(" ,").Append(SetSQLNum(.Total1))
                sbInsert.Append(" ,").Append(SetSQLNum(.ZeibikiGoRieki))
                sbInsert.Append(" ,").Append(SetSQLNum(.Total2))
                sbInsert.Append(" ,").Append(SetSQLNum(.EigyoCashFlow))
                sbInsert.Append(" ,").Append(SetSQLNum(.TosiCashFlow))
                sbInsert.Append(" ,").Append(SetSQLNum(.Total3))
                sbInsert.Append(" ,").Append(SetSQLNum(.GenkinYokinZoka))
                ' The remark is written as a quoted literal with each single quote doubled, so the
                ' text it's is sent as 'it''s'.
                sbInsert.Append(" ,'").Append(Replace(.GenkinYokinZokaBiko, "'", "''")).Append("'")
                sbInsert.Append(" ,").Append(SetSQLNum(.Total4))
                sbInsert.Append(" ,").Append(SetSQLStr(.Nen))
            End With

            sbInsert.Append(" ) ")

            iUpdCnt = db.DbUpdate(sbInsert.ToString)
            ' If fewer than one row was inserted, the delete is rolled back as well and failure is
            ' reported; Finally still disposes the connection.
            If iUpdCnt < 1 Then
                'ロールバック
                db.DbRollback()

                '処理失敗
                Return False
            End If

            ' On a first save the analysis status and change date are left as they are. Otherwise
            ' both are updated on this same db object, so they are committed together with the new
            ' row.
            If visFirst = False Then
                '------------------------
                '分析ステータス更新
                '------------------------
                ComDataUpdate.Update_tdBunsekiState(dtTarget(0).LicenseNo, _
                                      dtTarget(0).BunsekiRenban, _
                                      vstrFunctionID, _
                                      db)

                '------------------------
                '変更年月日更新
                '------------------------
                ComDataUpdate.Update_HenkoYmd(dtTarget(0).LicenseNo, _
                                dtTarget(0).BunsekiRenban, _
                                db)
            End If

            'トランザクション確定
            db.DbCommit()

            rtn = True

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)

            '処理失敗
            Return False

        Finally

            'DB切断
            db.DbDispose()

        End Try

        ' This line is reached only after a successful commit, so rtn is True here; every failure
        ' path has already returned False.
        Return rtn

    End Function


End Module
