''' <summary>
''' Three read functions each open their own short-timeout DBAccess connection, build SQL text with
''' DBConvert literals, fill a typed dstTaishoku01 table through DbSelect, and always dispose the
''' connection in Finally. On any exception they show the error through ShowExErrorMsg and return
''' Nothing, so callers must check for Nothing before using rows. Save_Taishoku01 writes the edited
''' dataset back in one transaction. For each of two tables it deletes the rows under one key and
''' then inserts every row again. It then calls Update_tdBunsekiState and Update_HenkoYmd on the
''' same connection and commits only after all of these steps.
''' </summary>
Module basTaishoku01
    ''' <summary>
    ''' DB接続処理(SQL文発行）[tm_YakushokuSettei]
    ''' </summary>
    Public Function Select_tmYakushokuSettei() As dstTaishoku01.TMYAKUSHOKUSETTEIDataTable

        ' DBアクセスクラスをインスタンス化(DBアクセス)
        Dim cnDB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        'SQL文格納用
        Dim sbSQL As New System.Text.StringBuilder
        ' The empty typed table is handed to DbSelect as the schema to fill, but the value
        ' returned is whatever table DbSelect returns.
        Dim daTaiSeiKS As New dstTaishoku01.TMYAKUSHOKUSETTEIDataTable

        'SQL文の設定
        sbSQL.Length = 0
        sbSQL.Append(" SELECT ")
        sbSQL.Append("  YakushokuCd ")
        sbSQL.Append(" ,YakuSyokuNml ")
        sbSQL.Append(" ,KousekiRate ")
        sbSQL.Append(" ,KoroKasanRate ")
        sbSQL.Append(" FROM tm_YakushokuSettei ")
        sbSQL.Append(" ORDER BY ")
        ' Casting the code to NUMERIC sorts numerically, so '10' follows '9' instead of falling
        ' between '1' and '2' as text would. A code that cannot be cast makes the query fail,
        ' which lands in Catch and returns Nothing.
        sbSQL.Append("  CAST(YakushokuCd AS NUMERIC) ")

        Try
            '******************************************************************
            'データベースに接続
            '******************************************************************
            cnDB.DbConnect()

            '******************************************************************
            'データの取得
            '******************************************************************
            Dim prmTable = DirectCast(daTaiSeiKS, DataTable)
            ' The SQL runs only after DbConnect succeeds; a connect failure also goes to Catch.
            Dim OutputData As DataTable = cnDB.DbSelect(sbSQL.ToString(), prmTable)
            daTaiSeiKS = DirectCast(prmTable, dstTaishoku01.TMYAKUSHOKUSETTEIDataTable)

            ' DirectCast requires DbSelect to return an actual TMYAKUSHOKUSETTEIDataTable; a plain
            ' DataTable would throw InvalidCastException here, handled like any other error.
            daTaiSeiKS = DirectCast(OutputData, dstTaishoku01.TMYAKUSHOKUSETTEIDataTable)

        Catch ex As Exception
            '例外が発生した時の処理
            Call ShowExErrorMsg(ex)

            ' Finally still runs DbDispose before this Nothing reaches the caller.
            Return Nothing
        Finally
            'DB接続解除
            cnDB.DbDispose()
        End Try

        ' On success the table may hold zero rows when the master table is empty.
        Return daTaiSeiKS
    End Function

    ''' <summary>
    ''' DB接続処理(SQL文発行）[td_TaishokuKouseki]
    ''' </summary>
    Public Function Select_tdTaishokuKouseki(ByVal vstrLicenseNo As String, _
                                             ByVal vdecBunsekiRenban As Decimal, _
                                             ByVal vstrRenkeiEditKbnCd As String, _
                                             ByVal vstrKinGakuTaniCd As String, _
                                             ByVal vstrReCalcKbnCd As String) As dstTaishoku01.TDTAISHOKUKOUSEKIDataTable

        ' DBアクセスクラスをインスタンス化(DBアクセス)
        Dim cnDB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        'SQL文格納用
        Dim sbSQL As New System.Text.StringBuilder
        Dim daTaiSeiKS As New dstTaishoku01.TDTAISHOKUKOUSEKIDataTable

        'SQL文の設定
        sbSQL.Length = 0
        sbSQL.Append(" SELECT ")
        ' Only the exact string "2" selects the joined recalculation query; any other value
        ' returns fixed defaults. This test sits before the Try, so a Nothing argument throws
        ' NullReferenceException straight to the caller instead of showing the message.
        If vstrReCalcKbnCd.Equals("2") Then
            ' 再計算モードの場合
            sbSQL.Append("  Yak.LicenseNo ")
            sbSQL.Append(" ,Yak.BunsekiRenban ")
            sbSQL.Append(" ,Yak.RenkeiEditKbnCd ")
            sbSQL.Append(" ,Yak.YakuinRenBan ")
            ' isnull fills columns for members with no saved row in the LEFT JOIN. It uses '' for
            ' codes, 0 for numbers and 1 for PrintKbn, matching the literal defaults of the other
            ' branch.
            sbSQL.Append(" ,isnull(Tai.YakushokuCd, '') as YakushokuCd ")
            sbSQL.Append(" ,isnull(Tai.YakuinShuninAge, 0) as YakuinShuninAge ")
            sbSQL.Append(" ,isnull(Tai.TaishokuYoteiAge, 0) as TaishokuYoteiAge ")
            ' Amount columns pass through dbo.f_ChgTaniKingaku together with vstrKinGakuTaniCd as
            ' a quoted literal. Null saved amounts become 0 before the call.
            sbSQL.Append(" ,dbo.f_ChgTaniKingaku(isnull(Tai.LastHoshuTsukigaku, 0), ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") as LastHoshuTsukigaku ")
            sbSQL.Append(" ,isnull(Tai.LastYakushokuCd, '') as LastYakushokuCd ")
            sbSQL.Append(" ,dbo.f_ChgTaniKingaku(isnull(Tai.TaishokuKin, 0), ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") as TaishokuKin ")
            sbSQL.Append(" ,dbo.f_ChgTaniKingaku(isnull(Tai.KoroKasanKin, 0), ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") as KoroKasanKin ")
            sbSQL.Append(" ,dbo.f_ChgTaniKingaku(isnull(Tai.ChoiKinGyomuChu, 0), ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") as ChoiKinGyomuChu ")
            sbSQL.Append(" ,dbo.f_ChgTaniKingaku(isnull(Tai.ChoiKinGyomuGai, 0), ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") as ChoiKinGyomuGai ")
            sbSQL.Append(" ,isnull(Tai.PrintKbn, 1) as PrintKbn ")
            sbSQL.Append(" ,isnull(Tai.IchinenGaku, 0) as IchinenGaku ")
            sbSQL.Append(" ,Yak.YakuinNml ")
            sbSQL.Append(" ,Yak.Nenrei ")
        Else
            ' 再計算モードでない場合
            sbSQL.Append("  Yak.LicenseNo ")
            sbSQL.Append(" ,Yak.BunsekiRenban ")
            sbSQL.Append(" ,Yak.RenkeiEditKbnCd ")
            sbSQL.Append(" ,Yak.YakuinRenBan ")
            ' This list must keep the same column names and order as the recalculation branch, so
            ' both modes fill the same typed table.
            sbSQL.Append(" ,'' as YakushokuCd ")
            sbSQL.Append(" ,0  as YakuinShuninAge ")
            sbSQL.Append(" ,0  as TaishokuYoteiAge ")
            sbSQL.Append(" ,0  as LastHoshuTsukigaku ")
            sbSQL.Append(" ,'' as LastYakushokuCd ")
            sbSQL.Append(" ,0  as TaishokuKin ")
            sbSQL.Append(" ,0  as KoroKasanKin ")
            sbSQL.Append(" ,0  as ChoiKinGyomuChu ")
            sbSQL.Append(" ,0  as ChoiKinGyomuGai ")
            sbSQL.Append(" ,1  as PrintKbn ")
            sbSQL.Append(" ,0  as IchinenGaku ")
            sbSQL.Append(" ,Yak.YakuinNml ")
            sbSQL.Append(" ,Yak.Nenrei ")
        End If
        ' Every output row starts from td_RenkeiYakuin, so the member list comes from that table
        ' in both modes.
        sbSQL.Append(" FROM td_RenkeiYakuin Yak ")
        If vstrReCalcKbnCd.Equals("2") Then
            ' 再計算モードの場合
            sbSQL.Append("      LEFT JOIN td_TaishokuKouseki Tai ")
            ' The join matches on all four key columns, so each member pairs only with its own
            ' saved row. Members with no saved row still appear with the defaults above.
            sbSQL.Append("             ON Yak.LicenseNo       = Tai.LicenseNo ")
            sbSQL.Append("            AND Yak.BunsekiRenban   = Tai.BunsekiRenban ")
            sbSQL.Append("            AND Yak.RenkeiEditKbnCd = Tai.RenkeiEditKbnCd ")
            sbSQL.Append("            AND Yak.YakuinRenBan    = Tai.YakuinRenBan ")
        End If
        ' Filter values are embedded as literals produced by DBConvert. YakuinRenBan is not
        ' filtered, so every member under the license, sequence number and edit code is returned.
        sbSQL.Append(" WHERE Yak.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        sbSQL.Append("   AND Yak.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        sbSQL.Append("   AND Yak.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        sbSQL.Append(" ORDER BY ")
        ' Rows come back in YakuinRenBan order, the order the save later inserts them in.
        sbSQL.Append("  Yak.YakuinRenBan ")

        Try
            '******************************************************************
            'データベースに接続
            '******************************************************************
            cnDB.DbConnect()

            '******************************************************************
            'データの取得
            '******************************************************************
            Dim prmTable = DirectCast(daTaiSeiKS, DataTable)
            Dim OutputData As DataTable = cnDB.DbSelect(sbSQL.ToString(), prmTable)
            daTaiSeiKS = DirectCast(prmTable, dstTaishoku01.TDTAISHOKUKOUSEKIDataTable)

            ' As above, a returned table of another type throws InvalidCastException and leads to
            ' Nothing.
            daTaiSeiKS = DirectCast(OutputData, dstTaishoku01.TDTAISHOKUKOUSEKIDataTable)

        Catch ex As Exception
            '例外が発生した時の処理
            Call ShowExErrorMsg(ex)

            ' Nothing is returned only after the error is shown; Finally disposes the connection.
            Return Nothing
        Finally
            'DB接続解除
            cnDB.DbDispose()
        End Try

        Return daTaiSeiKS
    End Function

    ''' <summary>
    ''' DB接続処理(SQL文発行）[td_YakushokuSetteiTaiKouseki]
    ''' </summary>
    Public Function Select_tdYakushokuSetteiTaiKouseki(ByVal vstrLicenseNo As String, _
                                                       ByVal vdecBunsekiRenban As Decimal, _
                                                       ByVal vstrRenkeiEditKbnCd As String) As dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable

        ' DBアクセスクラスをインスタンス化(DBアクセス)
        Dim cnDB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        'SQL文格納用
        Dim sbSQL As New System.Text.StringBuilder
        Dim daTaiSeiKS As New dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable

        'SQL文の設定
        sbSQL.Length = 0
        sbSQL.Append(" SELECT ")
        sbSQL.Append("  LicenseNo ")
        sbSQL.Append(" ,BunsekiRenban ")
        sbSQL.Append(" ,RenkeiEditKbnCd ")
        sbSQL.Append(" ,YakushokuCd ")
        sbSQL.Append(" ,YakuSyokuNml ")
        sbSQL.Append(" ,KousekiRate ")
        sbSQL.Append(" ,KoroKasanRate ")
        sbSQL.Append(" FROM td_YakushokuSetteiTaiKouseki ")
        ' This per-key copy has the same YakushokuCd, name and rate columns as the unfiltered
        ' master read in Select_tmYakushokuSettei.
        sbSQL.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        sbSQL.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        sbSQL.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        sbSQL.Append(" ORDER BY ")
        ' Numeric ordering, as in the master read; a non-numeric code fails the query.
        sbSQL.Append("  CAST(YakushokuCd AS NUMERIC) ")

        Try
            '******************************************************************
            'データベースに接続
            '******************************************************************
            cnDB.DbConnect()

            '******************************************************************
            'データの取得
            '******************************************************************
            Dim prmTable = DirectCast(daTaiSeiKS, DataTable)
            Dim OutputData As DataTable = cnDB.DbSelect(sbSQL.ToString(), prmTable)
            daTaiSeiKS = DirectCast(prmTable, dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable)

            daTaiSeiKS = DirectCast(OutputData, dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable)

        Catch ex As Exception
            '例外が発生した時の処理
            Call ShowExErrorMsg(ex)

            Return Nothing
        Finally
            'DB接続解除
            cnDB.DbDispose()
        End Try

        Return daTaiSeiKS
    End Function

    ''' <summary>
    ''' DB接続処理(SQL文発行）[td_TaishokuKouseki]
    '''                       [td_YakushokuSetteiTaiKouseki]
    ''' </summary>
    Public Function Save_Taishoku01(ByVal vdstData As dstTaishoku01, _
                                    ByVal vstrFunctionID As String) As Boolean

        ' DBアクセスクラスをインスタンス化(DBアクセス)
        Dim cnDB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        'SQL文
        Dim iResultCnt As Integer
        ' sbSQL holds each DELETE and sbSQL2 each INSERT; both are cleared before reuse.
        Dim sbSQL As New System.Text.StringBuilder
        Dim sbSQL2 As New System.Text.StringBuilder
        Dim sbWhere As New System.Text.StringBuilder


        ' Connect and BeginTrans sit inside the Try, so a failure in either is also reported and
        ' returns False.
        Try
            'DBに接続
            cnDB.DbConnect()

            'DBをトランザクション単位
            cnDB.DbBeginTrans()

            '削除{DELETE}　※新たに生成し直す為
            sbSQL.Length = 0
            sbSQL.Append(" DELETE td_TaishokuKouseki ")
            ' The key comes from row 0 only. An empty TDTAISHOKUKOUSEKI table throws here, which
            ' rolls back and returns False. Rows are expected to share this key, because only this
            ' key's rows are deleted before the inserts.
            sbSQL.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vdstData.TDTAISHOKUKOUSEKI(0).LicenseNo))
            sbSQL.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdstData.TDTAISHOKUKOUSEKI(0).BunsekiRenban))
            sbSQL.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vdstData.TDTAISHOKUKOUSEKI(0).RenkeiEditKbnCd))

            ' The deleted-row count is not checked; zero is normal when nothing was saved for this
            ' key before.
            iResultCnt = cnDB.DbUpdate(sbSQL.ToString())

            '追加{INSERT}
            For i As Integer = 0 To vdstData.TDTAISHOKUKOUSEKI.Rows.Count - 1
                ' Reset per row so each INSERT holds exactly one row's values.
                sbSQL2.Length = 0
                sbSQL2.Append(" INSERT INTO td_TaishokuKouseki ( ")
                sbSQL2.Append("  LicenseNo ")
                sbSQL2.Append(" ,BunsekiRenban ")
                sbSQL2.Append(" ,RenkeiEditKbnCd ")
                sbSQL2.Append(" ,YakuinRenBan ")
                sbSQL2.Append(" ,YakushokuCd ")
                sbSQL2.Append(" ,YakuinShuninAge ")
                sbSQL2.Append(" ,TaishokuYoteiAge ")
                sbSQL2.Append(" ,LastHoshuTsukigaku ")
                sbSQL2.Append(" ,LastYakushokuCd ")
                sbSQL2.Append(" ,TaishokuKin ")
                sbSQL2.Append(" ,KoroKasanKin ")
                sbSQL2.Append(" ,ChoiKinGyomuChu ")
                sbSQL2.Append(" ,ChoiKinGyomuGai ")
                sbSQL2.Append(" ,PrintKbn ")
                sbSQL2.Append(" ,IchinenGaku ")
                sbSQL2.Append(" ) VALUES ( ")
                ' Each column is written as a literal in the same order as the column list above.
                ' The name and age columns feed no other column here.
                With vdstData.TDTAISHOKUKOUSEKI(i)
                    sbSQL2.Append("  ").Append(DBConvert.SetSQLStr(.LicenseNo))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.BunsekiRenban))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.YakuinRenBan))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLStr(.YakushokuCd))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.YakuinShuninAge))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.TaishokuYoteiAge))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.LastHoshuTsukigaku))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLStr(.LastYakushokuCd))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.TaishokuKin))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.KoroKasanKin))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.ChoiKinGyomuChu))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.ChoiKinGyomuGai))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.PrintKbn))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.IchinenGaku))
                End With
                sbSQL2.Append(" ) ")

                iResultCnt = cnDB.DbUpdate(sbSQL2.ToString())

                ' An insert reporting fewer than one affected row undoes everything in the
                ' transaction, including the delete, and returns False without a message.
                If iResultCnt < 1 Then
                    cnDB.DbRollback()
                    Return False
                End If
            Next

            '削除{DELETE}　※新たに生成し直す為
            sbSQL.Length = 0
            sbSQL.Append(" DELETE td_YakushokuSetteiTaiKouseki ")
            ' The second table's key is read from its own row 0, so an empty
            ' TDYAKUSHOKUSETTEITAIKOUSEKI table also throws and rolls back the work already done
            ' for the first table.
            sbSQL.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vdstData.TDYAKUSHOKUSETTEITAIKOUSEKI(0).LicenseNo))
            sbSQL.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdstData.TDYAKUSHOKUSETTEITAIKOUSEKI(0).BunsekiRenban))
            sbSQL.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vdstData.TDYAKUSHOKUSETTEITAIKOUSEKI(0).RenkeiEditKbnCd))

            ' As with the first delete, zero deleted rows is accepted.
            iResultCnt = cnDB.DbUpdate(sbSQL.ToString())

            '追加{INSERT}
            For i As Integer = 0 To vdstData.TDYAKUSHOKUSETTEITAIKOUSEKI.Rows.Count - 1
                ' Cleared per row, as in the first loop.
                sbSQL2.Length = 0
                sbSQL2.Append(" INSERT INTO td_YakushokuSetteiTaiKouseki ( ")
                sbSQL2.Append("  LicenseNo ")
                sbSQL2.Append(" ,BunsekiRenban ")
                sbSQL2.Append(" ,RenkeiEditKbnCd ")
                sbSQL2.Append(" ,YakushokuCd ")
                sbSQL2.Append(" ,YakuSyokuNml ")
                sbSQL2.Append(" ,KousekiRate ")
                sbSQL2.Append(" ,KoroKasanRate ")
                sbSQL2.Append(" ) VALUES ( ")
                With vdstData.TDYAKUSHOKUSETTEITAIKOUSEKI(i)
                    sbSQL2.Append("  ").Append(DBConvert.SetSQLStr(.LicenseNo))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.BunsekiRenban))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLStr(.YakushokuCd))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLStr(.YakuSyokuNml))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.KousekiRate))
                    sbSQL2.Append(" ,").Append(DBConvert.SetSQLNum(.KoroKasanRate))
                End With
                sbSQL2.Append(" ) ")

                iResultCnt = cnDB.DbUpdate(sbSQL2.ToString())

                ' Same rule as the first loop: any insert affecting fewer than one row rolls back
                ' both tables and returns False.
                If iResultCnt < 1 Then
                    cnDB.DbRollback()
                    Return False
                End If
            Next

            ' 分析状況テーブル更新
            Call Update_tdBunsekiState(vdstData.TDTAISHOKUKOUSEKI(0).LicenseNo, _
                             vdstData.TDTAISHOKUKOUSEKI(0).BunsekiRenban, _
                             vstrFunctionID, _
                             cnDB)

            ' 変更年月日テーブル更新
            Call Update_HenkoYmd(vdstData.TDTAISHOKUKOUSEKI(0).LicenseNo, _
                                 vdstData.TDTAISHOKUKOUSEKI(0).BunsekiRenban, _
                                 cnDB)

            ' Nothing written above is committed until this point, so the two tables and the
            ' follow-up updates succeed or fail together.
            cnDB.DbCommit()

        Catch ex As Exception
            '例外発生時処理
            Call ShowExErrorMsg(ex)
            ' Rollback follows the message so no part of the save remains; Finally then disposes
            ' the connection.
            cnDB.DbRollback()
            Return False
        Finally
            cnDB.DbDispose() 'DB接続解除
        End Try

        ' True is reached only after the commit succeeded.
        Return True
    End Function

End Module
