''' <summary>
''' 財務状況表   basRptZaimusyohyou
''' </summary>
Module basRptZaimusyohyou

    '内部定数
    ''' <summary>貸借対照表区分_資産</summary>
    Public pcstrRptZaimusyohyou1_BSKbn_Sisan As String = "1"
    ''' <summary>貸借対照表区分_負債</summary>
    Public pcstrRptZaimusyohyou1_BSKbn_Fusai As String = "2"
    '---------------------------------------------
    ' データソース用メソッド
    '---------------------------------------------
    ''' <summary>
    ''' データソース取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    Public Function funcSelectRptZaimusyohyou1Data(ByVal vstrLicenseNo As String, _
                                                   ByVal vdecBunsekiRenban As Decimal _
                                                   ) As dstRptZaimusyohyou
        '----------------------------------------------------
        ' データソースインスタンス生成
        '----------------------------------------------------
        Dim dstRptZaimusyohyou01 As New dstRptZaimusyohyou

        ' Any exception inside this block is rethrown unchanged to the caller. The three query
        ' helpers never throw: on failure they show an error message and return Nothing. That is
        ' why each step below checks for Nothing and ends the whole function with Nothing, so
        ' callers must handle a Nothing result as well as an exception.
        Try
            '----------------------------------------------------
            ' 再掲期間テーブルの取得
            '----------------------------------------------------
            Dim dtTdRenkeiKiMonth As dstRptZaimusyohyou.TDRENKEIKIMONTHDataTable

            ' The period table is read first. An empty result is still a table, not Nothing, so it
            ' passes this check; the later DISPKI step then just leaves its labels blank.
            dtTdRenkeiKiMonth = Select_tdRenkeiKiMonth(vstrLicenseNo, vdecBunsekiRenban)

            If dtTdRenkeiKiMonth Is Nothing Then
                Return Nothing
            End If

            '----------------------------------------------------
            ' 分析ヘッダの取得
            '----------------------------------------------------
            Dim dtTdBunsekiH As dstRptZaimusyohyou.TDBUNSEKIHDataTable

            ' The header supplies KityuDataSaiyouKbnCd. That one value decides both which amount
            ' columns the amount query returns and how the period labels are shifted, so the
            ' header must be read before either of them.
            dtTdBunsekiH = Select_tdBunsekiH(vstrLicenseNo, vdecBunsekiRenban)

            If dtTdBunsekiH Is Nothing Then
                Return Nothing
            End If

            '----------------------------------------------------
            ' 連結金額
            '----------------------------------------------------
            Dim dtTdRenkeiKin As dstRptZaimusyohyou.TDRENKEIKINGAKUDataTable

            ' dtTdBunsekiH(0) assumes the header query returned at least one row; an empty table
            ' makes this index throw, which the Catch rethrows. Here the edit code is "2" and
            ' BsPlKbnCd is "1", so the master join goes through HoujinBsSelKbnCd, and these rows
            ' feed ZAIMUSYOHYOU1.
            dtTdRenkeiKin = Select_tdRenkeiKingaku(vstrLicenseNo, vdecBunsekiRenban, _
                                                  "2", _
                                                  "1", _
                                                  dtTdBunsekiH(0).KityuDataSaiyouKbnCd)

            If dtTdRenkeiKin Is Nothing Then
                Return Nothing
            End If

            Dim dtTdRenkeiKin_M As dstRptZaimusyohyou.TDRENKEIKINGAKUDataTable

            ' Same query with BsPlKbnCd "2", so the master join uses HoujinPlSelKbnCd instead.
            ' These rows feed ZAIMUSYOHYOU2.
            dtTdRenkeiKin_M = Select_tdRenkeiKingaku(vstrLicenseNo, vdecBunsekiRenban, _
                                                  "2", _
                                                  "2", _
                                                  dtTdBunsekiH(0).KityuDataSaiyouKbnCd)

            If dtTdRenkeiKin_M Is Nothing Then
                Return Nothing
            End If

            '-----------------------------------------
            ' ZAIMUSYOHYOU１にセット
            '-----------------------------------------
            Dim drwZAIMUSYOHYOU01 As dstRptZaimusyohyou.ZAIMUSYOHYOU1Row

            ' The dataset is newly created in this function, so clearing only guarantees the table
            ' starts empty before rows are appended.
            dstRptZaimusyohyou01.ZAIMUSYOHYOU1.Clear()

            ' One report row is built per amount row, in the query's order, which is the numeric
            ' order of YouyakuKmkCd.
            For intRenkeiKinRow As Integer = 0 To dtTdRenkeiKin.Rows.Count - 1

                drwZAIMUSYOHYOU01 = dstRptZaimusyohyou01.ZAIMUSYOHYOU1.NewZAIMUSYOHYOU1Row()

                ' The item code is converted to an integer and compared with 13. For example, "13"
                ' gives BSKbn "1" and "14" gives BSKbn "2". A code that CInt cannot convert
                ' throws, and the whole function then fails through the rethrow.
                If CInt(dtTdRenkeiKin(intRenkeiKinRow).YouyakuKmkCd) <= 13 Then

                    ' 資産科目
                    drwZAIMUSYOHYOU01.BSKbn = pcstrRptZaimusyohyou1_BSKbn_Sisan
                Else
                    ' 負債科目
                    drwZAIMUSYOHYOU01.BSKbn = pcstrRptZaimusyohyou1_BSKbn_Fusai
                End If

                ' カラム名，連結金額通期前％
                drwZAIMUSYOHYOU01.YouyakuKasanKmkKbnCd = _
                                            dtTdRenkeiKin(intRenkeiKinRow).YouyakuKasanKmkKbnCd

                drwZAIMUSYOHYOU01.YouyakuKmkCd = _
                                            dtTdRenkeiKin(intRenkeiKinRow).YouyakuKmkCd

                drwZAIMUSYOHYOU01.KmkNml = _
                                            dtTdRenkeiKin(intRenkeiKinRow).KmkNml

                ' kingaku_5 through kingaku_1 take the query aliases RenKeiKinBf5 through
                ' RenKeiKinBf1. When KityuDataSaiyouKbnCd is "1", the query has already shifted
                ' these aliases, so kingaku_1 holds the RenKeiKinYosan value.
                drwZAIMUSYOHYOU01.kingaku_5 = _
                                           dtTdRenkeiKin(intRenkeiKinRow).RenKeiKinBf5

                drwZAIMUSYOHYOU01.kingaku_4 = _
                                           dtTdRenkeiKin(intRenkeiKinRow).RenKeiKinBf4

                drwZAIMUSYOHYOU01.kingaku_3 = _
                                           dtTdRenkeiKin(intRenkeiKinRow).RenKeiKinBf3

                drwZAIMUSYOHYOU01.kingaku_2 = _
                                           dtTdRenkeiKin(intRenkeiKinRow).RenKeiKinBf2

                drwZAIMUSYOHYOU01.kingaku_1 = _
                                           dtTdRenkeiKin(intRenkeiKinRow).RenKeiKinBf1

                ' Rows are added one at a time, so ZAIMUSYOHYOU1 keeps the same order as the
                ' query.
                dstRptZaimusyohyou01.ZAIMUSYOHYOU1.Rows.Add(drwZAIMUSYOHYOU01)
            Next intRenkeiKinRow

            '-----------------------------------------
            ' ZAIMUSYOHYOU２にセット
            '-----------------------------------------
            Dim drwZAIMUSYOHYOU02 As dstRptZaimusyohyou.ZAIMUSYOHYOU2Row

            dstRptZaimusyohyou01.ZAIMUSYOHYOU2.Clear()

            ' ZAIMUSYOHYOU2 is built from the second query in the same way, except it has no BSKbn
            ' split and it marks its last row.
            For intRenkeiKinRow As Integer = 0 To dtTdRenkeiKin_M.Rows.Count - 1

                drwZAIMUSYOHYOU02 = dstRptZaimusyohyou01.ZAIMUSYOHYOU2.NewZAIMUSYOHYOU2Row()

                ' Only the final row gets "1", and every other row gets an empty string. For
                ' example, with 3 rows, indexes 0 and 1 are empty and index 2 is "1". With no
                ' rows, no flag is written anywhere.
                If intRenkeiKinRow = (dtTdRenkeiKin_M.Rows.Count - 1) Then
                    drwZAIMUSYOHYOU02.LastRecFlg = "1"
                Else
                    drwZAIMUSYOHYOU02.LastRecFlg = String.Empty
                End If

                ' カラム名，連結金額通期前％
                drwZAIMUSYOHYOU02.YouyakuKasanKmkKbnCd = _
                                            dtTdRenkeiKin_M(intRenkeiKinRow).YouyakuKasanKmkKbnCd

                drwZAIMUSYOHYOU02.YouyakuKmkCd = _
                                            dtTdRenkeiKin_M(intRenkeiKinRow).YouyakuKmkCd

                drwZAIMUSYOHYOU02.KmkNml = _
                                            dtTdRenkeiKin_M(intRenkeiKinRow).KmkNml

                drwZAIMUSYOHYOU02.Kingaku_5 = _
                                           dtTdRenkeiKin_M(intRenkeiKinRow).RenKeiKinBf5

                drwZAIMUSYOHYOU02.Kingaku_4 = _
                                           dtTdRenkeiKin_M(intRenkeiKinRow).RenKeiKinBf4

                drwZAIMUSYOHYOU02.Kingaku_3 = _
                                           dtTdRenkeiKin_M(intRenkeiKinRow).RenKeiKinBf3

                drwZAIMUSYOHYOU02.Kingaku_2 = _
                                           dtTdRenkeiKin_M(intRenkeiKinRow).RenKeiKinBf2

                drwZAIMUSYOHYOU02.Kingaku_1 = _
                                           dtTdRenkeiKin_M(intRenkeiKinRow).RenKeiKinBf1

                dstRptZaimusyohyou01.ZAIMUSYOHYOU2.Rows.Add(drwZAIMUSYOHYOU02)
            Next intRenkeiKinRow

            '-----------------------------------------
            ' DISPKIテーブルの生成
            '-----------------------------------------
            Dim drwDISPKI As dstRptZaimusyohyou.DISPKIRow
            ' Exactly one DISPKI row is always added, whether or not period data exists.
            dstRptZaimusyohyou01.DISPKI.Clear()
            drwDISPKI = dstRptZaimusyohyou01.DISPKI.NewDISPKIRow

            ' The labels start empty so that the row is still complete when the period table has
            ' no rows.
            drwDISPKI.DispKi_5 = String.Empty
            drwDISPKI.DispKi_4 = String.Empty
            drwDISPKI.DispKi_3 = String.Empty
            drwDISPKI.DispKi_2 = String.Empty
            drwDISPKI.DispKi_1 = String.Empty

            ' Only the first period row is used; any further rows are ignored.
            If dtTdRenkeiKiMonth.Rows.Count > 0 Then

                Dim drwTdRenkeiKiMonth As dstRptZaimusyohyou.TDRENKEIKIMONTHRow = _
                                dtTdRenkeiKiMonth(0)

                ' With code "2", each label N comes from period BfN. With any other code, every
                ' label moves one period later: DispKi_5 uses Bf4 and DispKi_1 uses TouKi. The
                ' amount query shifts its columns only for code "1", so with "1" both the labels
                ' and the amounts are shifted by one.
                If dtTdBunsekiH(0).KityuDataSaiyouKbnCd.Equals("2") Then

                    ' 中期データの採用
                    drwDISPKI.DispKi_5 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf5), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf5))
                    ' Each label is formatted by Common.FormatDispKi from that period's number and
                    ' month, both converted to Int32.
                    drwDISPKI.DispKi_4 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf4), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf4))
                    drwDISPKI.DispKi_3 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf3), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf3))
                    drwDISPKI.DispKi_2 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf2), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf2))
                    drwDISPKI.DispKi_1 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf1), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf1))

                Else

                    ' 決算データの採用
                    drwDISPKI.DispKi_5 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf4), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf4))
                    drwDISPKI.DispKi_4 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf3), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf3))
                    drwDISPKI.DispKi_3 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf2), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf2))
                    drwDISPKI.DispKi_2 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoBf1), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthBf1))

                    ' In the shifted case, the newest slot shows the current-period number and
                    ' month, which the code "2" branch never uses.
                    drwDISPKI.DispKi_1 = Common.FormatDispKi(Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiKiNoTouKi), _
                                                                        Convert.ToInt32(drwTdRenkeiKiMonth.RenKeiMonthTouKi))

                End If

            End If
            ' This is placed outside the If, so the single DISPKI row is added even when its
            ' labels stayed empty.
            dstRptZaimusyohyou01.DISPKI.Rows.Add(drwDISPKI)

        Catch ex As Exception

            ' Rethrowing keeps failures such as the index on the header table or the CInt
            ' conversion visible to the caller instead of returning a partial dataset.
            Throw ex
        End Try

        ' The result holds the ZAIMUSYOHYOU1, ZAIMUSYOHYOU2 and DISPKI tables, all filled by this
        ' call.
        Return dstRptZaimusyohyou01

    End Function

    ''' <summary>
    ''' 分析ヘッダー指定ライセンスNo取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    Private Function Select_tdBunsekiH(ByVal vstrLicenseNo As String, _
                                       ByVal vdecBunsekiRenban As Decimal _
                                       ) As dstRptZaimusyohyou.TDBUNSEKIHDataTable

        ' The connection object is created with the short timeout setting and is always released
        ' in Finally, whether the query succeeds or fails.
        Dim cDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim cText As New System.Text.StringBuilder

        Dim dttBunsekiHData As New dstRptZaimusyohyou.TDBUNSEKIHDataTable

        ' SELECT文の設定
        With cText

            .Length = 0

            .Append(" SELECT ")
            .Append("  KityuDataSaiyouKbnCd ")

            .Append(" FROM td_BunsekiH ")

            ' The license number and analysis serial are written into the SQL text as literals
            ' through the DBConvert helpers, not as command parameters.
            .Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))

            .Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

        End With

        ' SELECT文の発行
        Try

            ' DBオープン
            cDB.DbConnect()

            ' SELECT文の発行
            dttBunsekiHData = cDB.DbSelect(cText.ToString, dttBunsekiHData)

            Return dttBunsekiHData

        Catch ex As Exception
            ' エラーハンドリング
            Common.ShowExErrorMsg(ex)
            ' Showing the message and returning Nothing is this helper's only failure signal; the
            ' caller turns it into a Nothing result for the whole report.
            Return Nothing
        Finally
            ' DBクローズ
            cDB.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 連結金額の取得
    ''' </summary>
    Private Function Select_tdRenkeiKingaku(ByVal vstrLicenseNo As String, _
                                            ByVal vdecBunsekiRenban As Decimal, _
                                            ByVal vstrRenkeiEditKbnCd As Decimal, _
                                            ByVal vstrBsPlKbnCd As String, _
                                            ByVal vstrKityuDataSaiyouKbn As String _
                                           ) As dstRptZaimusyohyou.TDRENKEIKINGAKUDataTable

        ' This uses the same connection pattern as the header query: opened inside Try and
        ' disposed in Finally.
        Dim cDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim cText As New System.Text.StringBuilder

        Dim dttRenkeiKin As New dstRptZaimusyohyou.TDRENKEIKINGAKUDataTable


        '-----------------------------
        ' 連結金額は千円単位
        '-----------------------------
        Dim pstrTani As String = "2"

        ' SELECT文の設定
        With cText

            ' The key columns are selected as well, but the report copies only the item code,
            ' name, group code and the five amounts.
            .Append(" SELECT ")
            .Append("  Rkn.LicenseNo ")
            .Append(" ,Rkn.BunsekiRenban ")
            .Append(" ,Rkn.YouyakuKmkCd ")
            .Append(" ,Rkn.RenkeiEditKbnCd ")
            .Append(" ,Rkn.BsPlKbnCd ")
            ' 連結金額（当期以外） 
            If vstrKityuDataSaiyouKbn.Equals("1") Then
                ' For code "1", each alias takes the period one step later. RenKeiKinBf4 is
                ' returned as RenKeiKinBf5, and so on down to RenKeiKinYosan returned as
                ' RenKeiKinBf1. Every amount goes through dbo.f_ChgTaniKingaku with unit "2".
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf4, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf5 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf3, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf4 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf2, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf3 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf1, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf2 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinYosan, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf1 ")
            Else
                ' For any other code, each column keeps its own alias, so slot 5 holds Bf5 and
                ' slot 1 holds Bf1.
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf5, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf5 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf4, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf4 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf3, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf3 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf2, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf2 ")
                .Append(" ,dbo.f_ChgTaniKingaku(Rkn.RenKeiKinBf1, ").Append(DBConvert.SetSQLStr(pstrTani)).Append(") AS RenKeiKinBf1 ")
            End If

            ' The item name comes from the tm_YouyakuKmk master, so it follows the master row
            ' picked by the join.
            .Append(" ,Kmk.ObjNml AS KmkNml ")
            .Append(" ,Kmk.YouyakuKasanKmkKbnCd ")

            ' Because these are inner joins, an amount row with no matching header or master row
            ' is left out of the report.
            .Append("   FROM td_RenkeiKingaku Rkn ")
            .Append("        INNER JOIN td_BunsekiH Bnh ")
            .Append("                ON Rkn.LicenseNo     = Bnh.LicenseNo ")
            .Append("               AND Rkn.BunsekiRenban = Bnh.BunsekiRenban ")
            .Append("        INNER JOIN tm_YouyakuKmk Kmk ")
            ' BsPlKbnCd "1" matches the master against the header's HoujinBsSelKbnCd. Any other
            ' value uses HoujinPlSelKbnCd.
            If vstrBsPlKbnCd.Equals("1") Then
                .Append("            ON Bnh.HoujinBsSelKbnCd  = Kmk.HoujinSelKbnCd ")
            Else
                .Append("            ON Bnh.HoujinPlSelKbnCd  = Kmk.HoujinSelKbnCd ")
            End If

            ' The item code and the BS/PL code must both match, so each amount row links to a
            ' single master item of its own kind.
            .Append("               AND Rkn.YouyakuKmkCd      = Kmk.YouyakuKmkCd ")
            .Append("               AND Rkn.BsPlKbnCd         = Kmk.BsPlKbnCd ")

            .Append("  WHERE Rkn.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))

            .Append("    AND Rkn.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

            ' The edit code filter, together with the BS/PL filter on the next condition,
            ' separates the two amount sets that the caller requests.
            .Append("    AND Rkn.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            .Append("    AND Rkn.BsPlKbnCd       = ").Append(DBConvert.SetSQLStr(vstrBsPlKbnCd))

            .Append("  ORDER BY ")
            ' Sorting by the numeric value puts "2" before "10", where a text sort would not. The
            ' asset/liability split in the caller depends on this order.
            .Append("  CAST(Rkn.YouyakuKmkCd AS NUMERIC) ")

        End With

        ' SELECT文の発行
        Try

            ' DBオープン
            cDB.DbConnect()

            ' SELECT文の発行
            dttRenkeiKin = cDB.DbSelect(cText.ToString, dttRenkeiKin)

            ' The table comes back in item code order, ready to be copied row by row.
            Return dttRenkeiKin

        Catch ex As Exception
            ' エラーハンドリング
            Common.ShowExErrorMsg(ex)
            ' This is the failure signal that the caller checks after each of its two calls to
            ' this helper.
            Return Nothing
        Finally
            ' DBクローズ
            cDB.DbDispose()
        End Try


    End Function

    ''' <summary>
    ''' 再掲期月ライセンスNo取得
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    Public Function Select_tdRenkeiKiMonth(ByVal vstrLicenseNo As String, _
                                           ByVal vdecBunsekiRenban As Decimal _
                                           ) As dstRptZaimusyohyou.TDRENKEIKIMONTHDataTable

        ' This uses the same connect, select and dispose pattern as the other two queries.
        Dim cDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim cText As New System.Text.StringBuilder

        Dim dttRenkeiKiMonth As New dstRptZaimusyohyou.TDRENKEIKIMONTHDataTable

        ' SELECT文の設定
        With cText

            .Length = 0


            .Append(" SELECT ")
            .Append("  LicenseNo ")
            .Append(" ,BunsekiRenban ")
            ' Each of the six periods (current, Bf1 to Bf5) has a period number and a month.
            ' DISPKI reads them in pairs to build its labels.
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

            ' The filter uses the same two keys as the header and amount queries, so all three
            ' reads describe the same analysis.
            .Append(" WHERE LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))

            .Append("   AND BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))

        End With

        ' SELECT文の発行
        Try

            ' DBオープン
            cDB.DbConnect()

            ' SELECT文の発行
            dttRenkeiKiMonth = cDB.DbSelect(cText.ToString, dttRenkeiKiMonth)

            ' The caller uses only row 0 of this table, and only when the table is not empty.
            Return dttRenkeiKiMonth

        Catch ex As Exception
            ' エラーハンドリング
            Common.ShowExErrorMsg(ex)
            ' Returning Nothing here makes the report function stop before any other query runs,
            ' because this query is the first one it makes.
            Return Nothing
        Finally
            ' DBクローズ
            cDB.DbDispose()
        End Try


    End Function
End Module
