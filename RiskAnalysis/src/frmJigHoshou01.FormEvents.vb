' Sets up and closes a screen for business-guarantee amounts calculated by four formulas, with
' their results and checkboxes. Load shows the operation label. Shown then sets the amount unit,
' colours, combo boxes and a default conversion rate taken from the effective tax rate. It next
' loads either saved simplified-formula data or linked-sheet totals, depending on the
' recalculation state. FormClosing offers to save unsaved changes. mblnIsLoadError is shared by
' all three handlers: once it is set, any close skips the save prompt.
Imports GrapeCity.Win

Partial Public Class frmJigHoshou01
    Inherits RiskAnalysis.frmBaseForm

#Region "イベント"

    Private Sub frmJigHoshou01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles MyBase.Load
        Try
            ' A load error flagged before this point closes the form at once, so Shown's setup is
            ' not relied on.
            If mblnIsLoadError = True Then
                Me.Close()
                Exit Sub
            End If

            Me.Refresh()

            '画面の操作処理名称の表示
            lblOperation.Text = Common.pstrDspOperation & "簡易式"

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            ' Load does not close the form on an exception. It only sets the flag, which makes a
            ' later close skip the save prompt in FormClosing.
            mblnIsLoadError = True
        End Try

    End Sub

    Private Sub frmJigHoshou01_Shown(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles Me.Shown

        Try

            'ローカル変数宣言
            Dim decJituRitu As Decimal = 0          'DB出力データ用
            Dim decSiyouRitu As Decimal = 0         '初期表示用
            Dim dstStateCal As dstComDataUpdate.TDBUNSEKISTATEDataTable
            Dim strReCalcKbnCd As String = String.Empty

            '処理中フラグをON
            mblnInitialize = True

            '金額単位設定
            mintKeta = Common.GetKingakuKetaSu(fpParams.strKinGakuTaniCd)
            lblKingakuTani.Text = Common.GetKinGakuTaniLbl(fpParams.strKinGakuTaniCd)

            'タイトル色設定関数をコール
            SetColors()

            'コントロール初期化
            FormCrear()

            '使用年数コンボボックス作成
            If CreateComboNensu() = False Then
                ' Each setup failure sets the error flag before closing, so FormClosing returns
                ' without asking to save.
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '使用値コンボボックス作成
            If CreateComboUseValue() = False Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            ' The rate comes from the tax percentage as 1 / (1 - rate/100). With 30, z is 0.7 and
            ' 1/z is about 1.4286 before MathFloor and AdjustToMaxMin are applied at two places.
            Dim z As Decimal = Decimal.One - (fpParams.decJikkouZeiRitu / 100)
            ' A tax rate of exactly 100 makes z zero. The division is then skipped and the rate
            ' fields get 0.
            If z <> 0 Then
                decJituRitu = Common.AdjustToMaxMin(Common.MathFloor(Decimal.One / z, 2), 2)
            End If

            '流動資産、費用換算率
            numSiki1_02.Value = decJituRitu
            ' The same default goes into all four formulas' rate fields. In mode "2"
            ' GetJigHoshoKaniData replaces these with the stored rates when saved data is found.
            numSiki2_02.Value = decJituRitu
            numSiki3_03.Value = decJituRitu
            numSiki4_03.Value = decJituRitu

            'Max min設定
            SetMaxValues()

            '必要補償額月数初期表示
            numSiki2_04.Value = 12

            '計算状況モードのチェック
            dstStateCal = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, _
                                                              fpParams.decBunsekiRenban, _
                                                              mcstrFunctionID _
                                                              )
            ' With no state row, the mode is taken as "1", which falls to Case Else and loads
            ' linked-sheet totals.
            If dstStateCal.Rows.Count = 0 Then
                strReCalcKbnCd = "1"
            Else
                strReCalcKbnCd = dstStateCal(0).ReCalcKbnCd
            End If

            ' Mode "2" tries the saved simplified data first. If either of its reads finds
            ' nothing, it falls back to the same linked-sheet copy used by every other mode. The
            ' form closes only when that copy also fails.
            Select Case strReCalcKbnCd

                '計算状況が[2:簡易計算モード]のとき
                Case "2"
                    If GetJigHoshoKaniData() = False Then
                        If SetRenkeiKingakuData() = False Then
                            mblnIsLoadError = True
                            Me.Close()
                            Exit Sub
                        End If
                    End If

                    '上記以外のとき
                Case Else
                    '連計連携シート金額計を転記
                    If SetRenkeiKingakuData() = False Then
                        mblnIsLoadError = True
                        Me.Close()
                        Exit Sub
                    End If
            End Select

            'パネルの色変え
            Set_ChengedColor_Panel()

            'ツールツップ設定
            setToolTip()

            '初期フォーカス設定フォーカス
            cboNen.Focus()

            '処理中フラグをOFF
            mblnInitialize = False
            ' Cleared after setup, so the save prompt on close reflects only changes made after
            ' this point.
            fpParams.blnChangedValue = False

        Catch ex As Exception
            ' An exception anywhere in setup, including one rethrown by GetJigHoshoKaniData,
            ' closes the form with the error flag set, so no save is offered.
            Common.ShowExErrorMsg(ex)
            mblnIsLoadError = True
            Me.Close()
        End Try

    End Sub

    Private Sub frmJigHoshou01_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
            Handles Me.FormClosing

        Try

            'エラー終了時チェック
            If mblnIsLoadError = True Then
                ' An error close leaves blnChangedValue and mblnFormClose as they were and never
                ' prompts.
                Exit Sub
            End If

            'データ不整合チェック
            If fpParams.blnChangedValue = True Then
                ' Only Yes attempts a save. No lets the close proceed and the edits are dropped.
                If MessageBox.Show("内容を保存しますか？" _
                               , "リスク分析シミュレーション" _
                               , MessageBoxButtons.YesNo _
                               , MessageBoxIcon.Question _
                               , MessageBoxDefaultButton.Button1 _
                               ) = Windows.Forms.DialogResult.Yes Then
                    ' A failed save keeps the form open, as does an exception (Catch below).
                    If SaveData() = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If

            ' Cleared after No or a successful save, so the change state does not carry past
            ' this close.
            fpParams.blnChangedValue = False
            ' Set only when the close gets past the prompt without being cancelled.
            mblnFormClose = True

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            e.Cancel = True
        End Try

    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 事業保証(簡易)データ取得
    ''' </summary>
    ''' <returns>取得できた場合:true できなかった場合false</returns>
    ''' <remarks></remarks>
    Private Function GetJigHoshoKaniData() As Boolean

        ' Reads the same license and analysis number twice, with kinds "1" and "2". The first
        ' result is kept in mdttRkSetJigHoshouOrg and the second fills the controls. Both reads
        ' must return rows for True.
        Try

            '事業保証(簡易)データ取得(流動資産費用換算率計算式)
            mdttRkSetJigHoshouOrg = CType(basJigHoshou01.funcSelectJigHoshoKani( _
                                                        fpParams.strLicenseNo, _
                                                        fpParams.decBunsekiRenban, _
                                                        "1" _
                                                        ), dstJigHoshou01.TDJIGYOHOSHOKANIDataTable)

            ' A missing or empty first result returns False before any control is changed.
            If mdttRkSetJigHoshouOrg Is Nothing = True Then
                Return False
            Else
                If mdttRkSetJigHoshouOrg.Rows.Count = 0 Then
                    Return False
                End If
            End If

            Dim dttJigHoshouKani As dstJigHoshou01.TDJIGYOHOSHOKANIDataTable

            '事業保証(簡易)データ取得(簡易式)
            dttJigHoshouKani = CType(basJigHoshou01.funcSelectJigHoshoKani( _
                                                  fpParams.strLicenseNo, _
                                                  fpParams.decBunsekiRenban, _
                                                  "2" _
                                                  ), dstJigHoshou01.TDJIGYOHOSHOKANIDataTable)

            ' A missing second result also returns False, but mdttRkSetJigHoshouOrg still holds
            ' the first result.
            If dttJigHoshouKani Is Nothing = True Then
                Return False
            Else
                If dttJigHoshouKani.Rows.Count = 0 Then
                    Return False
                End If
            End If

            'レコードセット
            With dttJigHoshouKani(0)
                '事業保証(流動資産費用換算率計算式)
                numSiki1_01.Value = Common.ChgTaniKingaku(.Cal1RyudoFusai, fpParams.strKinGakuTaniCd)   '流動負債合計
                ' Rates are copied as stored. Every amount goes through ChgTaniKingaku with the
                ' screen's unit code, so amounts and rates use different paths.
                numSiki1_02.Value = .Cal1HoujinKoryoGaku                                                '法人個料率
                numSiki1_03.Value = Common.ChgTaniKingaku(.Cal1JugyoinKyuyoSoGaku, fpParams.strKinGakuTaniCd)   '対象従業員給与総額
                numSiki1_04.Value = Common.ChgTaniKingaku(.Cal1HitsuyoHoshoGaku, fpParams.strKinGakuTaniCd)   '事業保証額

                '事業保証(簡易式)
                numSiki2_01.Value = Common.ChgTaniKingaku(.Cal2FusaiSoGaku, fpParams.strKinGakuTaniCd)   '負債総額
                numSiki2_02.Value = .Cal2HoujinKoryoGaku                                                '法人個料率
                numSiki2_03.Value = Common.ChgTaniKingaku(.Cal2UriageDaka, fpParams.strKinGakuTaniCd)   '売上高
                ' This overwrites the default of 12 months set in Shown.
                numSiki2_04.Value = .Cal2HitsuyoTsukisu                                                 '必要補償額月数
                numSiki2_05.Value = Common.ChgTaniKingaku(.Cal2HitsuyoHoshoGaku, fpParams.strKinGakuTaniCd)   '事業保証額

                '運転資金計算式１
                numSiki3_01.Value = Common.ChgTaniKingaku(.Cal3RyudoFusai, fpParams.strKinGakuTaniCd)   '流動負債
                numSiki3_02.Value = Common.ChgTaniKingaku(.Cal3KoteiFusai, fpParams.strKinGakuTaniCd)   '固定負債
                numSiki3_03.Value = .Cal3HoujinKoryoGaku                                                '法人個料率
                numSiki3_04.Value = Common.ChgTaniKingaku(.Cal3JugyoinKyuyoSoGaku, fpParams.strKinGakuTaniCd)   '対象従業員給与総額
                numSiki3_05.Value = Common.ChgTaniKingaku(.Cal3HitsuyoHoshoGaku, fpParams.strKinGakuTaniCd)   '事業保証額

                '運転資金計算式２
                numSiki4_01.Value = Common.ChgTaniKingaku(.Cal4FusaiSoGaku, fpParams.strKinGakuTaniCd)   '負債総額
                numSiki4_02.Value = Common.ChgTaniKingaku(.Cal4RyudoShisan, fpParams.strKinGakuTaniCd)   '流動資産
                numSiki4_03.Value = .Cal4HoujinKoryoGaku                                                '法人個料率
                numSiki4_04.Value = Common.ChgTaniKingaku(.Cal4HitsuyoHoshoGaku, fpParams.strKinGakuTaniCd)   '事業保証額

                '結果
                numResult01.Value = Common.ChgTaniKingaku(.SaikoHoshoGaku, fpParams.strKinGakuTaniCd)   '必要保証額(最高)
                ' The highest, average and lowest required amounts are restored as saved, not
                ' recalculated here.
                numResult02.Value = Common.ChgTaniKingaku(.HeikinHoshoGaku, fpParams.strKinGakuTaniCd)  '必要保証額(平均)
                numResult03.Value = Common.ChgTaniKingaku(.SaiteiHoshoGaku, fpParams.strKinGakuTaniCd)  '必要保証額(最低)

                'チェック
                If .SentakuShiki1 = 1 Then
                    'DB値:1→チェックON
                    chkCalc1.Checked = True
                Else
                    'DB値:0,NULL→チェックOff
                    chkCalc1.Checked = False
                End If

                If .SentakuShiki2 = 1 Then
                    'DB値:1→チェックON
                    chkCalc2.Checked = True
                Else
                    'DB値:0,NULL→チェックOff
                    chkCalc2.Checked = False
                End If

                If .SentakuShiki3 = 1 Then
                    'DB値:1→チェックON
                    chkCalc3.Checked = True
                Else
                    'DB値:0,NULL→チェックOff
                    chkCalc3.Checked = False
                End If

                If .SentakuShiki4 = 1 Then
                    'DB値:1→チェックON
                    chkCalc4.Checked = True
                Else
                    'DB値:0,NULL→チェックOff
                    chkCalc4.Checked = False
                End If

                '予測財務の選択項目
                cboNen.SelectedValue = .ShiyouNensuCd
                ' Setting SelectedValue picks the combo item matching the stored code.
                cboUseValue.SelectedValue = .ShiyouchiCd

                '更新チェック用に値を保持
                mstrSaveSiyouti = CStr(cboUseValue.SelectedValue)
                ' The values are read back from the combos rather than from the row, so they match
                ' what the combos hold after the assignment.
                mstrSaveSiyouNen = CStr(cboNen.SelectedValue)

            End With

        Catch ex As Exception
            ' Rethrown rather than returning False, so a read error does not trigger the
            ' linked-sheet fallback in Shown. Shown's Catch shows the error and closes the form
            ' instead.
            Throw ex
        End Try

        'DataTableの取得完了を返す
        Return True

    End Function

#End Region

End Class
