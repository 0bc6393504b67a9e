' Drives a form that shows one editable record for a license number and analysis serial, and keeps
' two copies of that record, stored under kinds "1" and "2". Load only shows the operation label,
' and Shown does the real setup. Shown reads the analysis header and the state row. When it needs
' to, it seeds both copies from linkage amounts. It then fills the controls from copy "2" and
' colours any field that differs from copy "1", held in mdtKabuGaisanChk. Saving, whether from the
' button or when closing, writes only copy "2" back. mblnIsLoadError and fpParams.blnChangedValue
' are shared between the load, close and save paths, and mdtKabuGaisanChk must be filled before
' any recolouring runs.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class frmKabuGaisan
    Inherits RiskAnalysis.frmBaseForm


#Region "フォームロード"

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmKabuGaisan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load fires before Shown, so this only catches an error flag raised earlier in the form's
        ' setup; data loading itself waits until the first paint.
        Try

            ' 初期処理エラーの場合は、処理を行わず終了
            If mblnIsLoadError = True Then
                ' Calling Close raises FormClosing, which sees mblnIsLoadError and closes without
                ' asking to save.
                Me.Close()
                Exit Sub
            End If

            'For 資産計算メニュー刷新
            Me.Refresh()

            lblOperation.Text = pstrDspOperation

        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' Setting the flag makes a later close skip the save prompt, because nothing was
            ' loaded worth saving.
            mblnIsLoadError = True
        End Try
    End Sub

#End Region

