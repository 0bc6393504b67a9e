''' <summary>
''' Builds the data for the main page of the 全定 report for one license number and analysis sequence
''' number. The public function runs five private queries in a fixed order: client, representative,
''' officers, corporate fiscal year and 全定 conditions. Each query is filtered to link category "2",
''' and the function returns Nothing as soon as any query returns Nothing. Otherwise it fills one
''' ZENTEI_MAIN row from the first row of each single-record table, formatting dates through
''' Conv_DispYmd and appending unit text, then fills ZENTEI_SUB with one row per officer and blank
''' rows up to the tenth. Every query helper opens its own DBAccess, disposes it in Finally, and on
''' error shows a message and returns Nothing instead of throwing.
''' </summary>
Friend Module basRptZenteiMain

#Region "全定帳票用メイン帳票データ抽出"

    ''' <summary>
    ''' 全定帳票用メイン帳票データ抽出
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns></returns>
    ''' <remarks>データ抽出でエラーが発生した場合は Nothing を返す</remarks>
    Public Function funcSelectRptZenteiData(ByVal vstrLicenseNo As String _
                                          , ByVal vdecBunsekiRenban As Decimal) As dstRptZenteiMain

        ' dstRtn is the only object handed back; the five DataTables declared below are filled by
        ' separate queries and are only read from, to copy values into dstRtn.
        Dim dstRtn As New dstRptZenteiMain
        Dim dtRenkeiKomonSaki As dstRptZenteiMain.TDRENKEIKOMONSAKIDataTable
        Dim dtRenkeiDaihyosya As dstRptZenteiMain.TDRENKEIDAIHYOSYADataTable
        Dim dtRenkeiYakuin As dstRptZenteiMain.TDRENKEIYAKUINDataTable
        Dim dtRenkeiHoujin As dstRptZenteiMain.TDRENKEIHOUJINDataTable
        Dim dtRenkeiZenteiJoken As dstRptZenteiMain.TDRENKEIZENTEIJOKENDataTable
        Dim rowMain As dstRptZenteiMain.ZENTEI_MAINRow
        Dim rowSub As dstRptZenteiMain.ZENTEI_SUBRow

        ' The Catch only rethrows, so an exception raised while copying values into the rows
        ' reaches the caller. Query failures never arrive here, because each helper catches its
        ' own exception and returns Nothing.
        Try

            '全定_突合に回せているデータのみを抽出する際の判定に使用
            '情報連系.連系区分 = "2" → データ連系

            '顧問先データ抽出
            dtRenkeiKomonSaki = Select_tdRenkeikiKomonSaki(vstrLicenseNo, vdecBunsekiRenban, "2")
            ' A Nothing table means the helper already caught an exception and showed the error
            ' message, so the caller gets Nothing with no second message. An empty table is not an
            ' error and only leaves the matching fields blank.
            If dtRenkeiKomonSaki Is Nothing Then  'プログラムエラーにより中断
                Return Nothing
            End If

            '代表者データ抽出
            dtRenkeiDaihyosya = Select_tdRenkeiDaihyosya(vstrLicenseNo, vdecBunsekiRenban, "2")
            ' Each check returns at once, so after one query fails none of the queries after it
            ' are sent.
            If dtRenkeiDaihyosya Is Nothing Then  'プログラムエラーにより中断
                Return Nothing
            End If

            '役員データ抽出
            dtRenkeiYakuin = Select_tdRenkeiYakuin(vstrLicenseNo, vdecBunsekiRenban, "2")
            If dtRenkeiYakuin Is Nothing Then  'プログラムエラーにより中断
                Return Nothing
            End If

            '法人モデル事業年度データ抽出
            dtRenkeiHoujin = Select_tdRenkeiHoujin(vstrLicenseNo, vdecBunsekiRenban, "2")
            If dtRenkeiHoujin Is Nothing Then  'プログラムエラーにより中断
                Return Nothing
            End If

            '全定条件データ抽出
            dtRenkeiZenteiJoken = Select_tdRenkeiZenteiJoken(vstrLicenseNo, vdecBunsekiRenban, "2")
            If dtRenkeiZenteiJoken Is Nothing Then  'プログラムエラーにより中断
                Return Nothing
            End If


            '全定帳票用メイン帳票データ設定
            dstRtn.ZENTEI_MAIN.Clear()

            ' ZENTEI_MAIN was cleared just above, so after the Add below the returned table holds
            ' exactly this one row.
            rowMain = dstRtn.ZENTEI_MAIN.NewZENTEI_MAINRow

            '上段事務所情報
            rowMain.KomonsakiNml = String.Empty               '顧問先名
            rowMain.PostCdNms = String.Empty                  '郵便番号
            rowMain.Addr1Memo = String.Empty                  '住所（上段）
            rowMain.Addr2Memo = String.Empty                  '住所下段
            rowMain.TelNoNmm = String.Empty                   '電話
            rowMain.FaxNoNmm = String.Empty                   'FAX

            '下段：代表者
            rowMain.DaihyosyaNml = String.Empty               '代表者名
            rowMain.DaihyosyaKana = String.Empty              '代表者カナ
            rowMain.YakuSyokuNml = String.Empty               '代表者役職
            rowMain.BirthYmd = String.Empty                   '生年月日
            rowMain.Nenrei = String.Empty                     '年齢
            rowMain.SeibetuNml = String.Empty                 '性別NM

            '法人モデル事業年度項目
            rowMain.KessanYmdStart = String.Empty             '計算期間開始年月日
            rowMain.KessanYmdEnd = String.Empty               '計算期間終了年月日
            rowMain.KiSuu = String.Empty                      '期数
            rowMain.SeturituYmd = String.Empty                '設立年月日

            '全定条件項目
            rowMain.JikkouZeiRitu = String.Empty              '実効税率
            rowMain.CalcKijyunYmd = String.Empty              '計算基準日

            ' Only row 0 of each single-record table is read; if a query returns several rows for
            ' the same key, the rest are ignored.
            If dtRenkeiKomonSaki.Rows.Count > 0 Then
                rowMain.KomonsakiNml = dtRenkeiKomonSaki(0).KomonsakiNml
                rowMain.PostCdNms = dtRenkeiKomonSaki(0).PostCdNms
                rowMain.Addr1Memo = dtRenkeiKomonSaki(0).Addr1Memo
                rowMain.Addr2Memo = dtRenkeiKomonSaki(0).Addr2Memo
                rowMain.TelNoNmm = dtRenkeiKomonSaki(0).TelNoNmm
                rowMain.FaxNoNmm = dtRenkeiKomonSaki(0).FaxNoNmm
            End If

            If dtRenkeiDaihyosya.Rows.Count > 0 Then
                rowMain.DaihyosyaNml = dtRenkeiDaihyosya(0).DaihyosyaNml
                rowMain.DaihyosyaKana = dtRenkeiDaihyosya(0).DaihyosyaKana
                rowMain.YakuSyokuNml = dtRenkeiDaihyosya(0).YakuSyokuNml
                ' BirthYmd arrives as year/month/day text with slashes, from SQL Server convert
                ' style 111, and Conv_DispYmd turns it into the 年月日 form. An empty value produced
                ' by isnull fails to parse and stays as it is.
                rowMain.BirthYmd = Conv_DispYmd(dtRenkeiDaihyosya(0).BirthYmd)
                ' Nenrei is already text from the query, so this only appends the unit; for
                ' example 45 becomes "45歳".
                rowMain.Nenrei = dtRenkeiDaihyosya(0).Nenrei & "歳"
                rowMain.SeibetuNml = dtRenkeiDaihyosya(0).SeibetuNml
            End If

            If dtRenkeiHoujin.Rows.Count > 0 Then
                rowMain.KessanYmdStart = Conv_DispYmd(dtRenkeiHoujin(0).KessanYmdStart)
                rowMain.KessanYmdEnd = Conv_DispYmd(dtRenkeiHoujin(0).KessanYmdEnd)
                ' KiSuu is wrapped as an ordinal; for example 12 becomes "第12期".
                rowMain.KiSuu = "第" & dtRenkeiHoujin(0).KiSuu & "期"
                rowMain.SeturituYmd = Conv_DispYmd(dtRenkeiHoujin(0).SeturituYmd)
            End If

            If dtRenkeiZenteiJoken.Rows.Count > 0 Then
                ' The percent sign is appended to whatever text CONVERT produced in the query; for
                ' example "30.62" becomes "30.62%".
                rowMain.JikkouZeiRitu = dtRenkeiZenteiJoken(0).JikkouZeiRitu & "%"
                rowMain.CalcKijyunYmd = Conv_DispYmd(dtRenkeiZenteiJoken(0).CalcKijyunYmd)
            End If

            ' The row is added only after every field has its final value.
            dstRtn.ZENTEI_MAIN.Rows.Add(rowMain)

            '役員データは最大10件
            '役員データ設定
            dstRtn.ZENTEI_SUB.Clear()

            ' Officers arrive sorted by YakuinRenBan, so the loop index follows that order. This
            ' loop has no limit of its own, and every returned officer gets a row.
            For intYakuinCnt As Integer = 0 To dtRenkeiYakuin.Rows.Count - 1

                rowSub = dstRtn.ZENTEI_SUB.NewZENTEI_SUBRow

                ' YakuinRenBan is the 1-based position in the query order, and the label text uses
                ' the same position, so the labels run 1, 2, 3 even when the stored numbers have
                ' gaps.
                rowSub.YakuinRenBan = intYakuinCnt + 1
                rowSub.YakuinRenBanNm = "役員" & (intYakuinCnt + 1).ToString
                rowSub.YakuinNml = dtRenkeiYakuin(intYakuinCnt).YakuinNml
                rowSub.YakuinKana = dtRenkeiYakuin(intYakuinCnt).YakuinKana
                rowSub.SeibetuNml = dtRenkeiYakuin(intYakuinCnt).SeibetuNml
                rowSub.BirthYmd = Conv_DispYmd(dtRenkeiYakuin(intYakuinCnt).BirthYmd)
                rowSub.Nenrei = dtRenkeiYakuin(intYakuinCnt).Nenrei & "歳"
                rowSub.YakuSyokuNml = dtRenkeiYakuin(intYakuinCnt).YakuSyokuNml

                dstRtn.ZENTEI_SUB.Rows.Add(rowSub)

            Next

            '役員データ数が 10件 未満の場合は残りのレコードを作成 ※ 最大10レコードを作成
            For intYakuinCnt As Integer = dtRenkeiYakuin.Rows.Count + 1 To 10

                rowSub = dstRtn.ZENTEI_SUB.NewZENTEI_SUBRow

                ' Here the loop variable already is the 1-based position, so it is used without
                ' the +1 of the loop above.
                rowSub.YakuinRenBan = intYakuinCnt
                rowSub.YakuinRenBanNm = "役員" & intYakuinCnt.ToString
                ' The padded rows keep their labels, such as 役員4 and 役員5, but every data field is
                ' blank, so they print as empty slots.
                rowSub.YakuinNml = String.Empty
                rowSub.YakuinKana = String.Empty
                rowSub.SeibetuNml = String.Empty
                rowSub.BirthYmd = String.Empty
                rowSub.Nenrei = String.Empty
                rowSub.YakuSyokuNml = String.Empty

                dstRtn.ZENTEI_SUB.Rows.Add(rowSub)

            Next

        Catch ex As Exception
            Throw ex
        End Try

        ' This line is reached only when all five queries succeeded. The dataset then holds one
        ' main row and at least 10 officer rows.
        Return dstRtn

    End Function

#End Region

#Region "特定データを表示用文字列へ変換(yyyy年MM月dd日)"

    ''' <summary>
    ''' 特定データを表示用文字列へ変換(yyyy年MM月dd日)
    ''' </summary>
    ''' <param name="vstrDate">変換対象日付</param>
    ''' <returns>対象日付がDate型へ変換可能な場合は、文字列(yyyy年MM月dd日)で返す</returns>
    ''' <remarks>変換不可能な場合は、引数をそのまま返す</remarks>
    Private Function Conv_DispYmd(ByVal vstrDate As String) As String

        ' TryParse fills this variable only when parsing succeeds; the value is used only inside
        ' the success branch.
        Dim dtmDate As DateTime

        '変換可能な場合のみ変換後の文字列を返す
        If DateTime.TryParse(vstrDate, dtmDate) Then

            ' The yyyy, MM and dd specifiers zero-pad month and day to two digits, so a style-111
            ' string from the queries comes back with 年, 月 and 日 between the parts.
            Return dtmDate.ToString("yyyy年MM月dd日")

        End If

        '日付型へ変換できない場合は引数をそのまま返す
        Return vstrDate

    End Function

#End Region

#Region "顧問先データの取得"

    ''' <summary>
    ''' 顧問先データの取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">情報連系タイプ区分</param>
    ''' <returns>顧問先DataTable</returns>
    ''' <remarks>Exception発生時にはThrowせずNothingを返すため、呼び出し元でNothingでないことを確認すること。</remarks>
    Private Function Select_tdRenkeikiKomonSaki(ByVal vstrLicenseNo As String _
                                              , ByVal vdecBunsekiRenban As Decimal _
                                              , ByVal vstrRenkeiEditKbnCd As String) As dstRptZenteiMain.TDRENKEIKOMONSAKIDataTable

        ' Each helper creates its own DBAccess with the short timeout setting, so the five queries
        ' run on five connections, each opened and disposed in turn.
        Dim DB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New System.Text.StringBuilder
        Dim dtReturn As New dstRptZenteiMain.TDRENKEIKOMONSAKIDataTable

        strSql.Length = 0
        strSql.Append(" SELECT ")
        strSql.Append("  LicenseNo ")
        strSql.Append(" ,BunsekiRenban ")
        strSql.Append(" ,RenkeiEditKbnCd ")
        strSql.Append(" ,KomonsakiCd ")
        strSql.Append(" ,KomonsakiNml ")
        ' isnull turns NULL contact columns into empty strings, so the caller can copy them
        ' straight into the main row. KomonsakiNml is selected without this wrapping.
        strSql.Append(" ,isnull(PostCdNms, '') as PostCdNms ")
        strSql.Append(" ,isnull(Addr1Memo, '') as Addr1Memo ")
        strSql.Append(" ,isnull(Addr2Memo, '') as Addr2Memo ")
        strSql.Append(" ,isnull(TelNoNmm, '') as TelNoNmm ")
        strSql.Append(" ,isnull(FaxNoNmm, '') as FaxNoNmm ")
        strSql.Append(" FROM td_RenkeiKomonSaki ")
        ' The filter values are written into the SQL text: the string arguments pass through
        ' DBConvert.SetSQLStr, and the Decimal is appended in its default text form.
        strSql.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSql.Append("   AND BunsekiRenban   = ").Append(vdecBunsekiRenban)
        strSql.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try

            DB.DbConnect()

            ' DbSelect receives the typed table, and its result replaces dtReturn; on success that
            ' result is what the method returns.
            dtReturn = DB.DbSelect(strSql.ToString, dtReturn)

        Catch ex As Exception

            ' The message is shown here, inside the helper, which is why funcSelectRptZenteiData
            ' only checks for Nothing and shows nothing itself.
            Common.ShowExErrorMsg(ex)

            ' エラー時はNothingを返す
            Return Nothing
        Finally
            ' Finally runs on both paths, including the Return Nothing in the Catch, so the
            ' connection is released whether the query worked or not.
            DB.DbDispose()
        End Try

        Return dtReturn

    End Function

#End Region

#Region "代表者モデル項目の取得"

    ''' <summary>
    ''' 代表者モデル項目の取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">情報連系タイプ区分</param>
    ''' <returns>代表者DataTable</returns>
    ''' <remarks>Exception発生時にはThrowせずNothingを返すため、呼び出し元でNothingでないことを確認すること。</remarks>
    Private Function Select_tdRenkeiDaihyosya(ByVal vstrLicenseNo As String _
                                            , ByVal vdecBunsekiRenban As Decimal _
                                            , ByVal vstrRenkeiEditKbnCd As String) As dstRptZenteiMain.TDRENKEIDAIHYOSYADataTable

        Dim DB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New System.Text.StringBuilder
        Dim dtReturn As New dstRptZenteiMain.TDRENKEIDAIHYOSYADataTable

        strSql.Append(" SELECT ")
        strSql.Append("  RD.LicenseNo ")
        strSql.Append(" ,RD.BunsekiRenban ")
        strSql.Append(" ,RD.RenkeiEditKbnCd ")
        strSql.Append(" ,RD.DaihyosyaNml ")
        strSql.Append(" ,isnull(RD.DaihyosyaKana, '') as DaihyosyaKana ")
        strSql.Append(" ,isnull(RD.YakuSyokuNml, '') as YakuSyokuNml ")
        ' Style 111 gives the slash-separated year/month/day text that Conv_DispYmd parses; a NULL
        ' birth date becomes an empty string.
        strSql.Append(" ,isnull(convert(varchar, RD.BirthYmd, 111), '') as BirthYmd ")
        strSql.Append(" ,convert(varchar, RD.Nenrei) AS Nenrei ")
        strSql.Append(" ,RD.SeibetuCd ")
        strSql.Append(" ,isnull(SB.ObjNml, '') as SeibetuNml ")
        strSql.Append(" FROM td_RenkeiDaihyosya RD ")
        ' LEFT JOIN keeps the representative even when SeibetuCd has no match in tm_SeiBetuKbn;
        ' the gender name then comes through as an empty string.
        strSql.Append("      LEFT JOIN tm_SeiBetuKbn SB ")
        strSql.Append("             ON RD.SeibetuCd = SB.ObjCd ")
        strSql.Append(" WHERE RD.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSql.Append("   AND RD.BunsekiRenban   = ").Append(vdecBunsekiRenban)
        strSql.Append("   AND RD.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try

            DB.DbConnect()

            dtReturn = DB.DbSelect(strSql.ToString, dtReturn)

        Catch ex As Exception

            ' The same pattern applies as in the client query: show the error, return Nothing, and
            ' let Finally release the connection.
            Common.ShowExErrorMsg(ex)

            ' エラー時はNothingを返す
            Return Nothing
        Finally
            DB.DbDispose()
        End Try

        Return dtReturn

    End Function

#End Region

#Region "役員データの取得"

    ''' <summary>
    ''' 役員データの取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">情報連系タイプ区分</param>
    ''' <returns>役員DataTable</returns>
    ''' <remarks>Exception発生時にはThrowせずNothingを返すため、呼び出し元でNothingでないことを確認すること。</remarks>
    Private Function Select_tdRenkeiYakuin(ByVal vstrLicenseNo As String _
                                         , ByVal vdecBunsekiRenban As Decimal _
                                         , ByVal vstrRenkeiEditKbnCd As String) As dstRptZenteiMain.TDRENKEIYAKUINDataTable

        Dim DB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New System.Text.StringBuilder
        Dim dtReturn As New dstRptZenteiMain.TDRENKEIYAKUINDataTable

        strSql.Append(" SELECT ")
        strSql.Append("  RY.LicenseNo ")
        strSql.Append(" ,RY.BunsekiRenban ")
        strSql.Append(" ,RY.RenkeiEditKbnCd ")
        strSql.Append(" ,RY.YakuinRenBan ")
        strSql.Append(" ,isnull(RY.YakuinNml, '') AS YakuinNml ")
        strSql.Append(" ,isnull(RY.YakuinKana, '') AS YakuinKana ")
        strSql.Append(" ,isnull(RY.SeibetuCd, '') AS SeibetuCd ")
        strSql.Append(" ,isnull(SB.ObjNml, '') as SeibetuNml ")
        strSql.Append(" ,isnull(convert(varchar, RY.BirthYmd, 111), '') AS BirthYmd ")
        ' Nenrei is converted to text and becomes empty when NULL; for such an officer the
        ' caller's append produces just "歳".
        strSql.Append(" ,isnull(convert(varchar, RY.Nenrei), '') AS Nenrei ")
        strSql.Append(" ,isnull(RY.YakuSyokuNml, '') AS YakuSyokuNml ")
        strSql.Append(" FROM td_RenkeiYakuin RY ")
        strSql.Append("      LEFT JOIN tm_SeiBetuKbn SB ")
        ' The join is the same LEFT JOIN as in the representative query, so an officer with an
        ' unknown gender code is still listed.
        strSql.Append("             ON RY.SeibetuCd = SB.ObjCd ")
        strSql.Append(" WHERE RY.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSql.Append("   AND RY.BunsekiRenban   = ").Append(vdecBunsekiRenban)
        strSql.Append("   AND RY.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        ' This ordering decides which officer the caller labels 役員1, 役員2 and so on, because those
        ' labels come from the row position.
        strSql.Append(" ORDER BY RY.YakuinRenBan ")

        Try

            DB.DbConnect()

            ' The returned rows are all kept, with no row limit in the SQL.
            dtReturn = DB.DbSelect(strSql.ToString, dtReturn)

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

            ' エラー時はNothingを返す
            Return Nothing
        Finally
            DB.DbDispose()
        End Try

        Return dtReturn

    End Function

#End Region

#Region "法人モデル事業年度の取得"

    ''' <summary>
    ''' 法人モデル事業年度の取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">情報連系タイプ区分</param>
    ''' <returns>法人モデル事業年度DataTable</returns>
    ''' <remarks>Exception発生時にはThrowせずNothingを返すため、呼び出し元でNothingでないことを確認すること。</remarks>
    Private Function Select_tdRenkeiHoujin(ByVal vstrLicenseNo As String _
                                         , ByVal vdecBunsekiRenban As Decimal _
                                         , ByVal vstrRenkeiEditKbnCd As String) As dstRptZenteiMain.TDRENKEIHOUJINDataTable

        Dim DB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New System.Text.StringBuilder
        Dim dtReturn As New dstRptZenteiMain.TDRENKEIHOUJINDataTable

        strSql.Append(" SELECT ")
        strSql.Append("  LicenseNo ")
        strSql.Append(" ,BunsekiRenban ")
        strSql.Append(" ,RenkeiEditKbnCd ")
        ' The fiscal-year dates are returned as style-111 text, so the caller can pass them to
        ' Conv_DispYmd without its own conversion.
        strSql.Append(" ,isnull(convert(varchar, KessanYmdStart, 111), '') as KessanYmdStart ")
        strSql.Append(" ,isnull(convert(varchar, KessanYmdEnd, 111), '') as KessanYmdEnd ")
        ' KiSuu is converted to text, and NULL becomes empty, so the caller can concatenate it
        ' between 第 and 期.
        strSql.Append(" ,isnull(convert(varchar, KiSuu), '') as KiSuu ")
        strSql.Append(" ,convert(varchar, SeturituYmd, 111) as SeturituYmd ")
        strSql.Append(" FROM td_RenkeiHoujin ")
        strSql.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSql.Append("   AND BunsekiRenban   = ").Append(vdecBunsekiRenban)
        strSql.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))


        Try

            DB.DbConnect()

            ' Only the first returned row is used by funcSelectRptZenteiData.
            dtReturn = DB.DbSelect(strSql.ToString, dtReturn)

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

            ' エラー時はNothingを返す
            Return Nothing
        Finally
            DB.DbDispose()
        End Try

        Return dtReturn

    End Function

#End Region

#Region "全定条件項目の取得"

    ''' <summary>
    ''' 全定条件項目の取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">情報連系タイプ区分</param>
    ''' <returns>全定条件DataTable</returns>
    ''' <remarks>Exception発生時にはThrowせずNothingを返すため、呼び出し元でNothingでないことを確認すること。</remarks>
    Private Function Select_tdRenkeiZenteiJoken(ByVal vstrLicenseNo As String _
                                              , ByVal vdecBunsekiRenban As Decimal _
                                              , ByVal vstrRenkeiEditKbnCd As String) As dstRptZenteiMain.TDRENKEIZENTEIJOKENDataTable

        ' This helper follows the same connect, select and dispose sequence as the other four,
        ' with its own short-timeout connection.
        Dim DB As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New System.Text.StringBuilder
        Dim dtReturn As New dstRptZenteiMain.TDRENKEIZENTEIJOKENDataTable

        strSql.Append(" SELECT ")
        strSql.Append("  RZ.LicenseNo ")
        strSql.Append(" ,RZ.BunsekiRenban ")
        strSql.Append(" ,RZ.RenkeiEditKbnCd ")
        ' The rate is converted to text in SQL, so the caller only appends the percent sign and
        ' does no number formatting of its own.
        strSql.Append(" ,CONVERT(VARCHAR, RZ.JikkouZeiRitu) as JikkouZeiRitu ")
        strSql.Append(" ,RZ.KinGakuTaniCd ")
        ' The calculation base date uses style 111 like the other dates, so it takes the same
        ' Conv_DispYmd path in the caller.
        strSql.Append(" ,CONVERT(VARCHAR, RZ.CalcKijyunYmd, 111) as CalcKijyunYmd ")
        strSql.Append(" FROM td_RenkeiZenteiJoken RZ ")
        strSql.Append(" WHERE RZ.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSql.Append("   AND RZ.BunsekiRenban   = ").Append(vdecBunsekiRenban)
        strSql.Append("   AND RZ.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))


        Try

            DB.DbConnect()

            dtReturn = DB.DbSelect(strSql.ToString, dtReturn)

        Catch ex As Exception

            ' Returning Nothing here makes funcSelectRptZenteiData stop before it builds any rows.
            Common.ShowExErrorMsg(ex)

            ' エラー時はNothingを返す
            Return Nothing
        Finally
            DB.DbDispose()
        End Try

        ' On success the table may hold zero rows; the caller then leaves the rate and base date
        ' fields as empty strings.
        Return dtReturn

    End Function

#End Region

End Module
