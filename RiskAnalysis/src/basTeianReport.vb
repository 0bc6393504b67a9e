''' <summary>
''' Reads report-related rows from the database, with each public function working on its own and
''' sharing no state. Each one creates a DBAccess with the ShortTime timeout and builds a SELECT by
''' concatenating caller values converted through DBConvert. It opens the connection inside Try and
''' calls DbDispose in Finally, so the connection is released on success and on failure. Most
''' functions show the error and return False or Nothing, but Select_tdBunsekiStateAll passes the
''' exception to its caller.
''' </summary>
Module basTeianReport
    ''' <summary>
    ''' TD_対策骨子件数（印刷済）を取得するメソッド
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスコード</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>True:データあり/False:データなし</returns>
    Public Function funcSelectCntTaiKouseki(ByVal vstrLicenseNo As String, _
                                            ByVal vintBunsekiRenban As Integer, _
                                            ByVal vstrRenkeiEditKbnCd As String) As Boolean

        Dim strSQL As New System.Text.StringBuilder
        Dim objDbAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Dim dtbRenkei As DataTable

        Try
            ' Connecting inside Try means a connection failure still reaches the Catch, and
            ' Finally still runs DbDispose.
            objDbAccess.DbConnect()

            objDbAccess.DbBeginTrans()

            'SQL文の作成
            strSQL.Append(" SELECT ")
            strSQL.Append("        LicenseNo ")
            strSQL.Append("   FROM td_TaishokuKouseki ")
            ' Values are written straight into the SQL text, so the DBConvert helpers are what
            ' format each value as a string or numeric literal.
            strSQL.Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLStr(vintBunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' Only rows with PrintKbn 1 are matched, so unprinted rows do not make the result
            ' True.
            strSQL.Append("    AND PrintKbn        = 1 ")

            ' Only whether the returned DataTable has rows is used, not the values in them.
            dtbRenkei = objDbAccess.DbSelectCount(strSQL.ToString())

            '対象データ無しの場合
            If dtbRenkei.Rows.Count <= 0 Then
                Return False
            End If

            Return True

        Catch ex As Exception
            ' A failure also returns False, so the caller sees the same result for an error and
            ' for no data.
            ShowExErrorMsg(ex)
            Return False
        Finally
            'DBの切断
            objDbAccess.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' TD_連携役員テーブルを取得するメソッド
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスコード</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>取得結果</returns>
    Public Function funcSelectYakuin(ByVal vstrLicenseNo As String, _
                                     ByVal vintBunsekiRenban As Integer, _
                                     ByVal vstrRenkeiEditKbnCd As String) As dstTeianReport.TDRENKEIYAKUINDataTable

        Dim strSQL As New System.Text.StringBuilder
        ' This typed table is passed into DbSelect, and the table that DbSelect returns replaces
        ' it.
        Dim dtbRenkei As New dstTeianReport.TDRENKEIYAKUINDataTable
        Dim objDbAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        'SQL文の作成
        strSQL.Append(" SELECT ")
        strSQL.Append("        YakuinRenBan ")
        strSQL.Append("   FROM td_RenkeiYakuin ")
        ' The SQL is built before Try, so an exception from DBConvert here is not caught by this
        ' function.
        strSQL.Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
        strSQL.Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            'DBの接続
            objDbAccess.DbConnect()
            dtbRenkei = objDbAccess.DbSelect(strSQL.ToString(), dtbRenkei)

        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' On failure the caller gets Nothing rather than an empty table, so it must check for
            ' Nothing before reading Rows.
            Return Nothing
        Finally
            'DBの切断
            objDbAccess.DbDispose()
        End Try

        Return dtbRenkei

    End Function

    ''' <summary>
    ''' TD_分析ステートを取得する
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスキー</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>TD_分析ステートデータテーブル</returns>
    Public Function Select_tdBunsekiStateAll(ByVal vstrLicenseNo As String, _
                                             ByVal vdecBunsekiRenban As Decimal) As dstComDataUpdate.TDBUNSEKISTATEDataTable

        Dim objDbAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New System.Text.StringBuilder
        Dim dtbResult As New dstComDataUpdate.TDBUNSEKISTATEDataTable

        Try
            strSQL.Length = 0
            strSQL.Append(" SELECT ")
            strSQL.Append("  LicenseNo ")
            strSQL.Append(" ,BunsekiRenban ")
            strSQL.Append(" ,FunctionID ")
            strSQL.Append(" ,ReCalcKbnCd ")
            strSQL.Append(" FROM td_BunsekiState ")
            strSQL.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            ' The Decimal serial number goes through SetSQLNum, so it is formatted as a numeric
            ' literal.
            strSQL.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

            objDbAccess.DbConnect()
            ' The result can hold several rows for one license and serial, one for each FunctionID
            ' value stored.
            dtbResult = objDbAccess.DbSelect(strSQL.ToString(), dtbResult)

        Catch ex As Exception
            ' Unlike the other functions, no message is shown here and the caller must handle the
            ' error, after Finally has disposed the connection.
            Throw ex
        Finally
            objDbAccess.DbDispose()
        End Try

        Return dtbResult

    End Function

    ''' <summary>
    ''' TD_分析Hから現行データの最新区分を取得する
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスキー</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>TD_分析Hデータテーブル</returns>
    Public Function Select_BunsekiH(ByVal vstrLicenseNo As String, _
                                    ByVal vdecBunsekiRenban As Decimal) As dstTeianReport.TDBUNSEKIHEDDataTable

        Dim objDbAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New System.Text.StringBuilder
        Dim dtbResult As New dstTeianReport.TDBUNSEKIHEDDataTable

        strSQL.Length = 0
        strSQL.Append(" SELECT ")
        ' Only KityuDataSaiyouKbnCd is selected, so any other columns of the typed table stay
        ' unfilled.
        strSQL.Append("  KityuDataSaiyouKbnCd ")
        strSQL.Append(" FROM td_BunsekiH ")
        strSQL.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

        Try
            'DB接続
            objDbAccess.DbConnect()

            dtbResult = objDbAccess.DbSelect(strSQL.ToString(), dtbResult)
        Catch ex As Exception
            ' The error is shown and Nothing is returned, so callers must tell failure apart from
            ' a table with no rows.
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            objDbAccess.DbDispose()
        End Try

        Return dtbResult

    End Function
End Module
