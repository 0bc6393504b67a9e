' Reads and rewrites the linkage data of one analysis, keyed by license number and analysis serial
' number, and also reads the code masters behind its selection lists. Every Select_ function
' builds one SELECT, opens its own DBAccess, fills a typed dstKomInfo table, and on any exception
' shows the error and returns Nothing. Each Save_ function opens a transaction, deletes the
' existing rows for the key, reinserts rows from the tables it is given, adjusts dependent tables,
' calls ComDataUpdate.Update_HenkoYmd on the same open connection and then commits. On any failure
' it rolls back and returns False. The two UpdNenrei_ functions change only stored ages, also
' inside a transaction. No method keeps state between calls; they are linked only through the rows
' they read and write, such as the officer numbers shared by td_RenkeiYakuin and
' td_TaishokuKouseki.
Option Explicit On

Imports System.Text

Module basKomInfo

#Region " 汎用マスタ取得関連 "

    ''' <summary>
    ''' 性別区分マスタ取得
    ''' </summary>
    ''' <returns>性別区分マスタデータ</returns>
    ''' <remarks></remarks>
    Public Function Select_tmSeiBetuKbn() As dstKomInfo.TMSEIBETUKBNDataTable

        ' Each call creates its own DBAccess with the ShortTime timeout setting, and the Finally
        ' block always disposes it. Nothing is reused between calls, so these functions can be
        ' called in any order without an earlier call leaving a connection open.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' The empty typed table is passed to DbSelect as the target, and the result is cast back
        ' with CType. If the object returned could not be cast to this table type, the cast would
        ' throw inside the Try and the method would return Nothing like any other failure.
        Dim dstRtn As New dstKomInfo.TMSEIBETUKBNDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        ' コード,文字
        strSQL.Append(" SELECT ")
        strSQL.Append("  ObjCd ")
        strSQL.Append(" ,ObjNml ")
        strSQL.Append(" FROM tm_SeiBetuKbn ")

        strSQL.Append(" ORDER BY ")          ' コード順
        ' ObjCd is sorted after a cast to NUMERIC, not as text. Codes "1", "2", "10" therefore
        ' come back as 1, 2, 10, where text ordering would give 1, 10, 2. If any code cannot be
        ' converted, SQL Server raises a conversion error, which ends up in the Catch below.
        strSQL.Append("  CAST(ObjCd AS NUMERIC) ")

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TMSEIBETUKBNDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            ' Failure is signalled by Nothing, not by an empty table, and the message has already
            ' been shown to the user here. Callers must test the result for Nothing before
            ' touching Rows, or they will hit a null reference on top of the reported error.
            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        ' This Return runs after Finally has already disposed the DBAccess. The DataTable is a
        ' disconnected ADO.NET object, so its rows stay readable after the connection is gone.
        Return dstRtn

    End Function

    ''' <summary>
    ''' 金額単位マスタ取得
    ''' </summary>
    ''' <returns>金額単位マスタデータ</returns>
    ''' <remarks></remarks>
    Public Function Select_tmKinGakuTaniKbn() As dstKomInfo.TMKINGAKUTANIKBNDataTable

        ' Reads the amount-unit master in the same way as the gender master above, with the same
        ' numeric code order and the same result of Nothing on failure.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TMKINGAKUTANIKBNDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        ' コード,文字
        strSQL.Append(" SELECT ")
        strSQL.Append("  ObjCd ")
        strSQL.Append(" ,ObjNml ")
        strSQL.Append(" FROM tm_KinGakuTaniKbn ")

        strSQL.Append(" ORDER BY ")          ' コード順
        strSQL.Append("  CAST(ObjCd AS NUMERIC) ")

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TMKINGAKUTANIKBNDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

#End Region

#Region " 分析基本情報関連 "

    ''' <summary>
    ''' 分析基本情報取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>分析基本情報テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdBunsekiH(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal) As dstKomInfo.TDBUNSEKIHDataTable

        ' Reads the selection and mode codes of one analysis header. Save_tdRenkeiHoujin writes
        ' HoujinBsSelKbnCd and HoujinPlSelKbnCd, and Save_tdRenkeiKingaku writes
        ' KityuDataSaiyouKbnCd, YosanHireiHaibunKbnCd and SimulationStartKbnCd. Once those saves
        ' commit, this read returns their values. Select_tdRenkeiKingaku also joins on the two
        ' selection codes read here.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TDBUNSEKIHDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        strSQL.Length = 0
        strSQL.Append(" SELECT ")
        strSQL.Append("  HoujinBsSelKbnCd ")
        strSQL.Append(" ,HoujinPlSelKbnCd ")
        strSQL.Append(" ,KityuDataSaiyouKbnCd ")
        strSQL.Append(" ,YosanHireiHaibunKbnCd ")
        strSQL.Append(" ,SimulationStartKbnCd ")
        strSQL.Append(" ,FenraNorKbnCd ")
        strSQL.Append(" FROM td_BunsekiH ")
        ' LicenseNo plus BunsekiRenban is the key that every td_ table in this module is filtered
        ' by. String values are passed through DBConvert.SetSQLStr and numeric ones through
        ' SetSQLNum, and the result is concatenated straight into the statement text; no bound
        ' parameters are used anywhere except in the stored-procedure call in
        ' Save_tdRenkeiZenteiJoken.
        strSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vdecBunsekiRenban))

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDBUNSEKIHDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

#End Region

#Region " 連携基本期月関連 "

    ''' <summary>
    ''' 連携基本期月取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>連携基本期月テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiKiMonth(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal) As dstKomInfo.TDRENKEIKIMONTHDataTable

        ' Returns the period numbers and months of the current period (TouKi) and of up to five
        ' earlier periods (Bf1 to Bf5) as one row. Save_tdRenkeiHoujin overwrites the six
        ' period-number columns of this row when a period count is supplied; the month columns are
        ' not written anywhere in this module.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TDRENKEIKIMONTHDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        strSQL.Length = 0
        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenKeiKiNoTouKi ")
        strSQL.Append(" ,RenKeiMonthTouKi ")
        strSQL.Append(" ,RenKeiKiNoBf1 ")
        strSQL.Append(" ,RenKeiMonthBf1 ")
        strSQL.Append(" ,RenKeiKiNoBf2 ")
        strSQL.Append(" ,RenKeiMonthBf2 ")
        strSQL.Append(" ,RenKeiKiNoBf3 ")
        strSQL.Append(" ,RenKeiMonthBf3 ")
        strSQL.Append(" ,RenKeiKiNoBf4 ")
        strSQL.Append(" ,RenKeiMonthBf4 ")
        strSQL.Append(" ,RenKeiKiNoBf5 ")
        strSQL.Append(" ,RenKeiMonthBf5 ")
        strSQL.Append(" FROM td_RenkeiKiMonth ")
        ' Unlike the td_Renkei tables read further down, this table is filtered only by license
        ' and analysis number. It has no RenkeiEditKbnCd condition, so one row serves every edit
        ' classification of the analysis.
        strSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vdecBunsekiRenban))

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDRENKEIKIMONTHDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

#End Region

