' Shows and edits a four-part strategy funds calculation for the analysis identified by
' fpParams.strLicenseNo and fpParams.decBunsekiRenban, with one total per part. On Shown it works
' out candidate cash-increase amounts into the cboNen item tags. When the recalculation code or
' the stored data calls for it, it builds a fresh row from linked amounts and passes it to
' funcUpdateZaimuKyoukaSenryakuKingaku twice. It then fills the controls from the edit-code "2"
' row and colours every input that differs from the edit-code "1" row. ValueChanged handlers
' recompute totals and mark fpParams.blnChangedValue, and the Save button or the closing prompt
' writes the controls back as a code "2" row. The mblnInitialize, mblnFormClose and
' mblnIsLoadError flags decide which of these events may flag changes or prompt.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Editors

Public Class frmZaiKyouka03

#Region " フィールド "
    '画面初期表示中かどうか
    Private mblnInitialize As Boolean = True

    'フォームクローズ処理中かどうか
    Private mblnFormClose As Boolean = False

    '初期表示時にエラーがあったかどうか
    Private mblnIsLoadError As Boolean = False

    '金額端数単位の桁数
    Private mintKeta As Integer

    'データチェック用データテーブル
    Private mdtSenryakuChk As dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable

    ''' <summary>
    ''' Function ID passed to the state lookup and to every update call, so stored state and data
    ''' are keyed to this screen.
    ''' </summary>
    Private Const mcstrFunctionID As String = "ZaiKyouka03"

#End Region