#Region "フォーム再描画後、1回のみ実行される処理"
    ''' <summary>
    ''' フォーム再描画後、1回のみ実行される処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmKabuGaisan_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown fires once after the form is first painted, so failures here can still close a
        ' visible form cleanly.
        Try

            ' The flag is True only while stored values are written into the controls and
            ' coloured, and it is lowered before exclusivity is applied.
            mblnInitialize = True

            ' 金額単位の設定
            mintKeta = GetKingakuKetaSu(fpParams.strKinGakuTaniCd)

            ' コントロールの最大値を設定
            numSisan.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
            ' All eight amount controls get the same range, taken from the currency unit code; the
            ' share count, ratio and rate controls keep their designer limits.
            numHusai.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
            numSihon.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
            numTotiBoka.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
            numTotiJika.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
            numEtcBoka.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
            numEtcJika.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
            numHukumieki2.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
            ' コントロールの最小値を設定
            numSisan.MinValue = GetNumMinValue(fpParams.strKinGakuTaniCd)
            ' The minimums come from the same unit code, so a unit change moves both ends of the
            ' range together.
            numHusai.MinValue = GetNumMinValue(fpParams.strKinGakuTaniCd)
            numSihon.MinValue = GetNumMinValue(fpParams.strKinGakuTaniCd)
            numTotiBoka.MinValue = GetNumMinValue(fpParams.strKinGakuTaniCd)
            numTotiJika.MinValue = GetNumMinValue(fpParams.strKinGakuTaniCd)
            numEtcBoka.MinValue = GetNumMinValue(fpParams.strKinGakuTaniCd)
            numEtcJika.MinValue = GetNumMinValue(fpParams.strKinGakuTaniCd)
            numHukumieki2.MinValue = GetNumMinValue(fpParams.strKinGakuTaniCd)

            ' ラベル色の設定
            SetColors()

            ' ボタン画像設定
            SetButtonImage()

            '' 項目のクリア
            FormCrear()

            '' ガイダンスコントロールセット
            Dim objGuide As ucKabuGaisanGuide = New ucKabuGaisanGuide()
            ' A new guide control is placed in the guide panel each time Shown runs, which happens
            ' once per form instance.
            Me.pnlGuide.Controls.Add(objGuide)

            '' 分析ヘッダー取得
            Dim dt As dstKomInfo.TDBUNSEKIHDataTable
            ' A Nothing table is treated as a failure that has already been handled, so the form
            ' closes silently; an empty table is thrown instead, and the catch below shows its
            ' message.
            dt = basKomInfo.Select_tdBunsekiH(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            If dt Is Nothing Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            ElseIf dt.Rows.Count = 0 Then
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            '再計算区分の取得
            Dim strReCalcKbnCd As String = String.Empty
            Dim dtState As dstComDataUpdate.TDBUNSEKISTATEDataTable
            ' The state row is keyed by license, analysis serial and this form's function ID, and
            ' its recalculation code decides whether the record is reseeded.
            dtState = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrFunctionID)

            '' 状態なしの場合は、再計算区分＝1と(本来ないハズです)
            If dtState.Rows.Count = 0 Then
                ' With no state row the code is forced to "1", so the record is rebuilt from
                ' linkage data.
                strReCalcKbnCd = "1"
            Else
                ' 再計算区分はそのまま
                strReCalcKbnCd = dtState(0).ReCalcKbnCd

                Dim dtJisyakabuGaisan As dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable
                ' Even when the state asks for no recalculation, a missing or empty kind "2"
                ' record forces "1", because there would be nothing to show.
                dtJisyakabuGaisan = basKabuGaisan.funcSelectJisyakabuGaisan(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
                If dtJisyakabuGaisan Is Nothing Then
                    strReCalcKbnCd = "1"
                End If

                ' 自社株保有データなし・・・再計算区分＝1にする
                If dtJisyakabuGaisan Is Nothing OrElse dtJisyakabuGaisan.Rows.Count = 0 Then
                    strReCalcKbnCd = "1"
                End If

            End If

            '' 財務からの連携
            If strReCalcKbnCd.Equals("1") Then

                '' 財務・連携データの取得
                Dim dtZaimu As dstKabuGaisan.TDRENKEIKINGAKUDataTable
                ' The linkage amounts follow the same pattern as the header: Nothing closes
                ' silently, and an empty table raises a shown error.
                dtZaimu = basKabuGaisan.funcSelectZaimuKyoukaForRenkeiKingaku(fpParams.strLicenseNo, _
                                                                              fpParams.decBunsekiRenban, _
                                                                              "2")

                ' データが無い場合は、異常終了させる
                If dtZaimu Is Nothing Then
                    mblnIsLoadError = True
                    Me.Close()
                    Exit Sub
                ElseIf dtZaimu.Rows.Count = 0 Then
                    Throw New Exception("連携データが存在しません。")
                End If

                '' 更新用データセット
                Dim dt1 As New dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable
                Dim dt1Row As dstKabuGaisan.JISYAKABUGAISANHYOUKARow
                ' Exactly one new row is built; every column is set explicitly below, so the
                ' stored record never depends on column defaults.
                dt1Row = dt1.NewJISYAKABUGAISANHYOUKARow

                '' デフォルト設定値はここで対応
                With dt1Row
                    .LicenseNo = fpParams.strLicenseNo                                          ' ライセンスNo
                    .BunsekiRenban = fpParams.decBunsekiRenban                                  ' 分析連番

                    ' "1" is the edit kind written into the seeded record.
                    .RenkeiEditKbnCd = "1"             ' 全体計算
                    ' Three amounts are taken from the linkage table by position 12, 20 and 21.
                    ' The table must therefore have at least 22 rows, or Item throws and the catch
                    ' closes the form.
                    .Sisan = dtZaimu.Item(12).RenKeiKinYosan
                    .Husai = dtZaimu.Item(20).RenKeiKinYosan
                    .Sihon = dtZaimu.Item(21).RenKeiKinYosan

                    ' Apart from the three linked amounts and the keys, every input and result
                    ' starts at DEFAULT_VAL_00.
                    .HakkouKabusiki = DEFAULT_VAL_00
                    .HoyuKabusiki = DEFAULT_VAL_00
                    .HoyuKabusikiWariai1 = DEFAULT_VAL_00
                    .HoyuKabusikiWariai2 = DEFAULT_VAL_00

                    .TotiBoka = DEFAULT_VAL_00
                    .TotiJika = DEFAULT_VAL_00
                    .EtcBoka = DEFAULT_VAL_00
                    .EtcJika = DEFAULT_VAL_00
                    .Hukumieki1 = DEFAULT_VAL_00
                    .Hukumieki2 = DEFAULT_VAL_00
                    ' The rate alone is seeded with DEFAULT_VAL_37 rather than the common default,
                    ' so a fresh record shows that value in numHoujinzei1.
                    .Houjinzei1 = DEFAULT_VAL_37
                    .Houjinzei2 = DEFAULT_VAL_00

                    .ResultHoyuKabusikiWariai = DEFAULT_VAL_00
                    .ResultHukumieki = DEFAULT_VAL_00
                    .ResultHoujinzeiHukumieki = DEFAULT_VAL_00
                    .ResultJikaGaisan1 = DEFAULT_VAL_00
                    .ResultJikaGaisan2 = DEFAULT_VAL_00
                    .ResultJika1 = DEFAULT_VAL_00
                    .ResultJika2 = DEFAULT_VAL_00
                    .ResultKabu1 = DEFAULT_VAL_00
                    .ResultKabu2 = DEFAULT_VAL_00
                    .ResultKabuHyouka1 = DEFAULT_VAL_00
                    .ResultKabuHyouka2 = DEFAULT_VAL_00
                End With
                ' The same one-row table is then written first as kind "1" and then as kind "2",
                ' both with True as the last argument. Because both copies start equal, no field
                ' shows as changed right after seeding.
                dt1.Rows.Add(dt1Row)

                '' 先にTDの1にInsert
                basKabuGaisan.funcUpdateJisyakabuGaisan(dt1, _
                                                        "1", _
                                                        mcstrFunctionID, _
                                                        True)

                '' TDを連携から2にコピー
                basKabuGaisan.funcUpdateJisyakabuGaisan(dt1, _
                                                        "2", _
                                                        mcstrFunctionID, _
                                                        True)

            End If

            '' 自社株保有情報データセット取得（再計算区分＝1としてdtJisyakabuGaisanとは異なる）
            mdtKabuGaisanChk = basKabuGaisan.funcSelectJisyakabuGaisan(fpParams.strLicenseNo, _
                                                                       fpParams.decBunsekiRenban, _
                                                                       "1")

            '' フィールドデータをセット
            If SetJisyaKabu("2", True, True) = False Then
                ' False means no kind "2" row could be read, so the form closes as a load failure
                ' without a save prompt.
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            ' This compares the controls, just filled from kind "2", with mdtKabuGaisanChk, read
            ' from kind "1" just before. Moving it ahead of either read would compare against
            ' stale or missing data.
            Set_ChengedColor_Panel()

            ' The flag drops before SetExclusive so that the gray and recolour pass runs as it
            ' does after user edits.
            mblnInitialize = False

            ' 排他処理
            SetExclusive()

            'ツールチップ設定
            Me.setToolTip()

            ' 一番初めのタブにフォーカスをセット
            tabGaisan.Focus()
        Catch ex As Exception
            ' Any failure in setup shows the message, marks the load as failed and closes, so
            ' FormClosing skips the prompt.
            ShowExErrorMsg(ex)
            mblnIsLoadError = True
            Me.Close()
            Exit Sub
        End Try
    End Sub


#Region "Private処理"

    'ラベル色の設定
    Private Sub SetColors()
        ' This starts a recursive walk from the form, so every label named with the Tlbl prefix
        ' gets the label colours before the section colours below override specific controls.
        SetLblColor(Me)

        ' Header and section labels share one colour, the two case labels share another, and the
        ' operation label uses the section colour as text colour.
        lblBlock.BackColor = SetSectionColor01()

        lblOperation.ForeColor = SetSectionColor01()

        lblTitleSisan01.BackColor = SetSectionColor01()
        lblTitleSisan02.BackColor = SetSectionColor01()
        lblTitleHukumi01.BackColor = SetSectionColor01()
        lblTitleHukumi02.BackColor = SetSectionColor01()

        lblCase1.BackColor = SetSectionColor02()
        lblCase2.BackColor = SetSectionColor02()

        ' Each input panel gets the input area colour. The numeric controls inside are coloured
        ' separately by the change and exclusivity passes.
        pnlSisan.BackColor = SetInpAreaBackColor()
        pnlHusai.BackColor = SetInpAreaBackColor()
        pnlSihon.BackColor = SetInpAreaBackColor()
        pnlHakkouKabusiki.BackColor = SetInpAreaBackColor()
        pnlHoyuKabusiki.BackColor = SetInpAreaBackColor()
        pnlHoyuKabusikiWariai1.BackColor = SetInpAreaBackColor()
        pnlHoyuKabusikiWariai2.BackColor = SetInpAreaBackColor()
        pnlTotiBoka.BackColor = SetInpAreaBackColor()
        pnlTotiJika.BackColor = SetInpAreaBackColor()
        pnlEtcBoka.BackColor = SetInpAreaBackColor()
        pnlEtcJika.BackColor = SetInpAreaBackColor()
        pnlHukumieki1.BackColor = SetInpAreaBackColor()
        pnlHukumieki2.BackColor = SetInpAreaBackColor()
        pnlHoujinzei1.BackColor = SetInpAreaBackColor()

        ' The plain tab uses the tab colour, while the selected tab uses the label colours so it
        ' stands out.
        tabGaisan.TabStyle.BackColor = SetTabBackColor()
        tabGaisan.TabStyle.ForeColor = SetLabelForeColor()
        tabGaisan.SelectedStyle.BackColor = SetLabelBackColor()
        tabGaisan.SelectedStyle.ForeColor = SetLabelForeColor()

    End Sub

    ''' <summary>
    ''' Controls that have children are only descended into and never coloured themselves; only leaf
    ''' controls whose name starts with the case-sensitive prefix Tlbl get the label back and fore
    ''' colours.
    ''' </summary>
    Private Sub SetLblColor(ByVal top As Control)

        Dim ctl As Control
        For Each ctl In top.Controls
            If ctl.HasChildren = True Then
                SetLblColor(ctl)
            Else
                If ctl.Name.StartsWith("Tlbl") Then
                    ctl.BackColor = SetLabelBackColor()
                    ctl.ForeColor = SetLabelForeColor()
                End If
            End If
        Next ctl

    End Sub

#End Region
    ''' <summary>
    ''' Every input control, including the rate, is reset to DEFAULT_VAL_00. Shown calls this before
    ''' reading stored data, so a failed read leaves the fields at that value.
    ''' </summary>
    Private Sub FormCrear()
        ' Exceptions are rethrown to the caller, which here is the Shown handler's catch.
        Try
            ' 財務創業活動: 純資産額
            numSisan.Value = DEFAULT_VAL_00
            ' 財務創業活動: 負債額
            numHusai.Value = DEFAULT_VAL_00
            ' 財務創業活動: 自己資本額
            numSihon.Value = DEFAULT_VAL_00
            '' 発行済み株式数
            numHakkouKabusiki.Value = DEFAULT_VAL_00
            '' 所有株式数
            numHoyuKabusiki.Value = DEFAULT_VAL_00
            '' 所有割合１（事業承継）
            numHoyuKabusikiWariai1.Value = DEFAULT_VAL_00
            '' 所有割合２
            numHoyuKabusikiWariai2.Value = DEFAULT_VAL_00
            '' 土地評価額（簿価）
            numTotiBoka.Value = DEFAULT_VAL_00
            '' 土地評価額（時価）
            numTotiJika.Value = DEFAULT_VAL_00
            '' その他資産評価額（簿価）
            numEtcBoka.Value = DEFAULT_VAL_00
            '' その他資産評価額（時価）
            numEtcJika.Value = DEFAULT_VAL_00
            '' 「土地評価額」及び「その他資産評価額」の「（簿価)」が入力された場合の「含み益 ①」
            numHukumieki1.Value = DEFAULT_VAL_00
            '' 「土地評価額」及び「その他資産評価額」の「（簿価）」が入力された場合の「含み益 ②」
            numHukumieki2.Value = DEFAULT_VAL_00
            '' 法人税等率
            numHoujinzei1.Value = DEFAULT_VAL_00

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' パネルの背景色設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set_ChengedColor_Panel()

        Try

            ' Item(0) throws when mdtKabuGaisanChk is empty; the exception is rethrown to the
            ' caller. Amount fields are converted to the display unit with ChgTaniKingaku before
            ' comparing, while share counts are compared raw. The two ratio or rate fields go
            ' through AdjustToMaxMin with the same arguments on both sides, so rounding cannot
            ' make them differ. numHoyuKabusikiWariai1 and numHukumieki1 are not compared.
            Dim dtJisyakabuGaisanData As dstKabuGaisan.JISYAKABUGAISANHYOUKARow
            'Zero:データ存在しない時
            dtJisyakabuGaisanData = mdtKabuGaisanChk.Item(0)

            ' 財務創業活動: 純資産額
            Set_ChengedColor(numSisan.Value, ChgTaniKingaku(dtJisyakabuGaisanData.Sisan, fpParams.strKinGakuTaniCd), numSisan)
            ' 財務創業活動: 負債額
            Set_ChengedColor(numHusai.Value, ChgTaniKingaku(dtJisyakabuGaisanData.Husai, fpParams.strKinGakuTaniCd), numHusai)
            ' 財務創業活動: 自己資本額
            Set_ChengedColor(numSihon.Value, ChgTaniKingaku(dtJisyakabuGaisanData.Sihon, fpParams.strKinGakuTaniCd), numSihon)
            '' 発行済み株式数
            Set_ChengedColor(numHakkouKabusiki.Value, dtJisyakabuGaisanData.HakkouKabusiki, numHakkouKabusiki)
            '' 所有株式数
            Set_ChengedColor(numHoyuKabusiki.Value, dtJisyakabuGaisanData.HoyuKabusiki, numHoyuKabusiki)
            '' 所有割合２
            Set_ChengedColor(AdjustToMaxMin(numHoyuKabusikiWariai2.Value, 3, 1), _
                             AdjustToMaxMin(dtJisyakabuGaisanData.HoyuKabusikiWariai2, 3, 1), numHoyuKabusikiWariai2)
            '' 土地評価額（簿価）
            Set_ChengedColor(numTotiBoka.Value, ChgTaniKingaku(dtJisyakabuGaisanData.TotiBoka, fpParams.strKinGakuTaniCd), numTotiBoka)
            '' 土地評価額（時価）
            Set_ChengedColor(numTotiJika.Value, ChgTaniKingaku(dtJisyakabuGaisanData.TotiJika, fpParams.strKinGakuTaniCd), numTotiJika)
            '' その他資産評価額（簿価）
            Set_ChengedColor(numEtcBoka.Value, ChgTaniKingaku(dtJisyakabuGaisanData.EtcBoka, fpParams.strKinGakuTaniCd), numEtcBoka)
            '' その他資産評価額（時価）
            Set_ChengedColor(numEtcJika.Value, ChgTaniKingaku(dtJisyakabuGaisanData.EtcJika, fpParams.strKinGakuTaniCd), numEtcJika)
            '' 含み益 ②
            Set_ChengedColor(numHukumieki2.Value, ChgTaniKingaku(dtJisyakabuGaisanData.Hukumieki2, fpParams.strKinGakuTaniCd), numHukumieki2)
            '' 含み益＿法人税率
            Set_ChengedColor(AdjustToMaxMin(numHoujinzei1.Value, 3, 1), _
                             AdjustToMaxMin(dtJisyakabuGaisanData.Houjinzei1, 3, 1), numHoujinzei1)

            dtJisyakabuGaisanData = Nothing

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 背景色設定
    ''' </summary>
    ''' <param name="vobjValue1"></param>
    ''' <param name="vobjValue2"></param>
    ''' <param name="rctlControl"></param>
    ''' <remarks></remarks>
    Private Sub Set_ChengedColor(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object, ByRef rctlControl As Control)

        ' Both values are compared as text. For example, 1200 against 1200 gives equal strings and
        ' a white back colour, while 1200 against 1150 gives the changed colour.
        Dim strValue1 As String = String.Empty
        Dim strValue2 As String = String.Empty

        Try

            '' 非過去データは、処理無し
            If rctlControl.BackColor = Color.DarkGray Then
                ' DarkGray marks a field that SetExclusive has disabled, and skipping it keeps
                ' that gray when recolouring runs after the gray was applied.
                Exit Sub
            End If

            ' Nothing and DBNull both become the empty string, so they match each other but do not
            ' match a zero.
            If vobjValue1 IsNot Nothing And vobjValue1 IsNot DBNull.Value Then
                strValue1 = vobjValue1.ToString()
            End If
            If vobjValue2 IsNot Nothing And vobjValue2 IsNot DBNull.Value Then
                strValue2 = vobjValue2.ToString()
            End If

            ' A field that matches its stored copy is set to White rather than the system window
            ' colour used elsewhere.
            If Not (strValue1.Equals(strValue2)) Then
                rctlControl.BackColor = SetChangedBackColor()
            Else
                rctlControl.BackColor = Color.White
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region

#Region "フォームのクローズイベント"

    ''' <summary>
    ''' フォームのクローズイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmKabuGaisan_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is the last chance to save the edited record, so failures here cancel the close
        ' instead of losing the data.
        Try

            ' After a load failure the form closes without a prompt, since the controls may not
            ' hold a real record.
            If mblnIsLoadError = True Then
                Exit Sub
            End If
            '''' データが変更されている場合、保存するか確認を行う
            If fpParams.blnChangedValue = True Then
                ' Yes saves kind "2" through SaveData, while No drops the edits. Both then fall
                ' through to clear the flag.
                If MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) _
                = Windows.Forms.DialogResult.Yes Then
                    ' If saving fails, closing is cancelled and the changed flag is kept.
                    If SaveData() = False Then
                        ' A failed save keeps the form open with the changed flag still set, so
                        ' the next close asks again.
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
            ' The flag is cleared when the user answered No or the save succeeded, so closing
            ' never asks twice.
            fpParams.blnChangedValue = False

            ' This is set only when the close goes ahead; cancelled paths leave it unchanged.
            mblnFormClose = True

        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' An exception while closing keeps the form open rather than risking unsaved edits.
            e.Cancel = True
        End Try
    End Sub

#End Region

#Region "フォームのキー押下時イベント"

    ''' <summary>
    ''' フォームのキー押下時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmKabuGaisan_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter inside numSiki1_01 is turned into a Tab keystroke, and other keys there are
        ' ignored here; every other control hands the key to nextFocusByEnter.
        Dim strActiveCtl As String
        Try
            strActiveCtl = Me.ActiveControl.Name
            If strActiveCtl.Equals("numSiki1_01") Then
                Select Case e.KeyCode
                    Case Keys.Enter
                        SendKeys.Send("{Tab}")
                End Select

            Else
                Call nextFocusByEnter(Me, e)
            End If

        Catch ex As Exception
            ' Key handling errors are only shown, so a failed keystroke never closes the form.
            ShowExErrorMsg(ex)
        End Try
    End Sub

#End Region


    ''' <summary>
    '''  保存処理（マニュアルの処理フロー単位に記載）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' Saving from the button writes kind "2" only; kind "1" stays as the comparison base for
        ' the changed colours.
        Try
            ' 保存処理
            If SaveData() = False Then
                ' On failure no success message is shown and the changed flag stays set, so
                ' closing will still prompt.
                Exit Sub
            End If
            MessageBox.Show("保存しました。", _
                            "リスク分析シミュレーション", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

            ' The flag is cleared only after a successful save, so closing then skips the prompt.
            fpParams.blnChangedValue = False
            '*Now005 Pos処理の移動
            Select Case tabGaisan.SelectedIndex
                ' Focus returns to the first input of tab index 1 or 2; any other tab index leaves
                ' focus where it was.
                Case 1
                    numSisan.Focus()
                Case 2
                    numTotiBoka.Focus()
            End Select

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    '' <summary>
    '' セット
    '' </summary>
    '' <remarks></remarks>
    Private Function SetJisyaKabu(ByVal vstrRenkeiEditKbnCd As Decimal, _
                                  ByVal visJyunSisan As Boolean, _
                                  ByVal visHukumieki As Boolean) As Boolean
        ' The first row for the given kind is copied into the controls, and the two switches
        ' choose which group is filled. A Nothing or empty result returns False, which Shown
        ' treats as a load failure. Amount columns pass through ChgTaniKingaku for the display
        ' unit, while share counts, ratios and the rate are copied unchanged.
        Dim dtJisyaKabuYoteiti As dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable
        Dim rowJisyaKabuYoteiti As dstKabuGaisan.JISYAKABUGAISANHYOUKARow
#If DEBUG Then
        ' In debug builds the elapsed milliseconds are written to the console in the Finally
        ' block, even when the read fails.
        Dim stwTest As New Stopwatch
        stwTest.Start()
#End If
        Try

            ' 自社株保有データを取得
            dtJisyaKabuYoteiti = basKabuGaisan.funcSelectJisyakabuGaisan(fpParams.strLicenseNo, _
                                                                         fpParams.decBunsekiRenban, _
                                                                         vstrRenkeiEditKbnCd)
            If dtJisyaKabuYoteiti Is Nothing Then
                Return False
            End If
            If dtJisyaKabuYoteiti.Rows.Count = 0 Then
                Return False
            Else
                rowJisyaKabuYoteiti = dtJisyaKabuYoteiti.Item(0)

                With rowJisyaKabuYoteiti
                    ' The first switch covers the three amounts, the two share counts and both
                    ' ratios.
                    If visJyunSisan = True Then
                        numSisan.Value = ChgTaniKingaku(.Sisan, fpParams.strKinGakuTaniCd)
                        numHusai.Value = ChgTaniKingaku(.Husai, fpParams.strKinGakuTaniCd)
                        numSihon.Value = ChgTaniKingaku(.Sihon, fpParams.strKinGakuTaniCd)
                        '' 発行済み株式数
                        numHakkouKabusiki.Value = .HakkouKabusiki
                        '' 所有株式数
                        numHoyuKabusiki.Value = .HoyuKabusiki
                        '' 所有割合１
                        numHoyuKabusikiWariai1.Value = .HoyuKabusikiWariai1
                        '' 所有割合２
                        numHoyuKabusikiWariai2.Value = .HoyuKabusikiWariai2
                    End If

                    ' The second switch covers the book and market values, both unrealized gain
                    ' fields and the rate.
                    If visHukumieki = True Then
                        '' 土地評価額（簿価）
                        numTotiBoka.Value = ChgTaniKingaku(.TotiBoka, fpParams.strKinGakuTaniCd)
                        '' 土地評価額（時価）
                        numTotiJika.Value = ChgTaniKingaku(.TotiJika, fpParams.strKinGakuTaniCd)
                        '' その他資産評価額（簿価）
                        numEtcBoka.Value = ChgTaniKingaku(.EtcBoka, fpParams.strKinGakuTaniCd)
                        '' その他資産評価額（時価）
                        numEtcJika.Value = ChgTaniKingaku(.EtcJika, fpParams.strKinGakuTaniCd)
                        '' 含み益 ①
                        numHukumieki1.Value = ChgTaniKingaku(.Hukumieki1, fpParams.strKinGakuTaniCd)
                        '' 含み益 ②
                        numHukumieki2.Value = ChgTaniKingaku(.Hukumieki2, fpParams.strKinGakuTaniCd)
                        '' 含み益＿法人税率
                        numHoujinzei1.Value = .Houjinzei1
                    End If

                End With

            End If

            Return True

        Catch ex As Exception
            Throw ex
        Finally

#If DEBUG Then
            stwTest.Stop()
            Console.WriteLine(stwTest.ElapsedMilliseconds)
            stwTest = Nothing
#End If

        End Try

    End Function

#Region "**作成中**"

    ''' <summary>
    ''' 排他
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetExclusive()
        ' The nullable flags are always assigned from plain comparisons, so they are never Nothing
        ' here.
        Dim blnKuriDsb1 As Boolean? 'True時：Disable
        Dim blnHakkouKabusiki As Boolean?
        Dim blnHoyuKabusiki As Boolean?

        ' ---------------------------------------------------------------------------

        blnHakkouKabusiki = Not (numHakkouKabusiki.Value = DEFAULT_VAL_00)
        blnHoyuKabusiki = Not (numHoyuKabusiki.Value = DEFAULT_VAL_00)
        ' When both share counts are non-zero, numHoyuKabusikiWariai2 is grayed. Set_ChengedColor
        ' then skips it, so it keeps the gray instead of a change colour.
        blnKuriDsb1 = blnHakkouKabusiki AndAlso blnHoyuKabusiki

        ' ---------------------------------------------------------------------------

        If blnKuriDsb1 Then
            numHoyuKabusikiWariai2.BackColor = Color.DarkGray
        Else
            ' The window colour set here is only temporary, because the recolouring pass right
            ' after replaces it with White or the changed colour.
            numHoyuKabusikiWariai2.BackColor = SystemColors.Window
            'For 資産計算メニュー刷新
            '再計算ボタンの色を変える
            Set_ChengedColor_Panel()
        End If

        ' ---------------------------------------------------------------------------

        If numHukumieki2.Value = DEFAULT_VAL_00 Then
            ' A zero in numHukumieki2 reopens the four book and market fields and recolours them.
            ' Any non-zero value grays all four, which the recolouring pass then leaves alone.
            numTotiBoka.BackColor = SystemColors.Window
            numTotiJika.BackColor = SystemColors.Window
            numEtcBoka.BackColor = SystemColors.Window
            numEtcJika.BackColor = SystemColors.Window
            '*Now003再計算ボタン押下後に背景色が白色以外なる

            Set_ChengedColor_Panel()
            '*Now003 END
        Else
            numTotiBoka.BackColor = Color.DarkGray
            numTotiJika.BackColor = Color.DarkGray
            numEtcBoka.BackColor = Color.DarkGray
            numEtcJika.BackColor = Color.DarkGray
        End If

    End Sub

#End Region


    ''' <summary>
    ''' 保存処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SaveData() As Boolean
        ' SetKabuGaisanData fills the table as kind "2", and the update runs with False as the
        ' last argument, unlike the seeding writes. Only the update's result decides the return
        ' value; exceptions go to the caller's catch.
        Dim dtKabuGaisanData As New dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable

        ' データセットにデータをセットする
        SetKabuGaisanData(dtKabuGaisanData, "2")

        ' データ登録時処理
        If basKabuGaisan.funcUpdateJisyakabuGaisan(dtKabuGaisanData, _
                                                   "2", _
                                                   mcstrFunctionID, _
                                                   False) = False Then
            Return False
        End If

        Return True

    End Function

End Class
