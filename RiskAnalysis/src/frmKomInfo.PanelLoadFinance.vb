' Loads the debt-excess panel of frmKomInfo: it reads one period-month record and four amount
' queries, then fills the P/L and B/S grids and sets their locks. PanelLoad_Zaimu keeps the first
' P/L and B/S amount sets in mdtRkKinPLOrg and mdtRkKinBSOrg, and uses them as fallbacks when the
' second sets come back empty. The second sets fill grdPL and grdBS. CalcZaimuSumKmk runs only
' after both grids are filled, and styles and edit locks are applied after it by fixed row number.
' The method then keeps copies of the displayed tables in mdtRkKinPL and mdtRkKinBS, and records
' the forecast option state for later change detection.
Option Explicit On
Option Strict On

Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid
Imports RiskAnalysis.EnumType

Partial Public Class frmKomInfo
    Inherits frmBaseForm

#Region "債務超過パネル読込処理"
    ''' -----------------------------------------------------------------------
    ''' <summary>
    '''     債務超過パネル読込処理 </summary>
    ''' <returns>True：成功、False：失敗</returns>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------
    Private Function PanelLoad_Zaimu() As Boolean

        ' Only row 0 of this table is read; it supplies the period numbers and month counts for
        ' the option captions and the grid headers.
        Dim dtb連携期別月数 As dstKomInfo.TDRENKEIKIMONTHDataTable     '分析連携：連携期別月数
        ' The second amount sets, or the first sets as fallback, are the source of both grid
        ' bodies and of the copies stored in mdtRkKinPL and mdtRkKinBS at the end.
        Dim dtb連携金額PL As dstKomInfo.TDRENKEIKINGAKUDataTable       '分析連携：連携金額：P/L
        Dim dtb連携金額BS As dstKomInfo.TDRENKEIKINGAKUDataTable       '分析連携：連携金額：B/S

        ' Failure takes two forms. A query that returns Nothing makes the method return False,
        ' while an empty result throws and the Catch passes the exception on to the caller. The
        ' Finally block runs in both cases.
        Try

            '連携期別月数データの取得
            dtb連携期別月数 = basKomInfo.Select_tdRenkeiKiMonth(fpParams.strLicenseNo, _
                                                               fpParams.decBunsekiRenban)

            '取得できなかった場合
            If dtb連携期別月数 Is Nothing Then
                ' An early return leaves the grids untouched, but Finally still stores
                ' optYosokuYosan.Checked as it stood before this load.
                Return False
            End If

            'データが１件も存在しない場合
            If dtb連携期別月数.Rows.Count = 0 Then
                ' An empty period table is an error rather than a blank panel; this check also
                ' guarantees that row 0 exists for the With blocks below.
                Throw New Exception("分析連携期別月数データが存在しません。")
            End If

            '連携金額データの取得（P/L）
            mdtRkKinPLOrg = basKomInfo.Select_tdRenkeiKingaku(fpParams.strLicenseNo, _
                                                                fpParams.decBunsekiRenban, _
                                                                CDec("1"), _
                                                                "2")

            '取得できなかった場合
            If mdtRkKinPLOrg Is Nothing Then
                ' The first P/L set goes into a form-level field instead of a local, because it is
                ' the fallback source used further down.
                Return False
            End If

            'データが１件も存在しない場合
            If mdtRkKinPLOrg.Rows.Count = 0 Then
                ' Unlike the second sets, the first sets must contain rows, since they are the
                ' fallback.
                Throw New Exception("分析連携金額データが存在しません。")
            End If

            '連携金額データの取得（B/S）
            mdtRkKinBSOrg = basKomInfo.Select_tdRenkeiKingaku(fpParams.strLicenseNo, _
                                                                fpParams.decBunsekiRenban, _
                                                                CDec("1"), _
                                                                "1")

            '取得できなかった場合
            If mdtRkKinBSOrg Is Nothing Then
                Return False
            End If

            'データが１件も存在しない場合
            If mdtRkKinBSOrg.Rows.Count = 0 Then
                Throw New Exception("分析連携金額データが存在しません。")
            End If

            '連携金額データの取得（P/L）
            dtb連携金額PL = basKomInfo.Select_tdRenkeiKingaku(fpParams.strLicenseNo, _
                                                                fpParams.decBunsekiRenban, _
                                                                CDec("2"), _
                                                                "2")

            '取得できなかった場合
            If dtb連携金額PL Is Nothing Then
                ' Nothing here stops the load, but an empty second set is accepted and replaced
                ' below.
                Return False
            End If

            'データが１件も存在しない場合
            If dtb連携金額PL.Rows.Count = 0 Then

                'クリア（列定義の保持）
                dtb連携金額PL.Clear()

                '連携金額データの取得（要約科目コードの取得）
                dtb連携金額PL = CType(mdtRkKinPLOrg.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

                '比例配分の場合、比例配分金額をセット
                If mdtBunH(0).YosanHireiHaibunKbnCd.Equals("2") Then
                    ' When the second P/L set has no rows, the table becomes a copy of the first
                    ' set, so the grid still shows one row per summary item with its code. With
                    ' YosanHireiHaibunKbnCd "2", each copy row takes RenKeiKinYosan from the
                    ' original's RenKeiKinYosanHireiHaibun, by the same index, since Copy keeps
                    ' row order. For example, 1,200 in original row 0 becomes the 今期予測 value of
                    ' grid row 1. mdtBunH must hold at least one row.
                    For r_idx As Integer = 0 To dtb連携金額PL.Rows.Count - 1
                        dtb連携金額PL(r_idx).RenKeiKinYosan = mdtRkKinPLOrg(r_idx).RenKeiKinYosanHireiHaibun
                    Next
                End If
            End If

            '連携金額データの取得（B/S）
            dtb連携金額BS = basKomInfo.Select_tdRenkeiKingaku(fpParams.strLicenseNo, _
                                                                fpParams.decBunsekiRenban, _
                                                                CDec("2"), _
                                                                "1")

            '取得できなかった場合
            If dtb連携金額BS Is Nothing Then
                Return False
            End If

            'データが１件も存在しない場合
            If dtb連携金額BS.Rows.Count = 0 Then

                'クリア（列定義の保持）
                dtb連携金額BS.Clear()

                '連携金額データの取得（要約科目コードの取得）
                dtb連携金額BS = CType(mdtRkKinBSOrg.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

                '比例配分の場合、比例配分金額をセット
                If mdtBunH(0).YosanHireiHaibunKbnCd.Equals("2") Then
                    ' B/S uses the same fallback and the same per-row replacement as P/L when the
                    ' second B/S set is empty.
                    For r_idx As Integer = 0 To dtb連携金額BS.Rows.Count - 1
                        dtb連携金額BS(r_idx).RenKeiKinYosan = mdtRkKinBSOrg(r_idx).RenKeiKinYosanHireiHaibun
                    Next
                End If
            End If

            '最低表示桁数の取得
            mintKingakuKetaSu = Common.GetKingakuKetaSu(fpParams.strKinGakuTaniCd)


            '//////////////////////////////
            '// 既存データの読込
            '//////////////////////////////
            '期中データ採用区分
            If mdtBunH(0).KityuDataSaiyouKbnCd.Equals("1") Then
                ' Only the code "1" checks optKichuSuru; every other value checks optKichuSinai,
                ' and that choice later decides whether column 7 is locked in every row.
                optKichuSuru.Checked = True
            Else
                optKichuSinai.Checked = True
            End If

            ' Both captions cover a span of periods. For example, with Bf5 = 25, Bf4 = 26, Bf1 =
            ' 29 and TouKi = 30, they read "25期～29期…" and "26期～30期…".
            With dtb連携期別月数(0)
                ' 使用しない場合は、最低期～前期のデータを使用する
                optKichuSinai.Text = .RenKeiKiNoBf5.ToString & "期～" & .RenKeiKiNoBf1.ToString & "期のデータを使用する"

                ' 使用する場合は、最低期～当期のデータを使用する
                optKichuSuru.Text = .RenKeiKiNoBf4.ToString & "期～" & .RenKeiKiNoTouKi.ToString & "期のデータを使用する"

            End With

            '予算、比例配分区分
            If mdtBunH(0).YosanHireiHaibunKbnCd.Equals("1") Then
                ' Only "1" checks optYosokuYosan; Finally saves this state into
                ' mblnIsYosokuYosanChecked.
                optYosokuYosan.Checked = True
            Else
                optYosokuHirei.Checked = True
            End If

            '連携期別月数データを一覧に設定する
            If dtb連携期別月数.Rows.Count > 0 Then
                With dtb連携期別月数(0)
                    'P/L
                    '要約科目
                    grdPL.SetData(0, 0, "要約科目", False)
                    ' Row 0 is the header. Columns 1 to 6 run from the oldest period (Bf5) to the
                    ' current one (TouKi), and each label is built by Common.FormatDispKi from a
                    ' period number and a month count.
                    grdPL.SetData(0, 1, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf5), Convert.ToInt32((.RenKeiMonthBf5))), False)
                    grdPL.SetData(0, 2, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf4), Convert.ToInt32((.RenKeiMonthBf4))), False)
                    grdPL.SetData(0, 3, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf3), Convert.ToInt32((.RenKeiMonthBf3))), False)
                    grdPL.SetData(0, 4, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf2), Convert.ToInt32((.RenKeiMonthBf2))), False)
                    grdPL.SetData(0, 5, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf1), Convert.ToInt32((.RenKeiMonthBf1))), False)
                    ' Column 6 gets an extra marker because it holds the mid-period amounts
                    ' (RenKeiKinKityu), not a closed period.
                    grdPL.SetData(0, 6, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoTouKi), Convert.ToInt32((.RenKeiMonthTouKi))) & "　期中", False)
                    grdPL.SetData(0, 7, "今期予測", False)

                    'B/S
                    '要約科目
                    grdBS.SetData(0, 0, "要約科目", False)
                    ' The B/S headers match the P/L headers, so a column index means the same
                    ' period in both grids.
                    grdBS.SetData(0, 1, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf5), Convert.ToInt32((.RenKeiMonthBf5))), False)
                    grdBS.SetData(0, 2, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf4), Convert.ToInt32((.RenKeiMonthBf4))), False)
                    grdBS.SetData(0, 3, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf3), Convert.ToInt32((.RenKeiMonthBf3))), False)
                    grdBS.SetData(0, 4, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf2), Convert.ToInt32((.RenKeiMonthBf2))), False)
                    grdBS.SetData(0, 5, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoBf1), Convert.ToInt32((.RenKeiMonthBf1))), False)
                    grdBS.SetData(0, 6, Common.FormatDispKi(Convert.ToInt32(.RenKeiKiNoTouKi), Convert.ToInt32((.RenKeiMonthTouKi))) & "　期中", False)
                    grdBS.SetData(0, 7, "今期予測", False)
                End With
            End If

            'P/Lグリッドの行数を設定
            grdPL.Rows.Count = dtb連携金額PL.Rows.Count + 1

            '連携金額データを一覧に設定する
            For r_idx As Integer = 1 To dtb連携金額PL.Rows.Count
                ' Grid row r_idx shows table row r_idx - 1 because grid row 0 is the header; the
                ' row count was set to table rows + 1 just before, so each target row exists.
                With dtb連携金額PL(r_idx - 1)
                    grdPL.SetData(r_idx, 0, .KmkNml, False)
                    ' Each amount is converted by Common.ChgTaniKingaku with the unit code and
                    ' formatted "#,0", so a converted 1234567 is shown as "1,234,567" with no
                    ' decimal places.
                    grdPL.SetData(r_idx, 1, Common.ChgTaniKingaku(.RenKeiKinBf5, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdPL.SetData(r_idx, 2, Common.ChgTaniKingaku(.RenKeiKinBf4, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdPL.SetData(r_idx, 3, Common.ChgTaniKingaku(.RenKeiKinBf3, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdPL.SetData(r_idx, 4, Common.ChgTaniKingaku(.RenKeiKinBf2, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdPL.SetData(r_idx, 5, Common.ChgTaniKingaku(.RenKeiKinBf1, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdPL.SetData(r_idx, 6, Common.ChgTaniKingaku(.RenKeiKinKityu, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdPL.SetData(r_idx, 7, Common.ChgTaniKingaku(.RenKeiKinYosan, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    ' Column 8 carries YouyakuKmkCd, so the item code travels with each grid row
                    ' next to the name in column 0.
                    grdPL.SetData(r_idx, 8, .YouyakuKmkCd, False)
                End With
            Next

            'B/Sグリッドの行数を設定
            grdBS.Rows.Count = dtb連携金額BS.Rows.Count + 1

            '連携金額データを一覧に設定する
            For r_idx As Integer = 1 To dtb連携金額BS.Rows.Count
                ' The B/S rows follow the table's order exactly, so the fixed row numbers used for
                ' locking below depend on that order.
                With dtb連携金額BS(r_idx - 1)
                    grdBS.SetData(r_idx, 0, .KmkNml, False)
                    grdBS.SetData(r_idx, 1, Common.ChgTaniKingaku(.RenKeiKinBf5, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdBS.SetData(r_idx, 2, Common.ChgTaniKingaku(.RenKeiKinBf4, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdBS.SetData(r_idx, 3, Common.ChgTaniKingaku(.RenKeiKinBf3, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdBS.SetData(r_idx, 4, Common.ChgTaniKingaku(.RenKeiKinBf2, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdBS.SetData(r_idx, 5, Common.ChgTaniKingaku(.RenKeiKinBf1, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdBS.SetData(r_idx, 6, Common.ChgTaniKingaku(.RenKeiKinKityu, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdBS.SetData(r_idx, 7, Common.ChgTaniKingaku(.RenKeiKinYosan, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
                    grdBS.SetData(r_idx, 8, .YouyakuKmkCd, False)
                End With
            Next

            '★差分行の初期表示設定
            grdSabun.SetData(0, 0, "入力差分", False)

            '合計行明細部を計算し、合計行を計算（債務超過）
            Call CalcZaimuSumKmk()

            '//////////////////////////////
            '// グリッド初期設定
            '//////////////////////////////
            '▽P/L
            'すべて「色を設定、入力不可」
            For c_idx As Integer = 1 To 6
                ' Columns 1 to 6 are locked in every data row; only column 7, the 今期予測 column,
                ' gets ConfigStyle next.
                For r_idx As Integer = 1 To grdPL.Rows.Count - 1
                    Call Common.SetGridColorStyle(grdPL, r_idx, c_idx, Common.penmSetGridStyle.Lock)
                Next
            Next
            'B/S
            'すべて「色を設定、入力不可」
            For c_idx As Integer = 1 To 6
                For r_idx As Integer = 1 To grdBS.Rows.Count - 1
                    Call Common.SetGridColorStyle(grdBS, r_idx, c_idx, Common.penmSetGridStyle.Lock)
                Next
            Next

            '今期予測列のスタイルを設定
            For r_idx As Integer = 1 To grdPL.Rows.Count - 1
                Call Common.SetGridColorStyle(grdPL, r_idx, 7, Common.penmSetGridStyle.ConfigStyle)
            Next
            '今期予測列のスタイルを設定
            For r_idx As Integer = 1 To grdBS.Rows.Count - 1
                Call Common.SetGridColorStyle(grdBS, r_idx, 7, Common.penmSetGridStyle.ConfigStyle)
            Next
            '流動資産（合計）を設定
            grdBS.Rows(7).AllowEditing = False
            ' The B/S row numbers from here on are fixed positions. They assume the B/S table
            ' returns at least 25 rows in a fixed order; with fewer rows, Rows(25) throws, and
            ' with another order a different item gets locked.
            Call Common.SetGridColorStyle(grdBS, 7, 7, Common.penmSetGridStyle.Lock)
            '有価証券（合計）を設定
            grdBS.Rows(GridRowZmBS.KoteiSisanKei).AllowEditing = False
            ' GridRowZmBS.KoteiSisanKei is the only B/S row addressed through the enum; the others
            ' are literal numbers.
            Call Common.SetGridColorStyle(grdBS, GridRowZmBS.KoteiSisanKei, 7, Common.penmSetGridStyle.Lock)
            grdBS.Rows(13).AllowEditing = False
            Call Common.SetGridColorStyle(grdBS, 13, 7, Common.penmSetGridStyle.Lock)
            grdBS.Rows(18).AllowEditing = False
            Call Common.SetGridColorStyle(grdBS, 18, 7, Common.penmSetGridStyle.Lock)
            '投資その他の資産（合計）を設定
            grdBS.Rows(21).AllowEditing = False
            Call Common.SetGridColorStyle(grdBS, 21, 7, Common.penmSetGridStyle.Lock)
            '繰延資産（合計）を設定
            grdBS.Rows(25).AllowEditing = False
            Call Common.SetGridColorStyle(grdBS, 25, 7, Common.penmSetGridStyle.Lock)
            '固定資産（合計）を設定
            grdBS.Rows(23).AllowEditing = False
            Call Common.SetGridColorStyle(grdBS, 23, 7, Common.penmSetGridStyle.Lock)
            '全行の列編集状態を設定
            For r_idx As Integer = 1 To 25
                ' ChgGridColsEdit is set to Enabled for rows 1 to 25 first and re-locked
                ' afterwards for the optKichuSinai case, so the final state depends on this order.
                Call ChgGridColsEdit(grdBS, r_idx, Common.penmSetGridStyle.Enabled)
            Next

            '期中データを使用しない場合
            If optKichuSinai.Checked = True Then
                '期中データ欄を「色を設定」「入力不可」
                For r_idx As Integer = 1 To 25
                    '行方向
                    Call Common.SetGridColorStyle(grdBS, r_idx, 7, Common.penmSetGridStyle.Lock)
                    ' When optKichuSinai is checked, column 7 is locked and row editing is
                    ' disabled for all 25 B/S rows, which overrides the ConfigStyle applied
                    ' earlier.
                    grdBS.Rows(r_idx).AllowEditing = False
                    Call ChgGridColsEdit(grdBS, r_idx, Common.penmSetGridStyle.Lock)
                Next
            End If

            '合計行をすべて「入力不可」
            For c_idx As Integer = 1 To 7
                ' Rows 13 and 18 get LockPointUp in columns 1 to 7. Row 19 gets it only in columns
                ' 1 to 6, so its column 7 keeps ConfigStyle, or Lock when optKichuSinai is
                ' checked.
                Call Common.SetGridColorStyle(grdBS, 13, c_idx, Common.penmSetGridStyle.LockPointUp)
                Call Common.SetGridColorStyle(grdBS, 18, c_idx, Common.penmSetGridStyle.LockPointUp)
                If c_idx <> 7 Then
                    Call Common.SetGridColorStyle(grdBS, 19, c_idx, Common.penmSetGridStyle.LockPointUp)
                End If
            Next

            '要約科目名を通常表示
            For r_idx As Integer = 1 To grdBS.Rows.Count - 1
                ' Every row head is reset to normal first, so the bold calls that follow are the
                ' only heads that differ.
                Call Common.SetGridColorStyle(grdBS, r_idx, 0, Common.penmSetGridStyle.RowHeadNormal)
            Next

            '計算行をBOLD
            Call Common.SetGridColorStyle(grdBS, 7, 0, Common.penmSetGridStyle.RowHeadBold) '流動資産（合計）
            ' These are the same rows whose column 7 was locked above, so bold heads mark the rows
            ' that cannot be typed into.
            Call Common.SetGridColorStyle(grdBS, GridRowZmBS.KoteiSisanKei, 0, Common.penmSetGridStyle.RowHeadBold) '有価証券（合計）
            Call Common.SetGridColorStyle(grdBS, 21, 0, Common.penmSetGridStyle.RowHeadBold) '投資その他の資産（合計）
            Call Common.SetGridColorStyle(grdBS, 23, 0, Common.penmSetGridStyle.RowHeadBold) '固定資産（合計）
            Call Common.SetGridColorStyle(grdBS, 25, 0, Common.penmSetGridStyle.RowHeadBold) '繰延資産（合計）

            '合計行BOLD
            Call Common.SetGridColorStyle(grdBS, 13, 0, Common.penmSetGridStyle.RowHeadPointUpBold)
            ' Rows 13, 18 and 19 use the point-up bold head, matching the LockPointUp cells set
            ' above.
            Call Common.SetGridColorStyle(grdBS, 18, 0, Common.penmSetGridStyle.RowHeadPointUpBold)
            Call Common.SetGridColorStyle(grdBS, 19, 0, Common.penmSetGridStyle.RowHeadPointUpBold)

            '------------------------------
            '▽P/L
            '法人P/L選択区分別に編集制御
            If mdtBunH(0).HoujinPlSelKbnCd.Equals("6") Then

                '計算行を入力不可に設定
                grdPL.Rows(5).AllowEditing = False
                ' HoujinPlSelKbnCd "6" has its own P/L row layout. Rows 5, 13, 14, 18, 19, 22 and
                ' 24 are locked in column 7, and the row loops stop at 24.
                Call Common.SetGridColorStyle(grdPL, 5, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(13).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 13, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(14).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 14, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(18).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 18, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(19).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 19, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(22).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 22, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(24).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 24, 7, Common.penmSetGridStyle.Lock)

                '全行の列編集状態を設定
                For r_idx As Integer = 1 To 24
                    ' Same enable-then-lock order as in the B/S grid: the optKichuSinai block
                    ' below must run after this loop.
                    Call ChgGridColsEdit(grdPL, r_idx, Common.penmSetGridStyle.Enabled)
                Next

                '期中データを使用しない場合
                If optKichuSinai.Checked = True Then
                    '期中データ欄を「色を設定」「入力不可」
                    For r_idx As Integer = 1 To 24
                        '行方向
                        Call Common.SetGridColorStyle(grdPL, r_idx, 7, Common.penmSetGridStyle.Lock)
                        grdPL.Rows(r_idx).AllowEditing = False
                        Call ChgGridColsEdit(grdPL, r_idx, Common.penmSetGridStyle.Lock)
                    Next
                End If

                '要約科目名を通常表示
                For r_idx As Integer = 1 To grdPL.Rows.Count - 1
                    ' As with B/S, the heads are made normal before the listed rows are bolded.
                    Call Common.SetGridColorStyle(grdPL, r_idx, 0, Common.penmSetGridStyle.RowHeadNormal)
                Next
                '計算行をBOLD
                Call Common.SetGridColorStyle(grdPL, 5, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 13, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 14, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 18, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 19, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 22, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 24, 0, Common.penmSetGridStyle.RowHeadBold)
                '------------------------------

            Else

                '計算行を入力不可に設定
                grdPL.Rows(9).AllowEditing = False
                ' For every other HoujinPlSelKbnCd, the locked rows are 9, 10, 14, 15, 19, 20 and
                ' 23.
                Call Common.SetGridColorStyle(grdPL, 9, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(10).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 10, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(14).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 14, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(15).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 15, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(19).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 19, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(20).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 20, 7, Common.penmSetGridStyle.Lock)
                grdPL.Rows(23).AllowEditing = False
                Call Common.SetGridColorStyle(grdPL, 23, 7, Common.penmSetGridStyle.Lock)

                '最終行を入力不可に設定
                If mdtBunH(0).HoujinPlSelKbnCd.Equals("3") Or _
                   mdtBunH(0).HoujinPlSelKbnCd.Equals("4") Or _
                   mdtBunH(0).HoujinPlSelKbnCd.Equals("5") Then

                    ' Row 25 is handled only for codes "3", "4" and "5". Its columns are enabled,
                    ' row editing is then disabled and column 7 locked, and the last
                    ' ChgGridColsEdit call with Lock leaves the whole row locked.
                    Call ChgGridColsEdit(grdPL, 25, Common.penmSetGridStyle.Enabled)
                    grdPL.Rows(25).AllowEditing = False
                    Call Common.SetGridColorStyle(grdPL, 25, 7, Common.penmSetGridStyle.Lock)

                    '使用不可（個別対応）
                    Call ChgGridColsEdit(grdPL, 25, Common.penmSetGridStyle.Lock)

                End If

                '期中データを使用しない場合
                If optKichuSinai.Checked = True Then

                    '法人P/L選択区分により判定
                    Select Case mdtBunH(0).HoujinPlSelKbnCd

                        ' The number of rows locked under optKichuSinai follows each code's P/L
                        ' layout: 25 rows for "3" to "5" and 23 for "7" and "8". Codes not listed
                        ' leave column 7 as it was set above.
                        Case "3", "4", "5"
                            '期中データ欄を「色を設定」「入力不可」
                            For r_idx As Integer = 1 To 25
                                '行方向
                                Call Common.SetGridColorStyle(grdPL, r_idx, 7, Common.penmSetGridStyle.Lock)
                                grdPL.Rows(r_idx).AllowEditing = False
                                Call ChgGridColsEdit(grdPL, r_idx, Common.penmSetGridStyle.Lock)
                            Next

                        Case "6"
                            '期中データ欄を「色を設定」「入力不可」
                            For r_idx As Integer = 1 To 24
                                '行方向
                                Call Common.SetGridColorStyle(grdPL, r_idx, 7, Common.penmSetGridStyle.Lock)
                                grdPL.Rows(r_idx).AllowEditing = False
                                Call ChgGridColsEdit(grdPL, r_idx, Common.penmSetGridStyle.Lock)
                            Next

                        Case "7", "8"
                            '期中データ欄を「色を設定」「入力不可」
                            For r_idx As Integer = 1 To 23
                                '行方向
                                Call Common.SetGridColorStyle(grdPL, r_idx, 7, Common.penmSetGridStyle.Lock)
                                grdPL.Rows(r_idx).AllowEditing = False
                                Call ChgGridColsEdit(grdPL, r_idx, Common.penmSetGridStyle.Lock)
                            Next

                    End Select

                End If

                '合計行を「入力不可」
                For clm As GridClmnZm = GridClmnZm.Ki_5 To CType(7, GridClmnZm)
                    ' Goes through the GridClmnZm values from Ki_5 up to the value 7, giving rows
                    ' 10, 15 and 20 the point-up lock in each of those columns.
                    Call Common.SetGridColorStyle(grdPL, 10, clm, Common.penmSetGridStyle.LockPointUp)
                    Call Common.SetGridColorStyle(grdPL, 15, clm, Common.penmSetGridStyle.LockPointUp)
                    Call Common.SetGridColorStyle(grdPL, 20, clm, Common.penmSetGridStyle.LockPointUp)
                Next

                '要約科目名を通常表示
                For r_idx As Integer = 1 To grdPL.Rows.Count - 1
                    Call Common.SetGridColorStyle(grdPL, r_idx, 0, Common.penmSetGridStyle.RowHeadNormal)
                Next
                '計算行をBOLD
                Call Common.SetGridColorStyle(grdPL, 1, 0, Common.penmSetGridStyle.RowHeadBold)
                ' Rows 10, 15 and 20 are restyled just below with the point-up bold head, and that
                ' later call is the one that remains.
                Call Common.SetGridColorStyle(grdPL, 9, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 10, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 14, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 15, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 19, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 20, 0, Common.penmSetGridStyle.RowHeadBold)
                Call Common.SetGridColorStyle(grdPL, 23, 0, Common.penmSetGridStyle.RowHeadBold)
                If mdtBunH(0).HoujinPlSelKbnCd.Equals("3") Or _
                   mdtBunH(0).HoujinPlSelKbnCd.Equals("4") Or _
                   mdtBunH(0).HoujinPlSelKbnCd.Equals("5") Then
                    ' Row 25's head is bolded only for the codes whose layout includes that row.
                    Call Common.SetGridColorStyle(grdPL, 25, 0, Common.penmSetGridStyle.RowHeadBold)
                End If

                '合計行BOLD
                Call Common.SetGridColorStyle(grdPL, 10, 0, Common.penmSetGridStyle.RowHeadPointUpBold)
                Call Common.SetGridColorStyle(grdPL, 15, 0, Common.penmSetGridStyle.RowHeadPointUpBold)
                Call Common.SetGridColorStyle(grdPL, 20, 0, Common.penmSetGridStyle.RowHeadPointUpBold)
                '------------------------------

            End If

            ' mdtRkKinPL must already hold a table when this runs, since Clear is called on it
            ' before it is replaced. The copy keeps the stored table separate from dtb連携金額PL.
            mdtRkKinPL.Clear()
            mdtRkKinPL = CType(dtb連携金額PL.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

            ' Same for B/S: mdtRkKinBS must exist before Clear, and afterwards holds a separate
            ' copy of what grdBS was filled from.
            mdtRkKinBS.Clear()
            mdtRkKinBS = CType(dtb連携金額BS.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

            'テキストボックス設定
            numZaimuKg.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
            ' The numZaimuKg limits come from the same unit code used to convert the displayed
            ' amounts.
            numZaimuKg.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)

            ' For FenraNorKbnCd "DEMO", the mid-period column 6 is hidden in both grids together
            ' with Panel3, the manual-input check box and the reset button, and fixed pixel widths
            ' are applied.
            If mdtBunH(0).FenraNorKbnCd = "DEMO" Then
                Panel3.Visible = False     '連携金額グループボックス
                chkManualInput.Visible = False
                btnBackToYosokuInit.Visible = False
                grdPL.Cols(6).Visible = False
                grdBS.Cols(6).Visible = False
                grdPL.Width = 864
                grdBS.Width = 864
                tabZaimu.Width = 874
            End If

            'フォーカス設定
            grdPL.Select(1, 7, True)
            ' Puts each grid's current cell on row 1, column 7, the first forecast cell; the True
            ' argument scrolls it into view.
            grdBS.Select(1, 7, True)

        Catch ex As Exception
            Throw ex

        Finally

            '更新前の予測データ設定状態を保存
            mblnIsYosokuYosanChecked = optYosokuYosan.Checked
            ' Runs on success, on a False return and on an exception. mblnIsYosokuChanged is reset
            ' so that later changes are measured against the state just loaded.
            mblnIsYosokuChanged = False

        End Try

        ' True is reached only when every step above has finished without an exception.
        Return True

    End Function

#End Region

End Class
