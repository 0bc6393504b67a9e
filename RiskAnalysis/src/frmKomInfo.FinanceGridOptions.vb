' Event handlers for the customer-information form: deleting rows from the officer grid grdYakuin,
' editing the balance-sheet grid grdBS and the profit-and-loss grid grdPL, switching between birth
' date and age, switching the forecast type, switching the kichu option on or off, and tracking
' text changes. The handlers share form state. mblnIsLoading suppresses reactions while values are
' being loaded. fpParams.blnChangedValue records unsaved changes. mblnIsYosokuChanged records
' forecast-grid edits, and the forecast-type handler reads it before discarding input. Editing
' permissions for grdBS and grdPL are set by optKichuSuruSinai_CheckedChanged together with
' ChgGridColsEdit, and the double-click handler opens editors on the same column sets those two
' methods enable. Each edit made through AfterEdit or the Delete key is followed by
' CalcZaimuSumKmk to recompute the total rows.
Option Strict On
Option Explicit On

Imports GrapeCity.Win.Editors

Partial Public Class frmKomInfo
    Inherits frmBaseForm

#Region "変数"

#End Region

#Region "前画面ボタン"

    '--------------------------------------------------------------------------------
    '   機能：役員情報表から行を削除するボタンを押した時の処理
    '   引数：(Sender)オブジェクト
    '         (E)イベント時の引き数
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub btnRowDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowDel.Click
        Try
            Dim strMsgKuzure As String = String.Empty               '保留データ時のメッセージ組立て用
            Dim intCLp As Integer                                   '列のループカウンター
            Dim intRLP As Integer                                   'ループカウンター

            ' The code below acts only when the cursor is on row 2 or lower. On row 0 or row 1 it
            ' falls straight through to the focus reset.
            strMsgKuzure = String.Empty
            'フォーカスが明細にあるか
            If grdYakuin.Row > 1 Then
                '選択行に保留データがあるか（保留データ有の場合は９列目が""ではない）
                If GetGridValStr(grdYakuin, grdYakuin.Row, 8).Equals(String.Empty) = True Then
                    'ないとき
                    strMsgKuzure = grdYakuin.Row.ToString & "行目の役員情報を削除します。よろしいですか。"
                Else
                    'あるとき
                    strMsgKuzure = grdYakuin.Row.ToString & "行目の役員情報を削除します。" & vbNewLine & _
                                   "付随する役員退職金対策等のデータも削除します。" & vbNewLine & "よろしいですか。"

                End If

                ' Only OK changes the grid; Cancel or closing the dialog leaves every row as it
                ' was. For example, with row 3 selected and column 8 empty, the message starts
                ' with "3行目の".
                If MessageBox.Show(strMsgKuzure, "リスク分析シミュレーション", _
                                   MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1 _
                                   ) = Windows.Forms.DialogResult.OK Then

                    '残り一行の場合、データをクリア
                    If grdYakuin.Rows.Count = 2 Then
                        ' When only the header and one data row remain (Rows.Count = 2), the row
                        ' is kept and blanked from column 1 onward, so the grid keeps at least one
                        ' data row and its column 0 heading is untouched.
                        For intCLp = 1 To grdYakuin.Cols.Count - 1
                            grdYakuin.SetData(1, intCLp, DBNull.Value, False)
                        Next intCLp
                    Else
                        ' 行を削除
                        grdYakuin.Rows.Remove(grdYakuin.Row)
                        ' 見出しの表示
                        For intRLP = 1 To grdYakuin.Rows.Count - 1
                            ' Removing a row shifts the rows below it up, so each column 0 heading
                            ' is rewritten from mstrGridYkTitle by row index. For example,
                            ' deleting row 2 of four data rows leaves rows 1 to 3, which are
                            ' relabelled from entries 1 to 3.
                            grdYakuin.SetData(intRLP, 0, mstrGridYkTitle(intRLP), False)
                        Next intRLP
                    End If

                    'データが変更された事を記憶
                    fpParams.blnChangedValue = True
                End If
            End If
            'フォーカスを戻す
            grdYakuin.Focus()

        Catch ex As Exception
            ' Any exception is shown and swallowed. In that case the focus call inside the Try is
            ' skipped.
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

#End Region