#Region " コントロールイベント "

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKyouka03_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' A load error already recorded closes the form at once instead of building the
            ' screen.
            If mblnIsLoadError = True Then
                Me.Close()
                Return
            End If
            ' Forces a repaint before the heavier data loading in the Shown handler.
            Me.Refresh()

            '操作名設定
            Me.lblOperation.Text = Common.pstrDspOperation & "戦略資金の算定"

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            ' Recording the error makes FormClosing skip the save prompt.
            mblnIsLoadError = True
        End Try

    End Sub

    ''' <summary>
    ''' フォームが最初に表示された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKyouka03_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim dtBunseiH As dstKomInfo.TDBUNSEKIHDataTable
        Dim dtComBunsekiState As dstComDataUpdate.TDBUNSEKISTATEDataTable
        Dim strRecalcKbn As String
        Dim dtSenrayku As dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable
        Dim blnCalc As Boolean
        Dim dtRenkeiKingaku As dstZaikyouka03.TDRENKEIKINGAKUDataTable


        Dim dtSimuSenRyaku As dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable
        Dim drZaiKyouka03 As dstZaikyouka03.TDZAIKYOUKASENRYAKURow

        ' While this flag is True, the ValueChanged handlers still recompute totals but do not
        ' mark the data as changed, so loading values is not taken for a user edit.
        Try
            '初期処理
            mblnInitialize = True

            '金額単位桁数を取得
            mintKeta = Common.GetKingakuKetaSu(fpParams.strKinGakuTaniCd)

            '見出しに金額単位表示
            Me.lblKingakuTani.Text = Common.GetKinGakuTaniLbl(fpParams.strKinGakuTaniCd)
            'コントロールに背景色を設定
            SetColors()
            'エラーがあればユーザーコントロールを初期化
            FormCrear()
            '分析ヘッダーテーブルの検索
            dtBunseiH = basKomInfo.Select_tdBunsekiH(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            ' A Nothing result closes the form without a message, while an empty table throws
            ' below and reaches the Catch, which shows the error and then closes.
            If dtBunseiH Is Nothing Then
                mblnIsLoadError = True
                Me.Close()
                Return
            End If
            If dtBunseiH.Rows.Count = 0 Then
                '該当データなし
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            '再計算区分の取得
            strRecalcKbn = String.Empty

            ' The state row is keyed by licence, analysis number and this screen's function ID.
            dtComBunsekiState = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrFunctionID)

            ' With no state row, recalculation is forced with "1". Otherwise the stored code is
            ' used, but a missing or empty set of code "2" rows still forces "1", because there
            ' would be nothing to display.
            If dtComBunsekiState.Rows.Count = 0 Then
                strRecalcKbn = "1"
            Else
                '再計算区分セット
                strRecalcKbn = dtComBunsekiState.Item(0).ReCalcKbnCd
                blnCalc = False

                dtSenrayku = basZaiKyouka03.funcSelectZaimuKyoukaSenryakuKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")

                If dtSenrayku Is Nothing Then
                    strRecalcKbn = "1"
                End If
                If dtSenrayku IsNot Nothing AndAlso dtSenrayku.Rows.Count = 0 Then
                    strRecalcKbn = "1"
                End If
            End If
            '増減額の取得
            SetZougengaku()
            ' SetZougengaku closes the form itself when its lookup returns Nothing, so nothing
            ' more may run here.
            If mblnIsLoadError Then Return

            If strRecalcKbn.Equals("1") Then
                ' Rows of this table are addressed by fixed positions from the GridRowZmPLIryo2 or
                ' GridRowZmPLHjn enums, so the row order returned by the lookup must match those
                ' positions.
                dtRenkeiKingaku = basZaiKyouka03.funcSelectZaimuKyoukaForRenkeiKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2", "2")

                If dtRenkeiKingaku Is Nothing Then
                    mblnIsLoadError = True
                    Me.Close()
                    Return
                End If
                If dtRenkeiKingaku.Rows.Count = 0 Then

                    '該当データなし
                    Throw New Exception("連携データが存在しません。")

                End If

                dtSimuSenRyaku = New dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable
                '戦略データ
                drZaiKyouka03 = dtSimuSenRyaku.NewTDZAIKYOUKASENRYAKURow()

                With drZaiKyouka03
                    .LicenseNo = fpParams.strLicenseNo
                    .BunsekiRenban = fpParams.decBunsekiRenban
                    .RenkeiEditKbnCd = "1"

                    ' For class "6", pre-tax and after-tax profit come from rows 21 and 23. For
                    ' every other class, pre-tax profit comes from row 22. After-tax profit comes
                    ' from row 24 only for classes "3", "4" and "5", and is 0 otherwise.
                    If dtBunseiH(0).HoujinPlSelKbnCd.Equals("6") Then
                        .ZeibikiMaeRieki = dtRenkeiKingaku.Item(GridRowZmPLIryo2.ZeibikiMaeRieki).RenKeiKinYosan
                        .ZeibikiGoRieki = dtRenkeiKingaku.Item(GridRowZmPLIryo2.ZeibikiGoRieki).RenKeiKinYosan
                    Else
                        '医療法人(6)でなければ
                        .ZeibikiMaeRieki = dtRenkeiKingaku.Item(GridRowZmPLHjn.ZeibikiMaeRieki).RenKeiKinYosan

                        If dtBunseiH(0).HoujinPlSelKbnCd.Equals("3") _
                               Or dtBunseiH(0).HoujinPlSelKbnCd.Equals("4") _
                                Or dtBunseiH(0).HoujinPlSelKbnCd.Equals("5") Then
                            '株式会社(3)、合資(4)、合同(5)は法人税
                            .ZeibikiGoRieki = dtRenkeiKingaku.Item(GridRowZmPLHjn.ZeibikiGoRieki).RenKeiKinYosan
                        Else
                            .ZeibikiGoRieki = 0
                        End If
                    End If

                    ' Depreciation and bank repayment start at zero, so Total1 is built from
                    ' pre-tax profit alone. Total1 and Total2 go through the same MathFloor and
                    ' AdjustToMaxMin steps that the ValueChanged handlers use.
                    .GenkaSyokyaku = 0
                    .GinkoHensai = 0

                    '合計１を計算
                    .Total1 = Common.AdjustToMaxMin((Common.MathFloor(.ZeibikiMaeRieki + .GenkaSyokyaku - .GinkoHensai, 0)), mintKeta, 0)

                    '合計２を計算
                    .Total2 = Common.AdjustToMaxMin((Common.MathFloor(.ZeibikiGoRieki, 0)), mintKeta, 0)

                    ' Operating and investing cash flow start at zero, so Total3 is 0 as well.
                    .EigyoCashFlow = 0
                    .TosiCashFlow = 0

                    '合計3を計算
                    .Total3 = 0

                    '現預金資産ＢＳ
                    .GenkinYokinZoka = Common.ChgYenTaniKingaku(CDec(cboNen.Items(0).Tag), fpParams.strKinGakuTaniCd)


                    ' The note stays blank here, although SaveData fills it when the amount still
                    ' matches the selected candidate.
                    .GenkinYokinZokaBiko = ""

                    '合計4を計算
                    .Total4 = .GenkinYokinZoka

                    .Nen = "0"

                End With
                ' The same one-row table is passed to funcUpdateZaimuKyoukaSenryakuKingaku twice,
                ' first with 1 and then with 2.
                dtSimuSenRyaku.Rows.Add(drZaiKyouka03)

                basZaiKyouka03.funcUpdateZaimuKyoukaSenryakuKingaku(dtSimuSenRyaku, 1, mcstrFunctionID, True)
                basZaiKyouka03.funcUpdateZaimuKyoukaSenryakuKingaku(dtSimuSenRyaku, 2, mcstrFunctionID, True)

            End If

            '全てのエラーデータチェック用に初期値でﾃﾞｰﾀﾃｰﾌﾞﾙを取得する。
            mdtSenryakuChk = basZaiKyouka03.funcSelectZaimuKyoukaSenryakuKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban, 1)

            '財務強化シミュレーション戦略資金 取得
            If SetZaimuKyoukaSenryakuKingaku("2") = False Then
                mblnIsLoadError = True
                Me.Close()
                Return
            End If

            'エラー項目に色をつける
            Set_ChengedColor_Panel()

            'データセット後フォーカスセット
            numSiki1_01.Focus()

            ' Loading sets cboNen.SelectedIndex, whose handler marks a change regardless of
            ' mblnInitialize, so the flag is cleared here after loading.
            fpParams.blnChangedValue = False

            ' From here on, every value change made by the user marks the data as changed.
            mblnInitialize = False

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            mblnIsLoadError = True
            Me.Close()

        End Try

    End Sub

    ''' <summary>
    ''' コントロールの背景色変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetColors()
        ' Walks the whole control tree starting from the form.
        SetLblColor(Me)
    End Sub
    ''' <summary>
    '''フォーム配下のラベルを色変
    ''' </summary>
    ''' <param name="top"></param>
    ''' <remarks></remarks>
    Private Sub SetLblColor(ByVal top As Control)
        Dim ctl As Control
        For Each ctl In top.Controls
            ' Controls that contain other controls are searched but never coloured themselves.
            ' Only leaf controls whose name starts with "Tlbl" get the label colours.
            If ctl.HasChildren Then
                SetLblColor(ctl)
            Else
                '名前の先頭がTlblから始まるラベルに色設定
                If ctl.Name.StartsWith("Tlbl") Then
                    ctl.BackColor = Common.SetLabelBackColor()
                    ctl.ForeColor = Common.SetLabelForeColor()
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' エラーがあればユーザーコントロールを初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FormCrear()

        Try
            ' Each assignment fires the matching ValueChanged handler, which recomputes its total.
            ' Because mblnInitialize is True at this point, no change is flagged.
            numSiki1_01.Value = 0
            numSiki1_02.Value = 0
            numSiki1_03.Value = 0
            numSiki1_Total.Value = 0

            numSiki2_01.Value = 0
            numSiki2_Total.Value = 0

            numSiki3_01.Value = 0
            numSiki3_02.Value = 0
            numSiki3_Total.Value = 0

            numSiki4_01.Value = 0
            numSiki4_Total.Value = 0

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 色変のコントロールをチェックする。 
    '''        テーブル１行目のデータチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set_ChengedColor_Panel()

        Try

            ' Compares only the input fields, not the totals, against row 0 of the edit-code 1
            ' table after converting to display units. An empty table makes Item(0) throw, and the
            ' caller's handler reports it.
            With mdtSenryakuChk.Item(0)
                Set_ChengedColor(numSiki1_01.Value, Common.ChgTaniKingaku(.ZeibikiMaeRieki, fpParams.strKinGakuTaniCd), numSiki1_01)
                Set_ChengedColor(numSiki1_02.Value, Common.ChgTaniKingaku(.GenkaSyokyaku, fpParams.strKinGakuTaniCd), numSiki1_02)
                Set_ChengedColor(numSiki1_03.Value, Common.ChgTaniKingaku(.GinkoHensai, fpParams.strKinGakuTaniCd), numSiki1_03)

                Set_ChengedColor(numSiki2_01.Value, Common.ChgTaniKingaku(.ZeibikiGoRieki, fpParams.strKinGakuTaniCd), numSiki2_01)

                Set_ChengedColor(numSiki3_01.Value, Common.ChgTaniKingaku(.EigyoCashFlow, fpParams.strKinGakuTaniCd), numSiki3_01)
                Set_ChengedColor(numSiki3_02.Value, Common.ChgTaniKingaku(.TosiCashFlow, fpParams.strKinGakuTaniCd), numSiki3_02)

                Set_ChengedColor(numSiki4_01.Value, Common.ChgTaniKingaku(.GenkinYokinZoka, fpParams.strKinGakuTaniCd), numSiki4_01)

            End With

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 色変の項目に色を付ける(比較のため数値型は全て文字列に変換)
    ''' </summary>
    ''' <param name="vobjValue1">現在の値</param>
    ''' <param name="vobjValue2">初期値</param>
    ''' <param name="rctlControl">変更するコントロール</param>
    ''' <remarks></remarks>
    Private Sub Set_ChengedColor(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object, ByRef rctlControl As Control)
        Dim strValue1 As String = String.Empty
        Dim strValue2 As String = String.Empty

        Try
            ' Nothing and DBNull both become an empty string, so two missing values count as
            ' equal.
            If (vobjValue1 IsNot Nothing) And (vobjValue1 IsNot DBNull.Value) Then
                strValue1 = vobjValue1.ToString
            End If
            If (vobjValue2 IsNot Nothing) And (vobjValue2 IsNot DBNull.Value) Then
                strValue2 = vobjValue2.ToString
            End If
            '数値色変更
            If Not strValue1.Equals(strValue2) Then
                rctlControl.BackColor = Common.SetChangedBackColor()
            Else
                ' Equal values reset the colour to white, so reloading the initial values clears
                ' earlier highlights.
                rctlControl.BackColor = Color.White
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' フォームクロージング
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKyouka03_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' After a load error the form closes without asking to save.
            If mblnIsLoadError = True Then
                Return
            End If

            '値が変わっていた場合
            If fpParams.blnChangedValue = True Then
                '確認メッセージ表示
                If MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    '保存処理
                    If SaveData() = False Then
                        e.Cancel = True
                        Return
                    End If
                End If
            End If
            ' Setting mblnFormClose stops the ValueChanged handlers from marking changes while the
            ' form is torn down.
            fpParams.blnChangedValue = False
            mblnFormClose = True

        Catch ex As Exception
            ' An error here is shown, but the close is not cancelled.
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' キーダウン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKyouka03_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
            Handles Me.KeyDown

        Dim name As String
        Try

            ' With no active control this line throws, and the Catch only shows the message.
            name = Me.ActiveControl.Name

            ' Enter on the first input simply moves to the next control. Every other control uses
            ' the shared Enter and arrow-key focus handling.
            If name.Equals("numSiki1_01") Then
                Select Case (e.KeyCode)
                    Case Keys.Enter
                        SendKeys.Send("{Tab}")
                End Select
            Else
                'ENTER、上下矢印キーでのフォーカス制御
                Common.nextFocusByEnter(Me, e)

            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region " データアクセス "

    ''' <summary>
    ''' 戦略資金額の取得
    ''' </summary>
    ''' <param name="vstrRenkeiEditKbnCd"></param>
    ''' <remarks></remarks>
    Private Function SetZaimuKyoukaSenryakuKingaku(ByVal vstrRenkeiEditKbnCd As Decimal) As Boolean
        ' Fills the controls from the strategy row with the given edit code and returns False when
        ' that row is missing. The string arguments "1" and "2" reach the Decimal parameter by
        ' implicit conversion under Option Strict Off.
        Dim dtSenryaku As dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable           '戦略データ

        Try
            '戦略資金額の取得
            dtSenryaku = basZaiKyouka03.funcSelectZaimuKyoukaSenryakuKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban, vstrRenkeiEditKbnCd)

            If dtSenryaku Is Nothing Then
                Return False
            End If
            If dtSenryaku.Rows.Count = 0 Then
                Return False
            End If

            With dtSenryaku.Item(0)

                ' The combo index is set before numSiki4_01 on purpose. Any combo change rewrites
                ' numSiki4_01 from the item tag, and the stored amount written below then replaces
                ' it.
                Me.cboNen.SelectedIndex = .Nen

                ' Each input assignment fires its ValueChanged handler and recomputes a total. The
                ' stored totals assigned afterwards overwrite those recomputed values, so the
                ' screen shows what was saved.
                Me.numSiki1_01.Value = Common.ChgTaniKingaku(.ZeibikiMaeRieki, fpParams.strKinGakuTaniCd)
                Me.numSiki1_02.Value = Common.ChgTaniKingaku(.GenkaSyokyaku, fpParams.strKinGakuTaniCd)
                Me.numSiki1_03.Value = Common.ChgTaniKingaku(.GinkoHensai, fpParams.strKinGakuTaniCd)
                Me.numSiki1_Total.Value = Common.ChgTaniKingaku(.Total1, fpParams.strKinGakuTaniCd)

                Me.numSiki2_01.Value = Common.ChgTaniKingaku(.ZeibikiGoRieki, fpParams.strKinGakuTaniCd)
                Me.numSiki2_Total.Value = Common.ChgTaniKingaku(.Total2, fpParams.strKinGakuTaniCd)

                Me.numSiki3_01.Value = Common.ChgTaniKingaku(.EigyoCashFlow, fpParams.strKinGakuTaniCd)
                Me.numSiki3_02.Value = Common.ChgTaniKingaku(.TosiCashFlow, fpParams.strKinGakuTaniCd)
                Me.numSiki3_Total.Value = Common.ChgTaniKingaku(.Total3, fpParams.strKinGakuTaniCd)

                Me.numSiki4_01.Value = Common.ChgTaniKingaku(.GenkinYokinZoka, fpParams.strKinGakuTaniCd)
                Me.numSiki4_Total.Value = Common.ChgTaniKingaku(.Total4, fpParams.strKinGakuTaniCd)

            End With

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    '''前期、前々期比増減額を戦略資金にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetZougengaku()
        ' Fills the tags of cboNen items 0 to 4 with candidate cash increases in display units.
        ' Item 0 is the current amount minus the previous period. Items 1 to 4 are the current
        ' amount minus the MathFloor average of the last 2 to 5 periods. For example, current 500
        ' with prior periods 300 and 200 gives 200 for item 0 and 500 - 250 = 250 for item 1.
        Dim dtRenkeiKingaku As dstZaikyouka03.TDRENKEIKINGAKUDataTable
        Dim decZRenkeiKinBf1 As Decimal
        Dim decZRenkeiKinBf2 As Decimal
        Dim decZRenkeiKinBf3 As Decimal
        Dim decZRenkeiKinBf4 As Decimal
        Dim decZRenkeiKinBf5 As Decimal
        Dim decZRenkeiKin As Decimal

        dtRenkeiKingaku = basZaiKyouka03.funcSelectZaimuKyoukaForRenkeiKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2", "1")

        If dtRenkeiKingaku Is Nothing Then
            ' Closing here leaves the caller to check mblnIsLoadError, and the Shown handler does
            ' so right after the call.
            mblnIsLoadError = True
            Me.Close()
            Return
        End If
        ' An empty result throws, and the exception propagates to the caller's handler.
        If dtRenkeiKingaku.Rows.Count = 0 Then

            '該当データなし
            Throw New Exception("連携データが存在しません。")

        End If

        ' All candidates are computed in display units, which is why the recalculation path
        ' converts item 0 back to yen.
        decZRenkeiKin = Common.ChgTaniKingaku(dtRenkeiKingaku(0).RenKeiKinYosan, fpParams.strKinGakuTaniCd)
        decZRenkeiKinBf1 = Common.ChgTaniKingaku(dtRenkeiKingaku(0).RenKeiKinBf1, fpParams.strKinGakuTaniCd)
        decZRenkeiKinBf2 = Common.ChgTaniKingaku(dtRenkeiKingaku(0).RenKeiKinBf2, fpParams.strKinGakuTaniCd)
        decZRenkeiKinBf3 = Common.ChgTaniKingaku(dtRenkeiKingaku(0).RenKeiKinBf3, fpParams.strKinGakuTaniCd)
        decZRenkeiKinBf4 = Common.ChgTaniKingaku(dtRenkeiKingaku(0).RenKeiKinBf4, fpParams.strKinGakuTaniCd)
        decZRenkeiKinBf5 = Common.ChgTaniKingaku(dtRenkeiKingaku(0).RenKeiKinBf5, fpParams.strKinGakuTaniCd)

        cboNen.Items(0).Tag = (decZRenkeiKin - decZRenkeiKinBf1)

        cboNen.Items(1).Tag = decZRenkeiKin - Common.MathFloor(((decZRenkeiKinBf1 + decZRenkeiKinBf2) / 2), 0)
        cboNen.Items(2).Tag = decZRenkeiKin - Common.MathFloor(((decZRenkeiKinBf1 + decZRenkeiKinBf2 + decZRenkeiKinBf3) / 3), 0)
        cboNen.Items(3).Tag = decZRenkeiKin - Common.MathFloor(((decZRenkeiKinBf1 + decZRenkeiKinBf2 + decZRenkeiKinBf3 + decZRenkeiKinBf4) / 4), 0)
        cboNen.Items(4).Tag = decZRenkeiKin - Common.MathFloor(((decZRenkeiKinBf1 + decZRenkeiKinBf2 + decZRenkeiKinBf3 + decZRenkeiKinBf4 + decZRenkeiKinBf5) / 5), 0)

    End Sub

#End Region

#Region " 各種値更新・保存 "
    ''' <summary>
    ''' Saves the controls as a single edit-code "2" row and returns False when the update reports
    ''' failure.
    ''' </summary>
    Private Function SaveData() As Boolean

        Dim dtSenryaku As New dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable

        '戦略資金額データの作成
        Call SetZaikyoukaSenryakuData(dtSenryaku, "2")

        '戦略資金額データを更新
        If basZaiKyouka03.funcUpdateZaimuKyoukaSenryakuKingaku(dtSenryaku, 2, mcstrFunctionID, False) = False Then
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' 戦略資金額データを設定
    ''' </summary>
    ''' <param name="vdtSenryaku"></param>
    ''' <param name="vstrRenkeiEditKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetZaikyoukaSenryakuData(ByRef vdtSenryaku As dstZaikyouka03.TDZAIKYOUKASENRYAKUDataTable, ByVal vstrRenkeiEditKbn As String)

        Dim drSenryaku As dstZaikyouka03.TDZAIKYOUKASENRYAKURow

        '戦略データ
        drSenryaku = vdtSenryaku.NewTDZAIKYOUKASENRYAKURow()

        With drSenryaku
            .LicenseNo = fpParams.strLicenseNo
            .BunsekiRenban = fpParams.decBunsekiRenban
            ' Amounts are converted from display units back to yen, the reverse of the
            ' ChgTaniKingaku conversion used when loading.
            .RenkeiEditKbnCd = vstrRenkeiEditKbn

            .ZeibikiMaeRieki = Common.ChgYenTaniKingaku(Me.numSiki1_01.Value, fpParams.strKinGakuTaniCd)
            .GenkaSyokyaku = Common.ChgYenTaniKingaku(Me.numSiki1_02.Value, fpParams.strKinGakuTaniCd)
            .GinkoHensai = Common.ChgYenTaniKingaku(Me.numSiki1_03.Value, fpParams.strKinGakuTaniCd)
            .Total1 = Common.ChgYenTaniKingaku(Me.numSiki1_Total.Value, fpParams.strKinGakuTaniCd)

            .ZeibikiGoRieki = Common.ChgYenTaniKingaku(Me.numSiki2_01.Value, fpParams.strKinGakuTaniCd)
            .Total2 = Common.ChgYenTaniKingaku(Me.numSiki2_Total.Value, fpParams.strKinGakuTaniCd)

            .EigyoCashFlow = Common.ChgYenTaniKingaku(Me.numSiki3_01.Value, fpParams.strKinGakuTaniCd)
            .TosiCashFlow = Common.ChgYenTaniKingaku(Me.numSiki3_02.Value, fpParams.strKinGakuTaniCd)

            .Total3 = Common.ChgYenTaniKingaku(Me.numSiki3_Total.Value, fpParams.strKinGakuTaniCd)

            .GenkinYokinZoka = Common.ChgYenTaniKingaku(Me.numSiki4_01.Value, fpParams.strKinGakuTaniCd)

            .Total4 = Common.ChgYenTaniKingaku(Me.numSiki4_Total.Value, fpParams.strKinGakuTaniCd)

            ' The selected combo index is stored as text and read back into SelectedIndex on load.
            .Nen = Me.cboNen.SelectedIndex.ToString

            Dim tmp As Decimal

            ' Reading the tag of the selected item throws if nothing is selected.
            tmp = Me.cboNen.SelectedItem.Tag

            ' The note keeps the combo item's text only while the amount still equals that item's
            ' candidate. A hand-edited amount clears it.
            If Me.numSiki4_01.Value = tmp Then
                .GenkinYokinZokaBiko = Me.cboNen.SelectedItem.Text
            Else
                .GenkinYokinZokaBiko = ""
            End If

        End With

        ' The table holds exactly one row when it is handed to the update.
        vdtSenryaku.Rows.Add(drSenryaku)

    End Sub

