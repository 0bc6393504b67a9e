' Handles the constants, screen coloring, clearing, combo filling, change highlighting, saving and
' resetting for a business-succession funding screen, plus the input-change events for its four
' sections (Ka, U, Ji, So). Each section's inputs are wired to a handler that calls that section's
' recalculation routine and then sets fpParams.blnChangedValue, which marks the form as having
' unsaved edits. Every change handler returns at once while mblnInitialize is True, so values
' loaded by code neither recalculate nor mark the form as changed. Row 0 of
' mdttRkSetJigHoshouCalOrg is the baseline: Set_ChengedColor_Panel compares each input against it
' to highlight edited fields, and SaveData passes it to the update together with a table filled
' from the screen. Saving clears the changed flag, and resetting reloads the linked data and
' recomputes the highlights.
Imports RiskAnalysis.dstJigHoshou04
Imports RiskAnalysis.Ra_Common_Const


Partial Public Class frmJigHoshou04
    Inherits frmBaseForm

    '================================================================================
    '   列挙型
    '================================================================================

    ''' <summary>
    ''' 資料自社株 評価結果（純資産法・複数事業法）
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum enmJishaKabuHoshiki
        ''' <summary>
        ''' Numbering starts at 1, so zero is not a member of this enum.
        ''' </summary>
        Jyunsisan = 1
        Hukumieki = 2
    End Enum

    ''' <summary>
    ''' 死亡対策方法 選択項目
    ''' </summary>
    ''' <remarks>0:未選択　1:選択</remarks>
    Private Enum enmShiboSel
        CheckOFF = 0
        CheckON = 1
    End Enum

    ''' <summary>
    ''' BSキーコードリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private Class KmkCdBS
        ''' <summary>
        ''' Account keys are strings, so any lookup against them must use text such as "16", not the
        ''' number 16.
        ''' </summary>
        Public Const KariireKin As String = "16"        '借入金
    End Class

    ''' <summary>
    ''' PLキーコードリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private Class KmkCdPL
        Public Const Uriagedaka As String = "1"         '売上高
        Public Const UriageGenka As String = "9"        '売上原価
    End Class

    ''' <summary>
    ''' PL:個別計算（医療法人用）科目キーコードリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private Class KmkCdPL_IryoHojin2
        ''' <summary>
        ''' The medical-corporation individual calculation uses key "5" for sales, not the "1" in
        ''' KmkCdPL, so the key class has to match the calculation type.
        ''' </summary>
        Public Const Uriagedaka As String = "5"         '売上高
    End Class


    '================================================================================
    '   共通メンバー変数
    '================================================================================

    '================================================================================
    '   コントロール
    '================================================================================

    '================================================================================
    '項目     色設定
    '目的     画面各部の色を設定する
    '引数     無し
    '戻値     無し
    '================================================================================
    Private Sub SetColors()

        ' 共通設定
        Common.SetLabelColor(Me)        ' Lebel

        '=====================================
        'セクションバーの色を変更
        '=====================================
        lblLine.BackColor = Common.SetSectionColor01()
        ' Unlike the other section labels, lblOperation gets the section color on its text rather
        ' than its background.
        lblOperation.ForeColor = Common.SetSectionColor01()

        '会計
        lblTitleKa.BackColor = Common.SetSectionColor01()
        '売上高
        lblTitleU.BackColor = Common.SetSectionColor01()
        '事業承継のタイミング
        lblTitleJi.BackColor = Common.SetSectionColor01()
        '相続対策
        lblTitleSo.BackColor = Common.SetSectionColor01()
        '相続税生命保険用（特例有）
        lblTitleSoShibou1.BackColor = Common.SetSectionColor02()
        '相続税生命保険用（通常）
        lblTitleSoShibou2.BackColor = Common.SetSectionColor02()
        'タイトル　合計
        lblTitleGoukei.BackColor = Common.SetSectionColor02()

        'ラベル
        lblHitsuyoTaisakuShikin_Ka.BackColor = Common.SetSectionColor02()
        ' Result labels take the secondary section color, the same as the sub-section title bars
        ' set just above.
        lblHitsuyoTaisakuShikin_U.BackColor = Common.SetSectionColor02()
        lblHitsuyoTaisakuShikin_Ji.BackColor = Common.SetSectionColor02()
        lblHitsuyoTaisakuShikin_So.BackColor = Common.SetSectionColor02()
        lblHitsuyoTaisakuShikin_Shibo_So.BackColor = Common.SetSectionColor02()
        lblHitsuyoTaisakuShikin_Goukei.BackColor = Common.SetSectionColor02()

        '会計
        pnlKariireKin_Ka.BackColor = Common.SetInpAreaBackColor()   '借入金残高
        ' Only the surrounding panels get the input-area color here; Set_ChengedColor_Panel later
        ' sets the background of the input controls inside them.
        pnlHoujinKoryo_Ka.BackColor = Common.SetInpAreaBackColor()   '法人個人合計留保金額
        pnlHitsuyoTaisakuShikin_Ka.BackColor = Common.SetInpAreaBackColor()   '必要対策資金
        '売上高
        pnlUriageDaka_U.BackColor = Common.SetInpAreaBackColor()   '売上高
        pnlArariekiRitu_U.BackColor = Common.SetInpAreaBackColor()   '粗利益率
        pnlGerakuWariai_U.BackColor = Common.SetInpAreaBackColor()   '減額割合
        pnlHitsuyoNensu_U.BackColor = Common.SetInpAreaBackColor()   '必要年数
        pnlHitsuyoTaisakuShikin_U.BackColor = Common.SetInpAreaBackColor()   '必要対策資金
        '事業承継のタイミング
        pnlJishaKabuKakaku_Ji.BackColor = Common.SetInpAreaBackColor()   '自社株価格
        pnlHoujinKoryo_Ji.BackColor = Common.SetInpAreaBackColor()   '個人への現金贈与
        pnlMotiKabuHiritu_Ji.BackColor = Common.SetInpAreaBackColor()   '贈与後の持ち株比率
        pnlHitsuyoTaisakuShikin_Ji.BackColor = Common.SetInpAreaBackColor()   '必要対策資金
        '相続対策(生命保険)
        pnlLastHoshuTsukigaku_So.BackColor = Common.SetInpAreaBackColor()   '最終報酬月額
        pnlYakuinZaininNensu_So.BackColor = Common.SetInpAreaBackColor()   '役員在任年数		
        pnlKousekiRate_So.BackColor = Common.SetInpAreaBackColor()   '控除率％
        pnlHitsuyoTaisakuShikin_So.BackColor = Common.SetInpAreaBackColor()   '必要対策資金
        ' The special-case and normal life-insurance monthly reward panels share one color;
        ' numSo_ValueChanged copies the main reward value into both of their inputs.
        pnlLastHoshuTsukigaku_Shibo1_So.BackColor = Common.SetInpAreaBackColor()   '最終報酬月額(特例有)
        pnlLastHoshuTsukigaku_Shibo2_So.BackColor = Common.SetInpAreaBackColor()   '最終報酬月額(通常)
        pnlHitsuyoTaisakuShikin_Shibo_So.BackColor = Common.SetInpAreaBackColor()   '必要対策資金(生命保険)
        '合計の必要対策資金
        pnlHitsuyoTaisakuShikin_Goukei.BackColor = Common.SetInpAreaBackColor()

    End Sub

    ''' <summary>
    ''' 画面クリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FormCrear()

        ' Nothing in this method sets mblnInitialize, so whether these assignments fire the
        ' recalculation handlers below depends on the caller's setting of that flag.
        Try

            numKariireKin_Ka.Value = 0
            numHoujinKoryo_Ka.Value = 0
            numHitsuyoTaisakuShikin_Ka.Value = 0
            numUriageDaka_U.Value = 0
            numArariekiRitu_U.Value = 0
            ' The combo boxes are keyed by code text; FormCrear assigns the Integer 0 to both of
            ' them.
            cboGerakuWariai_U.SelectedValue = 0
            cboHitsuyoNensu_U.SelectedValue = 0
            numHitsuyoTaisakuShikin_U.Value = 0
            numJishaKabuKakaku_Ji.Value = 0
            numHoujinKoryo_Ji.Value = 0
            numMotiKabuHiritu_Ji.Value = 0
            numHitsuyoTaisakuShikin_Ji.Value = 0
            ' Checking the net-asset option resets the share-valuation choice, and
            ' optJi_CheckedChanged reacts to it whenever mblnInitialize is False.
            optJyunsisanHoushiki_Ji.Checked = True
            numLastHoshuTsukigaku_So.Value = 0
            numYakuinZaininNensu_So.Value = 0
            numKousekiRate_So.Value = 0
            numHitsuyoTaisakuShikin_So.Value = 0
            numLastHoshuTsukigaku_Shibo1_So.Value = 0
            numLastHoshuTsukigaku_Shibo2_So.Value = 0
            numHitsuyoTaisakuShikin_Shibo_So.Value = 0
            '合計の必要対策資金
            numHitsuyoTaisakuShikin_Goukei.Value = 0

            ' The first death-countermeasure option becomes the default;
            ' optShiboTaisakuHoho_CheckedChanged reacts to it under the same mblnInitialize rule.
            optShiboTaisakuHoho1.Checked = True

        Catch ex As Exception
            ' Throw ex passes the error to the caller, with the stack trace restarting at this
            ' line.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 必要年数 設定
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateComboNensu() As Boolean

        Try

            '使用年数情報を格納するデータテーブル
            Dim dttJigHoshou_Source As New TDSIYOUNENSUDataTable

            '使用年数情報を取得する
            dttJigHoshou_Source = basJigHoshou04.funcSelectSiyouNensu

            ' A Nothing table is handled as a load error: mblnIsLoadError is set and False is
            ' returned. An empty table is handled differently and throws as a missing years
            ' master.
            If dttJigHoshou_Source Is Nothing = True Then
                mblnIsLoadError = True
                Return False
            End If

            If dttJigHoshou_Source.Rows.Count = 0 Then
                Throw New Exception("使用年数マスタが存在しません。")
            End If

            '必要年数
            cboHitsuyoNensu_U.DataSource = dttJigHoshou_Source
            ' Column 0 holds the code that serves as the value and is hidden; column 1 holds the
            ' display text and is stretched to the combo's width.
            cboHitsuyoNensu_U.ListColumns(0).Visible = False
            cboHitsuyoNensu_U.ListColumns(1).Width = cboHitsuyoNensu_U.Width
            cboHitsuyoNensu_U.TextSubItemIndex = 1
            cboHitsuyoNensu_U.ValueSubItemIndex = 0
            ' The number-of-years combo starts on the entry whose code is "5".
            cboHitsuyoNensu_U.SelectedValue = "5"

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 逓減割合 コンボボックス用項目設定
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateComboGerakuWariai() As Boolean

        Try

            ' The rate list is built in memory rather than read from a master: the loop runs for
            ' 0, 5, ..., 100, which gives 21 rows.
            Dim dttGerakuWariai_Source As New GERAKUWARIAIDataTable
            Dim cnt As Integer = 0

            '0～100％(5%刻み)までループ
            Do While (cnt <= 100)
                Dim drGerakuWariai As GERAKUWARIAIRow = dttGerakuWariai_Source.NewGERAKUWARIAIRow

                ' ObjCd holds the bare number as text, for example "35" with the display "35%", so
                ' comparisons and defaults use the code without the percent sign.
                drGerakuWariai.ObjCd = cnt.ToString
                drGerakuWariai.ObjNmsl = cnt.ToString & "%"

                dttGerakuWariai_Source.Rows.Add(drGerakuWariai)

                cnt = cnt + 5
            Loop

            cboGerakuWariai_U.DataSource = dttGerakuWariai_Source
            cboGerakuWariai_U.ListColumns(0).Visible = False
            cboGerakuWariai_U.ListColumns(1).Width = cboGerakuWariai_U.Width
            cboGerakuWariai_U.TextSubItemIndex = 1
            cboGerakuWariai_U.ValueSubItemIndex = 0
            ' The reduction-rate combo starts on the 30% row.
            cboGerakuWariai_U.SelectedValue = "30"

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' オリジナル値と異なる項目の背景色変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set_ChengedColor_Panel()

        Try

            Dim drJigHoshou04 As TDJIGYOHOSHOKANICALRow
            ' Only the first row of the original table is used as the baseline, so that table must
            ' hold at least one row before this method runs.
            drJigHoshou04 = mdttRkSetJigHoshouCalOrg(0)

            '会計
            Set_ChengedColor(numKariireKin_Ka.Value, Common.ChgTaniKingaku(drJigHoshou04.KariireKin_Ka, fpParams.strKinGakuTaniCd), numKariireKin_Ka)                       '借入金残高
            ' Both sides go through the same Common.MathFloor call with 2 digits, so the screen
            ' value and the stored value are compared at matching precision.
            Set_ChengedColor(Common.MathFloor(numHoujinKoryo_Ka.Value, 2), Common.MathFloor(drJigHoshou04.HoujinKoryo_Ka, 2), numHoujinKoryo_Ka)                       '法人個人合計留保金額
            '売上高
            Set_ChengedColor(numUriageDaka_U.Value, Common.ChgTaniKingaku(drJigHoshou04.UriageDaka_U, fpParams.strKinGakuTaniCd), numUriageDaka_U)                       '売上高
            Set_ChengedColor(Common.MathFloor(numArariekiRitu_U.Value, 1), Common.MathFloor(drJigHoshou04.ArariekiRitu_U, 1), numArariekiRitu_U)                       '粗利益率
            ' Combo selections are compared as text, so the stored value has to match the ObjCd
            ' form, for example "30".
            Set_ChengedColor(cboGerakuWariai_U.SelectedValue, drJigHoshou04.GerakuWariai_U, cboGerakuWariai_U)                       '減額割合
            Set_ChengedColor(cboHitsuyoNensu_U.SelectedValue, drJigHoshou04.HitsuyoNensu_U, cboHitsuyoNensu_U)                       '必要年数
            '事業承継のタイミング
            Set_ChengedColor(numJishaKabuKakaku_Ji.Value, Common.ChgTaniKingaku(drJigHoshou04.JishaKabuKakaku_Ji, fpParams.strKinGakuTaniCd), numJishaKabuKakaku_Ji)                       '自社株価格
            Set_ChengedColor(Common.MathFloor(numHoujinKoryo_Ji.Value, 2), Common.MathFloor(drJigHoshou04.HoujinKoryo_Ji, 2), numHoujinKoryo_Ji)                       '個人への現金贈与
            Set_ChengedColor(Common.MathFloor(numMotiKabuHiritu_Ji.Value, 1), Common.MathFloor(drJigHoshou04.MotiKabuHiritu_Ji, 1), numMotiKabuHiritu_Ji)                       '贈与後の持ち株比率
            '相続対策
            Set_ChengedColor(numLastHoshuTsukigaku_So.Value, Common.ChgTaniKingaku(drJigHoshou04.LastHoshuTsukigaku_So, fpParams.strKinGakuTaniCd), numLastHoshuTsukigaku_So)   '最終報酬月額
            ' Years of office are compared directly, with no unit conversion and no flooring.
            Set_ChengedColor(numYakuinZaininNensu_So.Value, drJigHoshou04.YakuinZaininNensu_So, numYakuinZaininNensu_So)                       '役員在任年数
            Set_ChengedColor(Common.MathFloor(numKousekiRate_So.Value, 2), Common.MathFloor(drJigHoshou04.KousekiRate_So, 2), numKousekiRate_So)                       '控除率％
            drJigHoshou04 = Nothing

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' オリジナル値と異なる項目の背景色変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set_ChengedColor(ByVal vobjValue1 As Object, _
                                 ByVal vobjValue2 As Object, _
                                 ByRef rctlControl As Control)

        Dim strValue1 As String = String.Empty          '画面上の値
        Dim strValue2 As String = String.Empty          'mdttRkSetJigHoshouCalOrg との比較

        Try

            ' Nothing and DBNull both become an empty string, so a null on one side and an empty
            ' value on the other count as equal.
            If vobjValue1 IsNot Nothing And vobjValue1 IsNot DBNull.Value Then
                strValue1 = vobjValue1.ToString
            End If

            If vobjValue2 IsNot Nothing And vobjValue2 IsNot DBNull.Value Then
                strValue2 = vobjValue2.ToString
            End If

            ' String.Equals compares the ToString output ordinally, so equal numbers with
            ' different scale, such as Decimal 5.0 and 5, count as different and are highlighted.
            If (strValue1.Equals(strValue2) = False) Then
                rctlControl.BackColor = Common.SetChangedBackColor()
            Else
                ' A control that matches its baseline goes back to white, which clears any earlier
                ' highlight.
                rctlControl.BackColor = Color.White
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 保存ボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdSave_Click(ByVal sender As Object, _
                              ByVal e As EventArgs) Handles cmdSave.Click, mnuSave.Click

        Try

            ' When SaveData returns False, no message is shown and the changed flag stays set.
            If SaveData() = False Then Exit Sub

            '保存しました。
            MessageBox.Show("保存しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Clearing the flag marks the data as saved; any change handler sets it to True again
            ' on the next edit.
            fpParams.blnChangedValue = False
            numKariireKin_Ka.Focus()
            ' After focus moves to the first input, the scroll panel returns to its top-left
            ' corner.
            pnlScroll.AutoScrollPosition = New System.Drawing.Point(0, 0)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub


    ''' <summary>
    ''' データ保存処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SaveData() As Boolean

        ' A new table is filled from the screen with code "2" and passed to the update together
        ' with the original table and mcstrFunctionID.
        Dim dttJigHoshou04 As New TDJIGYOHOSHOKANICALDataTable     'データテーブル

        SetJigHoshoKaniData(dttJigHoshou04, "2")

        '更新処理
        If basJigHoshou04.funcUpdateJigHoshoKaniCal(mdttRkSetJigHoshouCalOrg, dttJigHoshou04, mcstrFunctionID) = False Then
            ' This method has no Try block, so an exception from the fill or from the update
            ' reaches cmdSave_Click, which shows it.
            Return False
        End If

        Return True

    End Function

    Private Sub setToolTip()

        Try


        Catch ex As Exception

            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' With no Handles clause, this runs only for controls it is attached to at run time.
    ''' </summary>
    Private Sub control_MouseLeave(ByVal sender As Object, _
                                   ByVal e As EventArgs)

        Try

            ' The delay comes from Common.GetToolTipText with mcstrDefaultValue and "1", converted
            ' through Decimal to an Integer that AutoPopDelay reads as milliseconds.
            ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText(mcstrDefaultValue, "1")))
            ' Setting Active to False hides any tooltip currently shown, and setting it back to
            ' True re-enables tooltips with the new delay.
            ToolTip1.Active = False
            ToolTip1.Active = True

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub


    ''' <summary>
    ''' 共通ボタンのイメージの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonImage()

        ' Both buttons start with the same off image that Button_MouseLeave puts back.
        cmdSave.BackgroundImage = My.Resources.button_1_off
        cmdResetToInit.BackgroundImage = My.Resources.button_1_off

    End Sub

    ''' <summary>
    ''' ボタン上からマウスが出た時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_MouseLeave(ByVal sender As Object, _
                                  ByVal e As EventArgs) Handles cmdSave.MouseLeave, cmdResetToInit.MouseLeave

        Try

            ' sender is typed as Object, so BackgroundImage is resolved by late binding; this
            ' needs Option Strict Off and a sender that has that property.
            sender.BackgroundImage = My.Resources.button_1_off

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

    ''' <summary>
    ''' ボタン上にマウスが来た時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_MouseMove(ByVal sender As System.Object, _
                                 ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdSave.MouseMove, cmdResetToInit.MouseMove

        Try

            ' MouseMove fires repeatedly while the pointer moves, so the on image is assigned
            ' again on every move.
            sender.BackgroundImage = My.Resources.button_1_on

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

    ''' <summary>
    ''' 初期状態に戻すボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdResetToInit_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles cmdResetToInit.Click

        ' The linked amounts are reloaded into the inputs and then every field is recolored
        ' against the original row; the changed flag is not reset here.
        Try

            '連携データを取得し、編集エリアへセットする
            If SetRenkeiKingakuData() = False Then
                ' If the reload fails, a load error is flagged and the form closes instead of
                ' staying open with partly filled inputs.
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '背景色設定
            Set_ChengedColor_Panel()

            numKariireKin_Ka.Focus()
            pnlScroll.AutoScrollPosition = New System.Drawing.Point(0, 0)

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

    '****************************************************************************************
    'イベント定義
    '****************************************************************************************

    '================================================================================
    '   STEP1「自社計画ために必要な資金を算出する」
    '================================================================================

    '<-- 値を変更したタイミングのイベント -->

    '==================================================
    ' 　イベント：数値変更(Ka)
    ' 　機能　　：必要対策資金を再計算する
    ' 　引数　　：無し
    ' 　戻り　　：
    ' 　備考　　：
    '==================================================
    Private Sub numKa_ValueChanged(ByVal sender As Object, _
                                   ByVal e As EventArgs) Handles numHoujinKoryo_Ka.ValueChanged, _
                                                                 numKariireKin_Ka.ValueChanged

        Try

            '初期表示処理中は再計算しない
            If mblnInitialize = True Then
                ' While mblnInitialize is True, loading values neither recalculates nor marks the
                ' form as changed.
                Exit Sub
            End If

            Call CalcHitsuyoTaisakuShikin_Ka()
            ' The flag is set only after the recalculation succeeds; if the calculation throws,
            ' the flag is left as it was and the error dialog is shown.
            fpParams.blnChangedValue = True

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub


    '==================================================
    ' 　イベント：数値変更(U)
    ' 　機能　　：必要対策資金を再計算する
    ' 　引数　　：無し
    ' 　戻り　　：
    ' 　備考　　：
    '==================================================
    Private Sub numU_ValueChanged(ByVal sender As Object, _
                                  ByVal e As EventArgs) Handles numUriageDaka_U.ValueChanged, _
                                                                numArariekiRitu_U.ValueChanged

        Try

            '初期表示処理中は再計算しない
            If mblnInitialize = True Then
                Exit Sub
            End If

            ' Sales amount and gross margin use the same section-U recalculation as the two combo
            ' boxes below.
            Call CalcHitsuyoTaisakuShikin_U()
            fpParams.blnChangedValue = True

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

    '==================================================
    ' 　イベント：セレクト値変更後(U)
    ' 　機能　　：必要対策資金再計算処理
    ' 　引数　　：無し
    ' 　戻り　　：無し
    ' 　備考　　：
    '==================================================
    Private Sub cboU_SelectedValueChanged(ByVal sender As Object, _
                                          ByVal e As EventArgs) Handles cboGerakuWariai_U.SelectedValueChanged, _
                                                                        cboHitsuyoNensu_U.SelectedValueChanged

        Try

            '初期表示処理中は再計算しない
            If mblnInitialize = True Then
                Exit Sub
            End If

            ' This handler serves both the reduction-rate combo and the number-of-years combo, and
            ' either one recalculates the whole section.
            Call CalcHitsuyoTaisakuShikin_U()
            fpParams.blnChangedValue = True

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try


    End Sub

    '================================================================================
    '   STEP2「事業承継のタイミングで、必要な株価を引き下げる資金を計算する」
    '================================================================================

    '<-- 値を変更したタイミングのイベント -->
    '==================================================
    ' 　イベント：数値変更(Ji)
    ' 　機能　　：必要対策資金を再計算する
    ' 　引数　　：無し
    ' 　戻り　　：
    ' 　備考　　：
    '==================================================
    Private Sub numJi_ValueChanged(ByVal sender As Object, _
                                   ByVal e As EventArgs) Handles numJishaKabuKakaku_Ji.ValueChanged, _
                                                                 numHoujinKoryo_Ji.ValueChanged, _
                                                                 numMotiKabuHiritu_Ji.ValueChanged

        Try

            '初期表示処理中は再計算しない
            If mblnInitialize = True Then
                Exit Sub
            End If

            ' Any of the three inputs (share price, cash gift, holding ratio after the gift)
            ' recalculates the Ji section.
            Call CalcHitsuyoTaisakuShikin_Ji()
            fpParams.blnChangedValue = True

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

    '<-- 値を変更したタイミングのイベント -->
    ''' <summary>
    ''' ラジオボタン（自社株評価方式）が更新されたときのイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optJi_CheckedChanged(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles optJyunsisanHoushiki_Ji.CheckedChanged, _
                                                                          optHukumiekiHoushiki_Ji.CheckedChanged


        Try

            '初期表示処理中は再計算しない
            If mblnInitialize = True Then
                Exit Sub
            End If

            '再計算するなら値を代入
            '再計算しない場合 または 自社株価格テーブルに値がない場合は0
            If mstrJisyaKabuReCalcKbnCd.Equals(ReCalcKbn.Suru) Or mdttJisyaKabu.Rows.Count = 0 Then
                numJishaKabuKakaku_Ji.Value = 0
            Else
                If optJyunsisanHoushiki_Ji.Checked = True Then
                    '純資産方式
                    numJishaKabuKakaku_Ji.Value = Common.ChgTaniKingaku(mdttJisyaKabu(0).ResultKabuHyouka1, fpParams.strKinGakuTaniCd)
                Else
                    ' 複数評価方式
                    numJishaKabuKakaku_Ji.Value = Common.ChgTaniKingaku(mdttJisyaKabu(0).ResultKabuHyouka2, fpParams.strKinGakuTaniCd)
                End If
            End If

            ' The section is recalculated with whichever price the branch above set, including 0.
            Call CalcHitsuyoTaisakuShikin_Ji()

            fpParams.blnChangedValue = True

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

    '================================================================================
    '   STEP3「相続税生命保険で納税資金を準備」
    '================================================================================

    '<-- 値を変更したタイミングのイベント -->
    '==================================================
    ' 　イベント：数値変更(So)
    ' 　機能　　：必要対策資金を再計算する
    ' 　引数　　：無し
    ' 　戻り　　：
    ' 　備考　　：
    '==================================================
    Private Sub numSo_ValueChanged(ByVal sender As Object, _
                                   ByVal e As EventArgs) Handles numKousekiRate_So.ValueChanged, _
                                                                 numYakuinZaininNensu_So.ValueChanged, _
                                                                 numLastHoshuTsukigaku_So.ValueChanged

        Try

            '初期表示処理中は再計算しない
            If mblnInitialize = True Then
                Exit Sub
            End If

            ' Only an edit of the final monthly reward is copied into the two life-insurance
            ' reward fields; edits to the rate or to the years leave those fields unchanged.
            If DirectCast(sender, Control).Name = numLastHoshuTsukigaku_So.Name Then

                ' These two controls are not in this handler's Handles list, so setting their
                ' values does not run this handler again.
                numLastHoshuTsukigaku_Shibo1_So.Value = numLastHoshuTsukigaku_So.Value
                numLastHoshuTsukigaku_Shibo2_So.Value = numLastHoshuTsukigaku_So.Value

            End If

            ' This handler calls CalcHitsuyoTaisakuShikin_So, not the life-insurance routine that
            ' the radio-button handler below calls.
            Call CalcHitsuyoTaisakuShikin_So()
            fpParams.blnChangedValue = True

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

    ''' <summary>
    ''' ラジオボタン（死亡対策方法）更新時発生イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optShiboTaisakuHoho_CheckedChanged(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles optShiboTaisakuHoho1.CheckedChanged, _
                                                                          optShiboTaisakuHoho2.CheckedChanged

        Try

            '初期表示処理中は再計算しない
            If mblnInitialize = True Then
                ' Checking the first option when the form is cleared causes no recalculation as
                ' long as mblnInitialize is True at that moment.
                Exit Sub
            End If

            ' 再計算
            Call CalcHitsuyoTaisakuShikin_Shibo_So()

            ' Choosing either countermeasure option counts as an edit, even if the recalculated
            ' amount comes out the same.
            fpParams.blnChangedValue = True

        Catch ex As Exception

            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

End Class
