''' <summary>
''' Reads and writes the rows behind a business-protection quick-calculation screen, returning each
''' result as a typed table from dstJigHoshou04. Each read function opens its own short-timeout
''' DBAccess, builds SQL text, fills an empty typed table through DbSelect and disposes the
''' connection in Finally; on any error it shows the message and returns Nothing, so callers must
''' test for Nothing before use. Most reads filter on license number and analysis serial number, and
''' the first three also fix RenkeiEditKbnCd to "2". Saving goes through funcUpdateJigHoshoKaniCal,
''' which owns one connection and transaction and passes it to funcUpdateJigHoshoKaniCalDetail twice
''' before updating the analysis state and change date and committing.
''' </summary>
Module basJigHoshou04
    ''' <summary>
    ''' ActionName : 連系個別金額の取得処理
    ''' </summary>
    ''' <param name="vstrBsPlKbnCd"></param>
    ''' <param name="vstrLisenceNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    Public Function funcSelectRenkeiKingaku(ByVal vstrBsPlKbnCd As String, _
                                            ByVal vstrLisenceNo As String, _
                                            ByVal vdecBunsekiRenban As Decimal) As dstJigHoshou04.TDRENKEIKINGAKUDataTable
        ' Reads summary item codes and their linked budget amounts for one license, analysis
        ' serial number and BS/PL code, with nulls replaced by an empty code or zero amount.
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder
        Dim dttData As dstJigHoshou04.TDRENKEIKINGAKUDataTable
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' The typed table is created empty before the query so DbSelect has a schema to fill; when
        ' no row matches, the caller gets this empty table rather than Nothing.
        dttData = New dstJigHoshou04.TDRENKEIKINGAKUDataTable()

        Try
            sb.Append(" SELECT ")
            sb.Append("        ISNULL(YouyakuKmkCd, '')  AS YouyakuKmkCd ")
            sb.Append("      , ISNULL(RenKeiKinYosan, 0) AS RenKeiKinYosan ")
            sb.Append("   FROM td_RenkeiKingaku ")
            ' Arguments are written into the SQL text as literals through DBConvert.SetSQLStr for
            ' strings and DBConvert.SetSQLNum for numbers, a pattern every function in this module
            ' follows except where noted.
            sb.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLisenceNo))
            sb.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            ' The edit kind is fixed to "2" here and in the next two reads; only
            ' funcSelectJigHoshoKaniCal takes it from its caller.
            sb.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr("2"))
            sb.Append("    AND BsPlKbnCd       = " & DBConvert.SetSQLStr(vstrBsPlKbnCd))
            ' Converting the code to an integer sorts it numerically, so "10" comes after "9"
            ' rather than between "1" and "2"; a null code is treated as 0 and sorts first.
            sb.Append(" ORDER BY CONVERT(INTEGER, ISNULL(YouyakuKmkCd, '0')) ")

            ' The connection opens only after the SQL is built; the Finally block disposes dba on
            ' every path, including the Return inside Try.
            dba.DbConnect()

            dttData = CType(dba.DbSelect(sb.ToString(), dttData), dstJigHoshou04.TDRENKEIKINGAKUDataTable)
            Return dttData

        Catch ex As Exception
            ' The error is shown to the user here and Nothing is returned, so the failure never
            ' reaches the caller as an exception.
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try
    End Function
    ''' <summary>
    ''' ActionName : 自社株概算評価を取得する処理
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    Public Function funcSelectJisyakabuGaisan(ByVal vstrLicenseNo As String, _
                                              ByVal vdecBunsekiRenban As Decimal) As dstJigHoshou04.JISYAKABUGAISANHYOUKADataTable
        ' Reads the stored rough valuation of the company's own shares, with the input figures and
        ' the calculated results, for one license and analysis serial number.
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder
        Dim dttData As dstJigHoshou04.JISYAKABUGAISANHYOUKADataTable

        dttData = New dstJigHoshou04.JISYAKABUGAISANHYOUKADataTable

        ' Unlike the KaniCal and RenkeiKingaku reads, no column is wrapped in ISNULL, so null
        ' values reach the typed table as database nulls and must be checked before a typed
        ' property is read.
        sb.Append(" SELECT ")
        sb.Append("        LicenseNo ")
        sb.Append("      , BunsekiRenban ")
        sb.Append("      , RenkeiEditKbnCd ")
        sb.Append("      , Sisan ")
        sb.Append("      , Husai ")
        sb.Append("      , Sihon ")
        sb.Append("      , HakkouKabusiki ")
        sb.Append("      , HoyuKabusiki ")
        sb.Append("      , HoyuKabusikiWariai1 ")
        sb.Append("      , HoyuKabusikiWariai2 ")
        sb.Append("      , TotiBoka ")
        sb.Append("      , TotiJika ")
        sb.Append("      , EtcBoka ")
        sb.Append("      , EtcJika ")
        sb.Append("      , Hukumieki1 ")
        sb.Append("      , Hukumieki2 ")
        sb.Append("      , Houjinzei1 ")
        sb.Append("      , Houjinzei2 ")
        sb.Append("      , ResultHoyuKabusikiWariai ")
        sb.Append("      , ResultHukumieki ")
        sb.Append("      , ResultHoujinzeiHukumieki ")
        sb.Append("      , ResultJikaGaisan1 ")
        sb.Append("      , ResultJikaGaisan2 ")
        sb.Append("      , ResultJika1 ")
        sb.Append("      , ResultJika2 ")
        sb.Append("      , ResultKabu1 ")
        sb.Append("      , ResultKabu2 ")
        sb.Append("      , ResultKabuHyouka1 ")
        sb.Append("      , ResultKabuHyouka2 ")
        sb.Append("   FROM td_JisyaKabuGaisanHyouka ")
        sb.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        sb.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        ' There is no ORDER BY, so if several rows match, their order is not fixed.
        sb.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr("2"))

        Try
            dba.DbConnect()

            dttData = DirectCast(dba.DbSelect(sb.ToString(), dttData), dstJigHoshou04.JISYAKABUGAISANHYOUKADataTable)

            Return dttData
        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try
    End Function
    ''' <summary>
    ''' ActionName : 退職功績一時金を取得する処理
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    Public Function funcSelectTaishokuKouseki(ByVal vstrLicenseNo As String, _
                                              ByVal vdecBunsekiRenban As Decimal) As dstJigHoshou04.TAISHOKUKOUSEKIDataTable
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder
        Dim dttData As dstJigHoshou04.TAISHOKUKOUSEKIDataTable

        dttData = New dstJigHoshou04.TAISHOKUKOUSEKIDataTable

        ' Joins officer rows to their retirement rows on the full key plus officer serial, then to
        ' the position settings by the officer's last position code, giving last monthly pay, age,
        ' age at appointment and merit rate.
        sb.Append(" SELECT ")
        sb.Append("        Tai.LastHoshuTsukigaku ")
        sb.Append("      , Yak.Nenrei ")
        sb.Append("      , Tai.YakuinShuninAge ")
        sb.Append("      , Kou.KousekiRate ")
        sb.Append(" FROM td_RenkeiYakuin Yak ")
        sb.Append("      INNER JOIN td_TaishokuKouseki Tai ")
        sb.Append("              ON Yak.LicenseNo       = Tai.LicenseNo ")
        sb.Append("             AND Yak.BunsekiRenban   = Tai.BunsekiRenban ")
        sb.Append("             AND Yak.RenkeiEditKbnCd = Tai.RenkeiEditKbnCd ")
        sb.Append("             AND Yak.YakuinRenBan    = Tai.YakuinRenBan ")
        ' Both joins are inner joins: an officer with no retirement row or no matching position
        ' setting drops out, and the result is an empty table rather than a zero-filled row.
        sb.Append("      INNER JOIN td_YakushokuSetteiTaiKouseki Kou ")
        sb.Append("              ON Yak.LicenseNo       = Kou.LicenseNo ")
        sb.Append("             AND Yak.BunsekiRenban   = Kou.BunsekiRenban ")
        sb.Append("             AND Yak.RenkeiEditKbnCd = Kou.RenkeiEditKbnCd ")
        sb.Append("             AND Tai.LastYakushokuCd = Kou.YakushokuCd ")
        sb.Append(" WHERE Yak.LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        sb.Append("   AND Yak.BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        sb.Append("   AND Yak.RenkeiEditKbnCd = " & DBConvert.SetSQLStr("2"))
        ' Only officer serial 1 is read, and the literal is appended directly rather than through
        ' SetSQLNum.
        sb.Append("   AND Yak.YakuinRenBan    = 1")

        Try
            dba.DbConnect()

            dttData = DirectCast(dba.DbSelect(sb.ToString(), dttData), dstJigHoshou04.TAISHOKUKOUSEKIDataTable)

            Return dttData
        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try
    End Function
    ''' <summary>
    ''' ActionName : JigHoshoKaniCal
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    Public Function funcSelectJigHoshoKaniCal(ByVal vstrLicenseNo As String, _
                                               ByVal vdecBunsekiRenban As Decimal, _
                                               ByVal vstrRenkeiEditKbnCd As String) As DataTable
        ' Takes the edit-kind code from the caller and returns the base DataTable type, though the
        ' filled object is a TDJIGYOHOSHOKANICALDataTable that callers can cast back.
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder
        Dim dttRecData As dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        dttRecData = New dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable()

        sb.Append(" SELECT ")
        sb.Append("        ISNULL(LicenseNo, '')                        AS LicenseNo ")
        sb.Append("      , ISNULL(BunsekiRenban, 0)                     AS BunsekiRenban ")
        sb.Append("      , ISNULL(RenkeiEditKbnCd, '')                  AS RenkeiEditKbnCd ")
        sb.Append("      , ISNULL(KariireKin_Ka, 0)                     AS KariireKin_Ka ")
        sb.Append("      , ISNULL(HoujinKoryo_Ka, 0)                    AS HoujinKoryo_Ka ")
        sb.Append("      , ISNULL(HitsuyoTaisakuShikin_Ka, 0)           AS HitsuyoTaisakuShikin_Ka ")
        sb.Append("      , ISNULL(UriageDaka_U, 0)                      AS UriageDaka_U ")
        sb.Append("      , ISNULL(ArariekiRitu_U, 0)                    AS ArariekiRitu_U ")
        sb.Append("      , ISNULL(GerakuWariai_U, 0)                    AS GerakuWariai_U ")
        sb.Append("      , ISNULL(HitsuyoNensu_U, 0)                    AS HitsuyoNensu_U ")
        sb.Append("      , ISNULL(HitsuyoTaisakuShikin_U, 0)            AS HitsuyoTaisakuShikin_U ")
        sb.Append("      , ISNULL(JishaKabuKakaku_Ji, 0)                AS JishaKabuKakaku_Ji ")
        ' Null defaults are not all zero: JishaKabuHoshiki_Ji and Shibo1Sel_So become 1, so a row
        ' with nulls reads as selection 1 for those two selectors, while other numbers become 0
        ' and strings become empty.
        sb.Append("      , ISNULL(JishaKabuHoshiki_Ji, 1)               AS JishaKabuHoshiki_Ji ")
        sb.Append("      , ISNULL(HoujinKoryo_Ji, 0)                    AS HoujinKoryo_Ji ")
        sb.Append("      , ISNULL(MotiKabuHiritu_Ji, 0)                 AS MotiKabuHiritu_Ji ")
        sb.Append("      , ISNULL(HitsuyoTaisakuShikin_Ji, 0)           AS HitsuyoTaisakuShikin_Ji ")
        sb.Append("      , ISNULL(LastHoshuTsukigaku_So, 0)             AS LastHoshuTsukigaku_So ")
        sb.Append("      , ISNULL(YakuinZaininNensu_So, 0)              AS YakuinZaininNensu_So ")
        sb.Append("      , ISNULL(KousekiRate_So, 0)                    AS KousekiRate_So ")
        sb.Append("      , ISNULL(HitsuyoTaisakuShikin_So, 0)           AS HitsuyoTaisakuShikin_So ")
        sb.Append("      , ISNULL(Shibo1Sel_So, 1)                      AS Shibo1Sel_So ")
        sb.Append("      , ISNULL(LastHoshuTsukigaku_Shibo1_So, 0)      AS LastHoshuTsukigaku_Shibo1_So ")
        ' Shibo2Sel_So defaults to 0, unlike Shibo1Sel_So above, so a null second selector reads
        ' as unselected.
        sb.Append("      , ISNULL(Shibo2Sel_So, 0)                      AS Shibo2Sel_So ")
        sb.Append("      , ISNULL(LastHoshuTsukigaku_Shibo2_So, 0)      AS LastHoshuTsukigaku_Shibo2_So ")
        sb.Append("      , ISNULL(HitsuyoTaisakuShikin_Shibo_So, 0)     AS HitsuyoTaisakuShikin_Shibo_So ")
        sb.Append("      , ISNULL(HitsuyoTaisakuShikin_Goukei, 0)       AS HitsuyoTaisakuShikin_Goukei ")
        ' The column list here mirrors the INSERT in funcUpdateJigHoshoKaniCalDetail; a column
        ' added to the table must be added to both.
        sb.Append("   FROM td_JigyohoshoKaniCal ")
        sb.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        sb.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        sb.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            dba.DbConnect()

            dttRecData = DirectCast(dba.DbSelect(sb.ToString(), dttRecData), dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable)

            Return dttRecData
        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try
    End Function
    ''' <summary>
    ''' ActionName : 事業保障簡易計算の更新処理
    ''' </summary>
    ''' <param name="vdtRkSetJigHoshouOrg"></param>
    ''' <param name="vdtSetJigHoshou04"></param>
    ''' <param name="vstrFunctionID"></param>
    Public Function funcUpdateJigHoshoKaniCal(ByVal vdtRkSetJigHoshouOrg As dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable, _
                                              ByVal vdtSetJigHoshou04 As dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable, _
                                              ByVal vstrFunctionID As String) As Boolean
        ' One DBAccess and one transaction cover both detail writes and both state updates, so all
        ' of them commit together or none do.
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            dba.DbConnect()
            dba.DbBeginTrans()

            ' The original table is written first and the edited table second; each call deletes
            ' and reinserts the row for the key in its own row 0, so when both tables carry the
            ' same key, the second write replaces the first.
            If Not funcUpdateJigHoshoKaniCalDetail(vdtRkSetJigHoshouOrg, dba) Then
                dba.DbRollback()
                Return False
            End If

            If Not funcUpdateJigHoshoKaniCalDetail(vdtSetJigHoshou04, dba) Then
                dba.DbRollback()
                Return False
            End If

            ' The analysis state and change date are keyed from row 0 of the original table, so
            ' both tables need at least one row; an empty table raises an index error, which is
            ' caught below, rolled back and reported as False.
            ComDataUpdate.Update_tdBunsekiState(vdtRkSetJigHoshouOrg(0).LicenseNo, vdtRkSetJigHoshouOrg(0).BunsekiRenban, vstrFunctionID, dba)
            ComDataUpdate.Update_HenkoYmd(vdtRkSetJigHoshouOrg(0).LicenseNo, vdtRkSetJigHoshouOrg(0).BunsekiRenban, dba)

            dba.DbCommit()
        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' This rollback covers exceptions rethrown by funcUpdateJigHoshoKaniCalDetail and any
            ' thrown by the ComDataUpdate calls; the two False returns above roll back on their
            ' own before Finally disposes.
            dba.DbRollback()
            Return False
        Finally
            dba.DbDispose()
        End Try

        ' True is reached only after DbCommit has run without an exception.
        Return True
    End Function
    ''' <summary>
    ''' ActionName : 事業保障簡易計算の明細更新処理
    ''' </summary>
    ''' <param name="vtblData"></param>
    ''' <param name="rdbAcs"></param>
    Public Function funcUpdateJigHoshoKaniCalDetail(ByVal vtblData As dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable, _
                                                ByRef rdbAcs As DBAccess) As Boolean
        ' Writes only row 0 of vtblData and ignores any other rows. It uses the caller's open
        ' transaction and never connects, commits, rolls back or disposes.
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder
        Dim intReturn As Integer

        Try
            ' The DELETE and INSERT are concatenated into one batch and sent by a single DbUpdate
            ' call, so the row is replaced, not merged; SQL Server accepts the second statement
            ' without a separator.
            sb.Append(" DELETE FROM td_JigyohoshoKaniCal ")
            sb.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vtblData(0).LicenseNo))
            sb.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vtblData(0).BunsekiRenban))
            sb.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vtblData(0).RenkeiEditKbnCd))

            ' The column order here must match the VALUES list below one for one; a column
            ' inserted out of step would store values under the wrong names without raising an
            ' error when the types are compatible.
            sb.Append(" INSERT INTO td_JigyohoshoKaniCal(")
            sb.Append("        LicenseNo ")
            sb.Append("      , BunsekiRenban ")
            sb.Append("      , RenkeiEditKbnCd ")
            sb.Append("      , KariireKin_Ka ")
            sb.Append("      , HoujinKoryo_Ka ")
            sb.Append("      , HitsuyoTaisakuShikin_Ka ")
            sb.Append("      , UriageDaka_U ")
            sb.Append("      , ArariekiRitu_U ")
            sb.Append("      , GerakuWariai_U ")
            sb.Append("      , HitsuyoNensu_U ")
            sb.Append("      , HitsuyoTaisakuShikin_U ")
            sb.Append("      , JishaKabuKakaku_Ji ")
            sb.Append("      , JishaKabuHoshiki_Ji ")
            sb.Append("      , HoujinKoryo_Ji ")
            sb.Append("      , MotiKabuHiritu_Ji ")
            sb.Append("      , HitsuyoTaisakuShikin_Ji ")
            sb.Append("      , LastHoshuTsukigaku_So ")
            sb.Append("      , YakuinZaininNensu_So ")
            sb.Append("      , KousekiRate_So ")
            sb.Append("      , HitsuyoTaisakuShikin_So ")
            sb.Append("      , Shibo1Sel_So ")
            sb.Append("      , LastHoshuTsukigaku_Shibo1_So ")
            sb.Append("      , Shibo2Sel_So ")
            sb.Append("      , LastHoshuTsukigaku_Shibo2_So ")
            sb.Append("      , HitsuyoTaisakuShikin_Shibo_So ")
            sb.Append("      , HitsuyoTaisakuShikin_Goukei ")
            sb.Append(" ) VALUES ( ")
            ' The three key values come from the same row 0 used in the DELETE above, so the
            ' inserted row always replaces the one just removed.
            sb.Append("  " & DBConvert.SetSQLStr(vtblData(0).LicenseNo))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).BunsekiRenban))
            sb.Append(" ," & DBConvert.SetSQLStr(vtblData(0).RenkeiEditKbnCd))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).KariireKin_Ka))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HoujinKoryo_Ka))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HitsuyoTaisakuShikin_Ka))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).UriageDaka_U))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).ArariekiRitu_U))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).GerakuWariai_U))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HitsuyoNensu_U))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HitsuyoTaisakuShikin_U))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).JishaKabuKakaku_Ji))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).JishaKabuHoshiki_Ji))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HoujinKoryo_Ji))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).MotiKabuHiritu_Ji))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HitsuyoTaisakuShikin_Ji))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).LastHoshuTsukigaku_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).YakuinZaininNensu_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).KousekiRate_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HitsuyoTaisakuShikin_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Shibo1Sel_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).LastHoshuTsukigaku_Shibo1_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).Shibo2Sel_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).LastHoshuTsukigaku_Shibo2_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HitsuyoTaisakuShikin_Shibo_So))
            sb.Append(" ," & DBConvert.SetSQLNum(vtblData(0).HitsuyoTaisakuShikin_Goukei))
            sb.Append(" )")

            ' A return value below 1 is treated as a failed write, and the caller then rolls back
            ' the whole transaction.
            intReturn = rdbAcs.DbUpdate(sb.ToString())
            If intReturn < 1 Then
                Return False
            End If
        Catch ex As Exception
            ' No message is shown here; the exception goes to funcUpdateJigHoshoKaniCal's Catch,
            ' which displays it and rolls back.
            Throw ex
        End Try

        Return True
    End Function
    ''' <summary>
    ''' ActionName : 使用年数の取得処理
    ''' </summary>
    Public Function funcSelectSiyouNensu() As DataTable
        ' Reads every code and name pair from tm_SiyouNensu, with no filter, for use as a list of
        ' choices.
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder
        Dim dba As DBAccess
        Dim dttData As dstJigHoshou04.TDSIYOUNENSUDataTable

        dttData = New dstJigHoshou04.TDSIYOUNENSUDataTable

        dba = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        sb.Append(" SELECT ")
        sb.Append("        ISNULL(ObjCd, '')   AS ObjCd ")
        sb.Append("      , ISNULL(ObjNmsl, '') AS ObjNmsl ")
        sb.Append("   FROM tm_SiyouNensu ")
        ' Sorts by the stored code, descending, without the integer conversion used in
        ' funcSelectRenkeiKingaku.
        sb.Append(" ORDER BY ObjCd DESC ")

        Try
            dba.DbConnect()

            ' Returns the base DataTable type, as funcSelectJigHoshoKaniCal does, so callers cast
            ' back to the typed table if they need its typed columns.
            dttData = DirectCast(dba.DbSelect(sb.ToString(), dttData), dstJigHoshou04.TDSIYOUNENSUDataTable)
            Return dttData
        Catch ex As Exception
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try
    End Function
    ''' <summary>
    ''' ActionName : 分析ヘッダ情報取得処理
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    Public Function Select_tdBunsekiH(ByVal vstrLicenseNo As String, _
                                      ByVal vdecBunsekiRenban As Decimal) As dstJigHoshou04.TDBUNSEKIHEDDataTable
        ' Reads only the HoujinPlSelKbnCd setting from the analysis header for one license and
        ' serial number, with no edit-kind filter.
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim sb As New System.Text.StringBuilder
        Dim dttBunsekiHed As New dstJigHoshou04.TDBUNSEKIHEDDataTable

        Try
            sb.Length = 0
            sb.Append(" SELECT ")
            sb.Append("  HoujinPlSelKbnCd ")
            sb.Append(" FROM td_BunsekiH ")
            sb.Append(" WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            ' The serial number is appended by Decimal's own string conversion rather than through
            ' SetSQLNum as in the other functions.
            sb.Append("   AND BunsekiRenban   = " & vdecBunsekiRenban)

            dba.DbConnect()

            dttBunsekiHed = DirectCast(dba.DbSelect(sb.ToString, dttBunsekiHed), dstJigHoshou04.TDBUNSEKIHEDDataTable)

            Return dttBunsekiHed
        Catch ex As Exception
            ' As with the other reads, the error is shown and Nothing is returned, so a missing
            ' header row (an empty table) and a failed query (Nothing) reach the caller
            ' differently.
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try
    End Function
End Module