#Region "Gridイベント"
    '--------------------------------------------------------------------------------
    '   機能：グリッドの選択セルの値が変わった時に発生する
    '   引数：源のオブジェクト
    '         RowColEventArgsクラス
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub grdBSPL_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
           Handles grdBS.AfterEdit, grdPL.AfterEdit

        Try
            ' Values written to the grids while loading must not mark the form as changed or
            ' trigger a recalculation.
            If mblnIsLoading Then
                Exit Sub
            End If

            'データが変更された事を記憶
            fpParams.blnChangedValue = True
            ' The forecast-type handler reads this flag to decide whether to ask before resetting
            ' the forecast input.
            mblnIsYosokuChanged = True
            ' Sender is cast so one handler serves both grids. Only the edited cell is restyled.
            Common.SetGridColorStyle(CType(sender, C1.Win.C1FlexGrid.C1FlexGrid), e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)

            ' Totals are recomputed after every committed edit so the LOGIC rows reflect the new
            ' value.
            Call CalcZaimuSumKmk()
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    '--------------------------------------------------------------------------------
    '   機能：マウスダブルクリックで入力時に呼ばれる
    '   引数：(sender)イベントの発出元オブジェクト
    '         (e)イベント時の引数オブジェクト
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub grdBSPL_BeforeDoubleClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) _
        Handles grdBS.BeforeDoubleClick, grdPL.BeforeDoubleClick

        Try
            ' The editable columns depend on two options. With kichu-suru and manual input,
            ' columns 2 to 5 and 7 are editable; with kichu-suru alone, only column 7. With
            ' kichu-sinai and manual input, columns 1 to 5 are editable; with kichu-sinai alone,
            ' none, so the default double-click runs.
            With CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                If optKichuSuru.Checked Then
                    ' 記注する場合
                    If chkManualInput.Checked Then
                        ' 手入力する場合 - フォーカス移動後にダブルクリックした時
                        If .Row > 0 And (.Col = 5 Or .Col = 4 Or .Col = 3 Or .Col = 2 Or .Col = 7) Then
                            ' Rows locked by optKichuSuruSinai_CheckedChanged have AllowEditing
                            ' False. Returning here leaves e.Cancel unset, so the grid handles the
                            ' click itself.
                            If .Rows(.Row).AllowEditing = False Then Exit Sub
                            ' Cancelling the default action and calling StartEditing opens the
                            ' editor directly, so the next line can select its whole content.
                            e.Cancel = True                     ' 編集を開始する前にFalseに設定
                            .StartEditing()

                            ' The active editor is cast to GcNumber so its text can be selected in
                            ' full. If the editor is of another type, the cast throws and the
                            ' exception ends in the Catch block.
                            Dim grcNum As GcNumber = CType(.Editor, GcNumber)
                            grcNum.SelectAll()                  ' エディット全選択
                        End If
                    Else
                        ' 手入力しない場合 - フォーカス移動後にダブルクリックした時
                        If .Row > 0 And .Col = 7 Then
                            ' Without manual input, only column 7 opens, which is the column
                            ' ChgGridColsEdit makes editable when kichu-suru is on.
                            If .Rows(.Row).AllowEditing = False Then Exit Sub
                            e.Cancel = True                     ' 編集を開始する前にFalseに設定
                            .StartEditing()

                            Dim grcNum As GcNumber = CType(.Editor, GcNumber)
                            grcNum.SelectAll()                  ' エディット全選択
                        End If
                    End If
                Else
                    ' 記注しない場合 - フォーカス移動後にダブルクリックした時
                    If chkManualInput.Checked Then
                        ' 手入力する場合
                        If .Row > 0 And (.Col = 5 Or .Col = 4 Or .Col = 3 Or .Col = 2 Or .Col = 1) Then
                            ' Here column 1 replaces column 7, matching the column set that
                            ' ChgGridColsEdit enables in its kichu-sinai branch.
                            If .Rows(.Row).AllowEditing = False Then Exit Sub
                            e.Cancel = True                     ' 編集を開始する前にFalseに設定
                            .StartEditing()

                            Dim grcNum As GcNumber = CType(.Editor, GcNumber)
                            grcNum.SelectAll()                  ' エディット全選択
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '--------------------------------------------------------------------------------
    '   機能：編集状態で"Delete/BackSpace"キーが押される時に発生する
    '   引数：(sender)イベントの発出元オブジェクト
    '         (e)イベント時の引数オブジェクト
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub grdBSPL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles grdBS.KeyDown, grdPL.KeyDown

        Try
            ' Delete writes 0 rather than DBNull, so cleared cells take part in the totals as
            ' zeros.
            If e.KeyCode = Windows.Forms.Keys.Delete Then
                ' Deleteキーが押されたら、選択セル範囲のデータクリア
                With CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                    If .Rows(.Row).AllowEditing = False Then Exit Sub
                    Dim crgSelectedRange As C1.Win.C1FlexGrid.CellRange

                    ' The selection corners r1/c1 to r2/c2 define the block. For example,
                    ' selecting rows 3 to 4 across columns 2 to 5 sets those eight cells to 0 in
                    ' one call.
                    crgSelectedRange = .GetCellRange(.Selection.r1, .Selection.c1, .Selection.r2, .Selection.c2)
                    .SetData(crgSelectedRange, 0, False)

                    ' This repeats the steps AfterEdit takes, because this path changes values
                    ' without going through the cell editor.
                    Call CalcZaimuSumKmk()
                    fpParams.blnChangedValue = True
                    mblnIsYosokuChanged = True
                End With

            ElseIf e.KeyCode = Windows.Forms.Keys.Back Then
                ' BackSpaceキーが押されたら エディットに押された文字が入る
                With CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                    If .Rows(.Row).AllowEditing = False Then Exit Sub
                    .StartEditing()
                End With

            End If
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '--------------------------------------------------------------------------------
    '   機能：キーが押下する時に発生する
    '   引数：(Sender)オブジェクト
    '         KeyPressEventArgsクラス
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub grdBSPL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles grdBS.KeyPress, grdPL.KeyPress

        Try
            ' Enter moves the cursor down one row, and Handled stops the grid from also processing
            ' the key. On the last row (Rows.Count - 1) the cursor stays put; for example, with
            ' rows 0 to 25, Enter on row 25 does nothing.
            If e.KeyChar = ChrW(Keys.Return) Then
                With CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                    e.Handled = True
                    If .Row < .Rows.Count - 1 Then .Row += 1
                End With
            End If
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '--------------------------------------------------------------------------------
    '   機能：編集開始時に発生する
    '   引数：(sender)イベントの発出元オブジェクト
    '         (e)イベント時の引数オブジェクト(Row/Col)
    '   戻値：無し
    '--------------------------------------------------------------------------------
    Private Sub grdBSPL_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
        Handles grdBS.StartEdit, grdPL.StartEdit

        Try
            With CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                ' When editing starts, the cell's current value is copied into numZaimuKg. For an
                ' empty cell, numZaimuKg keeps its previous value. A value that CDec cannot
                ' convert throws, and the exception is shown by the Catch block.
                If GetGridValStr(CType(sender, C1.Win.C1FlexGrid.C1FlexGrid), e.Row, e.Col).Equals(String.Empty) = False Then
                    numZaimuKg.Value = CDec(.Item(e.Row, e.Col))
                End If
            End With

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "実行条件"
    '--------------------------------------------------------------------------------
    '   機能：生年月日、年齢切替　変更時の処理
    '
    '   引数：(sender)オブジェクト
    '         (e)イベント時の引き数
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub optBirth_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles optNenrei.CheckedChanged, optBirth.CheckedChanged

        ' A Date? holding Nothing is used to clear the birth-date control.
        Dim datDateNull As Date?
        datDateNull = Nothing

        Try
            ' Both radio buttons raise this handler, and each run reads their current states, so
            ' exactly one of the two inputs ends up enabled. Switching to age clears the birth
            ' date, but switching back to birth date leaves the age value as it is.
            If optBirth.Checked Then
                datDHBirthYmd.Enabled = True
                numDHNenrei.Enabled = False
            ElseIf optNenrei.Checked Then
                datDHBirthYmd.Enabled = False
                datDHBirthYmd.Value = datDateNull
                numDHNenrei.Enabled = True
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

