''' <summary>
''' Reads and writes rows of td_JigyohoshoKani, which are keyed by license number, analysis serial
''' number and linkage-edit code, and reads the lookup tables tm_SiyouNensu and tm_Siyouti and one
''' column of td_BunsekiH. Each select function opens its own short-timeout DBAccess and fills a
''' typed table from dstJigHoshou01. On error it shows the exception and returns Nothing, and it
''' always disposes the connection in Finally. The update runs in one transaction on one shared
''' DBAccess: it does two delete-then-insert passes through funcUpdateJigHoshoKaniDetail and then
''' two ComDataUpdate calls before the commit. All SQL is built as text, with values formatted by
''' DBConvert.
''' </summary>
Module basJigHoshou01

#Region "事業保証サプライヤー"

    Public Function funcSelectJigHoshoKani(vstrLicenseNo As String, vdecBunsekiRenban As Decimal _
                                         , vstrRenkeiEditKbnCd As String) As DataTable
        Dim strSQL As New System.Text.StringBuilder
        Dim dtTable As New dstJigHoshou01.TDJIGYOHOSHOKANIDataTable
        ' The connection is opened inside the Try below, so a failed connect is also reported
        ' through ShowExErrorMsg and the connection is still disposed.
        Dim DBA = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' ISNULL turns database nulls into '' or 0, so callers reading the typed row properties of
        ' these columns do not meet DBNull.
        strSQL.Append(" SELECT ")
        strSQL.Append("        ISNULL(LicenseNo, '')               AS LicenseNo ")
        strSQL.Append("      , ISNULL(BunsekiRenban, 0)            AS BunsekiRenban ")
        strSQL.Append("      , ISNULL(RenkeiEditKbnCd, '')         AS RenkeiEditKbnCd ")
        strSQL.Append("      , ISNULL(ShiyouNensuCd, '')           AS ShiyouNensuCd ")
        strSQL.Append("      , ISNULL(ShiyouchiCd, '')             AS ShiyouchiCd ")
        strSQL.Append("      , ISNULL(SentakuShiki1, 0)            AS SentakuShiki1 ")
        strSQL.Append("      , ISNULL(SentakuShiki2, 0)            AS SentakuShiki2 ")
        strSQL.Append("      , ISNULL(SentakuShiki3, 0)            AS SentakuShiki3 ")
        strSQL.Append("      , ISNULL(SentakuShiki4, 0)            AS SentakuShiki4 ")
        strSQL.Append("      , ISNULL(Cal1RyudoFusai, 0)           AS Cal1RyudoFusai ")
        strSQL.Append("      , ISNULL(Cal1HoujinKoryoGaku, 0)      AS Cal1HoujinKoryoGaku ")
        strSQL.Append("      , ISNULL(Cal1JugyoinKyuyoSoGaku, 0)   AS Cal1JugyoinKyuyoSoGaku ")
        strSQL.Append("      , ISNULL(Cal1HitsuyoHoshoGaku, 0)     AS Cal1HitsuyoHoshoGaku ")
        strSQL.Append("      , ISNULL(Cal2FusaiSoGaku, 0)          AS Cal2FusaiSoGaku ")
        strSQL.Append("      , ISNULL(Cal2HoujinKoryoGaku, 0)      AS Cal2HoujinKoryoGaku ")
        strSQL.Append("      , ISNULL(Cal2UriageDaka, 0)           AS Cal2UriageDaka ")
        strSQL.Append("      , ISNULL(Cal2HitsuyoTsukisu, 0)       AS Cal2HitsuyoTsukisu ")
        strSQL.Append("      , ISNULL(Cal2HitsuyoHoshoGaku, 0)     AS Cal2HitsuyoHoshoGaku ")
        strSQL.Append("      , ISNULL(Cal3RyudoFusai, 0)           AS Cal3RyudoFusai ")
        strSQL.Append("      , ISNULL(Cal3KoteiFusai, 0)           AS Cal3KoteiFusai ")
        strSQL.Append("      , ISNULL(Cal3HoujinKoryoGaku, 0)      AS Cal3HoujinKoryoGaku ")
        strSQL.Append("      , ISNULL(Cal3JugyoinKyuyoSoGaku, 0)   AS Cal3JugyoinKyuyoSoGaku ")
        strSQL.Append("      , ISNULL(Cal3HitsuyoHoshoGaku, 0)     AS Cal3HitsuyoHoshoGaku ")
        strSQL.Append("      , ISNULL(Cal4FusaiSoGaku, 0)          AS Cal4FusaiSoGaku ")
        strSQL.Append("      , ISNULL(Cal4RyudoShisan, 0)          AS Cal4RyudoShisan ")
        strSQL.Append("      , ISNULL(Cal4HoujinKoryoGaku, 0)      AS Cal4HoujinKoryoGaku ")
        strSQL.Append("      , ISNULL(Cal4HitsuyoHoshoGaku, 0)     AS Cal4HitsuyoHoshoGaku ")
        strSQL.Append("      , ISNULL(SaikoHoshoGaku, 0)           AS SaikoHoshoGaku ")
        strSQL.Append("      , ISNULL(HeikinHoshoGaku, 0)          AS HeikinHoshoGaku ")
        strSQL.Append("      , ISNULL(SaiteiHoshoGaku, 0)          AS SaiteiHoshoGaku ")
        strSQL.Append("   FROM td_JigyohoshoKani ")
        ' All three key values must match, so the result holds the rows for one key combination;
        ' when nothing matches, the table comes back empty rather than Nothing.
        strSQL.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            DBA.DbConnect()
            ' DbSelect fills the typed table passed in and its result replaces dtTable, so callers
            ' get the dstJigHoshou01 column layout.
            dtTable = DBA.DbSelect(strSQL.ToString(), dtTable)

            Return dtTable

        Catch ex As Exception
            ' Nothing is returned only on an exception, so callers must tell a failed read
            ' (Nothing) apart from a missing row (empty table).
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            ' Runs on both the normal and the error path, after the Return value has already been
            ' fixed.
            DBA.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' td_JigyohoshoKaniを更新します 
    ''' </summary>
    Public Function funcUpdateJigHoshoKani(vdtRkSetJigHoshouOrg As dstJigHoshou01.TDJIGYOHOSHOKANIDataTable _
                                         , vdtSetJigHoshou01 As dstJigHoshou01.TDJIGYOHOSHOKANIDataTable _
                                         , vstrFunctionID As String) As Boolean

        ' This one DBAccess is passed to both detail calls and to the two ComDataUpdate calls, so
        ' every statement runs inside the same transaction.
        Dim DBA As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            DBA.DbConnect()
            ' The first detail call deletes the row under the original keys and reinserts the
            ' original values. The second call then deletes under the edited row's keys and
            ' inserts the edited values. When both tables carry the same three keys, the second
            ' delete removes what the first inserted, so only the edited values remain. When the
            ' keys differ, both rows end up stored.
            DBA.DbBeginTrans()
            '元データを削除

            If Not funcUpdateJigHoshoKaniDetail(vdtRkSetJigHoshouOrg, DBA) Then
                ' A detail call returns False when its batch reports fewer than one affected row.
                ' The transaction is then undone and no state or date update is made.
                DBA.DbRollback()
                Return False
            End If

            If Not funcUpdateJigHoshoKaniDetail(vdtSetJigHoshou01, DBA) Then
                DBA.DbRollback()
                Return False
            End If

            ' The analysis state and change date are keyed from row 0 of the original table, so
            ' that table must have at least one row. If it is empty, the indexing throws and the
            ' Catch below rolls everything back.
            ComDataUpdate.Update_tdBunsekiState(vdtRkSetJigHoshouOrg(0).LicenseNo, vdtRkSetJigHoshouOrg(0).BunsekiRenban, vstrFunctionID, DBA)
            ComDataUpdate.Update_HenkoYmd(vdtRkSetJigHoshouOrg(0).LicenseNo, vdtRkSetJigHoshouOrg(0).BunsekiRenban, DBA)

            ' The commit happens only after both data passes and both ComDataUpdate calls have
            ' finished without error.
            DBA.DbCommit()

        Catch ex As Exception
            ' Exceptions rethrown by funcUpdateJigHoshoKaniDetail or raised by ComDataUpdate land
            ' here, so any failure shows a message, undoes all four steps and returns False.
            ShowExErrorMsg(ex)
            DBA.DbRollback()
            Return False
        Finally
            DBA.DbDispose()
        End Try

        ' Reached only when the Try block ran to its commit without an early Return False.
        Return True
    End Function

    ''' <summary>
    ''' td_JigyohoshoKaniを更新します 
    ''' </summary>
    Public Function funcUpdateJigHoshoKaniDetail(vtblData As dstJigHoshou01.TDJIGYOHOSHOKANIDataTable, ByRef rdbAcs As DBAccess) As Boolean

        ' Only row 0 of vtblData is used and any further rows are ignored; an empty table throws
        ' on the first index. The caller owns the connection and the transaction, and this method
        ' neither commits nor rolls back.
        Dim strSQL As New System.Text.StringBuilder
        Dim intCnt As Integer

        Try

            ' The DELETE and the INSERT are joined into one batch string, so a single DbUpdate
            ' call sends both statements.
            strSQL.Append(" DELETE FROM td_JigyohoshoKani ")
            strSQL.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData(0).LicenseNo))
            strSQL.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData(0).BunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData(0).RenkeiEditKbnCd))

            ' The column list order must match the VALUES list below position by position. Adding
            ' a column means adding it in both places at the same index.
            strSQL.Append(" INSERT INTO td_JigyohoshoKani(")
            strSQL.Append("        LicenseNo ")
            strSQL.Append("      , BunsekiRenban ")
            strSQL.Append("      , RenkeiEditKbnCd ")
            strSQL.Append("      , ShiyouNensuCd ")
            strSQL.Append("      , ShiyouchiCd ")
            strSQL.Append("      , SentakuShiki1 ")
            strSQL.Append("      , SentakuShiki2 ")
            strSQL.Append("      , SentakuShiki3 ")
            strSQL.Append("      , SentakuShiki4 ")
            strSQL.Append("      , Cal1RyudoFusai ")
            strSQL.Append("      , Cal1HoujinKoryoGaku ")
            strSQL.Append("      , Cal1JugyoinKyuyoSoGaku ")
            strSQL.Append("      , Cal1HitsuyoHoshoGaku ")
            strSQL.Append("      , Cal2FusaiSoGaku ")
            strSQL.Append("      , Cal2HoujinKoryoGaku ")
            strSQL.Append("      , Cal2UriageDaka ")
            strSQL.Append("      , Cal2HitsuyoTsukisu ")
            strSQL.Append("      , Cal2HitsuyoHoshoGaku ")
            strSQL.Append("      , Cal3RyudoFusai ")
            strSQL.Append("      , Cal3KoteiFusai ")
            strSQL.Append("      , Cal3HoujinKoryoGaku ")
            strSQL.Append("      , Cal3JugyoinKyuyoSoGaku ")
            strSQL.Append("      , Cal3HitsuyoHoshoGaku ")
            strSQL.Append("      , Cal4FusaiSoGaku ")
            strSQL.Append("      , Cal4RyudoShisan ")
            strSQL.Append("      , Cal4HoujinKoryoGaku ")
            strSQL.Append("      , Cal4HitsuyoHoshoGaku ")
            strSQL.Append("      , SaikoHoshoGaku ")
            strSQL.Append("      , HeikinHoshoGaku ")
            strSQL.Append("      , SaiteiHoshoGaku ")
            strSQL.Append(" ) VALUES ( ")
            ' Text columns go through SetSQLStr and numeric columns through SetSQLNum, in the same
            ' order as the column list above.
            strSQL.Append("  " & DBConvert.SetSQLStr(vtblData(0).LicenseNo))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).BunsekiRenban))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData(0).RenkeiEditKbnCd))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData(0).ShiyouNensuCd))
            strSQL.Append(" ," & DBConvert.SetSQLStr(vtblData(0).ShiyouchiCd))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).SentakuShiki1))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).SentakuShiki2))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).SentakuShiki3))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).SentakuShiki4))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal1RyudoFusai))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal1HoujinKoryoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal1JugyoinKyuyoSoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal1HitsuyoHoshoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal2FusaiSoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal2HoujinKoryoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal2UriageDaka))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal2HitsuyoTsukisu))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal2HitsuyoHoshoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal3RyudoFusai))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal3KoteiFusai))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal3HoujinKoryoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal3JugyoinKyuyoSoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal3HitsuyoHoshoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal4FusaiSoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal4RyudoShisan))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal4HoujinKoryoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Cal4HitsuyoHoshoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).SaikoHoshoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HeikinHoshoGaku))
            strSQL.Append(" ," & DBConvert.SetSQLNum(vtblData(0).SaiteiHoshoGaku))
            strSQL.Append(" )")


            ' The count returned by DbUpdate for the whole batch decides the result. Below 1 gives
            ' False, which makes funcUpdateJigHoshoKani roll back.
            intCnt = rdbAcs.DbUpdate(strSQL.ToString())

            If intCnt < 1 Then Return False

        Catch ex As Exception
            ' The exception is rethrown instead of handled here, so the caller's Catch shows it
            ' and rolls back the shared transaction.
            Throw ex
        End Try

        Return True
    End Function
    ' ADD 2013/09/11 第４次フェーズ 2013年9月 ver.4.0 START
    Public Function funcSelectSiyouNensu() As DataTable
        ' Returns every row of tm_SiyouNensu as a code and name pair with nulls mapped to ''.
        ' There is no WHERE or ORDER BY, so the row order is whatever the server returns.
        Dim strSQL As New System.Text.StringBuilder
        Dim dtTable As New dstJigHoshou01.TDSIYOUNENSUDataTable
        Dim DBA = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        strSQL.Append(" SELECT ")
        strSQL.Append("        ISNULL(ObjCd, '')   AS ObjCd ")
        strSQL.Append("      , ISNULL(ObjNmsl, '') AS ObjNmsl ")
        strSQL.Append("   FROM tm_SiyouNensu ")

        Try
            DBA.DbConnect()
            dtTable = DBA.DbSelect(strSQL.ToString(), dtTable)

            Return dtTable

        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            DBA.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' Same pattern as funcSelectSiyouNensu, applied to tm_Siyouti: every row, code and name, nulls
    ''' as '', no ordering, and Nothing on error.
    ''' </summary>
    Public Function funcSelectSiyouti() As DataTable
        Dim strSQL As New System.Text.StringBuilder
        Dim dtTable As New dstJigHoshou01.TDSIYOUTIDataTable
        Dim DBA = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        strSQL.Append(" SELECT ")
        strSQL.Append("        ISNULL(ObjCd, '')   AS ObjCd ")
        strSQL.Append("      , ISNULL(ObjNmsl, '') AS ObjNmsl ")
        strSQL.Append("   FROM tm_Siyouti ")

        Try
            DBA.DbConnect()
            dtTable = DBA.DbSelect(strSQL.ToString(), dtTable)

            Return dtTable

        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            DBA.DbDispose()
        End Try

    End Function
    ' ADD 2013/09/11 第４次フェーズ 2013年9月 ver.4.0 END

    ' ADD 2014/01/10 第4次フェーズ 2014年1月 START
    Public Function Select_tdBunsekiH(vstrLicenseNo As String, vdecBunsekiRenban As Decimal) As dstJigHoshou01.TDBUNSEKIHEDDataTable
        ' Reads only HoujinPlSelKbnCd for one license and analysis serial number. Without ISNULL
        ' here, the column can come back as DBNull.
        Dim DBA = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim datWork As New dstJigHoshou01.TDBUNSEKIHEDDataTable
        Dim strSQL As New System.Text.StringBuilder

        ' The builder was just created empty, so setting Length to 0 leaves it unchanged.
        strSQL.Length = 0
        strSQL.Append(" SELECT ")
        strSQL.Append("  HoujinPlSelKbnCd ")
        strSQL.Append(" FROM td_BunsekiH ")
        strSQL.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        ' The serial number is appended through VB's implicit Decimal-to-String conversion, not
        ' through DBConvert.SetSQLNum as the other queries do.
        strSQL.Append("   AND BunsekiRenban   = " & vdecBunsekiRenban)

        Try
            DBA.DbConnect()
            ' The typed TDBUNSEKIHEDDataTable is filled and returned; it is empty when no header
            ' row matches.
            datWork = DBA.DbSelect(strSQL.ToString(), datWork)

            Return datWork
        Catch ex As Exception
            ' As in the other selects, the error is shown and Nothing is returned, and Finally
            ' still disposes the connection.
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            DBA.DbDispose()
        End Try
    End Function
    ' ADD 2014/01/10 第4次フェーズ 2014年1月 END
#End Region

End Module
