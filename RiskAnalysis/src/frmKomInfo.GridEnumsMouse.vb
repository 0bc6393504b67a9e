' Supplies the row and column index enums for the form's grids, plus the mouse handlers that drive
' one shared ToolTip1 and the hover images of the form's buttons. Entering a control or grid cell
' sets ToolTip1.AutoPopDelay from GetToolTipText with a section key. For grids, the enter handler
' also sets the tip text from UserData held on a column or row. The matching leave handler
' restores the delay from mcstrDefaultValue, blanks the grid tip and toggles Active. Because every
' control shares ToolTip1, each enter overwrites the delay left by the last one, so the leave
' handlers are what bring it back; the file also derives the shown term end from the term start
' and swaps button images between button_1_off and button_1_on.
Imports System.Math
Imports RiskAnalysis.Common

Partial Public Class frmKomInfo
    Inherits RiskAnalysis.frmBaseForm

    '================================================================================
    ' コメント情報入力画面
    '================================================================================
#Region "クラス内定数定義"
    '-----------------------------------------------------
    '定数定義
    '-----------------------------------------------------

#End Region

#Region "列挙型定義"
    ''' <summary>
    ''' Two column positions, with the title column first at 0.
    ''' </summary>
    Public Enum GridClmnSabun As Integer
        Title = 0
        Sabun = 1
    End Enum

    ''' <summary>
    ''' Values are grid positions starting at 0 for the title. In this file only Simei (1) is read,
    ''' and it is compared against a row index of grdYakuin, not a column.
    ''' </summary>
    Public Enum GridClmnYk As Integer
        Title = 0
        Simei = 1
        Kana = 2
        Seibetu = 3
        BirthYmd = 4
        Nenrei = 5
        YakuSyoku = 6
        YKRenban = 7
        TaishokuUmu = 8
    End Enum

    ''' <summary>
    ''' Values are column indexes: KmkNm at 0, Ki_5 through Ki_1 at 1 to 5, then Kichu, Yosoku and
    ''' YouyakuKmkCd at 6 to 8. Renumbering any value moves every lookup that uses it.
    ''' </summary>
    Public Enum GridClmnZm As Integer
        KmkNm = 0
        Ki_5 = 1
        Ki_4 = 2
        Ki_3 = 3
        Ki_2 = 4
        Ki_1 = 5
        Kichu = 6
        Yosoku = 7
        YouyakuKmkCd = 8
    End Enum

    ''' <summary>
    ''' Values are grdBS row indexes starting at 1, so row 0 has no member. grdBS_MouseEnterCell
    ''' compares e.Row directly against six of these values (7, 11, 13, 18, 21 and 25).
    ''' </summary>
    Public Enum GridRowZmBS As Integer
        RyudoYokin = 1
        KoteiYokin = 2
        UkeTegata = 3
        UrikakeKin = 4
        TanaSisan = 5
        SonotaRyudoSisan = 6
        RyudoSisanKei = 7
        YukeiKoteiSisan = 8
        MukeiKoteiSisan = 9
        TosiNado = 10
        KoteiSisanKei = 11
        KurinobeSisan = 12
        SisanKei = 13
        SiharaiTegata = 14
        KaikakeKin = 15
        KariireKin = 16
        SonotaRyudoFusai = 17
        RyudoFusaiKei = 18
        KoteiFusai = 19
        HikiateKin = 20
        FusaiKei = 21
        SihonKin = 22
        SonotaKabuSihon = 23
        HyokaSagaku = 24
        FusaiJunsisanKei = 25
    End Enum

    ''' <summary>
    ''' Values are grdPL row indexes starting at 1. grdPL_MouseEnterCell skips the tip for rows 9,
    ''' 10, 14, 15, 19, 20, 23 and 25 of this layout, so inserting or renumbering a member changes
    ''' which rows get a tip.
    ''' </summary>
    Public Enum GridRowZmPLHjn As Integer
        JunUriage = 1
        KishuTanaorosi = 2
        ShohinSiire = 3
        ZairyoSiire = 4
        Romuhi = 5
        Gaityuhi = 6
        SeizoKeihi = 7
        KimatuTanaorosi = 8
        UriageGenka = 9
        UriageSorieki = 10
        Hanbaihi = 11
        Jinkenhi = 12
        IppanKanrihi = 13
        HankanhiKei = 14
        EigyoRieki = 15
        EigyoGaiRieki = 16
        SiharaiRisoku = 17
        SonotaEigyoGaiHiyo = 18
        EigyoGaiHiyo = 19
        KeijoRieki = 20
        TokubetuRieki = 21
        TokubetuSonsitu = 22
        ZeibikiMaeRieki = 23
        HojinZeiNado = 24
        ZeibikiGoRieki = 25
    End Enum

    ''' <summary>
    ''' A second row layout numbered 1 to 24. The row checks in grdPL_MouseEnterCell use
    ''' GridRowZmPLHjn numbers only, so none of these values is consulted there.
    ''' </summary>
    Public Enum GridRowZmPLIryo2 As Integer
        NyuSinSyueki = 1
        SituryoSyueki = 2
        GaiSinSyueki = 3
        SonotaIryoSyueki = 4
        IryoSyueki = 5
        Zairyohi = 6
        Kyuyohi = 7
        Itakuhi = 8
        Setubihi = 9
        Kenkyuhi = 10
        Keihi = 11
        SonotaIgyoKeihi = 12
        IgyoHiyo = 13
        IgyoRieki = 14
        IgyoGaiSyueki = 15
        SihaRisoWaribiki = 16
        SonotaIgyoGaiHiyo = 17
        IgyoGaiHiyo = 18
        KeijyoRieki = 19
        RinjiSyueki = 20
        RinjiHiyo = 21
        ZeibikiMaeRieki = 22
        HojinZeiNado = 23
        ZeibikiGoRieki = 24
    End Enum
