''' <summary>
''' Reads and saves figures for one analysis, identified by a license number and an analysis serial
''' number. One function loads linked balance amounts with their summary item names, another loads
''' the saved own-company share valuation row, and a third replaces that row inside a transaction.
''' Each function opens its own DBAccess connection, builds SQL text with DBConvert helpers, and
''' disposes the connection in Finally. Errors are shown through Common.ShowExErrorMsg and are not
''' rethrown; the read functions then return Nothing and the update returns False, so callers must
''' check the result.
''' </summary>
Module basKabuGaisan

#Region "関数"

    ''' <summary>
    ''' 連系金額を取得します
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vstrRenkeiEditKbnCd"></param>
    ''' <returns>連系金額テーブル</returns>
    ''' <remarks>資産の部・負債の部・資本の部、項目名を取得する</remarks>
    Public Function funcSelectZaimuKyoukaForRenkeiKingaku(ByVal vstrLicenseNo As String _
                                                     , ByVal vdecBunsekiRenban As Decimal _
                                                     , ByVal vstrRenkeiEditKbnCd As Decimal) _
                                                     As dstKabuGaisan.TDRENKEIKINGAKUDataTable

        ' The connection is opened only inside the Try below, and the Finally disposes this object
        ' on the success path and the error path alike.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Dim sql As New System.Text.StringBuilder
        ' The empty typed table is passed to DbSelect to give the result its shape, and it is then
        ' replaced by the table DbSelect returns.
        Dim dtTarget As New dstKabuGaisan.TDRENKEIKINGAKUDataTable
        ' SQL文の作成
        sql.Append(" SELECT ")
        sql.Append("  Rkn.LicenseNo ")
        sql.Append(" ,Rkn.BunsekiRenban ")
        sql.Append(" ,Rkn.YouyakuKmkCd ")
        sql.Append(" ,Rkn.RenkeiEditKbnCd ")
        sql.Append(" ,Rkn.BsPlKbnCd ")
        sql.Append(" ,Rkn.RenKeiKinBf5 ")
        sql.Append(" ,Rkn.RenKeiKinBf4 ")
        sql.Append(" ,Rkn.RenKeiKinBf3 ")
        sql.Append(" ,Rkn.RenKeiKinBf2 ")
        sql.Append(" ,Rkn.RenKeiKinBf1 ")
        sql.Append(" ,Rkn.RenKeiKinKityu ")
        sql.Append(" ,Rkn.RenKeiKinYosan ")
        sql.Append(" ,Rkn.RenKeiKinYosanHireiHaibun ")
        ' The item name comes from tm_YouyakuKmk through inner joins, so an amount row whose item
        ' code has no master entry under this analysis header's selection code is left out of the
        ' result.
        sql.Append(" ,Kmk.ObjNml AS KmkNml ")
        sql.Append("   FROM td_RenkeiKingaku Rkn ")
        sql.Append("        INNER JOIN td_BunsekiH Bnh ")
        sql.Append("                ON Rkn.LicenseNo     = Bnh.LicenseNo ")
        sql.Append("               AND Rkn.BunsekiRenban = Bnh.BunsekiRenban ")
        sql.Append("        INNER JOIN tm_YouyakuKmk Kmk ")
        ' The master is matched through td_BunsekiH, so item names follow the header's
        ' HoujinBsSelKbnCd together with the item code and the BS/PL code.
        sql.Append("            ON Bnh.HoujinBsSelKbnCd  = Kmk.HoujinSelKbnCd ")
        sql.Append("               AND Rkn.YouyakuKmkCd      = Kmk.YouyakuKmkCd ")
        sql.Append("               AND Rkn.BsPlKbnCd         = Kmk.BsPlKbnCd ")
        sql.Append("  WHERE Rkn.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        sql.Append("    AND Rkn.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        sql.Append("    AND Rkn.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        ' The BS/PL code is fixed to "1", so only rows with that code are returned, whatever the
        ' other keys are.
        sql.Append("    AND Rkn.BsPlKbnCd       = ").Append(DBConvert.SetSQLStr("1"))
        sql.Append("  ORDER BY ")
        ' The cast sorts item codes as numbers, so "10" comes after "9" and not between "1" and
        ' "2" as a text sort would place it.
        sql.Append("  CAST(Rkn.YouyakuKmkCd AS NUMERIC) ")

        Try
            db.DbConnect()

            ' 実行
            dtTarget = CType(db.DbSelect(sql.ToString, dtTarget), dstKabuGaisan.TDRENKEIKINGAKUDataTable)

            Return dtTarget

        Catch ex As Exception
            ' After the message is shown, Nothing is returned, so a caller that reads rows without
            ' checking for Nothing will fail.
            Call Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 自社株式評価を取得します
    ''' </summary>
    ''' <returns>自社株式評価テーブル</returns>
    ''' <remarks></remarks>
    Public Function funcSelectJisyakabuGaisan(ByVal vstrLicenseNo As String _
                                       , ByVal vdecBunsekiRenban As Decimal _
                                       , ByVal vstrRenkeiEditKbnCd As Decimal) _
                                       As dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Dim sql As New System.Text.StringBuilder
        Dim dtTarget As New dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable
        ' SQL文の作成
        sql.Append(" SELECT ")
        sql.Append("  LicenseNo ")
        sql.Append(" ,BunsekiRenban ")
        sql.Append(" ,RenkeiEditKbnCd ")
        sql.Append(" ,Sisan ")
        sql.Append(" ,Husai ")
        sql.Append(" ,Sihon ")
        sql.Append(" ,HakkouKabusiki ")
        sql.Append(" ,HoyuKabusiki ")
        sql.Append(" ,HoyuKabusikiWariai1 ")
        sql.Append(" ,HoyuKabusikiWariai2 ")
        sql.Append(" ,TotiBoka ")
        sql.Append(" ,TotiJika ")
        sql.Append(" ,EtcBoka ")
        sql.Append(" ,EtcJika ")
        sql.Append(" ,Hukumieki1 ")
        sql.Append(" ,Hukumieki2 ")
        sql.Append(" ,Houjinzei1 ")
        sql.Append(" ,Houjinzei2 ")
        sql.Append(" ,ResultHoyuKabusikiWariai ")
        sql.Append(" ,ResultHukumieki ")
        sql.Append(" ,ResultHoujinzeiHukumieki ")
        sql.Append(" ,ResultJikaGaisan1 ")
        sql.Append(" ,ResultJikaGaisan2 ")
        sql.Append(" ,ResultJika1 ")
        sql.Append(" ,ResultJika2 ")
        sql.Append(" ,ResultKabu1 ")
        sql.Append(" ,ResultKabu2 ")
        sql.Append(" ,ResultKabuHyouka1 ")
        sql.Append(" ,ResultKabuHyouka2 ")
        ' The three filter keys are the ones funcUpdateJisyakabuGaisan writes, so this returns
        ' what the last save stored for the given edit code.
        sql.Append("   FROM td_JisyaKabuGaisanHyouka ")
        sql.Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        sql.Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        sql.Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            db.DbConnect()

            ' 実行
            dtTarget = CType(db.DbSelect(sql.ToString, dtTarget), dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable)

            Return dtTarget

        Catch ex As Exception
            ' As in the linked-amount read, an error yields Nothing after the message, and the
            ' Finally still disposes the connection.
            Call Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

    End Function


    ''' <summary>
    ''' 自社株式評価を更新します
    ''' </summary>
    ''' <param name="dtTarget"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function funcUpdateJisyakabuGaisan(ByVal dtTarget As dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable _
                                                     , ByVal vstrRenkeiEditKbnCd As Decimal _
                                                     , ByVal vstrFunctionID As String _
                                                     , ByVal visFirst As Boolean) As Boolean


        ' The result stays False until the commit below has run, so any early exit reports
        ' failure.
        Dim blnRet As Boolean = False ' 関数戻り値用

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)     ' DBアクセスオブジェクト
        Dim intRtn As Integer                                              ' 更新リターン(成功=1以上/失敗=0以下)
        Dim sql As New System.Text.StringBuilder                           ' SQL文
        Dim sqlInsert As New System.Text.StringBuilder                     ' 登録用のSQL文

        Try
            ' DB接続
            db.DbConnect()

            ' トランザクションの開始
            db.DbBeginTrans()

            '------------------------------------------------------------------------------------------
            ' 自社株式評価の削除SQL文作成
            '------------------------------------------------------------------------------------------
            sql.Length = 0

            ' The old valuation is deleted before the insert in the same transaction, so together
            ' the two statements act as a replace that is committed or rolled back as one.
            sql.Append(" DELETE td_JisyaKabuGaisanHyouka ")
            sql.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(dtTarget(0).LicenseNo))
            sql.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(dtTarget(0).BunsekiRenban))
            ' With edit code 2, only rows that carry code 2 are deleted. With any other code,
            ' every valuation row for this license and analysis is deleted whatever its code. For
            ' example, a save with code 1 removes both the code 1 and code 2 rows, but a save with
            ' code 2 leaves the code 1 row in place.
            If vstrRenkeiEditKbnCd = "2" Then
                sql.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            End If

            ' SQL文実行
            intRtn = db.DbUpdate(sql.ToString)

            '------------------------------------------------------------------------------------------
            ' 自社株式評価の登録SQL文作成
            '------------------------------------------------------------------------------------------
            sqlInsert.Length = 0

            sqlInsert.Append(" INSERT INTO td_JisyaKabuGaisanHyouka ( ")
            sqlInsert.Append("  LicenseNo ")
            sqlInsert.Append(" ,BunsekiRenban ")
            sqlInsert.Append(" ,RenkeiEditKbnCd ")
            sqlInsert.Append(" ,Sisan ")
            sqlInsert.Append(" ,Husai ")
            sqlInsert.Append(" ,Sihon ")
            sqlInsert.Append(" ,HakkouKabusiki ")
            sqlInsert.Append(" ,HoyuKabusiki ")
            sqlInsert.Append(" ,HoyuKabusikiWariai1 ")
            sqlInsert.Append(" ,HoyuKabusikiWariai2 ")
            sqlInsert.Append(" ,TotiBoka ")
            sqlInsert.Append(" ,TotiJika ")
            sqlInsert.Append(" ,EtcBoka ")
            sqlInsert.Append(" ,EtcJika ")
            sqlInsert.Append(" ,Hukumieki1 ")
            sqlInsert.Append(" ,Hukumieki2 ")
            sqlInsert.Append(" ,Houjinzei1 ")
            sqlInsert.Append(" ,Houjinzei2 ")
            sqlInsert.Append(" ,ResultHoyuKabusikiWariai ")
            sqlInsert.Append(" ,ResultHukumieki ")
            sqlInsert.Append(" ,ResultHoujinzeiHukumieki ")
            sqlInsert.Append(" ,ResultJikaGaisan1 ")
            sqlInsert.Append(" ,ResultJikaGaisan2 ")
            sqlInsert.Append(" ,ResultJika1 ")
            sqlInsert.Append(" ,ResultJika2 ")
            sqlInsert.Append(" ,ResultKabu1 ")
            sqlInsert.Append(" ,ResultKabu2 ")
            sqlInsert.Append(" ,ResultKabuHyouka1 ")
            sqlInsert.Append(" ,ResultKabuHyouka2 ")
            sqlInsert.Append(" ) VALUES ( ")

            ' 値取得のためにコピー
            With dtTarget(0)
                ' Only the first row of the table is written. An empty table already fails at
                ' dtTarget(0) in the delete step, and the Catch turns that into False.
                sqlInsert.Append("  ").Append(DBConvert.SetSQLStr(.LicenseNo))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.BunsekiRenban))
                ' The stored edit code comes from the parameter, not from the row's own
                ' RenkeiEditKbnCd column, so the delete filter and the inserted key come from the
                ' same value.
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.Sisan))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.Husai))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.Sihon))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.HakkouKabusiki))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.HoyuKabusiki))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.HoyuKabusikiWariai1))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.HoyuKabusikiWariai2))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.TotiBoka))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.TotiJika))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.EtcBoka))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.EtcJika))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.Hukumieki1))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.Hukumieki2))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.Houjinzei1))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.Houjinzei2))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultHoyuKabusikiWariai))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultHukumieki))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultHoujinzeiHukumieki))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultJikaGaisan1))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultJikaGaisan2))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultJika1))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultJika2))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultKabu1))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultKabu2))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultKabuHyouka1))
                sqlInsert.Append(" ,").Append(DBConvert.SetSQLNum(.ResultKabuHyouka2))
            End With

            sqlInsert.Append(" ) ")

            ' SQL文実行
            intRtn = db.DbUpdate(sqlInsert.ToString)

            ' 更新に失敗している場合、処理を終了する
            If intRtn < 1 Then
                ' ロールバック
                db.DbRollback()
                Return False
            End If

            ' 初回処理ではないなら
            If Not visFirst Then
                ComDataUpdate.Update_tdBunsekiState(dtTarget(0).LicenseNo, dtTarget(0).BunsekiRenban, vstrFunctionID, db)
                ComDataUpdate.Update_HenkoYmd(dtTarget(0).LicenseNo, dtTarget(0).BunsekiRenban, db)
            End If

            ' コミット
            db.DbCommit()

            ' blnRet is set only after the commit has returned without error, so True means the
            ' delete, the insert and any state updates were all committed.
            blnRet = True

        Catch ex As Exception
            ' Any exception from the connection, the SQL or the state updates is shown to the user
            ' and reported as False, and the Finally still disposes the connection.
            Call Common.ShowExErrorMsg(ex)
            Return False

        Finally
            ' DB切断
            db.DbDispose()

        End Try

        ' This is reached only after a commit that did not throw, because the rollback branch and
        ' the Catch both return False earlier.
        Return blnRet
    End Function

#End Region

End Module
