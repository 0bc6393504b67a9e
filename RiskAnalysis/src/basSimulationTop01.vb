' Reads linked data for one simulation from four tables: client, representative, corporation and
' precondition settings. Each function filters on the same three key values (license number,
' analysis serial number and edit category code), builds its SELECT text in a StringBuilder, and
' fills a typed DataTable from dstSimulationTop01. Each call opens and disposes its own DBAccess,
' so the functions share no state and can be called in any order. On any exception they show a
' message through Common.ShowExErrorMsg and return Nothing instead of a table.
#Region "Imports"

Imports System.Text

#End Region

Module basSimulationTop01

    ''' <summary>
    ''' 連携対象データを取得する(td_RenkeiKomonSaki)
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vstrRenkeiEditKbnCd"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiKomonSaki(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstSimulationTop01.TDRENKEIKOMONSAKIDataTable

        ' Uses the short SQL timeout setting. The connection object belongs to this call only and
        ' is released in the Finally block.
        Dim objDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New StringBuilder
        Dim tblTDRENKEIKOMONSAKI As New dstSimulationTop01.TDRENKEIKOMONSAKIDataTable

        strSQL.Length = 0
        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenkeiEditKbnCd ")
        strSQL.Append(" ,KomonsakiCd ")
        strSQL.Append(" ,KomonsakiNml ")
        ' isnull turns NULL into an empty string, so these optional columns come back as '' rather
        ' than DBNull. KomonsakiCd and KomonsakiNml are not wrapped, so a NULL in either would
        ' still arrive as DBNull.
        strSQL.Append(" ,isnull(PostCdNms, '') as PostCdNms ")
        strSQL.Append(" ,isnull(Addr1Memo, '') as Addr1Memo ")
        strSQL.Append(" ,isnull(Addr2Memo, '') as Addr2Memo ")
        strSQL.Append(" ,isnull(TelNoNmm, '') as TelNoNmm ")
        strSQL.Append(" ,isnull(FaxNoNmm, '') as FaxNoNmm ")
        strSQL.Append(" FROM td_RenkeiKomonSaki ")
        ' The three key values are appended directly into the SQL text through the DBConvert
        ' helpers: SetSQLStr for the two string keys and SetSQLNum for the decimal serial number.
        strSQL.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            objDB.DbConnect()

            ' DbSelect receives the empty typed table and returns the filled table. The return
            ' value replaces the local variable, so the returned object is whatever DbSelect hands
            ' back.
            tblTDRENKEIKOMONSAKI = objDB.DbSelect(strSQL.ToString, tblTDRENKEIKOMONSAKI)

        Catch ex As Exception

            ' Any failure, whether connecting, a SQL error or a timeout, ends here. Callers must
            ' test for Nothing to tell a failure apart from a table with zero rows.
            Common.ShowExErrorMsg(ex)
            Return Nothing

        Finally

            ' Runs even when the Catch block has already returned, so the connection is released
            ' on both the success path and the failure path.
            objDB.DbDispose()

        End Try

        ' No matching rows gives an empty table, not Nothing.
        Return tblTDRENKEIKOMONSAKI

    End Function

    ''' <summary>
    ''' 連携対象データを取得する(td_RenkeiDaihyosya)
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vstrRenkeiEditKbnCd"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiDaihyosya(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstSimulationTop01.TDRENKEIDAIHYOSYADataTable

        Dim objDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New StringBuilder
        Dim tblTDRENKEIDAIHYOSYA As New dstSimulationTop01.TDRENKEIDAIHYOSYADataTable

        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenkeiEditKbnCd ")
        strSQL.Append(" ,DaihyosyaNml ")
        strSQL.Append(" ,isnull(DaihyosyaKana, '') as DaihyosyaKana ")
        strSQL.Append(" ,isnull(YakuSyokuNml, '') as YakuSyokuNml ")
        ' Style 111 renders the date as yyyy/mm/dd text, and a NULL birth date becomes ''.
        strSQL.Append(" ,isnull(convert(varchar, BirthYmd, 111), '') as BirthYmd ")
        ' Unlike the surrounding columns, Nenrei has no isnull, so a NULL age stays NULL after the
        ' conversion to text.
        strSQL.Append(" ,convert(varchar, Nenrei) AS Nenrei ")
        strSQL.Append(" ,SeibetuCd ")
        strSQL.Append(" FROM td_RenkeiDaihyosya ")
        strSQL.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            objDB.DbConnect()

            ' The same select-and-replace pattern as the other functions, so a failure here also
            ' yields Nothing from the Catch block.
            tblTDRENKEIDAIHYOSYA = objDB.DbSelect(strSQL.ToString, tblTDRENKEIDAIHYOSYA)

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)
            Return Nothing

        Finally

            objDB.DbDispose()

        End Try

        Return tblTDRENKEIDAIHYOSYA

    End Function

    ''' <summary>
    ''' 連携対象データを取得する(td_RenkeiHoujin)
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vstrRenkeiEditKbnCd"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiHoujin(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstSimulationTop01.TDRENKEIHOUJINDataTable

        Dim objDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New StringBuilder
        Dim tblTDRENKEIHOUJIN As New dstSimulationTop01.TDRENKEIHOUJINDataTable

        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenkeiEditKbnCd ")
        ' Both period dates become yyyy/mm/dd strings, and empty strings when NULL, so the typed
        ' table receives text rather than date values.
        strSQL.Append(" ,isnull(convert(varchar, KessanYmdStart, 111), '') as KessanYmdStart ")
        strSQL.Append(" ,isnull(convert(varchar, KessanYmdEnd, 111), '') as KessanYmdEnd ")
        ' KiSuu is converted to text without a date style, and a NULL becomes ''.
        strSQL.Append(" ,isnull(convert(varchar, KiSuu), '') as KiSuu ")
        strSQL.Append(" ,isnull(convert(varchar, SeturituYmd, 111), '') as SeturituYmd ")
        strSQL.Append(" ,GyoushuCd ")
        strSQL.Append(" ,JuugyouinsuCd ")
        strSQL.Append(" FROM td_RenkeiHoujin ")
        strSQL.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            objDB.DbConnect()

            tblTDRENKEIHOUJIN = objDB.DbSelect(strSQL.ToString, tblTDRENKEIHOUJIN)

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)
            Return Nothing

        Finally

            objDB.DbDispose()

        End Try

        Return tblTDRENKEIHOUJIN

    End Function

    ''' <summary>
    ''' 連携対象データを取得する(td_RenkeiZenteiJoken)
    ''' </summary>
    ''' <param name="vstrLicenseNo"></param>
    ''' <param name="vdecBunsekiRenban"></param>
    ''' <param name="vstrRenkeiEditKbnCd"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Select_tdRenkeiZenteiJoken(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbnCd As String) As dstSimulationTop01.TDRENKEIZENTEIJOKENDataTable

        Dim objDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New StringBuilder
        Dim tblTDRENKEIZENTEIJOKEN As New dstSimulationTop01.TDRENKEIZENTEIJOKENDataTable

        strSQL.Append(" SELECT ")
        strSQL.Append("  LicenseNo ")
        strSQL.Append(" ,BunsekiRenban ")
        strSQL.Append(" ,RenkeiEditKbnCd ")
        ' CONVERT to VARCHAR with no length defaults to 30 characters, and the rate is returned as
        ' text. There is no isnull here, so a NULL rate stays NULL.
        strSQL.Append(" ,CONVERT(VARCHAR, JikkouZeiRitu) as JikkouZeiRitu ")
        strSQL.Append(" ,KinGakuTaniCd ")
        ' The calculation base date is formatted as yyyy/mm/dd but is not wrapped in isnull,
        ' unlike the date columns in the other queries.
        strSQL.Append(" ,CONVERT(VARCHAR, CalcKijyunYmd, 111) as CalcKijyunYmd ")
        strSQL.Append(" FROM td_RenkeiZenteiJoken ")
        strSQL.Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
        strSQL.Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
        strSQL.Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        Try
            objDB.DbConnect()

            ' The filled precondition table replaces the local variable. The Finally block below
            ' disposes the connection whether or not this call throws.
            tblTDRENKEIZENTEIJOKEN = objDB.DbSelect(strSQL.ToString, tblTDRENKEIZENTEIJOKEN)

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)
            Return Nothing

        Finally

            objDB.DbDispose()

        End Try

        ' Returns the filled table, which may hold zero rows when no record matches the three key
        ' values.
        Return tblTDRENKEIZENTEIJOKEN

    End Function


End Module
