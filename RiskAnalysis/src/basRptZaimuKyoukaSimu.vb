''' <summary>
''' Builds the typed report dataset dstRptZaimuKyoukaSimu from stored calculation results for one
''' license number and analysis serial number, always reading the rows whose edit code is "2".
''' funcSelectRptZaiKyoukaSimuData is the entry point: it calls ten Set methods in a fixed order,
''' and each Set method calls one Select method. Each Select method opens its own DBAccess
''' connection, runs a SELECT built by string concatenation, and returns a typed table, or Nothing
''' after showing the error; the Set method then clears its target table and copies the rows into
''' it. SetHenreiRituData depends on state left by SetHedData, because it reads the refund-rate code
''' from header row 0. The cancellation variants merge simulation and cancellation rows at fixed
''' zero-based positions held in the module fields. funcSelectCntZaiKyoukaSimu is a separate check
''' that only reports whether a header row exists.
''' </summary>
Module basRptZaimuKyoukaSimu

    ''' <summary>
    ''' Item name given to the extra row that SetSimuDataKaiyaku inserts right after loop index
    ''' mintYakuinData; that row's amounts come from cancellation row 0.
    ''' </summary>
    Private mstrYakutaiIrou As String = "役員退職慰労金"
    ''' <summary>
    ''' Suffix appended to the item name of every SetSaGakuData row after the first one.
    ''' </summary>
    Private mstrSagakuAB As String = "(A-B)"
    ''' <summary>
    ''' Suffix appended to the second and last row built by SetSaGakuDataKaiyaku, which comes from
    ''' cancellation row 5.
    ''' </summary>
    Private mstrSagakuAC As String = "(A-C)"
    ''' <summary>
    ''' Suffix appended only to the first row (index 0) of SetSaGakuData, so a two-row result reads
    ''' "name(B-A)" then "name(A-B)".
    ''' </summary>
    Private mstrSagakuBA As String = "(B-A)"
    ''' <summary>
    ''' Suffix appended to the first row built by SetSaGakuDataKaiyaku, which comes from
    ''' cancellation row 4.
    ''' </summary>
    Private mstrSagakuCA As String = "(C-A)"

    ''' <summary>
    ''' SetSimuDataKaiyaku compares this with its zero-based loop index, not with a RowNo value.
    ''' Rows at index 0 to 8 keep their RowNo, later rows get RowNo + 1, and the extra row named
    ''' mstrYakutaiIrou is added right after index 8.
    ''' </summary>
    Private mintYakuinData As Integer = 8       '役員の行番号
    ''' <summary>
    ''' Zero-based loop index in SetSimuDataKaiyaku whose ten amounts are reduced by the matching
    ''' amounts of cancellation row 0. Because of the shift at mintYakuinData, the output row gets
    ''' RowNo + 1.
    ''' </summary>
    Private minKeijoRieki As Integer = 9        '計上損益の行番号
    ''' <summary>
    ''' Highest zero-based index that SetSimuDataKaiyaku copies from the simulation table. From
    ''' index 12 on, the amounts and codes come from the cancellation table at index i - 11, and
    ''' only the item name still comes from the simulation row.
    ''' </summary>
    Private mintKaiyakuData As Integer = 11   '解約返戻金があるのは11行目まで


    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>取得したデータのデータセット</returns>
    ''' <remarks></remarks>
    Public Function funcSelectRptZaiKyoukaSimuData(ByVal vstrLicenseNo As String, _
                                                   ByVal vdecBunsekiRenban As Decimal _
                                                   ) As dstRptZaimuKyoukaSimu

        ' One dataset is filled table by table through ByRef calls. It reaches the caller only if
        ' all ten Set steps return True.
        Dim dstRptZaimuKyoukaSimu As New dstRptZaimuKyoukaSimu

        ' The Select methods catch their own database errors, show them, and turn them into
        ' Nothing, which the Set methods report as False. Anything else thrown by a Set method,
        ' such as indexing past the end of a short table, lands in the Catch below.
        Try

            '計算結果: 基本情報 [td_ZaiKyoukaCalcHed] データの設定
            If SetHedData(vstrLicenseNo, vdecBunsekiRenban, "2", dstRptZaimuKyoukaSimu) = False Then
                ' The header must be loaded before the refund-rate step, because SetHenreiRituData
                ' reads HenreiRituCd from TDZAIKYOUKACALCHED row 0. On failure the partly filled
                ' dataset is dropped and the later steps never run. Every call passes "2", which
                ' the Set methods use as the amount-unit code.
                Return Nothing
            End If

            '計算結果: 損益 [td_ZaiKyoukaCalcRieki] データの設定
            If SetRiekiData(vstrLicenseNo, vdecBunsekiRenban, "2", dstRptZaimuKyoukaSimu) = False Then
                ' Profit and loss rows are independent of the header. A failure here returns
                ' Nothing even though the header table is already filled.
                Return Nothing
            End If

            '計算結果: 返戻率 [td_ZaiKyoukaCalcHenreiRitu] データの設定
            If SetHenreiRituData(vstrLicenseNo, vdecBunsekiRenban, dstRptZaimuKyoukaSimu) = False Then
                ' This step takes no unit code, because the rate columns are read without any
                ' amount conversion. It requires the header step above to have left at least one
                ' row.
                Return Nothing
            End If


            '計算結果: シミュレーション [td_ZaiKyoukaCalcSimulation] データの設定
            If SetSimuData(vstrLicenseNo, vdecBunsekiRenban, "2", dstRptZaimuKyoukaSimu) = False Then
                ' Fills TDZAIKYOUKACALCSIMU in RowNo order. SetSimuDataKaiyaku later re-queries
                ' the same table on its own instead of reusing these rows.
                Return Nothing
            End If


            '計算結果: 返戻額 [td_ZaiKyoukaCalcHenreiGaku] データの設定
            If SetHenreiGakuData(vstrLicenseNo, vdecBunsekiRenban, "2", dstRptZaimuKyoukaSimu) = False Then
                ' Refund-amount rows carry their item name straight from the unique-item master.
                Return Nothing
            End If


            '計算結果: 差額 [td_ZaiKyoukaCalcSagaku] データの設定
            If SetSaGakuData(vstrLicenseNo, vdecBunsekiRenban, "2", dstRptZaimuKyoukaSimu) = False Then
                ' The difference rows get "(B-A)" on the first row and "(A-B)" on the rest. Their
                ' amounts are converted with the fixed unit code "2" inside Select_tdSaGaku.
                Return Nothing
            End If


            '計算結果: 基数 [td_RenkeiHoujin] データの設定
            If SetKisuuData(vstrLicenseNo, vdecBunsekiRenban, dstRptZaimuKyoukaSimu) = False Then
                ' Fills TDRENKEIHOUJIN with the KiSuu column only, read with edit code "2" just
                ' like the other tables.
                Return Nothing
            End If


            '計算結果: シミュレーション解約2 [td_ZaiKyoukaCalcSimulationKaiyaku] データの設定
            If SetSimuDataKaiyaku(vstrLicenseNo, vdecBunsekiRenban, "2", dstRptZaimuKyoukaSimu) = False Then
                ' Builds the merged simulation and cancellation table. The caller must have at
                ' least 9 simulation rows for the inserted row and 10 for the subtraction, and the
                ' cancellation table must hold row 0 and every row index i - 11 that the loop
                ' needs.
                Return Nothing
            End If

            '計算結果: 差額解約2 [td_ZaiKyoukaCalcSagaku] データの設定
            If SetSaGakuDataKaiyaku(vstrLicenseNo, vdecBunsekiRenban, "2", dstRptZaimuKyoukaSimu) = False Then
                ' Needs at least six cancellation rows, because rows 4 and 5 are read by fixed
                ' index. Fewer rows throw, and the exception reaches the Catch below.
                Return Nothing
            End If

            '計算結果: 基本情報解約2 [td_ZaiKyoukaCalcHedKaiyaku] データの設定
            If SetHedKaiyakuData(vstrLicenseNo, vdecBunsekiRenban, "2", dstRptZaimuKyoukaSimu) = False Then
                ' Reads the header a second time, taking the cancellation-side columns (the ones
                ' ending in Kai) into a separate table.
                Return Nothing
            End If

        Catch ex As Exception
            ' Passes any exception from the steps above on to the caller unchanged in type, so
            ' callers must handle both a Nothing result and a thrown exception.
            Throw ex
        End Try

        ' Reached only when every step returned True. Individual tables may still be empty if
        ' their query matched no rows, except that an empty header or a short cancellation table
        ' would already have thrown.
        Return dstRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <param name="vstrKingakuTani">表示単位指定</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdHed(ByVal vstrLicenseNo As String, _
                                ByVal vdecBunsekiRenban As Decimal, _
                                ByVal vstrRenkeiEditKbnCd As String, _
                                ByVal vstrKingakuTani As String) As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDDataTable

        ' Typed table to fill and return. It is Nothing only when the query fails.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDDataTable '返却データセットデータテーブル
        ' Each Select method creates its own DBAccess with the short timeout setting, so no
        ' connection is shared between the steps of a report.
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DB操作オブジェクト
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ' An empty table of the target type is passed to DbSelect, whose result replaces this
        ' variable.
        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDDataTable


        With stbSql

            .Length = 0
            ' Values are placed into the SQL as literals produced by DBConvert, not as parameters.
            ' Text values go through SetSQLStr and numeric values through SetSQLNum.
            .Append(" SELECT ")
            .Append("   ISNULL(He.ShiyouNensuCd, '')  AS ShiyouNensuCd ")
            .Append("  ,ISNULL(He.ShiyouchiCd, '')    AS ShiyouchiCd ")
            ' SonkinRitu is taken from the refund-rate table joined below, not from the header.
            ' When no rate row matches the header's HenreiRituCd, the LEFT JOIN leaves it NULL and
            ' ISNULL turns it into 0.
            .Append("  ,ISNULL(Hr.SonkinRitu, 0)      AS SonkinRitu ")
            ' Each money column is first defaulted to 0, then passed together with the caller's
            ' unit code to dbo.f_ChgTaniKingaku. The report therefore gets the function's output,
            ' not the stored value.
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.NenHokenryou, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS NenHokenryou ")
            .Append("  ,ISNULL(He.KaiyakuNen, 0)      AS KaiyakuNen ")
            .Append("  ,ISNULL(He.HenreiRituCd, '')   AS HenreiRituCd ")
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.HokenRuikei, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS HokenRuikei ")
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.HenreiGaku, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS HenreiGaku ")
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.SetuzeiGaku, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS SetuzeiGaku ")
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.FutanHokenGaku, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS FutanHokenGaku ")
            ' The rate column FutanHokenRitu gets ISNULL only and skips the unit function, unlike
            ' the amount columns around it.
            .Append("  ,ISNULL(He.FutanHokenRitu, 0)  AS FutanHokenRitu ")
            ' Display names come from the two master tables joined on their ObjCd. An unknown code
            ' yields '' rather than dropping the header row, because both joins are LEFT.
            .Append("  ,ISNULL(Sn.ObjNml, '')         AS SiyouNensu ")
            .Append("  ,ISNULL(St.ObjNml, '')         AS Siyouchi ")
            .Append(" FROM td_ZaiKyoukaCalcHed He ")
            .Append(" LEFT JOIN tm_SiyouNensu Sn ")
            .Append("        ON Sn.ObjCd = ShiyouNensuCd ")
            .Append(" LEFT JOIN tm_Siyouti St ")
            .Append("        ON St.ObjCd = ShiyouchiCd   ")
            ' The rate join repeats the license, serial number and edit-code filters, so only the
            ' rate set stored for the same analysis can supply SonkinRitu.
            .Append(" LEFT JOIN td_ZaiKyoukaCalcHenreiRitu Hr ")
            .Append("        ON He.HenreiRituCd = Hr.HenreiRituCd   ")
            .Append("       AND Hr.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("       AND Hr.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("       AND Hr.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' The WHERE clause restricts the header table to one license, serial number and edit
            ' code. Every header row found is returned, and none of the joins can remove it.
            .Append(" WHERE He.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND He.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND He.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        End With


        ' DbDispose in Finally runs on success and also after the Return Nothing in the Catch, so
        ' the connection is released on both paths.
        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' The error is shown to the user here and then turned into Nothing, which SetHedData
            ' reports as False.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        ' May be an empty table when no header row matches. SetHedData then adds no rows, and
        ' SetHenreiRituData later fails to read row 0.
        Return ddteRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <param name="vstrKingakuTani">表示単位指定</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdRieki(ByVal vstrLicenseNo As String, _
                                    ByVal vdecBunsekiRenban As Decimal, _
                                    ByVal vstrRenkeiEditKbnCd As String, _
                                    ByVal vstrKingakuTani As String) As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCRIEKIDataTable

        ' Query result for the profit and loss rows, copied into the report dataset by
        ' SetRiekiData.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCRIEKIDataTable '返却データセットデータテーブル
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DB操作オブジェクト
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCRIEKIDataTable


        With stbSql

            .Length = 0
            ' The SELECT has the same column layout as Select_tdSimu but reads
            ' td_ZaiKyoukaCalcRieki: four key and code columns, ten unit-converted amounts and a
            ' chosen item name.
            .Append(" SELECT ")
            .Append("        ISNULL(Ri.RowNo, 0)            AS RowNo ")
            .Append("      , ISNULL(Ri.YouyakuKmkCd, '')    AS YouyakuKmkCd ")
            .Append("      , ISNULL(Ri.ZaiUniqueKmkCd, '')  AS ZaiUniqueKmkCd ")
            .Append("      , ISNULL(Ri.KmkRefKbnCd, '')     AS KmkRefKbnCd ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku1, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku1 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku2, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku2 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku3, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku3 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku4, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku4 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku5, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku5 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku6, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku6 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku7, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku7 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku8, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku8 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku9, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku9 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ri.KinGaku10, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku10 ")
            ' The item name depends on KmkRefKbnCd: '1' takes the summary-item master name, '2'
            ' takes the unique-item master name. Any other code has no ELSE branch, so KmkNm comes
            ' back NULL, and this column has no ISNULL around it.
            .Append("      , CASE Ri.KmkRefKbnCd WHEN ").Append(DBConvert.SetSQLStr("1"))
            .Append("                            THEN Yo.ObjNml ")
            .Append("                            WHEN ").Append(DBConvert.SetSQLStr("2"))
            .Append("                            THEN Za.ObjNml ")
            .Append("        END KmkNm ")
            .Append("   FROM td_ZaiKyoukaCalcRieki Ri ")
            ' This join matches td_BunsekiH only on the given license and serial number, not on
            ' any Ri column. Its only role is to supply HoujinPlSelKbnCd for the next join, and if
            ' no such row exists the INNER JOIN returns no profit and loss rows at all.
            .Append("   INNER JOIN td_BunsekiH He ")
            .Append("           ON He.LicenseNo        = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("          AND He.BunsekiRenban    = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            ' Summary-item names are chosen by that corporate selection code, by YouyakuKmkCd and
            ' by BsPlKbnCd fixed at 2, which is written through SetSQLNum as a number.
            .Append("    LEFT JOIN tm_YouyakuKmk Yo ")
            .Append("           ON Yo.HoujinSelKbnCd   = He.HoujinPlSelKbnCd ")
            .Append("          AND Yo.BsPlKbnCd        = ").Append(DBConvert.SetSQLNum("2"))
            .Append("          AND Yo.YouyakuKmkCd     = Ri.YouyakuKmkCd ")
            .Append("    LEFT JOIN tm_ZaiKyoukaCalcUniqueKmk Za ")
            .Append("           ON Za.ObjCd            = Ri.ZaiUniqueKmkCd ")
            .Append("  WHERE Ri.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("    AND Ri.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("    AND Ri.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' Sorting by RowNo fixes the order of rows in the report table, because SetRiekiData
            ' copies them in the order they arrive.
            .Append("  ORDER BY Ri.RowNo ")

        End With


        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' Shows the error and returns Nothing. The Finally block below still closes the
            ' connection.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        Return ddteRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <param name="vstrHenreiRituCd">返戻率指定</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdHenreiRitu(ByVal vstrLicenseNo As String, _
                                        ByVal vdecBunsekiRenban As Decimal, _
                                        ByVal vstrRenkeiEditKbnCd As String, _
                                        ByVal vstrHenreiRituCd As String) As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIRITUDataTable

        ' Result holding the ten refund rates for the one HenreiRituCd chosen by the header.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIRITUDataTable '返却データセットデータテーブル
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DB操作オブジェクト
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIRITUDataTable


        With stbSql

            .Length = 0
            .Append(" SELECT ")
            ' The ten rate columns get only an ISNULL default to 0. No unit conversion is applied,
            ' which is why SetHenreiRituData takes no unit code.
            .Append("   ISNULL(Ritu1, 0)   AS Ritu1 ")
            .Append("  ,ISNULL(Ritu2, 0)   AS Ritu2 ")
            .Append("  ,ISNULL(Ritu3, 0)   AS Ritu3 ")
            .Append("  ,ISNULL(Ritu4, 0)   AS Ritu4 ")
            .Append("  ,ISNULL(Ritu5, 0)   AS Ritu5 ")
            .Append("  ,ISNULL(Ritu6, 0)   AS Ritu6 ")
            .Append("  ,ISNULL(Ritu7, 0)   AS Ritu7 ")
            .Append("  ,ISNULL(Ritu8, 0)   AS Ritu8 ")
            .Append("  ,ISNULL(Ritu9, 0)   AS Ritu9 ")
            .Append("  ,ISNULL(Ritu10, 0)  AS Ritu10 ")
            .Append(" FROM td_ZaiKyoukaCalcHenreiRitu ")
            .Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' The refund-rate code comes from the already loaded header row. A code with no stored
            ' rates gives an empty table, not an error.
            .Append("   AND HenreiRituCd    = ").Append(DBConvert.SetSQLStr(vstrHenreiRituCd))

        End With


        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' A query failure is shown here and makes SetHenreiRituData return False.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        Return ddteRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <param name="vstrKingakuTani">表示単位指定</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdSimu(ByVal vstrLicenseNo As String, _
                                    ByVal vdecBunsekiRenban As Decimal, _
                                    ByVal vstrRenkeiEditKbnCd As String, _
                                    ByVal vstrKingakuTani As String) As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSIMUDataTable

        ' Result holding the simulation rows. SetSimuData copies them unchanged, and
        ' SetSimuDataKaiyaku reorders them and adds rows.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSIMUDataTable '返却データセットデータテーブル
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DB操作オブジェクト
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSIMUDataTable


        With stbSql

            .Length = 0
            ' Same column shape as Select_tdRieki, so the item name follows the same KmkRefKbnCd
            ' rule: '1' takes the summary-item name, '2' takes the unique-item name, and anything
            ' else gives NULL.
            .Append(" SELECT ")
            .Append("        ISNULL(Si.RowNo, 0)            AS RowNo ")
            .Append("      , ISNULL(Si.YouyakuKmkCd, '')    AS YouyakuKmkCd ")
            .Append("      , ISNULL(Si.ZaiUniqueKmkCd, '')  AS ZaiUniqueKmkCd ")
            .Append("      , ISNULL(Si.KmkRefKbnCd, '')     AS KmkRefKbnCd ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku1, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku1 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku2, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku2 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku3, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku3 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku4, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku4 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku5, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku5 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku6, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku6 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku7, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku7 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku8, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku8 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku9, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku9 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Si.KinGaku10, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku10 ")
            .Append("      , CASE Si.KmkRefKbnCd WHEN ").Append(DBConvert.SetSQLStr("1"))
            .Append("                            THEN Yo.ObjNml ")
            .Append("                            WHEN ").Append(DBConvert.SetSQLStr("2"))
            .Append("                            THEN Za.ObjNml ")
            .Append("        END KmkNm ")
            .Append("   FROM td_ZaiKyoukaCalcSimulation Si ")
            ' This is again an INNER JOIN on the parameters only. If the analysis header in
            ' td_BunsekiH is missing, no simulation rows are returned.
            .Append("   INNER JOIN td_BunsekiH He ")
            .Append("           ON He.LicenseNo        = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("          AND He.BunsekiRenban    = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("    LEFT JOIN tm_YouyakuKmk Yo ")
            .Append("           ON Yo.HoujinSelKbnCd   = He.HoujinPlSelKbnCd ")
            .Append("          AND Yo.BsPlKbnCd        =  ").Append(DBConvert.SetSQLNum("2"))
            .Append("          AND Yo.YouyakuKmkCd     = Si.YouyakuKmkCd ")
            .Append("    LEFT JOIN tm_ZaiKyoukaCalcUniqueKmk Za ")
            .Append("           ON Za.ObjCd            = Si.ZaiUniqueKmkCd ")
            .Append("  WHERE Si.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("    AND Si.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("    AND Si.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' The RowNo order is required: SetSimuDataKaiyaku addresses these rows by zero-based
            ' position (indexes 8, 9 and 11, and i - 11), so a different order would move the
            ' inserted row and the subtracted row.
            .Append("  ORDER BY Si.RowNo ")

        End With


        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' An error is shown and Nothing is returned. Both SetSimuData and SetSimuDataKaiyaku
            ' then return False.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        Return ddteRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <param name="vstrKingakuTani">表示単位指定</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdHenreiGaku(ByVal vstrLicenseNo As String, _
                                         ByVal vdecBunsekiRenban As Decimal, _
                                         ByVal vstrRenkeiEditKbnCd As String, _
                                         ByVal vstrKingakuTani As String) As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIGAKUDataTable

        ' Result holding the refund-amount rows, each with a unique-item code, ten amounts and a
        ' name.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIGAKUDataTable '返却データセットデータテーブル
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DB操作オブジェクト
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIGAKUDataTable


        With stbSql

            .Length = 0
            .Append(" SELECT ")
            ' Unlike the profit and loss and simulation queries, this one has no KmkRefKbnCd and
            ' names every row from the unique-item master, defaulting to '' when the code is
            ' unknown.
            .Append("        ISNULL(Ga.RowNo, 0)            AS RowNo ")
            .Append("      , ISNULL(Ga.ZaiUniqueKmkCd, '')  AS ZaiUniqueKmkCd ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku1, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku1 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku2, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku2 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku3, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku3 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku4, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku4 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku5, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku5 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku6, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku6 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku7, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku7 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku8, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku8 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku9, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku9 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ga.KinGaku10, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS KinGaku10 ")
            .Append("      , ISNULL(Za.ObjNml, '')          AS KmkNm ")
            .Append("   FROM td_ZaiKyoukaCalcHenreiGaku Ga ")
            .Append("        LEFT JOIN tm_ZaiKyoukaCalcUniqueKmk Za ")
            .Append("           ON Za.ObjCd     = Ga.ZaiUniqueKmkCd ")
            .Append("  WHERE Ga.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("    AND Ga.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("    AND Ga.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' The rows are sorted by RowNo so that the report rows come out in stored order.
            .Append("  ORDER BY Ga.RowNo ")

        End With


        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' A database error becomes Nothing here, and SetHenreiGakuData turns it into False.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        Return ddteRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <param name="vstrKingakuTani">表示単位指定</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdSaGaku(ByVal vstrLicenseNo As String, _
                                         ByVal vdecBunsekiRenban As Decimal, _
                                         ByVal vstrRenkeiEditKbnCd As String, _
                                         ByVal vstrKingakuTani As String) As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSAGAKUDataTable

        ' Result holding the difference rows, which SetSaGakuData labels with the A/B suffixes
        ' according to their position.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSAGAKUDataTable '返却データセットデータテーブル
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DB操作オブジェクト
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSAGAKUDataTable


        With stbSql

            .Length = 0
            .Append(" SELECT ")
            .Append("        ISNULL(Sa.RowNo, 0)            AS RowNo ")
            .Append("      , ISNULL(Sa.ZaiUniqueKmkCd, '')  AS ZaiUniqueKmkCd ")
            ' Every amount here goes through dbo.f_ChgTaniKingaku with the fixed unit code "2",
            ' whatever value arrives in vstrKingakuTani.
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku1, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku1 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku2, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku2 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku3, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku3 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku4, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku4 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku5, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku5 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku6, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku6 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku7, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku7 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku8, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku8 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku9, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku9 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Sa.KinGaku10, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku10 ")
            ' The base name comes from the unique-item master, or '' if the code is missing.
            ' SetSaGakuData appends "(B-A)" or "(A-B)" to it, so an unmatched row shows only the
            ' suffix.
            .Append("      , ISNULL(Za.ObjNml, '')          AS KmkNm ")
            .Append("   FROM td_ZaiKyoukaCalcSagaku Sa ")
            .Append("    LEFT JOIN tm_ZaiKyoukaCalcUniqueKmk Za ")
            .Append("           ON Za.ObjCd     = Sa.ZaiUniqueKmkCd ")
            .Append("  WHERE Sa.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("    AND Sa.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("    AND Sa.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' Position matters downstream: the row at index 0 after this sort is the one labelled
            ' "(B-A)".
            .Append("  ORDER BY Sa.RowNo ")

        End With


        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' Shows the error and returns Nothing, which SetSaGakuData reports as False.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        Return ddteRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdHojin(ByVal vstrLicenseNo As String, _
                                    ByVal vdecBunsekiRenban As Decimal, _
                                    ByVal vstrRenkeiEditKbnCd As String) As dstRptZaimuKyoukaSimu.TDRENKEIHOUJINDataTable

        ' Result holding the KiSuu values for the analysis, copied by SetKisuuData.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDRENKEIHOUJINDataTable '返却データセットデータテーブル
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DB操作オブジェクト
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDRENKEIHOUJINDataTable


        With stbSql

            .Length = 0
            .Append(" SELECT ")
            ' Only KiSuu is selected, defaulting to 0 when NULL. Every td_RenkeiHoujin row for the
            ' key is returned, with no ordering.
            .Append("   ISNULL(KiSuu, 0)  AS KiSuu ")
            .Append(" FROM td_RenkeiHoujin ")
            .Append(" WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

        End With


        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' A failure here becomes Nothing, and SetKisuuData returns False.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        Return ddteRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrKingakuTani">金額単位区分</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetHedData(ByVal vstrLicenseNo As String, _
                                ByVal vdecBunsekiRenban As Decimal, _
                                ByVal vstrKingakuTani As String, _
                                ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   基本情報データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDDataTable
        ' The edit code is fixed at "2". Only the unit code comes from the caller, and it is
        ' applied to the header's money columns.
        ddteRptZaimuKyoukaSimu = Select_tdHed(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        ' Returning before Rows.Clear leaves any earlier contents of the target table in place
        ' when the query fails.
        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If


        '----------------------------------------
        '   基本情報データセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCHED.Rows.Clear()
        ' Clearing first and then copying row by row means repeated calls replace the table
        ' instead of appending to it. With zero source rows the table ends up empty.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            ' The new row is created from the report table itself, because an ADO.NET DataRow
            ' belongs to one table and cannot be added to a different table directly. Its fields
            ' are then copied one by one.
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDRow = rdsMain.TDZAIKYOUKACALCHED.NewTDZAIKYOUKACALCHEDRow

            dr.ShiyouNensuCd = ddteRptZaimuKyoukaSimu(i).ShiyouNensuCd    '使用年数
            dr.ShiyouchiCd = ddteRptZaimuKyoukaSimu(i).ShiyouchiCd        '使用地
            dr.SonkinRitu = ddteRptZaimuKyoukaSimu(i).SonkinRitu          '損金率
            dr.NenHokenryou = ddteRptZaimuKyoukaSimu(i).NenHokenryou      '年保険料
            dr.KaiyakuNen = ddteRptZaimuKyoukaSimu(i).KaiyakuNen          '解約年
            dr.HenreiRituCd = ddteRptZaimuKyoukaSimu(i).HenreiRituCd      '返戻率CD
            dr.HokenRuikei = ddteRptZaimuKyoukaSimu(i).HokenRuikei        '保険料累計額
            dr.HenreiGaku = ddteRptZaimuKyoukaSimu(i).HenreiGaku          '返戻額
            dr.SetuzeiGaku = ddteRptZaimuKyoukaSimu(i).SetuzeiGaku        '節税額
            dr.FutanHokenGaku = ddteRptZaimuKyoukaSimu(i).FutanHokenGaku  '実質負担保険料額
            dr.FutanHokenRitu = ddteRptZaimuKyoukaSimu(i).FutanHokenRitu  '実質負担保険料率
            dr.SiyouNensu = ddteRptZaimuKyoukaSimu(i).SiyouNensu          '使用年数
            dr.Siyouchi = ddteRptZaimuKyoukaSimu(i).Siyouchi              '使用地

            ' The row is added only after all columns have been set, so each added row is
            ' complete.
            rdsMain.TDZAIKYOUKACALCHED.Rows.Add(dr)
        Next

        ' True only means that the query ran. An empty header result also returns True.
        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrKingakuTani">金額単位区分</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetRiekiData(ByVal vstrLicenseNo As String, _
                                  ByVal vdecBunsekiRenban As Decimal, _
                                  ByVal vstrKingakuTani As String, _
                                  ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   損益データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCRIEKIDataTable
        ' Loads the profit and loss rows with edit code "2" and the caller's unit code.
        ddteRptZaimuKyoukaSimu = Select_tdRieki(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If

        '----------------------------------------
        '   損益データセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCRIEKI.Rows.Clear()
        ' Copies RowNo, the summary-item code, the ten amounts and the name. The unique-item and
        ' reference-kind codes selected by the query are not carried into this table.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCRIEKIRow = rdsMain.TDZAIKYOUKACALCRIEKI.NewTDZAIKYOUKACALCRIEKIRow
            dr.RowNo = ddteRptZaimuKyoukaSimu(i).RowNo
            dr.YouyakuKmkCd = ddteRptZaimuKyoukaSimu(i).YouyakuKmkCd
            dr.KinGaku1 = ddteRptZaimuKyoukaSimu(i).KinGaku1
            dr.KinGaku2 = ddteRptZaimuKyoukaSimu(i).KinGaku2
            dr.KinGaku3 = ddteRptZaimuKyoukaSimu(i).KinGaku3
            dr.KinGaku4 = ddteRptZaimuKyoukaSimu(i).KinGaku4
            dr.KinGaku5 = ddteRptZaimuKyoukaSimu(i).KinGaku5
            dr.KinGaku6 = ddteRptZaimuKyoukaSimu(i).KinGaku6
            dr.KinGaku7 = ddteRptZaimuKyoukaSimu(i).KinGaku7
            dr.KinGaku8 = ddteRptZaimuKyoukaSimu(i).KinGaku8
            dr.KinGaku9 = ddteRptZaimuKyoukaSimu(i).KinGaku9
            dr.KinGaku10 = ddteRptZaimuKyoukaSimu(i).KinGaku10
            ' KmkNm may be NULL when KmkRefKbnCd was neither '1' nor '2' (the CASE has no ELSE).
            ' The typed row assignment receives that value exactly as the query returned it.
            dr.KmkNm = ddteRptZaimuKyoukaSimu(i).KmkNm

            rdsMain.TDZAIKYOUKACALCRIEKI.Rows.Add(dr)
        Next

        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetHenreiRituData(ByVal vstrLicenseNo As String, _
                                       ByVal vdecBunsekiRenban As Decimal, _
                                       ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   返戻率データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIRITUDataTable
        ' The code is filled from the header table that SetHedData has already populated in
        ' rdsMain.
        Dim strHenreiRituCd As String = String.Empty

        '基本情報データ[td_ZaiKyoukaCalcHed]より、指定返戻率を意味するコード値を編集
        strHenreiRituCd = rdsMain.TDZAIKYOUKACALCHED(0).HenreiRituCd

        '返戻率データ[td_ZaiKyoukaCalcHenreiRitu]を上記コード値で条件指定し取得
        ddteRptZaimuKyoukaSimu = Select_tdHenreiRitu(vstrLicenseNo _
                                                     , vdecBunsekiRenban _
                                                     , "2" _
                                                     , strHenreiRituCd)

        ' A Nothing result means the query failed. An unknown rate code instead gives an empty
        ' table and the method still returns True.
        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If

        '----------------------------------------
        '   返戻率データセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCHENREIRITU.Rows.Clear()
        ' Each matching rate row is copied in full. The query has no ORDER BY, so if several rows
        ' match, they keep the order the database returned them in.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIRITURow = rdsMain.TDZAIKYOUKACALCHENREIRITU.NewTDZAIKYOUKACALCHENREIRITURow

            dr.Ritu1 = ddteRptZaimuKyoukaSimu(i).Ritu1
            dr.Ritu2 = ddteRptZaimuKyoukaSimu(i).Ritu2
            dr.Ritu3 = ddteRptZaimuKyoukaSimu(i).Ritu3
            dr.Ritu4 = ddteRptZaimuKyoukaSimu(i).Ritu4
            dr.Ritu5 = ddteRptZaimuKyoukaSimu(i).Ritu5
            dr.Ritu6 = ddteRptZaimuKyoukaSimu(i).Ritu6
            dr.Ritu7 = ddteRptZaimuKyoukaSimu(i).Ritu7
            dr.Ritu8 = ddteRptZaimuKyoukaSimu(i).Ritu8
            dr.Ritu9 = ddteRptZaimuKyoukaSimu(i).Ritu9
            dr.Ritu10 = ddteRptZaimuKyoukaSimu(i).Ritu10

            rdsMain.TDZAIKYOUKACALCHENREIRITU.Rows.Add(dr)

        Next

        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrKingakuTani">金額単位区分</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetSimuData(ByVal vstrLicenseNo As String, _
                                  ByVal vdecBunsekiRenban As Decimal, _
                                  ByVal vstrKingakuTani As String, _
                                  ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   シミュレーションデータ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSIMUDataTable
        ' Loads the simulation rows with edit code "2" and the caller's unit code, in RowNo order.
        ddteRptZaimuKyoukaSimu = Select_tdSimu(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If

        '----------------------------------------
        '   シミュレーションデータセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCSIMU.Rows.Clear()
        ' Copies every simulation row unchanged, including both item codes and KmkRefKbnCd, into
        ' TDZAIKYOUKACALCSIMU.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSIMURow = rdsMain.TDZAIKYOUKACALCSIMU.NewTDZAIKYOUKACALCSIMURow
            dr.RowNo = ddteRptZaimuKyoukaSimu(i).RowNo
            dr.KmkRefKbnCd = ddteRptZaimuKyoukaSimu(i).KmkRefKbnCd
            dr.YouyakuKmkCd = ddteRptZaimuKyoukaSimu(i).YouyakuKmkCd
            dr.ZaiUniqueKmkCd = ddteRptZaimuKyoukaSimu(i).ZaiUniqueKmkCd
            dr.KinGaku1 = ddteRptZaimuKyoukaSimu(i).KinGaku1
            dr.KinGaku2 = ddteRptZaimuKyoukaSimu(i).KinGaku2
            dr.KinGaku3 = ddteRptZaimuKyoukaSimu(i).KinGaku3
            dr.KinGaku4 = ddteRptZaimuKyoukaSimu(i).KinGaku4
            dr.KinGaku5 = ddteRptZaimuKyoukaSimu(i).KinGaku5
            dr.KinGaku6 = ddteRptZaimuKyoukaSimu(i).KinGaku6
            dr.KinGaku7 = ddteRptZaimuKyoukaSimu(i).KinGaku7
            dr.KinGaku8 = ddteRptZaimuKyoukaSimu(i).KinGaku8
            dr.KinGaku9 = ddteRptZaimuKyoukaSimu(i).KinGaku9
            dr.KinGaku10 = ddteRptZaimuKyoukaSimu(i).KinGaku10
            dr.KmkNm = ddteRptZaimuKyoukaSimu(i).KmkNm

            rdsMain.TDZAIKYOUKACALCSIMU.Rows.Add(dr)
        Next

        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。(返戻額)
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrKingakuTani">金額単位区分</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetHenreiGakuData(ByVal vstrLicenseNo As String, _
                                  ByVal vdecBunsekiRenban As Decimal, _
                                  ByVal vstrKingakuTani As String, _
                                  ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   返戻額データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIGAKUDataTable
        ' Loads the refund-amount rows. Only their names come from a master table; no KmkRefKbnCd
        ' choice is involved.
        ddteRptZaimuKyoukaSimu = Select_tdHenreiGaku(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If

        '----------------------------------------
        '   返戻額データセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCHENREIGAKU.Rows.Clear()
        ' Copies each refund-amount row with its RowNo, unique-item code, ten amounts and master
        ' name.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHENREIGAKURow = rdsMain.TDZAIKYOUKACALCHENREIGAKU.NewTDZAIKYOUKACALCHENREIGAKURow
            dr.RowNo = ddteRptZaimuKyoukaSimu(i).RowNo
            dr.ZaiUniqueKmkCd = ddteRptZaimuKyoukaSimu(i).ZaiUniqueKmkCd
            dr.KinGaku1 = ddteRptZaimuKyoukaSimu(i).KinGaku1
            dr.KinGaku2 = ddteRptZaimuKyoukaSimu(i).KinGaku2
            dr.KinGaku3 = ddteRptZaimuKyoukaSimu(i).KinGaku3
            dr.KinGaku4 = ddteRptZaimuKyoukaSimu(i).KinGaku4
            dr.KinGaku5 = ddteRptZaimuKyoukaSimu(i).KinGaku5
            dr.KinGaku6 = ddteRptZaimuKyoukaSimu(i).KinGaku6
            dr.KinGaku7 = ddteRptZaimuKyoukaSimu(i).KinGaku7
            dr.KinGaku8 = ddteRptZaimuKyoukaSimu(i).KinGaku8
            dr.KinGaku9 = ddteRptZaimuKyoukaSimu(i).KinGaku9
            dr.KinGaku10 = ddteRptZaimuKyoukaSimu(i).KinGaku10
            dr.KmkNm = ddteRptZaimuKyoukaSimu(i).KmkNm

            rdsMain.TDZAIKYOUKACALCHENREIGAKU.Rows.Add(dr)
        Next

        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。(差額)
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrKingakuTani">金額単位区分</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetSaGakuData(ByVal vstrLicenseNo As String, _
                                  ByVal vdecBunsekiRenban As Decimal, _
                                  ByVal vstrKingakuTani As String, _
                                  ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   差額データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSAGAKUDataTable
        ' Loads the difference rows, whose amounts the query converts with unit code "2".
        ddteRptZaimuKyoukaSimu = Select_tdSaGaku(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If

        '----------------------------------------
        '   差額データセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCSAGAKU.Rows.Clear()
        ' Copies the amounts unchanged and builds the name from the master name plus a suffix
        ' chosen by position.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSAGAKURow = rdsMain.TDZAIKYOUKACALCSAGAKU.NewTDZAIKYOUKACALCSAGAKURow
            dr.RowNo = ddteRptZaimuKyoukaSimu(i).RowNo
            dr.ZaiUniqueKmkCd = ddteRptZaimuKyoukaSimu(i).ZaiUniqueKmkCd
            dr.KinGaku1 = ddteRptZaimuKyoukaSimu(i).KinGaku1
            dr.KinGaku2 = ddteRptZaimuKyoukaSimu(i).KinGaku2
            dr.KinGaku3 = ddteRptZaimuKyoukaSimu(i).KinGaku3
            dr.KinGaku4 = ddteRptZaimuKyoukaSimu(i).KinGaku4
            dr.KinGaku5 = ddteRptZaimuKyoukaSimu(i).KinGaku5
            dr.KinGaku6 = ddteRptZaimuKyoukaSimu(i).KinGaku6
            dr.KinGaku7 = ddteRptZaimuKyoukaSimu(i).KinGaku7
            dr.KinGaku8 = ddteRptZaimuKyoukaSimu(i).KinGaku8
            dr.KinGaku9 = ddteRptZaimuKyoukaSimu(i).KinGaku9
            dr.KinGaku10 = ddteRptZaimuKyoukaSimu(i).KinGaku10
            ' Only the first row, at index 0, gets "(B-A)"; every later row gets "(A-B)". For a
            ' two-row result, both rows named "X" become "X(B-A)" and "X(A-B)".
            If i = 0 Then
                dr.KmkNm = ddteRptZaimuKyoukaSimu(i).KmkNm & mstrSagakuBA
            Else
                dr.KmkNm = ddteRptZaimuKyoukaSimu(i).KmkNm & mstrSagakuAB
            End If

            rdsMain.TDZAIKYOUKACALCSAGAKU.Rows.Add(dr)
        Next

        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">ユーザーID</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <returns>True:データ有 False:データ無</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function funcSelectCntZaiKyoukaSimu(ByVal vstrLicenseNo As String, ByVal vintBunsekiRenban As Integer) As Boolean

        ' Unlike the other queries in this module, the serial number here arrives as an Integer,
        ' which is passed to SetSQLNum.
        Dim stbSql As New System.Text.StringBuilder
        ' This method has its own DBAccess, which is disposed in Finally whether the check
        ' succeeds, finds nothing or fails.
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim ddtZaimuKyoukaSimu As DataTable

        Try

            'DBオープン
            dbaAccess.DbConnect()

            'トランザクション開始
            dbaAccess.DbBeginTrans()

            'データ存在チェック
            '(SQL文の生成)
            With stbSql

                ' Only LicenseNo is selected, because the method needs nothing beyond whether any
                ' header row with edit code "2" exists for the key.
                .Append(" SELECT ")
                .Append("        LicenseNo ")
                .Append("   FROM td_ZaiKyoukaCalcHed ")
                .Append("  WHERE LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
                .Append("    AND BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vintBunsekiRenban))
                .Append("    AND RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr("2"))

            End With

            'Select文実行
            ddtZaimuKyoukaSimu = dbaAccess.DbSelectCount(stbSql.ToString())

            'データ件数チェック
            If ddtZaimuKyoukaSimu.Rows.Count <= 0 Then
                ' No matching header row means False.
                Return False
            End If

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
            ' A database error also returns False after the message is shown, so the caller sees
            ' the same result as when no data exists.
            Return False
        Finally
            'DBクローズ
            dbaAccess.DbDispose()
        End Try

        ' True once at least one header row was found.
        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。
    ''' </summary>
    ''' <param name="vstrLicenseNo">BPユーザーID</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetKisuuData(ByVal vstrLicenseNo As String, _
                                  ByVal vdecBunsekiRenban As Decimal, _
                                  ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   基本情報分析連携データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDRENKEIHOUJINDataTable
        ' Loads KiSuu for the same license and serial number, with edit code "2".
        ddteRptZaimuKyoukaSimu = Select_tdHojin(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2")

        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If

        '----------------------------------------
        '   基本情報分析連携データセット
        '----------------------------------------
        rdsMain.TDRENKEIHOUJIN.Rows.Clear()
        ' Copies each KiSuu value into its own row. With no source rows the table stays empty and
        ' the method still returns True.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            Dim dr As dstRptZaimuKyoukaSimu.TDRENKEIHOUJINRow = rdsMain.TDRENKEIHOUJIN.NewTDRENKEIHOUJINRow

            dr.KiSuu = ddteRptZaimuKyoukaSimu(i).KiSuu                  '基数

            rdsMain.TDRENKEIHOUJIN.Rows.Add(dr)
        Next

        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrKingakuTani">金額単位区分</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetSimuDataKaiyaku(ByVal vstrLicenseNo As String, _
                                  ByVal vdecBunsekiRenban As Decimal, _
                                  ByVal vstrKingakuTani As String, _
                                  ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   シミュレーションデータ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSIMUDataTable
        ' Both queries below run first, and the target table is cleared only after both have
        ' succeeded. A failure in either leaves TDZAIKYOUKACALCSIMUKAIYAKU untouched.
        ddteRptZaimuKyoukaSimu = Select_tdSimu(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If


        '----------------------------------------
        '   解約返戻金データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimuKaiyaku As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCKAIYAKUDataTable
        ' Cancellation rows come back in RowNo order. Row 0 supplies both the subtraction and the
        ' inserted row, and row i - 11 supplies each row past index 11.
        ddteRptZaimuKyoukaSimuKaiyaku = Select_tdKaiyaku(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        If ddteRptZaimuKyoukaSimuKaiyaku Is Nothing Then
            Return False
        End If

        '----------------------------------------
        '   シミュレーションデータセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCSIMUKAIYAKU.Rows.Clear()
        ' Worked example with 14 simulation rows numbered 1 to 14: indexes 0-8 keep RowNo 1-9, and
        ' an inserted row 10 follows index 8. Index 9 becomes RowNo 11 with the cancellation row 0
        ' amounts subtracted, and indexes 10-11 become 12-13. Indexes 12 and 13 become RowNo 2 +
        ' 12 = 14 and 3 + 12 = 15, taking amounts from cancellation rows 1 and 2.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSIMUKAIYAKURow = rdsMain.TDZAIKYOUKACALCSIMUKAIYAKU.NewTDZAIKYOUKACALCSIMUKAIYAKURow
            ' Shifts every row after index 8 down by one RowNo to leave room for the row inserted
            ' at the end of the iteration for index 8.
            If i <= mintYakuinData Then
                dr.RowNo = ddteRptZaimuKyoukaSimu(i).RowNo
            Else
                dr.RowNo = ddteRptZaimuKyoukaSimu(i).RowNo + 1
            End If

            ' For indexes 0 through 11, the codes, amounts and name all come from the simulation
            ' row.
            If i <= mintKaiyakuData Then       '解約返戻金がある行までのデータ
                dr.KmkRefKbnCd = ddteRptZaimuKyoukaSimu(i).KmkRefKbnCd
                dr.YouyakuKmkCd = ddteRptZaimuKyoukaSimu(i).YouyakuKmkCd
                dr.ZaiUniqueKmkCd = ddteRptZaimuKyoukaSimu(i).ZaiUniqueKmkCd
                dr.KinGaku1 = ddteRptZaimuKyoukaSimu(i).KinGaku1
                dr.KinGaku2 = ddteRptZaimuKyoukaSimu(i).KinGaku2
                dr.KinGaku3 = ddteRptZaimuKyoukaSimu(i).KinGaku3
                dr.KinGaku4 = ddteRptZaimuKyoukaSimu(i).KinGaku4
                dr.KinGaku5 = ddteRptZaimuKyoukaSimu(i).KinGaku5
                dr.KinGaku6 = ddteRptZaimuKyoukaSimu(i).KinGaku6
                dr.KinGaku7 = ddteRptZaimuKyoukaSimu(i).KinGaku7
                dr.KinGaku8 = ddteRptZaimuKyoukaSimu(i).KinGaku8
                dr.KinGaku9 = ddteRptZaimuKyoukaSimu(i).KinGaku9
                dr.KinGaku10 = ddteRptZaimuKyoukaSimu(i).KinGaku10
                dr.KmkNm = ddteRptZaimuKyoukaSimu(i).KmkNm

                ' Only index 9 is changed: each of the ten amounts becomes the simulation amount
                ' minus the same column of cancellation row 0. For example, 500 minus 120 gives
                ' 380. Select_tdSimu receives the caller's unit code, which
                ' funcSelectRptZaiKyoukaSimuData sets to "2", and Select_tdKaiyaku always uses
                ' "2", so both sides of the subtraction use the same unit code on that path.
                If i = minKeijoRieki Then       '計上損益から解約返戻金を減じる
                    dr.KinGaku1 = dr.KinGaku1 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku1
                    dr.KinGaku2 = dr.KinGaku2 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku2
                    dr.KinGaku3 = dr.KinGaku3 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku3
                    dr.KinGaku4 = dr.KinGaku4 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku4
                    dr.KinGaku5 = dr.KinGaku5 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku5
                    dr.KinGaku6 = dr.KinGaku6 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku6
                    dr.KinGaku7 = dr.KinGaku7 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku7
                    dr.KinGaku8 = dr.KinGaku8 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku8
                    dr.KinGaku9 = dr.KinGaku9 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku9
                    dr.KinGaku10 = dr.KinGaku10 - ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku10
                End If
            Else
                ' The row created at the top of the iteration is replaced by a fresh row here and
                ' is never added. Past index 11, the table is filled from the cancellation data.
                dr = rdsMain.TDZAIKYOUKACALCSIMUKAIYAKU.NewTDZAIKYOUKACALCSIMUKAIYAKURow
                ' The RowNo is taken from the simulation row at index i - 11, plus 12. When RowNo
                ' equals index + 1, index 12 gives 2 + 12 = 14, which directly follows 13 from
                ' index 11 after the shift.
                dr.RowNo = ddteRptZaimuKyoukaSimu(i - 11).RowNo + 12
                dr.KmkRefKbnCd = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KmkRefKbnCd
                dr.YouyakuKmkCd = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).YouyakuKmkCd
                dr.ZaiUniqueKmkCd = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).ZaiUniqueKmkCd
                dr.KinGaku1 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku1
                dr.KinGaku2 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku2
                dr.KinGaku3 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku3
                dr.KinGaku4 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku4
                dr.KinGaku5 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku5
                dr.KinGaku6 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku6
                dr.KinGaku7 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku7
                dr.KinGaku8 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku8
                dr.KinGaku9 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku9
                dr.KinGaku10 = ddteRptZaimuKyoukaSimuKaiyaku(i - 11).KinGaku10
                ' The name still comes from simulation row i, while the codes and amounts come
                ' from cancellation row i - 11.
                dr.KmkNm = ddteRptZaimuKyoukaSimu(i).KmkNm
            End If

            ' Each iteration adds exactly one row here. Index 8 also adds the extra row below, so
            ' the output has one more row than the simulation input once the loop passes index 8.
            rdsMain.TDZAIKYOUKACALCSIMUKAIYAKU.Rows.Add(dr)

            ' Inserted only after index 8 has been added. Its RowNo is that row's RowNo + 1, which
            ' is the gap left by the +1 shift applied to later rows.
            If i = mintYakuinData Then          '役員退職慰労金のデータを追加
                dr = rdsMain.TDZAIKYOUKACALCSIMUKAIYAKU.NewTDZAIKYOUKACALCSIMUKAIYAKURow
                dr.RowNo = ddteRptZaimuKyoukaSimu(i).RowNo + 1
                dr.KmkRefKbnCd = ddteRptZaimuKyoukaSimuKaiyaku(0).KmkRefKbnCd
                dr.YouyakuKmkCd = ddteRptZaimuKyoukaSimuKaiyaku(0).YouyakuKmkCd
                dr.ZaiUniqueKmkCd = ddteRptZaimuKyoukaSimuKaiyaku(0).ZaiUniqueKmkCd
                dr.KinGaku1 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku1
                dr.KinGaku2 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku2
                dr.KinGaku3 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku3
                dr.KinGaku4 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku4
                dr.KinGaku5 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku5
                dr.KinGaku6 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku6
                dr.KinGaku7 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku7
                dr.KinGaku8 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku8
                dr.KinGaku9 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku9
                dr.KinGaku10 = ddteRptZaimuKyoukaSimuKaiyaku(0).KinGaku10
                ' The inserted row carries the cancellation row 0 codes and amounts but takes its
                ' display name from mstrYakutaiIrou, not from any master table.
                dr.KmkNm = mstrYakutaiIrou

                rdsMain.TDZAIKYOUKACALCSIMUKAIYAKU.Rows.Add(dr)
            End If
        Next

        ' True once all rows are added. A short cancellation table would already have thrown while
        ' indexing, before reaching here.
        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。
    ''' </summary>
    ''' <param name="vstrLicenseNo">BPユーザーID</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrKingakuTani">金額単位区分</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetSaGakuDataKaiyaku(ByVal vstrLicenseNo As String, _
                                  ByVal vdecBunsekiRenban As Decimal, _
                                  ByVal vstrKingakuTani As String, _
                                  ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   解約返戻金データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCKAIYAKUDataTable
        ' Reads the cancellation rows in RowNo order. The positions used below are fixed indexes
        ' into that order.
        ddteRptZaimuKyoukaSimu = Select_tdKaiyaku(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If

        '----------------------------------------
        '   差額データセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCSAGAKUKAIYAKU.Rows.Clear()
        ' Always builds exactly two rows, from cancellation indexes 4 and 5. A table with fewer
        ' than six rows throws on indexing instead of returning False.
        For i As Integer = 0 To 1
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCSAGAKUKAIYAKURow = rdsMain.TDZAIKYOUKACALCSAGAKUKAIYAKU.NewTDZAIKYOUKACALCSAGAKUKAIYAKURow
            ' The output RowNo is renumbered to 1 and 2, independent of the source RowNo.
            dr.RowNo = i + 1
            dr.ZaiUniqueKmkCd = ddteRptZaimuKyoukaSimu(i + 4).ZaiUniqueKmkCd
            dr.KinGaku1 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku1
            dr.KinGaku2 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku2
            dr.KinGaku3 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku3
            dr.KinGaku4 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku4
            dr.KinGaku5 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku5
            dr.KinGaku6 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku6
            dr.KinGaku7 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku7
            dr.KinGaku8 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku8
            dr.KinGaku9 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku9
            dr.KinGaku10 = ddteRptZaimuKyoukaSimu(i + 4).KinGaku10
            ' Index 0 (source row 4) gets "(C-A)" and index 1 (source row 5) gets "(A-C)", both
            ' appended to the master name from the query.
            If i = 0 Then
                dr.KmkNm = ddteRptZaimuKyoukaSimu(i + 4).KmkNm & mstrSagakuCA
            Else
                dr.KmkNm = ddteRptZaimuKyoukaSimu(i + 4).KmkNm & mstrSagakuAC
            End If

            rdsMain.TDZAIKYOUKACALCSAGAKUKAIYAKU.Rows.Add(dr)
        Next

        ' Returns True whenever the query succeeded and rows 4 and 5 existed.
        Return True

    End Function

    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスナンバー</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <param name="vstrKingakuTani">表示単位指定</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdKaiyaku(ByVal vstrLicenseNo As String, _
                                      ByVal vdecBunsekiRenban As Decimal, _
                                      ByVal vstrRenkeiEditKbnCd As String, _
                                      ByVal vstrKingakuTani As String) As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCKAIYAKUDataTable

        ' Result holding the cancellation rows used by both cancellation Set methods; each of them
        ' queries it separately.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCKAIYAKUDataTable '返却データセットデータテーブル
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DB操作オブジェクト
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCKAIYAKUDataTable


        With stbSql

            .Length = 0
            .Append(" SELECT ")
            ' Unlike the difference query, this query also returns KmkRefKbnCd and YouyakuKmkCd,
            ' which SetSimuDataKaiyaku copies into its merged rows.
            .Append("        ISNULL(Ka.RowNo, 0)            AS RowNo ")
            .Append("      , ISNULL(Ka.KmkRefKbnCd, '')     AS KmkRefKbnCd ")
            .Append("      , ISNULL(Ka.YouyakuKmkCd, '')    AS YouyakuKmkCd ")
            .Append("      , ISNULL(Ka.ZaiUniqueKmkCd, '')  AS ZaiUniqueKmkCd ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku1, 0), ")
            ' The amounts are converted with the fixed unit code "2", matching the code that
            ' funcSelectRptZaiKyoukaSimuData passes for the simulation amounts they are merged
            ' with.
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku1 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku2, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku2 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku3, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku3 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku4, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku4 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku5, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku5 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku6, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku6 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku7, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku7 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku8, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku8 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku9, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku9 ")
            .Append("      , dbo.f_ChgTaniKingaku(ISNULL(Ka.KinGaku10, 0), ")
            .Append(DBConvert.SetSQLStr("2")).Append(") AS KinGaku10 ")
            ' The name always comes from the unique-item master, even for rows whose KmkRefKbnCd
            ' points elsewhere. SetSimuDataKaiyaku does not use this name for merged rows past
            ' index 11.
            .Append("      , ISNULL(Za.ObjNml, '')          AS KmkNm ")
            .Append("   FROM td_ZaiKyoukaCalcKaiyaku Ka ")
            .Append("    LEFT JOIN tm_ZaiKyoukaCalcUniqueKmk Za ")
            .Append("           ON Za.ObjCd     = Ka.ZaiUniqueKmkCd ")
            .Append("  WHERE Ka.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("    AND Ka.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("    AND Ka.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            ' The RowNo order fixes the positions 0, 4, 5 and i - 11 that the two cancellation Set
            ' methods rely on.
            .Append("  ORDER BY Ka.RowNo ")

        End With


        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' A failure is shown and returned as Nothing, and the calling Set method returns
            ' False.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        Return ddteRptZaimuKyoukaSimu

    End Function

    ''' <summary>
    ''' レポート用のデータをセットします。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrKingakuTani">金額単位区分</param>
    ''' <param name="rdsMain">セットするデータセット</param>
    ''' <returns>成功可否</returns>
    ''' <remarks></remarks>
    Private Function SetHedKaiyakuData(ByVal vstrLicenseNo As String, _
                                ByVal vdecBunsekiRenban As Decimal, _
                                ByVal vstrKingakuTani As String, _
                                ByRef rdsMain As dstRptZaimuKyoukaSimu) As Boolean

        '----------------------------------------
        '   基本情報データ取得
        '----------------------------------------
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDKAIDataTable
        ' Reads the header's cancellation-side columns with edit code "2" and the caller's unit
        ' code.
        ddteRptZaimuKyoukaSimu = Select_tdHedKaiyaku(vstrLicenseNo _
                                               , vdecBunsekiRenban _
                                               , "2" _
                                               , vstrKingakuTani)

        If ddteRptZaimuKyoukaSimu Is Nothing Then
            Return False
        End If


        '----------------------------------------
        '   基本情報データセット
        '----------------------------------------
        rdsMain.TDZAIKYOUKACALCHEDKAI.Rows.Clear()
        ' Copies each header row. The code, unit and rate fields are copied as in SetHedData,
        ' while the totals, refund, saving and burden values come from the columns ending in Kai.
        For i As Integer = 0 To ddteRptZaimuKyoukaSimu.Rows.Count - 1
            Dim dr As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDKAIRow = rdsMain.TDZAIKYOUKACALCHEDKAI.NewTDZAIKYOUKACALCHEDKAIRow

            dr.ShiyouNensuCd = ddteRptZaimuKyoukaSimu(i).ShiyouNensuCd    '使用年数
            dr.ShiyouchiCd = ddteRptZaimuKyoukaSimu(i).ShiyouchiCd        '使用地
            dr.SonkinRitu = ddteRptZaimuKyoukaSimu(i).SonkinRitu          '損金率
            dr.NenHokenryou = ddteRptZaimuKyoukaSimu(i).NenHokenryou      '年保険料
            dr.KaiyakuNen = ddteRptZaimuKyoukaSimu(i).KaiyakuNen          '解約年
            dr.HenreiRituCd = ddteRptZaimuKyoukaSimu(i).HenreiRituCd                '返戻率CD
            ' These Kai columns are filled only here. TDZAIKYOUKACALCHED keeps the columns without
            ' the suffix.
            dr.HokenRuikeiKai = ddteRptZaimuKyoukaSimu(i).HokenRuikeiKai            '保険料累計額
            dr.HenreiGakuKai = ddteRptZaimuKyoukaSimu(i).HenreiGakuKai              '返戻額
            dr.SetuzeiGakuKai = ddteRptZaimuKyoukaSimu(i).SetuzeiGakuKai            '節税額
            dr.FutanHokenGakuKai = ddteRptZaimuKyoukaSimu(i).FutanHokenGakuKai      '実質負担保険料額
            dr.FutanHokenRituKai = ddteRptZaimuKyoukaSimu(i).FutanHokenRituKai      '実質負担保険料率
            dr.SiyouNensu = ddteRptZaimuKyoukaSimu(i).SiyouNensu          '使用年数
            dr.Siyouchi = ddteRptZaimuKyoukaSimu(i).Siyouchi              '使用地

            ' Empty header results leave this table empty while the method still returns True.
            rdsMain.TDZAIKYOUKACALCHEDKAI.Rows.Add(dr)
        Next

        Return True

    End Function
    ''' <summary>
    ''' レポート用のデータを取得します。
    ''' </summary>
    ''' <param name="vstrLicenseNo">事務所コード</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携時編集区分コード</param>
    ''' <param name="vstrKingakuTani">表示単位指定</param>
    ''' <returns>取得したデータセット</returns>
    ''' <remarks></remarks>
    Private Function Select_tdHedKaiyaku(ByVal vstrLicenseNo As String, _
                                ByVal vdecBunsekiRenban As Decimal, _
                                ByVal vstrRenkeiEditKbnCd As String, _
                                ByVal vstrKingakuTani As String) As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDKAIDataTable

        ' Result holding the header's cancellation-side columns, mirroring Select_tdHed column for
        ' column.
        Dim ddteRptZaimuKyoukaSimu As dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDKAIDataTable 'データセットデータテーブル
        Dim dbaAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)       'DBアクセス
        Dim stbSql As New System.Text.StringBuilder     'SQL文

        ' An empty typed table gives DbSelect the schema to fill, and DbSelect's result replaces
        ' it.
        ddteRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu.TDZAIKYOUKACALCHEDKAIDataTable

        'SQL文の生成
        With stbSql

            .Length = 0
            ' The query is the same as Select_tdHed except that the money columns and the burden
            ' rate are read from the columns ending in Kai. The same master-name joins and the
            ' same refund-rate join for SonkinRitu are kept.
            .Append(" SELECT ")
            .Append("   ISNULL(He.ShiyouNensuCd, '')  AS ShiyouNensuCd ")
            .Append("  ,ISNULL(He.ShiyouchiCd, '')    AS ShiyouchiCd ")
            .Append("  ,ISNULL(Hr.SonkinRitu, 0)      AS SonkinRitu ")
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.NenHokenryou, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS NenHokenryou ")
            .Append("  ,ISNULL(He.KaiyakuNen, 0)      AS KaiyakuNen ")
            .Append("  ,ISNULL(He.HenreiRituCd, '')   AS HenreiRituCd ")
            ' The Kai money columns go through dbo.f_ChgTaniKingaku with the caller's unit code.
            ' FutanHokenRituKai, further down, gets only ISNULL.
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.HokenRuikeiKai, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS HokenRuikeiKai ")
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.HenreiGakuKai, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS HenreiGakuKai ")
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.SetuzeiGakuKai, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS SetuzeiGakuKai ")
            .Append("  ,dbo.f_ChgTaniKingaku(ISNULL(He.FutanHokenGakuKai, 0), ")
            .Append(DBConvert.SetSQLStr(vstrKingakuTani)).Append(") AS FutanHokenGakuKai ")
            .Append("  ,ISNULL(He.FutanHokenRituKai, 0)  AS FutanHokenRituKai ")
            .Append("  ,ISNULL(Sn.ObjNml, '')         AS SiyouNensu ")
            .Append("  ,ISNULL(St.ObjNml, '')         AS Siyouchi ")
            .Append(" FROM td_ZaiKyoukaCalcHed He ")
            .Append(" LEFT JOIN tm_SiyouNensu Sn ")
            .Append("        ON Sn.ObjCd = ShiyouNensuCd ")
            .Append(" LEFT JOIN tm_Siyouti St ")
            .Append("        ON St.ObjCd = ShiyouchiCd   ")
            ' SonkinRitu again comes from the refund-rate row for the header's own HenreiRituCd,
            ' within the same license, serial number and edit code, and becomes 0 when no rate row
            ' matches.
            .Append(" LEFT JOIN td_ZaiKyoukaCalcHenreiRitu Hr ")
            .Append("        ON He.HenreiRituCd = Hr.HenreiRituCd   ")
            .Append("       AND Hr.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("       AND Hr.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("       AND Hr.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
            .Append(" WHERE He.LicenseNo       = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            .Append("   AND He.BunsekiRenban   = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            .Append("   AND He.RenkeiEditKbnCd = ").Append(DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))
        End With


        ' The connection opened here is released in Finally on every path.
        Try
            'DB接続
            dbaAccess.DbConnect()

            'SQLの実行
            ddteRptZaimuKyoukaSimu = dbaAccess.DbSelect(stbSql.ToString(), ddteRptZaimuKyoukaSimu)

        Catch ex As Exception
            ' The error is shown and Nothing is returned, which SetHedKaiyakuData turns into False
            ' and funcSelectRptZaiKyoukaSimuData into Nothing.
            Call ShowExErrorMsg(ex)
            Return Nothing
        Finally
            'DB切断
            dbaAccess.DbDispose()
        End Try

        ' Returns all matching header rows, or an empty table when the key has no header.
        Return ddteRptZaimuKyoukaSimu

    End Function

End Module