#End Region

#Region " 各種イベント処理 "
    ''' <summary>
    ''' 保存ボタン押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        ' The change flag is cleared only after a successful save, so a failed save still prompts
        ' on close.
        Try
            '保存処理
            If SaveData() = False Then
                Return
            End If

            '保存完了メッセージ
            MessageBox.Show("保存しました。" & vbCrLf & "右上のシミュレーションTopより戻って下さい。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            fpParams.blnChangedValue = False

            '先頭の項目へフォーカス
            numSiki1_01.Focus()

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
    ''' <summary>
    ''' 初期値に戻すボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBackToInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToInit.Click
        Try
            '戦略資金額の取得
            If SetZaimuKyoukaSenryakuKingaku("1") = False Then
                mblnIsLoadError = True
                Me.Close()
                Return
            End If

            ' Recolours after the reload, so fields equal to the initial values turn white again.
            Set_ChengedColor_Panel()

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub numSiki1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSiki1_01.ValueChanged, numSiki1_02.ValueChanged, numSiki1_03.ValueChanged
        Try
            ' Total1 = first + second − third input. For example, 500 + 100 − 200 gives 400, which
            ' is then passed through MathFloor and clamped by AdjustToMaxMin to the mintKeta
            ' digits.
            numSiki1_Total.Value = Common.AdjustToMaxMin((Common.MathFloor(numSiki1_01.Value + numSiki1_02.Value - numSiki1_03.Value, 0)), mintKeta, 0)
            If mblnInitialize Or mblnFormClose Then Return
            fpParams.blnChangedValue = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Total2 simply mirrors the after-tax amount after the same rounding and clamping.
    ''' </summary>
    Private Sub numSiki2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSiki2_01.ValueChanged
        Try
            'Total2＝税引後
            numSiki2_Total.Value = Common.AdjustToMaxMin((Common.MathFloor(numSiki2_01.Value, 0)), mintKeta, 0)

            If mblnInitialize Or mblnFormClose Then Return
            fpParams.blnChangedValue = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Total3 is the sum of the two cash flow inputs.
    ''' </summary>
    Private Sub numSiki3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSiki3_01.ValueChanged, numSiki3_02.ValueChanged
        Try
            numSiki3_Total.Value = Common.AdjustToMaxMin(Common.MathFloor((numSiki3_01.Value + numSiki3_02.Value), 0), mintKeta, 0)
            If mblnInitialize Or mblnFormClose Then Return
            fpParams.blnChangedValue = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Total4 mirrors the cash-increase amount.
    ''' </summary>
    Private Sub numSiki4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSiki4_01.ValueChanged
        Try
            numSiki4_Total.Value = Common.AdjustToMaxMin(Common.MathFloor(numSiki4_01.Value, 0), mintKeta, 0)
            If mblnInitialize Or mblnFormClose Then Return
            fpParams.blnChangedValue = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected candidate from the item tag into the cash-increase field. This handler
    ''' marks a change even during initialisation, which is why the Shown handler clears the flag
    ''' afterwards. If reading the selected item fails, the amount is set to 0.
    ''' </summary>
    Private Sub cboNen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNen.SelectedIndexChanged
        Try
            Dim cbo As GrapeCity.Win.Editors.GcComboBox
            Dim decZougaku As Decimal
            cbo = CType(sender, GrapeCity.Win.Editors.GcComboBox)
            decZougaku = CDec(cbo.SelectedItem.Tag)
            numSiki4_01.Value = decZougaku
            fpParams.blnChangedValue = True
        Catch ex As Exception
            numSiki4_01.Value = 0
        End Try
    End Sub

#End Region

    Public Enum GridRowZmBS As Integer
        '貸借対照表
        RyudoYokin = 0    '現金及び預金
    End Enum
    ''' <summary>
    ''' Row positions in the linked-amount table that are used when HoujinPlSelKbnCd is "6".
    ''' </summary>
    Public Enum GridRowZmPLIryo2 As Integer
        ZeibikiMaeRieki = 21
        ZeibikiGoRieki = 23 'Ver2.1.0.0 ③
    End Enum
    ''' <summary>
    ''' Row positions in the linked-amount table that are used for every other class.
    ''' </summary>
    Public Enum GridRowZmPLHjn As Integer
        ZeibikiMaeRieki = 22
        ZeibikiGoRieki = 24 'Ver2.1.0.0 ③
    End Enum

End Class
