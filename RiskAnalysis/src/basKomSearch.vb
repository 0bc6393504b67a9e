' Runs two lookups for a search screen. One lists the distinct 顧問先 for a license that have rows
' with edit code '2', optionally filtered by text. The other lists the analyses for one 顧問先. Each
' function opens a short-timeout connection and selects into a data table. On any exception it
' shows the error and returns False, and Finally disposes the connection either way.
Option Explicit On

Friend Module basKomSearch

    ''' <summary>
    '''  顧問先検索データ取得
    ''' </summary>
    ''' <remarks>顧問先検索データ取得</remarks>
    Public Function Select_Komonsaki(ByVal vstrLicenseNo As String, ByVal vstrSearchString As String, ByRef rdtData As dstKomSearch.KOMONSAKIDataTable) As Boolean
        Dim cDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime) '' DBAccess クラスインスタンス

        Dim dtData As New dstKomSearch.KOMONSAKIDataTable ''取得データ

        Dim strSQL As New System.Text.StringBuilder ''SQL文

        Dim strSearchString As String

        Try

            cDB.DbConnect() ''DB接続

            ' 条件指定

            strSQL.Clear()

            strSQL.Append(" SELECT DISTINCT ")
            strSQL.Append("        KS.KomonsakiCd ")
            ' DISTINCT compares names by this case-, kana- and width-sensitive collation, so names
            ' differing only in those respects stay as separate rows.
            strSQL.Append("      , KS.KomonsakiNml COLLATE Japanese_CS_AS_KS_WS AS KomonsakiNml")
            ' SQL Server requires ORDER BY items to appear in the select list under DISTINCT, so
            ' the numeric code is selected too; it makes '10' sort after '9'.
            strSQL.Append("      , CAST(KS.KomonsakiCd AS NUMERIC) AS KomonsakiCdNum ")

            strSQL.Append("   FROM td_RenkeiKomonSaki KS")

            strSQL.Append("  WHERE KS.LicenseNo       = " & SetSQLStr(vstrLicenseNo))

            strSQL.Append("    AND KS.RenkeiEditKbnCd = " & SetSQLStr("2"))

            ' A blank or whitespace-only search adds no filter. Otherwise the untrimmed text is
            ' wrapped, so "abc" becomes "%abc%".
            If Not vstrSearchString.Trim.Equals(String.Empty) Then
                strSearchString = "%" + vstrSearchString + "%"

                ' Matching uses a case- and width-insensitive collation, on either the name or the
                ' code.
                strSQL.Append("    AND (KS.KomonsakiNml LIKE " & SetSQLStr(strSearchString) & " COLLATE Japanese_CI_AS_KS")
                strSQL.Append("         OR KS.KomonsakiCd LIKE " & SetSQLStr(strSearchString) & " COLLATE Japanese_CI_AS_KS)")
            End If

            strSQL.Append("  ORDER BY CAST(KS.KomonsakiCd AS NUMERIC)")

            dtData = DirectCast(cDB.DbSelect(strSQL.ToString, dtData),  _
                                RiskAnalysis.dstKomSearch.KOMONSAKIDataTable)

            ' The ByRef table is replaced only on success; on failure the caller keeps its
            ' previous value.
            rdtData = dtData

        Catch ex As Exception
            ''データ取得失敗
            ShowExErrorMsg(ex)

            Return False
        Finally
            ' 終了処理
            cDB.DbDispose()
        End Try

        Return True

    End Function

    ''' <summary>
    '''  顧問先の提案書(分析)一覧取得
    ''' </summary>
    Public Function Select_BunsekiList(ByVal vstrLicenseNo As String, ByVal vstrKomonsakiCd As String, ByRef rdtData As DataTable) As Boolean
        Dim cDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim cParam As New BindParameter

        Try
            cDB.DbConnect()

            ' These values go in as bind parameters rather than being concatenated into the SQL
            ' text.
            cParam.SetBindParameter("@LicenseNo", vstrLicenseNo)
            cParam.SetBindParameter("@KomonsakiCd", vstrKomonsakiCd)
            cParam.SetBindParameter("@RenkeiEditKbnCd", "2")
            ' Only analyses whose client information was saved (rows '2'), as the open path reads them.
            rdtData = cDB.DbSelect(" SELECT BunsekiRenban, TeianSyoMei, HenkoYmd FROM td_BunsekiH BH" & _
                                   "  WHERE LicenseNo = @LicenseNo AND KomonsakiCd = @KomonsakiCd" & _
                                   "    AND EXISTS (SELECT 1 FROM td_RenkeiKomonSaki KS WHERE KS.LicenseNo = BH.LicenseNo" & _
                                   "                   AND KS.BunsekiRenban = BH.BunsekiRenban AND KS.RenkeiEditKbnCd = @RenkeiEditKbnCd)" & _
                                   "    AND EXISTS (SELECT 1 FROM td_RenkeiZenteiJoken ZJ WHERE ZJ.LicenseNo = BH.LicenseNo" & _
                                   "                   AND ZJ.BunsekiRenban = BH.BunsekiRenban AND ZJ.RenkeiEditKbnCd = @RenkeiEditKbnCd)" & _
                                   "  ORDER BY BunsekiRenban", New DataTable, cParam)

        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' rdtData is left unchanged here, so callers should check the return value before
            ' using it.
            Return False
        Finally
            cDB.DbDispose()
        End Try

        Return True

    End Function

End Module
