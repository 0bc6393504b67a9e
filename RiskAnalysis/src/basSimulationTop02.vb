''' <summary>
''' Reads the rows for one analysis from four linkage-extract tables (customer, representative,
''' corporate applicant and overall conditions), each filtered by the same license number, analysis
''' serial number and edit category code. Every function follows one pattern: build a SELECT in a
''' StringBuilder with the key values appended into the WHERE clause, open a short-timeout DBAccess,
''' fill a new typed table from the dstSimulationTop02 dataset through DbSelect, then dispose the
''' connection in Finally. The SQL turns nullable columns into text, mostly with isnull so that
''' missing values arrive as empty strings. On any exception the error is shown and Nothing is
''' returned, so callers must test for Nothing before reading rows. The functions share no state and
''' can be called in any order.
''' </summary>
Module basSimulationTop02

    ''' <summary>
    ''' 得意先情報を連系抽出テーブルから取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連系データ編集区分コード</param>
    ''' <returns> TDRENKEIKOMONSAKIDataTable </returns>
    Public Function Select_tdRenkeiKomonSaki(ByVal vstrLicenseNo As String _
                                           , ByVal vdecBunsekiRenban As Decimal _
                                           , ByVal vstrRenkeiEditKbnCd As String _
                                           ) As dstSimulationTop02.TDRENKEIKOMONSAKIDataTable

        ' Each call creates its own DBAccess with the short timeout setting, and the Finally block
        ' releases it, so no connection outlives a single call.
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New Text.StringBuilder     ' SQL文
        Dim dtRet As New dstSimulationTop02.TDRENKEIKOMONSAKIDataTable

        ' SQL文（得意先情報）
        With strSQL
            .Length = 0
            .Append(" SELECT ")
            .Append("  LicenseNo ")
            .Append(" ,BunsekiRenban ")
            .Append(" ,RenkeiEditKbnCd ")
            .Append(" ,KomonsakiCd ")
            .Append(" ,KomonsakiNml ")
            ' isnull turns missing postal code, address, phone and fax values into empty strings,
            ' so a customer with no fax number yields '' in FaxNoNmm rather than DBNull.
            .Append(" ,isnull(PostCdNms, '') as PostCdNms ")
            .Append(" ,isnull(Addr1Memo, '') as Addr1Memo ")
            .Append(" ,isnull(Addr2Memo, '') as Addr2Memo ")
            .Append(" ,isnull(TelNoNmm, '') as TelNoNmm ")
            .Append(" ,isnull(FaxNoNmm, '') as FaxNoNmm ")
            .Append(" FROM td_RenkeiKomonSaki ")
            ' String keys go through SetSQLStr and the decimal serial number goes through
            ' SetSQLNum before being joined into the SQL text; the same three-key filter is
            ' repeated in all four queries.
            .Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        End With

        ' DbConnect sits inside Try, so a failure to connect is caught the same way as a failure
        ' in the query.
        Try
            dba.DbConnect()

            ' トラン情報Select実行
            Return dba.DbSelect(strSQL.ToString(), dtRet)

        Catch ex As Exception
            ' Nothing is returned instead of an empty table, which lets a caller tell a failed
            ' read apart from a read that simply found no rows.
            Call Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            ' Finally runs after the Return in Try as well as after the Catch, so the DBAccess is
            ' disposed on both success and failure.
            dba.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 代表者情報を連系抽出テーブルから取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連系データ編集区分コード</param>
    ''' <returns> TDRENKEIDAIHYOSYADataTable </returns>
    Public Function Select_tdRenkeiDaihyosya(ByVal vstrLicenseNo As String _
                                           , ByVal vdecBunsekiRenban As Decimal _
                                           , ByVal vstrRenkeiEditKbnCd As String _
                                           ) As dstSimulationTop02.TDRENKEIDAIHYOSYADataTable

        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New Text.StringBuilder     ' SQL文
        Dim dtRet As New dstSimulationTop02.TDRENKEIDAIHYOSYADataTable

        ' SQL文（代表者情報）
        With strSQL
            .Append(" SELECT ")
            .Append("  LicenseNo ")
            .Append(" ,BunsekiRenban ")
            .Append(" ,RenkeiEditKbnCd ")
            .Append(" ,DaihyosyaNml ")
            .Append(" ,isnull(DaihyosyaKana, '') as DaihyosyaKana ")
            .Append(" ,isnull(YakuSyokuNml, '') as YakuSyokuNml ")
            ' Style 111 renders BirthYmd as yyyy/mm/dd text, and a NULL birth date becomes ''.
            .Append(" ,isnull(convert(varchar, BirthYmd, 111), '') as BirthYmd ")
            ' Nenrei is converted to text without isnull, so a NULL age stays NULL in the result,
            ' unlike the columns around it.
            .Append(" ,convert(varchar, Nenrei) AS Nenrei ")
            .Append(" ,SeibetuCd ")
            .Append(" FROM td_RenkeiDaihyosya ")
            .Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        End With

        Try
            dba.DbConnect()

            ' トラン情報Select実行
            Return dba.DbSelect(strSQL.ToString(), dtRet)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 申請者情報（法人）を連系抽出テーブルから取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連系データ編集区分コード</param>
    ''' <returns> TDRENKEIHOUJINDataTable </returns>
    Public Function Select_tdRenkeiHoujin(ByVal vstrLicenseNo As String _
                                        , ByVal vdecBunsekiRenban As Decimal _
                                        , ByVal vstrRenkeiEditKbnCd As String _
                                        ) As dstSimulationTop02.TDRENKEIHOUJINDataTable

        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New Text.StringBuilder     ' SQL文
        Dim dtRet As New dstSimulationTop02.TDRENKEIHOUJINDataTable

        ' SQL文（申請者情報（法人））
        With strSQL
            .Append(" SELECT ")
            .Append("  LicenseNo ")
            .Append(" ,BunsekiRenban ")
            .Append(" ,RenkeiEditKbnCd ")
            ' Both fiscal-period dates use style 111 and isnull, so each arrives as yyyy/mm/dd
            ' text or as '' when missing.
            .Append(" ,isnull(convert(varchar, KessanYmdStart, 111), '') as KessanYmdStart ")
            .Append(" ,isnull(convert(varchar, KessanYmdEnd, 111), '') as KessanYmdEnd ")
            ' KiSuu is a number turned into text; a value of 12 arrives as '12', and NULL arrives
            ' as ''.
            .Append(" ,isnull(convert(varchar, KiSuu), '') as KiSuu ")
            .Append(" ,isnull(convert(varchar, SeturituYmd, 111), '') as SeturituYmd ")
            ' GyoushuCd and JuugyouinsuCd are selected as stored, with no isnull, so NULL codes
            ' reach the table unchanged.
            .Append(" ,GyoushuCd ")
            .Append(" ,JuugyouinsuCd ")
            .Append(" FROM td_RenkeiHoujin ")
            .Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        End With

        Try
            dba.DbConnect()

            ' トラン情報Select実行
            Return dba.DbSelect(strSQL.ToString(), dtRet)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 全体条件を連系抽出テーブルから取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連系データ編集区分コード</param>
    ''' <returns> TDRENKEIZENTEIJOKENDataTable </returns>
    Public Function Select_tdRenkeiZenteiJoken(ByVal vstrLicenseNo As String _
                                             , ByVal vdecBunsekiRenban As Decimal _
                                             , ByVal vstrRenkeiEditKbnCd As String _
                                             ) As dstSimulationTop02.TDRENKEIZENTEIJOKENDataTable

        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New Text.StringBuilder     ' SQL文
        Dim dtRet As New dstSimulationTop02.TDRENKEIZENTEIJOKENDataTable

        ' SQL文（全体条件）
        With strSQL
            .Append(" SELECT ")
            .Append("  LicenseNo ")
            .Append(" ,BunsekiRenban ")
            .Append(" ,RenkeiEditKbnCd ")
            ' Neither JikkouZeiRitu nor CalcKijyunYmd is wrapped in isnull, so NULLs in these
            ' columns come through as NULL rather than ''. CONVERT to varchar without a length
            ' uses the 30-character default, which is wide enough for the rate text.
            .Append(" ,CONVERT(VARCHAR, JikkouZeiRitu) as JikkouZeiRitu ")
            .Append(" ,KinGakuTaniCd ")
            ' CalcKijyunYmd uses style 111 like the other date columns, giving yyyy/mm/dd text.
            .Append(" ,CONVERT(VARCHAR, CalcKijyunYmd, 111) as CalcKijyunYmd ")
            .Append(" FROM td_RenkeiZenteiJoken ")
            .Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        End With

        Try
            dba.DbConnect()

            ' トラン情報Select実行
            Return dba.DbSelect(strSQL.ToString(), dtRet)

        Catch ex As Exception
            ' This function handles failures the same way as the other three: the message is shown
            ' and Nothing comes back, so the result needs the same check for Nothing.
            Call Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try
    End Function

End Module