#Region " 連携顧問先関連 "

    ''' <summary>
    ''' 連携顧問先取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>連携顧問先テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiKomonSaki(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstKomInfo.TDRENKEIKOMONSAKIDataTable

        ' The filter adds RenkeiEditKbnCd to the key, so one analysis can hold a separate client
        ' row for each edit classification. Save_tdRenkeiKomonSaki replaces exactly the row that
        ' this three-part filter selects.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TDRENKEIKOMONSAKIDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        strSQL.Length = 0
        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenkeiEditKbnCd ")
        strSQL.Append(" ,KomonsakiCd ")
        strSQL.Append(" ,KomonsakiNml ")
        ' The optional contact fields are turned from NULL into empty strings, so reading the
        ' typed string properties gives "" instead of a null value. The client code and name are
        ' returned as stored, without this defaulting.
        strSQL.Append(" ,isnull(PostCdNms, '') as PostCdNms ")
        strSQL.Append(" ,isnull(Addr1Memo, '') as Addr1Memo ")
        strSQL.Append(" ,isnull(Addr2Memo, '') as Addr2Memo ")
        strSQL.Append(" ,isnull(TelNoNmm, '') as TelNoNmm ")
        strSQL.Append(" ,isnull(FaxNoNmm, '') as FaxNoNmm ")
        strSQL.Append(" FROM td_RenkeiKomonSaki ")
        strSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDRENKEIKOMONSAKIDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

    ''' <summary>
    ''' 連携顧問先登録
    ''' </summary>
    ''' <param name="vtblData">連携顧問先テーブル</param>
    ''' <returns>true：正常終了、false：エラー</returns>
    ''' <remarks></remarks>
    Public Function Save_tdRenkeiKomonSaki(ByVal vtblData As dstKomInfo.TDRENKEIKOMONSAKIDataTable) As Boolean

        ' Replaces the single client row of the key found in row 0 of vtblData. Only row 0 is
        ' read; any further rows are ignored. An empty table makes Item(0) throw after the
        ' transaction has started, and the Catch then rolls back and returns False.
        Dim dbApp As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim intUpdCnt As Integer

        ' SQL文作成
        Dim strSQLDel As New StringBuilder
        Dim strSQL As New StringBuilder
        Dim strUpdateSQL As New StringBuilder

        Try
            ' DB接続
            dbApp.DbConnect()
            ' The transaction starts before the delete, so the delete and the insert commit or
            ' fail together. If the insert fails, the rollback brings back the row that was just
            ' deleted, and the table never stays without its client row.
            dbApp.DbBeginTrans()

            ' td_RenkeiKomonSaki 顧問先情報 DELETE
            strSQLDel.Length = 0
            strSQLDel.Append(" DELETE td_RenkeiKomonSaki ")
            strSQLDel.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQLDel.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQLDel.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))

            ' The delete count is not checked. On the first save of a key there is nothing to
            ' delete, and zero deleted rows is the normal case.
            intUpdCnt = dbApp.DbUpdate(strSQLDel.ToString())

            ' td_RenkeiKomonSaki 顧問先情報 INSERT
            strSQL.Length = 0
            strSQL.Append(" INSERT INTO td_RenkeiKomonSaki ( ")
            strSQL.Append("  LicenseNo ")
            strSQL.Append(" ,BunsekiRenban ")
            strSQL.Append(" ,RenkeiEditKbnCd ")
            strSQL.Append(" ,KomonsakiCd ")
            strSQL.Append(" ,KomonsakiNml ")
            strSQL.Append(" ,PostCdNms ")
            strSQL.Append(" ,Addr1Memo ")
            strSQL.Append(" ,Addr2Memo ")
            strSQL.Append(" ,TelNoNmm ")
            strSQL.Append(" ,FaxNoNmm ")
            strSQL.Append(" ) VALUES ( ")
            strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).KomonsakiCd))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).KomonsakiNml))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).PostCdNms))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).Addr1Memo))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).Addr2Memo))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).TelNoNmm))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).FaxNoNmm))
            strSQL.Append(" ) ")

            ' SQL実行
            intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

            ' 登録できなかったときはロールバックする
            If intUpdCnt < 1 Then
                ' ロールバック
                dbApp.DbRollback()
                ' Returning from inside the Try still runs the Finally block, so the DBAccess is
                ' disposed on this early exit as well as on success and on exceptions.
                Return False
            End If

            ' 最終変更日更新処理(TD_BunsekiH)
            ComDataUpdate.Update_HenkoYmd(vtblData.Item(0).LicenseNo, vtblData.Item(0).BunsekiRenban, dbApp)

            ' コミット
            dbApp.DbCommit()

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            ' Any exception raised after DbBeginTrans, including one raised inside
            ' Update_HenkoYmd, rolls back the delete and the insert together, because
            ' Update_HenkoYmd was given this same DBAccess.
            dbApp.DbRollback()
            Return False

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        ' True is reached only when DbCommit completed without throwing. Every failure path has
        ' already returned False.
        Return True

    End Function

#End Region

#Region " 連携代表者関連 "

    ''' <summary>
    ''' 連携代表者取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>連携代表者テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiDaihyosya(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstKomInfo.TDRENKEIDAIHYOSYADataTable

        ' Reads the representative of one analysis and edit classification. Save_tdRenkeiDaihyosya
        ' and UpdNenrei_tdRenkeiDaihyosya write back the same three-part key.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TDRENKEIDAIHYOSYADataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenkeiEditKbnCd ")
        strSQL.Append(" ,DaihyosyaNml ")
        strSQL.Append(" ,isnull(DaihyosyaKana, '') as DaihyosyaKana ")
        strSQL.Append(" ,isnull(YakuSyokuNml, '') as YakuSyokuNml ")
        ' BirthYmd is returned as text in SQL Server style 111 (yyyy/mm/dd), or "" when NULL.
        ' Nenrei is converted to text without isnull, so a NULL age stays NULL in this read.
        ' Select_tdRenkeiYakuin turns a NULL age into "" instead.
        strSQL.Append(" ,isnull(convert(varchar, BirthYmd, 111), '') as BirthYmd ")
        strSQL.Append(" ,convert(varchar, Nenrei) AS Nenrei ")
        strSQL.Append(" ,SeibetuCd ")
        strSQL.Append(" FROM td_RenkeiDaihyosya ")
        strSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDRENKEIDAIHYOSYADataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

    ''' <summary>
    ''' 連携代表者登録
    ''' </summary>
    ''' <param name="vtblData">連携代表者テーブル</param>
    ''' <returns>true：正常終了、false：エラー</returns>
    ''' <remarks></remarks>
    Public Function Save_tdRenkeiDaihyosya(ByVal vtblData As dstKomInfo.TDRENKEIDAIHYOSYADataTable) As Boolean

        ' Replaces the representative row of the key in row 0. It then copies the same person data
        ' onto officer number 1 in td_RenkeiYakuin, so the representative and the first officer
        ' carry identical name, kana, sex code, birth date, age and job title once the transaction
        ' commits.
        Dim dbApp As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim intUpdCnt As Integer

        ' SQL文作成
        Dim strSQLDel As New StringBuilder
        Dim strSQL As New StringBuilder
        Dim strUpSQL As New StringBuilder

        Try
            ' DB接続
            dbApp.DbConnect()
            dbApp.DbBeginTrans()

            ' td_RenkeiDaihyosya 代表者情報 DELETE
            strSQLDel.Length = 0
            strSQLDel.Append(" DELETE td_RenkeiDaihyosya ")
            strSQLDel.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQLDel.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQLDel.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))

            ' As in the other Save_ functions, the delete may remove zero rows without that being
            ' treated as an error.
            intUpdCnt = dbApp.DbUpdate(strSQLDel.ToString())

            ' td_RenkeiDaihyosya 代表者情報 INSERT
            strSQL.Length = 0
            strSQL.Append(" INSERT INTO td_RenkeiDaihyosya ( ")
            strSQL.Append("  LicenseNo ")
            strSQL.Append(" ,BunsekiRenban ")
            strSQL.Append(" ,RenkeiEditKbnCd ")
            strSQL.Append(" ,DaihyosyaNml ")
            strSQL.Append(" ,DaihyosyaKana ")
            strSQL.Append(" ,YakuSyokuNml ")
            strSQL.Append(" ,BirthYmd ")
            strSQL.Append(" ,Nenrei ")
            strSQL.Append(" ,SeibetuCd ")
            strSQL.Append(" ) VALUES ( ")
            strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).DaihyosyaNml))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).DaihyosyaKana))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).YakuSyokuNml))
            ' BirthYmd is written through SetSQLYmd and Nenrei through SetSQLNum. The same
            ' conversions are used for the officer update below, so both tables receive the same
            ' values from the same row.
            strSQL.Append(" ," & DBConvert.SetSQLYmd(vtblData.Item(0).BirthYmd))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).Nenrei))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).SeibetuCd))
            strSQL.Append(" ) ")

            ' SQL実行
            intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

            ' 登録できなかったときはロールバックする
            If intUpdCnt < 1 Then
                ' ロールバック
                dbApp.DbRollback()
                Return False
            End If

            ' td_RenkeiYakuin 役員情報 UPDATE
            ' 分析基本連携(株主/役員)で設定された対象分析期の代表者の情報に更新する
            ' (連携代表者を役員として「1.代表者」として登録する)
            strUpSQL.Length = 0
            ' The officer update runs only after the representative insert has succeeded, and its
            ' count is not checked. When the key has no officer row with YakuinRenBan 1, nothing
            ' changes in td_RenkeiYakuin and the save still succeeds.
            strUpSQL.Append(" UPDATE td_RenkeiYakuin SET ")
            strUpSQL.Append("  YakuinNml    = " & DBConvert.SetSQLStr(vtblData.Item(0).DaihyosyaNml))
            strUpSQL.Append(" ,YakuinKana   = " & DBConvert.SetSQLStr(vtblData.Item(0).DaihyosyaKana))
            strUpSQL.Append(" ,SeibetuCd    = " & DBConvert.SetSQLStr(vtblData.Item(0).SeibetuCd))
            strUpSQL.Append(" ,BirthYmd     = " & DBConvert.SetSQLYmd(vtblData.Item(0).BirthYmd))
            strUpSQL.Append(" ,Nenrei       = " & DBConvert.SetSQLNum(vtblData.Item(0).Nenrei))
            strUpSQL.Append(" ,YakuSyokuNml = " & DBConvert.SetSQLStr(vtblData.Item(0).YakuSyokuNml))
            strUpSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strUpSQL.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strUpSQL.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))
            strUpSQL.Append("   AND YakuinRenBan    = 1 ") ' 役員連番が1の場合は代表者
            intUpdCnt = dbApp.DbUpdate(strUpSQL.ToString())

            ' 最終変更日更新処理(TD_BunsekiH)
            ComDataUpdate.Update_HenkoYmd(vtblData.Item(0).LicenseNo, vtblData.Item(0).BunsekiRenban, dbApp)

            ' コミット
            dbApp.DbCommit()

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dbApp.DbRollback()
            Return False

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return True

    End Function

#End Region

