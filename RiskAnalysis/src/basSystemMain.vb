Option Explicit On

Imports System.Text
Imports RiskAnalysis.DBConvert

''' <summary>
''' Each function either returns True or throws; none ever returns False. Functions that take a
''' DBAccess use the caller's connection as it is. The others open their own connection with the
''' short timeout and dispose it in Finally, also when the query throws.
''' </summary>
Module basSystemMain

#Region "Read Jimusho"
    ''' <summary>
    ''' Select tm_Jimusho
    ''' </summary>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_tmJimusho(ByRef rdtData As dstSystemMain.TMJIMUSHODataTable) As Boolean

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        ' A new, empty typed table is created here and handed to DbSelect. Whatever table the
        ' caller passed in through rdtData is never read. On success the caller's variable is
        ' pointed at this table instead, so callers get back a different table object from the one
        ' they passed in.
        Dim dtData As New dstSystemMain.TMJIMUSHODataTable

        Try
            ' DbConnect is inside the Try, so a connection failure is rethrown by the Catch and
            ' still passes through the Finally block and DbDispose before it reaches the caller.
            ' The DBAccess built just above sits outside the Try, so a failure in its constructor
            ' escapes without reaching Finally at all. Every self-connecting function in this
            ' module follows this layout, so a change to how connections are opened or closed has
            ' to be repeated in each of them.
            Call db.DbConnect()

            stbSQLString.Clear()
            stbSQLString.Append(" SELECT")
            ' DbSelect receives these four columns together with TMJIMUSHODataTable, so a column
            ' added or renamed here needs a matching column in that typed table before callers can
            ' read it from the result.
            stbSQLString.Append("        JM.ObjNmsl")
            stbSQLString.Append("      , JM.DairitenNo")
            stbSQLString.Append("      , JM.Addr1Memo")
            stbSQLString.Append("      , JM.TelNoNmm")
            ' There is no WHERE clause, so every row is returned. An empty table gives an empty
            ' result rather than an error.
            stbSQLString.Append("   FROM tm_Jimusho JM")

            ' The value DbSelect returns replaces dtData rather than the call filling the table in
            ' place. The local handed out below is whatever DbSelect returned.
            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            ' rdtData is assigned only after DbSelect has completed, so a failing query leaves the
            ' caller's variable holding the reference it had before the call.
            rdtData = dtData

            Select_tmJimusho = True

        Catch ex As Exception
            ' The caught exception object is rethrown without being wrapped, so callers catch the
            ' same exception type that DbConnect or DbSelect raised.
            Throw ex
        Finally
            ' DbDispose runs on both paths: after the return value has been set, and after the
            ' Catch has rethrown. The DBAccess is local and is never handed to the caller, so
            ' nothing outside this function can use the connection afterwards.
            Call db.DbDispose()
        End Try

    End Function
#End Region

#Region "Read BunsekiLast"
    ''' <summary>
    ''' Select tm_BunsekiLast
    ''' </summary>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_LastUpdate(ByRef rdtData As dstSystemMain.LASTHENKOYMDDataTable) As Boolean

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        ' The query below names its single column LastHenkoYmd with AS. That alias is the column
        ' name in the result, so it has to stay the same as the column callers read from
        ' LASTHENKOYMDDataTable.
        Dim dtData As New dstSystemMain.LASTHENKOYMDDataTable

        Try
            Call db.DbConnect()

            stbSQLString.Clear()
            ' MAX over an empty table still returns one row whose value is NULL, so the result has
            ' a row even when no analysis record exists.
            stbSQLString.Append(" SELECT MAX(BH.HenkoYmd) AS LastHenkoYmd FROM td_BunsekiH BH")

            ' There is no WHERE clause, so the maximum is taken across every license and every
            ' record number in td_BunsekiH, not for one license. For example, two licenses whose
            ' latest changes fall on different days give the later of the two.
            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            rdtData = dtData

            Select_LastUpdate = True

        Catch ex As Exception
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function
#End Region

#Region "DB_version"
    ''' <summary>
    ''' get DB_version of sqlserver
    ''' </summary>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_DBVersion(ByRef rdtData As dstSystemMain.DBVERSIONDataTable) As Boolean

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        ' The result table holds one row with one DBVersion column. The value comes from the
        ' server instance rather than from a table, so every database on the same instance reports
        ' the same text.
        Dim dtData As New dstSystemMain.DBVERSIONDataTable

        Try
            Call db.DbConnect()

            stbSQLString.Clear()
            ' SERVERPROPERTY returns sql_variant. With 'productversion' it gives the version text
            ' of the connected SQL Server instance as dot-separated numbers.
            stbSQLString.Append(" SELECT SERVERPROPERTY('productversion') AS DBVersion")

            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            rdtData = dtData

            Select_DBVersion = True

        Catch ex As Exception
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function
#End Region

#Region "TmZenteiJoken_ZeiRitu_KinGakuTani"
    ''' <summary>
    ''' Select tm_ZenteiJoken
    ''' </summary>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_tmZenteiJoken(ByRef rdtData As dstSystemMain.TMZENTEIJOKENDataTable) As Boolean

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        Dim dtData As New dstSystemMain.TMZENTEIJOKENDataTable

        Try
            Call db.DbConnect()

            stbSQLString.Clear()
            stbSQLString.Append(" SELECT ")
            ' The rate is turned into text before ISNULL so the fallback can be text and the
            ' column is text on every row. CONVERT to VARCHAR without a length allows up to 30
            ' characters.
            stbSQLString.Append("  ISNULL(CONVERT(VARCHAR, JikkouZeiRitu), '') AS JikkouZeiRitu ")
            ' KinGakuTaniCd gets the same empty-text fallback as the rate. A row whose rate and
            ' unit are both NULL therefore comes back as two empty strings instead of NULL values,
            ' and both columns can be read as text on every row.
            stbSQLString.Append(" ,ISNULL(KinGakuTaniCd, '')                   AS KinGakuTaniCd ")
            ' Every row of tm_ZenteiJoken is returned. Save_tdRenkeiData copies from the same
            ' table with INSERT ... SELECT, so while the table is unchanged, the number of rows
            ' returned here equals the number of rows that function writes for one record.
            stbSQLString.Append(" FROM tm_ZenteiJoken ")
            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            rdtData = dtData

            Select_tmZenteiJoken = True

        Catch ex As Exception
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function
#End Region

#Region "tm_FenraNorKankyo"
    ''' <summary>
    ''' Select tm_FenraNorKankyo
    ''' </summary>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_tmFenraNorKankyo(ByRef rdtData As dstSystemMain.TMFENRANORKANKYODataTable) As Boolean

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        ' This table type is filled only by the query below and is handed to the caller unchanged.
        ' The function does no checking of the directory values it returns.
        Dim dtData As New dstSystemMain.TMFENRANORKANKYODataTable

        Try
            Call db.DbConnect()

            stbSQLString.Clear()
            ' There is no WHERE clause, so all rows of tm_FenraNorKankyo are returned.
            stbSQLString.Append(" SELECT AK.NxRenkeiDir ")
            stbSQLString.Append("      , AK.NaviRenkeiDir ")
            stbSQLString.Append("   FROM tm_FenraNorKankyo AK")

            ' The two directory columns arrive as stored. There is no ISNULL fallback like the one
            ' in Select_tmZenteiJoken, so a NULL value reaches the typed table as NULL. An empty
            ' master table gives an empty result.
            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            rdtData = dtData

            Select_tmFenraNorKankyo = True

        Catch ex As Exception
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function
#End Region