#End Region

#Region " フォームコントロール変更時の処理 "
    '****************************************************
    '   MouseLeaveイベント
    '****************************************************
    Private Sub control_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles datKessanKaishi.MouseLeave, _
                        cboBsSelKbn.MouseLeave, _
                        cboPlSelKbn.MouseLeave, _
                        cboGyoushu.MouseLeave, _
                        cboKibo.MouseLeave, _
                        numKiSuu.MouseLeave, _
                        lblYosoku.MouseLeave, _
                        optYosokuYosan.MouseLeave, _
                        optYosokuHirei.MouseLeave, _
                        btnBackToYosokuInit.MouseLeave, _
                        optKichuSuru.MouseLeave, _
                        optKichuSinai.MouseLeave, _
                        Panel3.MouseLeave, _
                        lblKessanKaishi.MouseLeave, _
                        lblKessanShuryou.MouseLeave, _
                        optBirth.MouseLeave, _
                        optNenrei.MouseLeave, _
                        btnRowIns.MouseLeave, _
                        btnRowDel.MouseLeave, _
                        numJikkouZeiRitu.MouseLeave, _
                        datCalcKijyunYmd.MouseLeave, _
                        lblKi.MouseLeave, _
                        btnNext.MouseLeave, _
                        txtKomonsakiNml.MouseLeave, _
                        txtPostCdNms.MouseLeave, _
                        txtAddr1Memo.MouseLeave, _
                        txtAddr2Memo.MouseLeave, _
                        txtTelNoNmm.MouseLeave, _
                        txtFaxNoNmm.MouseLeave, _
                        cboDHSeibetu.MouseLeave, _
                        datDHBirthYmd.MouseLeave, _
                        txtDHDaihyosyaNml.MouseLeave, _
                        txtDHDaihyosyaKana.MouseLeave, _
                        txtDHYakuSyokuNml.MouseLeave, _
                        datSeturituYmd.MouseLeave
        ' Shared by every control in the Handles list, including btnNext, btnRowIns, btnRowDel and
        ' btnBackToYosokuInit, whose MouseLeave also runs Button_MouseLeave, so leaving those
        ' buttons both restores their image and resets the tooltip. The delay text goes through
        ' CDec and then Convert.ToInt32, so a non-numeric value throws into the Catch, while a
        ' fractional one is rounded to the nearest integer (to even on a tie).
        Try
            '----------------------------------------------------------------
            'ツールチップを初期化
            '----------------------------------------------------------------
            ToolTip1.AutoPopDelay = _
                Convert.ToInt32(CDec(GetToolTipText(mcstrDefaultValue, "1")))          ' デフォルト値「表示時間＝1秒、バルーン＝0」を設定
            ' Switching Active off hides any tip still on screen, and switching it back on lets
            ' the next hover show one; without the pair a tip already shown could stay up until
            ' its own timeout.
            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            ' Errors are reported through ShowExErrorMsg rather than rethrown to the event caller.
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' グリッド部「比率分析グリッド(上部)」マウスエンター時のツールチップ設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
     Private Sub grdBS_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                Handles grdBS.MouseEnterCell

        ' While optKichuSinai is checked, ToolTip1 is left untouched, so the grid keeps whatever
        ' text and delay the last leave handler set, normally an empty tip with the default delay.
        Try

            ' 「上限なし」を選択している場合は処理終了
            If optKichuSinai.Checked Then
                Exit Sub
            End If


             'デフォルト設定
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText("KomInfo.Sec26", "1")))
            ' 固定値設定項目，空白項目でない場合
            Dim key As String
            ' The six listed rows are skipped and get no new tip; every other row, header row 0
            ' included, gets the text stored in the column's UserData. That string is passed
            ' straight to SetToolTip as the tip text, so all non-skipped rows of a column show the
            ' same text: hovering row 3, column 2 shows grdBS.Cols(2).UserData. The tip is set on
            ' the whole grid and stays until grdBS_MouseLeaveCell blanks it.
            If Not (e.Row = GridRowZmBS.RyudoSisanKei Or e.Row = GridRowZmBS.KoteiSisanKei _
                Or e.Row = GridRowZmBS.SisanKei Or e.Row = GridRowZmBS.RyudoFusaiKei _
                Or e.Row = GridRowZmBS.FusaiKei Or e.Row = GridRowZmBS.FusaiJunsisanKei) Then
                ' UserDataの値を取得
                key = CType(grdBS.Cols(e.Col).UserData, String)
                ' キーに対応するツールチップ文字列を取得
                ToolTip1.SetToolTip(grdBS, key)
            End If

        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' グリッド部「比率分析グリッド(上部)」マウスリビング時のツールチップ設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
     Private Sub grdBS_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                Handles grdBS.MouseLeaveCell
        ' Undoes the Sec26 delay and the column text set on entry, so a skipped row entered next
        ' finds an empty tip rather than the previous column's text.
        Try
            'ツールチップを初期化
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText(mcstrDefaultValue, "1")))  ' デフォルト値「表示時間＝1秒、バルーン＝0」を設定
            ToolTip1.SetToolTip(grdBS, "")                                              ' 空文字列を設定してツールチップを削除
            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' グリッド部「比率分析グリッド(下部)」マウスエンター時のツールチップ設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdPL_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
               Handles grdPL.MouseEnterCell

        ' Same flow as grdBS_MouseEnterCell but for grdPL: it stops while optKichuSinai is
        ' checked, and otherwise applies the Sec26 delay and the column's UserData text.
        Try

            ' 「上限なし」を選択している場合は処理終了
            If optKichuSinai.Checked Then
                Exit Sub
            End If


            'デフォルト設定
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText("KomInfo.Sec26", "1")))
            ' 固定値設定項目，空白項目でない場合
            Dim key As String
            ' Row numbers come from GridRowZmPLHjn. For example hovering row 10 (UriageSorieki)
            ' leaves the cleared tip as is, while row 11 shows grdPL.Cols(e.Col).UserData.
            If Not (e.Row = GridRowZmPLHjn.UriageGenka _
                Or e.Row = GridRowZmPLHjn.UriageSorieki _
                Or e.Row = GridRowZmPLHjn.HankanhiKei _
                Or e.Row = GridRowZmPLHjn.EigyoRieki _
                Or e.Row = GridRowZmPLHjn.EigyoGaiHiyo _
                Or e.Row = GridRowZmPLHjn.KeijoRieki _
                Or e.Row = GridRowZmPLHjn.ZeibikiMaeRieki _
                Or e.Row = GridRowZmPLHjn.ZeibikiGoRieki) Then
                ' UserDataの値を取得
                key = CType(grdPL.Cols(e.Col).UserData, String)
                ' キーに対応するツールチップ文字列を取得
                ToolTip1.SetToolTip(grdPL, key)
            End If

        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' グリッド部「比率分析グリッド(下部)」マウスリビング時のツールチップ設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
     Private Sub grdPL_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                Handles grdPL.MouseLeaveCell
        ' Mirrors grdBS_MouseLeaveCell for grdPL, clearing its tip and restoring the default delay
        ' so the next cell starts from an empty tip.
        Try
            'ツールチップを初期化
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText(mcstrDefaultValue, "1")))  ' デフォルト値「表示時間＝1秒、バルーン＝0」を設定
            ToolTip1.SetToolTip(grdPL, "")                                              ' 空文字列を設定してツールチップを削除
            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' グリッド部「役員情報関連グリッド」マウスエンター時のツールチップ設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
     Private Sub grdYakuin_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                Handles grdYakuin.MouseEnterCell

        ' Unlike the grdBS and grdPL handlers there is no optKichuSinai check, so grdYakuin tips
        ' are set whichever option is chosen.
        Try

            ' ヘッダーの場合処理終了
            If e.Row = 0 Then
                ' Row 0 is the header row and sets nothing, leaving the tip as the last leave
                ' handler left it.
                Exit Sub
            End If

            ' 行番号取得
            Dim key As String
            ' GridClmnYk.Simei is 1, so only row 1 takes its own UserData with the Sec14 delay.
            ' Every other data row uses the Sec15 delay and always the UserData of row 2: hovering
            ' row 5 shows grdYakuin.Rows(2).UserData. Those rows therefore share one tip, and row
            ' 2 must hold it even when the pointer is elsewhere. Tips here come from rows, not
            ' columns, so every cell of a row shows the same text.
            If e.Row = GridClmnYk.Simei Then
                'デフォルト設定
                ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText("KomInfo.Sec14", "1")))
                ' UserDataの値を取得
                key = CType(grdYakuin.Rows(e.Row).UserData, String)
            Else
                'デフォルト設定
                ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText("KomInfo.Sec15", "1")))
                ' UserDataの値を取得
                key = CType(grdYakuin.Rows(2).UserData, String)
            End If

            ' キーに対応するツールチップ文字列を取得
            ToolTip1.SetToolTip(grdYakuin, key)


        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' グリッド部「役員情報関連グリッド」マウスリビング時のツールチップ設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdYakuin_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                Handles grdYakuin.MouseLeaveCell
        ' Clears grdYakuin's tip and restores the default delay, so hovering the header row
        ' afterwards shows no leftover text.
        Try
            'ツールチップを初期化
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText(mcstrDefaultValue, "1")))  ' デフォルト値「表示時間＝1秒、バルーン＝0」を設定
            ToolTip1.SetToolTip(grdYakuin, "")                                              ' 空文字列を設定してツールチップを削除
            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' 一部チェックボックスのチェック変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkManualInput_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles chkManualInput.CheckedChanged
        ' Forwards the same sender and e to optKichuSuruSinai_CheckedChanged, so toggling
        ' chkManualInput runs exactly the work of that option handler, and changes there affect
        ' both controls.
        optKichuSuruSinai_CheckedChanged(sender, e)
    End Sub
    ''' <summary>
    ''' 予測期数 MouseEnter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub numKiSuu_MouseEnter(sender As System.Object, e As System.EventArgs) Handles numKiSuu.MouseEnter
        ' Only the display delay changes here, using section Sec28; the tip text for numKiSuu is
        ' not set in this handler, and control_MouseLeave restores the default delay when the
        ' pointer leaves.
        Try
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText("KomInfo.Sec28", "1")))
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' 決算開始月 MouseEnter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub datKessanKaishi_MouseEnter(sender As System.Object, e As System.EventArgs) Handles datKessanKaishi.MouseEnter
        ' Same pattern with section Sec29; datKessanKaishi is also in control_MouseLeave's list,
        ' which resets the delay on exit.
        Try
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText("KomInfo.Sec29", "1")))
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' 貸借対照表選択区分 MouseEnter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboBsSelKbn_MouseEnter(sender As System.Object, e As System.EventArgs) Handles cboBsSelKbn.MouseEnter
        ' Same pattern with Sec30 for cboBsSelKbn, reset by control_MouseLeave on exit.
        Try
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText("KomInfo.Sec30", "1")))
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' 修正損益計算書選択区分 MouseEnter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboPlSelKbn_MouseEnter(sender As System.Object, e As System.EventArgs) Handles cboPlSelKbn.MouseEnter
        ' Same pattern with Sec31 for cboPlSelKbn, reset by control_MouseLeave on exit.
        Try
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(GetToolTipText("KomInfo.Sec31", "1")))
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' 決算開始月が変わるたびに、決算終了月を自動算出して表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub datKessanKaishi_ValueChanged(sender As System.Object, e As System.EventArgs) Handles datKessanKaishi.ValueChanged
        ' Recomputes lblKessanShuryou on each change of datKessanKaishi, so the label follows
        ' every new start value.
        Try
            ' Value is Nothing when no date is set; the label is then blanked instead of computing
            ' from a missing date.
            If datKessanKaishi.Value Is Nothing Then
                lblKessanShuryou.Text = String.Empty
            Else
                ' The end date is the start plus one year minus one day. A start on the 1st of any
                ' month gives the last day of the previous month one year later. A start on
                ' February 29 gives February 28 of the next year.
                Dim termEnd As DateTime = CType(datKessanKaishi.Value, DateTime)
                ' Building the date from day 1 of the same month a year later and then adding Day
                ' - 1 days avoids an invalid date, since New DateTime with day 29 in a 28-day
                ' February throws; the extra days roll into the next month instead. For example a
                ' start on the 15th of October becomes October 1 of the next year plus 14 days,
                ' which is the 15th.
                termEnd = New DateTime(termEnd.Year + 1, termEnd.Month, 1).AddDays(termEnd.Day - 1)
                ' Subtracting one day gives the last day of the one-year term, the 14th of October
                ' for that start; the format pads month and day to two digits.
                lblKessanShuryou.Text = termEnd.AddDays(-1).ToString("yyyy年MM月dd日")
            End If
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try

    End Sub

