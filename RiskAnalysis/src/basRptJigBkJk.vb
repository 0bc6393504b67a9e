' Reads the data for one business/item breakdown report from the database through four independent
' functions, each keyed by license number, analysis serial number and link-edit category code.
' Every function follows the same path: a new DBAccess with a short timeout, connect, begin a
' transaction, build the SQL text with DBConvert helpers, run it, and dispose in Finally. The
' detail and officer queries join several tables and convert some amount columns with
' dbo.f_ChgTaniKingaku, always passing "2". Errors are passed to ShowExErrorMsg and turned into
' Nothing or False. No state is shared between calls.
Imports System.Text
Imports System.Data.SqlClient

Module basRptJigBkJk

    '処理概要 : 事業･事柄別表ヘッダ(td_JigyohoshoBkJkHed)データを取得する
    '
    '特記事項 : 
    '
    '作成日時 : 2010.10.27
    '更新日時 : 2010.11.24 法人工療額千円単位化
    '
    '書式     : function funcSelectJigyoBokaJikaHed(vstrLicenseNo As String,
    '                                               vintBunsekiRenban As Integer, 
    '                                               vstrRenkeiEditKbnCd As String) As dstRptJigBkJk.TDJIGBKJKHEDDataTable
    '
    '戻り値 : 取得データ (エラー時は Nothing)
    '-------------------------------------------------------------------------------------------------------
    Public Function funcSelectJigyoBokaJikaHed(ByVal vstrLicenseNo As String, _
                                               ByVal vintBunsekiRenban As Integer, _
                                               ByVal vstrRenkeiEditKbnCd As String) _
                                            As dstRptJigBkJk.TDJIGBKJKHEDDataTable

        'strSQL用
        Dim strSQL As New StringBuilder
        ' The typed table is handed to DbSelect as the fill target, and the result is cast back to
        ' the same type.
        Dim dt As New dstRptJigBkJk.TDJIGBKJKHEDDataTable

        Dim db As DBAccess
        ' Each call creates its own DBAccess, so no connection or transaction is shared with the
        ' other functions in this module.
        db = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' The Finally block calls DbDispose both after a successful read and after the early
        ' Return in Catch.
        Try
            'DBと接続
            db.DbConnect()

            'トランザクション開始
            db.DbBeginTrans()

            'SQL発行
            strSQL.Append(" SELECT ")
            ' FukumiSoneki and HitsuyoHoshoGaku go through f_ChgTaniKingaku. HoujinKoryoGaku is
            ' returned as stored, with only ISNULL applied. ISNULL turns a missing amount into 0
            ' before conversion.
            strSQL.Append("        dbo.f_ChgTaniKingaku(ISNULL(FukumiSoneki, 0), ")
            strSQL.Append(DBConvert.SetSQLStr("2")).Append(") AS FukumiSoneki ")
            strSQL.Append("      , ISNULL(HoujinKoryoGaku, 0)  AS HoujinKoryoGaku ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(HitsuyoHoshoGaku, 0), ")
            strSQL.Append(DBConvert.SetSQLStr("2")).Append(") AS HitsuyoHoshoGaku ")
            strSQL.Append("      , ShiyouNensuCd ")
            strSQL.Append("      , ShiyouchiCd ")
            strSQL.Append("   FROM td_JigyohoshoBkJkHed ")
            ' Strings are quoted by SetSQLStr and the number is formatted by SetSQLNum. Both are
            ' inlined into the SQL text rather than passed as parameters.
            strSQL.Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            ' When no row matches, dt is an empty table rather than Nothing. Callers can therefore
            ' tell "no data" (empty) apart from "error" (Nothing).
            dt = CType(db.DbSelect(strSQL.ToString, dt), dstRptJigBkJk.TDJIGBKJKHEDDataTable)

        Catch ex As Exception
            'エラーログ処理
            ShowExErrorMsg(ex)

            ' Returning here still runs the Finally block, so the connection is disposed.
            Return Nothing
        Finally
            'DB切断
            db.DbDispose()
        End Try

        Return dt

    End Function

    '処理概要 : 事業･事柄別表ヘッダ(td_JigyohoshoBkJkHed)データの存在を確認する
    '
    '特記事項 : 
    '
    '作成日時 : 2010.10.27
    '更新日時 : 
    '
    '書式     : function funcSelectCntJigBokaJika(vstrLicenseNo As String,
    '                                             vintBunsekiRenban As Integer, 
    '                                             vstrRenkeiEditKbnCd As String) As Boolean
    '
    '戻り値 : 該当データあり True / なし・エラー時 False
    '-------------------------------------------------------------------------------------------------------
    Public Function funcSelectCntJigBokaJika(ByVal vstrLicenseNo As String, _
                                             ByVal vintBunsekiRenban As Integer, _
                                             ByVal vstrRenkeiEditKbnCd As String) _
                                          As Boolean
        'strSQL用
        Dim strSQL As New StringBuilder
        ' An untyped table is enough here, because only its row count is read.
        Dim dt As System.Data.DataTable

        Dim db As DBAccess
        db = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            'DBと接続
            db.DbConnect()

            'トランザクション開始
            db.DbBeginTrans()

            'SQL発行
            strSQL.Append(" SELECT ")
            ' Only one column is selected, since the rows are used purely to test existence.
            strSQL.Append("        LicenseNo ")
            strSQL.Append("   FROM td_JigyohoshoBkJkHed ")
            strSQL.Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            dt = db.DbSelectCount(strSQL.ToString)

            ' Zero matching rows returns False.
            If dt.Rows.Count <= 0 Then
                Return False
            End If

        Catch ex As Exception
            'エラーログ処理
            ShowExErrorMsg(ex)

            ' An error also returns False, so a caller cannot tell a failed query from missing
            ' data.
            Return False
        Finally
            'DB切断
            db.DbDispose()
        End Try

        ' Reached only when at least one header row matched.
        Return True

    End Function

    '処理概要 : 事業･事柄別表明細(td_JigyohoshoBkJkMei)データと
    '           指定勘定科目マスタ(tm_YouyakuKmk)データを結合し、該当のレコードを取得する
    '
    '特記事項 : 
    '
    '作成日時 : 2010.10.27
    '更新日時 : 
    '
    '書式     : function funcSelectJigyoBokaJikaMei() As dstRptJigBkJk.TDJIGBKJKMEIDataTable
    '
    '戻り値 : 取得データ (エラー時は Nothing)
    '-------------------------------------------------------------------------------------------------------
    Public Function funcSelectJigyoBokaJikaMei(ByVal vstrLicenseNo As String, _
                                               ByVal vintBunsekiRenban As Integer, _
                                               ByVal vstrRenkeiEditKbnCd As String, _
                                               ByVal vintSisanFusai As Integer) _
                                            As dstRptJigBkJk.TDJIGBKJKMEIDataTable
        'strSQL用
        Dim strSQL As New StringBuilder
        Dim dt As New dstRptJigBkJk.TDJIGBKJKMEIDataTable

        Dim db As DBAccess
        db = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' The filter is chosen before connecting and appended after the key conditions in the
        ' WHERE clause.
        Dim strSQLWehere As String = ""

        Try
            ' Only the value 1 selects codes 13 and below. Any other value, such as 0 or 2,
            ' selects codes 14 and above. For example, code 13 is returned only for 1, and code 14
            ' only for anything else.
            If vintSisanFusai = 1 Then
                '資産の場合は要約科目コード13以下を対象とする
                strSQLWehere = "    AND mei.YouyakuKmkCd <= 13 "
            Else
                strSQLWehere = "    AND mei.YouyakuKmkCd >= 14 "
            End If

            'DBと接続
            db.DbConnect()

            'トランザクション開始
            db.DbBeginTrans()

            'SQL発行
            strSQL.Append(" SELECT ")
            ' Because the master join below compares YouyakuKmkCd with =, a detail row with a NULL
            ' code cannot pass the join. The '' default for kmkcd is therefore not reached through
            ' that case.
            strSQL.Append("        ISNULL(mei.YouyakuKmkCd, '') AS kmkcd ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(mei.boka, 0), ")
            strSQL.Append(DBConvert.SetSQLStr("2")).Append(") AS boka ")
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(mei.jika, 0), ")
            strSQL.Append(DBConvert.SetSQLStr("2")).Append(") AS jika ")
            strSQL.Append("      , ISNULL(mei.hyoukawariai, 0)  AS hyoukawariai ")
            strSQL.Append("      , ISNULL(you.objnml, '')       AS kmknm ")
            strSQL.Append("   FROM td_JigyohoshoBkJkMei mei ")
            ' td_BunsekiH is matched only on the parameter values, not on columns of mei. It
            ' supplies HoujinBsSelKbnCd for choosing the master rows. Each matching header row
            ' repeats every detail row.
            strSQL.Append("   INNER JOIN td_BunsekiH Hed ")
            strSQL.Append("           ON Hed.LicenseNo        = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("          AND Hed.BunsekiRenban    = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("   INNER JOIN tm_YouyakuKmk you ")
            strSQL.Append("           ON you.HoujinSelKbnCd = Hed.HoujinBsSelKbnCd ")
            ' Only master rows with BsPlKbnCd = 1 are used. A detail row with no such master row
            ' is dropped by the inner join.
            strSQL.Append("          AND you.BsPlKbnCd = 1 ")
            strSQL.Append("          AND you.YouyakuKmkCd = mei.YouyakuKmkCd ")
            strSQL.Append("  WHERE mei.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND mei.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("    AND mei.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            strSQL.Append(strSQLWehere)
            ' Converting to INT sorts the codes numerically, so 2 comes before 10, whereas a text
            ' sort would put "10" first. A non-numeric code would make the conversion fail and
            ' send control to Catch.
            strSQL.Append("  ORDER BY CONVERT(INT,you.YouyakuKmkCd) ")

            dt = CType(db.DbSelect(strSQL.ToString, dt), dstRptJigBkJk.TDJIGBKJKMEIDataTable)

        Catch ex As Exception
            'エラーログ処理
            ShowExErrorMsg(ex)

            ' The detail query reports errors the same way as the header query: it returns
            ' Nothing, and the connection is still disposed.
            Return Nothing
        Finally
            'DB切断
            db.DbDispose()
        End Try

        Return dt

    End Function

    '処理概要 : 役員報酬明細_事業･事柄別表用(td_YakuinHoshoMeiBkJk)データを取得する
    '
    '特記事項 : 
    '
    '作成日時 : 2010.10.27
    '更新日時 : 2010.11.24 法人工療額千円単位化
    '
    '書式     : function funcSelectYakuinMeiBkJk() As dstRptJigBkJk.TDYAKUINHOSHOMEIBKJKDataTable
    '
    '戻り値 : 取得データ (エラー時は Nothing)
    '-------------------------------------------------------------------------------------------------------
    Public Function funcSelectYakuinMeiBkJk(ByVal vstrLicenseNo As String, _
                                            ByVal vintBunsekiRenban As Integer, _
                                            ByVal vstrRenkeiEditKbnCd As String) _
                                         As dstRptJigBkJk.TDYAKUINHOSHOMEIBKJKDataTable

        'strSQL用
        Dim strSQL As New StringBuilder
        Dim dt As New dstRptJigBkJk.TDYAKUINHOSHOMEIBKJKDataTable

        Dim db As DBAccess
        db = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            'DBと接続
            db.DbConnect()

            'トランザクション開始
            db.DbBeginTrans()

            'SQL発行
            strSQL.Append(" SELECT ")
            ' The aliases must match the column names of TDYAKUINHOSHOMEIBKJKDataTable so that
            ' DbSelect can fill the typed table.
            strSQL.Append("        ISNULL(YAK.YakuinRenBan, 0)      AS No  ")
            strSQL.Append("      , ISNULL(YAK.YakuinNml, '')        AS Name  ")
            strSQL.Append("      , ISNULL(SEI.ObjNmsl, '')          AS Sex  ")
            strSQL.Append("      , ISNULL(YAK.Nenrei, 0)            AS Age  ")
            strSQL.Append("      , ISNULL(YAK.YakuSyokuNml, '')     AS Position  ")
            ' The burden ratio comes from the officer header row, not from the detail row.
            strSQL.Append("      , ISNULL(Hed.KeieiFutanWariai, 0)  AS FutanWari  ")
            ' The amount comes from the left-joined detail. An officer with no detail row gets 0
            ' from ISNULL before conversion.
            strSQL.Append("      , dbo.f_ChgTaniKingaku(ISNULL(Mei.HitsuyoHoshoGaku, 0), ")
            strSQL.Append(DBConvert.SetSQLStr("2")).Append(") AS Kingaku ")
            strSQL.Append("   FROM td_RenkeiYakuin Yak ")
            strSQL.Append("   INNER JOIN td_YakuinHoshoHed Hed ")
            strSQL.Append("           ON Hed.YakuinRenBan = Yak.YakuinRenBan ")
            ' The inner join with SentakuPrint = 1 keeps only officers whose header row for these
            ' keys has that flag set. All other officers are excluded.
            strSQL.Append("          AND Hed.SentakuPrint = 1 ")
            strSQL.Append("          AND Hed.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("          AND Hed.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("          AND Hed.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' The left outer join keeps flagged officers even when they have no detail row for
            ' these keys.
            strSQL.Append("   LEFT OUTER JOIN td_YakuinHoshoMeiBkJk Mei ")
            strSQL.Append("           ON Mei.YakuinRenBan = Yak.YakuinRenBan ")
            strSQL.Append("          AND Mei.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("          AND Mei.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("          AND Mei.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' An officer whose SeibetuCd has no entry in tm_SeiBetuKbn still appears, with Sex set
            ' to ''.
            strSQL.Append("   LEFT OUTER JOIN tm_SeiBetuKbn SEI ")
            strSQL.Append("          ON SEI.ObjCd = YAK.SeibetuCd  ")
            ' The officer rows themselves are filtered by the same three keys that the joins use.
            strSQL.Append("  WHERE Yak.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND Yak.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
            strSQL.Append("    AND Yak.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            ' No ORDER BY is given, so the row order is whatever the database returns.
            dt = CType(db.DbSelect(strSQL.ToString, dt), dstRptJigBkJk.TDYAKUINHOSHOMEIBKJKDataTable)

        Catch ex As Exception
            'エラーログ処理
            ShowExErrorMsg(ex)

            ' Nothing signals an error to the caller; an empty table means no officers matched.
            Return Nothing
        Finally
            'DB切断
            db.DbDispose()
        End Try

        ' Reached only after the query succeeded and Finally has disposed the connection.
        Return dt

    End Function

End Module