#Region "td_RenkeiKomonSaki"
    ''' <summary>
    ''' Select TdRenkeiKomonSaki
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiKomonSaki(ByVal vstrLicenseNo As String _
                                           , ByVal vdecBunsekiRenban As Decimal _
                                           , ByRef rdtData As dstSystemMain.TDRENKEIKOMONSAKIDataTable) As Boolean

        ' This function opens its own short-timeout connection. Under the default read-committed
        ' isolation, it does not see rows that another DBAccess has written but not yet committed.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        Dim dtData As New dstSystemMain.TDRENKEIKOMONSAKIDataTable

        Try
            Call db.DbConnect()

            stbSQLString.Clear()
            ' Only KomonsakiNml is selected, although Save_tdRenkeiData writes the further columns
            ' it lists into td_RenkeiKomonSaki. A caller that needs those columns has to extend
            ' this query and the typed table together.
            stbSQLString.Append(" SELECT RK.KomonsakiNml ")
            stbSQLString.Append("   FROM td_RenkeiKomonSaki RK")
            ' SetSQLStr turns the license text into the literal compared here. Every LicenseNo
            ' filter in this module goes through the same helper, so all of them compare the key
            ' in the same form.
            stbSQLString.Append(" WHERE RK.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            ' SetSQLNum formats the decimal record number for the SQL text. A license and number
            ' pair with no code "2" row gives an empty table, not an exception.
            stbSQLString.Append("   AND RK.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            ' Only rows with RenkeiEditKbnCd "2" are returned. Save_tdRenkeiData writes its rows
            ' with "1", so rows saved there are not found by this query.
            stbSQLString.Append("   AND RK.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr("2"))

            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            rdtData = dtData

            Select_tdRenkeiKomonSaki = True

        Catch ex As Exception
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function
#End Region

#Region "td_RenkeiZenteiJoken"
    ''' <summary>
    ''' Select TdRenkeiZenteiJoken
    ''' </summary>
    ''' <param name="dbAcs"></param>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vstrRenkeiEditKbn"></param>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiZenteiJoken(ByVal dbAcs As DBAccess _
                                             , ByVal vstrLicenseNo As String _
                                             , ByVal vdecBunsekiRenban As Decimal _
                                             , ByVal vstrRenkeiEditKbn As String _
                                             , ByRef rdtData As dstSystemMain.TDRENKEIZENTEIJOKENDataTable) As Boolean

        ' This overload runs on the caller's open connection and never disposes it. The overload
        ' below opens and disposes its own connection.
        Dim stbSQLString As New System.Text.StringBuilder
        ' This query runs on dbAcs. It can therefore see rows the caller has written on that
        ' connection inside an uncommitted transaction, which a query on a separate connection
        ' normally would not see.
        Dim dtData As New dstSystemMain.TDRENKEIZENTEIJOKENDataTable

        Try
            stbSQLString.Clear()
            ' The helper returns a StringBuilder, which is appended into this just-cleared local
            ' builder. The text sent to DbSelect is exactly the helper's output.
            stbSQLString.Append(Sql_RenkeiZenteiJoken(vstrLicenseNo, vdecBunsekiRenban, vstrRenkeiEditKbn))

            dtData = dbAcs.DbSelect(stbSQLString.ToString, dtData)

            rdtData = dtData

            Select_tdRenkeiZenteiJoken = True

        Catch ex As Exception
            ' There is no Finally here, so on failure dbAcs stays open and any transaction on it
            ' is left as it was. The caller decides whether to roll back, and must dispose dbAcs
            ' itself.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Select TdRenkeiZenteiJoken
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vstrRenkeiEditKbn"></param>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiZenteiJoken(ByVal vstrLicenseNo As String _
                                             , ByVal vdecBunsekiRenban As Decimal _
                                             , ByVal vstrRenkeiEditKbn As String _
                                             , ByRef rdtData As dstSystemMain.TDRENKEIZENTEIJOKENDataTable) As Boolean

        ' This overload suits a caller that holds no DBAccess. A caller already working inside a
        ' transaction would use the overload above, so that it reads on the same connection that
        ' holds its uncommitted rows.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        Dim dtData As New dstSystemMain.TDRENKEIZENTEIJOKENDataTable

        Try
            Call db.DbConnect()

            stbSQLString.Clear()
            stbSQLString.Append(Sql_RenkeiZenteiJoken(vstrLicenseNo, vdecBunsekiRenban, vstrRenkeiEditKbn))

            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            rdtData = dtData

            Select_tdRenkeiZenteiJoken = True

        Catch ex As Exception
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' SQL ResultData
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vstrRenkeiEditKbn"></param>
    ''' <returns>SQL</returns>
    ''' <remarks></remarks>
    Private Function Sql_RenkeiZenteiJoken(ByVal vstrLicenseNo As String _
                                         , ByVal vdecBunsekiRenban As Decimal _
                                         , ByVal vstrRenkeiEditKbn As String) As StringBuilder

        ' Both Select_tdRenkeiZenteiJoken overloads share this builder so their filters stay
        ' identical.
        Dim stbSQLString As New System.Text.StringBuilder

        stbSQLString.Clear()
        ' Three columns are returned. Unlike Select_tmZenteiJoken, JikkouZeiRitu is neither
        ' converted to text nor wrapped in ISNULL here, so it comes back in its stored type and
        ' may be NULL.
        stbSQLString.Append(" SELECT ZJ.JikkouZeiRitu ")
        stbSQLString.Append("      , ZJ.KinGakuTaniCd ")
        stbSQLString.Append("      , ZJ.CalcKijyunYmd ")
        stbSQLString.Append("   FROM td_RenkeiZenteiJoken ZJ")
        stbSQLString.Append(" WHERE ZJ.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        stbSQLString.Append("   AND ZJ.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        ' Select_tdRenkeiKomonSaki fixes the code to "2", but this filter takes the code from the
        ' caller. Passing "1" finds the td_RenkeiZenteiJoken rows that Save_tdRenkeiData writes
        ' for the same license and number.
        stbSQLString.Append("   AND ZJ.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

        ' The builder itself is returned, not a string. Both callers append it into their own
        ' builder, and that adds its current text.
        Return stbSQLString

    End Function
#End Region

#Region "tmHoujinKettei"
    ''' <summary>
    ''' Select TmHoujinKettei
    ''' </summary>
    ''' <param name="vstrBsPlKbnCd"></param>
    ''' <param name="vstrHoujinKbn"></param>
    ''' <param name="vstrKouekiHoujinKbn"></param>
    ''' <param name="rstrRenkeiEditKbn"></param>
    ''' <remarks></remarks>
    Public Function Select_tmHoujinKettei(ByVal vstrBsPlKbnCd As String _
                                        , ByVal vstrHoujinKbn As String _
                                        , ByVal vstrKouekiHoujinKbn As String _
                                        , ByRef rstrRenkeiEditKbn As String) As Boolean

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        ' This table only receives the query result and is never handed out. The function passes
        ' back just one value, HoujinSelKbnCd from the first row, through rstrRenkeiEditKbn.
        Dim dtData As New dstSystemMain.TMHOUJINKETTEIDataTable

        Try
            Call db.DbConnect()

            stbSQLString.Clear()
            stbSQLString.Append(" SELECT HK.HoujinSelKbnCd ")
            stbSQLString.Append("   FROM tm_HoujinKettei HK")
            ' All three conditions must match. If several rows match, there is no ORDER BY, so the
            ' database returns them in no guaranteed order, and the value taken below comes from
            ' whichever row arrives first.
            stbSQLString.Append(" WHERE HK.BsPlKbnCd         = ").Append(DBConvert.SetSQLStr(vstrBsPlKbnCd))
            stbSQLString.Append("   AND HK.HoujinKbnCd       = ").Append(DBConvert.SetSQLNum(vstrHoujinKbn))
            stbSQLString.Append("   AND HK.KouekiHoujinKbnCd = ").Append(DBConvert.SetSQLStr(vstrKouekiHoujinKbn))

            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            ' Only the first matching row is used. If no row matches, indexing row 0 throws, and
            ' the exception reaches the caller after the connection is disposed.
            rstrRenkeiEditKbn = dtData(0).HoujinSelKbnCd

            Select_tmHoujinKettei = True

        Catch ex As Exception
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function
#End Region

#Region "Knp"

#Region "BunsekiH"

    ''' <summary>
    ''' Get BunsekiH
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="rdtData"></param>
    ''' <remarks></remarks>
    Public Function Select_tdBunsekiH(ByVal vstrLicenseNo As String _
                                    , ByVal vdecBunsekiRenban As Decimal _
                                    , ByRef rdtData As dstSystemMain.TDBUNSEKIHDataTable) As Boolean

        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim stbSQLString As New System.Text.StringBuilder
        Dim dtData As New dstSystemMain.TDBUNSEKIHDataTable

        Try
            Call db.DbConnect()

            stbSQLString.Clear()
            ' The fifteen columns selected here are the same fifteen that Save_tdBunsekiH lists in
            ' its INSERT, in the same order. A table filled here therefore holds every column that
            ' Save_tdBunsekiH reads from row 0 of vdtData.
            stbSQLString.Append(" SELECT BH.LicenseNo ")
            stbSQLString.Append("      , BH.BunsekiRenban ")
            stbSQLString.Append("      , BH.KomonsakiCd ")
            stbSQLString.Append("      , BH.FenraNorRenkeiTantoCd ")
            stbSQLString.Append("      , BH.FenraNorKbnCd ")
            stbSQLString.Append("      , BH.HoujinKbnCd ")
            stbSQLString.Append("      , BH.KouekiHoujinKbnCd ")
            stbSQLString.Append("      , BH.HoujinBsSelKbnCd ")
            stbSQLString.Append("      , BH.HoujinPlSelKbnCd ")
            stbSQLString.Append("      , BH.KityuDataSaiyouKbnCd ")
            stbSQLString.Append("      , BH.YosanHireiHaibunKbnCd ")
            stbSQLString.Append("      , BH.SimulationStartKbnCd ")
            stbSQLString.Append("      , BH.TeianSyoMei ")
            stbSQLString.Append("      , BH.FenraNorRenkeiYmd ")
            stbSQLString.Append("      , BH.HenkoYmd ")
            stbSQLString.Append("   FROM td_BunsekiH BH")
            ' Both filters must match. The same number under another license is a different record
            ' and is not returned, because each license keeps its own numbering.
            stbSQLString.Append("  WHERE BH.LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("    AND BH.BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

            ' If no record matches the license and number, the result is an empty table rather
            ' than an exception.
            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            rdtData = dtData

            Select_tdBunsekiH = True

        Catch ex As Exception
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' Sql Numbering BunsekiRenban
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function NumberingSql_BunsekiRenban(ByVal vstrLicenseNo As String) As StringBuilder

        ' The builder is returned without being run. Save_tdBunsekiH executes it and reads
        ' BunsekiRenban from row 0 of the result.
        Dim stbSQLString As New System.Text.StringBuilder

        '連番の取得
        stbSQLString.Append(" SELECT BunsekiRenban = ")
        ' With no rows for the license, MAX is NULL and the first number is 1. Otherwise it is the
        ' highest number plus one, so existing numbers 1, 2 and 5 give 6, and gaps are never
        ' reused.
        stbSQLString.Append("   CASE WHEN ")
        ' The query always yields exactly one row, because an aggregate without GROUP BY returns a
        ' row even when the WHERE clause matches nothing. That is why Save_tdBunsekiH can read row
        ' 0 without checking the row count first.
        stbSQLString.Append("             MAX(BH.BunsekiRenban) IS NULL THEN 1 ")
        stbSQLString.Append("        ELSE MAX(BH.BunsekiRenban) + 1 ")
        stbSQLString.Append("    END ")
        stbSQLString.Append("   FROM td_BunsekiH BH")
        ' Numbering is counted per LicenseNo, so each license has its own sequence starting at 1.
        stbSQLString.Append("  WHERE BH.LicenseNo = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))

        Return stbSQLString

    End Function

    ''' <summary>
    ''' Save BunsekiH Return(true/flase)
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdtData"></param>
    ''' <param name="rdecBunsekiRenbanNew"></param>
    ''' <returns>True,False</returns>
    ''' <remarks>受渡し  項目の指定がNothingの場合ゼロを出力</remarks>
    Public Function Save_tdBunsekiH(ByVal vstrLicenseNo As String _
                                  , ByVal vdtData As dstSystemMain.TDBUNSEKIHDataTable _
                                  , ByRef rdecBunsekiRenbanNew As Decimal) As Boolean

        ' The number is read on this connection, and the insert then runs in its own transaction.
        ' That transaction is committed only after DbUpdate returns without an exception.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' One StringBuilder is reused, first for the numbering SELECT and then for the INSERT. The
        ' Clear before each use keeps the two statements from running together into one text.
        Dim stbSQLString As New System.Text.StringBuilder
        ' BUNSEKIRENBANDataTable receives only the single BunsekiRenban column that the numbering
        ' query produces.
        Dim dtData As New dstSystemMain.BUNSEKIRENBANDataTable
        Dim intCnt As Integer

        Try
            Call db.DbConnect()

            'NewNumber
            stbSQLString.Clear()
            stbSQLString.Append(NumberingSql_BunsekiRenban(vstrLicenseNo))
            dtData = db.DbSelect(stbSQLString.ToString, dtData)

            ' The new number goes into the ByRef argument before the insert runs. If the insert
            ' then fails, the caller's variable still holds a number that was never stored.
            rdecBunsekiRenbanNew = dtData(0).BunsekiRenban

            'Transaction Begin
            Call db.DbBeginTrans()

            stbSQLString.Clear()
            ' The column list and the VALUES list below each hold fifteen entries in the same
            ' order. A column added to the insert needs a value at the same position. A count
            ' mismatch makes the statement fail, while two swapped entries could place values in
            ' the wrong columns without any error.
            stbSQLString.Append(" INSERT INTO td_BunsekiH ( ")
            stbSQLString.Append("   LicenseNo ")
            stbSQLString.Append(" , BunsekiRenban ")
            stbSQLString.Append(" , KomonsakiCd ")
            stbSQLString.Append(" , FenraNorRenkeiTantoCd ")
            stbSQLString.Append(" , FenraNorKbnCd ")
            stbSQLString.Append(" , HoujinKbnCd ")
            stbSQLString.Append(" , KouekiHoujinKbnCd ")
            stbSQLString.Append(" , HoujinBsSelKbnCd ")
            stbSQLString.Append(" , HoujinPlSelKbnCd ")
            stbSQLString.Append(" , KityuDataSaiyouKbnCd ")
            stbSQLString.Append(" , YosanHireiHaibunKbnCd ")
            stbSQLString.Append(" , SimulationStartKbnCd ")
            stbSQLString.Append(" , TeianSyoMei ")
            stbSQLString.Append(" , FenraNorRenkeiYmd ")
            stbSQLString.Append(" , HenkoYmd ")
            stbSQLString.Append(") VALUES (")
            ' LicenseNo and the number come from the parameters and from the numbering result, not
            ' from vdtData. Any LicenseNo or BunsekiRenban held in the passed row is ignored.
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            ' For example, with records 1 and 2 already stored for this license, the value 3 is
            ' placed in rdecBunsekiRenbanNew above and written here as the key of the new row. The
            ' caller can then use that number to key the related tables.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(rdecBunsekiRenbanNew))
            ' Only the first row of vdtData is read and any further rows are ignored. An empty
            ' table throws here, before anything is inserted.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).KomonsakiCd))
            ' FenraNorRenkeiTantoCd is the only column in this insert formatted with
            ' SetSQLStrNotNull, while every other text value uses SetSQLStr. Any difference
            ' between the two helpers therefore affects this column alone.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStrNotNull(vdtData(0).FenraNorRenkeiTantoCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).FenraNorKbnCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).HoujinKbnCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).KouekiHoujinKbnCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).HoujinBsSelKbnCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).HoujinPlSelKbnCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).KityuDataSaiyouKbnCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).YosanHireiHaibunKbnCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).SimulationStartKbnCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(0).TeianSyoMei))
            ' FenraNorRenkeiYmd and HenkoYmd both take the server time of the insert.
            ' Select_LastUpdate reads MAX(HenkoYmd), so it treats the new record as the latest
            ' change.
            stbSQLString.Append(" , GETDATE()")
            stbSQLString.Append(" , GETDATE()")
            stbSQLString.Append(" ) ")

            ' DbUpdate runs inside the transaction begun above. If it throws, the Catch rolls back
            ' and the commit that follows is skipped.
            intCnt = db.DbUpdate(stbSQLString.ToString)

            'Commit
            Call db.DbCommit()

            Save_tdBunsekiH = True

        Catch ex As Exception
            ' This rollback also runs when the failure came before DbBeginTrans, for example in
            ' DbConnect or in the numbering SELECT. In those cases DbRollback is called with no
            ' transaction begun on this connection.
            Call db.DbRollback()
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' Delete BunsekiH
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <remarks></remarks>
    Public Sub Delete_tdBunsekiH(ByVal vstrLicenseNo As String _
                               , ByVal vdecBunsekiRenban As Decimal)

        ' Only the td_BunsekiH row is deleted. Rows in the other tables keyed by the same
        ' LicenseNo and BunsekiRenban are not touched by this Sub.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        ' This is a Sub, not a Function. Success is shown only by returning normally, and failure
        ' only by the rethrown exception.
        Dim stbSQLString As New System.Text.StringBuilder
        Dim dtData As New dstSystemMain.BUNSEKIRENBANDataTable
        Dim intCnt As Integer

        Try
            Call db.DbConnect()

            'Transaction Begin
            Call db.DbBeginTrans()

            stbSQLString.Clear()
            ' When no row matches the license and number, the DELETE changes nothing and the Sub
            ' completes normally. A caller cannot tell from here whether a record existed.
            stbSQLString.Append(" DELETE FROM td_BunsekiH ")
            stbSQLString.Append("  WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("    AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

            ' The DELETE is the only statement inside this transaction. The commit makes just this
            ' one change permanent, and the rollback in the Catch has nothing else to undo.
            intCnt = db.DbUpdate(stbSQLString.ToString)

            'Commit
            Call db.DbCommit()

        Catch ex As Exception
            ' As in Save_tdBunsekiH, a failure in DbConnect also reaches this rollback before any
            ' transaction has been begun.
            Call db.DbRollback()
            Throw ex
        Finally
            Call db.DbDispose()
        End Try

    End Sub

#End Region

#Region "RenkeiData"

    ''' <summary>
    ''' Save BunsekiRenban Default Value
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vtyptKomonSaki"></param>
    ''' <returns>True,False</returns>
    ''' <remarks>受渡し  項目の指定がNothingの場合ゼロを出力</remarks>
    Public Function Save_tdRenkeiData(ByVal dbAcs As DBAccess _
                                    , ByVal vstrLicenseNo As String _
                                    , ByVal vdecBunsekiRenban As Decimal _
                                    , ByVal vtyptKomonSaki As ExternalDataLink.ptypKomonSaki) As Boolean
        ' This function neither connects, begins a transaction nor commits. It needs an open dbAcs
        ' and leaves transaction handling and disposal to the caller.
        Dim intCnt As Integer

        ' The three statements below run one after another on dbAcs, each sent by its own DbUpdate
        ' call: first td_RenkeiZenteiJoken, then td_RenkeiKomonSaki, then td_RenkeiHoujin. When
        ' one of them throws, the later ones are not attempted.
        Dim stbSQLString As New System.Text.StringBuilder

        Try
            '残高試算表
            '税率・金額単位
            stbSQLString.Clear()
            stbSQLString.Append("INSERT INTO td_RenkeiZenteiJoken (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , JikkouZeiRitu")
            stbSQLString.Append(" , KinGakuTaniCd")
            stbSQLString.Append(" , CalcKijyunYmd")
            stbSQLString.Append(")")
            ' INSERT ... SELECT writes one row for each tm_ZenteiJoken row. If that table is
            ' empty, nothing is inserted and no error is raised.
            stbSQLString.Append(" SELECT")
            ' LicenseNo, the number and code "1" are written as literals into the SELECT list.
            ' Every copied tm_ZenteiJoken row gets the same key and code, so two master rows give
            ' two td_RenkeiZenteiJoken rows under one key.
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            ' All three rows written by this function use RenkeiEditKbnCd "1".
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            stbSQLString.Append(" , JikkouZeiRitu")
            stbSQLString.Append(" , KinGakuTaniCd")
            ' CONVERT style 111 turns GETDATE() into yyyy/mm/dd text, and converting that text
            ' back to DATETIME drops the time. A call at 14:35 therefore stores that day at
            ' 00:00:00.
            stbSQLString.Append(" , CONVERT(DATETIME, CONVERT(VARCHAR, GETDATE(), 111))")
            stbSQLString.Append("  FROM tm_ZenteiJoken")

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            'LDB
            '顧問先データ
            stbSQLString.Clear()
            ' VALUES always inserts exactly one row, taken from vtyptKomonSaki, whatever the
            ' master tables hold.
            stbSQLString.Append("INSERT INTO td_RenkeiKomonSaki (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KomonsakiCd")
            stbSQLString.Append(" , KomonsakiNml")
            stbSQLString.Append(" , PostCdNms")
            stbSQLString.Append(" , Addr1Memo")
            stbSQLString.Append(" , Addr2Memo")
            stbSQLString.Append(" , TelNoNmm")
            stbSQLString.Append(" , FaxNoNmm")
            stbSQLString.Append(") VALUES (")
            ' The key values and code match those of the first insert. The td_RenkeiZenteiJoken
            ' and td_RenkeiKomonSaki rows written by this function therefore share LicenseNo,
            ' BunsekiRenban and code "1".
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            ' The vtyptKomonSaki fields map by position onto the column list: KaisyaCd to
            ' KomonsakiCd, KaisyaNml to KomonsakiNml, PostNo to PostCdNms, Adrs1 to Addr1Memo,
            ' Adrs2 to Addr2Memo and TelNo to TelNoNmm.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.KaisyaCd))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.KaisyaNml))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.PostNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.Adrs1))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.Adrs2))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.TelNo))
            ' FaxNoNmm gets the literal that SetSQLStr makes from String.Empty, not a field of
            ' vtyptKomonSaki. This column never carries a value from the passed record.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(String.Empty))
            stbSQLString.Append(")")

            ' If this insert or the next one throws, the rows already written by the earlier
            ' statements stay on dbAcs until the caller commits or rolls back its transaction.
            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '法人データ
            stbSQLString.Clear()
            stbSQLString.Append("INSERT INTO td_RenkeiHoujin (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KessanYmdStart")
            stbSQLString.Append(" , KessanYmdEnd")
            stbSQLString.Append(" , KiSuu")
            stbSQLString.Append(" , SeturituYmd")
            stbSQLString.Append(" , GyoushuCd")
            stbSQLString.Append(" , JuugyouinsuCd")
            stbSQLString.Append(") VALUES (")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            ' StartDate and EndDate become KessanYmdStart and KessanYmdEnd through SetSQLYmd.
            ' Make_tdRenkeiKingaku passes the same two fields to p_BatRenkeiKinGaku, so the stored
            ' dates and the procedure's dates agree only when both functions get the same
            ' vtyptKomonSaki.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLYmd(vtyptKomonSaki.StartDate))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLYmd(vtyptKomonSaki.EndDate))
            ' KiNo is written to KiSuu with SetSQLNum. Make_tdRenkeiKingaku passes the same field
            ' as @vnumKiSuu.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vtyptKomonSaki.KiNo))
            ' SeturituYmd keeps its name on both sides and goes through the same date helper as
            ' the two period dates.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLYmd(vtyptKomonSaki.SeturituYmd))
            ' GyoushuCd and JuugyouinsuCd are always "1" here and are not taken from
            ' vtyptKomonSaki.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            stbSQLString.Append(")")

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            Save_tdRenkeiData = True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#End Region

#Region "tdRenkeiKingakuProof"

#Region "RenkeiKingakuProof"
    ''' <summary>
    ''' Save td_RenkeiKingakuProof
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <returns>True,False</returns>
    ''' <remarks></remarks>
    Public Function Save_tdRenkeiKingakuProof(ByVal dbAcs As DBAccess _
                                            , ByVal vstrLicenseNo As String _
                                            , ByVal vdecBunsekiRenban As Decimal _
                                            , ByVal vdtData As dstSystemMain.TDRENKEIKINGAKUPROOFDataTable) As Boolean
        Dim intCnt As Integer

        ' One builder serves the delete and every insert. Each use starts with Clear, so no
        ' statement carries text left over from the previous one.
        Dim stbSQLString As New System.Text.StringBuilder
        Try
            ' No transaction is begun or committed here. The delete and the inserts are undone
            ' together only if the caller's dbAcs holds a transaction. An empty vdtData leaves the
            ' record with no proof rows at all.
            stbSQLString.Clear()

            '一旦連携データを全て削除する
            stbSQLString.Append(" DELETE FROM td_RenkeiKingakuProof ")
            ' The delete removes every proof row for this license and number, whatever KiSuu or
            ' JissekiYosanKbnCd those rows hold. The rows in vdtData therefore replace the whole
            ' set instead of being merged into it.
            stbSQLString.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

            ' The delete runs before any insert. If an insert fails partway, the record has lost
            ' its old rows and holds only the new rows sent so far, unless the caller's
            ' transaction is rolled back.
            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            Dim iCount As Integer

            ' Rows.Count - 1 is -1 for an empty table, so the loop body does not run. With three
            ' rows, iCount takes 0, 1 and 2, and three separate INSERT statements are sent after
            ' the delete.
            For iCount = 0 To vdtData.Rows.Count - 1

                stbSQLString.Clear()
                'INSERT 文
                stbSQLString.Append(" INSERT INTO td_RenkeiKingakuProof ( ")
                stbSQLString.Append("   LicenseNo ")
                stbSQLString.Append(" , BunsekiRenban ")
                stbSQLString.Append(" , KiSuu ")
                stbSQLString.Append(" , JissekiYosanKbnCd ")
                stbSQLString.Append(" , FenraNorKmkCd ")
                stbSQLString.Append(" , FenraNorKmkNm ")
                stbSQLString.Append(" , SeiZanKbnCd ")
                stbSQLString.Append(" , FenraNorBsPlKbn ")
                stbSQLString.Append(" , KmkBunsekiCd ")
                stbSQLString.Append(" , ProofKiSyuZandaka ")
                stbSQLString.Append(" , Proof01NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof02NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof03NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof04NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof05NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof06NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof07NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof08NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof09NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof10NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof11NaibuGetudoKinGaku ")
                stbSQLString.Append(" , Proof12NaibuGetudoKinGaku ")
                stbSQLString.Append(" , ProofKimatuZanDaka ")
                stbSQLString.Append(") VALUES (")
                ' Each inserted row takes LicenseNo and BunsekiRenban from the row itself, while
                ' the delete above uses the parameters. Rows carrying other keys are added without
                ' their earlier rows being cleared.
                stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vdtData(iCount).LicenseNo))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).BunsekiRenban))
                ' Text columns go through SetSQLStr and numeric ones through SetSQLNum. Each value
                ' sits at the same position as its column in the list above, so both lists are
                ' edited together.
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).KiSuu))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(iCount).JissekiYosanKbnCd))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(iCount).FenraNorKmkCd))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(iCount).FenraNorKmkNm))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(iCount).SeiZanKbnCd))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(iCount).FenraNorBsPlKbn))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vdtData(iCount).KmkBunsekiCd))
                ' ProofKiSyuZandaka, the twelve monthly amounts and ProofKimatuZanDaka are
                ' fourteen numeric values written in column order. That gives twenty-three values
                ' in all, matching the twenty-three columns listed.
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).ProofKiSyuZandaka))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof01NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof02NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof03NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof04NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof05NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof06NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof07NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof08NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof09NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof10NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof11NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).Proof12NaibuGetudoKinGaku))
                stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdtData(iCount).ProofKimatuZanDaka))
                stbSQLString.Append(" ) ")

                ' Each row of vdtData becomes its own statement. A table of n rows sends n inserts
                ' after the single delete.
                intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            Next

            Save_tdRenkeiKingakuProof = True

        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

#End Region

#Region "tdRenkeiKingaku"
    ''' <summary>
    ''' SP Make tdRenkeiKingaku
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vtyptKomonSaki"></param>
    ''' <returns>True,False</returns>
    ''' <remarks></remarks>
    Public Function Make_tdRenkeiKingaku(ByVal dbAcs As DBAccess _
                                       , ByVal vstrLicenseNo As String _
                                       , ByVal vdecBunsekiRenban As Decimal _
                                       , ByVal vtyptKomonSaki As ExternalDataLink.ptypKomonSaki) As Boolean

        Dim p As BindParameter
        Dim intCnt As Integer

        Try
            p = New BindParameter
            With p
                ' The first entry is declared with ParameterDirection.ReturnValue and
                ' DbType.Double and added ahead of the inputs. Its name, unlike the input names,
                ' carries no @ prefix.
                .SetBindParameter("ReturnValue", 0, ParameterDirection.ReturnValue, Data.DbType.Double, 1)
                ' The input names have to match those declared by p_BatRenkeiKinGaku. LicenseNo
                ' and the number are the same key values the other functions in this module filter
                ' on.
                .SetBindParameter("@vstrLicenseNo", vstrLicenseNo)
                .SetBindParameter("@vnumBunsekiRenban", vdecBunsekiRenban)
                ' KiNo, StartDate and EndDate come from the same vtyptKomonSaki fields that
                ' Save_tdRenkeiData writes into td_RenkeiHoujin.
                .SetBindParameter("@vnumKiSuu", vtyptKomonSaki.KiNo)
                .SetBindParameter("@vdatKaikeiKikanSt", vtyptKomonSaki.StartDate)
                .SetBindParameter("@vdatKaikeiKikanEd", vtyptKomonSaki.EndDate)
            End With
            ' A result above zero is treated as failure. Zero or a negative result is accepted.
            intCnt = dbAcs.DbCallProcedure("p_BatRenkeiKinGaku", p)
            ' For example, a result of 0 passes and the function returns True, while 1 raises the
            ' fixed message. Nothing here rolls back, so the caller's transaction on dbAcs decides
            ' what is kept.
            If intCnt > 0 Then
                ' The new exception is caught by the Catch just below and rethrown unchanged.
                ' Callers therefore receive this message rather than anything reported by the
                ' procedure.
                Throw New Exception("分析連携金額データが作成できません。(SP)")
            End If

            Make_tdRenkeiKingaku = True

        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

#Region "tdRenkeiKiMonth"

#Region "RenkeiKiMonth"
    ''' <summary>
    ''' Save td_RenkeiKiMonth
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <returns>True,False</returns>
    ''' <remarks></remarks>
    Public Function Save_tdRenkeiKiMonth(ByVal dbAcs As DBAccess _
                                       , ByVal vstrLicenseNo As String _
                                       , ByVal vdecBunsekiRenban As Decimal _
                                       , ByVal vdtData As dstSystemMain.TDRENKEIKIMONTHDataTable) As Boolean
        Dim intCnt As Integer

        ' One builder serves the delete and every insert, and it is cleared before each statement.
        Dim stbSQLString As New System.Text.StringBuilder
        Try
            ' No transaction is begun or committed here, so the delete and the inserts depend on
            ' the caller's dbAcs to succeed or fail together. An empty vdtData leaves no period
            ' rows for the record.
            stbSQLString.Clear()

            '一旦削除
            stbSQLString.Append(" DELETE FROM td_RenkeiKiMonth ")
            ' The delete removes all td_RenkeiKiMonth rows for the license and number before any
            ' row of vdtData is inserted. The passed rows replace what was there for this key
            ' rather than adding to it.
            stbSQLString.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

            ' If an insert below fails after this delete, the old rows are gone and only the rows
            ' sent so far remain, unless the caller's transaction is rolled back.
            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            Dim intCount As Integer
            ' With an empty vdtData the upper bound is -1 and no insert runs. With two rows,
            ' intCount takes 0 and 1, and each row becomes its own statement.
            For intCount = 0 To vdtData.Rows.Count - 1

                stbSQLString.Clear()
                'Insert対象データ更新
                stbSQLString.Append(" INSERT INTO td_RenkeiKiMonth ( ")
                stbSQLString.Append("   LicenseNo")
                stbSQLString.Append(" , BunsekiRenban")
                stbSQLString.Append(" , RenKeiKiNoTouKi")
                stbSQLString.Append(" , RenKeiMonthTouKi")
                stbSQLString.Append(" , RenKeiKiNoBf1")
                stbSQLString.Append(" , RenKeiMonthBf1")
                stbSQLString.Append(" , RenKeiKiNoBf2")
                stbSQLString.Append(" , RenKeiMonthBf2")
                stbSQLString.Append(" , RenKeiKiNoBf3")
                stbSQLString.Append(" , RenKeiMonthBf3")
                stbSQLString.Append(" , RenKeiKiNoBf4")
                stbSQLString.Append(" , RenKeiMonthBf4")
                stbSQLString.Append(" , RenKeiKiNoBf5")
                stbSQLString.Append(" , RenKeiMonthBf5")
                stbSQLString.Append(") VALUES (")
                ' Keys come from each row, not from the parameters used by the delete above, so
                ' rows with other keys are added without their earlier rows being cleared.
                With vdtData.Item(intCount)
                    stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(.LicenseNo))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.BunsekiRenban))
                    ' Values go in pairs, a KiNo and then a Month: first for TouKi, then for Bf1
                    ' through Bf5. They match the column list position by position.
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiKiNoTouKi))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiMonthTouKi))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiKiNoBf1))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiMonthBf1))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiKiNoBf2))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiMonthBf2))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiKiNoBf3))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiMonthBf3))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiKiNoBf4))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiMonthBf4))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiKiNoBf5))
                    stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(.RenKeiMonthBf5))
                End With

                ' The closing parenthesis is appended after the With block. Both the column list
                ' and the value list hold fourteen entries.
                stbSQLString.Append(" ) ")

                intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            Next

            Save_tdRenkeiKiMonth = True

        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

