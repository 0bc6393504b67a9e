' Runs the lifecycle of a form that works out required funds with a simple formula: keyboard
' navigation, load-time setup, filling the inputs when shown, and a save prompt on closing. Load
' prepares the appearance and clears the company-stock table. Shown then builds the combos, sets
' maximum values and fills the inputs, either from saved calculation rows or from linked
' stock-calculation amounts, depending on the stored recalculation code. mblnIsLoadError is shared
' by the handlers: Load and Shown set it on failure, and FormClosing then lets the form close
' without asking about saving. fpParams.blnChangedValue is cleared at the end of Shown and decides
' in FormClosing whether the save question appears.
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Editors

Partial Public Class frmJigHoshou04
    Inherits RiskAnalysis.frmBaseForm

    Private Sub frmJigHoshou04_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Dim tstrActiveControlName As String
            tstrActiveControlName = Me.ActiveControl.Name
            ' On these two inputs Enter becomes a Tab keystroke instead of going through
            ' nextFocusByEnter, and any other key returns without reaching nextFocusByEnter at
            ' all.
            If tstrActiveControlName.Equals("numUriageDaka_U") Or _
               tstrActiveControlName.Equals("numHoujinKoryo_Ji") Then
                Select Case e.KeyCode
                    Case Keys.Enter
                        SendKeys.Send("{Tab}")
                        Exit Sub
                End Select
                Return
            End If
            ' Every other active control uses the shared Enter-navigation helper.
            nextFocusByEnter(Me, e)
        Catch ex As Exception
            ' Errors are only reported, and the form stays open.
            ShowExErrorMsg(ex)
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------
    '　機能：ロードイベント
    '　引数：sender, e
    '　戻値: なし
    '----------------------------------------------------------------------------------------------
    Private Sub frmJigHoshou04_Load(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles MyBase.Load
        Try
            'エラー発生の場合はフォームクローズ
            If mblnIsLoadError Then
                ' Closing here still passes through FormClosing, which sees the same flag and
                ' skips the save prompt.
                Me.Close()
                Exit Sub
            End If

            '自社株価額(路線価が取得できなかったため)
            mdttJisyaKabu = Nothing
            'フォームの色の設定
            SetColors()
            '初期化処理
            FormCrear()
            'ボタン画像の設定
            SetButtonImage()
            'ラベル文字の再描画対応
            Refresh()

            '操作表示ラベルの設定
            lblOperation.Text = pstrDspOperation & "簡易計算式による算出"
        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' Load does not close the form on its own exception; it only sets the flag, which
            ' FormClosing checks.
            mblnIsLoadError = True
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------
    '　機能：Shownイベント
    '　引数：sender, e
    '　戻値: なし
    '----------------------------------------------------------------------------------------------
    Private Sub frmJigHoshou04_Shown(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles Me.Shown
        ' mblnInitialize stays True while the controls are filled below and is cleared only after
        ' focus is set, so code that checks it can tell setup from user input.
        Try
            Dim tdtUnsekiState As dstComDataUpdate.TDBUNSEKISTATEDataTable
            ' The empty default is always replaced with "1" or the stored code before it is
            ' compared.
            Dim tstrReCalcKbnCd As String = String.Empty
            '処理中フラグON
            mblnInitialize = True

            '小数桁数の取得
            mintKeta = GetKingakuKetaSu(fpParams.strKinGakuTaniCd)
            '金額単位の名称の設定
            lblKinGakuTani_Ka.Text = Common.GetKinGakuTani(fpParams.strKinGakuTaniCd)
            ' Every unit label shows the same text, taken from the first label that was set from
            ' the unit code.
            lblKinGakuTani_U.Text = lblKinGakuTani_Ka.Text
            lblKinGakuTani_Ji.Text = lblKinGakuTani_Ka.Text
            lblKinGakuTani1_So.Text = lblKinGakuTani_Ka.Text
            lblKinGakuTani2_So.Text = lblKinGakuTani_Ka.Text
            lblKinGakuTani_Goukei.Text = lblKinGakuTani_Ka.Text

            '下落割合コンボの作成
            If Not CreateComboGerakuWariai() Then
                ' A combo failure is fatal. The flag is set before Close so that FormClosing lets
                ' the form go without the save prompt.
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '何年目コンボの作成
            If Not CreateComboNensu() Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            'Max値の設定
            SetMaxValues()

            'データのセット

            tdtUnsekiState = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrFunctionID)
            '計算区分コード再取得
            If tdtUnsekiState.Rows.Count = 0 Then
                ' With no state row the data counts as never calculated (code "1"), and the
                ' linked-amount path below is taken.
                tstrReCalcKbnCd = "1"
            Else
                tstrReCalcKbnCd = tdtUnsekiState(0).ReCalcKbnCd
            End If
            '計算取得されている場合再表示
            If tstrReCalcKbnCd.Equals("2") Then
                '計算取得データセット 
                If Not GetJigHoshoKaniData() Then
                    '自社株計算から自動取得データセット
                    If Not SetRenkeiKingakuData() Then
                        ' Reached only when code "2" was stored, GetJigHoshoKaniData found no
                        ' usable rows, and the linked amounts also failed.
                        mblnIsLoadError = True
                        Me.Close()
                        Exit Sub
                    End If
                End If
            Else
                '自社株計算を取得したままとする
                If Not SetRenkeiKingakuData() Then
                    ' Any code other than "2", including the default "1", reloads the amounts from
                    ' the stock calculation.
                    mblnIsLoadError = True
                    Me.Close()
                    Exit Sub
                End If
            End If

            'Panelの背景色設定
            Set_ChengedColor_Panel()

            '最初の項目にフォーカスを設定
            numKariireKin_Ka.Focus()

            '処理中フラグRESET
            mblnInitialize = False

            '値の変更（ボタン制御）
            fpParams.blnChangedValue = False
        Catch ex As Exception
            ' This includes exceptions rethrown by GetJigHoshoKaniData. The form is closed as a
            ' load error, so no save prompt follows.
            ShowExErrorMsg(ex)
            mblnIsLoadError = True
            Me.Close()
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------
    '　機能：フォームクローズイベント
    '　引数：sender, e
    '　戻値: なし
    '----------------------------------------------------------------------------------------------
    Private Sub frmJigHoshou04_FormClosing(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                           Handles Me.FormClosing
        Try
            'エラー発生の場合はクローズ
            If mblnIsLoadError Then Exit Sub

            If Not fpParams.blnChangedValue Then
                '値を変更していない
                '何もしない
            Else
                ' Yes saves the data; No closes without saving.
                Select Case System.Windows.Forms.MessageBox.Show( _
                                    "内容を保存しますか？", _
                                    "リスク分析シミュレーション", _
                                    System.Windows.Forms.MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Question, _
                                    MessageBoxDefaultButton.Button1)
                    Case Windows.Forms.DialogResult.Yes
                        '保存処理
                        If SaveData() = False Then
                            ' A failed save keeps the form open with the user's edits still on
                            ' screen.
                            e.Cancel = True
                            Exit Sub
                        End If
                    Case Windows.Forms.DialogResult.No
                        'なにもしない
                End Select
            End If
            ' The flag is cleared after No or a successful save, so the prompt cannot appear twice.
            fpParams.blnChangedValue = False
            'フォームクローズ
            mblnFormClose = True
        Catch ex As Exception
            ' An exception from SaveData is shown, and the close is cancelled without setting
            ' mblnFormClose.
            ShowExErrorMsg(ex)
            e.Cancel = True
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------
    '　機能：計算取得されている場合再表示
    '　引数：なし
    '　戻値：True:正常終了 False：異常終了
    '----------------------------------------------------------------------------------------------
    Private Function GetJigHoshoKaniData() As Boolean
        ' Holds the state for the stock-valuation function ID, which is separate from the form's
        ' own state read in Shown.
        Dim tdtUnsekiState As dstComDataUpdate.TDBUNSEKISTATEDataTable
        Try
            '事業保証簡易計算(基準日時点)の取得
            mdttRkSetJigHoshouCalOrg = basJigHoshou04.funcSelectJigHoshoKaniCal(fpParams.strLicenseNo, _
                                                 fpParams.decBunsekiRenban, "1")
            ' The base-date rows (type "1") stay in a form field even if a later check returns
            ' False. A False result makes Shown fall back to SetRenkeiKingakuData.
            If mdttRkSetJigHoshouCalOrg Is Nothing Then Return False
            If mdttRkSetJigHoshouCalOrg.Rows.Count = 0 Then Return False
            Dim dtJigHoshou04 As dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable
            '事業保証簡易計算(現在)の取得
            dtJigHoshou04 = basJigHoshou04.funcSelectJigHoshoKaniCal(fpParams.strLicenseNo, _
                                                 fpParams.decBunsekiRenban, "2")
            ' The current rows (type "2") supply every value shown on screen below.
            If dtJigHoshou04 Is Nothing Then Return False
            If dtJigHoshou04.Rows.Count = 0 Then Return False

            '自社株価額の取得(路線価額が取得できなかった場合)
            mdttJisyaKabu = basJigHoshou04.funcSelectJisyakabuGaisan(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            '処理スルー(データをセットしない)
            If mdttJisyaKabu Is Nothing Then Return False

            '自社株価額再計算区分の取得(路線価額が取得できなかった場合)
            tdtUnsekiState = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrIDKabuHyouka)
            '再計算区分コード再取得
            If tdtUnsekiState.Rows.Count = 0 Then
                ' A missing state row defaults the stock recalculation code to "1", the same
                ' default Shown uses.
                mstrJisyaKabuReCalcKbnCd = "1"
            Else
                mstrJisyaKabuReCalcKbnCd = tdtUnsekiState(0).ReCalcKbnCd
            End If

            ' Only the first current row is read. Money columns pass through ChgTaniKingaku with
            ' the unit code, while rates, ratios, years and counts are assigned as stored.
            With dtJigHoshou04(0)
                'Ka(借入金)の取得
                numKariireKin_Ka.Value = ChgTaniKingaku(.KariireKin_Ka, fpParams.strKinGakuTaniCd)
                numHoujinKoryo_Ka.Value = .HoujinKoryo_Ka
                numHitsuyoTaisakuShikin_Ka.Value = ChgTaniKingaku(.HitsuyoTaisakuShikin_Ka, fpParams.strKinGakuTaniCd)

                'U(事業存続)の取得
                numUriageDaka_U.Value = ChgTaniKingaku(.UriageDaka_U, fpParams.strKinGakuTaniCd)
                numArariekiRitu_U.Value = .ArariekiRitu_U
                ' The combos are matched by the string form of the stored number, against the
                ' items built in Shown before this call.
                cboGerakuWariai_U.SelectedValue = .GerakuWariai_U.ToString()
                cboHitsuyoNensu_U.SelectedValue = .HitsuyoNensu_U.ToString()
                numHitsuyoTaisakuShikin_U.Value = ChgTaniKingaku(.HitsuyoTaisakuShikin_U, fpParams.strKinGakuTaniCd)

                'JI(自社株)の取得
                '自社株価額方式の設定
                If .JishaKabuHoshiki_Ji = 1 Then
                    '純資産評価額の場合
                    optJyunsisanHoushiki_Ji.Checked = True
                Else
                    '上記以外
                    optHukumiekiHoushiki_Ji.Checked = True
                End If
                ' Any stock-method value other than 1 selects optHukumiekiHoushiki_Ji above.
                numJishaKabuKakaku_Ji.Value = ChgTaniKingaku(.JishaKabuKakaku_Ji, fpParams.strKinGakuTaniCd)
                numHoujinKoryo_Ji.Value = .HoujinKoryo_Ji
                numMotiKabuHiritu_Ji.Value = .MotiKabuHiritu_Ji
                numHitsuyoTaisakuShikin_Ji.Value = ChgTaniKingaku(.HitsuyoTaisakuShikin_Ji, fpParams.strKinGakuTaniCd)

                'So(死亡)の取得
                numLastHoshuTsukigaku_So.Value = ChgTaniKingaku(.LastHoshuTsukigaku_So, fpParams.strKinGakuTaniCd)
                numYakuinZaininNensu_So.Value = .YakuinZaininNensu_So
                numKousekiRate_So.Value = .KousekiRate_So
                numHitsuyoTaisakuShikin_So.Value = ChgTaniKingaku(.HitsuyoTaisakuShikin_So, fpParams.strKinGakuTaniCd)
                ' Only 1 selects optShiboTaisakuHoho1; every other value, including 0, selects
                ' optShiboTaisakuHoho2.
                If .Shibo1Sel_So = 1 Then
                    optShiboTaisakuHoho1.Checked = True
                Else
                    optShiboTaisakuHoho2.Checked = True
                End If
                numLastHoshuTsukigaku_Shibo1_So.Value = ChgTaniKingaku(.LastHoshuTsukigaku_Shibo1_So, fpParams.strKinGakuTaniCd)
                numLastHoshuTsukigaku_Shibo2_So.Value = ChgTaniKingaku(.LastHoshuTsukigaku_Shibo2_So, fpParams.strKinGakuTaniCd)
                numHitsuyoTaisakuShikin_Shibo_So.Value = ChgTaniKingaku(.HitsuyoTaisakuShikin_Shibo_So, fpParams.strKinGakuTaniCd)

                '必要対策資金合計の取得
                numHitsuyoTaisakuShikin_Goukei.Value = ChgTaniKingaku(.HitsuyoTaisakuShikin_Goukei, fpParams.strKinGakuTaniCd)
            End With

        Catch ex As Exception
            ' Exceptions go to the caller, and Shown's handler reports them and closes the form.
            Throw ex
        End Try
        ' True is returned only after every control has been filled.
        Return True
    End Function

End Class
