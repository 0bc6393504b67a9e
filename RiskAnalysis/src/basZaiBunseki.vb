' Reads the tm_ master tables and the td_ rows for a LicenseNo and BunsekiRenban into typed
' dstZaiBunseki tables, and saves the td_ZaimuShihyoHed and td_ZaimuShihyoMei rows back. Each
' Select_ function builds one T-SQL statement in a StringBuilder, opens its own DBAccess
' connection with the ShortTime timeout, fills a typed table through DbSelect, and releases the
' connection in Finally. On an exception inside its Try, each function reports through
' ShowExErrorMsg and returns Nothing. Caller values go into the SQL text through
' DBConvert.SetSQLStr and SetSQLNum, not as command parameters. Save_ZaiBunseki runs its deletes,
' its inserts and two follow-up updates in one transaction, and writes each header and detail set
' under RenkeiEditKbnCd '1' and again under '2'. No module-level state is kept between calls.
Imports System.Text

Module basZaiBunseki

    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tmGyoushu() As dstZaiBunseki.TMGYOUSHUDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' The db object uses DBAccess.SQLTimeOutParameter.ShortTime, the same setting every
        ' function in this module uses. No connection exists until DbConnect runs inside the Try.
        Dim StrSql As New StringBuilder
        ' A fresh typed table is handed to DbSelect, and whatever DbSelect returns replaces it in
        ' dt.
        Dim dt As New dstZaiBunseki.TMGYOUSHUDataTable

        With StrSql
            .Append(" SELECT ")
            .Append("  ObjCd ")
            .Append(" ,ObjNml ")
            .Append(" FROM tm_Gyoushu ")
            .Append(" ORDER BY ")
            ' Sorting on CAST(ObjCd AS NUMERIC) orders codes by value rather than as text. Codes
            ' '2', '9' and '10' stay in that order, where a text sort would give '10', '2', '9'. A
            ' code that SQL Server cannot convert to NUMERIC makes the whole query fail, which
            ' ends in the Catch with Nothing.
            .Append("  CAST(ObjCd AS NUMERIC) ")
        End With


        Try
            ' Because the connect happens inside the Try, a connection failure is handled exactly
            ' like a query failure: it is reported and turned into Nothing.
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            ' Nothing means the read failed, while an empty table means the query ran and matched
            ' no rows. Callers must therefore test for Nothing before using the result.
            Return Nothing
        Finally
            ' Finally runs on the success path and after Return Nothing alike, so the connection
            ' is released whether or not DbSelect threw.
            db.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tmJuugyouinsu() As dstZaiBunseki.TMJUUGYOUINSUDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TMJUUGYOUINSUDataTable

        With StrSql
            .Append(" SELECT ")
            .Append("  ObjCd ")
            .Append(" ,ObjNml ")
            .Append(" FROM tm_Juugyouinsu ")
            .Append(" ORDER BY ")
            ' Codes are ordered by numeric value, as in Select_tmGyoushu. A non-numeric ObjCd
            ' fails the query and yields Nothing.
            .Append("  CAST(ObjCd AS NUMERIC) ")
        End With


        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            ' As in the other readers, Nothing is returned only after ShowExErrorMsg has reported
            ' the exception.
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tmZaimuShihyoKbn() As dstZaiBunseki.TMZAIMUSHIHYOKBNDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TMZAIMUSHIHYOKBNDataTable

        With StrSql
            .Append(" SELECT ")
            .Append("  ObjCd ")
            ' Only this reader returns ObjNmsl, ObjNmm and ObjGrpNm in addition to ObjCd and
            ' ObjNml.
            .Append(" ,ObjNmsl ")
            .Append(" ,ObjNml ")
            .Append(" ,ObjNmm ")
            .Append(" ,ObjGrpNm ")
            .Append(" FROM tm_ZaimuShihyoKbn ")
            .Append(" ORDER BY ")
            ' Rows come back ordered by ObjCd as a number, so '11' follows '9' rather than '1'.
            .Append("  CAST(ObjCd AS NUMERIC) ")
        End With


        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tmZaimuShihyo() As dstZaiBunseki.TMZAIMUSHIHYODataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TMZAIMUSHIHYODataTable

        With StrSql
            .Append(" SELECT ")
            .Append("  ZaimuShihyoKbn ")
            .Append(" ,Nendo ")
            .Append(" ,GyoushuCd ")
            ' isnull(convert(varchar, ...), '') turns each standard-value column into text, and a
            ' NULL into an empty string. A missing value therefore arrives as '' instead of
            ' DBNull. The four Kibo columns below follow the same rule.
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchiKei), '') as GyoushubetsuHyoujunchiKei ")
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchiKibo1), '') as GyoushubetsuHyoujunchiKibo1 ")
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchiKibo2), '') as GyoushubetsuHyoujunchiKibo2 ")
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchiKibo3), '') as GyoushubetsuHyoujunchiKibo3 ")
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchiKibo4), '') as GyoushubetsuHyoujunchiKibo4 ")
            ' There is no WHERE or ORDER BY, so every row of tm_ZaimuShihyo is returned in no
            ' guaranteed order. Any lookup by ZaimuShihyoKbn, Nendo and GyoushuCd happens on the
            ' returned table.
            .Append(" FROM tm_ZaimuShihyo ")
        End With


        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiKiMonth(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal) As dstZaiBunseki.TDRENKEIKIMONTHDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TDRENKEIKIMONTHDataTable

        With StrSql
            .Length = 0
            .Append(" SELECT ")
            .Append("  LicenseNo ")
            .Append(" ,BunsekiRenban ")
            ' The columns come in KiNo/Month pairs for TouKi and for Bf1 through Bf5. All twelve
            ' are returned as stored, with no NULL substitution.
            .Append(" ,RenKeiKiNoTouKi ")
            .Append(" ,RenKeiMonthTouKi ")
            .Append(" ,RenKeiKiNoBf1 ")
            .Append(" ,RenKeiMonthBf1 ")
            .Append(" ,RenKeiKiNoBf2 ")
            .Append(" ,RenKeiMonthBf2 ")
            .Append(" ,RenKeiKiNoBf3 ")
            .Append(" ,RenKeiMonthBf3 ")
            .Append(" ,RenKeiKiNoBf4 ")
            .Append(" ,RenKeiMonthBf4 ")
            .Append(" ,RenKeiKiNoBf5 ")
            .Append(" ,RenKeiMonthBf5 ")
            .Append(" FROM td_RenkeiKiMonth ")
            ' The string key goes through SetSQLStr and the Decimal key through SetSQLNum before
            ' being appended to the WHERE text. The filtered readers and Save_ZaiBunseki build
            ' these two keys the same way.
            .Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        End With


        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tdZaimuShihyoHed(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal _
                                              , ByVal vstrRenkeiEditKbnCd As String) As dstZaiBunseki.TDZAIMUSHIHYOHEDDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TDZAIMUSHIHYOHEDDataTable

        With StrSql
            .Length = 0
            .Append(" SELECT ")
            .Append("  LicenseNo ")
            .Append(" ,BunsekiRenban ")
            .Append(" ,RenkeiEditKbnCd ")
            .Append(" ,GyoushuCd ")
            .Append(" ,JuugyouinsuCd ")
            .Append(" ,ChuBunruiCd ")
            .Append(" ,JugyoinChuBunruiKbn ")
            .Append(" FROM td_ZaimuShihyoHed ")
            .Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            ' The third key narrows the read to one RenkeiEditKbnCd. Save_ZaiBunseki writes every
            ' header row under both '1' and '2', so this value picks which copy comes back.
            .Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        End With


        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tdZaimuShihyoMei(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal _
                                            , ByVal vstrRenkeiEditKbnCd As String, ByVal vstrKinGakuTaniCd As String) As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable

        With StrSql
            .Length = 0
            .Append(" SELECT ")
            .Append("  LicenseNo ")
            .Append(" ,BunsekiRenban ")
            .Append(" ,RenkeiEditKbnCd ")
            .Append(" ,ZaimuShihyoKbn ")
            ' ZaimuShihyouNmsl is returned as a constant empty string rather than read from
            ' td_ZaimuShihyoMei. It is not among the columns Save_ZaiBunseki inserts.
            .Append(" ,'' as ZaimuShihyouNmsl")
            .Append(" ,ZaimuShihyouNml ")
            .Append(" ,Keisanchi1Nml ")
            .Append(" ,Keisanchi2Nml ")
            .Append(" ,Keisanchi3Nml ")
            .Append(" ,SanshutsuchiNml ")
            .Append(" ,GyoushubetsuHyoujunchiNml ")
            '第5期
            .Append(" ,KiSuu_5 ")
            ' Each Keisanchi amount is passed through dbo.f_ChgTaniKingaku together with
            ' vstrKinGakuTaniCd, so the returned values depend on the unit code the caller passes.
            ' The same call repeats in every period block below.
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi1_5, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi1_5 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi2_5, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi2_5 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi3_5, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi3_5 ")
            ' Sanshutsuchi goes through dbo.f_ChgTaniKingaku only when ZaimuShihyoKbn is '11';
            ' every other indicator returns its stored value. Take a row with '11' and one with
            ' '12' that receive the same vstrKinGakuTaniCd: only the first has its Sanshutsuchi_5
            ' converted.
            .Append(" ,CASE ZaimuShihyoKbn ")
            .Append("  WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_5, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") ")
            .Append("  ELSE Sanshutsuchi_5 ")
            .Append("  END as Sanshutsuchi_5 ")
            ' GyoushubetsuHyoujunchi is never passed through the unit function. It is returned as
            ' text with NULL mapped to '', like the master values in Select_tmZaimuShihyo.
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchi_5), '') as GyoushubetsuHyoujunchi_5 ")
            '第4期
            .Append(" ,KiSuu_4 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi1_4, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi1_4 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi2_4, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi2_4 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi3_4, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi3_4 ")
            .Append(" ,CASE ZaimuShihyoKbn ")
            .Append("  WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_4, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") ")
            .Append("  ELSE Sanshutsuchi_4 ")
            .Append("  END as Sanshutsuchi_4 ")
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchi_4), '') as GyoushubetsuHyoujunchi_4 ")
            '第3期
            .Append(" ,KiSuu_3 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi1_3, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi1_3 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi2_3, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi2_3 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi3_3, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi3_3 ")
            .Append(" ,CASE ZaimuShihyoKbn ")
            .Append("  WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_3, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") ")
            .Append("  ELSE Sanshutsuchi_3 ")
            .Append("  END as Sanshutsuchi_3 ")
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchi_3), '') as GyoushubetsuHyoujunchi_3 ")
            '第2期
            .Append(" ,KiSuu_2 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi1_2, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi1_2 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi2_2, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi2_2 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi3_2, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi3_2 ")
            .Append(" ,CASE ZaimuShihyoKbn ")
            .Append("  WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_2, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") ")
            .Append("  ELSE Sanshutsuchi_2 ")
            .Append("  END as Sanshutsuchi_2 ")
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchi_2), '') as GyoushubetsuHyoujunchi_2 ")
            '第1期
            .Append(" ,KiSuu_1 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi1_1, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi1_1 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi2_1, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi2_1 ")
            .Append(" ,dbo.f_ChgTaniKingaku(Keisanchi3_1, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS Keisanchi3_1 ")
            .Append(" ,CASE ZaimuShihyoKbn ")
            .Append("  WHEN '11' THEN dbo.f_ChgTaniKingaku(Sanshutsuchi_1, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") ")
            .Append("  ELSE Sanshutsuchi_1 ")
            .Append("  END as Sanshutsuchi_1 ")
            .Append(" ,isnull(convert(varchar, GyoushubetsuHyoujunchi_1), '') as GyoushubetsuHyoujunchi_1 ")
            ' The period blocks run from 5 down to 1, the same order Save_ZaiBunseki uses for its
            ' INSERT column list.
            .Append(" FROM td_ZaimuShihyoMei ")
            .Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            .Append(" ORDER BY ")
            ' Indicators come back ordered by ZaimuShihyoKbn as a number, so '11' follows '9'. A
            ' non-numeric ZaimuShihyoKbn fails the query and yields Nothing.
            .Append("  CAST(ZaimuShihyoKbn AS NUMERIC) ")
        End With


        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tdBunsekiH(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal) As dstZaiBunseki.TDBUNSEKIHDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TDBUNSEKIHDataTable

        With StrSql
            .Length = 0
            .Append(" SELECT ")
            .Append("  HoujinBsSelKbnCd ")
            .Append(" ,HoujinPlSelKbnCd ")
            ' Only the three selection codes are read. Select_tdRenkeiKingaku joins td_BunsekiH
            ' itself for HoujinBsSelKbnCd or HoujinPlSelKbnCd, and takes its period-shift flag as
            ' the vstrKityuDataSaiyouKbn argument.
            .Append(" ,KityuDataSaiyouKbnCd ")
            .Append(" FROM td_BunsekiH ")
            .Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            ' The result holds whatever rows match these two keys, with no ordering applied. A key
            ' pair with no row gives an empty table, not Nothing.
            .Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        End With

        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function


    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiHoujin(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal _
                                                , ByVal vstrRenkeiEditKbnCd As String) As dstZaiBunseki.TDRENKEIHOUJINDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TDRENKEIHOUJINDataTable

        With StrSql
            .Append(" SELECT ")
            ' KiSuu and both dates are converted to text, so a NULL arrives as ''. Style 111 in
            ' CONVERT formats the dates as yyyy/mm/dd.
            .Append("  ISNULL(CONVERT(VARCHAR, RH.KiSuu), '') AS KiSuu ")
            .Append(" ,ISNULL(CONVERT(VARCHAR, RH.KessanYmdStart, 111), '') AS KessanYmdStart ")
            .Append(" ,ISNULL(CONVERT(VARCHAR, RH.KessanYmdEnd, 111), '') AS KessanYmdEnd ")
            .Append(" , ISNULL(GS.ObjNml, '') AS GyoushuNm ")
            .Append(" FROM td_RenkeiHoujin RH ")
            ' LEFT JOIN keeps a td_RenkeiHoujin row even when its GyoushuCd has no match in
            ' tm_Gyoushu. GyoushuNm is then '' through the ISNULL above.
            .Append("      LEFT JOIN tm_Gyoushu GS ")
            .Append("             ON GS.ObjCd = RH.GyoushuCd ")
            .Append(" WHERE RH.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND RH.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND RH.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        End With

        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function


    ''' <summary>テーブルからデータを取得するメソッドを定義します</summary>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiKingaku(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal _
                                            , ByVal vstrRenkeiEditKbnCd As Decimal, ByVal vstrBsPlKbnCd As String _
                                            , ByVal vstrKityuDataSaiyouKbn As String, ByVal vstrKinGakuTaniCd As String) As dstZaiBunseki.TDRENKEIKINGAKUDataTable

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TDRENKEIKINGAKUDataTable

        ' The statement is built before the Try. A Nothing vstrKityuDataSaiyouKbn or vstrBsPlKbnCd
        ' therefore throws from the Equals calls below straight to the caller, skipping
        ' ShowExErrorMsg, the Nothing return and DbDispose.
        With StrSql
            .Append(" SELECT ")
            .Append("  Rkn.LicenseNo ")
            .Append(" ,Rkn.BunsekiRenban ")
            .Append(" ,Rkn.YouyakuKmkCd ")
            .Append(" ,Rkn.RenkeiEditKbnCd ")
            .Append(" ,Rkn.BsPlKbnCd ")
            '期中データ採用の場合は、予算をRenKeiKinBf1にずらしてセット
            If vstrKityuDataSaiyouKbn.Equals("1") Then
                ' When vstrKityuDataSaiyouKbn is "1", every amount moves one slot older.
                ' RenKeiKinYosan becomes RenKeiKinBf1, Bf1 becomes Bf2, and so on up to Bf4
                ' becoming Bf5; the stored Bf5 is not returned. For example, a stored
                ' RenKeiKinYosan of 500 and RenKeiKinBf1 of 400 come back, before unit conversion,
                ' as RenKeiKinBf1 = 500 and RenKeiKinBf2 = 400.
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf4, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf5 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf3, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf4 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf2, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf3 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf1, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf2 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinYosan, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf1 ")
            Else
                ' Any other value, including "0" or "", keeps each RenKeiKinBf column in its own
                ' slot, and RenKeiKinYosan is not returned.
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf5, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf5 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf4, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf4 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf3, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf3 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf2, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf2 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf1, ").Append(DBConvert.SetSQLStr(vstrKinGakuTaniCd)).Append(") AS RenKeiKinBf1 ")
            End If
            ' KmkNml and YouyakuKasanKmkKbnCd come from tm_YouyakuKmk through the join below.
            .Append(" ,Kmk.ObjNml AS KmkNml ")
            .Append(" ,Kmk.YouyakuKasanKmkKbnCd ")
            .Append("   FROM td_RenkeiKingaku Rkn ")
            ' The INNER JOINs drop any td_RenkeiKingaku row that has no td_BunsekiH header or no
            ' matching tm_YouyakuKmk item. Only items defined for the chosen selection code are
            ' returned.
            .Append("        INNER JOIN td_BunsekiH Bnh ")
            .Append("                ON Rkn.LicenseNo     = Bnh.LicenseNo ")
            .Append("               AND Rkn.BunsekiRenban = Bnh.BunsekiRenban ")
            .Append("        INNER JOIN tm_YouyakuKmk Kmk ")

            If vstrBsPlKbnCd.Equals("1") Then
                ' A vstrBsPlKbnCd of "1" matches tm_YouyakuKmk on HoujinBsSelKbnCd; every other
                ' value uses HoujinPlSelKbnCd. The same argument also filters Rkn.BsPlKbnCd in the
                ' WHERE clause, so the join choice and the filter follow one value.
                .Append("            ON Bnh.HoujinBsSelKbnCd  = Kmk.HoujinSelKbnCd ")
            Else
                .Append("            ON Bnh.HoujinPlSelKbnCd  = Kmk.HoujinSelKbnCd ")
            End If

            .Append("               AND Rkn.YouyakuKmkCd      = Kmk.YouyakuKmkCd ")
            .Append("               AND Rkn.BsPlKbnCd         = Kmk.BsPlKbnCd ")
            .Append("  WHERE Rkn.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("    AND Rkn.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("    AND Rkn.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            .Append("    AND Rkn.BsPlKbnCd       = ").Append(DBConvert.SetSQLStr(vstrBsPlKbnCd))
            .Append("  ORDER BY ")
            ' Items come back ordered by YouyakuKmkCd as a number.
            .Append("  CAST(Rkn.YouyakuKmkCd AS NUMERIC) ")
        End With

        Try
            db.DbConnect()
            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' 財務指標データの保存処理
    ''' </summary>
    ''' <param name="vdstData">データセット</param>
    ''' <param name="vstrFunctionID">機能ID</param>
    ''' <returns>TRUE：更新OK　False：更新NG</returns>
    ''' <remarks>財務指標作成</remarks>
    Public Function Save_ZaiBunseki(ByVal vdstData As dstZaiBunseki, ByVal vstrFunctionID As String, ByVal vdtZaiBunseki As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable) As Boolean
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' iRet holds the affected-row count from DbUpdate. Only the INSERT counts are tested; the
        ' DELETE counts are overwritten unchecked.
        Dim iRet As Integer
        Dim StrSql As New StringBuilder
        ' StrInsSql is reused for every INSERT and cleared with Length = 0 at the start of each
        ' iteration. Without that, each statement would carry the text of all earlier ones.
        Dim StrInsSql As New StringBuilder
        Dim StrUpdSql As New StringBuilder

        Try
            db.DbConnect()
            ' Everything from here to DbCommit runs in one transaction. The deletes, all inserts
            ' and the two update calls are committed together or rolled back together.
            db.DbBeginTrans()

            '既存データを削除スクリプト
            StrSql.Length = 0
            ' The delete filters only on LicenseNo and BunsekiRenban, so it clears header rows for
            ' both RenkeiEditKbnCd values before they are rewritten. Both keys come from row 0; an
            ' empty TDZAIMUSHIHYOHED throws here and ends in the Catch with a rollback and False.
            StrSql.Append(" DELETE td_ZaimuShihyoHed ")
            StrSql.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vdstData.TDZAIMUSHIHYOHED(0).LicenseNo))
            StrSql.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdstData.TDZAIMUSHIHYOHED(0).BunsekiRenban))

            ' Zero deleted rows is accepted, which covers a key pair that was never saved before.
            iRet = db.DbUpdate(StrSql.ToString())

            '最大2レコードinsert
            For j As Integer = 0 To 1

                '財務指標連携ヘッダー情報登録データを作成
                For i As Integer = 0 To vdstData.TDZAIMUSHIHYOHED.Rows.Count - 1
                    ' The outer j loop writes the whole header set twice, first with
                    ' RenkeiEditKbnCd '1' and then with '2'. One header row gives two INSERTs;
                    ' three rows give six.
                    StrInsSql.Length = 0
                    StrInsSql.Append(" INSERT INTO td_ZaimuShihyoHed ( ")
                    StrInsSql.Append("  LicenseNo ")
                    StrInsSql.Append(" ,BunsekiRenban ")
                    StrInsSql.Append(" ,RenkeiEditKbnCd ")
                    StrInsSql.Append(" ,GyoushuCd ")
                    StrInsSql.Append(" ,JuugyouinsuCd ")
                    StrInsSql.Append(" ,ChuBunruiCd ")
                    StrInsSql.Append(" ,JugyoinChuBunruiKbn ")
                    StrInsSql.Append(" ) VALUES ( ")
                    With vdstData.TDZAIMUSHIHYOHED(i)
                        StrInsSql.Append("  ").Append(DBConvert.SetSQLStr(.LicenseNo))               'ライセンス番号
                        StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.BunsekiRenban))          '分析連番
                        '1回目は「1」、2回目は「2」をセット
                        If j = 0 Then
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr("1"))          '連携編集区分コード
                        Else
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr("2"))          '連携編集区分コード
                        End If
                        StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.GyoushuCd))              '業種コード
                        StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.JuugyouinsuCd))          '従業員数コード
                        StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.ChuBunruiCd))            '中分類コード
                        StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.JugyoinChuBunruiKbn))    '従業員又は中分類の選択区分
                    End With

                    StrInsSql.Append(" ) ")

                    iRet = db.DbUpdate(StrInsSql.ToString())

                    ' An INSERT that affects no rows rolls back everything done so far, including
                    ' the delete, and returns False. Finally still disposes the connection.
                    If iRet < 1 Then
                        db.DbRollback()
                        Return False
                    End If

                Next

            Next

            '財務指標データ明細 
            StrSql.Length = 0
            ' Detail rows are cleared the same way, keyed on row 0 of TDZAIMUSHIHYOMEI rather than
            ' of the header table.
            StrSql.Append(" DELETE td_ZaimuShihyoMei ")
            StrSql.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vdstData.TDZAIMUSHIHYOMEI(0).LicenseNo))
            StrSql.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdstData.TDZAIMUSHIHYOMEI(0).BunsekiRenban))

            iRet = db.DbUpdate(StrSql.ToString())


            '最大2レコードinsert
            For j As Integer = 0 To 1

                '財務指標データ明細登録データを作成
                For i As Integer = 0 To vdstData.TDZAIMUSHIHYOMEI.Rows.Count - 1
                    ' Both j passes use vdstData.TDZAIMUSHIHYOMEI.Rows.Count as the bound, so
                    ' vdtZaiBunseki needs at least that many rows. With 20 detail rows in vdstData
                    ' and 19 in vdtZaiBunseki, the j = 1 pass throws at i = 19 and the whole save
                    ' rolls back and returns False.
                    StrInsSql.Length = 0
                    StrInsSql.Append(" INSERT INTO td_ZaimuShihyoMei ( ")
                    StrInsSql.Append("  LicenseNo ")
                    StrInsSql.Append(" ,BunsekiRenban ")
                    StrInsSql.Append(" ,RenkeiEditKbnCd ")
                    StrInsSql.Append(" ,ZaimuShihyoKbn ")
                    StrInsSql.Append(" ,ZaimuShihyouNml ")
                    StrInsSql.Append(" ,Keisanchi1Nml ")
                    StrInsSql.Append(" ,Keisanchi2Nml ")
                    StrInsSql.Append(" ,Keisanchi3Nml ")
                    StrInsSql.Append(" ,SanshutsuchiNml ")
                    ' ZaimuShihyouNmsl is absent from this column list, so only the name columns
                    ' listed here are stored.
                    StrInsSql.Append(" ,GyoushubetsuHyoujunchiNml ")
                    '第5期
                    StrInsSql.Append(" ,KiSuu_5 ")
                    StrInsSql.Append(" ,Keisanchi1_5 ")
                    StrInsSql.Append(" ,Keisanchi2_5 ")
                    StrInsSql.Append(" ,Keisanchi3_5 ")
                    StrInsSql.Append(" ,Sanshutsuchi_5 ")
                    StrInsSql.Append(" ,GyoushubetsuHyoujunchi_5 ")
                    '第4期
                    StrInsSql.Append(" ,KiSuu_4 ")
                    StrInsSql.Append(" ,Keisanchi1_4 ")
                    StrInsSql.Append(" ,Keisanchi2_4 ")
                    StrInsSql.Append(" ,Keisanchi3_4 ")
                    StrInsSql.Append(" ,Sanshutsuchi_4 ")
                    StrInsSql.Append(" ,GyoushubetsuHyoujunchi_4 ")
                    '第3期
                    StrInsSql.Append(" ,KiSuu_3 ")
                    StrInsSql.Append(" ,Keisanchi1_3 ")
                    StrInsSql.Append(" ,Keisanchi2_3 ")
                    StrInsSql.Append(" ,Keisanchi3_3 ")
                    StrInsSql.Append(" ,Sanshutsuchi_3 ")
                    StrInsSql.Append(" ,GyoushubetsuHyoujunchi_3 ")
                    '第2期
                    StrInsSql.Append(" ,KiSuu_2 ")
                    StrInsSql.Append(" ,Keisanchi1_2 ")
                    StrInsSql.Append(" ,Keisanchi2_2 ")
                    StrInsSql.Append(" ,Keisanchi3_2 ")
                    StrInsSql.Append(" ,Sanshutsuchi_2 ")
                    StrInsSql.Append(" ,GyoushubetsuHyoujunchi_2 ")
                    '第1期
                    StrInsSql.Append(" ,KiSuu_1 ")
                    StrInsSql.Append(" ,Keisanchi1_1 ")
                    StrInsSql.Append(" ,Keisanchi2_1 ")
                    StrInsSql.Append(" ,Keisanchi3_1 ")
                    StrInsSql.Append(" ,Sanshutsuchi_1 ")
                    StrInsSql.Append(" ,GyoushubetsuHyoujunchi_1 ")
                    StrInsSql.Append(" ) VALUES ( ")

                    '先に作成した財務指標データ明細を登録
                    If j = 0 Then
                        ' The j = 0 pass stores the rows of vdstData under RenkeiEditKbnCd '1'.
                        ' The j = 1 pass stores the rows of vdtZaiBunseki under '2', with the same
                        ' column order.
                        With vdstData.TDZAIMUSHIHYOMEI(i)
                            StrInsSql.Append("  ").Append(DBConvert.SetSQLStr(.LicenseNo))               'ライセンス番号
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.BunsekiRenban))          '分析連番
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr("1"))          '連携編集区分コード
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.ZaimuShihyoKbn))         '財務指標区分
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.ZaimuShihyouNml))      '財務指標名
                            ' The three Keisanchi names are quoted here directly, with each single
                            ' quote doubled, instead of going through SetSQLStr. A name a'b is
                            ' written as 'a''b'.
                            StrInsSql.Append(" ,").Append("'" & Replace(.Keisanchi1Nml, "'", "''") & "'")           '計算値1名称
                            StrInsSql.Append(" ,").Append("'" & Replace(.Keisanchi2Nml, "'", "''") & "'")           '計算値2名称
                            StrInsSql.Append(" ,").Append("'" & Replace(.Keisanchi3Nml, "'", "''") & "'")           '計算値3名称
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.SanshutsuchiNml))         '算出値名称
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.GyoushubetsuHyoujunchiNml))   '業種別標準値名称
                            '第5期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_5))                '期数
                            ' Amounts are written exactly as they sit in the row. No
                            ' dbo.f_ChgTaniKingaku call appears in this INSERT.
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_5))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_5))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_5))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_5))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_5))         '業種別標準値
                            '第4期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_4))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_4))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_4))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_4))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_4))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_4))         '業種別標準値
                            '第3期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_3))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_3))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_3))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_3))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_3))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_3))         '業種別標準値
                            '第2期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_2))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_2))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_2))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_2))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_2))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_2))         '業種別標準値
                            '第1期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_1))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_1))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_1))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_1))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_1))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_1))         '業種別標準値
                        End With
                    Else
                        '保存されている財務指標データ明細を登録
                        With vdtZaiBunseki(i)
                            StrInsSql.Append("  ").Append(DBConvert.SetSQLStr(.LicenseNo))               'ライセンス番号
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.BunsekiRenban))          '分析連番
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr("2"))          '連携編集区分コード
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.ZaimuShihyoKbn))         '財務指標区分
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.ZaimuShihyouNml))      '財務指標名
                            StrInsSql.Append(" ,").Append("'" & Replace(.Keisanchi1Nml, "'", "''") & "'")           '計算値1名称
                            StrInsSql.Append(" ,").Append("'" & Replace(.Keisanchi2Nml, "'", "''") & "'")           '計算値2名称
                            StrInsSql.Append(" ,").Append("'" & Replace(.Keisanchi3Nml, "'", "''") & "'")           '計算値3名称
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.SanshutsuchiNml))         '算出値名称
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLStr(.GyoushubetsuHyoujunchiNml))   '業種別標準値名称
                            '第5期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_5))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_5))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_5))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_5))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_5))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_5))         '業種別標準値
                            '第4期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_4))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_4))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_4))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_4))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_4))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_4))         '業種別標準値
                            '第3期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_3))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_3))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_3))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_3))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_3))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_3))         '業種別標準値
                            '第2期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_2))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_2))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_2))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_2))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_2))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_2))         '業種別標準値
                            '第1期
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.KiSuu_1))                '期数
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi1_1))           '計算値1
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi2_1))           '計算値2
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Keisanchi3_1))           '計算値3
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.Sanshutsuchi_1))         '算出値
                            StrInsSql.Append(" ,").Append(DBConvert.SetSQLNum(.GyoushubetsuHyoujunchi_1))         '業種別標準値
                        End With
                    End If


                    StrInsSql.Append(" ) ")

                    iRet = db.DbUpdate(StrInsSql.ToString())

                    ' As with the headers, a zero count undoes the whole transaction, including
                    ' both deletes and all header inserts.
                    If iRet < 1 Then
                        db.DbRollback()
                        Return False
                    End If

                Next

            Next

            '分析状態データの更新
            Call Update_tdBunsekiState(vdstData.TDZAIMUSHIHYOHED(0).LicenseNo _
                             , vdstData.TDZAIMUSHIHYOHED(0).BunsekiRenban, vstrFunctionID, db)

            '変更年月日のセット
            Call Update_HenkoYmd(vdstData.TDZAIMUSHIHYOHED(0).LicenseNo _
                             , vdstData.TDZAIMUSHIHYOHED(0).BunsekiRenban, db)

            ' Update_tdBunsekiState and Update_HenkoYmd receive the same db object and run before
            ' this commit, keyed on header row 0. An exception from either is caught below and
            ' rolled back with the rest.
            db.DbCommit()

        Catch ex As Exception
            ' ShowExErrorMsg reports the error first, then DbRollback undoes any delete or insert
            ' already run in this transaction.
            Call ShowExErrorMsg(ex)
            db.DbRollback()
            Return False
        Finally
            db.DbDispose()
        End Try

        ' True is reached only after DbCommit has returned without throwing.
        Return True
    End Function


    ''' <summary>
    ''' テーブルからデータを取得するメソッドを定義します
    ''' </summary>
    ''' <param name="vstrGyoshuCd">業種CD</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Select_tmChuBunrui(ByVal vstrGyoshuCd As String) As dstZaiBunseki.TMCHUBUNRUIDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TMCHUBUNRUIDataTable

        With StrSql
            .Append(" SELECT ")
            .Append("  ObjCd ")
            .Append(" ,ObjNml ")
            .Append(" FROM tm_ChuBunrui ")
            ' Only tm_ChuBunrui rows whose GyoushuCd equals vstrGyoshuCd are returned, ordered by
            ' ObjCd as a number. A GyoushuCd with no entries gives an empty table, not Nothing.
            .Append(" WHERE GyoushuCd = ").Append(DBConvert.SetSQLStr(vstrGyoshuCd))
            .Append(" ORDER BY ")
            .Append("  CAST(ObjCd AS NUMERIC) ")
        End With


        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' テーブルからデータを取得するメソッドを定義します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Select_tmZaimuShihyoChuBunrui() As dstZaiBunseki.TMZAIMUSHIHYOCHUBUNRUIDataTable

        'DB接続
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim StrSql As New StringBuilder
        Dim dt As New dstZaiBunseki.TMZAIMUSHIHYOCHUBUNRUIDataTable

        With StrSql
            .Append(" SELECT ")
            .Append("  ZaimuShihyoKbn ")
            .Append(" ,Nendo ")
            .Append(" ,GyoushuCd ")
            .Append(" ,ChuBunruiCd ")
            ' The standard value comes back as text with NULL mapped to '', matching the Kibo
            ' columns of Select_tmZaimuShihyo.
            .Append(" ,ISNULL(CONVERT(VARCHAR, GyoushubetsuHyoujunchi), '') AS GyoushubetsuHyoujunchi ")
            ' The whole table is read without filter or ordering. Lookups by ZaimuShihyoKbn,
            ' Nendo, GyoushuCd and ChuBunruiCd happen on the returned rows.
            .Append(" FROM tm_ZaimuShihyoChuBunrui ")
        End With


        Try
            db.DbConnect()

            dt = db.DbSelect(StrSql.ToString(), dt)

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            db.DbDispose()
        End Try

        ' Nothing here means the read failed, while an empty table means tm_ZaimuShihyoChuBunrui
        ' holds no rows.
        Return dt

    End Function

End Module