#End Region

#Region "ボタンマウスイベント"
    ''' <summary>
    ''' ボタン初期表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonImage()
        '戻る
        btnSave.BackgroundImage = My.Resources.button_1_off

        '前へ
        btnPrevious.BackgroundImage = My.Resources.button_1_off

        '次へ
        btnNext.BackgroundImage = My.Resources.button_1_off

        '上へ
        btnRowMoveUp.BackgroundImage = My.Resources.button_1_off

        '下へ
        btnRowMoveDown.BackgroundImage = My.Resources.button_1_off

        '行追加
        btnRowIns.BackgroundImage = My.Resources.button_1_off

        '行削除
        btnRowDel.BackgroundImage = My.Resources.button_1_off

        '決算情報へ
        btnBackToYosokuInit.BackgroundImage = My.Resources.button_1_off
    End Sub

    ''' <summary>
    ''' MouseLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_MouseLeave(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles btnSave.MouseLeave, _
                                                                        btnPrevious.MouseLeave, _
                                                                        btnNext.MouseLeave, _
                                                                        btnRowMoveUp.MouseLeave, _
                                                                        btnRowMoveDown.MouseLeave, _
                                                                        btnRowIns.MouseLeave, _
                                                                        btnRowDel.MouseLeave, _
                                                                        btnBackToYosokuInit.MouseLeave
        ' sender is typed Object, so BackgroundImage is resolved late at run time; this serves any
        ' button in the Handles list, and a sender without that property throws into the Catch.
        Try
            'もとの画像を設定する
            sender.BackgroundImage = My.Resources.button_1_off

        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' MouseMoveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_MouseMove(ByVal sender As System.Object, _
                               ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseMove, _
                                                                        btnPrevious.MouseMove, _
                                                                        btnNext.MouseMove, _
                                                                        btnRowMoveUp.MouseMove, _
                                                                        btnRowMoveDown.MouseMove, _
                                                                        btnRowIns.MouseMove, _
                                                                        btnRowDel.MouseMove, _
                                                                        btnBackToYosokuInit.MouseMove
        ' MouseMove fires repeatedly while the pointer moves over a button, so the on image is
        ' reassigned each time. Button_MouseLeave restores button_1_off, the same image
        ' SetButtonImage gives all eight buttons.
        Try
            'マウスが乗った時の画像を設定する
            sender.BackgroundImage = My.Resources.button_1_on
        Catch ex As Exception
            '----------------------------------------------------------------
            'エラーメッセージ表示
            '----------------------------------------------------------------
            ShowExErrorMsg(ex)
            Exit Sub
        End Try
    End Sub


#End Region


End Class
