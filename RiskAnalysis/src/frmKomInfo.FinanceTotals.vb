' Recalculates the subtotal and profit rows of the income-statement grid grdPL and the
' balance-sheet grid grdBS, then shows the balance-sheet difference in grdSabun. CalcZaimuSumKmk
' always fills column 7 from that column's own detail rows. When chkManualInput is checked, it
' also calls a per-column helper for each of columns 1 to 6. grdPL has one row layout when the
' first mdtBunH row has HoujinPlSelKbnCd "6" and another otherwise, and the helpers are split into
' PL2 and PL1 groups to match. Every sum goes through Common.AdjustToMaxMin and is written back as
' "#,0" text, and later steps read those cells, so the steps must run top to bottom.
#Region "usings"

Imports System.Math
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms
Imports System.Type
Imports C1.Win.C1FlexGrid

#End Region

Partial Public Class frmKomInfo
    Inherits frmBaseForm

#Region "Private変数"

    ' 分析ヘッダー・構成情報格納

#End Region

#Region "Private定数"

    ' 役員給与の最大行数

#End Region

#Region "コントロール"

#End Region

#Region "構成情報（財務）計算ロジック"
    ' ======================================================================================================
    '
    ' 構成情報（財務）計算処理
    '
    ' ======================================================================================================
    Private Sub CalcZaimuSumKmk()

        ' CalcZaimuSumKmk works cell by cell: it reads detail cells with GetGridValDec, writes
        ' each subtotal into column 7, and optionally refreshes columns 1 to 6. Results pass
        ' between steps only through the grid, because each decKg line starts again from 0.
        ' Reordering blocks therefore makes later subtotals read stale cells.
        Dim decKg As Decimal            ' 計算結果格納用
        Dim intKgKetaSeisu As Integer   ' 金額単位の精桁数取得用
        Dim intKgKetaShosu As Integer   ' 金額単位の小桁数取得用

        ' 金額単位の桁数を取得する
        intKgKetaSeisu = Common.GetKingakuKetaSu(fpParams.strKinGakuTaniCd)
        ' Fractional digits are fixed at zero for every AdjustToMaxMin call in this form, which
        ' matches the "#,0" format used for every written result.
        intKgKetaShosu = 0

        ' *************************************************************************************************
        ' ** 決算書（損益計算書）列の集計計算を行う                                                        **
        ' *************************************************************************************************
        If mdtBunH(0).HoujinPlSelKbnCd.Equals("6") Then
            ' 6:診療所用の場合はここで処理

            ' **************************************
            ' * 売上の計算処理                     *
            ' **************************************

            ' 売上合計を算出する
            decKg = 0 : decKg += GetGridValDec(grdPL, 1, 7) : decKg += GetGridValDec(grdPL, 2, 7) : decKg += GetGridValDec(grdPL, 3, 7) : decKg += GetGridValDec(grdPL, 4, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Clinic layout (code "6"): row 5 of column 7 is rows 1 to 4 added, e.g. 1,200 + 300 +
            ' 0 + 50 = 1,550, stored as the text "1,550". Passing False skips C1FlexGrid's type
            ' coercion, so the cell keeps that formatted string.
            grdPL.SetData(5, 7, decKg.ToString("#,0"), False)
            ' Every written subtotal cell gets a lock style right after the write; the loop below
            ' must use the same style per row, so change both places together.
            Common.SetGridColorStyle(grdPL, 5, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                ' Columns 1 to 6 are recomputed only while chkManualInput is checked. Otherwise
                ' their subtotal cells keep their previous contents and only column 7 is
                ' refreshed.
                For intCol As Integer = 1 To 6
                    ' ****************************************
                    ' 【診療所】医療収益のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL2_IryoSyueki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    ' The helper receives intCol as its target, so it reads and writes only that
                    ' column; the style is applied after its write.
                    Common.SetGridColorStyle(grdPL, 5, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' **************************************
            ' * 変動費の計算処理                   *
            ' **************************************

            ' 変動費合計を算出する
            decKg = 0 : decKg += GetGridValDec(grdPL, 6, 7) : decKg += GetGridValDec(grdPL, 7, 7) : decKg += GetGridValDec(grdPL, 8, 7) : decKg += GetGridValDec(grdPL, 9, 7) : decKg += GetGridValDec(grdPL, 10, 7) : decKg += GetGridValDec(grdPL, GridRowZmPLIryo2.Keihi, 7) : decKg += GetGridValDec(grdPL, 12, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Clinic layout: row 13 sums rows 6 to 12.
            grdPL.SetData(13, 7, decKg.ToString("#,0"), False)
            ' Row 13 must be in place before the next block, which subtracts it from row 5.
            Common.SetGridColorStyle(grdPL, 13, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                ' Column 7 is never derived from columns 1 to 6; each column, including 7, is
                ' summed from its own detail rows.
                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所】医業費用のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL2_IgyoHiyo(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 13, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' ************************************
            ' * 医業利益の計算処理                 *
            ' ************************************

            ' 医業利益の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 5, 7) : decKg -= GetGridValDec(grdPL, 13, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Medical profit is row 5 − row 13, both written just above, e.g. 1,550 − 1,200 = 350.
            ' A loss such as −80 is written as "-80".
            grdPL.SetData(14, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 14, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                ' Each column's row 14 reads that column's rows 5 and 13, which the two earlier
                ' loops have already filled for every column.
                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所】医業利益のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL2_IgyoRieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 14, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' ************************************
            ' * 医業外費用の計算処理               *
            ' ************************************

            ' 医業外費用の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 16, 7) : decKg += GetGridValDec(grdPL, 17, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 18 sums only rows 16 and 17. Row 15 stays outside this total and is added in the
            ' next step instead.
            grdPL.SetData(18, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 18, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所】医業外費用のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL2_IgyoGaiHiyo(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 18, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' ************************************
            ' * 経常利益の計算処理                 *
            ' ************************************

            ' 経常利益の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 14, 7) : decKg += GetGridValDec(grdPL, 15, 7) : decKg -= GetGridValDec(grdPL, 18, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 19 = row 14 + row 15 − row 18, e.g. 350 + 40 − 90 = 300.
            grdPL.SetData(19, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 19, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                ' Runs only after the row-14 and row-18 loops, so each column's helper sees that
                ' column's fresh subtotals.
                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所】経常利益のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL2_KeijyoRieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 19, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' ************************************
            ' * 税引前純利益の計算処理             *
            ' ************************************

            ' 税引前純利益の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 19, 7) : decKg += GetGridValDec(grdPL, 20, 7) : decKg -= GetGridValDec(grdPL, 21, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 22 = row 19 + row 20 − row 21, e.g. 300 + 10 − 25 = 285.
            grdPL.SetData(22, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 22, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所】税引前純利益のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL2_ZeibikiMaeRieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 22, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' ************************************
            ' * 当期純利益の計算処理               *
            ' ************************************

            ' 税引後当期純利益の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 22, 7) : decKg -= GetGridValDec(grdPL, 23, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 24 = row 22 − row 23, e.g. 285 − 85 = 200. This is the last clinic step for
            ' grdPL; the balance-sheet part after the If block runs for both layouts.
            grdPL.SetData(24, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 24, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所】税引後当期純利益のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL2_ZeibikiGoRieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 24, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

        Else
            ' ------上記以外の場合（診療所以外）の処理をする

            ' **************************************
            ' * 売上原価の計算処理                 *
            ' **************************************

            ' 売上原価合計を算出する
            decKg = 0 : decKg += GetGridValDec(grdPL, 2, 7) : decKg += GetGridValDec(grdPL, 3, 7) : decKg += GetGridValDec(grdPL, 4, 7) : decKg += GetGridValDec(grdPL, 5, 7) : decKg += GetGridValDec(grdPL, 6, 7) : decKg += GetGridValDec(grdPL, 7, 7) : decKg -= GetGridValDec(grdPL, 8, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Non-clinic layout: row 9 adds rows 2 to 7 and subtracts row 8, e.g. 500 + 2,000 + 0
            ' + 0 + 0 + 0 − 300 = 2,200. Row 1 is not part of this total.
            grdPL.SetData(9, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 9, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                ' Same pattern as the clinic branch: the column-7 value is written first, then
                ' each of columns 1 to 6 is refreshed by its own helper call.
                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所など以外】売上原価のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL1_UriageGenka(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 9, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' **************************************
            ' * 売上総利益の計算処理               *
            ' **************************************

            ' 売上総利益の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 1, 7) : decKg -= GetGridValDec(grdPL, 9, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 10 = row 1 − row 9, so it depends on row 9 having been written just above, e.g.
            ' 5,000 − 2,200 = 2,800.
            grdPL.SetData(10, 7, decKg.ToString("#,0"), False)
            ' In this layout, rows 10, 15 and 20 of grdPL get LockPointUp rather than Lock, and
            ' the matching loop repeats that choice for columns 1 to 6.
            Common.SetGridColorStyle(grdPL, 10, 7, Common.penmSetGridStyle.LockPointUp)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所など以外】売上総利益のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL1_UriageSorieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 10, intCol, Common.penmSetGridStyle.LockPointUp)
                Next
            End If

            ' **************************************
            ' * 販売費及び一般管理費の計算処理     *
            ' **************************************

            ' 販売費及び一般管理費の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, GridRowZmPLHjn.Hanbaihi, 7) : decKg += GetGridValDec(grdPL, 12, 7) : decKg += GetGridValDec(grdPL, 13, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 14 adds the GridRowZmPLHjn.Hanbaihi row to rows 12 and 13 of column 7.
            grdPL.SetData(14, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 14, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                ' Row 14 of each column must be ready before the row-15 loop subtracts it.
                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所など以外】販売費及び一般管理費計のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL1_HankanhiKei(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 14, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' **************************************
            ' * 営業利益の計算処理                 *
            ' **************************************

            ' 営業利益の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 10, 7) : decKg -= GetGridValDec(grdPL, 14, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 15 = row 10 − row 14 and relies on both earlier blocks, e.g. 2,800 − 1,900 =
            ' 900.
            grdPL.SetData(15, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 15, 7, Common.penmSetGridStyle.LockPointUp)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所など以外】営業利益
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL1_EigyoRieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 15, intCol, Common.penmSetGridStyle.LockPointUp)
                Next
            End If

            ' **************************************
            ' * 営業外費用の計算処理               *
            ' **************************************

            ' 営業外費用の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 17, 7) : decKg += GetGridValDec(grdPL, 18, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 19 sums rows 17 and 18 only. Row 16 is kept separate and added in the next
            ' block.
            grdPL.SetData(19, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 19, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所など以外】営業外費用
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL1_EigyoGaiHiyo(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 19, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If

            ' **************************************
            ' * 経常利益の計算処理                 *
            ' **************************************

            ' 経常利益の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 15, 7) : decKg += GetGridValDec(grdPL, 16, 7) : decKg -= GetGridValDec(grdPL, 19, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 20 = row 15 + row 16 − row 19, e.g. 900 + 60 − 110 = 850.
            grdPL.SetData(20, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 20, 7, Common.penmSetGridStyle.LockPointUp)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                ' Each column's row 20 is refreshed here after its rows 15 and 19 were refreshed
                ' by the earlier loops.
                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所など以外】経常利益
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL1_KeijoRieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 20, intCol, Common.penmSetGridStyle.LockPointUp)
                Next
            End If

            ' **************************************
            ' * 税引前純利益の計算処理             *
            ' **************************************

            ' 税引前純利益の計算
            decKg = 0 : decKg += GetGridValDec(grdPL, 20, 7) : decKg += GetGridValDec(grdPL, 21, 7) : decKg -= GetGridValDec(grdPL, 22, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
            ' Row 23 = row 20 + row 21 − row 22, e.g. 850 + 0 − 50 = 800.
            grdPL.SetData(23, 7, decKg.ToString("#,0"), False)
            Common.SetGridColorStyle(grdPL, 23, 7, Common.penmSetGridStyle.Lock)
            ' 数量・単価分析モードじゃない場合
            If Me.chkManualInput.Checked = True Then

                For intCol As Integer = 1 To 6

                    ' ****************************************
                    ' 【診療所など以外】税引前純利益のセット（各列の）
                    ' ****************************************
                    Call CalcZaimuSumKmk_PL1_ZeibikiMaeRieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                    Common.SetGridColorStyle(grdPL, 23, intCol, Common.penmSetGridStyle.Lock)
                Next
            End If
            ' 区分が 3・4・5 の場合
            If mdtBunH(0).HoujinPlSelKbnCd.Equals("3") Or mdtBunH(0).HoujinPlSelKbnCd.Equals("4") _
                Or mdtBunH(0).HoujinPlSelKbnCd.Equals("5") Then

                ' **************************************
                ' * 当期純利益の計算処理               *
                ' **************************************

                ' 当期純利益の計算
                decKg = 0 : decKg += GetGridValDec(grdPL, 23, 7) : decKg -= GetGridValDec(grdPL, 24, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
                ' Only classification codes 3, 4 and 5 get row 25 = row 23 − row 24, e.g. 800 −
                ' 240 = 560. For any other non-clinic code, row 25 of grdPL is not touched by this
                ' method.
                grdPL.SetData(25, 7, decKg.ToString("#,0"), False)
                Common.SetGridColorStyle(grdPL, 25, 7, Common.penmSetGridStyle.Lock)
                ' 数量・単価分析モードじゃない場合
                If Me.chkManualInput.Checked = True Then

                    ' Nested inside the 3/4/5 check, so columns 1 to 6 of row 25 are refreshed
                    ' only when column 7 was.
                    For intCol As Integer = 1 To 6

                        ' ****************************************
                        ' 【診療所など以外】当期純利益のセット（各列の）
                        ' ****************************************
                        Call CalcZaimuSumKmk_PL1_ZeibikiGoRieki(intCol, intKgKetaSeisu, intKgKetaShosu)
                        Common.SetGridColorStyle(grdPL, 25, intCol, Common.penmSetGridStyle.Lock)
                    Next
                End If
            End If
        End If

        ' *************************************************************************************************
        ' ** 決算書（貸借対照表）列の集計計算を行う                                                        **
        ' *************************************************************************************************
        ' **************************************
        ' * 流動資産計の計算処理               *
        ' **************************************

        ' 流動資産の計算
        decKg = 0 : decKg += GetGridValDec(grdBS, 1, 7) : decKg += GetGridValDec(grdBS, 2, 7) : decKg += GetGridValDec(grdBS, 3, 7) : decKg += GetGridValDec(grdBS, 4, 7) : decKg += GetGridValDec(grdBS, 5, 7) : decKg += GetGridValDec(grdBS, 6, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        ' The balance sheet uses one layout for every classification code. Row 7 sums rows 1 to 6
        ' of column 7.
        grdBS.SetData(7, 7, decKg.ToString("#,0"), False)
        Common.SetGridColorStyle(grdBS, 7, 7, Common.penmSetGridStyle.Lock)
        ' 数量・単価分析モードじゃない場合
        If Me.chkManualInput.Checked = True Then

            For intCol As Integer = 1 To 6

                ' ****************************************
                ' 流動資産計（各列の）
                ' ****************************************
                Call CalcZaimuSumKmk_BS_RyudoSisanKei(intCol, intKgKetaSeisu, intKgKetaShosu)
                Common.SetGridColorStyle(grdBS, 7, intCol, Common.penmSetGridStyle.Lock)
            Next
        End If

        ' **************************************
        ' * 固定資産計の計算処理               *
        ' **************************************

        ' 固定資産の計算
        decKg = 0 : decKg += GetGridValDec(grdBS, 8, 7) : decKg += GetGridValDec(grdBS, 9, 7) : decKg += GetGridValDec(grdBS, 10, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        ' Row 11 sums rows 8 to 10 of column 7.
        grdBS.SetData(11, 7, decKg.ToString("#,0"), False)
        Common.SetGridColorStyle(grdBS, 11, 7, Common.penmSetGridStyle.Lock)
        ' 数量・単価分析モードじゃない場合
        If Me.chkManualInput.Checked = True Then

            For intCol As Integer = 1 To 6

                ' ****************************************
                ' 固定資産計（各列の）
                ' ****************************************
                Call CalcZaimuSumKmk_BS_KoteiSisanKei(intCol, intKgKetaSeisu, intKgKetaShosu)
                Common.SetGridColorStyle(grdBS, 11, intCol, Common.penmSetGridStyle.Lock)
            Next
        End If

        ' **************************************
        ' * 資産計の計算処理                   *
        ' **************************************

        ' 資産の計算
        decKg = 0 : decKg += GetGridValDec(grdBS, 7, 7) : decKg += GetGridValDec(grdBS, 11, 7) : decKg += GetGridValDec(grdBS, 12, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        ' Row 13 adds the two subtotals written above (rows 7 and 11) plus row 12, so it must come
        ' after them, e.g. 4,000 + 5,500 + 500 = 10,000. This cell is read back later as the asset
        ' side of the difference.
        grdBS.SetData(13, 7, decKg.ToString("#,0"), False)
        ' Rows 13 and 18 of grdBS use LockPointUp; the other balance-sheet subtotal rows use Lock.
        Common.SetGridColorStyle(grdBS, 13, 7, Common.penmSetGridStyle.LockPointUp)
        ' 数量・単価分析モードじゃない場合
        If Me.chkManualInput.Checked = True Then

            For intCol As Integer = 1 To 6

                ' ****************************************
                ' 資産計（各列の）
                ' ****************************************
                Call CalcZaimuSumKmk_BS_SisanKei(intCol, intKgKetaSeisu, intKgKetaShosu)
                Common.SetGridColorStyle(grdBS, 13, intCol, Common.penmSetGridStyle.LockPointUp)
            Next
        End If

        ' **************************************
        ' * 流動負債計の計算処理               *
        ' **************************************

        ' 流動負債の計算
        decKg = 0 : decKg += GetGridValDec(grdBS, 14, 7) : decKg += GetGridValDec(grdBS, 15, 7) : decKg += GetGridValDec(grdBS, 16, 7) : decKg += GetGridValDec(grdBS, 17, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        ' Row 18 sums rows 14 to 17 of column 7.
        grdBS.SetData(18, 7, decKg.ToString("#,0"), False)
        Common.SetGridColorStyle(grdBS, 18, 7, Common.penmSetGridStyle.LockPointUp)
        ' 数量・単価分析モードじゃない場合
        If Me.chkManualInput.Checked = True Then

            For intCol As Integer = 1 To 6

                ' ****************************************
                ' 流動負債（各列の）
                ' ****************************************
                Call CalcZaimuSumKmk_BS_RyudoFusaiKei(intCol, intKgKetaSeisu, intKgKetaShosu)
                Common.SetGridColorStyle(grdBS, 18, intCol, Common.penmSetGridStyle.LockPointUp)
            Next
        End If

        ' **************************************
        ' * 負債計の計算処理                   *
        ' **************************************

        ' 負債の計算
        decKg = 0 : decKg += GetGridValDec(grdBS, 18, 7) : decKg += GetGridValDec(grdBS, 19, 7) : decKg += GetGridValDec(grdBS, 20, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        ' Row 21 = row 18 + row 19 + row 20, so row 18 must already hold its new total.
        grdBS.SetData(21, 7, decKg.ToString("#,0"), False)
        Common.SetGridColorStyle(grdBS, 21, 7, Common.penmSetGridStyle.Lock)
        ' 数量・単価分析モードじゃない場合
        If Me.chkManualInput.Checked = True Then

            For intCol As Integer = 1 To 6

                ' ****************************************
                ' 負債計（各列の）
                ' ****************************************
                Call CalcZaimuSumKmk_BS_FusaiKei(intCol, intKgKetaSeisu, intKgKetaShosu)
                Common.SetGridColorStyle(grdBS, 21, intCol, Common.penmSetGridStyle.Lock)
            Next
        End If

        ' **************************************
        ' * 純資産の部の処理                   *
        ' **************************************

        ' 純資産の計算
        decKg = 0 : decKg += GetGridValDec(grdBS, 13, 7) : decKg -= GetGridValDec(grdBS, 21, 7) : decKg -= GetGridValDec(grdBS, 22, 7) : decKg -= GetGridValDec(grdBS, 24, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        ' Row 23 is not summed from detail rows. It is derived as row 13 − row 21 − row 22 − row
        ' 24, e.g. 10,000 − 6,000 − 300 − 200 = 3,500, and can be negative when rows 21, 22 and 24
        ' exceed row 13.
        grdBS.SetData(23, 7, decKg.ToString("#,0"), False)
        Common.SetGridColorStyle(grdBS, 23, 7, Common.penmSetGridStyle.Lock)
        ' 数量・単価分析モードじゃない場合
        If Me.chkManualInput.Checked = True Then

            ' Each iteration gives row 23 of column intCol the same Lock style that column 7
            ' received above.
            For intCol As Integer = 1 To 6

                ' ********************************************
                ' 純資産のセット（その他株式を除く）
                ' ********************************************
                Call CalcZaimuSumKmk_BS_SonotaKabuSihon(intCol, intKgKetaSeisu, intKgKetaShosu)
                Common.SetGridColorStyle(grdBS, 23, intCol, Common.penmSetGridStyle.Lock)
            Next
        End If

        ' **************************************
        ' * 負債及び資本合計計算の処理         *
        ' **************************************

        ' 負債及び資本合計の計算
        decKg = 0 : decKg += GetGridValDec(grdBS, 21, 7) : decKg += GetGridValDec(grdBS, 22, 7) : decKg += GetGridValDec(grdBS, 23, 7) : decKg += GetGridValDec(grdBS, 24, 7) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        ' Row 25 = rows 21 + 22 + 23 + 24. Because row 23 was derived from row 13 minus the other
        ' three, column 7 of row 25 comes back to row 13 (6,000 + 300 + 3,500 + 200 = 10,000)
        ' unless AdjustToMaxMin altered one of the sums.
        grdBS.SetData(25, 7, decKg.ToString("#,0"), False)
        Common.SetGridColorStyle(grdBS, 25, 7, Common.penmSetGridStyle.Lock)
        ' 数量・単価分析モードじゃない場合
        If Me.chkManualInput.Checked = True Then

            For intCol As Integer = 1 To 6

                ' **********************************************
                ' 負債及び資本合計のセット（各列の）
                ' **********************************************
                Call CalcZaimuSumKmk_BS_FusaiJunsisanKei(intCol, intKgKetaSeisu, intKgKetaShosu)
                Common.SetGridColorStyle(grdBS, 25, intCol, Common.penmSetGridStyle.Lock)
            Next
        End If
        ' **************************************
        ' * 貸借差額計の計算処理               *
        ' **************************************

        Dim decShisan As Decimal
        ' decFusai holds row 25, the combined total of rows 21 to 24, not row 21 alone.
        Dim decFusai As Decimal
        Dim decDiff As Decimal

        ' The difference is computed for column 7 only, reading the stored row 13 and row 25 texts
        ' back from grdBS.
        decShisan = GetGridValDec(grdBS, 13, 7)
        decFusai = GetGridValDec(grdBS, 25, 7)
        ' 貸借差額の計算
        decDiff = decShisan - decFusai
        ' 結果の表示・色分け
        grdSabun.SetData(0, 1, decDiff.ToString("#,0"), False)
        ' grdSabun shows the difference in a single cell at row 0, column 1. A positive value
        ' means row 13 exceeds row 25, e.g. 10,000 − 9,800 shows "200".
        Common.SetGridColorStyle(grdSabun, 0, 1, Common.penmSetGridStyle.Lock)

    End Sub

#Region "**** CalcZaimuSumKmk_PL2 【診療所】（損益計算書の計算処理）****"

    ''' <summary>
    ''' Writes row 5 of column intTarget as rows 1 to 4 of that column, using the same formula as
    ''' the column-7 step; the caller passes 1 to 6.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL2_IryoSyueki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所】医療収益のセット
        ' ********************************
        ' 医療収益の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 1, intTarget) : decKg += GetGridValDec(grdPL, 2, intTarget) : decKg += GetGridValDec(grdPL, 3, intTarget) : decKg += GetGridValDec(grdPL, 4, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu) : grdPL.SetData(5, intTarget, decKg.ToString("#,0"), False)


    End Sub

    ''' <summary>
    ''' Row 13 for one column is rows 6 to 10, the GridRowZmPLIryo2.Keihi row and row 12, matching
    ''' the column-7 formula term for term.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL2_IgyoHiyo(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所】医業費用のセット
        ' ********************************
        ' 医業費用の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 6, intTarget) : decKg += GetGridValDec(grdPL, 7, intTarget) : decKg += GetGridValDec(grdPL, 8, intTarget) : decKg += GetGridValDec(grdPL, 9, intTarget) : decKg += GetGridValDec(grdPL, 10, intTarget) : decKg += GetGridValDec(grdPL, GridRowZmPLIryo2.Keihi, intTarget) : decKg += GetGridValDec(grdPL, 12, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(13, intTarget, decKg.ToString("#,0"), False)

    End Sub

    ''' <summary>
    ''' Reads rows 5 and 13 of the same column. The caller's loop order guarantees that the row-5
    ''' and row-13 helpers have already run for every column.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL2_IgyoRieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所】医業利益のセット
        ' ********************************
        ' 医業利益の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 5, intTarget) : decKg -= GetGridValDec(grdPL, 13, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(14, intTarget, decKg.ToString("#,0"), False)

    End Sub

    ''' <summary>
    ''' Row 18 for one column is rows 16 and 17 added. Row 15 is left to the row-19 helper.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL2_IgyoGaiHiyo(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所】医業外費用のセット
        ' ********************************
        ' 医業外費用の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 16, intTarget) : decKg += GetGridValDec(grdPL, 17, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(18, intTarget, decKg.ToString("#,0"), False)

    End Sub

    ''' <summary>
    ''' Row 19 for one column is row 14 + row 15 − row 18, using that column's values written by the
    ''' earlier helpers.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL2_KeijyoRieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所】経常利益のセット
        ' ********************************
        ' 経常利益の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 14, intTarget) : decKg += GetGridValDec(grdPL, 15, intTarget) : decKg -= GetGridValDec(grdPL, 18, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(19, intTarget, decKg.ToString("#,0"), False)

    End Sub

    ''' <summary>
    ''' Row 22 for one column is row 19 + row 20 − row 21, e.g. 300 + 10 − 25 = 285.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL2_ZeibikiMaeRieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所】税引前純利益のセット
        ' ********************************
        ' 税引前純利益の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 19, intTarget) : decKg += GetGridValDec(grdPL, 20, intTarget) : decKg -= GetGridValDec(grdPL, 21, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(22, intTarget, decKg.ToString("#,0"), False)

    End Sub

    ''' <summary>
    ''' Row 24 for one column is row 22 − row 23. It is the last clinic helper in the caller's
    ''' sequence.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL2_ZeibikiGoRieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所】当期純利益のセット
        ' ********************************
        ' 当期純利益の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 22, intTarget) : decKg -= GetGridValDec(grdPL, 23, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(24, intTarget, decKg.ToString("#,0"), False)

    End Sub

#End Region
#Region "**** CalcZaimuSumKmk_PL1 【診療所以外】（損益計算書の計算処理）****"

    ''' <summary>
    ''' Row 9 for one column adds rows 2 to 7 and subtracts row 8, matching the column-7 formula.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL1_UriageGenka(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所など以外】売上原価のセット
        ' ********************************
        decKg = 0 : decKg += GetGridValDec(grdPL, 2, intTarget) : decKg += GetGridValDec(grdPL, 3, intTarget) : decKg += GetGridValDec(grdPL, 4, intTarget) : decKg += GetGridValDec(grdPL, 5, intTarget) : decKg += GetGridValDec(grdPL, 6, intTarget) : decKg += GetGridValDec(grdPL, 7, intTarget) : decKg -= GetGridValDec(grdPL, 8, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(9, intTarget, decKg.ToString("#,0"), False)

    End Sub

    ''' <summary>
    ''' Row 10 for one column is row 1 − row 9, so the row-9 helper must have run for that column
    ''' first.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL1_UriageSorieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所など以外】売上総利益のセット
        ' ********************************
        ' 売上総利益の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 1, intTarget) : decKg -= GetGridValDec(grdPL, 9, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(10, intTarget, decKg.ToString("#,0"), False)

    End Sub

    ''' <summary>
    ''' Row 14 = rows 11 to 13.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL1_HankanhiKei(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所など以外】販売費及び一般管理費計のセット
        ' ********************************
        ' 販売費及び一般管理費の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, GridRowZmPLHjn.Hanbaihi, intTarget) : decKg += GetGridValDec(grdPL, 12, intTarget) : decKg += GetGridValDec(grdPL, 13, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        ' Like every result here, the value is written as "#,0" text, and the row-15 helper reads
        ' it back from the grid rather than receiving decKg.
        grdPL.SetData(14, intTarget, decKg.ToString("#,0"), False)

    End Sub

    ''' <summary>
    ''' Row 15 for one column is row 10 − row 14, e.g. 2,800 − 1,900 = 900; a loss is written with a
    ''' leading minus sign.
    ''' </summary>
    Private Sub CalcZaimuSumKmk_PL1_EigyoRieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

        Dim decKg As Decimal         ' 計算結果格納用

        ' ********************************
        ' 【診療所など以外】営業利益のセット
        ' ********************************
        ' 営業利益の計算
        decKg = 0 : decKg += GetGridValDec(grdPL, 10, intTarget) : decKg -= GetGridValDec(grdPL, 14, intTarget) : decKg = Common.AdjustToMaxMin(decKg, intKgKetaSeisu, intKgKetaShosu)
        grdPL.SetData(15, intTarget, decKg.ToString("#,0"), False)
    End Sub

#End Region

#End Region

End Class