#End Region

#Region "予測"
    '--------------------------------------------------------------------------------
    '   機能：予測_予算、平均変更時の処理
    '
    '   引数：(sender)オブジェクト
    '         (e)イベント時の引き数
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub optYosokuYosanHirei_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
         Handles optYosokuYosan.CheckedChanged, optYosokuHirei.CheckedChanged

        Dim blnYosokuTypeChange As Boolean = False

        Try
            If mblnIsLoading Then
                Exit Sub
            End If
            ' mblnIsYosokuYosanChecked holds the last accepted state. An equal state means nothing
            ' has changed yet: either the second event of the radio pair, or the events raised
            ' when the Cancel path restores the buttons.
            If mblnIsYosokuYosanChecked = optYosokuYosan.Checked Then
                Exit Sub
            End If

            ' The previous state is passed in. The Boolean result, combined with
            ' mblnIsYosokuChanged, decides whether a confirmation is needed.
            blnYosokuTypeChange = Check_ZaimuYosokuChange(mblnIsYosokuYosanChecked)
            If mblnIsYosokuChanged = True Or blnYosokuTypeChange = True Then
                ' On Cancel, both buttons are set back to the stored state. The CheckedChanged
                ' events this raises stop at the equality check above.
                If MessageBox.Show("入力内容が失われます。よろしいですか。", "リスク分析シミュレーション", _
                                    MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1 _
                                    ) = Windows.Forms.DialogResult.Cancel Then
                    optYosokuYosan.Checked = mblnIsYosokuYosanChecked
                    optYosokuHirei.Checked = Not mblnIsYosokuYosanChecked

                    Exit Sub
                End If
            End If

            ' The reset runs first and the new state is stored only afterwards. If the reset
            ' throws, the stored state stays at its old value.
            Call BackToYosokuInit()

            mblnIsYosokuYosanChecked = optYosokuYosan.Checked

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "既注する"
    '--------------------------------------------------------------------------------
    '   機能：既注項目、する/しない　変更時の処理
    '
    '   引数：(sender)オブジェクト
    '         (e)イベント時の引き数
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub optKichuSuruSinai_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles optKichuSuru.CheckedChanged, optKichuSinai.CheckedChanged
        Dim intRow As Integer

        Dim intP As Integer                             ' ループカウンター

        Dim enmClmnZm As GridClmnZm

        Try
            If mblnIsLoading Then
                Exit Sub
            End If

            ' Each branch walks the data rows of both grids. It skips the LOGIC rows listed, sets
            ' row editing and the column 7 style, and calls ChgGridColsEdit for the column
            ' settings. Afterwards some cells are restyled as LockPointUp.
            If optKichuSuru.Checked Then
                '---------- 貸借対照表 ----------
                ' 編集モード設定
                For intRow = 1 To 25
                    ' These rows are computed items and are skipped.
                    If intRow = 7 Or intRow = GridRowZmBS.KoteiSisanKei Or intRow = 13 Or intRow = 18 Or intRow = 21 Or intRow = 23 Or intRow = 25 Then
                        ' LOGIC項目は何もしない処理を行う
                    Else
                        ' Row-level AllowEditing is the switch that the double-click and Delete
                        ' handlers check before editing.
                        CType(grdBS.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = True         ' 行の編集許可
                        Call Common.SetGridColorStyle(grdBS, intRow, 7, Common.penmSetGridStyle.Enabled)

                        ' 列はラインごとに設定が必要なため処理を行う
                        Call ChgGridColsEdit(grdBS, intRow, Common.penmSetGridStyle.Enabled)
                    End If
                Next

                '  WGのみWG欄を編集不可に設定
                For intP = 1 To 7
                    ' This runs after the loop, so it overrides styles set by ChgGridColsEdit. Row
                    ' 19 is editable but gets LockPointUp in columns 1 to 6, while its column 7
                    ' keeps the Enabled style. Rows 13 and 18 are LOGIC rows and are restyled
                    ' across columns 1 to 7.
                    Common.SetGridColorStyle(grdBS, 13, intP, Common.penmSetGridStyle.LockPointUp)
                    Common.SetGridColorStyle(grdBS, 18, intP, Common.penmSetGridStyle.LockPointUp)
                    If Not intP = 7 Then
                        Common.SetGridColorStyle(grdBS, 19, intP, Common.penmSetGridStyle.LockPointUp)
                    End If
                Next

                '---------- 損益計算書 ----------
                ' 編集モード設定
                If mdtBunH(0).HoujinPlSelKbnCd.Equals("6") = True Then
                    ' ----- 医療法人(全国_本部)用 -----
                    ' 編集モード設定
                    For intRow = 1 To 24
                        ' For code "6", grdPL has 24 data rows, and rows 5, 13, 14, 18, 19, 22 and
                        ' 24 are left untouched.
                        If intRow = 5 Or intRow = 13 Or intRow = 14 Or intRow = 18 Or intRow = 19 Or intRow = 22 Or intRow = 24 Then
                            ' LOGIC項目は何もしない処理を行う
                        Else
                            CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = True         ' 行の編集許可
                            Call Common.SetGridColorStyle(grdPL, intRow, 7, Common.penmSetGridStyle.Enabled)

                            ' 列はラインごとに設定が必要なため処理を行う
                            Call ChgGridColsEdit(grdPL, intRow, Common.penmSetGridStyle.Enabled)
                        End If
                    Next
                Else
                    ' Codes "3" to "5" walk 25 rows and codes "7" and "8" walk 23 rows, both
                    ' skipping rows 9, 10, 14, 15, 19, 20 and 23. Any other code leaves the rows
                    ' unchanged here and still reaches the steps below.
                    Select Case mdtBunH(0).HoujinPlSelKbnCd
                        Case "3", "4", "5"     '2014/04/30　補正(特例承継対応)
                            ' ----- 個人_ITA_C用 OR 医療法人(小規模_本部)用 OR 医療法人(限定額)用 -----
                            ' 編集モード設定
                            For intRow = 1 To 25
                                If intRow = 9 Or intRow = 10 Or intRow = 14 Or intRow = 15 Or intRow = 19 Or intRow = 20 Or intRow = 23 Then
                                    ' LOGIC項目は何もしない処理を行う
                                Else
                                    CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = True         ' 行の編集許可
                                    Call Common.SetGridColorStyle(grdPL, intRow, 7, Common.penmSetGridStyle.Enabled)

                                    ' 列はラインごとに設定が必要なため処理を行う
                                    Call ChgGridColsEdit(grdPL, intRow, Common.penmSetGridStyle.Enabled)
                                End If
                            Next

                        Case "7", "8"
                            ' ----- 個人_小 OR 個人_大 -----
                            For intRow = 1 To 23
                                If intRow = 9 Or intRow = 10 Or intRow = 14 Or intRow = 15 Or intRow = 19 Or intRow = 20 Or intRow = 23 Then
                                    ' LOGIC項目は何もしない処理を行う
                                Else
                                    CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = True         ' 行の編集許可
                                    Call Common.SetGridColorStyle(grdPL, intRow, 7, Common.penmSetGridStyle.Enabled)

                                    ' 列の編集許可
                                    Call ChgGridColsEdit(grdPL, intRow, Common.penmSetGridStyle.Enabled)
                                End If
                            Next

                    End Select

                    '個人の場合は株主勘定合計項目を再設定する
                    If mdtBunH(0).HoujinPlSelKbnCd.Equals("3") = True Or _
                       mdtBunH(0).HoujinPlSelKbnCd.Equals("4") = True Or _
                       mdtBunH(0).HoujinPlSelKbnCd.Equals("5") = True Then '2014/04/30　補正(特例承継対応)
                        ' The loop above enabled row 25 for codes "3" to "5", so this reverses it.
                        ' Row editing is turned off, column 7 is styled Lock, and the column
                        ' styles are set to Lock through ChgGridColsEdit.
                        CType(grdPL.Rows(25), C1.Win.C1FlexGrid.RowCol).AllowEditing = False
                        Call Common.SetGridColorStyle(grdPL, 25, 7, Common.penmSetGridStyle.Lock)
                        Call ChgGridColsEdit(grdPL, 25, Common.penmSetGridStyle.Lock)
                    End If

                    ' For every code other than "6", rows 10, 15 and 20 are restyled LockPointUp
                    ' from the GridClmnZm.Ki_5 column through column 7. This comes after the loops
                    ' so it overrides their styles.
                    For enmClmnZm = GridClmnZm.Ki_5 To CType(7, GridClmnZm)

                        ' 直前項目の編集不可を設定
                        Call Common.SetGridColorStyle(grdPL, 10, enmClmnZm, Common.penmSetGridStyle.LockPointUp)
                        Call Common.SetGridColorStyle(grdPL, 15, enmClmnZm, Common.penmSetGridStyle.LockPointUp)
                        Call Common.SetGridColorStyle(grdPL, 20, enmClmnZm, Common.penmSetGridStyle.LockPointUp)
                    Next
                End If
            End If

            ' This is checked independently rather than with ElseIf. Because the two options form
            ' a radio pair, at most one of the blocks applies.
            If optKichuSinai.Checked Then
                ' 編集モード設定 (貸借対照表)
                For intRow = 1 To 25
                    ' Every row first gets a locked column 7 and row editing off. The LOGIC rows
                    ' therefore stay locked, and the other rows are re-enabled just below.
                    Common.SetGridColorStyle(grdBS, intRow, 7, Common.penmSetGridStyle.Lock)
                    CType(grdBS.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = False

                    If intRow = 7 Or intRow = GridRowZmBS.KoteiSisanKei Or intRow = 13 Or intRow = 18 Or intRow = 21 Or intRow = 23 Or intRow = 25 Then
                        ' LOGIC項目は何もしない処理を行う
                    Else
                        CType(grdBS.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = True         ' 行の編集許可
                        ' 列はラインごとに設定が必要なため処理を行う
                        Call ChgGridColsEdit(grdBS, intRow, Common.penmSetGridStyle.Enabled)
                    End If

                Next

                '  WGのみWG欄を編集不可に設定
                For intP = 1 To 7
                    ' These are the same LockPointUp overrides as in the kichu-suru branch. Unlike
                    ' that branch, column 7 of the edited rows stays Lock-styled here.
                    Common.SetGridColorStyle(grdBS, 13, intP, Common.penmSetGridStyle.LockPointUp)
                    Common.SetGridColorStyle(grdBS, 18, intP, Common.penmSetGridStyle.LockPointUp)
                    If Not intP = 7 Then
                        Common.SetGridColorStyle(grdBS, 19, intP, Common.penmSetGridStyle.LockPointUp)
                    End If
                Next

                ' 編集モード設定 (損益計算書)
                If mdtBunH(0).HoujinPlSelKbnCd.Equals("6") = True Then
                    ' ----- 医療法人(全国_本部)用 -----
                    For intRow = 1 To 24
                        Common.SetGridColorStyle(grdPL, intRow, 7, Common.penmSetGridStyle.Lock)
                        CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = False

                        If intRow = 5 Or intRow = 13 Or intRow = 14 Or intRow = 18 Or intRow = 19 Or intRow = 22 Or intRow = 24 Then
                            ' LOGIC項目は何もしない処理を行う
                        Else
                            CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = True         ' 行の編集許可
                            ' 列はラインごとに設定が必要なため処理を行う
                            Call ChgGridColsEdit(grdPL, intRow, Common.penmSetGridStyle.Enabled)
                        End If
                    Next
                Else
                    Select Case mdtBunH(0).HoujinPlSelKbnCd
                        Case "3", "4", "5"     '2014/04/30　補正(特例承継対応)
                            ' ----- 個人_ITA_C用 OR 医療法人(小規模_本部)用 OR 医療法人(限定額)用 -----
                            For intRow = 1 To 25
                                ' As in the code "6" branch, the row is locked first and unlocked
                                ' only if it is not a LOGIC row.
                                Common.SetGridColorStyle(grdPL, intRow, 7, Common.penmSetGridStyle.Lock)
                                CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = False

                                If intRow = 9 Or intRow = 10 Or intRow = 14 Or intRow = 15 Or intRow = 19 Or intRow = 20 Or intRow = 23 Then
                                    ' LOGIC項目は何もしない処理を行う
                                Else
                                    CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = True         ' 行の編集許可

                                    ' 列はラインごとに設定が必要なため処理を行う
                                    Call ChgGridColsEdit(grdPL, intRow, Common.penmSetGridStyle.Enabled)
                                End If
                            Next

                        Case "7", "8"
                            ' ----- 個人_小 OR 個人_大 -----
                            For intRow = 1 To 23
                                Common.SetGridColorStyle(grdPL, intRow, 7, Common.penmSetGridStyle.Lock)
                                CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = False

                                If intRow = 9 Or intRow = 10 Or intRow = 14 Or intRow = 15 Or intRow = 19 Or intRow = 20 Or intRow = 23 Then
                                    ' LOGIC項目は何もしない処理を行う
                                Else
                                    '　行の編集許可
                                    CType(grdPL.Rows(intRow), C1.Win.C1FlexGrid.RowCol).AllowEditing = True
                                    Call ChgGridColsEdit(grdPL, intRow, Common.penmSetGridStyle.Enabled)
                                End If
                            Next
                    End Select

                    ' 個人の場合は株主勘定合計項目を再設定する
                    If mdtBunH(0).HoujinPlSelKbnCd.Equals("3") = True Or _
                       mdtBunH(0).HoujinPlSelKbnCd.Equals("4") = True Or _
                       mdtBunH(0).HoujinPlSelKbnCd.Equals("5") = True Then '2014/04/30　補正(特例承継対応)
                        CType(grdPL.Rows(25), C1.Win.C1FlexGrid.RowCol).AllowEditing = False
                        Call Common.SetGridColorStyle(grdPL, 25, 7, Common.penmSetGridStyle.Lock)
                        Call ChgGridColsEdit(grdPL, 25, Common.penmSetGridStyle.Lock)
                    End If

                    ' This is the same restyling of rows 10, 15 and 20 as in the kichu-suru
                    ' branch, and it also runs for any code other than "6".
                    For enmClmnZm = GridClmnZm.Ki_5 To CType(7, GridClmnZm)

                        ' 直前項目の編集不可を設定
                        Call Common.SetGridColorStyle(grdPL, 10, enmClmnZm, Common.penmSetGridStyle.LockPointUp)
                        Call Common.SetGridColorStyle(grdPL, 15, enmClmnZm, Common.penmSetGridStyle.LockPointUp)
                        Call Common.SetGridColorStyle(grdPL, 20, enmClmnZm, Common.penmSetGridStyle.LockPointUp)
                    Next
                End If
            End If

            ' The form is marked as changed whichever branch ran, even though only permissions and
            ' styles were touched.
            fpParams.blnChangedValue = True


        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    '--------------------------------------------------------------------------------
    '   機能：列に対しての編集可、編集不可、の設定処理
    '        （項目による、編集不可項目、は利用先で設定）
    '   引数：(rctlGrid)対象グリッド
    '         (vintRow)対象行
    '         (venmMode)設定モード
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub ChgGridColsEdit(ByRef rctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, _
                                ByVal vintRow As Integer, ByVal venmMode As Common.penmSetGridStyle)
        Dim intCol As Integer                           ' ループカウンター

        ' Column AllowEditing is set on whole grid columns, which every row shares, while styles
        ' are set per cell. Per-row locking therefore depends on the Rows(n).AllowEditing value
        ' the caller sets. For kichu-sinai, column 6 is styled Lock and column 7 is made
        ' non-editable for the whole grid.
        If optKichuSinai.Checked Then                   ' 既注しない場合
            ' WGのみWG欄を編集不可に設定
            Common.SetGridColorStyle(rctlGrid, vintRow, 6, Common.penmSetGridStyle.Lock)
            CType(rctlGrid.Cols(7), C1.Win.C1FlexGrid.RowCol).AllowEditing = False
            ' Columns 1 to 5 get venmMode and column editing only when manual input is on.
            ' Otherwise they are only styled Lock and their AllowEditing is left as it was. For
            ' example, a call with Enabled and manual input off shows columns 1 to 5 as Lock.
            For intCol = 1 To 5
                ' 手入力するかの条件を満たす場合、データを直接入力する金額項目の編集許可を設定
                If chkManualInput.Checked Then
                    CType(rctlGrid.Cols(intCol), C1.Win.C1FlexGrid.RowCol).AllowEditing = True
                    Common.SetGridColorStyle(rctlGrid, vintRow, intCol, venmMode)
                Else
                    Common.SetGridColorStyle(rctlGrid, vintRow, intCol, Common.penmSetGridStyle.Lock)
                End If
            Next
        ElseIf optKichuSuru.Checked Then                ' 既注する場合
            ' WG欄の編集許可
            Common.SetGridColorStyle(rctlGrid, vintRow, 1, Common.penmSetGridStyle.Lock)
            ' For kichu-suru, column 7 becomes editable and column 1 is styled Lock. Columns 2 to
            ' 5 follow the manual-input rule, and column 6 is not touched. If neither option is
            ' checked, the method changes nothing.
            CType(rctlGrid.Cols(7), C1.Win.C1FlexGrid.RowCol).AllowEditing = True

            For intCol = 2 To 5
                ' 手入力するかの条件を満たす場合、データを直接入力する金額項目の編集許可を設定
                If chkManualInput.Checked Then
                    CType(rctlGrid.Cols(intCol), C1.Win.C1FlexGrid.RowCol).AllowEditing = True
                    Common.SetGridColorStyle(rctlGrid, vintRow, intCol, venmMode)
                Else
                    Common.SetGridColorStyle(rctlGrid, vintRow, intCol, Common.penmSetGridStyle.Lock)
                End If
            Next
        End If
    End Sub

#End Region

#Region "変更イベント"
    '--------------------------------------------------------------------------------
    '   機能：文字が変更された時の処理(客先基本)
    '
    '   引数：(sender)オブジェクト
    '         (e)イベント時の引き数
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub TextCtl_TextChanged_Kmnsk(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtKomonsakiNml.TextChanged _
                                , txtPostCdNms.TextChanged _
                                , txtAddr1Memo.TextChanged _
                                , txtAddr2Memo.TextChanged _
                                , txtTelNoNmm.TextChanged _
                                , txtFaxNoNmm.TextChanged

        ' This handler only marks the form as changed. The mblnIsLoading check keeps values filled
        ' in during loading from counting as user changes.
        Try
            ' ロード中でなければ
            If mblnIsLoading = False Then
                ' データが変更された事を記憶
                fpParams.blnChangedValue = True
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    '--------------------------------------------------------------------------------
    '   機能：文字が変更された時の処理(代表者)
    '
    '   引数：(sender)オブジェクト
    '         (e)イベント時の引き数
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub TextCtl_TextChanged_Daihyo(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtDHDaihyosyaNml.TextChanged, _
                txtDHDaihyosyaKana.TextChanged, _
                datDHBirthYmd.TextChanged, _
                cboDHSeibetu.TextChanged, _
                cboDHSeibetu.SelectedIndexChanged, _
                numDHNenrei.TextChanged, _
                txtDHYakuSyokuNml.TextChanged

        ' Combo boxes are hooked through both TextChanged and SelectedIndexChanged, so typing and
        ' picking from the list both register. One change may set the flag twice, which has no
        ' further effect because the flag is only ever set to True.
        Try
            ' ロード中でなければ
            If mblnIsLoading = False Then
                ' データが変更された事を記憶
                fpParams.blnChangedValue = True
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    '--------------------------------------------------------------------------------
    '   機能：文字が変更された時(分析法人)
    '
    '   引数：(sender)オブジェクト
    '         (e)イベント時の引き数
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub TextCtl_TextChanged_Houjin(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles datSeturituYmd.TextChanged, _
                cboGyoushu.TextChanged, _
                cboGyoushu.SelectedIndexChanged, _
                cboKibo.TextChanged, _
                cboKibo.SelectedIndexChanged, _
                datKessanKaishi.TextChanged, _
                numKiSuu.TextChanged, _
                cboBsSelKbn.TextChanged, _
                cboBsSelKbn.SelectedIndexChanged, _
                cboPlSelKbn.SelectedIndexChanged, _
                cboPlSelKbn.TextChanged

        ' The same rule applies to the company fields, including the BS and PL selection combos.
        ' Changing them here only marks the form; the grid layouts are not rebuilt by this
        ' handler.
        Try
            ' ロード中でなければ
            If mblnIsLoading = False Then
                ' データが変更された事を記憶
                fpParams.blnChangedValue = True
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    '--------------------------------------------------------------------------------
    '   機能：文字が変更された時(実行条件)
    '
    '   引数：(sender)オブジェクト
    '         (e)イベント時の引き数
    '   戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub TextCtl_TextChanged_Joken(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles datCalcKijyunYmd.TextChanged _
                , numJikkouZeiRitu.TextChanged

        ' The calculation base date and the effective tax rate are tracked the same way as the
        ' other field groups.
        Try
            ' ロード中でなければ
            If mblnIsLoading = False Then
                ' データが変更された事を記憶
                fpParams.blnChangedValue = True
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub


#End Region

End Class