#Region " 連携役員関連 "

    ''' <summary>
    ''' 連携役員取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>連携役員テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiYakuin(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstKomInfo.TDRENKEIYAKUINDataTable

        ' Returns every officer of one analysis and edit classification, together with a flag
        ' showing whether a retirement-merit row exists for that officer.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TDRENKEIYAKUINDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        strSQL.Append(" SELECT ")
        strSQL.Append("  Yak.LicenseNo ")
        strSQL.Append(" ,Yak.BunsekiRenban ")
        strSQL.Append(" ,Yak.RenkeiEditKbnCd ")
        strSQL.Append(" ,Yak.YakuinRenBan ")
        strSQL.Append(" ,isnull(Yak.YakuinNml, '') AS YakuinNml ")
        strSQL.Append(" ,isnull(Yak.YakuinKana, '') AS YakuinKana ")
        strSQL.Append(" ,isnull(Yak.SeibetuCd, '') AS SeibetuCd ")
        strSQL.Append(" ,isnull(convert(varchar, Yak.BirthYmd, 111), '') AS BirthYmd ")
        ' Unlike the representative read, a NULL age here becomes "" as well, so every text column
        ' of this result is non-null apart from the key columns.
        strSQL.Append(" ,isnull(convert(varchar, Yak.Nenrei), '') AS Nenrei ")
        strSQL.Append(" ,isnull(Yak.YakuSyokuNml, '') AS YakuSyokuNml ")
        strSQL.Append(" ,case when Tai.YakuinRenBan is null then '' ")     ' 退職情報に存在する場合は1
        strSQL.Append("       else '1' ")
        strSQL.Append("  end AS TaishokuKousekiUmu ")
        strSQL.Append(" FROM td_RenkeiYakuin Yak ")
        ' The LEFT JOIN keeps every officer. TaishokuKousekiUmu is "1" when td_TaishokuKouseki has
        ' a row with the same four-part key, and "" otherwise. For example, officers 1, 2 and 3
        ' with a retirement row only for officer 2 come back flagged "", "1", "".
        strSQL.Append("      LEFT JOIN td_TaishokuKouseki Tai ")
        strSQL.Append("             ON Yak.LicenseNo       = Tai.LicenseNo ")
        strSQL.Append("            AND Yak.BunsekiRenban   = Tai.BunsekiRenban ")
        strSQL.Append("            AND Yak.RenkeiEditKbnCd = Tai.RenkeiEditKbnCd ")
        strSQL.Append("            AND Yak.YakuinRenBan    = Tai.YakuinRenBan ")
        strSQL.Append(" WHERE Yak.LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND Yak.BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND Yak.RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        ' Rows come back in officer-number order, so officer 1 comes first. That is the row
        ' Save_tdRenkeiDaihyosya overwrites with the representative's data.
        strSQL.Append(" ORDER BY Yak.YakuinRenBan ")

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDRENKEIYAKUINDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

    ''' <summary>
    ''' 連携役員登録
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <param name="vtblData">連携役員テーブル</param>
    ''' <param name="vdtTaiKos">退職功績テーブル</param>
    ''' <returns>true:正常終了、false：エラー</returns>
    ''' <remarks></remarks>
    Public Function Save_tdRenkeiYakuin(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, _
                                        ByVal vstrRenkeiEditKbnCd As String, _
                                        ByVal vtblData As dstKomInfo.TDRENKEIYAKUINDataTable, _
                                        ByVal vdtTaiKos As dstKomInfo.TDTAISHOKUKOUSEKIDataTable) As Boolean

        ' Rewrites both the officer list and the retirement-merit list of one key in a single
        ' transaction. Both tables are cleared using the key given in the parameters, then
        ' refilled from vtblData and vdtTaiKos. Each insert takes its key columns from the row
        ' being inserted, not from the parameters.
        Dim dbApp As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim intUpdCnt As Integer

        ' SQL文作成
        Dim strSQLDel As New StringBuilder
        Dim strSQL As New StringBuilder
        Dim intCnt As Integer

        Try
            ' DB接続
            dbApp.DbConnect()
            ' Every step below shares this one transaction. A failure anywhere, even in the
            ' retirement inserts near the end, restores the officers deleted at the start.
            dbApp.DbBeginTrans()

            ' td_RenkeiYakuin 連携役員 DELETE
            strSQLDel.Length = 0
            strSQLDel.Append(" DELETE td_RenkeiYakuin ")
            strSQLDel.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQLDel.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQLDel.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            intUpdCnt = dbApp.DbUpdate(strSQLDel.ToString())

            ' td_RenkeiYakuin 連携役員 INSERT
            For intCnt = 0 To vtblData.Rows.Count - 1
                ' An empty vtblData inserts nothing. The key is then left with no officers and the
                ' save still returns True.
                strSQL.Length = 0
                strSQL.Append(" INSERT INTO td_RenkeiYakuin ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,YakuinRenBan ")
                strSQL.Append(" ,YakuinNml ")
                strSQL.Append(" ,YakuinKana ")
                strSQL.Append(" ,SeibetuCd ")
                strSQL.Append(" ,BirthYmd ")
                strSQL.Append(" ,Nenrei ")
                strSQL.Append(" ,YakuSyokuNml ")
                strSQL.Append(" ) VALUES ( ")
                strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(intCnt).LicenseNo))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intCnt).BunsekiRenban))
                strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(intCnt).RenkeiEditKbnCd))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intCnt).YakuinRenBan))
                strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(intCnt).YakuinNml))
                strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(intCnt).YakuinKana))
                strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(intCnt).SeibetuCd))
                strSQL.Append(" ," & DBConvert.SetSQLYmd(vtblData.Item(intCnt).BirthYmd))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(intCnt).Nenrei))
                strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(intCnt).YakuSyokuNml))
                strSQL.Append(" ) ")

                ' Each officer insert must affect at least one row. The first one that reports
                ' fewer rolls back everything done so far, including the delete, and returns False
                ' without reaching the retirement step.
                intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

                ' 登録できなかったときはロールバックする
                If intUpdCnt < 1 Then
                    ' ロールバック
                    dbApp.DbRollback()
                    Return False

                End If
            Next

            ' td_TaishokuKouseki DELETE
            strSQLDel.Length = 0
            ' The retirement rows are cleared only after all officer rows have been rebuilt. Every
            ' retirement row of the key is removed, so rows that vdtTaiKos does not reinsert below
            ' are lost when the transaction commits.
            strSQLDel.Append(" DELETE td_TaishokuKouseki ")
            strSQLDel.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQLDel.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQLDel.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            intUpdCnt = dbApp.DbUpdate(strSQLDel.ToString())

            ' td_TaishokuKouseki Insert
            For intCnt = 0 To vdtTaiKos.Rows.Count - 1
                ' 役員連番が0以下の場合(新規登録の場合)は登録を行わない
                If vdtTaiKos.Item(intCnt).NewYakuinRenBan <= 0 Then
                    ' Select_tdTaishokuKouseki returns NewYakuinRenBan 0 on every row. A table
                    ' passed back unchanged is therefore skipped row by row here, and the key ends
                    ' with no retirement data. Example: rows whose NewYakuinRenBan values are 2, 0
                    ' and 3 insert two rows, for officers 2 and 3.
                    Continue For
                End If

                strSQL.Length = 0
                strSQL.Append(" INSERT INTO td_TaishokuKouseki ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,YakuinRenBan ")
                strSQL.Append(" ,YakushokuCd ")
                strSQL.Append(" ,YakuinShuninAge ")
                strSQL.Append(" ,TaishokuYoteiAge ")
                strSQL.Append(" ,LastHoshuTsukigaku ")
                strSQL.Append(" ,LastYakushokuCd ")
                strSQL.Append(" ,TaishokuKin ")
                strSQL.Append(" ,KoroKasanKin ")
                strSQL.Append(" ,ChoiKinGyomuChu ")
                strSQL.Append(" ,ChoiKinGyomuGai ")
                strSQL.Append(" ,PrintKbn ")
                strSQL.Append(" ,IchinenGaku ")
                strSQL.Append(" ) VALUES ( ")

                With vdtTaiKos.Item(intCnt)
                    strSQL.Append("  " & DBConvert.SetSQLStr(.LicenseNo))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.BunsekiRenban))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.RenkeiEditKbnCd))
                    ' NewYakuinRenBan, not the YakuinRenBan read from the database, becomes the
                    ' stored officer number. This lets retirement data follow an officer whose
                    ' position in the list changed while the officers were being edited.
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.NewYakuinRenBan))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.YakushokuCd))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.YakuinShuninAge))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.TaishokuYoteiAge))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.LastHoshuTsukigaku))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.LastYakushokuCd))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.TaishokuKin))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.KoroKasanKin))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.ChoiKinGyomuChu))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.ChoiKinGyomuGai))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.PrintKbn))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.IchinenGaku))
                End With

                strSQL.Append(" ) ")

                ' A retirement insert that affects no row rolls back the officer rewrite as well,
                ' so the two lists are always saved or kept together.
                intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

                ' 登録できなかったときはロールバックする
                If intUpdCnt < 1 Then
                    ' ロールバック
                    dbApp.DbRollback()
                    Return False

                End If
            Next

            ' 最終変更日更新処理(TD_BunsekiH)
            ComDataUpdate.Update_HenkoYmd(vstrLicenseNo, vdecBunsekiRenban, dbApp)

            ' コミット
            dbApp.DbCommit()

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dbApp.DbRollback()
            Return False

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try
        ' True means both lists and the change-date update were committed.
        Return True

    End Function

#End Region

#Region " 連携法人関連 "

    ''' <summary>
    ''' 連携法人取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>連携法人テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiHoujin(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstKomInfo.TDRENKEIHOUJINDataTable

        ' Reads the corporation data of one analysis and edit classification. Save_tdRenkeiHoujin
        ' writes the same columns back.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TDRENKEIHOUJINDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenkeiEditKbnCd ")
        ' The three dates are returned as yyyy/mm/dd text through style 111, and KiSuu as plain
        ' text, each "" when NULL. Save_tdRenkeiHoujin writes dates back through SetSQLYmd and
        ' KiSuu through SetSQLNum.
        strSQL.Append(" ,isnull(convert(varchar, KessanYmdStart, 111), '') as KessanYmdStart ")
        strSQL.Append(" ,isnull(convert(varchar, KessanYmdEnd, 111), '') as KessanYmdEnd ")
        strSQL.Append(" ,isnull(convert(varchar, KiSuu), '') as KiSuu ")
        strSQL.Append(" ,isnull(convert(varchar, SeturituYmd, 111), '') as SeturituYmd ")
        strSQL.Append(" ,GyoushuCd ")
        strSQL.Append(" ,JuugyouinsuCd ")
        strSQL.Append(" FROM td_RenkeiHoujin ")
        strSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDRENKEIHOUJINDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

    ''' <summary>
    ''' 連携法人保存
    ''' </summary>
    ''' <param name="vtblData">連携法人テーブル</param>
    ''' <param name="vstrHoujinBsSelKbnCd">法人BS選択区分コード</param>
    ''' <param name="vstrHoujinPlSelKbnCd">法人PL選択区分コード</param>
    ''' <param name="vstrKiSuu">比例連結基本処理[x]期分比例連結</param>
    ''' <returns>true：正常終了、false：エラー</returns>
    ''' <remarks></remarks>
    Public Function Save_tdRenkeiHoujin(ByVal vtblData As dstKomInfo.TDRENKEIHOUJINDataTable, ByVal vstrHoujinBsSelKbnCd As String, _
                                        ByVal vstrHoujinPlSelKbnCd As String, ByVal vstrKiSuu As String) As Boolean

        ' Saves the corporation row from row 0 of vtblData. When vstrKiSuu is not blank, it
        ' renumbers the periods in td_RenkeiKiMonth. When the BS selection code is not blank, it
        ' stores both selection codes in td_BunsekiH and rebuilds every td_RenkeiKingaku row of
        ' the analysis as zero amounts seeded from tm_YouyakuKmk. All of this runs in one
        ' transaction, so a failure at any step undoes the earlier steps.
        Dim dbApp As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim intUpdCnt As Integer
        Dim intKiSuu As Integer

        ' SQL文作成
        Dim strSQLDel As New StringBuilder
        Dim strSQL As New StringBuilder
        Dim strUpdateSQL As New StringBuilder

        Try
            ' DB接続
            dbApp.DbConnect()
            dbApp.DbBeginTrans()

            ' td_RenkeiHoujin 連携法人 DELETE
            strSQLDel.Length = 0
            strSQLDel.Append(" DELETE td_RenkeiHoujin ")
            strSQLDel.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQLDel.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQLDel.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))

            ' The delete uses the three-part key of row 0, matching the insert below. Zero deleted
            ' rows is accepted.
            intUpdCnt = dbApp.DbUpdate(strSQLDel.ToString())

            ' td_RenkeiHoujin 連携法人 INSERT
            strSQL.Length = 0
            strSQL.Append(" INSERT INTO td_RenkeiHoujin ( ")
            strSQL.Append("  LicenseNo ")
            strSQL.Append(" ,BunsekiRenban ")
            strSQL.Append(" ,RenkeiEditKbnCd ")
            strSQL.Append(" ,KessanYmdStart ")
            strSQL.Append(" ,KessanYmdEnd ")
            strSQL.Append(" ,KiSuu ")
            strSQL.Append(" ,SeturituYmd ")
            strSQL.Append(" ,GyoushuCd ")
            strSQL.Append(" ,JuugyouinsuCd ")
            strSQL.Append(" ) VALUES ( ")
            strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))
            strSQL.Append(" ," & DBConvert.SetSQLYmd(vtblData.Item(0).KessanYmdStart))
            strSQL.Append(" ," & DBConvert.SetSQLYmd(vtblData.Item(0).KessanYmdEnd))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).KiSuu))
            strSQL.Append(" ," & DBConvert.SetSQLYmd(vtblData.Item(0).SeturituYmd))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).GyoushuCd))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).JuugyouinsuCd))
            strSQL.Append(" ) ")

            ' SQL実行
            intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

            ' 登録できなかったときはロールバックする
            If intUpdCnt < 1 Then
                ' ロールバック
                dbApp.DbRollback()
                Return False
            End If

            ' 比例連結基本処理[x]期分比例連結にチェックが入っていれば更新処理を行う
            If Not String.IsNullOrEmpty(vstrKiSuu.Trim) Then
                ' チェックが入っている場合[x]期から各期を設定する

                ' 連携基本期月(TD_RenkeiKiMonth)更新
                intKiSuu = CInt(vstrKiSuu)
                ' intKiSuu becomes the current period number, and each earlier slot gets one less.
                ' For vstrKiSuu "10" the row becomes TouKi 10, Bf1 9, Bf2 8, Bf3 7, Bf4 6, Bf5 5.
                ' For "3" the earlier slots get 2, 1, 0, -1 and -2, because no lower bound is
                ' applied. A value CInt cannot convert throws and rolls back the whole save.
                strUpdateSQL.Length = 0
                strUpdateSQL.Append(" UPDATE td_RenkeiKiMonth SET ")
                strUpdateSQL.Append("  RenKeiKiNoTouKi = " & DBConvert.SetSQLNum(intKiSuu))
                strUpdateSQL.Append(" ,RenKeiKiNoBf1 = " & DBConvert.SetSQLNum(intKiSuu - 1))
                strUpdateSQL.Append(" ,RenKeiKiNoBf2 = " & DBConvert.SetSQLNum(intKiSuu - 2))
                strUpdateSQL.Append(" ,RenKeiKiNoBf3 = " & DBConvert.SetSQLNum(intKiSuu - 3))
                strUpdateSQL.Append(" ,RenKeiKiNoBf4 = " & DBConvert.SetSQLNum(intKiSuu - 4))
                strUpdateSQL.Append(" ,RenKeiKiNoBf5 = " & DBConvert.SetSQLNum(intKiSuu - 5))
                ' Only period numbers change; the month columns stay as they were. The update
                ' count is not checked, so an analysis without a td_RenkeiKiMonth row simply stays
                ' without one.
                strUpdateSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
                strUpdateSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))

                ' SQL実行
                intUpdCnt = dbApp.DbUpdate(strUpdateSQL.ToString())

            End If

            ' 法人(個別連結)が選択されている場合
            If Not String.IsNullOrEmpty(vstrHoujinBsSelKbnCd.Trim) Then

                ' td_BunsekiH更新処理
                strUpdateSQL.Length = 0
                ' Both selection codes are written only when the BS code is not blank. A PL code
                ' passed together with a blank BS code is not stored, and the amount rows are not
                ' rebuilt in that case.
                strUpdateSQL.Append(" UPDATE td_BunsekiH SET ")
                strUpdateSQL.Append("  HoujinBsSelKbnCd = " & DBConvert.SetSQLStr(vstrHoujinBsSelKbnCd))
                strUpdateSQL.Append(" ,HoujinPlSelKbnCd = " & DBConvert.SetSQLStr(vstrHoujinPlSelKbnCd))
                strUpdateSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
                strUpdateSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))

                ' SQL実行
                intUpdCnt = dbApp.DbUpdate(strUpdateSQL.ToString())

                ' TD_RenkeiKingakuデータ削除処理
                strSQLDel.Length = 0
                ' This delete has no RenkeiEditKbnCd or BsPlKbnCd condition. Amounts under every
                ' edit classification of the analysis are discarded before the seeding below, and
                ' any amounts entered earlier are lost once the save commits.
                strSQLDel.Append(" DELETE td_RenkeiKingaku ")
                strSQLDel.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
                strSQLDel.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))

                intUpdCnt = dbApp.DbUpdate(strSQLDel.ToString())

                ' BS用データ登録(TM_YouyakuKmkからデータを作成する)
                strSQL.Length = 0
                strSQL.Append(" INSERT INTO td_RenkeiKingaku ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,YouyakuKmkCd ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,BsPlKbnCd ")
                strSQL.Append(" ,RenKeiKinBf5 ")
                strSQL.Append(" ,RenKeiKinBf4 ")
                strSQL.Append(" ,RenKeiKinBf3 ")
                strSQL.Append(" ,RenKeiKinBf2 ")
                strSQL.Append(" ,RenKeiKinBf1 ")
                strSQL.Append(" ,RenKeiKinKityu ")
                strSQL.Append(" ,RenKeiKinYosan ")
                strSQL.Append(" ,RenKeiKinYosanHireiHaibun ")
                strSQL.Append(" ) ")
                ' INSERT ... SELECT creates one zero-amount row for each tm_YouyakuKmk item
                ' matching the chosen BS selection code, with edit code "1" and BS/PL code "1".
                ' For example, five matching master items produce five td_RenkeiKingaku rows, with
                ' all eight amount columns set to 0.
                strSQL.Append(" SELECT ")
                strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
                strSQL.Append(" ,YouyakuKmkCd ")
                strSQL.Append(" ," & DBConvert.SetSQLStr("1")) ' 編集区分コード
                strSQL.Append(" ," & DBConvert.SetSQLStr("1")) ' 貸借対照表
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" FROM tm_YouyakuKmk ")
                strSQL.Append(" WHERE HoujinSelKbnCd = " & DBConvert.SetSQLStr(vstrHoujinBsSelKbnCd))
                strSQL.Append("   AND BsPlKbnCd      = " & DBConvert.SetSQLStr("1")) ' 貸借対照表
                strSQL.Append(" ORDER BY")          ' コード順
                strSQL.Append("  CAST(YouyakuKmkCd AS NUMERIC)")

                intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

                ' No matching master items means zero inserted rows, and that counts as failure.
                ' The period renumbering and the td_BunsekiH update above are rolled back too, so
                ' the selection code is never stored without amount rows behind it.
                If intUpdCnt < 1 Then
                    ' ロールバック
                    dbApp.DbRollback()
                    Return False
                End If

                ' PL用データ登録(TM_YouyakuKmkからデータを作成する)
                strSQL.Length = 0
                strSQL.Append(" INSERT INTO td_RenkeiKingaku ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,YouyakuKmkCd ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,BsPlKbnCd ")
                strSQL.Append(" ,RenKeiKinBf5 ")
                strSQL.Append(" ,RenKeiKinBf4 ")
                strSQL.Append(" ,RenKeiKinBf3 ")
                strSQL.Append(" ,RenKeiKinBf2 ")
                strSQL.Append(" ,RenKeiKinBf1 ")
                strSQL.Append(" ,RenKeiKinKityu ")
                strSQL.Append(" ,RenKeiKinYosan ")
                strSQL.Append(" ,RenKeiKinYosanHireiHaibun ")
                strSQL.Append(" ) ")
                ' The PL half is built in the same way, driven by the PL selection code and BS/PL
                ' code "2". Like the BS half, it must insert at least one row, or the whole save
                ' is rolled back.
                strSQL.Append(" SELECT ")
                strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
                strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
                strSQL.Append(" ,YouyakuKmkCd ")
                strSQL.Append(" ," & DBConvert.SetSQLStr("1")) ' 編集区分コード
                strSQL.Append(" ," & DBConvert.SetSQLStr("2")) ' 損益計算書
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" ,0 ")
                strSQL.Append(" FROM tm_YouyakuKmk ")
                strSQL.Append(" WHERE HoujinSelKbnCd = " & DBConvert.SetSQLStr(vstrHoujinPlSelKbnCd))
                strSQL.Append("   AND BsPlKbnCd      = " & DBConvert.SetSQLStr("2")) ' 損益計算書
                strSQL.Append(" ORDER BY")          ' コード順
                strSQL.Append("  CAST(YouyakuKmkCd AS NUMERIC)")

                intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

                If intUpdCnt < 1 Then
                    ' ロールバック
                    dbApp.DbRollback()
                    Return False
                End If

            End If

            ' 最終変更日更新処理(TD_BunsekiH)
            ComDataUpdate.Update_HenkoYmd(vtblData.Item(0).LicenseNo, vtblData.Item(0).BunsekiRenban, dbApp)

            ' コミット
            dbApp.DbCommit()

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dbApp.DbRollback()
            Return False

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        ' True only after the corporation row and every optional follow-up step committed
        ' together.
        Return True

    End Function

