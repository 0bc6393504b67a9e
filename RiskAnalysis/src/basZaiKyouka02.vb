''' <summary>
''' Reads lookup lists and stored calculation results from the database, and writes edited results
''' back for one LicenseNo and BunsekiRenban. Every public method creates its own DBAccess, builds
''' SQL text in a StringBuilder from values formatted by DBConvert, runs it, and disposes the
''' connection in a Finally block. The Select_ readers hand back a typed table through a ByRef
''' argument and return True, passing any exception to the caller. GetKinGakuTani instead shows the
''' error itself and returns an empty string. Save_Data clears and refills seven calculation tables
''' in one transaction. It uses the private UpdSql_ builders, whose column lists match the
''' Select_tdZaiKyoukaCalc readers.
''' </summary>
Module basZaiKyouka02

    ''' <summary>
    ''' 金額単位名称取得
    ''' </summary>
    ''' <param name="vstrTani">金額単位</param>
    ''' <returns>金額単位名</returns>
    Public Function GetKinGakuTani(ByVal vstrTani As String) As String

        ' Returns the ObjNml of the tm_KinGakuTaniKbn row whose ObjCd equals vstrTani. Both a
        ' missing row and a failed query end with String.Empty, so a caller cannot tell them apart
        ' from the result alone. This DBAccess belongs to this call only and is released in the
        ' Finally below.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        ' Empty holder handed to DbSelect; the table DbSelect returns is assigned back to dt, and
        ' only that returned table is read afterwards.
        Dim dt As New DataTable

        ' データ抽出結果
        Dim strTani As String

        ' 変数初期化
        strTani = String.Empty

        '-------------------------------------------------------
        ' 金額単位マスタから名称取得
        '-------------------------------------------------------
        strSQL.Append(" SELECT ")

        ' 名称
        strSQL.Append("  ObjNml ")

        strSQL.Append(" FROM tm_KinGakuTaniKbn ")

        strSQL.Append(" WHERE ")
        ' The code enters the SQL text as whatever DBConvert.SetSQLStr returns, placed straight
        ' after the equals sign. This statement is built before the Try, so an exception raised
        ' while building it is not caught by the handler below.
        strSQL.Append("  ObjCd = ").Append(DBConvert.SetSQLStr(vstrTani))

        ' DbConnect sits inside the Try, so a failed connection is also reported through
        ' ShowExErrorMsg and still reaches DbDispose.
        Try
            db.DbConnect()

            ' SELECT文の発行
            dt = db.DbSelect(strSQL.ToString(), dt)

            ' データが無い場合、空を返却
            If dt.Rows.Count > 0 Then
                ' Only column 0 of the first row is used; that column is ObjNml because the SELECT
                ' lists nothing else. If two rows share the same ObjCd, the first one DbSelect
                ' returns wins. A NULL name arrives as DBNull, whose ToString gives an empty
                ' string, so it looks the same as no row at all.
                strTani = dt.Rows(0).Item(0).ToString
            End If

        Catch ex As Exception
            ' The exception is shown and not rethrown. strTani is set only as the last step inside
            ' the Try, so after any caught exception it still holds String.Empty, and the method
            ' returns that normally.
            Call Common.ShowExErrorMsg(ex)
        Finally
            ' Runs after success, after a caught error and after a failed DbConnect, so every path
            ' that enters the Try disposes the connection object.
            db.DbDispose()
        End Try

        Return strTani

    End Function

    ''' <summary>
    ''' 使用年数取得
    ''' </summary>
    ''' <param name="rdtData">使用年数リスト</param>
    Public Function Select_tmSiyouNensu(ByRef rdtData As dstZaiKyouka02.TMSIYOUNENSUDataTable) As Boolean

        ' Fills rdtData with every tm_SiyouNensu row (ObjCd, ObjNml) in ObjCd order. The method
        ' returns True whenever it finishes and has no path that returns False; a failure leaves
        ' through the rethrow below. rdtData is assigned only after DbSelect succeeds, so a failed
        ' call leaves the caller's variable pointing at what it held before.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        ' Table passed to DbSelect to be filled; the table DbSelect returns is assigned back to
        ' dtList and is what the caller finally receives.
        Dim dtList As New dstZaiKyouka02.TMSIYOUNENSUDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT SN.ObjCd ")

            strSQL.Append("      , SN.ObjNml ")

            strSQL.Append("   FROM tm_SiyouNensu SN")

            ' No WHERE clause, so the whole master table comes back on every call. Whether ObjCd
            ' sorts as text or as a number depends on the column's type in the database.
            strSQL.Append("  ORDER BY SN.ObjCd")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            ' Because the parameter is ByRef, this replaces the caller's reference with the new
            ' table. The table object the caller passed in is not filled, and any other reference
            ' the caller keeps to it still sees the old contents.
            rdtData = dtList
            Return True

        Catch ex As Exception
            ' Sends the exception back to the caller; DbDispose in the Finally runs before the
            ' caller sees it.
            Throw ex
        Finally
            ' Also runs after Return True above, so the connection is disposed on the success path
            ' as well.
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 使用地取得
    ''' </summary>
    ''' <param name="rdtData">使用地リスト</param>
    Public Function Select_tmSiyouti(ByRef rdtData As dstZaiKyouka02.TMSIYOUTIDataTable) As Boolean

        ' Same pattern as Select_tmSiyouNensu, applied to tm_Siyouti. It returns all rows with
        ' ObjCd and ObjNml in ObjCd order. The result is True on success; any failure arrives as
        ' an exception.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TMSIYOUTIDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT ST.ObjCd ")

            strSQL.Append("      , ST.ObjNml ")

            ' Whole table, no filter; the caller receives every row each time.
            strSQL.Append("   FROM tm_Siyouti ST")

            strSQL.Append("  ORDER BY ST.ObjCd")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            ' rdtData receives exactly the table DbSelect produced; nothing is merged with rows
            ' the caller's table already held.
            rdtData = dtList
            Return True

        Catch ex As Exception
            ' Rethrown after the Finally disposes the connection; the caller's rdtData is
            ' untouched because the assignment above was never reached.
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 返戻解約変換表タイプカラム取得
    ''' </summary>
    ''' <param name="rdtData">返戻解約変換表タイプリスト</param>
    Public Function Select_tmHenreiType(ByRef rdtData As dstZaiKyouka02.TMHENREITYPEDataTable) As Boolean

        ' Reads every tm_HenreiType row as ObjCd and ObjNml, ordered by ObjCd. It follows the same
        ' contract as the other master readers: True on success, an exception otherwise.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TMHENREITYPEDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT HT.ObjCd ")

            strSQL.Append("      , HT.ObjNml ")

            ' No WHERE clause, so all rows are returned.
            strSQL.Append("   FROM tm_HenreiType HT")

            strSQL.Append("  ORDER BY HT.ObjCd")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            ' Replaces the caller's table reference rather than filling the table the caller
            ' supplied.
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 返戻率取得
    ''' </summary>
    ''' <param name="rdtData">返戻率リスト</param>
    Public Function Select_tmHenreiRitu(ByRef rdtData As dstZaiKyouka02.TMHENREIRITUDataTable) As Boolean

        ' Reads every tm_HenreiRitu row with HenreiRituCd, SonkinRitu and Ritu1 to Ritu10, ordered
        ' by HenreiRituCd. These are the same column names that td_ZaiKyoukaCalcHenreiRitu stores
        ' after its LicenseNo, BunsekiRenban and RenkeiEditKbnCd columns.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TMHENREIRITUDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT HR.HenreiRituCd")

            strSQL.Append("      , HR.SonkinRitu")
            strSQL.Append("      , HR.Ritu1")
            strSQL.Append("      , HR.Ritu2")
            strSQL.Append("      , HR.Ritu3")
            strSQL.Append("      , HR.Ritu4")
            strSQL.Append("      , HR.Ritu5")
            strSQL.Append("      , HR.Ritu6")
            strSQL.Append("      , HR.Ritu7")
            strSQL.Append("      , HR.Ritu8")
            strSQL.Append("      , HR.Ritu9")
            ' The ten rate columns are spelled out one by one. A further rate column would have to
            ' be added here and in the typed table. Select_tdZaiKyoukaCalcHenreiRitu and
            ' UpdSql_CALCHENREIRITU list the same ten separately and would need it too.
            strSQL.Append("      , HR.Ritu10")
            strSQL.Append("   FROM tm_HenreiRitu HR")

            ' One HenreiRituCd per master row is assumed only by the ordering; the code does not
            ' check for duplicates.
            strSQL.Append("  ORDER BY HR.HenreiRituCd")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 要約項目マスタ取得
    ''' </summary>
    ''' <param name="rdtData">要約項目マスタリスト</param>
    Public Function Select_tmYouyakuKmk(ByRef rdtData As dstZaiKyouka02.TMYOUYAKUKMKDataTable) As Boolean

        ' Reads tm_YouyakuKmk rows filtered on BsPlKbnCd and returns HoujinSelKbnCd, YouyakuKmkCd
        ' and ObjNml. They are sorted by HoujinSelKbnCd then YouyakuKmkCd, so rows for one
        ' HoujinSelKbnCd arrive together, in YouyakuKmkCd order.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TMYOUYAKUKMKDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT YK.HoujinSelKbnCd")
            strSQL.Append("      , YK.YouyakuKmkCd")
            strSQL.Append("      , YK.ObjNml")
            strSQL.Append("   FROM tm_YouyakuKmk YK")
            ' The filter value is a fixed literal formatted with SetSQLStr, so it is compared as
            ' text, not as a number. Selecting a different BsPlKbnCd means changing this literal,
            ' since no argument feeds it.
            strSQL.Append("  WHERE YK.BsPlKbnCd = ").Append(DBConvert.SetSQLStr("2"))    ' ＢＳ
            ' Two-level ordering: first by HoujinSelKbnCd, then within each by YouyakuKmkCd.
            strSQL.Append("  ORDER BY YK.HoujinSelKbnCd")
            strSQL.Append("         , YK.YouyakuKmkCd")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算用在庫ユニーク項目マスタ取得
    ''' </summary>
    ''' <param name="rdtData">在庫証価用計算用在庫ユニーク項目マスタリスト</param>
    Public Function Select_tmZaiKyoukaCalcUniqueKmk(ByRef rdtData As dstZaiKyouka02.TMZAIKYOUKACALCUNIQUEKMKDataTable) As Boolean

        ' Reads every tm_ZaiKyoukaCalcUniqueKmk row as ObjCd and ObjNml in ObjCd order. It has no
        ' filter and uses the same ByRef-and-True contract as the other master readers.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TMZAIKYOUKACALCUNIQUEKMKDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT ZK.ObjCd ")

            strSQL.Append("      , ZK.ObjNml ")

            strSQL.Append("   FROM tm_ZaiKyoukaCalcUniqueKmk ZK")

            strSQL.Append("  ORDER BY ZK.ObjCd")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            ' The caller's reference is replaced with the freshly filled table.
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 解析情報取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="rdtData">解析情報リスト</param>
    Public Function Select_BunsekiInfo(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByRef rdtData As dstZaiKyouka02.TDBUNSEKIHDataTable) As Boolean

        ' Returns only HoujinPlSelKbnCd from td_BunsekiH for one LicenseNo and BunsekiRenban. The
        ' table comes back empty when no row matches, so a caller must check Rows.Count before
        ' indexing row 0, which would otherwise throw.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDBUNSEKIHDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT BH.HoujinPlSelKbnCd ")
            strSQL.Append("   FROM td_BunsekiH BH")
            ' LicenseNo is a string key and is formatted with SetSQLStr.
            strSQL.Append("  WHERE BH.LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            ' BunsekiRenban is a Decimal and goes through SetSQLNum, so it is compared as a
            ' number; a serial of 3 is matched numerically, not as the text "3".
            strSQL.Append("    AND BH.BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            ' True means the query ran, not that a row was found.
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 法人一般事項（ユーザー調整後）変換情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="rdtData">法人一般事項（ユーザー調整後）変換情報</param>
    Public Function Select_tdRenkeiHoujin(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbn As String, ByRef rdtData As dstZaiKyouka02.TDRENKEIHOUJINDataTable) As Boolean

        ' Reads KiSuu from td_RenkeiHoujin for one LicenseNo, BunsekiRenban and RenkeiEditKbnCd.
        ' Here Return True sits after the Try block instead of inside it. The outcome is the same
        ' as in the other readers: True when the query succeeds, the exception when it fails.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDRENKEIHOUJINDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT RH.KiSuu ")
            strSQL.Append("   FROM td_RenkeiHoujin RH")
            strSQL.Append("  WHERE RH.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND RH.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            ' The third key narrows the rows to one RenkeiEditKbnCd, so the same LicenseNo and
            ' BunsekiRenban can give different results for different edit codes.
            strSQL.Append("    AND RH.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

        ' Reached only when no exception occurred, because the Catch rethrows.
        Return True

    End Function

    ''' <summary>
    ''' 前提条件（ユーザー調整後）変換情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="rdtData">前提条件（ユーザー調整後）変換情報</param>
    Public Function Select_tdRenkeiZenteiJoken(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrRenkeiEditKbn As String, ByRef rdtData As dstZaiKyouka02.TDRENKEIZENTEIJOKENDataTable) As Boolean

        ' Reads JikkouZeiRitu from td_RenkeiZenteiJoken for the same three-part key as
        ' Select_tdRenkeiHoujin. It returns True on success, and an empty table when nothing
        ' matches.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDRENKEIZENTEIJOKENDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT RJ.JikkouZeiRitu ")
            strSQL.Append("   FROM td_RenkeiZenteiJoken RJ")
            strSQL.Append("  WHERE RJ.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND RJ.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            ' RenkeiEditKbnCd is formatted as text like the other code keys.
            strSQL.Append("    AND RJ.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算ヘッダー情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="rdtData">在庫証価用計算ヘッダー情報</param>
    Public Function Select_tdZaiKyoukaCalcHed(ByVal vstrLicenseNo As String, _
                                              ByVal vdecBunsekiRenban As Decimal, _
                                              ByVal vstrRenkeiEditKbn As String, _
                                              ByRef rdtData As dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable) As Boolean

        ' Reads all 18 columns of td_ZaiKyoukaCalcHed for one LicenseNo, BunsekiRenban and
        ' RenkeiEditKbnCd. The list matches UpdSql_CALCHED column for column, so a row read here
        ' can be passed back through Save_Data unchanged.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT CH.LicenseNo ")
            strSQL.Append("      , CH.BunsekiRenban ")
            strSQL.Append("      , CH.RenkeiEditKbnCd ")
            strSQL.Append("      , CH.ShiyouNensuCd ")
            strSQL.Append("      , CH.ShiyouchiCd ")
            strSQL.Append("      , CH.NenHokenryou ")
            strSQL.Append("      , CH.KaiyakuNen ")
            strSQL.Append("      , CH.HenreiRituCd ")
            strSQL.Append("      , CH.HokenRuikei ")
            strSQL.Append("      , CH.HenreiGaku ")
            strSQL.Append("      , CH.SetuzeiGaku ")
            strSQL.Append("      , CH.FutanHokenGaku ")
            strSQL.Append("      , CH.FutanHokenRitu ")
            strSQL.Append("      , CH.HokenRuikeiKai ")
            strSQL.Append("      , CH.HenreiGakuKai ")
            strSQL.Append("      , CH.SetuzeiGakuKai ")
            strSQL.Append("      , CH.FutanHokenGakuKai ")
            strSQL.Append("      , CH.FutanHokenRituKai ")
            strSQL.Append("   FROM td_ZaiKyoukaCalcHed CH")
            ' These three conditions form the lookup key shared by every td_ZaiKyoukaCalc reader
            ' in this module.
            strSQL.Append("  WHERE CH.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND CH.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("    AND CH.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))
            ' The WHERE already fixes RenkeiEditKbnCd to one value, so every returned row shares
            ' it and this ORDER BY does not set their order relative to each other.
            strSQL.Append("  ORDER BY CH.RenkeiEditKbnCd ")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            ' An empty result is still True; Save_Data later indexes row 0 of its header tables,
            ' so callers must supply at least one header row there.
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算利益情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="vstrHoujinPlSelKbnCd">法人ＰＬ選択区分コード</param>
    ''' <param name="rdtData">在庫証価用計算利益情報</param>
    Public Function Select_tdZaiKyoukaCalcRieki(ByVal vstrLicenseNo As String, _
                                                ByVal vdecBunsekiRenban As Decimal, _
                                                ByVal vstrRenkeiEditKbn As String, _
                                                ByVal vstrHoujinPlSelKbnCd As String, _
                                                ByRef rdtData As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable) As Boolean

        ' Reads the 17 columns of td_ZaiKyoukaCalcRieki for one LicenseNo, BunsekiRenban and
        ' RenkeiEditKbnCd. These are the same columns, in the same order, that UpdSql_CALCRIEKI
        ' inserts.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT CR.LicenseNo ")
            strSQL.Append("      , CR.BunsekiRenban ")
            strSQL.Append("      , CR.RenkeiEditKbnCd ")
            ' RowNo is returned but plays no part in the ordering below; a caller that needs rows
            ' by RowNo has to sort them itself.
            strSQL.Append("      , CR.RowNo ")
            strSQL.Append("      , CR.KmkRefKbnCd ")
            strSQL.Append("      , CR.YouyakuKmkCd ")
            strSQL.Append("      , CR.ZaiUniqueKmkCd ")
            strSQL.Append("      , CR.KinGaku1 ")
            strSQL.Append("      , CR.KinGaku2 ")
            strSQL.Append("      , CR.KinGaku3 ")
            strSQL.Append("      , CR.KinGaku4 ")
            strSQL.Append("      , CR.KinGaku5 ")
            strSQL.Append("      , CR.KinGaku6 ")
            strSQL.Append("      , CR.KinGaku7 ")
            strSQL.Append("      , CR.KinGaku8 ")
            strSQL.Append("      , CR.KinGaku9 ")
            strSQL.Append("      , CR.KinGaku10 ")
            strSQL.Append("   FROM td_ZaiKyoukaCalcRieki CR")

            strSQL.Append("  WHERE CR.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND CR.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("    AND CR.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

            ' With RenkeiEditKbnCd fixed by the WHERE, this sort key is the same for every row and
            ' leaves row order to the database.
            strSQL.Append("  ORDER BY CR.RenkeiEditKbnCd ")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算返戻率情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="rdtData">在庫証価用計算返戻率情報</param>
    Public Function Select_tdZaiKyoukaCalcHenreiRitu(ByVal vstrLicenseNo As String, _
                                                     ByVal vdecBunsekiRenban As Decimal, _
                                                     ByVal vstrRenkeiEditKbn As String, _
                                                     ByRef rdtData As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable) As Boolean

        ' Reads td_ZaiKyoukaCalcHenreiRitu for the three-part key. The 15 columns are the key
        ' fields, HenreiRituCd, SonkinRitu and Ritu1 to Ritu10, the same list
        ' UpdSql_CALCHENREIRITU writes back.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT CH.LicenseNo ")
            strSQL.Append("      , CH.BunsekiRenban ")
            strSQL.Append("      , CH.RenkeiEditKbnCd ")
            strSQL.Append("      , CH.HenreiRituCd ")
            strSQL.Append("      , CH.SonkinRitu ")
            strSQL.Append("      , CH.Ritu1 ")
            strSQL.Append("      , CH.Ritu2 ")
            strSQL.Append("      , CH.Ritu3 ")
            strSQL.Append("      , CH.Ritu4 ")
            strSQL.Append("      , CH.Ritu5 ")
            strSQL.Append("      , CH.Ritu6 ")
            strSQL.Append("      , CH.Ritu7 ")
            strSQL.Append("      , CH.Ritu8 ")
            strSQL.Append("      , CH.Ritu9 ")
            strSQL.Append("      , CH.Ritu10 ")
            strSQL.Append("   FROM td_ZaiKyoukaCalcHenreiRitu CH")

            strSQL.Append("  WHERE CH.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND CH.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("    AND CH.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

            ' Sorting on the fixed RenkeiEditKbnCd does not order rows among themselves.
            strSQL.Append("  ORDER BY CH.RenkeiEditKbnCd ")
            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算シミュレーション情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="vstrHoujinPlSelKbnCd">法人ＰＬ選択区分コード</param>
    ''' <param name="rdtData">在庫証価用計算シミュレーション情報</param>
    Public Function Select_tdZaiKyoukaCalcSimulation(ByVal vstrLicenseNo As String, _
                                                     ByVal vdecBunsekiRenban As Decimal, _
                                                     ByVal vstrRenkeiEditKbn As String, _
                                                     ByVal vstrHoujinPlSelKbnCd As String, _
                                                     ByRef rdtData As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable) As Boolean

        ' Reads the 17 columns of td_ZaiKyoukaCalcSimulation for one LicenseNo, BunsekiRenban and
        ' RenkeiEditKbnCd. The layout matches the td_ZaiKyoukaCalcRieki reader and
        ' UpdSql_CALCSIMULATION.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT CS.LicenseNo ")
            strSQL.Append("      , CS.BunsekiRenban ")
            strSQL.Append("      , CS.RenkeiEditKbnCd ")
            strSQL.Append("      , CS.RowNo ")
            strSQL.Append("      , CS.KmkRefKbnCd ")
            strSQL.Append("      , CS.YouyakuKmkCd ")
            strSQL.Append("      , CS.ZaiUniqueKmkCd ")
            strSQL.Append("      , CS.KinGaku1 ")
            strSQL.Append("      , CS.KinGaku2 ")
            strSQL.Append("      , CS.KinGaku3 ")
            strSQL.Append("      , CS.KinGaku4 ")
            strSQL.Append("      , CS.KinGaku5 ")
            strSQL.Append("      , CS.KinGaku6 ")
            strSQL.Append("      , CS.KinGaku7 ")
            strSQL.Append("      , CS.KinGaku8 ")
            strSQL.Append("      , CS.KinGaku9 ")
            strSQL.Append("      , CS.KinGaku10 ")
            strSQL.Append("   FROM td_ZaiKyoukaCalcSimulation CS")

            strSQL.Append("  WHERE CS.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND CS.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("    AND CS.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

            ' Rows share the fixed RenkeiEditKbnCd, so RowNo order is not guaranteed by this
            ' clause.
            strSQL.Append("  ORDER BY CS.RenkeiEditKbnCd ")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算返戻額情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="rdtData">在庫証価用計算返戻額情報</param>
    Public Function Select_tdZaiKyoukaCalcHenreiGaku(ByVal vstrLicenseNo As String, _
                                                     ByVal vdecBunsekiRenban As Decimal, _
                                                     ByVal vstrRenkeiEditKbn As String, _
                                                     ByRef rdtData As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable) As Boolean

        ' Reads td_ZaiKyoukaCalcHenreiGaku for the three-part key. Unlike the Rieki, Simulation
        ' and Kaiyaku readers, its 15 columns carry no KmkRefKbnCd or YouyakuKmkCd, matching
        ' UpdSql_CALCHENREIGAKU.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT CH.LicenseNo ")
            strSQL.Append("      , CH.BunsekiRenban ")
            strSQL.Append("      , CH.RenkeiEditKbnCd ")
            ' RowNo and ZaiUniqueKmkCd are the only per-row identifiers in this table besides the
            ' three key columns.
            strSQL.Append("      , CH.RowNo ")
            strSQL.Append("      , CH.ZaiUniqueKmkCd ")
            strSQL.Append("      , CH.KinGaku1 ")
            strSQL.Append("      , CH.KinGaku2 ")
            strSQL.Append("      , CH.KinGaku3 ")
            strSQL.Append("      , CH.KinGaku4 ")
            strSQL.Append("      , CH.KinGaku5 ")
            strSQL.Append("      , CH.KinGaku6 ")
            strSQL.Append("      , CH.KinGaku7 ")
            strSQL.Append("      , CH.KinGaku8 ")
            strSQL.Append("      , CH.KinGaku9 ")
            strSQL.Append("      , CH.KinGaku10 ")
            strSQL.Append("   FROM td_ZaiKyoukaCalcHenreiGaku CH")

            strSQL.Append("  WHERE CH.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND CH.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("    AND CH.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

            strSQL.Append("  ORDER BY CH.RenkeiEditKbnCd ")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算差額情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="rdtData">在庫証価用計算差額情報</param>
    Public Function Select_tdZaiKyoukaCalcSagaku(ByVal vstrLicenseNo As String, _
                                                 ByVal vdecBunsekiRenban As Decimal, _
                                                 ByVal vstrRenkeiEditKbn As String, _
                                                 ByRef rdtData As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable) As Boolean

        ' Reads td_ZaiKyoukaCalcSagaku for the three-part key. It uses the same 15-column layout
        ' as the td_ZaiKyoukaCalcHenreiGaku reader, matching UpdSql_CALCSAGAKU.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT CS.LicenseNo ")
            strSQL.Append("      , CS.BunsekiRenban ")
            strSQL.Append("      , CS.RenkeiEditKbnCd ")
            strSQL.Append("      , CS.RowNo ")
            strSQL.Append("      , CS.ZaiUniqueKmkCd ")
            strSQL.Append("      , CS.KinGaku1 ")
            strSQL.Append("      , CS.KinGaku2 ")
            strSQL.Append("      , CS.KinGaku3 ")
            strSQL.Append("      , CS.KinGaku4 ")
            strSQL.Append("      , CS.KinGaku5 ")
            strSQL.Append("      , CS.KinGaku6 ")
            strSQL.Append("      , CS.KinGaku7 ")
            strSQL.Append("      , CS.KinGaku8 ")
            strSQL.Append("      , CS.KinGaku9 ")
            strSQL.Append("      , CS.KinGaku10 ")
            strSQL.Append("   FROM td_ZaiKyoukaCalcSagaku CS")

            strSQL.Append("  WHERE CS.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND CS.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("    AND CS.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

            ' Every row has the same RenkeiEditKbnCd here, so the sort does not decide their
            ' order.
            strSQL.Append("  ORDER BY CS.RenkeiEditKbnCd ")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算中途解約情報を取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分コード</param>
    ''' <param name="vstrHoujinPlSelKbnCd">法人ＰＬ選択区分コード</param>
    ''' <param name="rdtData">在庫証価用計算中途解約情報</param>
    Public Function Select_tdZaiKyoukaCalcKaiyaku(ByVal vstrLicenseNo As String, _
                                                  ByVal vdecBunsekiRenban As Decimal, _
                                                  ByVal vstrRenkeiEditKbn As String, _
                                                  ByVal vstrHoujinPlSelKbnCd As String, _
                                                  ByRef rdtData As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable) As Boolean

        ' Reads the 17 columns of td_ZaiKyoukaCalcKaiyaku for one LicenseNo, BunsekiRenban and
        ' RenkeiEditKbnCd. The layout is the same as the Rieki and Simulation readers and matches
        ' UpdSql_CALCKAIYAKU.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        ' 処理名称取得SQL生成・実行結果格納用
        Dim strSQL As New System.Text.StringBuilder
        Dim dtList As New dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable

        Try
            db.DbConnect()

            strSQL.Clear()
            strSQL.Append(" SELECT CK.LicenseNo ")
            strSQL.Append("      , CK.BunsekiRenban ")
            strSQL.Append("      , CK.RenkeiEditKbnCd ")
            strSQL.Append("      , CK.RowNo ")
            strSQL.Append("      , CK.KmkRefKbnCd ")
            strSQL.Append("      , CK.YouyakuKmkCd ")
            strSQL.Append("      , CK.ZaiUniqueKmkCd ")
            strSQL.Append("      , CK.KinGaku1 ")
            strSQL.Append("      , CK.KinGaku2 ")
            strSQL.Append("      , CK.KinGaku3 ")
            strSQL.Append("      , CK.KinGaku4 ")
            strSQL.Append("      , CK.KinGaku5 ")
            strSQL.Append("      , CK.KinGaku6 ")
            strSQL.Append("      , CK.KinGaku7 ")
            strSQL.Append("      , CK.KinGaku8 ")
            strSQL.Append("      , CK.KinGaku9 ")
            strSQL.Append("      , CK.KinGaku10 ")
            strSQL.Append("   FROM td_ZaiKyoukaCalcKaiyaku CK")

            strSQL.Append("  WHERE CK.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("    AND CK.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("    AND CK.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbn))

            ' As in the other calculation readers, ordering on the fixed RenkeiEditKbnCd leaves
            ' RowNo order to the database.
            strSQL.Append("  ORDER BY CK.RenkeiEditKbnCd ")

            dtList = db.DbSelect(strSQL.ToString, dtList)
            rdtData = dtList
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            db.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 在庫証価用計算情報を登録
    ''' </summary>
    ''' <param name="vstrFunctionID">機能ID</param>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vdtCALCHEDRenkei">在庫証価用計算ヘッダー連携データテーブル</param>
    ''' <param name="vdtCALCHEDShusei">在庫証価用計算ヘッダー修正後データテーブル</param>
    ''' <param name="vdtCALCRIEKIRenkei">在庫証価用計算利益連携データテーブル</param>
    ''' <param name="vdtCALCRIEKIShusei">在庫証価用計算利益修正後データテーブル</param>
    ''' <param name="vdtCALCHENREIRITURenkei">在庫証価用計算返戻率連携データテーブル</param>
    ''' <param name="vdtCALCHENREIRITUShusei">在庫証価用計算返戻率修正後データテーブル</param>
    ''' <param name="vdtCALCSIMULATIONRenkei">在庫証価用計算シミュレーション連携データテーブル</param>
    ''' <param name="vdtCALCSIMULATIONShusei">在庫証価用計算シミュレーション修正後データテーブル</param>
    ''' <param name="vdtCALCHENREIGAKURenkei">在庫証価用計算返戻額連携データテーブル</param>
    ''' <param name="vdtCALCHENREIGAKUShusei">在庫証価用計算返戻額修正後データテーブル</param>
    ''' <param name="vdtCALCSAGAKURenkei">在庫証価用計算差額連携データテーブル</param>
    ''' <param name="vdtCALCSAGAKUShusei">在庫証価用計算差額修正後データテーブル</param>
    ''' <param name="vdtCALCKAIYAKURenkei">在庫証価用計算中途解約連携データテーブル</param>
    ''' <param name="vdtCALCKAIYAKUShusei">在庫証価用計算中途解約修正後データテーブル</param>
    Public Function Save_Data(ByVal vstrFunctionID As String, _
                              ByVal vstrLicenseNo As String, _
                              ByVal vdecBunsekiRenban As Decimal, _
                              ByVal vdtCALCHEDRenkei As dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable, _
                              ByVal vdtCALCHEDShusei As dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable, _
                              ByVal vdtCALCRIEKIRenkei As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable, _
                              ByVal vdtCALCRIEKIShusei As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable, _
                              ByVal vdtCALCHENREIRITURenkei As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable, _
                              ByVal vdtCALCHENREIRITUShusei As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable, _
                              ByVal vdtCALCSIMULATIONRenkei As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable, _
                              ByVal vdtCALCSIMULATIONShusei As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable, _
                              ByVal vdtCALCHENREIGAKURenkei As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable, _
                              ByVal vdtCALCHENREIGAKUShusei As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable, _
                              ByVal vdtCALCSAGAKURenkei As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable, _
                              ByVal vdtCALCSAGAKUShusei As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable, _
                              ByVal vdtCALCKAIYAKURenkei As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable, _
                              ByVal vdtCALCKAIYAKUShusei As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable) As Boolean

        ' Replaces stored calculation data for one LicenseNo and BunsekiRenban. For each of six
        ' detail tables it deletes every row for that pair, whatever its RenkeiEditKbnCd, then
        ' inserts the Renkei table's rows followed by the Shusei table's rows. td_ZaiKyoukaCalcHed
        ' is handled last in the same way, but only row 0 of each header table is used. All
        ' statements and both ComDataUpdate calls run between one DbBeginTrans and one DbCommit.
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim intCnt As Integer

        Dim strSQL As New System.Text.StringBuilder

        Try
            db.DbConnect()
            ' Started right after connecting, before the first DELETE, so every DbUpdate below
            ' belongs to this one transaction.
            db.DbBeginTrans()

            'td_ZaiKyoukaCalcRieki
            strSQL.Clear()
            ' Deletes by LicenseNo and BunsekiRenban only, so the rows of every RenkeiEditKbnCd
            ' are removed, not just those the incoming tables carry.
            strSQL.Append(" DELETE FROM td_ZaiKyoukaCalcRieki ")
            ' The DELETE uses the method arguments, while each INSERT takes its key from the row's
            ' own fields. A row carrying a different LicenseNo or BunsekiRenban is inserted under
            ' that key and is not covered by this DELETE.
            strSQL.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            intCnt = db.DbUpdate(strSQL.ToString())

            ' An empty table gives a loop from 0 to -1 that does not run. For example, with 3
            ' Renkei rows and 2 Shusei rows this section issues five INSERTs, and
            ' td_ZaiKyoukaCalcRieki ends with five rows for the key.
            For intRow As Integer = 0 To vdtCALCRIEKIRenkei.Rows.Count - 1
                ' strSQL now refers to the builder returned by UpdSql_CALCRIEKI. The Clear before
                ' the next DELETE empties that same builder and reuses it.
                strSQL = UpdSql_CALCRIEKI(vdtCALCRIEKIRenkei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            ' Shusei rows go into the same table after the Renkei rows. This method neither sets
            ' nor checks their RenkeiEditKbnCd or RowNo, so whatever each row carries is stored as
            ' it is.
            For intRow As Integer = 0 To vdtCALCRIEKIShusei.Rows.Count - 1
                strSQL = UpdSql_CALCRIEKI(vdtCALCRIEKIShusei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            'td_ZaiKyoukaCalcHenreiRitu
            strSQL.Clear()
            ' Same delete-then-insert pattern for td_ZaiKyoukaCalcHenreiRitu, again removing rows
            ' of every RenkeiEditKbnCd for the pair.
            strSQL.Append(" DELETE FROM td_ZaiKyoukaCalcHenreiRitu ")
            strSQL.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            intCnt = db.DbUpdate(strSQL.ToString())

            ' Renkei rate rows first, then the Shusei rate rows below; empty tables insert
            ' nothing.
            For intRow As Integer = 0 To vdtCALCHENREIRITURenkei.Rows.Count - 1
                strSQL = UpdSql_CALCHENREIRITU(vdtCALCHENREIRITURenkei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            For intRow As Integer = 0 To vdtCALCHENREIRITUShusei.Rows.Count - 1
                strSQL = UpdSql_CALCHENREIRITU(vdtCALCHENREIRITUShusei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            'td_ZaiKyoukaCalcSimulation
            strSQL.Clear()
            ' td_ZaiKyoukaCalcSimulation is cleared for the pair before its rows are rewritten.
            strSQL.Append(" DELETE FROM td_ZaiKyoukaCalcSimulation ")
            strSQL.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            intCnt = db.DbUpdate(strSQL.ToString())

            ' Each row becomes one INSERT built by UpdSql_CALCSIMULATION and executed at once.
            For intRow As Integer = 0 To vdtCALCSIMULATIONRenkei.Rows.Count - 1
                strSQL = UpdSql_CALCSIMULATION(vdtCALCSIMULATIONRenkei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            For intRow As Integer = 0 To vdtCALCSIMULATIONShusei.Rows.Count - 1
                strSQL = UpdSql_CALCSIMULATION(vdtCALCSIMULATIONShusei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            'td_ZaiKyoukaCalcHenreiGaku
            strSQL.Clear()
            ' td_ZaiKyoukaCalcHenreiGaku follows the same pattern: one DELETE for the pair, then
            ' Renkei rows, then Shusei rows.
            strSQL.Append(" DELETE FROM td_ZaiKyoukaCalcHenreiGaku ")
            strSQL.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            intCnt = db.DbUpdate(strSQL.ToString())

            ' Rows are inserted in table order; RowNo is copied from each row, not renumbered.
            For intRow As Integer = 0 To vdtCALCHENREIGAKURenkei.Rows.Count - 1
                strSQL = UpdSql_CALCHENREIGAKU(vdtCALCHENREIGAKURenkei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            For intRow As Integer = 0 To vdtCALCHENREIGAKUShusei.Rows.Count - 1
                strSQL = UpdSql_CALCHENREIGAKU(vdtCALCHENREIGAKUShusei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            'td_ZaiKyoukaCalcSagaku
            strSQL.Clear()
            ' td_ZaiKyoukaCalcSagaku is cleared for the pair before reinsertion.
            strSQL.Append(" DELETE FROM td_ZaiKyoukaCalcSagaku ")
            strSQL.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            intCnt = db.DbUpdate(strSQL.ToString())

            ' Both loops below go through UpdSql_CALCSAGAKU, which writes the 15-column layout.
            For intRow As Integer = 0 To vdtCALCSAGAKURenkei.Rows.Count - 1
                strSQL = UpdSql_CALCSAGAKU(vdtCALCSAGAKURenkei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            For intRow As Integer = 0 To vdtCALCSAGAKUShusei.Rows.Count - 1
                strSQL = UpdSql_CALCSAGAKU(vdtCALCSAGAKUShusei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            'td_ZaiKyoukaCalcKaiyaku
            strSQL.Clear()
            ' Last detail table: td_ZaiKyoukaCalcKaiyaku is cleared for the pair.
            strSQL.Append(" DELETE FROM td_ZaiKyoukaCalcKaiyaku ")
            strSQL.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            intCnt = db.DbUpdate(strSQL.ToString())

            ' If both Kaiyaku tables are empty, the table is left with no rows for this key, just
            ' as with the other detail tables.
            For intRow As Integer = 0 To vdtCALCKAIYAKURenkei.Rows.Count - 1
                strSQL = UpdSql_CALCKAIYAKU(vdtCALCKAIYAKURenkei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            For intRow As Integer = 0 To vdtCALCKAIYAKUShusei.Rows.Count - 1
                strSQL = UpdSql_CALCKAIYAKU(vdtCALCKAIYAKUShusei(intRow))
                intCnt = db.DbUpdate(strSQL.ToString)
            Next

            'td_ZaiKyoukaCalcHed
            strSQL.Clear()
            ' The header is deleted and reinserted after all six detail tables, still inside the
            ' same transaction.
            strSQL.Append(" DELETE FROM td_ZaiKyoukaCalcHed ")
            strSQL.Append("       WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("         AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            intCnt = db.DbUpdate(strSQL.ToString())

            ' Row 0 is indexed directly. If a header table has no rows, this throws, and the Catch
            ' rolls back the whole save, detail inserts included. Rows after the first are never
            ' written.
            strSQL = UpdSql_CALCHED(vdtCALCHEDRenkei(0))
            intCnt = db.DbUpdate(strSQL.ToString)

            ' The Shusei header is inserted into the same table right after the Renkei header, so
            ' a successful save stores two header rows for the pair.
            strSQL = UpdSql_CALCHED(vdtCALCHEDShusei(0))
            intCnt = db.DbUpdate(strSQL.ToString)

            '-------------------------------------------------------
            ' 分析状態テーブル・変更年月日更新
            '-------------------------------------------------------
            Call ComDataUpdate.Update_tdBunsekiState(vstrLicenseNo, vdecBunsekiRenban, vstrFunctionID, db)
            ' Both ComDataUpdate calls receive this same db while its transaction is still open,
            ' before DbCommit.
            Call ComDataUpdate.Update_HenkoYmd(vstrLicenseNo, vdecBunsekiRenban, db)

            ' Commit happens only after every DELETE, every INSERT and both ComDataUpdate calls
            ' have finished without an exception.
            db.DbCommit()
            Return True

        Catch ex As Exception
            ' Any failure, including the row-0 access of an empty header table, rolls back
            ' everything done since DbBeginTrans. The earlier rows for the pair therefore stay in
            ' place.
            db.DbRollback()
            ' Rethrown after the rollback, so the caller sees the exception instead of a False
            ' result; Save_Data has no path that returns False.
            Throw ex
        Finally
            ' Disposes the connection after the commit, or after the rollback and rethrow.
            db.DbDispose()
        End Try
    End Function

#Region "在庫証価用計算情報 更新処理共通関数"

    ''' <summary>
    ''' td_ZaiKyoukaCalcRieki Insert文の取得
    ''' </summary>
    ''' <param name="vdtDataRow">td_ZaiKyoukaCalcRieki データ行格納域</param>
    Private Function UpdSql_CALCRIEKI(ByVal vdtDataRow As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIRow) As System.Text.StringBuilder
        ' Builds, but does not run, one INSERT for td_ZaiKyoukaCalcRieki from a single typed row;
        ' Save_Data executes it. The column list and the VALUES list must stay in the same order,
        ' position by position, because nothing but position ties a value to its column.
        Dim strSQL As New System.Text.StringBuilder
        strSQL.Clear()

        strSQL.Append(" INSERT INTO td_ZaiKyoukaCalcRieki ( ")
        strSQL.Append("   LicenseNo")
        strSQL.Append(" , BunsekiRenban")
        strSQL.Append(" , RenkeiEditKbnCd")
        strSQL.Append(" , RowNo")
        strSQL.Append(" , KmkRefKbnCd")
        strSQL.Append(" , YouyakuKmkCd")
        strSQL.Append(" , ZaiUniqueKmkCd")
        strSQL.Append(" , KinGaku1")
        strSQL.Append(" , KinGaku2")
        strSQL.Append(" , KinGaku3")
        strSQL.Append(" , KinGaku4")
        strSQL.Append(" , KinGaku5")
        strSQL.Append(" , KinGaku6")
        strSQL.Append(" , KinGaku7")
        strSQL.Append(" , KinGaku8")
        strSQL.Append(" , KinGaku9")
        strSQL.Append(" , KinGaku10")
        ' Closes the 17-name column list and opens the 17-value list that follows.
        strSQL.Append(") VALUES (")

        With vdtDataRow
            ' Text and code fields go through SetSQLStr and numeric fields through SetSQLNum. If a
            ' column changes kind in the database, its formatter here must change as well.
            strSQL.Append("   ").Append(DBConvert.SetSQLStr(.LicenseNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.BunsekiRenban))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
            ' RowNo is written as a number, in the fourth position to match the fourth column
            ' name.
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.RowNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.KmkRefKbnCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.YouyakuKmkCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.ZaiUniqueKmkCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku1))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku2))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku3))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku4))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku5))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku6))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku7))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku8))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku9))
            ' The seventeenth value pairs with KinGaku10, the seventeenth column; adding a column
            ' means adding a name above and a value here at the same place.
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku10))
        End With
        ' Closes the VALUES list, so the returned text is one complete statement.
        strSQL.Append(" ) ")

        ' Returns the builder itself; Save_Data calls ToString on it and later reuses it for the
        ' next DELETE.
        Return strSQL
    End Function

    ''' <summary>
    ''' td_ZaiKyoukaCalcHenreiRitu Insert文の取得
    ''' </summary>
    ''' <param name="vdtDataRow">td_ZaiKyoukaCalcHenreiRitu データ行格納域</param>
    Private Function UpdSql_CALCHENREIRITU(ByVal vdtDataRow As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITURow) As System.Text.StringBuilder
        ' Builds one INSERT for td_ZaiKyoukaCalcHenreiRitu with 15 columns: the three key fields,
        ' HenreiRituCd, SonkinRitu and Ritu1 to Ritu10. HenreiRituCd is formatted as text;
        ' SonkinRitu and the ten rates are numeric.
        Dim strSQL As New System.Text.StringBuilder
        strSQL.Clear()

        strSQL.Append(" INSERT INTO td_ZaiKyoukaCalcHenreiRitu ( ")
        strSQL.Append("   LicenseNo")
        strSQL.Append(" , BunsekiRenban")
        strSQL.Append(" , RenkeiEditKbnCd")
        strSQL.Append(" , HenreiRituCd")
        ' The space inside this text is ordinary SQL whitespace and does not change the column
        ' name.
        strSQL.Append(" , SonkinRitu ")
        strSQL.Append(" , Ritu1")
        strSQL.Append(" , Ritu2")
        strSQL.Append(" , Ritu3")
        strSQL.Append(" , Ritu4")
        strSQL.Append(" , Ritu5")
        strSQL.Append(" , Ritu6")
        strSQL.Append(" , Ritu7")
        strSQL.Append(" , Ritu8")
        strSQL.Append(" , Ritu9")
        strSQL.Append(" , Ritu10")
        strSQL.Append(") VALUES (")

        With vdtDataRow
            strSQL.Append("   ").Append(DBConvert.SetSQLStr(.LicenseNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.BunsekiRenban))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
            ' HenreiRituCd is the only non-key text field in this statement.
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.HenreiRituCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.SonkinRitu))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu1))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu2))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu3))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu4))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu5))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu6))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu7))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu8))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu9))
            ' The fifteenth value pairs with Ritu10, keeping both lists the same length.
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.Ritu10))
        End With
        strSQL.Append(" ) ")

        Return strSQL
    End Function

    ''' <summary>
    ''' td_ZaiKyoukaCalcSimulation Insert文の取得
    ''' </summary>
    ''' <param name="vdtDataRow">td_ZaiKyoukaCalcSimulation データ行格納域</param>
    Private Function UpdSql_CALCSIMULATION(ByVal vdtDataRow As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONRow) As System.Text.StringBuilder
        ' Builds one INSERT for td_ZaiKyoukaCalcSimulation with the same 17-column layout and
        ' formatter choices as UpdSql_CALCRIEKI, differing only in the target table.
        Dim strSQL As New System.Text.StringBuilder
        strSQL.Clear()

        strSQL.Append(" INSERT INTO td_ZaiKyoukaCalcSimulation ( ")
        strSQL.Append("   LicenseNo")
        strSQL.Append(" , BunsekiRenban")
        strSQL.Append(" , RenkeiEditKbnCd")
        strSQL.Append(" , RowNo")
        strSQL.Append(" , KmkRefKbnCd")
        strSQL.Append(" , YouyakuKmkCd")
        strSQL.Append(" , ZaiUniqueKmkCd")
        strSQL.Append(" , KinGaku1")
        strSQL.Append(" , KinGaku2")
        strSQL.Append(" , KinGaku3")
        strSQL.Append(" , KinGaku4")
        strSQL.Append(" , KinGaku5")
        strSQL.Append(" , KinGaku6")
        strSQL.Append(" , KinGaku7")
        strSQL.Append(" , KinGaku8")
        strSQL.Append(" , KinGaku9")
        strSQL.Append(" , KinGaku10")
        strSQL.Append(") VALUES (")

        With vdtDataRow
            strSQL.Append("   ").Append(DBConvert.SetSQLStr(.LicenseNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.BunsekiRenban))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.RowNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.KmkRefKbnCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.YouyakuKmkCd))
            ' KmkRefKbnCd, YouyakuKmkCd and ZaiUniqueKmkCd are all formatted as text.
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.ZaiUniqueKmkCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku1))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku2))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku3))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku4))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku5))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku6))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku7))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku8))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku9))
            ' Last of the ten amount columns; the list ends here to match the column names above.
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku10))
        End With
        strSQL.Append(" ) ")

        Return strSQL
    End Function

    ''' <summary>
    ''' td_ZaiKyoukaCalcHenreiGaku Insert文の取得
    ''' </summary>
    ''' <param name="vdtDataRow">td_ZaiKyoukaCalcHenreiGaku データ行格納域</param>
    Private Function UpdSql_CALCHENREIGAKU(ByVal vdtDataRow As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKURow) As System.Text.StringBuilder
        ' Builds one INSERT for td_ZaiKyoukaCalcHenreiGaku with 15 columns. KmkRefKbnCd and
        ' YouyakuKmkCd are left out, so the typed row supplies only key fields, RowNo,
        ' ZaiUniqueKmkCd and ten amounts.
        Dim strSQL As New System.Text.StringBuilder
        strSQL.Clear()

        strSQL.Append(" INSERT INTO td_ZaiKyoukaCalcHenreiGaku ( ")
        strSQL.Append("   LicenseNo")
        strSQL.Append(" , BunsekiRenban")
        strSQL.Append(" , RenkeiEditKbnCd")
        strSQL.Append(" , RowNo")
        strSQL.Append(" , ZaiUniqueKmkCd")
        strSQL.Append(" , KinGaku1")
        strSQL.Append(" , KinGaku2")
        strSQL.Append(" , KinGaku3")
        strSQL.Append(" , KinGaku4")
        strSQL.Append(" , KinGaku5")
        strSQL.Append(" , KinGaku6")
        strSQL.Append(" , KinGaku7")
        strSQL.Append(" , KinGaku8")
        strSQL.Append(" , KinGaku9")
        strSQL.Append(" , KinGaku10")
        strSQL.Append(") VALUES (")

        With vdtDataRow
            strSQL.Append("   ").Append(DBConvert.SetSQLStr(.LicenseNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.BunsekiRenban))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.RowNo))
            ' ZaiUniqueKmkCd follows RowNo directly here, since this layout has no KmkRefKbnCd or
            ' YouyakuKmkCd.
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.ZaiUniqueKmkCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku1))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku2))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku3))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku4))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku5))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku6))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku7))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku8))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku9))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku10))
        End With
        strSQL.Append(" ) ")

        Return strSQL
    End Function

    ''' <summary>
    ''' td_ZaiKyoukaCalcSagaku Insert文の取得
    ''' </summary>
    ''' <param name="vdtDataRow">td_ZaiKyoukaCalcSagaku データ行格納域</param>
    Private Function UpdSql_CALCSAGAKU(ByVal vdtDataRow As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKURow) As System.Text.StringBuilder
        ' Builds one INSERT for td_ZaiKyoukaCalcSagaku with the same 15-column layout as
        ' UpdSql_CALCHENREIGAKU, targeting a different table.
        Dim strSQL As New System.Text.StringBuilder
        strSQL.Clear()

        strSQL.Append(" INSERT INTO td_ZaiKyoukaCalcSagaku ( ")
        strSQL.Append("   LicenseNo")
        strSQL.Append(" , BunsekiRenban")
        strSQL.Append(" , RenkeiEditKbnCd")
        strSQL.Append(" , RowNo")
        strSQL.Append(" , ZaiUniqueKmkCd")
        strSQL.Append(" , KinGaku1")
        strSQL.Append(" , KinGaku2")
        strSQL.Append(" , KinGaku3")
        strSQL.Append(" , KinGaku4")
        strSQL.Append(" , KinGaku5")
        strSQL.Append(" , KinGaku6")
        strSQL.Append(" , KinGaku7")
        strSQL.Append(" , KinGaku8")
        strSQL.Append(" , KinGaku9")
        strSQL.Append(" , KinGaku10")
        strSQL.Append(") VALUES (")

        With vdtDataRow
            strSQL.Append("   ").Append(DBConvert.SetSQLStr(.LicenseNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.BunsekiRenban))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.RowNo))
            ' The fifth value pairs with the fifth column name, ZaiUniqueKmkCd, formatted as text.
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.ZaiUniqueKmkCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku1))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku2))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku3))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku4))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku5))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku6))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku7))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku8))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku9))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku10))
        End With
        strSQL.Append(" ) ")

        Return strSQL
    End Function

    ''' <summary>
    ''' td_ZaiKyoukaCalcKaiyaku Insert文の取得
    ''' </summary>
    ''' <param name="vdtDataRow">td_ZaiKyoukaCalcKaiyaku データ行格納域</param>
    Private Function UpdSql_CALCKAIYAKU(ByVal vdtDataRow As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKURow) As System.Text.StringBuilder
        ' Builds one INSERT for td_ZaiKyoukaCalcKaiyaku with the 17-column layout shared with
        ' UpdSql_CALCRIEKI and UpdSql_CALCSIMULATION.
        Dim strSQL As New System.Text.StringBuilder
        strSQL.Clear()

        strSQL.Append(" INSERT INTO td_ZaiKyoukaCalcKaiyaku ( ")
        strSQL.Append("   LicenseNo")
        strSQL.Append(" , BunsekiRenban")
        strSQL.Append(" , RenkeiEditKbnCd")
        strSQL.Append(" , RowNo")
        strSQL.Append(" , KmkRefKbnCd")
        strSQL.Append(" , YouyakuKmkCd")
        strSQL.Append(" , ZaiUniqueKmkCd")
        strSQL.Append(" , KinGaku1")
        strSQL.Append(" , KinGaku2")
        strSQL.Append(" , KinGaku3")
        strSQL.Append(" , KinGaku4")
        strSQL.Append(" , KinGaku5")
        strSQL.Append(" , KinGaku6")
        strSQL.Append(" , KinGaku7")
        strSQL.Append(" , KinGaku8")
        strSQL.Append(" , KinGaku9")
        strSQL.Append(" , KinGaku10")
        strSQL.Append(") VALUES (")

        With vdtDataRow
            strSQL.Append("   ").Append(DBConvert.SetSQLStr(.LicenseNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.BunsekiRenban))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.RowNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.KmkRefKbnCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.YouyakuKmkCd))
            ' The three code fields take positions five to seven, matching the column list above.
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.ZaiUniqueKmkCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku1))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku2))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku3))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku4))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku5))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku6))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku7))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku8))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku9))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KinGaku10))
        End With
        strSQL.Append(" ) ")

        Return strSQL
    End Function

    ''' <summary>
    ''' td_ZaiKyoukaCalcHed Insert文の取得
    ''' </summary>
    ''' <param name="vdtDataRow">td_ZaiKyoukaCalcHed データ行格納域</param>
    Private Function UpdSql_CALCHED(ByVal vdtDataRow As dstZaiKyouka02.TDZAIKYOUKACALCHEDRow) As System.Text.StringBuilder
        ' Builds one INSERT for td_ZaiKyoukaCalcHed with 18 columns, the same list
        ' Select_tdZaiKyoukaCalcHed reads. Save_Data calls it once for row 0 of the Renkei header
        ' table and once for row 0 of the Shusei header table.
        Dim strSQL As New System.Text.StringBuilder
        strSQL.Clear()

        strSQL.Append(" INSERT INTO td_ZaiKyoukaCalcHed ( ")
        strSQL.Append("   LicenseNo")
        strSQL.Append(" , BunsekiRenban")
        strSQL.Append(" , RenkeiEditKbnCd")
        strSQL.Append(" , ShiyouNensuCd")
        strSQL.Append(" , ShiyouchiCd")
        strSQL.Append(" , NenHokenryou")
        strSQL.Append(" , KaiyakuNen")
        strSQL.Append(" , HenreiRituCd")
        strSQL.Append(" , HokenRuikei")
        strSQL.Append(" , HenreiGaku")
        strSQL.Append(" , SetuzeiGaku")
        strSQL.Append(" , FutanHokenGaku")
        strSQL.Append(" , FutanHokenRitu")
        strSQL.Append(" , HokenRuikeiKai")
        strSQL.Append(" , HenreiGakuKai")
        strSQL.Append(" , SetuzeiGakuKai")
        strSQL.Append(" , FutanHokenGakuKai")
        strSQL.Append(" , FutanHokenRituKai")
        strSQL.Append(") VALUES (")

        With vdtDataRow
            strSQL.Append("   ").Append(DBConvert.SetSQLStr(.LicenseNo))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.BunsekiRenban))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.RenkeiEditKbnCd))
            ' ShiyouNensuCd, ShiyouchiCd and HenreiRituCd are the only non-key text fields; every
            ' other value after the keys goes through SetSQLNum.
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.ShiyouNensuCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.ShiyouchiCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.NenHokenryou))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.KaiyakuNen))
            strSQL.Append(" , ").Append(DBConvert.SetSQLStr(.HenreiRituCd))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.HokenRuikei))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.HenreiGaku))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.SetuzeiGaku))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.FutanHokenGaku))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.FutanHokenRitu))
            ' The five fields ending in Kai repeat the five preceding amount and rate names and
            ' are written in the same order as their columns.
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.HokenRuikeiKai))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.HenreiGakuKai))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.SetuzeiGakuKai))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.FutanHokenGakuKai))
            strSQL.Append(" , ").Append(DBConvert.SetSQLNum(.FutanHokenRituKai))
        End With
        ' Closes the VALUES list; the builder holds one complete INSERT for the caller to run.
        strSQL.Append(" ) ")

        Return strSQL
    End Function
#End Region

End Module