#End Region

#Region "BunsekiDataRenban"
    ''' <summary>
    ''' Replication Bunseki Each Table
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenbanOrg"></param>
    ''' <param name="vstrTeianName"></param>
    ''' <param name="vdecBunsekiRenbanNew"></param>
    ''' <returns>True,False</returns>
    ''' <remarks></remarks>
    Public Function Replication_BunsekiData(ByVal dbAcs As DBAccess _
                                          , ByVal vstrLicenseNo As String _
                                          , ByVal vdecBunsekiRenbanOrg As Decimal _
                                          , ByVal vstrTeianName As String _
                                          , ByVal vdecBunsekiRenbanNew As Decimal) As Boolean
        Dim intCnt As Integer

        Dim stbSQLString As New System.Text.StringBuilder
        Dim dtData As New dstSystemMain.BUNSEKIRENBANDataTable
        ' Nothing here begins or commits a transaction. The copies succeed or fail together only
        ' if the caller's dbAcs holds one, and an exception partway through leaves the earlier
        ' inserts for the caller to roll back. td_BunsekiH itself is not copied; its row for the
        ' new number is only updated at the end.
        Try
            '役員報酬明細(内訳_実数)
            stbSQLString.Clear()
            ' Each INSERT ... SELECT copies every row of the source record under the new number
            ' and keeps all other columns, including RenkeiEditKbnCd, unchanged. A table with no
            ' rows for the source record copies nothing and raises no error.
            stbSQLString.Append("INSERT INTO td_YakuinHoshoMeiBkJk (")
            ' The column list here and the SELECT list below name the same columns in the same
            ' order, except that the first two SELECT entries are literals. A column added to a
            ' copied table has to be added to both lists at the same position.
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , HitsuyoHoshoGaku")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            ' The literal LicenseNo in the SELECT list is the same value used in the WHERE clause
            ' below. Records are therefore copied only within one license, never from one license
            ' to another.
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            ' The new number replaces BunsekiRenban on every copied row. For example, copying
            ' record 3 to number 7 writes each row of record 3 again, keyed 7.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , HitsuyoHoshoGaku")
            stbSQLString.Append("  FROM td_YakuinHoshoMeiBkJk")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            ' The source rows are chosen by the original number. If vdecBunsekiRenbanOrg equals
            ' vdecBunsekiRenbanNew, each table receives the same rows again under the same key.
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            ' Each copy is a separate DbUpdate on dbAcs. The statements run in the order written,
            ' and the first one that throws stops all the rest.
            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '役員報酬明細(内訳_簡易)
            stbSQLString.Clear()
            ' td_YakuinHoshoMeiKani has the same five columns as td_YakuinHoshoMeiBkJk above and
            ' is copied the same way.
            stbSQLString.Append("INSERT INTO td_YakuinHoshoMeiKani (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , HitsuyoHoshoGaku")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , HitsuyoHoshoGaku")
            stbSQLString.Append("  FROM td_YakuinHoshoMeiKani")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '役員報酬変化率ヘッダー
            stbSQLString.Clear()
            ' td_YakuinHoshoHed adds KeieiFutanWariai and SentakuPrint to the key, code and
            ' YakuinRenBan columns.
            stbSQLString.Append("INSERT INTO td_YakuinHoshoHed (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , KeieiFutanWariai")
            stbSQLString.Append(" , SentakuPrint")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , KeieiFutanWariai")
            stbSQLString.Append(" , SentakuPrint")
            stbSQLString.Append("  FROM td_YakuinHoshoHed")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約①-1【月額】2(解約月額計算)
            stbSQLString.Clear()
            ' td_ZaiKyoukaCalcKaiyaku carries RowNo, KmkRefKbnCd, YouyakuKmkCd, ZaiUniqueKmkCd and
            ' ten amounts, KinGaku1 to KinGaku10. All of them are copied unchanged.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaCalcKaiyaku (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , KmkRefKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , KmkRefKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append("  FROM td_ZaiKyoukaCalcKaiyaku")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約①-1【月額】3(差額計算)
            stbSQLString.Clear()
            ' td_ZaiKyoukaCalcSagaku has no KmkRefKbnCd or YouyakuKmkCd column, unlike
            ' td_ZaiKyoukaCalcKaiyaku, so both of its lists go straight from RowNo to
            ' ZaiUniqueKmkCd.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaCalcSagaku (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append("  FROM td_ZaiKyoukaCalcSagaku")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約①-1【月額】4(返戻額計算)
            stbSQLString.Clear()
            ' td_ZaiKyoukaCalcHenreiGaku uses the same column set as td_ZaiKyoukaCalcSagaku.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaCalcHenreiGaku (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append("  FROM td_ZaiKyoukaCalcHenreiGaku")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約①-1【月額】5(シミュレーション計算)
            stbSQLString.Clear()
            ' td_ZaiKyoukaCalcSimulation uses the same column set as td_ZaiKyoukaCalcKaiyaku,
            ' including KmkRefKbnCd and YouyakuKmkCd.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaCalcSimulation (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , KmkRefKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , KmkRefKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append("  FROM td_ZaiKyoukaCalcSimulation")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約①-1【月額】5(返戻率)
            stbSQLString.Clear()
            ' td_ZaiKyoukaCalcHenreiRitu has no RowNo column. After HenreiRituCd it carries
            ' SonkinRitu and the ten columns Ritu1 to Ritu10.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaCalcHenreiRitu (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , HenreiRituCd")
            stbSQLString.Append(" , SonkinRitu ")
            stbSQLString.Append(" , Ritu1")
            stbSQLString.Append(" , Ritu2")
            stbSQLString.Append(" , Ritu3")
            stbSQLString.Append(" , Ritu4")
            stbSQLString.Append(" , Ritu5")
            stbSQLString.Append(" , Ritu6")
            stbSQLString.Append(" , Ritu7")
            stbSQLString.Append(" , Ritu8")
            stbSQLString.Append(" , Ritu9")
            stbSQLString.Append(" , Ritu10")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , HenreiRituCd")
            stbSQLString.Append(" , SonkinRitu ")
            stbSQLString.Append(" , Ritu1")
            stbSQLString.Append(" , Ritu2")
            stbSQLString.Append(" , Ritu3")
            stbSQLString.Append(" , Ritu4")
            stbSQLString.Append(" , Ritu5")
            stbSQLString.Append(" , Ritu6")
            stbSQLString.Append(" , Ritu7")
            stbSQLString.Append(" , Ritu8")
            stbSQLString.Append(" , Ritu9")
            stbSQLString.Append(" , Ritu10")
            stbSQLString.Append("  FROM td_ZaiKyoukaCalcHenreiRitu")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約①-1【月額】6(利益額)
            stbSQLString.Clear()
            ' td_ZaiKyoukaCalcRieki repeats the column set of td_ZaiKyoukaCalcKaiyaku and
            ' td_ZaiKyoukaCalcSimulation.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaCalcRieki (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , KmkRefKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , KmkRefKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , ZaiUniqueKmkCd")
            stbSQLString.Append(" , KinGaku1")
            stbSQLString.Append(" , KinGaku2")
            stbSQLString.Append(" , KinGaku3")
            stbSQLString.Append(" , KinGaku4")
            stbSQLString.Append(" , KinGaku5")
            stbSQLString.Append(" , KinGaku6")
            stbSQLString.Append(" , KinGaku7")
            stbSQLString.Append(" , KinGaku8")
            stbSQLString.Append(" , KinGaku9")
            stbSQLString.Append(" , KinGaku10")
            stbSQLString.Append("  FROM td_ZaiKyoukaCalcRieki")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約①-1【月額】1(ヘッダー)
            stbSQLString.Clear()
            ' td_ZaiKyoukaCalcHed carries ShiyouNensuCd, ShiyouchiCd, NenHokenryou, KaiyakuNen and
            ' HenreiRituCd. These are followed by five amount columns and the same five again with
            ' the Kai suffix.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaCalcHed (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ShiyouNensuCd")
            stbSQLString.Append(" , ShiyouchiCd")
            stbSQLString.Append(" , NenHokenryou")
            stbSQLString.Append(" , KaiyakuNen")
            stbSQLString.Append(" , HenreiRituCd")
            stbSQLString.Append(" , HokenRuikei")
            stbSQLString.Append(" , HenreiGaku")
            stbSQLString.Append(" , SetuzeiGaku")
            stbSQLString.Append(" , FutanHokenGaku")
            stbSQLString.Append(" , FutanHokenRitu")
            stbSQLString.Append(" , HokenRuikeiKai")
            stbSQLString.Append(" , HenreiGakuKai")
            stbSQLString.Append(" , SetuzeiGakuKai")
            stbSQLString.Append(" , FutanHokenGakuKai")
            stbSQLString.Append(" , FutanHokenRituKai")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ShiyouNensuCd")
            stbSQLString.Append(" , ShiyouchiCd")
            stbSQLString.Append(" , NenHokenryou")
            stbSQLString.Append(" , KaiyakuNen")
            stbSQLString.Append(" , HenreiRituCd")
            stbSQLString.Append(" , HokenRuikei")
            stbSQLString.Append(" , HenreiGaku")
            stbSQLString.Append(" , SetuzeiGaku")
            stbSQLString.Append(" , FutanHokenGaku")
            stbSQLString.Append(" , FutanHokenRitu")
            stbSQLString.Append(" , HokenRuikeiKai")
            stbSQLString.Append(" , HenreiGakuKai")
            stbSQLString.Append(" , SetuzeiGakuKai")
            stbSQLString.Append(" , FutanHokenGakuKai")
            stbSQLString.Append(" , FutanHokenRituKai")
            stbSQLString.Append("  FROM td_ZaiKyoukaCalcHed")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約②【簡易選択時】
            stbSQLString.Clear()
            ' td_ZaiKyoukaKani lists ShiyouNensuCd and RowNo before the Max, Ave and Min values
            ' for Rieki and Hokenryo and the Shoyo column.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaKani (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ShiyouNensuCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , MaxRieki")
            stbSQLString.Append(" , AveRieki")
            stbSQLString.Append(" , MinRieki")
            stbSQLString.Append(" , Shoyo")
            stbSQLString.Append(" , MaxHokenryo")
            stbSQLString.Append(" , AveHokenryo")
            stbSQLString.Append(" , MinHokenryo")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ShiyouNensuCd")
            stbSQLString.Append(" , RowNo")
            stbSQLString.Append(" , MaxRieki")
            stbSQLString.Append(" , AveRieki")
            stbSQLString.Append(" , MinRieki")
            stbSQLString.Append(" , Shoyo")
            stbSQLString.Append(" , MaxHokenryo")
            stbSQLString.Append(" , AveHokenryo")
            stbSQLString.Append(" , MinHokenryo")
            stbSQLString.Append("  FROM td_ZaiKyoukaKani")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '役員数設定_退職・後継計画
            stbSQLString.Clear()
            ' td_YakushokuSetteiTaiKouseki copies YakushokuCd and YakuSyokuNml together with
            ' KousekiRate and KoroKasanRate.
            stbSQLString.Append("INSERT INTO td_YakushokuSetteiTaiKouseki (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakushokuCd")
            stbSQLString.Append(" , YakuSyokuNml")
            stbSQLString.Append(" , KousekiRate ")
            stbSQLString.Append(" , KoroKasanRate")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakushokuCd")
            stbSQLString.Append(" , YakuSyokuNml")
            stbSQLString.Append(" , KousekiRate ")
            stbSQLString.Append(" , KoroKasanRate")
            stbSQLString.Append("  FROM td_YakushokuSetteiTaiKouseki")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '退職者・後継者構成
            stbSQLString.Clear()
            ' td_TaishokuKouseki copies twelve columns after the key and code, from YakuinRenBan
            ' through IchinenGaku.
            stbSQLString.Append("INSERT INTO td_TaishokuKouseki (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , YakushokuCd")
            stbSQLString.Append(" , YakuinShuninAge")
            stbSQLString.Append(" , TaishokuYoteiAge")
            stbSQLString.Append(" , LastHoshuTsukigaku")
            stbSQLString.Append(" , LastYakushokuCd")
            stbSQLString.Append(" , TaishokuKin")
            stbSQLString.Append(" , KoroKasanKin")
            stbSQLString.Append(" , ChoiKinGyomuChu")
            stbSQLString.Append(" , ChoiKinGyomuGai")
            stbSQLString.Append(" , PrintKbn")
            stbSQLString.Append(" , IchinenGaku")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , YakushokuCd")
            stbSQLString.Append(" , YakuinShuninAge")
            stbSQLString.Append(" , TaishokuYoteiAge")
            stbSQLString.Append(" , LastHoshuTsukigaku")
            stbSQLString.Append(" , LastYakushokuCd")
            stbSQLString.Append(" , TaishokuKin")
            stbSQLString.Append(" , KoroKasanKin")
            stbSQLString.Append(" , ChoiKinGyomuChu")
            stbSQLString.Append(" , ChoiKinGyomuGai")
            stbSQLString.Append(" , PrintKbn")
            stbSQLString.Append(" , IchinenGaku")
            stbSQLString.Append("  FROM td_TaishokuKouseki")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '事業保証等_其の弐②方式詳細
            stbSQLString.Clear()
            ' td_JigyohoshoBkJkMei copies each YouyakuKmkCd with its Boka, Jika and HyoukaWariai
            ' values.
            stbSQLString.Append("INSERT INTO td_JigyohoshoBkJkMei (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , Boka")
            stbSQLString.Append(" , Jika")
            stbSQLString.Append(" , HyoukaWariai")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , Boka")
            stbSQLString.Append(" , Jika")
            stbSQLString.Append(" , HyoukaWariai")
            stbSQLString.Append("  FROM td_JigyohoshoBkJkMei")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '事業保証等_其の弐②方式
            stbSQLString.Clear()
            ' td_JigyohoshoBkJkHed carries ShiyouNensuCd and ShiyouchiCd followed by four amount
            ' columns, ending with HitsuyoHoshoGaku.
            stbSQLString.Append("INSERT INTO td_JigyohoshoBkJkHed (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ShiyouNensuCd")
            stbSQLString.Append(" , ShiyouchiCd")
            stbSQLString.Append(" , FukumiSoneki")
            stbSQLString.Append(" , HitsuyoHosyoFukumiSon")
            stbSQLString.Append(" , HoujinKoryoGaku")
            stbSQLString.Append(" , HitsuyoHoshoGaku")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ShiyouNensuCd")
            stbSQLString.Append(" , ShiyouchiCd")
            stbSQLString.Append(" , FukumiSoneki")
            stbSQLString.Append(" , HitsuyoHosyoFukumiSon")
            stbSQLString.Append(" , HoujinKoryoGaku")
            stbSQLString.Append(" , HitsuyoHoshoGaku")
            stbSQLString.Append("  FROM td_JigyohoshoBkJkHed")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '事業保証等_その壱【簡易】計算方法
            stbSQLString.Clear()
            ' td_JigyohoshoKani has thirty columns in each list. A count mismatch between the
            ' lists makes the statement fail, while two entries swapped in only one list may copy
            ' values into the wrong columns without an error, so both lists are compared entry by
            ' entry when edited.
            stbSQLString.Append("INSERT INTO td_JigyohoshoKani (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ShiyouNensuCd")
            stbSQLString.Append(" , ShiyouchiCd")
            stbSQLString.Append(" , SentakuShiki1")
            stbSQLString.Append(" , SentakuShiki2")
            stbSQLString.Append(" , SentakuShiki3")
            stbSQLString.Append(" , SentakuShiki4")
            stbSQLString.Append(" , Cal1RyudoFusai")
            stbSQLString.Append(" , Cal1HoujinKoryoGaku")
            stbSQLString.Append(" , Cal1JugyoinKyuyoSoGaku")
            stbSQLString.Append(" , Cal1HitsuyoHoshoGaku")
            stbSQLString.Append(" , Cal2FusaiSoGaku")
            stbSQLString.Append(" , Cal2HoujinKoryoGaku")
            stbSQLString.Append(" , Cal2UriageDaka")
            stbSQLString.Append(" , Cal2HitsuyoTsukisu")
            stbSQLString.Append(" , Cal2HitsuyoHoshoGaku")
            stbSQLString.Append(" , Cal3RyudoFusai")
            stbSQLString.Append(" , Cal3KoteiFusai")
            stbSQLString.Append(" , Cal3HoujinKoryoGaku")
            stbSQLString.Append(" , Cal3JugyoinKyuyoSoGaku")
            stbSQLString.Append(" , Cal3HitsuyoHoshoGaku")
            stbSQLString.Append(" , Cal4FusaiSoGaku")
            stbSQLString.Append(" , Cal4RyudoShisan")
            stbSQLString.Append(" , Cal4HoujinKoryoGaku")
            stbSQLString.Append(" , Cal4HitsuyoHoshoGaku")
            stbSQLString.Append(" , SaikoHoshoGaku")
            stbSQLString.Append(" , HeikinHoshoGaku")
            stbSQLString.Append(" , SaiteiHoshoGaku")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ShiyouNensuCd")
            stbSQLString.Append(" , ShiyouchiCd")
            stbSQLString.Append(" , SentakuShiki1")
            stbSQLString.Append(" , SentakuShiki2")
            stbSQLString.Append(" , SentakuShiki3")
            stbSQLString.Append(" , SentakuShiki4")
            stbSQLString.Append(" , Cal1RyudoFusai")
            stbSQLString.Append(" , Cal1HoujinKoryoGaku")
            stbSQLString.Append(" , Cal1JugyoinKyuyoSoGaku")
            stbSQLString.Append(" , Cal1HitsuyoHoshoGaku")
            stbSQLString.Append(" , Cal2FusaiSoGaku")
            stbSQLString.Append(" , Cal2HoujinKoryoGaku")
            stbSQLString.Append(" , Cal2UriageDaka")
            stbSQLString.Append(" , Cal2HitsuyoTsukisu")
            stbSQLString.Append(" , Cal2HitsuyoHoshoGaku")
            stbSQLString.Append(" , Cal3RyudoFusai")
            stbSQLString.Append(" , Cal3KoteiFusai")
            stbSQLString.Append(" , Cal3HoujinKoryoGaku")
            stbSQLString.Append(" , Cal3JugyoinKyuyoSoGaku")
            stbSQLString.Append(" , Cal3HitsuyoHoshoGaku")
            stbSQLString.Append(" , Cal4FusaiSoGaku")
            stbSQLString.Append(" , Cal4RyudoShisan")
            stbSQLString.Append(" , Cal4HoujinKoryoGaku")
            stbSQLString.Append(" , Cal4HitsuyoHoshoGaku")
            stbSQLString.Append(" , SaikoHoshoGaku")
            stbSQLString.Append(" , HeikinHoshoGaku")
            stbSQLString.Append(" , SaiteiHoshoGaku")
            stbSQLString.Append("  FROM td_JigyohoshoKani")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '事業保証等_計算式 
            stbSQLString.Clear()
            ' td_JigyohoshoKaniCal groups its columns by the suffixes _Ka, _U, _Ji and _So,
            ' followed by HitsuyoTaisakuShikin_Goukei. Both lists keep those groups in the same
            ' order.
            stbSQLString.Append("INSERT INTO td_JigyohoshoKaniCal (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KariireKin_Ka")
            stbSQLString.Append(" , HoujinKoryo_Ka")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_Ka")
            stbSQLString.Append(" , UriageDaka_U")
            stbSQLString.Append(" , ArariekiRitu_U")
            stbSQLString.Append(" , GerakuWariai_U")
            stbSQLString.Append(" , HitsuyoNensu_U")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_U")
            stbSQLString.Append(" , JishaKabuKakaku_Ji")
            stbSQLString.Append(" , JishaKabuHoshiki_Ji")
            stbSQLString.Append(" , HoujinKoryo_Ji")
            stbSQLString.Append(" , MotiKabuHiritu_Ji")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_Ji")
            stbSQLString.Append(" , LastHoshuTsukigaku_So")
            stbSQLString.Append(" , YakuinZaininNensu_So")
            stbSQLString.Append(" , KousekiRate_So")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_So")
            stbSQLString.Append(" , Shibo1Sel_So")
            stbSQLString.Append(" , LastHoshuTsukigaku_Shibo1_So")
            stbSQLString.Append(" , Shibo2Sel_So")
            stbSQLString.Append(" , LastHoshuTsukigaku_Shibo2_So")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_Shibo_So")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_Goukei")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KariireKin_Ka")
            stbSQLString.Append(" , HoujinKoryo_Ka")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_Ka")
            stbSQLString.Append(" , UriageDaka_U")
            stbSQLString.Append(" , ArariekiRitu_U")
            stbSQLString.Append(" , GerakuWariai_U")
            stbSQLString.Append(" , HitsuyoNensu_U")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_U")
            stbSQLString.Append(" , JishaKabuKakaku_Ji")
            stbSQLString.Append(" , JishaKabuHoshiki_Ji")
            stbSQLString.Append(" , HoujinKoryo_Ji")
            stbSQLString.Append(" , MotiKabuHiritu_Ji")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_Ji")
            stbSQLString.Append(" , LastHoshuTsukigaku_So")
            stbSQLString.Append(" , YakuinZaininNensu_So")
            stbSQLString.Append(" , KousekiRate_So")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_So")
            stbSQLString.Append(" , Shibo1Sel_So")
            stbSQLString.Append(" , LastHoshuTsukigaku_Shibo1_So")
            stbSQLString.Append(" , Shibo2Sel_So")
            stbSQLString.Append(" , LastHoshuTsukigaku_Shibo2_So")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_Shibo_So")
            stbSQLString.Append(" , HitsuyoTaisakuShikin_Goukei")
            stbSQLString.Append("  FROM td_JigyohoshoKaniCal")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務指標名称
            stbSQLString.Clear()
            ' The Keisanchi3 columns come at the end of both lists, after the _1 group, rather
            ' than beside Keisanchi1 and Keisanchi2. The copy depends only on the two lists
            ' matching each other, which they do.
            stbSQLString.Append("INSERT INTO td_ZaimuShihyoMei (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ZaimuShihyoKbn")
            stbSQLString.Append(" , ZaimuShihyouNml")
            stbSQLString.Append(" , Keisanchi1Nml")
            stbSQLString.Append(" , Keisanchi2Nml")
            stbSQLString.Append(" , SanshutsuchiNml")
            stbSQLString.Append(" , GyoushubetsuHyoujunchiNml")
            stbSQLString.Append(" , KiSuu_5")
            stbSQLString.Append(" , Keisanchi1_5")
            stbSQLString.Append(" , Keisanchi2_5")
            stbSQLString.Append(" , Sanshutsuchi_5")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_5")
            stbSQLString.Append(" , KiSuu_4")
            stbSQLString.Append(" , Keisanchi1_4")
            stbSQLString.Append(" , Keisanchi2_4")
            stbSQLString.Append(" , Sanshutsuchi_4")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_4")
            stbSQLString.Append(" , KiSuu_3")
            stbSQLString.Append(" , Keisanchi1_3")
            stbSQLString.Append(" , Keisanchi2_3")
            stbSQLString.Append(" , Sanshutsuchi_3")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_3")
            stbSQLString.Append(" , KiSuu_2")
            stbSQLString.Append(" , Keisanchi1_2")
            stbSQLString.Append(" , Keisanchi2_2")
            stbSQLString.Append(" , Sanshutsuchi_2")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_2")
            stbSQLString.Append(" , KiSuu_1")
            stbSQLString.Append(" , Keisanchi1_1")
            stbSQLString.Append(" , Keisanchi2_1")
            stbSQLString.Append(" , Sanshutsuchi_1")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_1")
            stbSQLString.Append(" , Keisanchi3Nml")
            stbSQLString.Append(" , Keisanchi3_5")
            stbSQLString.Append(" , Keisanchi3_4")
            stbSQLString.Append(" , Keisanchi3_3")
            stbSQLString.Append(" , Keisanchi3_2")
            stbSQLString.Append(" , Keisanchi3_1")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , ZaimuShihyoKbn")
            stbSQLString.Append(" , ZaimuShihyouNml")
            stbSQLString.Append(" , Keisanchi1Nml")
            stbSQLString.Append(" , Keisanchi2Nml")
            stbSQLString.Append(" , SanshutsuchiNml")
            stbSQLString.Append(" , GyoushubetsuHyoujunchiNml")
            stbSQLString.Append(" , KiSuu_5")
            stbSQLString.Append(" , Keisanchi1_5")
            stbSQLString.Append(" , Keisanchi2_5")
            stbSQLString.Append(" , Sanshutsuchi_5")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_5")
            stbSQLString.Append(" , KiSuu_4")
            stbSQLString.Append(" , Keisanchi1_4")
            stbSQLString.Append(" , Keisanchi2_4")
            stbSQLString.Append(" , Sanshutsuchi_4")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_4")
            stbSQLString.Append(" , KiSuu_3")
            stbSQLString.Append(" , Keisanchi1_3")
            stbSQLString.Append(" , Keisanchi2_3")
            stbSQLString.Append(" , Sanshutsuchi_3")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_3")
            stbSQLString.Append(" , KiSuu_2")
            stbSQLString.Append(" , Keisanchi1_2")
            stbSQLString.Append(" , Keisanchi2_2")
            stbSQLString.Append(" , Sanshutsuchi_2")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_2")
            stbSQLString.Append(" , KiSuu_1")
            stbSQLString.Append(" , Keisanchi1_1")
            stbSQLString.Append(" , Keisanchi2_1")
            stbSQLString.Append(" , Sanshutsuchi_1")
            stbSQLString.Append(" , GyoushubetsuHyoujunchi_1")
            stbSQLString.Append(" , Keisanchi3Nml")
            stbSQLString.Append(" , Keisanchi3_5")
            stbSQLString.Append(" , Keisanchi3_4")
            stbSQLString.Append(" , Keisanchi3_3")
            stbSQLString.Append(" , Keisanchi3_2")
            stbSQLString.Append(" , Keisanchi3_1")
            stbSQLString.Append("  FROM td_ZaimuShihyoMei")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務指標計算設定ヘッダー
            stbSQLString.Clear()
            ' td_ZaimuShihyoHed copies GyoushuCd and JuugyouinsuCd as stored, along with
            ' ChuBunruiCd and JugyoinChuBunruiKbn.
            stbSQLString.Append("INSERT INTO td_ZaimuShihyoHed (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , GyoushuCd")
            stbSQLString.Append(" , JuugyouinsuCd")
            stbSQLString.Append(" , ChuBunruiCd")
            stbSQLString.Append(" , JugyoinChuBunruiKbn")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , GyoushuCd")
            stbSQLString.Append(" , JuugyouinsuCd")
            stbSQLString.Append(" , ChuBunruiCd")
            stbSQLString.Append(" , JugyoinChuBunruiKbn")
            stbSQLString.Append("  FROM td_ZaimuShihyoHed")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携金額
            stbSQLString.Clear()
            ' td_RenkeiKingaku rows are copied directly here. p_BatRenkeiKinGaku, which
            ' Make_tdRenkeiKingaku calls, is not used for the new record.
            stbSQLString.Append("INSERT INTO td_RenkeiKingaku (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            ' In this table YouyakuKmkCd comes before RenkeiEditKbnCd. The SELECT list below keeps
            ' the same order, so the values still land in the right columns.
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , BsPlKbnCd")
            stbSQLString.Append(" , RenKeiKinBf5")
            stbSQLString.Append(" , RenKeiKinBf4")
            stbSQLString.Append(" , RenKeiKinBf3")
            stbSQLString.Append(" , RenKeiKinBf2")
            stbSQLString.Append(" , RenKeiKinBf1")
            stbSQLString.Append(" , RenKeiKinKityu")
            stbSQLString.Append(" , RenKeiKinYosan")
            stbSQLString.Append(" , RenKeiKinYosanHireiHaibun")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , BsPlKbnCd")
            stbSQLString.Append(" , RenKeiKinBf5")
            stbSQLString.Append(" , RenKeiKinBf4")
            stbSQLString.Append(" , RenKeiKinBf3")
            stbSQLString.Append(" , RenKeiKinBf2")
            stbSQLString.Append(" , RenKeiKinBf1")
            stbSQLString.Append(" , RenKeiKinKityu")
            stbSQLString.Append(" , RenKeiKinYosan")
            stbSQLString.Append(" , RenKeiKinYosanHireiHaibun")
            stbSQLString.Append("  FROM td_RenkeiKingaku")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携金額_元データ
            stbSQLString.Clear()
            stbSQLString.Append("INSERT INTO td_RenkeiKingakuMoto (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , KiSuu")
            stbSQLString.Append(" , JissekiYosanKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , BsPlKbnCd")
            stbSQLString.Append(" , RenKeiKinGaku")
            stbSQLString.Append(")")
            ' SELECT is appended with no leading space. The ")" appended just before it separates
            ' the two, so the text reads ")SELECT" and still parses.
            stbSQLString.Append("SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , KiSuu")
            stbSQLString.Append(" , JissekiYosanKbnCd")
            stbSQLString.Append(" , YouyakuKmkCd")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , BsPlKbnCd")
            stbSQLString.Append(" , RenKeiKinGaku")
            stbSQLString.Append("  FROM td_RenkeiKingakuMoto")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携金額_検証データ
            stbSQLString.Clear()
            ' td_RenkeiKingakuProof has no RenkeiEditKbnCd column in either list. Its twenty-three
            ' columns are the same ones Save_tdRenkeiKingakuProof writes.
            stbSQLString.Append("INSERT INTO td_RenkeiKingakuProof (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , KiSuu")
            stbSQLString.Append(" , JissekiYosanKbnCd")
            stbSQLString.Append(" , FenraNorKmkCd")
            stbSQLString.Append(" , FenraNorKmkNm")
            stbSQLString.Append(" , SeiZanKbnCd")
            stbSQLString.Append(" , FenraNorBsPlKbn")
            stbSQLString.Append(" , KmkBunsekiCd")
            stbSQLString.Append(" , ProofKiSyuZandaka")
            stbSQLString.Append(" , Proof01NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof02NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof03NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof04NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof05NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof06NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof07NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof08NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof09NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof10NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof11NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof12NaibuGetudoKinGaku")
            stbSQLString.Append(" , ProofKimatuZanDaka")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , KiSuu")
            stbSQLString.Append(" , JissekiYosanKbnCd")
            stbSQLString.Append(" , FenraNorKmkCd")
            stbSQLString.Append(" , FenraNorKmkNm")
            stbSQLString.Append(" , SeiZanKbnCd")
            stbSQLString.Append(" , FenraNorBsPlKbn")
            stbSQLString.Append(" , KmkBunsekiCd")
            stbSQLString.Append(" , ProofKiSyuZandaka")
            stbSQLString.Append(" , Proof01NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof02NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof03NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof04NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof05NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof06NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof07NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof08NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof09NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof10NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof11NaibuGetudoKinGaku")
            stbSQLString.Append(" , Proof12NaibuGetudoKinGaku")
            stbSQLString.Append(" , ProofKimatuZanDaka")
            stbSQLString.Append("  FROM td_RenkeiKingakuProof")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携法人データ
            stbSQLString.Clear()
            ' The copied td_RenkeiHoujin rows keep the GyoushuCd and JuugyouinsuCd stored on the
            ' source. Save_tdRenkeiData, by contrast, always writes "1" into both.
            stbSQLString.Append("INSERT INTO td_RenkeiHoujin (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KessanYmdStart")
            stbSQLString.Append(" , KessanYmdEnd")
            stbSQLString.Append(" , KiSuu")
            stbSQLString.Append(" , SeturituYmd")
            stbSQLString.Append(" , GyoushuCd ")
            stbSQLString.Append(" , JuugyouinsuCd ")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KessanYmdStart")
            stbSQLString.Append(" , KessanYmdEnd")
            stbSQLString.Append(" , KiSuu")
            stbSQLString.Append(" , SeturituYmd")
            stbSQLString.Append(" , GyoushuCd ")
            stbSQLString.Append(" , JuugyouinsuCd ")
            stbSQLString.Append("  FROM td_RenkeiHoujin")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携役員データ
            stbSQLString.Clear()
            ' td_RenkeiYakuin copies Nenrei and BirthYmd as stored. Nothing here derives one from
            ' the other.
            stbSQLString.Append("INSERT INTO td_RenkeiYakuin (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , YakuinNml")
            stbSQLString.Append(" , YakuinKana")
            stbSQLString.Append(" , SeibetuCd")
            stbSQLString.Append(" , BirthYmd")
            stbSQLString.Append(" , Nenrei")
            stbSQLString.Append(" , YakuSyokuNml")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , YakuinRenBan")
            stbSQLString.Append(" , YakuinNml")
            stbSQLString.Append(" , YakuinKana")
            stbSQLString.Append(" , SeibetuCd")
            stbSQLString.Append(" , BirthYmd")
            stbSQLString.Append(" , Nenrei")
            stbSQLString.Append(" , YakuSyokuNml")
            stbSQLString.Append("  FROM td_RenkeiYakuin")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携代表者データ
            stbSQLString.Clear()
            ' td_RenkeiDaihyosya is copied with its name, kana, YakuSyokuNml, BirthYmd, Nenrei and
            ' SeibetuCd columns unchanged.
            stbSQLString.Append("INSERT INTO td_RenkeiDaihyosya (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , DaihyosyaNml")
            stbSQLString.Append(" , DaihyosyaKana")
            stbSQLString.Append(" , YakuSyokuNml")
            stbSQLString.Append(" , BirthYmd")
            stbSQLString.Append(" , Nenrei")
            stbSQLString.Append(" , SeibetuCd")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , DaihyosyaNml")
            stbSQLString.Append(" , DaihyosyaKana")
            stbSQLString.Append(" , YakuSyokuNml")
            stbSQLString.Append(" , BirthYmd")
            stbSQLString.Append(" , Nenrei")
            stbSQLString.Append(" , SeibetuCd")
            stbSQLString.Append("  FROM td_RenkeiDaihyosya")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携顧問先データ
            stbSQLString.Clear()
            ' No RenkeiEditKbnCd filter applies, so rows with code "1" and code "2" are both
            ' copied. Select_tdRenkeiKomonSaki on the new number therefore finds the same code "2"
            ' rows as on the source.
            stbSQLString.Append("INSERT INTO td_RenkeiKomonSaki (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KomonsakiCd")
            stbSQLString.Append(" , KomonsakiNml")
            stbSQLString.Append(" , PostCdNms")
            stbSQLString.Append(" , Addr1Memo")
            stbSQLString.Append(" , Addr2Memo")
            stbSQLString.Append(" , TelNoNmm")
            stbSQLString.Append(" , FaxNoNmm")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KomonsakiCd")
            stbSQLString.Append(" , KomonsakiNml")
            stbSQLString.Append(" , PostCdNms")
            stbSQLString.Append(" , Addr1Memo")
            stbSQLString.Append(" , Addr2Memo")
            stbSQLString.Append(" , TelNoNmm")
            stbSQLString.Append(" , FaxNoNmm")
            stbSQLString.Append("  FROM td_RenkeiKomonSaki")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携前提条件
            stbSQLString.Clear()
            ' CalcKijyunYmd is copied as stored. The new record keeps the source's date, not the
            ' current date that Save_tdRenkeiData writes, so Sql_RenkeiZenteiJoken with the same
            ' code returns matching rows for both numbers.
            stbSQLString.Append("INSERT INTO td_RenkeiZenteiJoken (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , JikkouZeiRitu")
            stbSQLString.Append(" , KinGakuTaniCd")
            stbSQLString.Append(" , CalcKijyunYmd")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , JikkouZeiRitu")
            stbSQLString.Append(" , KinGakuTaniCd")
            stbSQLString.Append(" , CalcKijyunYmd")
            stbSQLString.Append("  FROM td_RenkeiZenteiJoken")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析連携期月
            stbSQLString.Clear()
            ' Like td_RenkeiKingakuProof, td_RenkeiKiMonth has no RenkeiEditKbnCd column. Its
            ' fourteen columns are the same ones Save_tdRenkeiKiMonth writes.
            stbSQLString.Append("INSERT INTO td_RenkeiKiMonth (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenKeiKiNoTouKi")
            stbSQLString.Append(" , RenKeiMonthTouKi")
            stbSQLString.Append(" , RenKeiKiNoBf1")
            stbSQLString.Append(" , RenKeiMonthBf1")
            stbSQLString.Append(" , RenKeiKiNoBf2")
            stbSQLString.Append(" , RenKeiMonthBf2")
            stbSQLString.Append(" , RenKeiKiNoBf3")
            stbSQLString.Append(" , RenKeiMonthBf3")
            stbSQLString.Append(" , RenKeiKiNoBf4")
            stbSQLString.Append(" , RenKeiMonthBf4")
            stbSQLString.Append(" , RenKeiKiNoBf5")
            stbSQLString.Append(" , RenKeiMonthBf5")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , RenKeiKiNoTouKi")
            stbSQLString.Append(" , RenKeiMonthTouKi")
            stbSQLString.Append(" , RenKeiKiNoBf1")
            stbSQLString.Append(" , RenKeiMonthBf1")
            stbSQLString.Append(" , RenKeiKiNoBf2")
            stbSQLString.Append(" , RenKeiMonthBf2")
            stbSQLString.Append(" , RenKeiKiNoBf3")
            stbSQLString.Append(" , RenKeiMonthBf3")
            stbSQLString.Append(" , RenKeiKiNoBf4")
            stbSQLString.Append(" , RenKeiMonthBf4")
            stbSQLString.Append(" , RenKeiKiNoBf5")
            stbSQLString.Append(" , RenKeiMonthBf5")
            stbSQLString.Append("  FROM td_RenkeiKiMonth")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '分析Ｆ連携状態
            stbSQLString.Clear()
            ' td_BunsekiState copies only FunctionID and ReCalcKbnCd under the new key, and it has
            ' no RenkeiEditKbnCd column.
            stbSQLString.Append("INSERT INTO td_BunsekiState (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , FunctionID")
            stbSQLString.Append(" , ReCalcKbnCd")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" , FunctionID")
            stbSQLString.Append(" , ReCalcKbnCd")
            stbSQLString.Append("  FROM td_BunsekiState")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            'UPD分析名称
            stbSQLString.Clear()
            ' This UPDATE needs the td_BunsekiH row for vdecBunsekiRenbanNew to exist already. If
            ' it does not, no row changes and no error is raised.
            stbSQLString.Append(" UPDATE td_BunsekiH SET ")
            ' The name from vstrTeianName is written only to the row for the new number. The
            ' source record keeps its own TeianSyoMei.
            stbSQLString.Append("  TeianSyoMei = ").Append(DBConvert.SetSQLStr(vstrTeianName))
            stbSQLString.Append("  WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("    AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '財務強化試算_要約①-1_全体
            stbSQLString.Clear()
            ' The brackets around the names only quote the identifiers; they do not change which
            ' columns are copied. This list and the SELECT list are matched just like the
            ' unbracketed ones.
            stbSQLString.Append("INSERT INTO td_ZaiKyoukaSenryaku (")
            stbSQLString.Append("  [LicenseNo]")
            stbSQLString.Append(" ,[BunsekiRenban]")
            stbSQLString.Append(" ,[RenkeiEditKbnCd]")
            stbSQLString.Append(" ,[ZeibikiMaeRieki]")
            stbSQLString.Append(" ,[GenkaSyokyaku]")
            stbSQLString.Append(" ,[GinkoHensai]")
            stbSQLString.Append(" ,[Total1]")
            stbSQLString.Append(" ,[ZeibikiGoRieki]")
            stbSQLString.Append(" ,[Total2]")
            stbSQLString.Append(" ,[EigyoCashFlow]")
            stbSQLString.Append(" ,[TosiCashFlow]")
            stbSQLString.Append(" ,[Total3]")
            stbSQLString.Append(" ,[GenkinYokinZoka]")
            stbSQLString.Append(" ,[GenkinYokinZokaBiko]")
            stbSQLString.Append(" ,[Total4]")
            stbSQLString.Append(" ,[Nen]")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" ,[RenkeiEditKbnCd]")
            stbSQLString.Append(" ,[ZeibikiMaeRieki]")
            stbSQLString.Append(" ,[GenkaSyokyaku]")
            stbSQLString.Append(" ,[GinkoHensai]")
            stbSQLString.Append(" ,[Total1]")
            stbSQLString.Append(" ,[ZeibikiGoRieki]")
            stbSQLString.Append(" ,[Total2]")
            stbSQLString.Append(" ,[EigyoCashFlow]")
            stbSQLString.Append(" ,[TosiCashFlow]")
            stbSQLString.Append(" ,[Total3]")
            stbSQLString.Append(" ,[GenkinYokinZoka]")
            stbSQLString.Append(" ,[GenkinYokinZokaBiko]")
            stbSQLString.Append(" ,[Total4]")
            stbSQLString.Append(" ,[Nen]")
            stbSQLString.Append("  FROM td_ZaiKyoukaSenryaku")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            '自社株式概算評価
            stbSQLString.Clear()
            ' td_JisyaKabuGaisanHyouka is the last table copied. A failure here comes after every
            ' other copy and the name update have already run on dbAcs.
            stbSQLString.Append("INSERT INTO td_JisyaKabuGaisanHyouka (")
            stbSQLString.Append("  [LicenseNo]")
            stbSQLString.Append(" ,[BunsekiRenban]")
            stbSQLString.Append(" ,[RenkeiEditKbnCd]")
            stbSQLString.Append(" ,[Sisan]")
            stbSQLString.Append(" ,[Husai]")
            stbSQLString.Append(" ,[Sihon]")
            stbSQLString.Append(" ,[HakkouKabusiki]")
            stbSQLString.Append(" ,[HoyuKabusiki]")
            stbSQLString.Append(" ,[HoyuKabusikiWariai1]")
            stbSQLString.Append(" ,[HoyuKabusikiWariai2]")
            stbSQLString.Append(" ,[TotiBoka]")
            stbSQLString.Append(" ,[TotiJika]")
            stbSQLString.Append(" ,[EtcBoka]")
            stbSQLString.Append(" ,[EtcJika]")
            stbSQLString.Append(" ,[Hukumieki1]")
            stbSQLString.Append(" ,[Hukumieki2]")
            stbSQLString.Append(" ,[Houjinzei1]")
            stbSQLString.Append(" ,[Houjinzei2]")
            stbSQLString.Append(" ,[ResultHoyuKabusikiWariai]")
            stbSQLString.Append(" ,[ResultHukumieki]")
            stbSQLString.Append(" ,[ResultHoujinzeiHukumieki]")
            stbSQLString.Append(" ,[ResultJikaGaisan1]")
            stbSQLString.Append(" ,[ResultJikaGaisan2]")
            stbSQLString.Append(" ,[ResultJika1]")
            stbSQLString.Append(" ,[ResultJika2]")
            stbSQLString.Append(" ,[ResultKabu1]")
            stbSQLString.Append(" ,[ResultKabu2]")
            stbSQLString.Append(" ,[ResultKabuHyouka1]")
            stbSQLString.Append(" ,[ResultKabuHyouka2]")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanNew))
            stbSQLString.Append(" ,[RenkeiEditKbnCd]")
            stbSQLString.Append(" ,[Sisan]")
            stbSQLString.Append(" ,[Husai]")
            stbSQLString.Append(" ,[Sihon]")
            stbSQLString.Append(" ,[HakkouKabusiki]")
            stbSQLString.Append(" ,[HoyuKabusiki]")
            stbSQLString.Append(" ,[HoyuKabusikiWariai1]")
            stbSQLString.Append(" ,[HoyuKabusikiWariai2]")
            stbSQLString.Append(" ,[TotiBoka]")
            stbSQLString.Append(" ,[TotiJika]")
            stbSQLString.Append(" ,[EtcBoka]")
            stbSQLString.Append(" ,[EtcJika]")
            stbSQLString.Append(" ,[Hukumieki1]")
            stbSQLString.Append(" ,[Hukumieki2]")
            stbSQLString.Append(" ,[Houjinzei1]")
            stbSQLString.Append(" ,[Houjinzei2]")
            stbSQLString.Append(" ,[ResultHoyuKabusikiWariai]")
            stbSQLString.Append(" ,[ResultHukumieki]")
            stbSQLString.Append(" ,[ResultHoujinzeiHukumieki]")
            stbSQLString.Append(" ,[ResultJikaGaisan1]")
            stbSQLString.Append(" ,[ResultJikaGaisan2]")
            stbSQLString.Append(" ,[ResultJika1]")
            stbSQLString.Append(" ,[ResultJika2]")
            stbSQLString.Append(" ,[ResultKabu1]")
            stbSQLString.Append(" ,[ResultKabu2]")
            stbSQLString.Append(" ,[ResultKabuHyouka1]")
            stbSQLString.Append(" ,[ResultKabuHyouka2]")
            stbSQLString.Append("  FROM td_JisyaKabuGaisanHyouka")
            stbSQLString.Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenbanOrg))

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            ' True is reached only after all thirty-one INSERT statements and the one UPDATE have
            ' returned without an exception.
            Replication_BunsekiData = True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region "連携データ保存 For Demo Only"
    ''' <summary>
    ''' Save BunsekiRenban Default Value
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vtyptKomonSaki"></param>
    ''' <returns>True,False</returns>
    ''' <remarks>受渡し  項目の指定がNothingの場合ゼロを出力</remarks>
    Public Function Save_tdRenkeiData_Demo(ByVal dbAcs As DBAccess _
                                    , ByVal vstrLicenseNo As String _
                                    , ByVal vdecBunsekiRenban As Decimal _
                                    , ByVal vtyptKomonSaki As ExternalDataLink.ptypKomonSaki) As Boolean
        ' This matches Save_tdRenkeiData except that KaisyaNml goes through SetSQLStrNotNull
        ' instead of SetSQLStr.
        Dim intCnt As Integer

        Dim stbSQLString As New System.Text.StringBuilder

        Try
            '残高試算表
            '税率・金額単位
            stbSQLString.Clear()
            ' The three inserts run in the same order as in Save_tdRenkeiData: first
            ' td_RenkeiZenteiJoken from the master table, then one td_RenkeiKomonSaki row, then
            ' one td_RenkeiHoujin row, all with code "1".
            stbSQLString.Append("INSERT INTO td_RenkeiZenteiJoken (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , JikkouZeiRitu")
            stbSQLString.Append(" , KinGakuTaniCd")
            stbSQLString.Append(" , CalcKijyunYmd")
            stbSQLString.Append(")")
            stbSQLString.Append(" SELECT")
            ' The key and code are written as literals into the SELECT list, so each
            ' tm_ZenteiJoken row yields one row under this license and number.
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            stbSQLString.Append(" , JikkouZeiRitu")
            stbSQLString.Append(" , KinGakuTaniCd")
            ' As in Save_tdRenkeiData, this stores today's date with the time cut to midnight.
            stbSQLString.Append(" , CONVERT(DATETIME, CONVERT(VARCHAR, GETDATE(), 111))")
            stbSQLString.Append("  FROM tm_ZenteiJoken")

            ' No transaction is handled here either. Whether the three inserts stay together
            ' depends on the caller's dbAcs, and a failure in a later insert leaves the earlier
            ' ones for the caller to roll back.
            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)


            '顧問先データ
            stbSQLString.Clear()
            stbSQLString.Append("INSERT INTO td_RenkeiKomonSaki (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KomonsakiCd")
            stbSQLString.Append(" , KomonsakiNml")
            stbSQLString.Append(" , PostCdNms")
            stbSQLString.Append(" , Addr1Memo")
            stbSQLString.Append(" , Addr2Memo")
            stbSQLString.Append(" , TelNoNmm")
            stbSQLString.Append(" , FaxNoNmm")
            stbSQLString.Append(") VALUES (")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            ' The vtyptKomonSaki fields map onto the columns in the same positions as in
            ' Save_tdRenkeiData.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.KaisyaCd))
            ' A change to the other columns, here or in Save_tdRenkeiData, has to be made in both
            ' functions to keep the two inserts alike apart from this helper.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStrNotNull(vtyptKomonSaki.KaisyaNml))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.PostNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.Adrs1))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.Adrs2))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(vtyptKomonSaki.TelNo))
            ' FaxNoNmm again comes from String.Empty rather than from a vtyptKomonSaki field.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr(String.Empty))
            stbSQLString.Append(")")

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)


            '法人データ
            stbSQLString.Clear()
            stbSQLString.Append("INSERT INTO td_RenkeiHoujin (")
            stbSQLString.Append("   LicenseNo")
            stbSQLString.Append(" , BunsekiRenban")
            stbSQLString.Append(" , RenkeiEditKbnCd")
            stbSQLString.Append(" , KessanYmdStart")
            stbSQLString.Append(" , KessanYmdEnd")
            stbSQLString.Append(" , KiSuu")
            stbSQLString.Append(" , SeturituYmd")
            stbSQLString.Append(" , GyoushuCd")
            stbSQLString.Append(" , JuugyouinsuCd")
            stbSQLString.Append(") VALUES (")
            stbSQLString.Append("   ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            ' The two period dates and KiNo are formatted exactly as in Save_tdRenkeiData. The
            ' same fields also feed Make_tdRenkeiKingaku's procedure parameters.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLYmd(vtyptKomonSaki.StartDate))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLYmd(vtyptKomonSaki.EndDate))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLNum(vtyptKomonSaki.KiNo))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLYmd(vtyptKomonSaki.SeturituYmd))
            ' GyoushuCd and JuugyouinsuCd are fixed to "1" here as well, whatever vtyptKomonSaki
            ' holds.
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            stbSQLString.Append(" , ").Append(DBConvert.SetSQLStr("1"))
            stbSQLString.Append(")")

            intCnt = dbAcs.DbUpdate(stbSQLString.ToString)

            ' True is set only after all three DbUpdate calls have returned. Any exception skips
            ' this line and is rethrown unchanged.
            Save_tdRenkeiData_Demo = True

        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

End Module