#End Region

#Region " 連携前提条件関連 "

    ''' <summary>
    ''' 連携前提条件取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>連携前提条件テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiZenteiJoken(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstKomInfo.TDRENKEIZENTEIJOKENDataTable

        ' Reads the precondition row of one analysis and edit classification.
        ' Save_tdRenkeiZenteiJoken receives a table read this way as its old data.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TDRENKEIZENTEIJOKENDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenkeiEditKbnCd ")
        ' JikkouZeiRitu is returned as text, and CalcKijyunYmd as yyyy/mm/dd text through style
        ' 111. Save_tdRenkeiZenteiJoken compares the old and new values with Equals to decide what
        ' to recalculate, so both tables must hold these columns in the same form for the
        ' comparison to match.
        strSQL.Append(" ,CONVERT(VARCHAR, JikkouZeiRitu) as JikkouZeiRitu ")
        strSQL.Append(" ,KinGakuTaniCd ")
        strSQL.Append(" ,CONVERT(VARCHAR, CalcKijyunYmd, 111) as CalcKijyunYmd ")
        strSQL.Append(" FROM td_RenkeiZenteiJoken ")
        strSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDRENKEIZENTEIJOKENDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

    ''' <summary>
    ''' 連携前提条件登録
    ''' </summary>
    ''' <param name="vtblData">連携前提条件テーブル</param>
    ''' <param name="vtblOldData">連携前提条件テーブル</param>
    ''' <param name="vstrKessanYmdStart">決算期間(自)</param>
    ''' <param name="vstrKessanYmdEnd">決算期間(至)</param>
    ''' <returns>true：正常終了、false：エラー</returns>
    ''' <remarks></remarks>
    Public Function Save_tdRenkeiZenteiJoken(ByVal vtblData As dstKomInfo.TDRENKEIZENTEIJOKENDataTable, _
                                             ByVal vtblOldData As dstKomInfo.TDRENKEIZENTEIJOKENDataTable, _
                                             ByVal vstrKessanYmdStart As String, ByVal vstrKessanYmdEnd As String) As Boolean
        ' Replaces the precondition row, then compares row 0 of vtblOldData with row 0 of vtblData
        ' to decide the follow-up work. A changed calculation base date triggers the
        ' proportional-budget stored procedure. Changes to the tax rate, the amount unit or the
        ' base date flag analysis functions for recalculation in td_BunsekiState. Both tables need
        ' a row 0, or Item(0) throws and the whole save is rolled back.
        Dim dbApp As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim intUpdCnt As Integer

        ' SQL文作成
        Dim strSQLDel As New StringBuilder
        Dim strSQL As New StringBuilder
        Dim strUpdateSQL As New StringBuilder
        Dim intRet As Integer

        Try
            ' DB接続
            dbApp.DbConnect()
            dbApp.DbBeginTrans()

            ' td_RenkeiZenteiJoken 連携前提条件 DELETE
            strSQLDel.Length = 0
            strSQLDel.Append(" DELETE td_RenkeiZenteiJoken ")
            strSQLDel.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQLDel.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQLDel.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))

            ' Zero deleted rows is accepted, as in the other Save_ functions.
            intUpdCnt = dbApp.DbUpdate(strSQLDel.ToString())

            ' td_RenkeiZenteiJoken 連携前提条件 INSERT
            strSQL.Length = 0
            strSQL.Append(" INSERT INTO td_RenkeiZenteiJoken ( ")
            strSQL.Append("  LicenseNo ")
            strSQL.Append(" ,BunsekiRenban ")
            strSQL.Append(" ,RenkeiEditKbnCd ")
            strSQL.Append(" ,JikkouZeiRitu ")
            strSQL.Append(" ,KinGakuTaniCd ")
            strSQL.Append(" ,CalcKijyunYmd ")
            strSQL.Append(" ) VALUES ( ")
            strSQL.Append("  " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData.Item(0).JikkouZeiRitu))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData.Item(0).KinGakuTaniCd))
            strSQL.Append(" ," & DBConvert.SetSQLYmd(vtblData.Item(0).CalcKijyunYmd))
            strSQL.Append(" ) ")

            ' SQL実行
            intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

            ' 登録できなかったときはロールバックする
            If intUpdCnt < 1 Then
                ' ロールバック
                dbApp.DbRollback()
                Return False
            End If

            ' 前提条件で比例連結での金額を計算する基準日に変更があれば比例連結予算の再計算を行う
            If Not vtblOldData.Item(0).CalcKijyunYmd.Equals(vtblData.Item(0).CalcKijyunYmd) _
                And Not String.IsNullOrEmpty(vstrKessanYmdStart) _
                And Not String.IsNullOrEmpty(vstrKessanYmdEnd) Then

                ' The procedure runs only when the base date differs and both period bounds are
                ' non-empty. VB's And is not short-circuiting, so all three operands are
                ' evaluated, which is harmless because none of them has side effects.
                Dim cmParam As New BindParameter

                ' パラメータの設定を行います。
                With cmParam
                    ' The first binding reserves the procedure's return value. The others pass the
                    ' key (with BunsekiRenban turned into a string through CStr), the two period
                    ' bounds as given, and the new base date.
                    .SetBindParameter("ReturnValue", 0, ParameterDirection.ReturnValue, DbType.Double, 1)
                    .SetBindParameter("@vstrLicenseNo", vtblData.Item(0).LicenseNo)
                    .SetBindParameter("@vnumBunsekiRenban", CStr(vtblData.Item(0).BunsekiRenban))
                    .SetBindParameter("@vdatKaikeiKikanSt", vstrKessanYmdStart)
                    .SetBindParameter("@vdatKaikeiKikanEd", vstrKessanYmdEnd)
                    .SetBindParameter("@vdatCalcYmd", vtblData.Item(0).CalcKijyunYmd)
                End With

                ' 比例配分予算金額の再計算を行います。
                intRet = dbApp.DbCallProcedure("p_ReCalcHireianbunKinGaku", cmParam)

                ' A result above zero is turned into an exception, so the Catch rolls back the
                ' precondition row already written. A result of zero or below counts as success
                ' and the save continues.
                If intRet > 0 Then
                    Throw New Exception("比例配分予算金額が更新できません。(SP)")

                End If
            End If

            ' ☆比例連結基本から連携設定に反映すべき項目のみを変更した場合の対応
            ' 実行税率と連携基本は紐付いていない為、計算基準が変更された時の対応は考えない
            If Not vtblOldData.Item(0).JikkouZeiRitu.Equals(vtblData.Item(0).JikkouZeiRitu) _
                And vtblOldData.Item(0).KinGakuTaniCd.Equals(vtblData.Item(0).KinGakuTaniCd) _
                And vtblOldData.Item(0).CalcKijyunYmd.Equals(vtblData.Item(0).CalcKijyunYmd) Then
                ' 変更があったもの実行税率のみの場合td_BunsekiStateの再計算区分を"1"再計算とする
                ' (tm_ZeiUseFunctionに存在する機能(税務機能)のみ、再計算区分を"1"再計算とする)
                strUpdateSQL.Length = 0
                ' The branch is chosen as follows. When only the tax rate differs, this branch
                ' runs and flags only functions listed in tm_ZeiUseFunction. When the tax rate and
                ' the amount unit both differ, this condition fails and the ElseIf flags every
                ' function. When nothing differs, neither branch runs and ReCalcKbnCd is left
                ' alone.
                strUpdateSQL.Append(" UPDATE td_BunsekiState SET ")
                strUpdateSQL.Append("  ReCalcKbnCd = " & DBConvert.SetSQLStr("1")) ' 再計算として登録
                strUpdateSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
                strUpdateSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
                ' The correlated EXISTS limits the update to td_BunsekiState rows whose FunctionID
                ' appears in tm_ZeiUseFunction. Rows for functions not listed there keep their
                ' current ReCalcKbnCd.
                strUpdateSQL.Append("   AND EXISTS (SELECT Zuf.FunctionID ")
                strUpdateSQL.Append("                 FROM tm_ZeiUseFunction Zuf ")
                strUpdateSQL.Append("                WHERE td_BunsekiState.FunctionID = Zuf.FunctionID) ")
                intUpdCnt = dbApp.DbUpdate(strUpdateSQL.ToString())

            ElseIf Not vtblOldData.Item(0).JikkouZeiRitu.Equals(vtblData.Item(0).JikkouZeiRitu) _
                Or Not vtblOldData.Item(0).KinGakuTaniCd.Equals(vtblData.Item(0).KinGakuTaniCd) _
                Or Not vtblOldData.Item(0).CalcKijyunYmd.Equals(vtblData.Item(0).CalcKijyunYmd) Then
                ' 金額単位か計算基準に変更がある場合td_BunsekiStateの全機能を再計算とする
                ' (税務機能ヘの制限は設けない(会計機能も反映となる))
                strUpdateSQL.Length = 0
                ' This branch is reached when the amount unit or the base date changed, with or
                ' without a tax-rate change. It has no FunctionID filter, so every state row of
                ' the analysis is flagged.
                strUpdateSQL.Append(" UPDATE td_BunsekiState SET ")
                strUpdateSQL.Append("  ReCalcKbnCd = " & DBConvert.SetSQLStr("1")) ' 再計算として登録
                strUpdateSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
                strUpdateSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
                intUpdCnt = dbApp.DbUpdate(strUpdateSQL.ToString())

            End If

            ' 最終変更日更新処理(TD_BunsekiH)
            ComDataUpdate.Update_HenkoYmd(vtblData.Item(0).LicenseNo, vtblData.Item(0).BunsekiRenban, dbApp)

            ' コミット
            dbApp.DbCommit()

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            ' A failure here, including the exception raised for a procedure result above zero,
            ' undoes the precondition row and any recalculation flags set before it.
            dbApp.DbRollback()
            Return False

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return True

    End Function

#End Region

#Region " 連携金額関連 "

    ''' <summary>
    ''' 連携金額取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <param name="vstrBsPlKbnCd">B/S PL区分コード 1:bs 2:pl</param>
    ''' <returns>連携金額テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiKingaku(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, _
                                           ByVal vstrRenkeiEditKbnCd As Decimal, ByVal vstrBsPlKbnCd As String) As dstKomInfo.TDRENKEIKINGAKUDataTable

        ' Returns the amount rows of one analysis, edit classification and BS/PL code, each
        ' labelled with the name of its summary item from tm_YouyakuKmk.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TDRENKEIKINGAKUDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        ' コード,文字
        strSQL.Append(" SELECT ")
        strSQL.Append("  Rkn.LicenseNo ")
        strSQL.Append(" ,Rkn.BunsekiRenban ")
        strSQL.Append(" ,Rkn.YouyakuKmkCd ")
        strSQL.Append(" ,Rkn.RenkeiEditKbnCd ")
        strSQL.Append(" ,Rkn.BsPlKbnCd ")
        strSQL.Append(" ,Rkn.RenKeiKinBf5 ")
        strSQL.Append(" ,Rkn.RenKeiKinBf4 ")
        strSQL.Append(" ,Rkn.RenKeiKinBf3 ")
        strSQL.Append(" ,Rkn.RenKeiKinBf2 ")
        strSQL.Append(" ,Rkn.RenKeiKinBf1 ")
        strSQL.Append(" ,Rkn.RenKeiKinKityu ")
        strSQL.Append(" ,Rkn.RenKeiKinYosan ")
        strSQL.Append(" ,Rkn.RenKeiKinYosanHireiHaibun ")
        ' KmkNml is the master item name. It is obtained through two inner joins, first to the
        ' analysis header and then to the item master.
        strSQL.Append(" ,Kmk.ObjNml AS KmkNml ")
        strSQL.Append("   FROM td_RenkeiKingaku Rkn ")
        strSQL.Append("        INNER JOIN td_BunsekiH Bnh ")
        strSQL.Append("                ON Rkn.LicenseNo     = Bnh.LicenseNo ")
        strSQL.Append("               AND Rkn.BunsekiRenban = Bnh.BunsekiRenban ")
        strSQL.Append("        INNER JOIN tm_YouyakuKmk Kmk ")

        ' The item master is joined on the BS selection code of the header when vstrBsPlKbnCd is
        ' "1", and on the PL selection code for any other value. This mirrors how
        ' Save_tdRenkeiHoujin seeds BS and PL rows. Amount rows whose item code has no master
        ' entry under the current selection are dropped by the inner join.
        If vstrBsPlKbnCd.Equals("1") Then ' 要約科目BS
            strSQL.Append("            ON Bnh.HoujinBsSelKbnCd  = Kmk.HoujinSelKbnCd ")

        Else
            strSQL.Append("            ON Bnh.HoujinPlSelKbnCd  = Kmk.HoujinSelKbnCd ")

        End If
        strSQL.Append("               AND Rkn.YouyakuKmkCd      = Kmk.YouyakuKmkCd ")
        strSQL.Append("               AND Rkn.BsPlKbnCd         = Kmk.BsPlKbnCd ")
        strSQL.Append("  WHERE Rkn.LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("    AND Rkn.BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("    AND Rkn.RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        strSQL.Append("    AND Rkn.BsPlKbnCd       = " & DBConvert.SetSQLStr(vstrBsPlKbnCd))
        strSQL.Append("  ORDER BY ")          ' コード順
        ' Item codes are sorted numerically, so "2" comes before "10".
        strSQL.Append("  CAST(Rkn.YouyakuKmkCd AS NUMERIC) ")

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDRENKEIKINGAKUDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

    ''' <summary>
    ''' 連携金額登録
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vtblPLData">連携金額テーブル(PLデータ)</param>
    ''' <param name="vtblBSData">連携金額テーブル(BSデータ)</param>
    ''' <param name="vstrKityuDataSaiyouKbnCd">基中データ採用区分コード</param>
    ''' <param name="vstrYosanHireiHaibunKbnCd">予算比例配分区分コード</param>
    ''' <param name="vstrSimulationStartKbnCd">シミュレーション開始区分コード</param>
    ''' <param name="vblnReCalc">ReCalc True:する False:しない</param>
    ''' <returns>true：正常終了、false：エラー</returns>
    ''' <remarks></remarks>
    Public Function Save_tdRenkeiKingaku(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, _
                                         ByVal vtblPLData As dstKomInfo.TDRENKEIKINGAKUDataTable, _
                                         ByVal vtblBSData As dstKomInfo.TDRENKEIKINGAKUDataTable, _
                                         ByVal vstrKityuDataSaiyouKbnCd As String, _
                                         ByVal vstrYosanHireiHaibunKbnCd As String, _
                                         ByVal vstrSimulationStartKbnCd As String, _
                                         ByVal vblnReCalc As Boolean) As Boolean

        ' Clears the analysis rows under edit code "2", then inserts every row of vtblPLData
        ' followed by every row of vtblBSData. It optionally flags all functions for
        ' recalculation, stores the three mode codes in td_BunsekiH and updates the change date,
        ' all in one transaction.
        Dim dbApp As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim intUpdCnt As Integer

        ' SQL文作成
        Dim strSQLDel As New StringBuilder
        Dim strSQL As New StringBuilder
        Dim strUpdateSQL As New StringBuilder

        Dim intCnt As Integer

        Try
            ' DB接続
            dbApp.DbConnect()
            dbApp.DbBeginTrans()

            ' td_RenkeiKingaku 連携金額 DELETE
            strSQLDel.Length = 0
            strSQLDel.Append(" DELETE td_RenkeiKingaku ")
            strSQLDel.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQLDel.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            ' 要約科目のPLだけを登録するため、PL編集区分のデータは一度削除してから保存を行う
            strSQLDel.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr("2")) ' PL編集区分
            ' 現状のタブの編集区分によって処理を分けているため
            intUpdCnt = dbApp.DbUpdate(strSQLDel.ToString())

            ' td_RenkeiKingaku 連携金額情報 INSERT
            ' PL
            For intCnt = 0 To vtblPLData.Rows.Count - 1
                ' Rows under any other edit code survive the delete above, so these inserts add to
                ' whatever remains. Each row's own key columns are written, and every insert must
                ' affect a row, or everything including the delete is rolled back.
                strSQL.Length = 0
                strSQL.Append(" INSERT INTO td_RenkeiKingaku ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,YouyakuKmkCd ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,BsPlKbnCd ")
                strSQL.Append(" ,RenKeiKinBf5 ")
                strSQL.Append(" ,RenKeiKinBf4 ")
                strSQL.Append(" ,RenKeiKinBf3 ")
                strSQL.Append(" ,RenKeiKinBf2 ")
                strSQL.Append(" ,RenKeiKinBf1 ")
                strSQL.Append(" ,RenKeiKinKityu ")
                strSQL.Append(" ,RenKeiKinYosan ")
                strSQL.Append(" ,RenKeiKinYosanHireiHaibun ")
                strSQL.Append(" ) VALUES ( ")
                With vtblPLData.Item(intCnt)
                    strSQL.Append("  " & DBConvert.SetSQLStr(.LicenseNo))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.BunsekiRenban))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.YouyakuKmkCd))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.RenkeiEditKbnCd))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.BsPlKbnCd))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf5))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf4))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf3))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf2))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf1))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinKityu))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinYosan))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinYosanHireiHaibun))
                End With
                strSQL.Append(" ) ")

                intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

                ' 登録できなかったときはロールバックする
                If intUpdCnt < 1 Then
                    ' ロールバック
                    dbApp.DbRollback()
                    Return False
                End If
            Next

            ' BS
            For intCnt = 0 To vtblBSData.Rows.Count - 1
                ' The BS rows follow the PL rows under the same per-row rule. An empty table on
                ' either side simply inserts nothing.
                strSQL.Length = 0
                strSQL.Append(" INSERT INTO td_RenkeiKingaku ( ")
                strSQL.Append("  LicenseNo ")
                strSQL.Append(" ,BunsekiRenban ")
                strSQL.Append(" ,YouyakuKmkCd ")
                strSQL.Append(" ,RenkeiEditKbnCd ")
                strSQL.Append(" ,BsPlKbnCd ")
                strSQL.Append(" ,RenKeiKinBf5 ")
                strSQL.Append(" ,RenKeiKinBf4 ")
                strSQL.Append(" ,RenKeiKinBf3 ")
                strSQL.Append(" ,RenKeiKinBf2 ")
                strSQL.Append(" ,RenKeiKinBf1 ")
                strSQL.Append(" ,RenKeiKinKityu ")
                strSQL.Append(" ,RenKeiKinYosan ")
                strSQL.Append(" ,RenKeiKinYosanHireiHaibun ")
                strSQL.Append(" ) VALUES ( ")
                With vtblBSData.Item(intCnt)
                    strSQL.Append("  " & DBConvert.SetSQLStr(.LicenseNo))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.BunsekiRenban))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.YouyakuKmkCd))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.RenkeiEditKbnCd))
                    strSQL.Append(" ," & DBConvert.SetSQLStr(.BsPlKbnCd))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf5))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf4))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf3))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf2))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinBf1))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinKityu))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinYosan))
                    strSQL.Append(" ," & DBConvert.SetSQLNum(.RenKeiKinYosanHireiHaibun))
                End With
                strSQL.Append(" ) ")

                intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

                ' 登録できなかったときはロールバックする
                If intUpdCnt < 1 Then
                    ' ロールバック
                    dbApp.DbRollback()
                    ' An exit from the BS loop also undoes the PL rows already inserted in this
                    ' call.
                    Return False
                End If
            Next

            ' 比例連結操作で金額を変更した時は再計算区分を"1"として登録を行う
            If vblnReCalc = True Then
                ' When vblnReCalc is False, td_BunsekiState is left untouched. When it is True,
                ' every function row of the analysis is flagged, with no tm_ZeiUseFunction filter
                ' such as the one Save_tdRenkeiZenteiJoken uses.
                strUpdateSQL.Length = 0
                strUpdateSQL.Append(" UPDATE td_BunsekiState SET ")
                strUpdateSQL.Append("  ReCalcKbnCd = " & DBConvert.SetSQLStr("1"))
                strUpdateSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vstrLicenseNo))
                strUpdateSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
                intUpdCnt = dbApp.DbUpdate(strUpdateSQL.ToString())
            End If

            ' td_BunsekiH更新処理
            strUpdateSQL.Length = 0
            ' The three mode codes are written on every save, whatever vblnReCalc is, and the
            ' update count is not checked. A missing header row is therefore not reported.
            strUpdateSQL.Append(" UPDATE td_BunsekiH SET ")
            strUpdateSQL.Append("  KityuDataSaiyouKbnCd  = " & DBConvert.SetSQLStr(vstrKityuDataSaiyouKbnCd))
            strUpdateSQL.Append(" ,YosanHireiHaibunKbnCd = " & DBConvert.SetSQLStr(vstrYosanHireiHaibunKbnCd))
            strUpdateSQL.Append(" ,SimulationStartKbnCd  = " & DBConvert.SetSQLStr(vstrSimulationStartKbnCd))
            strUpdateSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strUpdateSQL.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))

            intUpdCnt = dbApp.DbUpdate(strUpdateSQL.ToString())

            ' 最終変更日更新処理(TD_BunsekiH)
            ComDataUpdate.Update_HenkoYmd(vstrLicenseNo, vdecBunsekiRenban, dbApp)

            ' コミット
            dbApp.DbCommit()

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dbApp.DbRollback()
            Return False

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        ' True only after the amounts, the optional flags, the header codes and the change date
        ' have committed together.
        Return True

    End Function

#End Region

#Region " 退職功績関連 "
    ''' <summary>
    ''' 退職功績取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>退職功績テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tdTaishokuKouseki(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstKomInfo.TDTAISHOKUKOUSEKIDataTable

        ' 戻り値の初期化
        Dim dbApp As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' Reads the retirement-merit rows of one analysis and edit classification in
        ' officer-number order. Select_tdRenkeiYakuin uses the same rows to set its
        ' TaishokuKousekiUmu flag.
        Dim dstRtn As New dstKomInfo.TDTAISHOKUKOUSEKIDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        strSQL.Append(" SELECT ")
        strSQL.Append("  Tsk.LicenseNo ")
        strSQL.Append(" ,Tsk.BunsekiRenban ")
        strSQL.Append(" ,Tsk.RenkeiEditKbnCd ")
        strSQL.Append(" ,Tsk.YakuinRenBan ")
        strSQL.Append(" ,Tsk.YakushokuCd ")
        strSQL.Append(" ,Tsk.YakuinShuninAge ")
        strSQL.Append(" ,Tsk.TaishokuYoteiAge ")
        strSQL.Append(" ,Tsk.LastHoshuTsukigaku ")
        strSQL.Append(" ,Tsk.LastYakushokuCd ")
        strSQL.Append(" ,Tsk.TaishokuKin ")
        strSQL.Append(" ,Tsk.KoroKasanKin ")
        strSQL.Append(" ,Tsk.ChoiKinGyomuChu ")
        strSQL.Append(" ,Tsk.ChoiKinGyomuGai ")
        strSQL.Append(" ,Tsk.PrintKbn ")
        strSQL.Append(" ,Tsk.IchinenGaku ")
        ' 新役員連番としてすべて0を返す
        strSQL.Append(" ,0   NewYakuinRenBan ")
        ' Because every row read here carries NewYakuinRenBan 0, Save_tdRenkeiYakuin writes a row
        ' back only after the caller has given it a positive officer number.
        strSQL.Append(" FROM td_TaishokuKouseki Tsk ")
        strSQL.Append(" WHERE Tsk.LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND Tsk.BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND Tsk.RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        ' 役員連番順
        strSQL.Append(" ORDER BY Tsk.YakuinRenBan ")

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TDTAISHOKUKOUSEKIDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return dstRtn

    End Function

#End Region

#Region "業種コンボ設定(汎用マスタ)"

    ''' <summary>
    ''' 業種取得
    ''' </summary>
    ''' <returns>業種テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tmGyoushu() As dstKomInfo.TMGYOUSHUDataTable

        ' Reads the industry master in the same way as the other master reads: numeric code order,
        ' and Nothing with the error already shown on failure.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TMGYOUSHUDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        ' コード,文字
        strSQL.Append(" SELECT ")
        strSQL.Append("  ObjCd ")
        strSQL.Append(" ,ObjNml ")
        strSQL.Append(" FROM tm_Gyoushu ")
        strSQL.Append(" ORDER BY ")          ' コード順
        strSQL.Append("  CAST(ObjCd AS NUMERIC) ")

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TMGYOUSHUDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            ' Callers filling a selection list must treat Nothing as failure rather than as an
            ' empty list.
            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try
        Return dstRtn

    End Function

#End Region

#Region "従業員数コンボ設定(汎用マスタ)"

    ''' <summary>
    ''' 従業員数取得
    ''' </summary>
    ''' <returns>従業員数テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tmJuugyouinsu() As dstKomInfo.TMJUUGYOUINSUDataTable

        ' Reads the employee-count master, following the same pattern as the industry read above.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TMJUUGYOUINSUDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        ' コード,文字
        strSQL.Append(" SELECT ")
        strSQL.Append("  ObjCd ")
        strSQL.Append(" ,ObjNml ")
        strSQL.Append(" FROM tm_Juugyouinsu ")
        strSQL.Append(" ORDER BY ")          ' コード順
        strSQL.Append("  CAST(ObjCd AS NUMERIC) ")

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TMJUUGYOUINSUDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            ' Nothing here means the error was already reported to the user.
            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try
        Return dstRtn

    End Function

#End Region

#Region "法人選択区分マスタ"

    ''' <summary>
    ''' 法人選択区分テーブル
    ''' </summary>
    ''' <returns>法人選択区分テーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tmHoujinSelKbn(ByVal vstrBsPlKbn As String) As dstKomInfo.TMHOUJINSELKBNDataTable

        ' Returns the selection codes for the given BS/PL code that have at least one entry in
        ' tm_HoujinKettei.
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dstRtn As New dstKomInfo.TMHOUJINSELKBNDataTable
        Dim strSQL As New StringBuilder

        ' SQL文作成
        ' 法人選択区分と法人決定は1対多なので結合し法人選択区分で重複を除く必要がある
        ' (法人決定に存在しない法人選択区分は対象外)
        strSQL.Append(" SELECT ")
        strSQL.Append("  HS.ObjCd ")
        strSQL.Append(" ,HS.ObjNml ")
        strSQL.Append(" FROM tm_HoujinSelKbn HS ")
        strSQL.Append("      INNER JOIN ( ")
        strSQL.Append("         SELECT HK.HoujinSelKbnCd ")
        strSQL.Append("           FROM tm_HoujinKettei HK ")
        strSQL.Append("          WHERE HK.BsPlKbnCd = " & DBConvert.SetSQLStr(vstrBsPlKbn))
        ' Grouping reduces tm_HoujinKettei to one row per selection code, so the inner join
        ' neither repeats a code nor keeps one that has no entry. Example: tm_HoujinKettei entries
        ' with codes 1, 1 and 2 for the requested BS/PL code give two result rows, 1 and 2.
        strSQL.Append("          GROUP BY HK.HoujinSelKbnCd ")
        strSQL.Append("      ) HK ")
        strSQL.Append("         ON HS.ObjCd = HK.HoujinSelKbnCd ")
        strSQL.Append(" ORDER BY ")          ' コード順
        ' The final order is numeric on the selection code, as in the other master reads.
        strSQL.Append("  CAST(HS.ObjCd AS NUMERIC) ")

        Try
            ' DB接続
            dbApp.DbConnect()

            ' SELECT実行
            dstRtn = CType(dbApp.DbSelect(strSQL.ToString(), dstRtn), dstKomInfo.TMHOUJINSELKBNDataTable)

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dstRtn = Nothing

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try
        Return dstRtn

    End Function


#End Region

#Region "現状年齢の保存処理"

    ''' <summary>
    ''' 連携代表者の年齢の再計算処理(現状年齢登録対応)
    ''' </summary>
    ''' <param name="vtblData">連携代表者テーブル</param>
    ''' <returns>true：正常終了、false：エラー</returns>
    ''' <remarks></remarks>
    Public Function UpdNenrei_tdRenkeiDaihyosya(ByVal vtblData As dstKomInfo.TDRENKEIDAIHYOSYADataTable) As Boolean

        ' データベース接続
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' 実行SQL文の設定
        Dim intUpdCnt As Integer
        ' Changes only the stored age of the representative in row 0. Unlike
        ' Save_tdRenkeiDaihyosya, it does not touch td_RenkeiYakuin and does not call
        ' Update_HenkoYmd. Zero updated rows counts as success.
        Dim strSQL As New System.Text.StringBuilder

        Try
            ' DB接続
            dbApp.DbConnect()
            ' トランザクション制御開始
            dbApp.DbBeginTrans()

            ' SQL文作成
            strSQL.Length = 0

            ' Update文
            strSQL.Append(" UPDATE td_RenkeiDaihyosya SET ")
            ' Only Nenrei is set; every other column of the representative row keeps its stored
            ' value.
            strSQL.Append("  Nenrei = " & DBConvert.SetSQLNum(vtblData.Item(0).Nenrei))
            strSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(0).LicenseNo))
            strSQL.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(0).BunsekiRenban))
            strSQL.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(0).RenkeiEditKbnCd))

            ' The count is ignored, so a key with no representative row still returns True after
            ' the commit.
            intUpdCnt = dbApp.DbUpdate(strSQL.ToString())

            ' コミット
            dbApp.DbCommit()

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dbApp.DbRollback()
            Return False

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        Return True

    End Function

    ''' <summary>
    ''' 連携役員の年齢の再計算処理(現状年齢登録対応)
    ''' </summary>
    ''' <param name="vtblData">連携役員テーブル</param>
    ''' <returns>true：正常終了、false：エラー</returns>
    ''' <remarks></remarks>
    Public Function UpdNenrei_tdRenkeiYakuin(ByVal vtblData As dstKomInfo.TDRENKEIYAKUINDataTable) As Boolean

        ' データベース接続
        Dim dbApp As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' 実行SQL文の設定
        Dim intUpdCnt As Integer
        ' Updates the age of each officer by that row's own four-part key inside one transaction.
        ' A row that matches no stored officer updates nothing and is not reported. An exception
        ' rolls back every age written so far in the call.
        Dim strSQL As New System.Text.StringBuilder
        Dim intCnt As Integer
        Try
            ' DB接続
            dbApp.DbConnect()
            ' トランザクション制御開始
            dbApp.DbBeginTrans()

            ' SQL文作成
            For intCnt = 0 To vtblData.Rows.Count - 1
                ' The builder is cleared at the start of each pass, so every statement holds only
                ' the current row's values.
                strSQL.Length = 0

                ' Update文
                strSQL.Append(" UPDATE td_RenkeiYakuin SET ")
                strSQL.Append("  Nenrei = " & DBConvert.SetSQLNum(vtblData.Item(intCnt).Nenrei))
                strSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData.Item(intCnt).LicenseNo))
                strSQL.Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData.Item(intCnt).BunsekiRenban))
                strSQL.Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData.Item(intCnt).RenkeiEditKbnCd))
                ' YakuinRenBan completes the key, so each pass changes at most the one officer
                ' that number identifies, and other officers of the same analysis keep their ages.
                strSQL.Append("   AND YakuinRenBan    = " & DBConvert.SetSQLNum(vtblData.Item(intCnt).YakuinRenBan))

                intUpdCnt = dbApp.DbUpdate(strSQL.ToString())
            Next

            ' コミット
            dbApp.DbCommit()

        Catch ex As Exception
            ' エラー処理
            Call Common.ShowExErrorMsg(ex)

            dbApp.DbRollback()
            Return False

        Finally
            ' DBアクセスクラス解放
            dbApp.DbDispose()

        End Try

        ' True after the commit. As with the representative version, the change date in
        ' td_BunsekiH is not updated here.
        Return True

    End Function

#End Region


End Module
