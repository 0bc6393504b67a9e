Option Explicit On

Imports C1.Win.C1FlexGrid

''' <summary>
''' Lets the user choose which sections of a proposal report to print from a grid, then joins the
''' chosen ActiveReports sections into one document and shows it in a preview window. On Shown, the
''' grid is laid out from the GridRow and GridClmn enums. Each optional row is enabled (marked ○ in
''' the Output column and checked) only when the stored analysis state for its function ID is "2"
''' and the matching data-count query also returns True; other rows are greyed and locked. The
''' preview button walks the checked rows in a fixed order: it fetches each section's data, builds
''' its footnote, runs the report and appends its pages through AddPage, numbering pages against a
''' total counted at the start. The CellChanged handler repeats the same page-count rule, so both
''' depend on the enum order, and a second button prints a usage certificate after a name dialog.
''' </summary>
Public Class frmTeianReport
    Inherits frmBaseForm

#Region "=== Enumeration Region ==="
    '帳票グリッド
    Enum GridClmn
        ''' <summary>
        ''' Column indexes of grdTeianPrint, in order 0 to 3: the item name, the detail text, the ○
        ''' mark that shows a section can be printed, and the check box the user toggles.
        ''' </summary>
        DataName            '項目名
        DataDetail          '内容
        ''' <summary>
        ''' Holds "○" when the section's data is ready and an empty string otherwise; chkAllSel and
        ''' the Shown styling both read this text.
        ''' </summary>
        Output              '出力有無
        ''' <summary>
        ''' Turned into a Boolean check-box cell for available rows; every print and count routine
        ''' reads its check state.
        ''' </summary>
        Selection           '選択欄
    End Enum
    ''' <summary>
    ''' Row indexes of grdTeianPrint, with row 0 as the title row. The numeric order matters: loops
    ''' run from Hyoshi (1) to ZaimuKyokaMeritto (10), and both page counters use the literal
    ''' indexes 3, 4 and 10 for ZaimuYoshi, ZaimuShihyo and ZaimuKyokaMeritto, so reordering members
    ''' changes what those numbers mean.
    ''' </summary>
    Enum GridRow
        Title               'タイトル
        Hyoshi              '表紙
        ZenteiJoken         '前提条件
        ''' <summary>
        ''' Printed as two separate reports, so it counts as two pages in the page total.
        ''' </summary>
        ZaimuYoshi          '財務諸表要旨
        ''' <summary>
        ''' Counted as two pages in the page total, and the preview advances the page number a
        ''' second time after this report.
        ''' </summary>
        ZaimuShihyo         '財務指標
        TaishokuKouseki     '役員退職金対策シミュレーション
        JisyaKabuHyouka     '自社株概算評価額
        JigyoHoshoKani      '事業継続保障対策シミュレーション【簡易式】
        JigyoHoshoBokaJika  '事業継続保障対策シミュレーション【簿価時価】
        ZaimuKyokaKani      '財務強化対策シミュレーション【戦略資金の算定】
        ''' <summary>
        ''' Printed as two separate reports from one data fetch, so it counts as two pages.
        ''' </summary>
        ZaimuKyokaMeritto   '財務強化対策シミュレーション【保険加入によるメリット】
    End Enum
#End Region

#Region "=== Field Region ==="
    ''' <summary>
    ''' Set when Load fails; Load closes the form at entry if this is already True.
    ''' </summary>
    Private mblnIsLoadError As Boolean = False
    ''' <summary>
    ''' Set in Shown when the linked officer query returns two or more rows; it is never reset to
    ''' False here.
    ''' </summary>
    Private mblnYakuinCnt As Boolean = False                        '3人目以上役員の有無（True：有、False：無）
    ''' <summary>
    ''' These IDs are compared with the FunctionID of each analysis-state row in Shown, which picks
    ''' the recalculation code for each optional grid row.
    ''' </summary>
    Private Const mcstrIDZaiBunseki As String = "ZaiBunseki"               '財務分析シミュレーション
    Private Const mcstrIDJigHoshou04 As String = "JigHoshou04"             '事業保障対策【簡易式】
    Private Const mcstrIDJigHoshou03 As String = "JigHoshou03"             '事業保障対策【簿価時価】
    Private Const mcstrIDTaishoku01 As String = "Taishoku01"               '役員退職金対策
    Private Const mcstrIDZaiKyouka01 As String = "ZaiKyouka01"             '財務強化対策
    ''' <summary>
    ''' ZaiKyouka02 feeds the 保険加入シミュレーション row, and ZaiKyouka03 feeds the 戦略資金の算定 row.
    ''' </summary>
    Private Const mcstrIDZaiKyouka02 As String = "ZaiKyouka02"             '財務強化対策
    Private Const mcstrIDZaiKyouka03 As String = "ZaiKyouka03"             '財務強化対策
    Private Const mcstrIDKabuHyouka As String = "KabuHyouka"               '自社株概算評価額
    Private Const mcstrFunctionID As String = "TeianReport"             '資料名
    ''' <summary>
    ''' Tooltip setting key used to restore the default pop-up delay when the mouse leaves a grid
    ''' cell.
    ''' </summary>
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"      'デフォルト値
    ''' <summary>
    ''' Labels for the usage-value codes "1" to "4", inserted into the 簿価時価 and 保険加入 footnotes; any
    ''' other code gives an empty label.
    ''' </summary>
    Private Const mcstrSiyoutiMax As String = "最高値"
    Private Const mcstrSiyoutiAve As String = "平均値"
    Private Const mcstrSiyoutiMin As String = "最小値"
    Private Const mcstrSiyoutiNoSuchi As String = "数値"
#End Region

#Region "=== Constructor Region ==="
    ''' <summary>
    ''' コンストラクタ処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "=== Sub/Function Region ==="
    ''' <summary>
    ''' 画面初期表示処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmTeianReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' After an earlier failure the form closes instead of being set up again.
        Try
            If mblnIsLoadError Then
                Me.Close()
                Return
            End If
            '表示設定処理
            SetColors()
            'ボタン画像設定
            SetButtonImage()

            '再表示
            Me.Refresh()

            '作業番号
            lblOperation.Text = Common.pstrDspOperation + "提案書印刷"

        Catch ex As Exception
            ' Errors are reported, not rethrown, and the flag records that setup failed.
            Common.ShowExErrorMsg(ex)
            mblnIsLoadError = True
        End Try
    End Sub
    ''' <summary>
    ''' 画面表示完了後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmTeianReport_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            ' Linked officer rows; only the row count is used here.
            Dim dtJotaiYakuin As dstTeianReport.TDRENKEIYAKUINDataTable      '連携役員情報

            Dim crTtl As C1.Win.C1FlexGrid.CellRange                    'タイトル
            Dim crJigyoHosho As C1.Win.C1FlexGrid.CellRange             '事業保障対策

            Dim i As Integer

            '連携データを取得
            dtJotaiYakuin = New dstTeianReport.TDRENKEIYAKUINDataTable

            ' Recalculation codes per section, filled from the analysis-state rows below. Each
            ' starts empty, so a section with no matching state row can never reach the "2" test.
            Dim rec5 As String = String.Empty
            Dim rec8 As String = String.Empty
            Dim rec9 As String = String.Empty
            Dim rec10 As String = String.Empty
            Dim rec11 As String = String.Empty
            Dim rec12 As String = String.Empty
            Dim rec13 As String = String.Empty

            ' A Nothing result closes the form without further setup, while an empty table still
            ' lets setup continue.
            dtJotaiYakuin = basTeianReport.funcSelectYakuin(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")
            If dtJotaiYakuin Is Nothing Then
                Me.Close()
                Return
            End If

            ' Two or more officer rows set the flag; fewer rows leave it False.
            If dtJotaiYakuin.Rows.Count >= 2 Then
                mblnYakuinCnt = True
            End If
            '代理店モード
            If fpParams.intDairitenMode = 0 Then
                'ボタン有効
                btnRiyouShomei.Enabled = True
            Else
                ' The usage-certificate button is usable only when fpParams.intDairitenMode is 0.
                btnRiyouShomei.Enabled = False
            End If

            'セル結合
            grdTeianPrint.AllowMerging = AllowMergingEnum.Custom
            ' With custom merging, only ranges added to MergedRanges are joined; here the title
            ' row's first two columns become one centred cell.
            crTtl = grdTeianPrint.GetCellRange(0, 0, 0, 1)
            crTtl.StyleNew.TextAlign = TextAlignEnum.CenterCenter
            grdTeianPrint.MergedRanges.Add(crTtl)

            ' Rows 1 to 10 of the name and detail columns get left alignment; this range is styled
            ' but not merged.
            crTtl = grdTeianPrint.GetCellRange(1, 0, 10, 1)
            crTtl.StyleNew.TextAlign = TextAlignEnum.LeftCenter

            ' The 簿価時価 and 保険加入 rows get empty names because their name cells are merged with the
            ' row above and show that row's label.
            With grdTeianPrint.Cols(GridClmn.DataName)
                .Item(GridRow.Hyoshi) = "表紙"
                .Item(GridRow.ZenteiJoken) = "前提条件"
                .Item(GridRow.ZaimuYoshi) = "財務諸表要旨"
                .Item(GridRow.ZaimuShihyo) = "財務指標"
                .Item(GridRow.JigyoHoshoKani) = "事業継続保障対策"
                .Item(GridRow.JigyoHoshoBokaJika) = ""
                .Item(GridRow.TaishokuKouseki) = "役員退職金対策"
                .Item(GridRow.ZaimuKyokaKani) = "財務強化対策"
                .Item(GridRow.ZaimuKyokaMeritto) = ""
                .Item(GridRow.JisyaKabuHyouka) = "自社株概算評価額"
            End With

            '簡易式
            crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.JigyoHoshoKani, GridClmn.DataName, GridRow.JigyoHoshoBokaJika, GridClmn.DataName)
            grdTeianPrint.MergedRanges.Add(crJigyoHosho)

            '戦略資金の算定
            crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.ZaimuKyokaKani, GridClmn.DataName, GridRow.ZaimuKyokaMeritto, GridClmn.DataName)
            grdTeianPrint.MergedRanges.Add(crJigyoHosho)

            ' Only rows that split into methods get detail text; single-report sections leave it
            ' blank.
            With grdTeianPrint.Cols(GridClmn.DataDetail)
                .Item(GridRow.Hyoshi) = ""
                .Item(GridRow.ZenteiJoken) = ""
                .Item(GridRow.ZaimuYoshi) = ""
                .Item(GridRow.ZaimuShihyo) = ""
                .Item(GridRow.JigyoHoshoKani) = "簡易計算式"
                .Item(GridRow.JigyoHoshoBokaJika) = "簿価時価法"
                .Item(GridRow.TaishokuKouseki) = "功績倍率法"
                .Item(GridRow.ZaimuKyokaKani) = "戦略資金の算定"
                .Item(GridRow.ZaimuKyokaMeritto) = "保険加入シミュレーション"
                .Item(GridRow.JisyaKabuHyouka) = ""
            End With

            ' The first three sections need no stored calculation, so they are always marked ○,
            ' turned into check boxes and checked.
            With grdTeianPrint.Cols(GridClmn.Output)
                .Item(GridRow.Hyoshi) = "○"
                .Item(GridRow.ZenteiJoken) = "○"
                .Item(GridRow.ZaimuYoshi) = "○"

                crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.Hyoshi, GridClmn.Selection, GridRow.ZaimuYoshi, GridClmn.Selection)
                ' Converts the three selection cells to Boolean check boxes before they are
                ' checked.
                ChangeCellCheck(crJigyoHosho)

                For i = GridRow.Hyoshi To GridRow.ZaimuYoshi
                    grdTeianPrint.SetCellCheck(i, GridClmn.Selection, CheckEnum.Checked)
                Next

            End With

            '資料分析情報を取得
            Dim dtState As dstComDataUpdate.TDBUNSEKISTATEDataTable
            ' Reads every analysis-state row for this licence and analysis number; each row has a
            ' FunctionID and a ReCalcKbnCd.
            dtState = basTeianReport.Select_tdBunsekiStateAll(fpParams.strLicenseNo, fpParams.decBunsekiRenban)

            '資料分析情報から該当するデータを取得する
            'データが無い場合は作成済みとする
            If dtState.Rows.Count = 0 Then
                rec5 = "1"
                rec8 = "1"
                rec9 = "1"
                rec10 = "1"
                rec11 = "1"
                rec12 = "1"
                rec13 = "1"
            End If
            '取得したデータから再計算が必要かどうかを取得する
            For i = 0 To dtState.Rows.Count - 1
                If dtState(i).FunctionID = mcstrIDZaiBunseki Then
                    '財務分析シミュレーション
                    rec5 = dtState(i).ReCalcKbnCd
                End If
                If dtState(i).FunctionID = mcstrIDJigHoshou04 Then
                    '事業継続保障対策【簡易式】
                    rec8 = dtState(i).ReCalcKbnCd
                End If
                If dtState(i).FunctionID = mcstrIDJigHoshou03 Then
                    '事業継続保障対策【簿価時価】
                    rec9 = dtState(i).ReCalcKbnCd
                End If
                If dtState(i).FunctionID = mcstrIDTaishoku01 Then
                    '役員退職金対策
                    rec10 = dtState(i).ReCalcKbnCd
                End If
                If dtState(i).FunctionID = mcstrIDZaiKyouka03 Then
                    '財務強化対策【戦略資金の算定】
                    rec11 = dtState(i).ReCalcKbnCd
                End If
                If dtState(i).FunctionID = mcstrIDZaiKyouka02 Then
                    '財務強化対策【シミュレーション】
                    rec12 = dtState(i).ReCalcKbnCd
                End If
                If dtState(i).FunctionID = mcstrIDKabuHyouka Then
                    '自社株概算評価額
                    rec13 = dtState(i).ReCalcKbnCd
                End If
            Next

            ' Each optional row follows one rule: if its code is "2" and its count query returns
            ' True, it gets ○ and a checked box; otherwise the Output cell is empty, the selection
            ' cell turns silver and the row is locked against editing.
            With grdTeianPrint.Cols(GridClmn.Output)
                '財務指標
                '連携で作成済みであれば
                If (rec5.Equals("2") And basRptZaimuShihyo.funcSelectCntZaimuShihyo(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")) Then
                    .Item(GridRow.ZaimuShihyo) = "○"
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.ZaimuShihyo, GridClmn.Selection)
                    ChangeCellCheck(crJigyoHosho)
                    grdTeianPrint.SetCellCheck(GridRow.ZaimuShihyo, GridClmn.Selection, CheckEnum.Checked)
                Else
                    .Item(GridRow.ZaimuShihyo) = ""
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.ZaimuShihyo, GridClmn.Selection)
                    crJigyoHosho.StyleNew.BackColor = Color.Silver
                    ' A locked row keeps the user from ticking a section whose data is not ready.
                    grdTeianPrint.Rows(GridRow.ZaimuShihyo).AllowEditing = False
                End If

                '簡易式
                '連携で作成済みであれば
                If (rec8.Equals("2") And basRptJigKani02.funcSelectCntJigKaniCal(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")) Then
                    .Item(GridRow.JigyoHoshoKani) = "○"
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.JigyoHoshoKani, GridClmn.Selection)
                    ChangeCellCheck(crJigyoHosho)
                    grdTeianPrint.SetCellCheck(GridRow.JigyoHoshoKani, GridClmn.Selection, CheckEnum.Checked)
                Else
                    .Item(GridRow.JigyoHoshoKani) = ""
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.JigyoHoshoKani, GridClmn.Selection)
                    crJigyoHosho.StyleNew.BackColor = Color.Silver
                    grdTeianPrint.Rows(GridRow.JigyoHoshoKani).AllowEditing = False
                End If

                '簿価時価法

                If (rec9.Equals("2") And basRptJigBkJk.funcSelectCntJigBokaJika(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")) Then
                    .Item(GridRow.JigyoHoshoBokaJika) = "○"
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.JigyoHoshoBokaJika, GridClmn.Selection)
                    ChangeCellCheck(crJigyoHosho)
                    grdTeianPrint.SetCellCheck(GridRow.JigyoHoshoBokaJika, GridClmn.Selection, CheckEnum.Checked)
                Else
                    .Item(GridRow.JigyoHoshoBokaJika) = ""
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.JigyoHoshoBokaJika, GridClmn.Selection)
                    crJigyoHosho.StyleNew.BackColor = Color.Silver
                    grdTeianPrint.Rows(GridRow.JigyoHoshoBokaJika).AllowEditing = False
                End If

                '役員退職金

                If (rec10.Equals("2") And basTeianReport.funcSelectCntTaiKouseki(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")) Then
                    .Item(GridRow.TaishokuKouseki) = "○"
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.TaishokuKouseki, GridClmn.Selection)
                    ChangeCellCheck(crJigyoHosho)
                    grdTeianPrint.SetCellCheck(GridRow.TaishokuKouseki, GridClmn.Selection, CheckEnum.Checked)
                Else
                    .Item(GridRow.TaishokuKouseki) = ""
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.TaishokuKouseki, GridClmn.Selection)
                    crJigyoHosho.StyleNew.BackColor = Color.Silver
                    grdTeianPrint.Rows(GridRow.TaishokuKouseki).AllowEditing = False
                End If

                '戦略資金の算定
                .Item(GridRow.ZaimuKyokaKani) = ""


                '作成済み判定
                '=============================================
                '都度再計算の場合
                If fpParams.intDairitenMode = 0 Then
                    '財務強化対策【戦略資金の算定】
                    If (rec11.Equals("2") And basRptZaimuKyoukaSenryaku.funcSelectCntZaimuKyoukaSenryakuKingaku(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")) Then
                        .Item(GridRow.ZaimuKyokaKani) = "○"
                    End If
                End If
                '=============================================
                If .Item(GridRow.ZaimuKyokaKani).ToString.Equals("○") Then
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.ZaimuKyokaKani, GridClmn.Selection)
                    ChangeCellCheck(crJigyoHosho)
                    grdTeianPrint.SetCellCheck(GridRow.ZaimuKyokaKani, GridClmn.Selection, CheckEnum.Checked)
                Else
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.ZaimuKyokaKani, GridClmn.Selection)
                    crJigyoHosho.StyleNew.BackColor = Color.Silver
                    grdTeianPrint.Rows(GridRow.ZaimuKyokaKani).AllowEditing = False
                End If


                '保険加入シミュレーション
                .Item(GridRow.ZaimuKyokaMeritto) = ""
                '作成済み判定
                '=============================================
                '都度再計算の場合
                If fpParams.intDairitenMode = 0 Then
                    '財務強化対策【保険加入によるメリット】
                    If (rec12.Equals("2") And basRptZaimuKyoukaSimu.funcSelectCntZaiKyoukaSimu(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban))) Then
                        .Item(GridRow.ZaimuKyokaMeritto) = "○"
                    End If
                End If

                '=============================================
                If .Item(GridRow.ZaimuKyokaMeritto).ToString.Equals("○") Then
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.ZaimuKyokaMeritto, GridClmn.Selection)
                    ChangeCellCheck(crJigyoHosho)
                    grdTeianPrint.SetCellCheck(GridRow.ZaimuKyokaMeritto, GridClmn.Selection, CheckEnum.Checked)
                Else
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.ZaimuKyokaMeritto, GridClmn.Selection)
                    crJigyoHosho.StyleNew.BackColor = Color.Silver
                    grdTeianPrint.Rows(GridRow.ZaimuKyokaMeritto).AllowEditing = False
                End If


                '自社株概算評価額
                .Item(GridRow.JisyaKabuHyouka) = ""
                '作成済み判定
                '=============================================
                If rec13.Equals("2") And basJisyaKabuGaisanHyouka.funcSelectCntJisyakabuGaisan(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2") Then
                    .Item(GridRow.JisyaKabuHyouka) = "○"
                End If
                '=============================================
                If .Item(GridRow.JisyaKabuHyouka).ToString.Equals("○") Then
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.JisyaKabuHyouka, GridClmn.Selection)
                    ChangeCellCheck(crJigyoHosho)
                    grdTeianPrint.SetCellCheck(GridRow.JisyaKabuHyouka, GridClmn.Selection, CheckEnum.Checked)
                Else
                    crJigyoHosho = grdTeianPrint.GetCellRange(GridRow.JisyaKabuHyouka, GridClmn.Selection)
                    crJigyoHosho.StyleNew.BackColor = Color.Silver
                    grdTeianPrint.Rows(GridRow.JisyaKabuHyouka).AllowEditing = False
                End If

            End With
            '---------------------------書式設定 -------------------------------
            With grdTeianPrint.Cols(GridClmn.Selection)
                .Item(GridRow.Hyoshi) = ""
                .Item(GridRow.ZenteiJoken) = ""
                .Item(GridRow.ZaimuYoshi) = ""
                .Item(GridRow.ZaimuShihyo) = ""
                .Item(GridRow.JigyoHoshoKani) = ""
                .Item(GridRow.JigyoHoshoBokaJika) = ""
                .Item(GridRow.TaishokuKouseki) = ""
                .Item(GridRow.ZaimuKyokaKani) = ""
                .Item(GridRow.ZaimuKyokaMeritto) = ""
                .Item(GridRow.JisyaKabuHyouka) = ""
            End With
            ' The whole Output column for rows 1 to 10 gets a silver background, whether or not
            ' the row is available.
            crTtl = grdTeianPrint.GetCellRange(GridRow.Hyoshi, GridClmn.Output, GridRow.ZaimuKyokaMeritto, GridClmn.Output)
            crTtl.StyleNew.BackColor = Color.Silver
            '代理店（報酬あり）の場合
            If frmSystemMain.fpintDairitenMode = 1 Then
                grdTeianPrint.Rows(GridRow.ZaimuKyokaKani).Visible = False
                grdTeianPrint.Rows(GridRow.ZaimuKyokaMeritto).Visible = False
                grdTeianPrint.Height = 218
            Else
                grdTeianPrint.Height = 267
            End If
            ' Places the footer panel directly under the grid's bottom edge, so it follows
            ' whichever height was chosen.
            pnlFooter1.Location = New System.Drawing.Point(pnlFooter1.Location.X, grdTeianPrint.Location.Y + grdTeianPrint.Size.Height)


            ' If the box was unchecked, this raises CheckedChanged, which re-checks every visible
            ' row marked ○. If it was already checked, no event fires.
            Me.chkAllSel.Checked = True

            ' The tooltip text must be stored on the selection column before the mouse-enter
            ' handler reads it.
            setToolTip()
            grdTeianPrint.Focus()


        Catch ex As Exception
            ' Unlike Load, a failure here is only reported; the form stays open with whatever
            ' setup was finished.
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' 表示色設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetColors()
        Dim intLoopCnt1 As Integer                                  ' intLoopCnt1 は Int32 として宣言する

        'ヘッダーの色
        grdTeianPrint.Styles.Fixed.BackColor = Common.SetLabelBackColor
        grdTeianPrint.Styles.Fixed.ForeColor = Common.SetLabelForeColor

        '項目名・内容はプロテクト処理
        For intLoopCnt1 = GridRow.Hyoshi To GridRow.ZaimuKyokaMeritto
            Common.SetGridColorStyle(grdTeianPrint, intLoopCnt1, GridClmn.DataName, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdTeianPrint, intLoopCnt1, GridClmn.DataDetail, Common.penmSetGridStyle.Lock)
        Next

        'セクション色
        lblLine.BackColor = Common.SetSectionColor01              '左ライン    
        lblOperation.ForeColor = Common.SetSectionColor01         '作業名

    End Sub
    ''' <summary>
    ''' 帳票機能
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreview.Click

        ' The combined output. It starts as an empty placeholder and is replaced by the first
        ' section added, after which each later section's pages are appended to it.
        Dim vivFinレポート As DataDynamics.ActiveReports.ActiveReport
        Dim rptPreView As frmPreview

        ' Running page number passed to each section. It is increased before each report runs, and
        ' again for sections that count two pages.
        Dim intPageCnt As Integer                                   'ページ数


        '簿価時価法
        Dim rptJBJ As rptJigyoBokaJika

        Try

            vivFinレポート = New DataDynamics.ActiveReports.ActiveReport
            Dim blnTop As Boolean = False
            Dim blnJigKani02 As Boolean = False                         '事業保障対策【簡易式】チェックボックス
            Dim blnJigBkJk As Boolean = False                           '事業保障対策【簿価時価】チェックボックス
            'DB
            Dim dtJigKani02 As New dstRptJigKani02.TDJIGYOHOSHOKANICALDataTable    '簡易式
            Dim rptJigyoKani02 As New rptJigyoKanisiki02
            Dim dtJigBkJk As New dstRptJigBkJk.TDJIGBKJKHEDDataTable        '簿価時価式ヘッダー

            rptJBJ = New rptJigyoBokaJika
            Dim intCntPage As Integer
            Dim intCntSum As Integer

            intCntSum = 0
            intPageCnt = 0
            ' The business-continuity choices are read into flags before any data is fetched, and
            ' those flags later decide whether the two sections print.
            If Me.grdTeianPrint.GetCellCheck(GridRow.JigyoHoshoKani, GridClmn.Selection) = CheckEnum.Checked Then
                blnJigKani02 = True
            End If
            If Me.grdTeianPrint.GetCellCheck(GridRow.JigyoHoshoBokaJika, GridClmn.Selection) = CheckEnum.Checked Then
                blnJigBkJk = True
            End If
            intCntSum = 0
            '-------------------- 合計ページを数える
            For intCntPage = 1 To 10
                If Me.grdTeianPrint.GetCellCheck(intCntPage, GridClmn.Selection) = CheckEnum.Checked Then
                    intCntSum += 1
                    If intCntPage = 3 Or intCntPage = 4 Or intCntPage = 10 Then
                        intCntSum += 1
                    End If
                End If
            Next intCntPage

            Dim strTekiyousikibetuCd As String = String.Empty           '期中データ採用区分
            Dim strKessanKi As String = String.Empty                    '会計期数
            Dim strKijunbi As String = String.Empty                     '基準日（表示用）
            'ページ数（但し書き用）
            Dim strPageCntZaimusyohyou1 As String = String.Empty
            Dim decZeigoRitsu As Decimal = 0
            Dim decFujoushouritsu As Decimal = 0
            Dim dtBunsekiHed As New dstTeianReport.TDBUNSEKIHEDDataTable          '分析ヘッダー
            Dim dtRenkeiHoujin As New dstKomInfo.TDRENKEIHOUJINDataTable          '連携法人データ
            Dim dtRenkeiZentei As New dstKomInfo.TDRENKEIZENTEIJOKENDataTable     '連携前提条件データ
            Dim intCntSplit As Integer = 0
            Dim intCntSplit2 As Integer = 0
            ' Base date parsed from the prerequisite data; it feeds both the printed date text and
            ' the fiscal-year calculation of the indicators page.
            Dim datKijunYmd As Date                              '基準日          
            Dim strCaption As String
            Dim dtHyosi As dstRptHyoshi.TDJIMUSHODataTable
            '前提条件
            Dim strZenteiMain As String
            Dim strDisclaimer1 As String                                '但し書き情報１
            '財務諸表要旨
            Dim rptZaimusyohyou1 As rptZaimusyohyou1
            Dim rptZaimusyohyou2 As rptZaimusyohyou2
            Dim strZaimusyohyou As String
            Dim strDisclaimerZaimusyohyou As String
            Dim dtZaimusyohyou As dstRptZaimusyohyou
            '財務指標
            Dim rptZaimuShihyoMain As rptZaimuShihyoMain
            Dim dtZaimuShihyo As dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable
            Dim dtZaimuShihyoSub As dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBDataTable

            Dim intKiSuu As Integer
            Dim lngYear As Long

            Dim lngKessanStartYear As Long
            Dim lngKessanEndYear As Long
            Dim lngKessanEndMonth As Long
            Dim lngShiyoNen As Long
            Dim lngKaikeiKi As Long

            Dim strZaimuShihyoMain As String
            Dim strDisclaimerZaimu As String
            '役員退職金対応
            Dim strCaptionTaishoku As String
            Dim strDisclaimerTaishoku As String
            Dim dtTaishoku As dstRptTaishokuKouseki
            Dim rptTaishokuKouseki As rptTaishokuKouseki

            '自社株概算評価額
            Dim dtJisyaKabuGaisanHyouka As dstJisyaKabuGaisanHyouka.JISYAKABUGAISANHYOUKADataTable
            Dim rptJisyaKabuGaisanHyouka As rptJisyaKabuGaisanHyouka

            '事業保障【簡易式】
            Dim strDisclaimerKani As String

            '事業保障【簿価時価】
            Dim intYear1 As Integer
            Dim intYear2 As Integer
            Dim strSiyoutiName As String                                                '使用値

            Dim strDisclaimerBokaJika As String
            Dim strCaptionBokaJika As String
            Dim dtJigBkJkMei As dstRptJigBkJk.TDJIGBKJKMEIDataTable
            Dim dtJigBkJkMei2 As dstRptJigBkJk.TDJIGBKJKMEIDataTable
            Dim intKojinFushai2 As Integer
            Dim intHoujinFushai2 As Integer

            '戦略資金の算定
            Dim gdtZaimuKyoukaKani As dstZaimuKyoukaSenryaku.TDZAIKYOUKASENRYAKUDataTable
            Dim rptZaimuKyoukaKani As rptZaimuKyoukaSenryaku
            Dim strDisclaimerZaimuSenryaku As String   '但し書き

            'シミュレーション
            Dim dtZaiKyoukaSimu As dstRptZaimuKyoukaSimu

            Dim intTaikanZentei As Integer
            Dim intTaikanKaiyaku As Integer
            Dim intSiyouNensu As Integer                              '使用年数
            Dim rptZaimuKyoukaSimuKako As rptZaimuKyokaSimuKako
            Dim rptZaimuKyoukaSimuKako2 As rptZaimuKyokaSimuKako2

            Dim strDisclaimerZaimuKyokaSimuAll As String
            Dim strDisclaimerZaimuKyokaSimuTmp1 As String
            Dim strDisclaimerZaimuKyokaSimuTmp2 As String
            Dim strCaptionZaimuKyokaSimu As String
            Dim strShiyoTi As String
            Dim strDisclaimerZaimuKyokaSimu01 As String
            Dim strDisclaimerZaimuKyokaSimu02 As String
            Dim strDisclaimerZaimuKyokaSimuYasangaku As String
            Dim strDisclaimerZaimuKyokaSimuHenkan As String
            Dim strDisclaimerZaimuKyokaSimuHenkanKaiyaku As String
            Dim strDisclaimerZaimuKyokaSimuPageTogoudataKako As String
            Dim strDisclaimerZaimuKyokaSimuPageTogoudataKako2 As String
            Dim strDisclaimerZaimuKyokaSimuPage As String

            '分析ヘッダー情報
            dtBunsekiHed = basTeianReport.Select_BunsekiH(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            If dtBunsekiHed Is Nothing Then
                Exit Sub
            ElseIf dtBunsekiHed.Rows.Count = 0 Then
                MessageBox.Show("分析ヘッダー情報が取得できませんでした。", "リスク分析シミュレーション", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '連携法人情報
            dtRenkeiHoujin = basKomInfo.Select_tdRenkeiHoujin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            If dtRenkeiHoujin Is Nothing Then
                Exit Sub
            ElseIf dtRenkeiHoujin.Rows.Count = 0 Then
                MessageBox.Show("分析連携法人情報が取得できませんでした。", "リスク分析シミュレーション", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '連携前提条件情報
            dtRenkeiZentei = basKomInfo.Select_tdRenkeiZenteiJoken(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            If dtRenkeiZentei Is Nothing Then
                Exit Sub
            ElseIf dtRenkeiZentei.Rows.Count = 0 Then
                MessageBox.Show("分析連携前提条件情報が取得できませんでした。", "リスク分析シミュレーション", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Taken from the first row of each table: the data mode code, the fiscal period count
            ' and the calculation base date. A value that does not parse raises an exception that
            ' the Catch reports.
            strTekiyousikibetuCd = dtBunsekiHed(0).KityuDataSaiyouKbnCd
            strKessanKi = dtRenkeiHoujin(0).KiSuu
            datKijunYmd = Date.Parse(dtRenkeiZentei(0).CalcKijyunYmd)
            strKijunbi = datKijunYmd.ToString("yyyy年MM月dd日")
            ' After-tax ratio from the effective tax rate: a 30 percent rate gives 1 - 0.30 =
            ' 0.70, and 1 / 0.70 ≈ 1.4286 goes to Common.MathFloor with 2 digits. At a 100 percent
            ' rate the ratio is 0, the division is skipped and the factor stays 0.
            decZeigoRitsu = 1 - fpParams.decJikkouZeiRitu / 100
            If decZeigoRitsu <> 0 Then
                decFujoushouritsu = Common.MathFloor(1 / decZeigoRitsu, 2)
            End If

            ' The wait cursor is set only after the header checks; every later exit passes through
            ' Finally, which restores it.
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            '表紙
            If Me.grdTeianPrint.GetCellCheck(GridRow.Hyoshi, GridClmn.Selection) = CheckEnum.Checked Then

                Dim rptHyoshi As New rptHyosi
                Dim strMokuji As String

                dtHyosi = basHyosi.funcSelectHyoshi()
                ' Office data for the cover; a Nothing result exits silently and an empty table
                ' shows an error first.
                If dtHyosi Is Nothing Then
                    Exit Sub
                ElseIf dtHyosi.Rows.Count = 0 Then
                    MessageBox.Show("税理士事務所データが取得できませんでした。", "リスク分析シミュレーション", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' Builds the table of contents, one line per selected section, with CRLF only
                ' between entries, in the same order the sections are printed below. The two
                ' business-continuity rows share one entry, and so do the two
                ' financial-strengthening rows.
                strMokuji = String.Empty

                If grdTeianPrint.GetCellCheck(GridRow.ZenteiJoken, GridClmn.Selection) = CheckEnum.Checked Then
                    If Not strMokuji.Equals(String.Empty) Then strMokuji += vbCrLf
                    strMokuji += "■前提条件"
                End If

                If grdTeianPrint.GetCellCheck(GridRow.ZaimuYoshi, GridClmn.Selection) = CheckEnum.Checked Then
                    If Not strMokuji.Equals(String.Empty) Then strMokuji += vbCrLf
                    strMokuji += "■財務諸表要旨"
                End If

                If grdTeianPrint.GetCellCheck(GridRow.ZaimuShihyo, GridClmn.Selection) = CheckEnum.Checked Then
                    If Not strMokuji.Equals(String.Empty) Then strMokuji += vbCrLf
                    strMokuji += "■財務指標"
                End If

                If grdTeianPrint.GetCellCheck(GridRow.TaishokuKouseki, GridClmn.Selection) = CheckEnum.Checked Then
                    If Not strMokuji.Equals(String.Empty) Then strMokuji += vbCrLf
                    strMokuji += "■役員退職金対策シミュレーション"
                End If

                If grdTeianPrint.GetCellCheck(GridRow.JisyaKabuHyouka, GridClmn.Selection) = CheckEnum.Checked Then
                    If Not strMokuji.Equals(String.Empty) Then strMokuji += vbCrLf
                    strMokuji += "■自社株概算評価額"
                End If

                If grdTeianPrint.GetCellCheck(GridRow.JigyoHoshoKani, GridClmn.Selection) = CheckEnum.Checked Or _
                    grdTeianPrint.GetCellCheck(GridRow.JigyoHoshoBokaJika, GridClmn.Selection) = CheckEnum.Checked Then
                    If Not strMokuji.Equals(String.Empty) Then strMokuji += vbCrLf
                    strMokuji += "■事業継続保障対策シミュレーション"
                End If

                If grdTeianPrint.GetCellCheck(GridRow.ZaimuKyokaKani, GridClmn.Selection) = CheckEnum.Checked Or _
                    grdTeianPrint.GetCellCheck(GridRow.ZaimuKyokaMeritto, GridClmn.Selection) = CheckEnum.Checked Then
                    If Not strMokuji.Equals(String.Empty) Then strMokuji += vbCrLf
                    strMokuji += "■財務強化対策シミュレーション"
                End If

                ' The cover takes page number 1.
                intPageCnt += 1


                rptHyoshi.DataSource = dtHyosi
                rptHyoshi.KomonsakiNm = fpParams.strKomonsakiNm
                rptHyoshi.Mokuji = strMokuji
                rptHyoshi.PageTotal = intCntSum
                rptHyoshi.PageCnt = intPageCnt
                rptHyoshi.Run(False)
                vivFinレポート = rptHyoshi
                blnTop = True

            End If

            '前提条件を取得する
            If grdTeianPrint.GetCellCheck(GridRow.ZenteiJoken, GridClmn.Selection) = CheckEnum.Checked Then
                Dim rptZentei As New rptZenteiMain
                Dim dtZentei As dstRptZenteiMain

                ' Any exit from here on drops every page already built, because the preview is
                ' never opened.
                dtZentei = basRptZenteiMain.funcSelectRptZenteiData(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
                If dtZentei Is Nothing Then
                    Exit Sub
                End If

                intPageCnt += 1
                '但し書き
                strZenteiMain = "ZenteiMain"
                ' The first footnote line carries the base date. The second depends on the data
                ' mode code: with "1" the range is KiSuu-4 to KiSuu, otherwise KiSuu-5 to KiSuu-1.
                ' For KiSuu 20 that gives 16 to 20, or 15 to 19.
                strDisclaimer1 = String.Empty
                strDisclaimer1 += Common.ReplaceParamText(strZenteiMain, ".Txt01", strKijunbi, "", "", "", "", "")
                strDisclaimer1 += vbCrLf

                If strTekiyousikibetuCd.Equals("1") Then
                    strDisclaimer1 += Common.ReplaceParamText(strZenteiMain, ".Txt02", (Integer.Parse(strKessanKi) - 4).ToString, strKessanKi, "", "", "", "")
                Else
                    strDisclaimer1 += Common.ReplaceParamText(strZenteiMain, ".Txt03", (Integer.Parse(strKessanKi) - 5).ToString, (Integer.Parse(strKessanKi) - 1).ToString, "", "", "", "")
                End If
                rptZentei.DataSource = dtZentei.ZENTEI_MAIN
                rptZentei.SubData = dtZentei.ZENTEI_SUB
                rptZentei.PageTotal = intCntSum
                rptZentei.PageCnt = intPageCnt
                rptZentei.Disclaimer = strDisclaimer1

                rptZentei.Run(False)
                ' AddPage makes this the top report when no cover was printed; otherwise it
                ' appends this report's pages.
                AddPage(vivFinレポート, blnTop, rptZentei)

            End If

            ' 財務諸表要旨 prints two reports from one fetch, each with its own page number.
            If grdTeianPrint.GetCellCheck(GridRow.ZaimuYoshi, GridClmn.Selection) = CheckEnum.Checked Then
                '財務諸表要旨情報取得
                rptZaimusyohyou1 = New rptZaimusyohyou1
                rptZaimusyohyou2 = New rptZaimusyohyou2
                dtZaimusyohyou = basRptZaimusyohyou.funcSelectRptZaimusyohyou1Data(fpParams.strLicenseNo, fpParams.decBunsekiRenban)

                If dtZaimusyohyou Is Nothing Then
                    Exit Sub
                End If

                ' Either table being empty stops the whole preview, not just this section.
                If dtZaimusyohyou.ZAIMUSYOHYOU1.Rows.Count = 0 Or dtZaimusyohyou.ZAIMUSYOHYOU2.Rows.Count = 0 Then
                    MessageBox.Show("財務情報データが取得できませんでした。", _
                                    "リスク分析シミュレーション", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                    Exit Sub
                End If

                intPageCnt += 1

                ' Same footnote rule as the prerequisites page; both pages of this section share
                ' the footnote.
                strZaimusyohyou = "ZaimuSyohyou"
                strDisclaimerZaimusyohyou = String.Empty
                strDisclaimerZaimusyohyou += Common.ReplaceParamText(strZaimusyohyou, ".Txt01", strKijunbi, "", "", "", "", "")
                strDisclaimerZaimusyohyou += vbCrLf

                If strTekiyousikibetuCd.Equals("1") Then
                    strDisclaimerZaimusyohyou += Common.ReplaceParamText(strZaimusyohyou, ".Txt02", (Integer.Parse(strKessanKi) - 4).ToString, strKessanKi, "", "", "", "")
                Else
                    strDisclaimerZaimusyohyou += Common.ReplaceParamText(strZaimusyohyou, ".Txt03", (Integer.Parse(strKessanKi) - 5).ToString, (Integer.Parse(strKessanKi) - 1).ToString, "", "", "", "")
                End If

                rptZaimusyohyou1.DispKiData = dtZaimusyohyou.DISPKI
                rptZaimusyohyou1.ZaimuData = dtZaimusyohyou.ZAIMUSYOHYOU1
                rptZaimusyohyou1.PageTotal = intCntSum
                rptZaimusyohyou1.PageCnt = intPageCnt
                rptZaimusyohyou1.Disclaimer = strDisclaimerZaimusyohyou
                rptZaimusyohyou1.Run(False)
                ' Records this section's first and last page numbers. After a cover and
                ' prerequisites they are 3 and 4, giving "3～4". A non-zero intCntSplit is what
                ' later sections test before adding a reference to these pages.
                intCntSplit = intPageCnt
                AddPage(vivFinレポート, blnTop, rptZaimusyohyou1)

                ' The second page gets the next number and the second data table.
                intPageCnt += 1
                rptZaimusyohyou2.DispKiData = dtZaimusyohyou.DISPKI
                rptZaimusyohyou2.ZaimuData = dtZaimusyohyou.ZAIMUSYOHYOU2
                rptZaimusyohyou2.PageTotal = intCntSum
                rptZaimusyohyou2.PageCnt = intPageCnt
                rptZaimusyohyou2.Disclaimer = strDisclaimerZaimusyohyou
                rptZaimusyohyou2.Run(False)
                intCntSplit2 = intPageCnt
                strPageCntZaimusyohyou1 = intCntSplit.ToString + "～" + intCntSplit2.ToString

                AddPage(vivFinレポート, blnTop, rptZaimusyohyou2)

            End If

            If grdTeianPrint.GetCellCheck(GridRow.ZaimuShihyo, GridClmn.Selection) = CheckEnum.Checked Then
                ' These empty tables are replaced by the query results below.
                dtZaimuShihyo = New dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable
                dtZaimuShihyoSub = New dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBDataTable

                rptZaimuShihyoMain = New rptZaimuShihyoMain

                '財務指標明細
                dtZaimuShihyo = basRptZaimuShihyo.funcSelectZaimuShihyoMei(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")

                If dtZaimuShihyo Is Nothing Then
                    Exit Sub
                ElseIf dtZaimuShihyo.Rows.Count = 0 Then
                    MessageBox.Show("財務指標データが取得できませんでした。", "リスク分析シミュレーション", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                '財務指標項目別

                dtZaimuShihyoSub = basRptZaimuShihyo.funcSelectZaimuShihyoMeiSub(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")
                If dtZaimuShihyoSub Is Nothing Then
                    Exit Sub
                ElseIf dtZaimuShihyoSub.Rows.Count = 0 Then
                    MessageBox.Show("財務指標データが取得できませんでした。", "リスク分析シミュレーション", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If


                intPageCnt += 1
                '但し書き

                strZaimuShihyoMain = "ZaimuShihyo"
                strDisclaimerZaimu = String.Empty
                ' Txt00 is an opening line filled with no values.
                strDisclaimerZaimu += Common.ReplaceParamText(strZaimuShihyoMain, ".Txt00", "", "", "", "", "", "")
                strDisclaimerZaimu += vbCrLf

                strDisclaimerZaimu += Common.ReplaceParamText(strZaimuShihyoMain, ".Txt01", strKijunbi, "", "", "", "", "")
                strDisclaimerZaimu += vbCrLf

                ' Works out which fiscal year the base date falls in, then shifts the period count
                ' from KiSuu to match. The period start year and end month are read from fixed
                ' character positions in the text dates: characters 1 to 4, and 6 to 7.
                lngYear = Long.Parse(CStr(datKijunYmd.Year))        '基準年
                intKiSuu = Integer.Parse(dtRenkeiHoujin(0).KiSuu)        '会計期数
                lngKessanStartYear = Long.Parse(Mid(dtRenkeiHoujin(0).KessanYmdStart, 1, 4))      '期首年
                lngKessanEndYear = Long.Parse(Mid(dtRenkeiHoujin(0).KessanYmdEnd, 1, 4))     '期末年
                lngKessanEndMonth = Long.Parse(Mid(dtRenkeiHoujin(0).KessanYmdEnd, 6, 2))     '期末月

                '基準日の属する会計年度を判断する
                If lngKessanStartYear = lngYear Then
                    lngKaikeiKi = lngKessanStartYear
                Else
                    lngKaikeiKi = DateAdd("m", lngKessanEndMonth * -1, datKijunYmd).Year
                End If

                '会計年度から表示する期数を求める
                If lngKaikeiKi = lngKessanStartYear Then
                    lngShiyoNen = Long.Parse(strKessanKi)
                Else
                    If lngKaikeiKi < lngKessanStartYear Then
                        lngShiyoNen = Long.Parse(strKessanKi) - (lngKessanStartYear - lngKaikeiKi)
                    Else
                        lngShiyoNen = Long.Parse(strKessanKi) + (lngKaikeiKi - lngKessanStartYear)
                    End If
                End If


                ' Both modes show the five periods from lngShiyoNen-4 to lngShiyoNen, and only the
                ' text key differs; for 21 that is 17 to 21.
                If strTekiyousikibetuCd.Equals("1") Then
                    strDisclaimerZaimu += Common.ReplaceParamText(strZaimuShihyoMain, ".Txt02", (Integer.Parse(CStr(lngShiyoNen)) - 4).ToString, lngShiyoNen.ToString, "", "", "", "")
                Else
                    strDisclaimerZaimu += Common.ReplaceParamText(strZaimuShihyoMain, ".Txt03", (Integer.Parse(CStr(lngShiyoNen)) - 4).ToString, lngShiyoNen.ToString, "", "", "", "")
                End If

                ' The page-range reference is added only when the 財務諸表要旨 pages were printed in
                ' this run.
                If intCntSplit <> 0 Then
                    strDisclaimerZaimu += vbCrLf
                    strDisclaimerZaimu += Common.ReplaceParamText(strZaimuShihyoMain, ".Txt05", strPageCntZaimusyohyou1, "", "", "", "", "")
                End If

                strDisclaimerZaimu += vbCrLf
                ' Txt06 ends the footnote in every case.
                strDisclaimerZaimu += Common.ReplaceParamText(strZaimuShihyoMain, ".Txt06", "", "", "", "", "", "")

                ' The main detail table is passed both as DataSource and as SubData2.
                rptZaimuShihyoMain.SubData = dtZaimuShihyoSub
                rptZaimuShihyoMain.SubData2 = dtZaimuShihyo
                rptZaimuShihyoMain.DataSource = dtZaimuShihyo
                rptZaimuShihyoMain.PageTotal = intCntSum

                rptZaimuShihyoMain.PageCnt = intPageCnt
                rptZaimuShihyoMain.Disclaimer = strDisclaimerZaimu
                rptZaimuShihyoMain.Run(False)
                AddPage(vivFinレポート, blnTop, rptZaimuShihyoMain)

                ' A second increment after the report: this section counts two pages in intCntSum,
                ' so the next section's number skips one.
                intPageCnt += 1
            End If

            If grdTeianPrint.GetCellCheck(GridRow.TaishokuKouseki, GridClmn.Selection) = CheckEnum.Checked Then
                rptTaishokuKouseki = New rptTaishokuKouseki
                dtTaishoku = basRptTaishokuKouseki.funcSelectRptTaishokuKousekiData(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
                If dtTaishoku Is Nothing Then
                    Exit Sub
                End If

                ' Only the main table is checked for rows; the role-setting table passed as
                ' SubData is not.
                If dtTaishoku.TDTAISHOKUKOUSEKI.Rows.Count = 0 Then
                    MessageBox.Show("功績倍率法データが取得できませんでした。", "リスク分析シミュレーション", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                intPageCnt += 1

                ' This page's footnote is only the base-date line.
                strCaptionTaishoku = "TaishokuKouseki"
                strDisclaimerTaishoku = String.Empty
                strDisclaimerTaishoku += Common.ReplaceParamText(strCaptionTaishoku, ".Txt01", strKijunbi, "", "", "", "", "")


                rptTaishokuKouseki.DataSource = dtTaishoku.TDTAISHOKUKOUSEKI
                rptTaishokuKouseki.SubData = dtTaishoku.TDYAKUSHOKUSETTEITAIKOUSEKI
                rptTaishokuKouseki.PageTotal = intCntSum
                rptTaishokuKouseki.PageCnt = intPageCnt
                rptTaishokuKouseki.Disclaimer = strDisclaimerTaishoku
                rptTaishokuKouseki.Run(False)
                AddPage(vivFinレポート, blnTop, rptTaishokuKouseki)

            End If

            '自社株概算評価額
            If grdTeianPrint.GetCellCheck(GridRow.JisyaKabuHyouka, GridClmn.Selection) = CheckEnum.Checked Then

                ' This section has no footnote; it needs only data rows and page numbers.
                rptJisyaKabuGaisanHyouka = New rptJisyaKabuGaisanHyouka
                dtJisyaKabuGaisanHyouka = basJisyaKabuGaisanHyouka.funcSelectJisyakabuGaisan(fpParams.strLicenseNo, fpParams.decBunsekiRenban)

                If dtJisyaKabuGaisanHyouka Is Nothing Then
                    Exit Sub
                End If

                If dtJisyaKabuGaisanHyouka.Rows.Count = 0 Then
                    MessageBox.Show("自社株概算評価額データが取得できませんでした。", "リスク分析シミュレーション", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                intPageCnt += 1

                rptJisyaKabuGaisanHyouka.DataSource = dtJisyaKabuGaisanHyouka
                rptJisyaKabuGaisanHyouka.PageTotal = intCntSum
                rptJisyaKabuGaisanHyouka.PageCnt = intPageCnt
                rptJisyaKabuGaisanHyouka.Run(False)
                AddPage(vivFinレポート, blnTop, rptJisyaKabuGaisanHyouka)

            End If

            '簡易式
            If blnJigKani02 Then
                ' Uses the flag taken before the page count rather than reading the grid again.
                dtJigKani02 = basRptJigKani02.funcSelectJigyoKaniCal(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")
                If dtJigKani02 Is Nothing Then
                    Exit Sub
                ElseIf dtJigKani02.Rows.Count = 0 Then
                    MessageBox.Show("事業保障対策【簡易式】データが取得できませんでした。", "リスク分析シミュレーション", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                intPageCnt += 1
                strCaption = "JigyoKani02"
                strDisclaimerKani = String.Empty
                strDisclaimerKani += Common.ReplaceParamText(strCaption, ".Txt01", "", "", "", "", "", "")

                ' Both selection values come from the first data row through CInt; a non-numeric
                ' value throws and ends the preview through the Catch.
                rptJigyoKani02.Shibo1Sel = CInt(dtJigKani02.Item(0).Shibo1Sel_So)
                rptJigyoKani02.Shibo2Sel = CInt(dtJigKani02.Item(0).Shibo2Sel_So)
                rptJigyoKani02.DataSource = dtJigKani02
                rptJigyoKani02.PageTotal = intCntSum
                rptJigyoKani02.PageCnt = intPageCnt
                rptJigyoKani02.Disclaimer = strDisclaimerKani
                rptJigyoKani02.Run(False)
                AddPage(vivFinレポート, blnTop, rptJigyoKani02)

            End If

            If blnJigBkJk Then
                '簿価時価式ヘッダー情報
                dtJigBkJk = basRptJigBkJk.funcSelectJigyoBokaJikaHed(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2")
                If dtJigBkJk Is Nothing Then
                    Exit Sub
                ElseIf dtJigBkJk.Rows.Count = 0 Then
                    MessageBox.Show("事業保障対策【簡易式】データが取得できませんでした。", "リスク分析シミュレーション", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                dtJigBkJkMei = New dstRptJigBkJk.TDJIGBKJKMEIDataTable
                intHoujinFushai2 = 1
                intKojinFushai2 = 2

                dtJigBkJkMei = basRptJigBkJk.funcSelectJigyoBokaJikaMei(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2", intHoujinFushai2)
                If dtJigBkJkMei Is Nothing Then
                    Exit Sub
                ElseIf dtJigBkJkMei.Rows.Count = 0 Then
                    MessageBox.Show("事業保障【簿価時価】明細データが取得できませんでした。", "リスク分析シミュレーション", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                rptJBJ.SubDataSisan = dtJigBkJkMei

                dtJigBkJkMei2 = New dstRptJigBkJk.TDJIGBKJKMEIDataTable
                dtJigBkJkMei2 = basRptJigBkJk.funcSelectJigyoBokaJikaMei(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban), "2", intKojinFushai2)
                If dtJigBkJkMei2 Is Nothing Then
                    Exit Sub
                ElseIf dtJigBkJkMei2.Rows.Count = 0 Then
                    MessageBox.Show("事業保障【簿価時価】明細データが取得できませんでした。", "リスク分析シミュレーション", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                rptJBJ.SubDataFusai = dtJigBkJkMei2

                intPageCnt += 1
                strCaptionBokaJika = "JigyoBokaJika"
                strDisclaimerBokaJika = String.Empty
                strSiyoutiName = String.Empty

                '決算期数－使用年数＋1
                intYear1 = Integer.Parse(strKessanKi) - Integer.Parse(dtJigBkJk(0).ShiyouNensuCd) + 1
                '決算期数
                intYear2 = Integer.Parse(strKessanKi)

                '使用値
                Select Case dtJigBkJk(0).ShiyouchiCd
                    Case = "1"
                        strSiyoutiName = mcstrSiyoutiMax
                    Case = "2"
                        strSiyoutiName = mcstrSiyoutiAve
                    Case = "3"
                        strSiyoutiName = mcstrSiyoutiMin
                    Case = "4"
                        strSiyoutiName = mcstrSiyoutiNoSuchi
                    Case Else
                        strSiyoutiName = String.Empty
                End Select

                strDisclaimerBokaJika += Common.ReplaceParamText(strCaptionBokaJika, ".Txt01", strKijunbi, "", "", "", "", "")

                strDisclaimerBokaJika += vbCrLf

                ' The range form (Txt02 or Txt04) is used unless the usage code is "4" or the year
                ' count is "1". In those cases a single-period form (Txt03 or Txt05) shows only
                ' the start period.
                If strTekiyousikibetuCd.Equals("1") Then
                    '使用値が 4 以外かつ使用年数が 1 以外
                    If (dtJigBkJk(0).ShiyouchiCd <> "4") And _
                        (dtJigBkJk(0).ShiyouNensuCd <> "1") Then
                        strDisclaimerBokaJika += _
                            Common.ReplaceParamText(strCaptionBokaJika, ".Txt02", intYear1.ToString, intYear2.ToString, strSiyoutiName, "", "", "")
                    Else
                        strDisclaimerBokaJika += _
                            Common.ReplaceParamText(strCaptionBokaJika, ".Txt03", intYear1.ToString, strSiyoutiName, "", "", "", "")
                    End If
                Else
                    '使用値が 4 以外かつ使用年数が 1 以外
                    If (dtJigBkJk(0).ShiyouchiCd <> "4") And _
                        (dtJigBkJk(0).ShiyouNensuCd <> "1") Then
                        strDisclaimerBokaJika += _
                            Common.ReplaceParamText(strCaptionBokaJika, ".Txt04", (intYear1 - 1).ToString, (intYear2 - 1).ToString, strSiyoutiName, "", "", "")
                    Else
                        strDisclaimerBokaJika += _
                            Common.ReplaceParamText(strCaptionBokaJika, ".Txt05", (intYear1 - 1).ToString, strSiyoutiName, "", "", "", "")
                    End If
                End If
                ' Same reference to the 財務諸表要旨 pages as on the indicators page.
                If intCntSplit <> 0 Then
                    strDisclaimerBokaJika += vbCrLf
                    strDisclaimerBokaJika += Common.ReplaceParamText(strCaptionBokaJika, ".Txt06", strPageCntZaimusyohyou1, "", "", "", "", "")
                End If

                strDisclaimerBokaJika += vbCrLf
                ' The last line gets the floored factor, the tax rate as a percentage, the rate as
                ' a fraction (30 gives 0.3) and the factor again.
                strDisclaimerBokaJika += Common.ReplaceParamText(strCaptionBokaJika, ".Txt07", decFujoushouritsu.ToString, fpParams.decJikkouZeiRitu.ToString, (fpParams.decJikkouZeiRitu / 100).ToString, decFujoushouritsu.ToString, "", "")

                rptJBJ.DataSource = dtJigBkJk

                rptJBJ.PageTotal = intCntSum
                rptJBJ.PageCnt = intPageCnt
                rptJBJ.Disclaimer = strDisclaimerBokaJika
                rptJBJ.Run(False)

                AddPage(vivFinレポート, blnTop, rptJBJ)

            End If


            '戦略資金の算定
            If grdTeianPrint.GetCellCheck(GridRow.ZaimuKyokaKani, GridClmn.Selection) = CheckEnum.Checked Then
                ' Needs at least one strategic-fund row; otherwise the preview stops with an
                ' error.
                rptZaimuKyoukaKani = New rptZaimuKyoukaSenryaku
                gdtZaimuKyoukaKani = basRptZaimuKyoukaSenryaku.funcSelectZaimuKyoukaSenryakuKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban)

                If gdtZaimuKyoukaKani Is Nothing Then
                    Exit Sub
                End If

                If gdtZaimuKyoukaKani.Rows.Count = 0 Then
                    MessageBox.Show("財務強化対策【戦略資金の算定】データが取得できませんでした。", "リスク分析シミュレーション", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                intPageCnt += 1

                ' This page's footnote is two fixed lines, not parameter text.
                strDisclaimerZaimuSenryaku = String.Empty
                strDisclaimerZaimuSenryaku += "※ 戦略資金とは、資金繰りを傷めずに毎年拠出できる保険料をいいます。"
                strDisclaimerZaimuSenryaku += vbCrLf
                strDisclaimerZaimuSenryaku += "※ 上記の数値は、過去の決算書及びヒアリングデータをもとに算出しています。"

                rptZaimuKyoukaKani.DataSource = gdtZaimuKyoukaKani
                rptZaimuKyoukaKani.PageTotal = intCntSum
                rptZaimuKyoukaKani.PageCnt = intPageCnt
                rptZaimuKyoukaKani.Disclaimer = strDisclaimerZaimuSenryaku
                rptZaimuKyoukaKani.Run(False)

                AddPage(vivFinレポート, blnTop, rptZaimuKyoukaKani)

            End If


            '財務強化対策【保険加入によるメリット】
            If grdTeianPrint.GetCellCheck(GridRow.ZaimuKyokaMeritto, GridClmn.Selection) = CheckEnum.Checked Then

                ' 保険加入シミュレーション prints two reports from one fetch; header rows are required, and
                ' both reports take their period count from the first TDRENKEIHOUJIN row.
                rptZaimuKyoukaSimuKako = New rptZaimuKyokaSimuKako
                rptZaimuKyoukaSimuKako2 = New rptZaimuKyokaSimuKako2

                dtZaiKyoukaSimu = basRptZaimuKyoukaSimu.funcSelectRptZaiKyoukaSimuData(fpParams.strLicenseNo, fpParams.decBunsekiRenban)

                If dtZaiKyoukaSimu Is Nothing Then
                    Exit Sub
                End If

                If dtZaiKyoukaSimu.TDZAIKYOUKACALCHED.Rows.Count = 0 Then
                    MessageBox.Show("財務強化対策【シミュレーション】データが取得できませんでした。", "リスク分析シミュレーション", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                intPageCnt += 1

                strCaptionZaimuKyokaSimu = "ZaimuKyokaSimu"
                strDisclaimerZaimuKyokaSimuAll = String.Empty
                strDisclaimerZaimuKyokaSimuTmp1 = String.Empty
                strDisclaimerZaimuKyokaSimuTmp2 = String.Empty

                ' Every working string and counter is reset at the start of this section.
                intTaikanZentei = 0
                intTaikanKaiyaku = 0
                intSiyouNensu = 0

                strShiyoTi = String.Empty
                strDisclaimerZaimuKyokaSimu01 = String.Empty
                strDisclaimerZaimuKyokaSimu02 = String.Empty
                strDisclaimerZaimuKyokaSimuYasangaku = String.Empty
                strDisclaimerZaimuKyokaSimuHenkan = String.Empty
                strDisclaimerZaimuKyokaSimuHenkanKaiyaku = String.Empty
                strDisclaimerZaimuKyokaSimuPageTogoudataKako = String.Empty
                strDisclaimerZaimuKyokaSimuPageTogoudataKako2 = String.Empty
                strDisclaimerZaimuKyokaSimuPage = String.Empty

                ' Turns the usage-value code into its label, with the same mapping as the 簿価時価
                ' section.
                Select Case dtZaiKyoukaSimu.TDZAIKYOUKACALCHED(0).ShiyouchiCd
                    Case = "1"
                        strShiyoTi = mcstrSiyoutiMax
                    Case = "2"
                        strShiyoTi = mcstrSiyoutiAve
                    Case = "3"
                        strShiyoTi = mcstrSiyoutiMin
                    Case = "4"
                        strShiyoTi = mcstrSiyoutiNoSuchi
                    Case Else
                        strShiyoTi = String.Empty
                End Select

                '使用年数
                intSiyouNensu = Integer.Parse(dtZaiKyoukaSimu.TDZAIKYOUKACALCHED(0).SiyouNensu)
                '決算期数－使用年数＋1
                intTaikanZentei = Integer.Parse(strKessanKi) - intSiyouNensu + 1
                intTaikanKaiyaku = Integer.Parse(strKessanKi)
                If intTaikanZentei < 1 Then
                    intTaikanZentei = 1
                End If

                ' Three footnotes are built side by side: All holds only the period line, while
                ' Tmp1 and Tmp2 both start with the base-date line followed by the same period
                ' line.
                strDisclaimerZaimuKyokaSimu01 = Common.ReplaceParamText(strCaptionZaimuKyokaSimu, ".Txt01", strKijunbi, "", "", "", "", "")
                strDisclaimerZaimuKyokaSimu01 += vbCrLf
                strDisclaimerZaimuKyokaSimuTmp1 += strDisclaimerZaimuKyokaSimu01
                strDisclaimerZaimuKyokaSimuTmp2 += strDisclaimerZaimuKyokaSimu01

                ' Period line: the range form is used unless the usage code is "4" or the year
                ' count is "1". Outside data mode "1", the start and end periods move back one.
                If strTekiyousikibetuCd.Equals("1") Then
                    '使用値が 4 以外かつ使用年数が 1 以外
                    If (dtZaiKyoukaSimu.TDZAIKYOUKACALCHED(0).ShiyouchiCd <> "4") And _
                    (dtZaiKyoukaSimu.TDZAIKYOUKACALCHED(0).SiyouNensu <> "1") Then

                        strDisclaimerZaimuKyokaSimu02 = _
                        Common.ReplaceParamText(strCaptionZaimuKyokaSimu, ".Txt02", intSiyouNensu.ToString, intSiyouNensu.ToString, intTaikanZentei.ToString, intTaikanKaiyaku.ToString, intSiyouNensu.ToString, strShiyoTi)

                        strDisclaimerZaimuKyokaSimuAll = strDisclaimerZaimuKyokaSimu02
                        strDisclaimerZaimuKyokaSimuTmp1 += strDisclaimerZaimuKyokaSimu02
                        strDisclaimerZaimuKyokaSimuTmp2 += strDisclaimerZaimuKyokaSimu02
                    Else
                        strDisclaimerZaimuKyokaSimuYasangaku = _
                        Common.ReplaceParamText(strCaptionZaimuKyokaSimu, ".Txt03", intSiyouNensu.ToString, intSiyouNensu.ToString, intTaikanZentei.ToString, intSiyouNensu.ToString, strShiyoTi, "")

                        strDisclaimerZaimuKyokaSimuAll = strDisclaimerZaimuKyokaSimuYasangaku
                        strDisclaimerZaimuKyokaSimuTmp1 += strDisclaimerZaimuKyokaSimuYasangaku
                        strDisclaimerZaimuKyokaSimuTmp2 += strDisclaimerZaimuKyokaSimuYasangaku
                    End If
                Else
                    '使用値が 4 以外かつ使用年数が 1 以外
                    If (dtZaiKyoukaSimu.TDZAIKYOUKACALCHED(0).ShiyouchiCd <> "4") And _
                    (dtZaiKyoukaSimu.TDZAIKYOUKACALCHED(0).SiyouNensu <> "1") Then

                        strDisclaimerZaimuKyokaSimuHenkan = _
                        Common.ReplaceParamText(strCaptionZaimuKyokaSimu, ".Txt04", intSiyouNensu.ToString, intSiyouNensu.ToString, (intTaikanZentei - 1).ToString, (intTaikanKaiyaku - 1).ToString, intSiyouNensu.ToString, strShiyoTi)

                        strDisclaimerZaimuKyokaSimuAll = strDisclaimerZaimuKyokaSimuHenkan
                        strDisclaimerZaimuKyokaSimuTmp1 += strDisclaimerZaimuKyokaSimuHenkan
                        strDisclaimerZaimuKyokaSimuTmp2 += strDisclaimerZaimuKyokaSimuHenkan
                    Else
                        strDisclaimerZaimuKyokaSimuHenkanKaiyaku = _
                        Common.ReplaceParamText(strCaptionZaimuKyokaSimu, ".Txt05", intSiyouNensu.ToString, intSiyouNensu.ToString, (intTaikanZentei - 1).ToString, intSiyouNensu.ToString, strShiyoTi, "")

                        strDisclaimerZaimuKyokaSimuAll = strDisclaimerZaimuKyokaSimuHenkanKaiyaku
                        strDisclaimerZaimuKyokaSimuTmp1 += strDisclaimerZaimuKyokaSimuHenkanKaiyaku
                        strDisclaimerZaimuKyokaSimuTmp2 += strDisclaimerZaimuKyokaSimuHenkanKaiyaku
                    End If
                End If
                ' Txt06 is added only to Tmp2, which goes to the second report; Txt07 goes to
                ' both.
                strDisclaimerZaimuKyokaSimuPageTogoudataKako = vbCrLf
                strDisclaimerZaimuKyokaSimuPageTogoudataKako += Common.ReplaceParamText(strCaptionZaimuKyokaSimu, ".Txt06", "", "", "", "", "", "")
                strDisclaimerZaimuKyokaSimuTmp2 += strDisclaimerZaimuKyokaSimuPageTogoudataKako

                strDisclaimerZaimuKyokaSimuPageTogoudataKako2 = vbCrLf
                strDisclaimerZaimuKyokaSimuPageTogoudataKako2 += Common.ReplaceParamText(strCaptionZaimuKyokaSimu, ".Txt07", "", "", "", "", "", "")

                strDisclaimerZaimuKyokaSimuTmp1 += strDisclaimerZaimuKyokaSimuPageTogoudataKako2

                strDisclaimerZaimuKyokaSimuTmp2 += strDisclaimerZaimuKyokaSimuPageTogoudataKako2

                ' Both footnotes also get the 財務諸表要旨 page reference when those pages were printed.
                If intCntSplit <> 0 Then
                    strDisclaimerZaimuKyokaSimuPage = vbCrLf
                    strDisclaimerZaimuKyokaSimuPage += Common.ReplaceParamText(strCaptionZaimuKyokaSimu, ".Txt08", strPageCntZaimusyohyou1, "", "", "", "", "")
                    strDisclaimerZaimuKyokaSimuTmp1 += strDisclaimerZaimuKyokaSimuPage
                    strDisclaimerZaimuKyokaSimuTmp2 += strDisclaimerZaimuKyokaSimuPage
                End If


                ' The first report gets All as Disclaimer and Tmp1 as Disclaimer2, along with the
                ' per-period tables.
                rptZaimuKyoukaSimuKako.DataSource = dtZaiKyoukaSimu.TDZAIKYOUKACALCHED
                rptZaimuKyoukaSimuKako.SubDataTouki = CInt(dtZaiKyoukaSimu.TDRENKEIHOUJIN(0).KiSuu)
                rptZaimuKyoukaSimuKako.PageTotal = intCntSum
                rptZaimuKyoukaSimuKako.PageCnt = intPageCnt
                rptZaimuKyoukaSimuKako.Disclaimer = strDisclaimerZaimuKyokaSimuAll
                rptZaimuKyoukaSimuKako.Disclaimer2 = strDisclaimerZaimuKyokaSimuTmp1
                rptZaimuKyoukaSimuKako.SubDataZentei = dtZaiKyoukaSimu.TDZAIKYOUKACALCRIEKI
                rptZaimuKyoukaSimuKako.SubDataKanyugo = dtZaiKyoukaSimu.TDZAIKYOUKACALCSIMU
                rptZaimuKyoukaSimuKako.SubDataHenreiKin = dtZaiKyoukaSimu.TDZAIKYOUKACALCHENREIGAKU
                rptZaimuKyoukaSimuKako.SubDataSagaku = dtZaiKyoukaSimu.TDZAIKYOUKACALCSAGAKU
                rptZaimuKyoukaSimuKako.SubDataHenreiRitu = dtZaiKyoukaSimu.TDZAIKYOUKACALCHENREIRITU


                rptZaimuKyoukaSimuKako.Run(False)
                AddPage(vivFinレポート, blnTop, rptZaimuKyoukaSimuKako)

                ' The second page uses the cancellation-variant tables and Tmp2; its page number
                ' is advanced here, in line with the two pages counted for row 10.
                intPageCnt += 1
                rptZaimuKyoukaSimuKako2.DataSource = dtZaiKyoukaSimu.TDZAIKYOUKACALCHEDKAI
                rptZaimuKyoukaSimuKako2.SubDataTouki = CInt(dtZaiKyoukaSimu.TDRENKEIHOUJIN(0).KiSuu)
                rptZaimuKyoukaSimuKako2.PageTotal = intCntSum
                rptZaimuKyoukaSimuKako2.PageCnt = intPageCnt
                rptZaimuKyoukaSimuKako2.Disclaimer = strDisclaimerZaimuKyokaSimuTmp2
                rptZaimuKyoukaSimuKako2.SubDataKanyugo = dtZaiKyoukaSimu.TDZAIKYOUKACALCSIMUKAIYAKU
                rptZaimuKyoukaSimuKako2.SubDataHenreiKin = dtZaiKyoukaSimu.TDZAIKYOUKACALCHENREIGAKU
                rptZaimuKyoukaSimuKako2.SubDataSagaku = dtZaiKyoukaSimu.TDZAIKYOUKACALCSAGAKUKAIYAKU
                rptZaimuKyoukaSimuKako2.SubDataHenreiRitu = dtZaiKyoukaSimu.TDZAIKYOUKACALCHENREIRITU
                rptZaimuKyoukaSimuKako2.Run(False)
                AddPage(vivFinレポート, blnTop, rptZaimuKyoukaSimuKako2)

            End If

            ' The preview opens only when the assembled document has pages, and it is disposed
            ' after the modal dialog closes.
            If vivFinレポート.Document.Pages.Count > 0 Then
                rptPreView = New frmPreview()
                rptPreView.Viewer1.Document = vivFinレポート.Document
                rptPreView.ShowDialog()
                rptPreView.Dispose()
            End If

            Me.Cursor = System.Windows.Forms.Cursors.Default

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        Finally
            ' Finally also runs on each Exit Sub inside Try, so every early return restores the
            ' cursor.
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' 利用証明書印刷処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRiyouShomei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRiyouShomei.Click
        Dim rptRiyouShomei As rptRiyouShomei                 '利用証明書帳票
        Dim dtRiyouShomei As dstRptRiyouShomei.TDRIYOUSHOMEIDataTable       '利用証明書
        Dim strTantoshaName As String                                       '担当者名
        Dim dlgResult As DialogResult
        Dim frmBoshuName As frmBoshuuninName
        Dim rptPreView As frmPreview
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            rptRiyouShomei = New rptRiyouShomei
            strTantoshaName = String.Empty

            '募集人取得
            frmBoshuName = New frmBoshuuninName
            ' The name dialog is modal; its result and the entered value are both read before it
            ' is disposed.
            frmBoshuName.ShowDialog()
            dlgResult = frmBoshuName.DialogResult
            strTantoshaName = frmBoshuName.GetValue()
            frmBoshuName.Dispose()

            'キャンセル時は出力を行わないようにする
            If dlgResult <> Windows.Forms.DialogResult.OK Then
                ' Any result other than OK ends without printing, and Finally restores the cursor.
                Exit Sub
            End If

            dtRiyouShomei = basRptRiyouShomei.funcSelectRptRiyouShomei(fpParams.strLicenseNo, CInt(fpParams.decBunsekiRenban))

            ' The name from the dialog is printed on the certificate with the fetched data.
            rptRiyouShomei.TantoshaName = strTantoshaName
            rptRiyouShomei.DataSource = dtRiyouShomei
            rptRiyouShomei.Run(False)
            rptPreView = New frmPreview()
            rptPreView.Viewer1.Document = rptRiyouShomei.Document

            ' The cursor is reset before the modal preview, because ShowDialog blocks until the
            ' preview closes.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            rptPreView.ShowDialog()
            rptPreView.Dispose()

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' ページ追加
    ''' </summary>
    ''' <param name="vrptTop"></param>
    ''' <param name="vbolTop"></param>
    ''' <param name="vrptDetail"></param>
    ''' <remarks></remarks>
    Private Sub AddPage(ByRef vrptTop As DataDynamics.ActiveReports.ActiveReport, _
                        ByRef vbolTop As Boolean, _
                        ByVal vrptDetail As DataDynamics.ActiveReports.ActiveReport _
                        )

        ' First call: the detail report itself becomes the top report and the flag becomes True,
        ' both through ByRef. Later calls append the detail document's pages to the top document,
        ' so order of calls is page order.
        If vbolTop = False Then
            vrptTop = vrptDetail
            vbolTop = True
        Else
            vrptTop.Document.Pages.AddRange(vrptDetail.Document.Pages)
        End If
    End Sub
    ''' <summary>
    ''' チェックボックスに変換
    ''' </summary>
    ''' <param name="vobjCr"></param>
    ''' <remarks></remarks>
    Private Sub ChangeCellCheck(ByVal vobjCr As C1.Win.C1FlexGrid.CellRange)
        ' A Boolean data type makes the cells show as check boxes, with the image centred.
        vobjCr.StyleNew.DataType = GetType(Boolean)
        vobjCr.StyleNew.ImageAlign = ImageAlignEnum.CenterCenter
        grdTeianPrint.Styles.Add("CheckBox1")
    End Sub
    ''' <summary>
    ''' Recounts the selected pages on each cell change, with the same rule as the preview: rows 3,
    ''' 4 and 10 count two, so all ten rows checked shows 13.
    ''' </summary>
    Private Sub grdTeianPrint_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdTeianPrint.CellChanged
        Dim intChk As Integer
        intChk = 0
        '選択件数を数える
        For intCntPage As Integer = 1 To 10
            If Me.grdTeianPrint.GetCellCheck(intCntPage, GridClmn.Selection) = CheckEnum.Checked Then
                intChk += 1
                If intCntPage = 3 Or intCntPage = 4 Or intCntPage = 10 Then
                    intChk += 1
                End If
            End If
        Next intCntPage
        lblRepCnt.Text = intChk.ToString
    End Sub
    Private Sub setToolTip()
        Try
            ' The tooltip text is stored on the selection column's UserData, where MouseEnterCell
            ' reads it.
            grdTeianPrint.Cols(GridClmn.Selection).UserData = Common.GetToolTipText("TeianReport.Txt01", "1").Trim

        Catch ex As Exception
            ' Errors are rethrown to the caller; Shown catches and reports them.
            Throw ex
        End Try

    End Sub
    Private Sub grdTeianPrint_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdTeianPrint.MouseEnterCell
        Dim strTooltip As String

        Try
            ' The pop-up delay comes from setting text, converted to Decimal and then to Integer.
            ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText("TeianReport.Sec01", "1")))
            ' A tip appears only over a row whose selection is checked, or over the title row; the
            ' text is the UserData of the column the mouse entered.
            If grdTeianPrint.GetCellCheck(e.Row, GridClmn.Selection) = CheckEnum.Checked Or e.Row = 0 Then
                'ツールチップ文字列を決定する
                strTooltip = CStr(grdTeianPrint.Cols(e.Col).UserData)
                'ツールチップPOP処理
                ToolTip1.SetToolTip(grdTeianPrint, strTooltip)
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub grdTeianPrint_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdTeianPrint.MouseLeaveCell
        Try
            'ツールチップPOP処理
            ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText(mcstrDefaultValue, "1")))
            ToolTip1.SetToolTip(grdTeianPrint, "")
            ' Switching Active off and back on hides any tip still on screen, while later tips can
            ' still appear.
            ToolTip1.Active = False
            ToolTip1.Active = True

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' ボタン背景のセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonImage()
        ' Both buttons start with the off image; the hover handlers swap the images.
        cmdPreview.BackgroundImage = My.Resources.button_1_off
        btnRiyouShomei.BackgroundImage = My.Resources.button_1_off
    End Sub
    ''' <summary>
    ''' ボタンマウスアウト
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreview.MouseLeave, btnRiyouShomei.MouseLeave

        Try
            ' sender is typed Object, so BackgroundImage is resolved by late binding at run time.
            sender.BackgroundImage = My.Resources.button_1_off
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' ボタンマウスオーバー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdPreview.MouseMove, btnRiyouShomei.MouseMove

        Try
            ' Swapped to the on image on every mouse move over either button.
            sender.BackgroundImage = My.Resources.button_1_on
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' 全選択チェックによるグリッドのチェック一括変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkAllSel_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllSel.CheckedChanged
        Try
            Dim ckeCheck As CheckEnum = CheckEnum.Unchecked
            ' The grid check follows the all-select box in both directions.
            If chkAllSel.Checked Then
                ckeCheck = CheckEnum.Checked
            End If

            ' Rows 1 to 10 change only when they are visible and marked ○ in Output, so greyed
            ' rows and rows hidden in agency mode 1 keep their state.
            For i As Integer = 1 To GridRow.ZaimuKyokaMeritto
                If grdTeianPrint.Rows(i).Visible And Not String.IsNullOrEmpty(CStr(grdTeianPrint.Cols(GridClmn.Output)(i))) Then
                    grdTeianPrint.SetCellCheck(i, GridClmn.Selection, ckeCheck)
                End If
            Next

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

End Class
