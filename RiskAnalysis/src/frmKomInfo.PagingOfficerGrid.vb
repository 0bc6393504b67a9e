' Drives a form that walks the user through six panels (Joken, Kmnsk, Daihyo, Yakuin, Houjin and
' Zaimu) and gives grdYakuin its keyboard and clipboard behaviour. The Shown handler sets up the
' grid editors and loads the analysis header. It then loads each panel's data in a fixed order and
' closes the form as soon as one load fails. Last, it shows the panel that ScreenSel selects. The
' Previous and Next handlers first save the visible panel through PanelSave_ByVisible, then move
' one step along the same panel order and keep ScreenSel, the buttons, the title, the colours and
' the focus in step. The grdYakuin handlers support in-place editing, validated copy and paste per
' column, adding rows up to mcintYakuiMaxRow, and filling in the age from the birth date, while
' mblnIsLoading and fpParams.blnChangedValue decide when an edit counts as a user change.
Option Explicit On

Imports C1.Win.C1FlexGrid

Partial Public Class frmKomInfo
    Inherits RiskAnalysis.frmBaseForm

#Region "メンバー変数"

#End Region

#Region "フォーム全体に関わる処理"

    ''' <summary>
    ''' 表示直後
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmKomInfo_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Any exception below is shown, marks a load error and closes the form. The Finally block
        ' runs on every path, including each Exit Sub, so the load steps here are never left
        ' counted as user changes.
        Try

            ' A load error recorded before the form was shown closes it at once, before anything
            ' is loaded.
            If mblnIsLoadError Then
                '前画面に戻る
                Me.Close()
                Exit Sub
            End If

            ' Forces a repaint of the form before the data loads below.
            Me.Refresh()

            mstrDspOperation = Common.pstrDspOperation

            SetColors()

            'ボタンにイメージをセット
            SetButtonImage()

            '役員Grid設定
            grdYakuin.Cols(1).Editor = txtGridEditNm
            ' These editor assignments must match the casts in grdYakuin_BeforeDoubleClick and the
            ' values loaded in grdYakuin_StartEdit. Columns 1, 2 and 6 use text editors, column 4
            ' a date editor and column 5 a number editor, while column 3 keeps the grid's own
            ' editor.
            grdYakuin.Cols(2).Editor = txtGridEditKana
            grdYakuin.Cols(4).Editor = datGridEditBirthday
            grdYakuin.Cols(5).Editor = numGridEditNenrei
            grdYakuin.Cols(6).Editor = txtGridEditYakushoku

            '財務情報Grid設定
            grdPL.Cols(7).Editor = numZaimuKg
            grdBS.Cols(7).Editor = numZaimuKg
            ' The PL and BS grids share the single numZaimuKg editor for columns 1 through 6;
            ' column 7 was assigned just above.
            For intCnt As Integer = 1 To 6
                grdPL.Cols(intCnt).Editor = numZaimuKg
                grdBS.Cols(intCnt).Editor = numZaimuKg
            Next intCnt

            'クリア
            DispClear()

            '分析ヘッダー読み込み
            mdtBunH = basKomInfo.Select_tdBunsekiH _
                                    (fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            ' A Nothing result counts as a load failure and closes the form without a message. An
            ' empty table instead throws, so the Catch block shows the message before closing.
            If mdtBunH Is Nothing Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If
            If mdtBunH.Rows.Count = 0 Then
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            '一度目のデモモードチェック
            If mdtBunH(0).FenraNorKbnCd = "DEMO" And mdtBunH(0).SimulationStartKbnCd.Equals("1") Then
                '一度目のデモモード
                mblnIsFirstDemoMode = True
            End If

            '【条件情報】を表示・表示のための必要なデータを取得
            If Not PanelLoad_Joken() Then
                'エラーだったらフォームを閉じる
                mblnIsLoadError = True
                ' The panel loads run in the order Joken, Kmnsk, Daihyo, Yakuin, Houjin, and the
                ' first one that returns False stops all the later ones.
                Me.Close()
                Exit Sub
            End If

            '【顧問先情報】を表示・表示のための必要なデータを取得
            If Not PanelLoad_Kmnsk() Then
                'エラーだったらフォームを閉じる
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '【代表者】を表示・表示のための必要なデータを取得
            If Not PanelLoad_Daihyo() Then
                'エラーだったらフォームを閉じる
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '【役員】を表示・表示のための必要なデータを取得
            If Not PanelLoad_Yakuin() Then
                'エラーだったらフォームを閉じる
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '【法人】を表示・表示のための必要なデータを取得
            If Not PanelLoad_Houjin() Then
                'エラーだったらフォームを閉じる
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '一度目のデモモードでなければ、財務情報を表示
            'PanelLoad_Zaimuの中で自動入力を行っており、
            'この処理は一度目のデモモード時は行わないためスキップ
            If mblnIsFirstDemoMode = False Then
                '【財務情報】を表示・表示のための必要なデータを取得
                If Not PanelLoad_Zaimu() Then
                    'エラーだったらフォームを閉じる
                    mblnIsLoadError = True
                    Me.Close()
                    Exit Sub
                End If

                'デモ業種なら自動入力チェックON
                If mdtBunH(0).FenraNorKbnCd = "DEMO" Then
                    ' mblnIsLoading is lowered only for this one checkbox assignment and then
                    ' raised again; the Finally block clears it for good at the end. On the first
                    ' demo run, this step and PanelLoad_Zaimu are both skipped.
                    mblnIsLoading = False
                    chkManualInput.Checked = True
                    mblnIsLoading = True
                End If

            End If

            'クリックされたパネルのパネルを表示させる
            Select Case ScreenSel
                ' The codes "1" to "6" select Joken, Kmnsk, Daihyo, Yakuin, Houjin and Zaimu, the
                ' same codes that btnPrevious_Click and btnNext_Click write back. Any other value
                ' leaves every panel's visibility unchanged.
                Case "1"
                    pnlKmInfo_Joken.Visible = True
                Case "2"
                    pnlKmInfo_Kmnsk.Visible = True
                Case "3"
                    pnlKmInfo_Daihyo.Visible = True
                Case "4"
                    pnlKmInfo_Yakuin.Visible = True
                Case "5"
                    pnlKmInfo_Houjin.Visible = True
                Case "6"
                    pnlKmInfo_Zaimu.Visible = True
            End Select

            '財務情報パネル表示
            If mdtBunH(0).SimulationStartKbnCd.Equals("2") Then
                ' This flag is only ever set here, when SimulationStartKbnCd is "2", and this
                ' handler never clears it.
                mblnIsPnlZaimuShown = True
            End If

            'パネル内の色変え
            '条件情報、顧問先情報、代表者：色を変える可能性のある処理が無いため省略
            '財務は必要な時以外スキップ
            Set_ChengedColor_Panel()

            '作成モードによってボタン表示を切り替え
            If mdtBunH(0).SimulationStartKbnCd.Equals("2") Then
                '2度目以降の入力の場合の処理
                btnSave.Visible = True
                ' A header with SimulationStartKbnCd "2" gets the Save-only layout. The same
                ' layout is applied by btnNext_Click when it leaves the Zaimu panel.
                btnPrevious.Visible = False
                btnNext.Visible = False
            Else
                '初めての分析資料作成ならば
                btnSave.Visible = False
                ' Any other start code gets stepwise navigation, and Change_PrevNextBtnState then
                ' adjusts these two buttons for whichever panel is now visible.
                btnPrevious.Visible = True
                btnNext.Visible = True
                'モードごとのボタン表示切り替え
                Change_PrevNextBtnState()
            End If

            'オペレーション種類をHeaderに表示
            SetOperationTitle()

            'ツールチップセット処理
            setToolTip()

            'デフォルトフォーカスの設定
            SefDefFocus()

            ' Repaints once more after the panels, buttons and title have changed.
            Me.Refresh()

        Catch ex As Exception
            ' This also catches the exception thrown for an empty analysis header.
            Common.ShowExErrorMsg(ex)
            mblnIsLoadError = True
            Me.Close()
        Finally
            ' The Finally block always leaves the form not loading and with no pending change,
            ' whichever way the handler ended.
            mblnIsLoading = False
            fpParams.blnChangedValue = False
        End Try

    End Sub

#End Region

#Region "入力内容の保存が必要な時の判定"

    ''' <summary>
    ''' 前へボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click

        ' If PanelSave_ByVisible returns False, the current panel stays visible and no navigation
        ' or refresh happens.
        Try

            '現在表示しているパネルの保存ボタンクリック処理を呼ぶ
            '未入力対応
            If Not PanelSave_ByVisible() Then
                Exit Sub
            End If

            'パネル表示
            If pnlKmInfo_Kmnsk.Visible Then
                '【顧問先情報】の場合[前へ]ボタンクリックで【条件情報】を表示
                pnlKmInfo_Kmnsk.Visible = False
                ' The ElseIf chain acts on the first visible panel in the order Kmnsk, Daihyo,
                ' Yakuin, Houjin, Zaimu. For example, when Houjin is visible, Yakuin is shown and
                ' ScreenSel becomes "4". When Joken is visible no branch matches, so only the
                ' buttons, title, colours and focus are refreshed.
                pnlKmInfo_Joken.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "1"

            ElseIf pnlKmInfo_Daihyo.Visible Then
                '【代表者】の場合[前へ]ボタンクリックで【顧問先情報】を表示
                pnlKmInfo_Daihyo.Visible = False
                pnlKmInfo_Kmnsk.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "2"

            ElseIf pnlKmInfo_Yakuin.Visible Then
                '【役員】の場合[前へ]ボタンクリックで【代表者】を表示
                pnlKmInfo_Yakuin.Visible = False
                pnlKmInfo_Daihyo.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "3"

            ElseIf pnlKmInfo_Houjin.Visible Then
                '【法人】の場合[前へ]ボタンクリックで【役員】を表示
                pnlKmInfo_Houjin.Visible = False
                pnlKmInfo_Yakuin.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "4"

            ElseIf pnlKmInfo_Zaimu.Visible Then
                '【財務】の場合[前へ]ボタンクリックで【法人】を表示
                pnlKmInfo_Zaimu.Visible = False
                pnlKmInfo_Houjin.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "5"

            End If

            '前へボタン、次へボタンの表示切替
            Change_PrevNextBtnState()

            'オペレーション種類をHeaderに表示
            SetOperationTitle()

            '色変えリセット
            Set_ChengedColor_Panel()

            'デフォルトフォーカスの設定
            SefDefFocus()

        Catch ex As Exception
            ' Errors are only shown here; the form stays open and the panel state is whatever was
            ' reached before the error.
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 次へボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' As with Previous, a failed save keeps the user on the current panel.
        Try

            '現在表示しているパネルの保存ボタンクリック処理を呼ぶ
            '未入力対応
            If Not PanelSave_ByVisible() Then
                Exit Sub
            End If

            'パネル表示
            If pnlKmInfo_Joken.Visible Then
                '【条件情報】の場合[次へ]ボタンクリックで【顧問先情報】を表示
                pnlKmInfo_Joken.Visible = False
                ' The chain moves forward one panel and writes the matching ScreenSel code. For
                ' example, Joken goes to Kmnsk with the code "2".
                pnlKmInfo_Kmnsk.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "2"

            ElseIf pnlKmInfo_Kmnsk.Visible Then
                '【顧問先情報】の場合[次へ]ボタンクリックで【代表者】を表示
                pnlKmInfo_Kmnsk.Visible = False
                pnlKmInfo_Daihyo.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "3"

            ElseIf pnlKmInfo_Daihyo.Visible Then
                '【代表者】の場合[次へ]ボタンクリックで【役員】を表示
                pnlKmInfo_Daihyo.Visible = False
                pnlKmInfo_Yakuin.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "4"

            ElseIf pnlKmInfo_Yakuin.Visible Then
                '【役員】の場合[次へ]ボタンクリックで【法人】を表示
                pnlKmInfo_Yakuin.Visible = False
                pnlKmInfo_Houjin.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "5"

            ElseIf pnlKmInfo_Houjin.Visible Then
                '【法人】の場合[次へ]ボタンクリックで【財務】を表示
                pnlKmInfo_Houjin.Visible = False
                ' Houjin goes to Zaimu with the code "6", which is the last panel in the sequence.
                pnlKmInfo_Zaimu.Visible = True

                '表示パネル判定用の値をセット
                ScreenSel = "6"

            ElseIf pnlKmInfo_Zaimu.Visible Then
                '【財務】の場合[次へ]をクリックしたら財務は最後なので
                'シミュレーション開始
                MessageBox.Show("シミュレーションを開始します。" + vbCrLf + "メニューより選んでください。", _
                                "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

                'シミュレーション開始の場合は[保存]ボタンを有効、[メニュー]編集可能
                Dim frmMain As frmAnalysisMain = DirectCast(Me.ParentForm, frmAnalysisMain)
                ' DirectCast needs the parent form to be a frmAnalysisMain. Any other parent type
                ' throws here, after the message box has already been shown, and the error is
                ' reported by the Catch block below.
                frmMain.SetToolStripDropDown()

                '作成モードによってボタン表示を切り替え
                btnSave.Visible = True
                ' This switches to the same Save-only layout used when the header's
                ' SimulationStartKbnCd is "2".
                btnPrevious.Visible = False
                btnNext.Visible = False

                'デフォルトフォーカスを設定
                SefDefFocus()

                ' Returning early skips Change_PrevNextBtnState and the refresh steps below, so
                ' the Save-only layout set here is not overwritten and ScreenSel stays "6".
                Exit Sub
            End If

            '前へボタン、次へボタンの表示切替
            Change_PrevNextBtnState()

            'オペレーション種類をHeaderに表示
            SetOperationTitle()

            '色変えリセット
            Set_ChengedColor_Panel()

            'デフォルトフォーカスの設定
            SefDefFocus()

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

#End Region

#Region "役員情報タブ"

#Region "Gridイベント"

    ''' <summary>
    ''' Grid（役員）をダブルクリックされたときのイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdYakuin_BeforeDoubleClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles grdYakuin.BeforeDoubleClick

        ' Only cells in rows above 1 and columns above 0 respond; column 0 holds the row titles
        ' written from mstrGridYkTitle.
        Try

            '操作対象行がヘッダーではない場合
            If grdYakuin.Row > 1 And grdYakuin.Col > 0 Then

                'ダブルクリック時は編集モード開始
                e.Cancel = True
                ' Cancelling the grid's own double-click handling and opening the editor directly
                ' lets SelectAll highlight the existing value, so typing replaces it.
                grdYakuin.StartEditing()

                'TextBoxColumnの場合
                If grdYakuin.Col = 1 Or grdYakuin.Col = 2 Or grdYakuin.Col = 6 Then
                    ' Each cast matches the editor assigned to that column in the Shown handler.
                    ' Column 3 is not listed, so no text gets selected there.
                    With DirectCast(grdYakuin.Editor, GrapeCity.Win.Editors.GcTextBox)
                        .SelectAll()
                    End With

                    'DateColumnの場合
                ElseIf grdYakuin.Col = 4 Then

                    With DirectCast(grdYakuin.Editor, GrapeCity.Win.Editors.GcDate)
                        .SelectAll()
                    End With

                ElseIf grdYakuin.Col = 5 Then
                    With DirectCast(grdYakuin.Editor, GrapeCity.Win.Editors.GcNumber)
                        .SelectAll()
                    End With
                End If

            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Grid（役員）のキーダウンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdYakuin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdYakuin.KeyDown

        ' Handles three separate sets of keys: Delete, Backspace and Down; copy and cut; and
        ' paste.
        Try
            Dim CR As CellRange

            'DEL
            If e.KeyCode = Keys.Delete And Not e.Shift Then

                'セルを空欄にする
                If grdYakuin.Row > 1 Then
                    ' Delete without Shift clears the whole selected range. Shift+Delete is
                    ' handled as a cut further below.
                    CR = grdYakuin.GetCellRange _
                    (grdYakuin.Selection.r1, grdYakuin.Selection.c1, _
                     grdYakuin.Selection.r2, grdYakuin.Selection.c2)
                    ' The cells are cleared to DBNull rather than to an empty string.
                    grdYakuin.SetData(CR, DBNull.Value, False)

                    fpParams.blnChangedValue = True
                End If

                'BackSpace
            ElseIf e.KeyCode = Keys.Back Then
                '2行目以降の場合
                If grdYakuin.Row > 1 Then
                    '値入力を促すため、編集モードにする
                    grdYakuin.StartEditing()
                End If
                'DOWN
            ElseIf e.KeyCode = Keys.Down And Not ((e.Modifiers And Keys.Alt) = Keys.Alt) _
                AndAlso grdYakuin.Row = grdYakuin.Rows.Count - 1 _
                AndAlso grdYakuin.Rows.Count < mcintYakuiMaxRow Then
                'アルトが押されておらず、データの末尾を選択している場合、
                '役員が入力されているならば、一行追加する
                If CheckGrdYakuinIsInput(grdYakuin.Row) Then
                    ' A row is added only when the last row is selected, Alt is not held, the row
                    ' count is below mcintYakuiMaxRow and CheckGrdYakuinIsInput accepts the
                    ' current row. For example, with Rows.Count 5 and row 4 selected, the count
                    ' becomes 6, row 5 is selected and its column 0 gets mstrGridYkTitle(5).
                    grdYakuin.Rows.Count += 1
                    grdYakuin.Row += 1
                    grdYakuin.SetData _
                        (grdYakuin.Row, _
                         0, _
                         mstrGridYkTitle(grdYakuin.Row), _
                         False)
                End If
            End If

            'COPY
            If (e.Control And e.KeyCode = Keys.C) _
                Or (e.Control And e.KeyCode = Keys.Insert) _
                Or (e.Control And e.KeyCode = Keys.X) _
                Or (e.Shift And e.KeyCode = Keys.Delete) Then

                ' Marking the key as handled keeps the grid from running its own clipboard action
                ' alongside this one.
                e.Handled = True

                'ヘッダーでCut・Deleteは禁止
                If (e.Control And e.KeyCode = Keys.X) _
                    Or (e.Shift And e.KeyCode = Keys.Delete) Then
                    ' Cut and Shift+Delete are refused on row 1, but a plain copy from row 1 is
                    ' still allowed.
                    If grdYakuin.Row = 1 Then
                        Exit Sub
                    End If
                End If

                Dim strCopyText As String = ""

                ' Only the current cell is copied, even if a wider range is selected.
                strCopyText = GetGridValStr(grdYakuin, grdYakuin.Row, grdYakuin.Col)

                '性別の場合、コードではなく先頭文字をコピー
                If Not String.IsNullOrEmpty(strCopyText) Then
                    If grdYakuin.Col = 3 Then          '性別
                        ' Column 3 stores a DataMap key, so the mapped display text is copied
                        ' instead. The paste branch can turn that text back into a key.
                        strCopyText = grdYakuin.GetDataDisplay(grdYakuin.Row, grdYakuin.Col)
                    End If
                End If

                'クリップボードに値セット
                Clipboard.SetDataObject(strCopyText)

                ' A cut writes String.Empty, while the Delete branch above writes DBNull.
                If (e.Control And e.KeyCode = Keys.X) _
                    Or (e.Shift And e.KeyCode = Keys.Delete) Then
                    '空文字セット
                    grdYakuin.SetData(grdYakuin.Row, grdYakuin.Col, String.Empty, False)

                    fpParams.blnChangedValue = True
                End If

            End If

            'PASTE
            If (e.Control And e.KeyCode = Keys.V) _
                Or (e.Shift And e.KeyCode = Keys.Insert) Then

                ' Paste is marked handled before the row 1 check, so a paste on row 1 is swallowed
                ' rather than passed on to the grid.
                e.Handled = True

                'ヘッダーにペーストは禁止
                If grdYakuin.Row = 1 Then
                    Exit Sub
                End If

                'クリップボードデータ取得
                Dim iObj As IDataObject
                iObj = Clipboard.GetDataObject

                'クリップボードにコピーされているデータがテキストの場合
                If iObj.GetDataPresent(DataFormats.Text) Then

                    Dim strPasteText As String = CStr(iObj.GetData(DataFormats.Text))
                    ' Control characters are replaced first, so every column's check below sees
                    ' the cleaned text.
                    strPasteText = Common.ReplaceCtlChar(strPasteText)

                    Select Case grdYakuin.Col
                        Case 1  '氏名
                            'エディタColumnにセットして、IMEモードをチェック
                            txtGridEditNm.Text = strPasteText
                            ' The grid receives whatever the editor holds after the assignment, so
                            ' the editor's own filtering decides which pasted text survives.
                            strPasteText = txtGridEditNm.Text 'チェックOKなら値が設定される・NGならば空なので消される

                        Case 2  'カナ氏名
                            'エディタColumnにセットして、IMEモードをチェック
                            txtGridEditKana.Text = strPasteText
                            strPasteText = txtGridEditKana.Text 'チェックOKなら値が設定される・NGならば空なので消される

                        Case 3  '性別
                            '切り分け
                            Dim strKey As String
                            strKey = String.Empty
                            'Valueをキーとして検索
                            strKey = grdYakuin.Cols(3).DataMap(strPasteText)

                            If String.IsNullOrEmpty(strKey) Then
                                '先頭文字としてカラムマップに存在するか調べる
                                For Each key As Object In grdYakuin.Cols(3).DataMap.Keys
                                    If String.Equals(CStr(grdYakuin.Cols(3).DataMap(key)), strPasteText) Then
                                        strKey = CStr(key)
                                        Exit For
                                    End If
                                Next
                            End If
                            strPasteText = strKey

                        Case 4  '生年月日

                            Dim datDate As Date

                            'ペーストデータが日付型でなければ空
                            If Date.TryParse(strPasteText, datDate) Then
                                '日付書式に変形
                                strPasteText = datDate.ToString("yyyy年MM月dd日")
                            Else
                                strPasteText = String.Empty
                            End If

                        Case 5  '年齢
                            Dim decNenrei As Decimal = 0
                            Dim strNenrei As String

                            If Decimal.TryParse(strPasteText, decNenrei) Then
                                ' The bounds come from numGridEditNenrei, and "#0" rounds
                                ' fractions, so a pasted 42.6 is stored as "43". Text that is not
                                ' numeric or falls outside the bounds clears the cell.
                                If decNenrei >= numGridEditNenrei.MinValue _
                                    And decNenrei <= numGridEditNenrei.MaxValue Then
                                    '整数書式に変形
                                    strNenrei = decNenrei.ToString("#0")
                                Else
                                    '指定の範囲に収まる数値でなければ空
                                    strNenrei = String.Empty
                                End If
                            Else
                                strNenrei = String.Empty
                            End If

                            strPasteText = strNenrei

                        Case 6  '役職

                            'エディタColumnにセットして、IMEモードをチェック
                            txtGridEditYakushoku.Text = strPasteText
                            strPasteText = txtGridEditYakushoku.Text 'チェックOKなら値が設定される・NGならば空なので消される

                        Case Else
                            ' Columns outside 1 to 6 leave the cell untouched, and because the key
                            ' was already marked handled, the paste does nothing at all.
                            Exit Sub

                    End Select

                    'セット
                    grdYakuin.SetData(grdYakuin.Row, grdYakuin.Col, strPasteText, False)

                    ' The change flag is set even when the validated value ended up empty.
                    fpParams.blnChangedValue = True
                End If

            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' エンター押下の場合、Gridの次行に移動する（役員）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdYakuin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdYakuin.KeyPress

        Try

            ' Enter moves right through columns 1 to 6, then wraps to column 1 of the next row. On
            ' the last row it goes back to the row after Rows.Fixed when the grid is at
            ' mcintYakuiMaxRow or the row has no input; otherwise it appends a titled row. For
            ' example, pressing Enter in column 6 of an empty last row below the limit returns to
            ' row Rows.Fixed + 1.
            If e.KeyChar = ChrW(Keys.Return) Then

                e.Handled = True

                If grdYakuin.Col = 6 Then
                    grdYakuin.Col = 1

                    If grdYakuin.Row = grdYakuin.Rows.Count - 1 Then
                        '行末の場合
                        If grdYakuin.Rows.Count = mcintYakuiMaxRow Then
                            grdYakuin.Row = grdYakuin.Rows.Fixed + 1
                        ElseIf CheckGrdYakuinIsInput(grdYakuin.Row) Then
                            grdYakuin.Rows.Count += 1
                            grdYakuin.Row += 1
                            grdYakuin.SetData _
                                (grdYakuin.Row, _
                                 0, _
                                 mstrGridYkTitle(grdYakuin.Row), _
                                 False)
                        Else
                            grdYakuin.Row = grdYakuin.Rows.Fixed + 1
                        End If
                    Else
                        grdYakuin.Row += 1
                    End If

                Else
                    grdYakuin.Col += 1
                End If

            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Grid（役員）のエディットモード開始時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdYakuin_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdYakuin.BeforeEdit

        Try

            '入力可能な文字のImeModeを設定
            Select Case e.Col
                Case 1, 6
                    ' The IME mode is set per column before the editor opens: columns 1 and 6 use
                    ' hiragana, column 2 katakana, and every other column has the IME off.
                    grdYakuin.ImeMode = System.Windows.Forms.ImeMode.Hiragana
                Case 2
                    grdYakuin.ImeMode = System.Windows.Forms.ImeMode.Katakana
                Case 3, 5
                    grdYakuin.ImeMode = System.Windows.Forms.ImeMode.Off
                Case Else
                    grdYakuin.ImeMode = System.Windows.Forms.ImeMode.Off
            End Select

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 編集後イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdYakuin_AfterEdit(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdYakuin.AfterEdit

        Try

            ' During loading, edits are neither coloured nor flagged as changes.
            If Not mblnIsLoading Then

                If e.Col = 5 Then
                    '年齢のみ背景色を変える
                    Common.SetGridColorStyle(grdYakuin, e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)
                End If

                fpParams.blnChangedValue = True
            End If

            '省略判定 生年月日のAfterEditの前に、InsertでInspectCellされている
            If e.Col = 4 Then
                ' Column 4 is processed even while loading. An empty editor stores DBNull.
                ' Otherwise the cell gets the editor's DisplayText, and column 5 gets the age that
                ' Common.CalcNenrei computes from datCalcKijyunYmd and the birth date. That age is
                ' written with SetData, so it does not set the change flag itself.
                Dim nullDate As Date? = datGridEditBirthday.Value 'abstractされているがチェック可能
                If Not nullDate.HasValue Then
                    grdYakuin.SetData(e.Row, e.Col, DBNull.Value)
                Else
                    grdYakuin.SetData(e.Row, e.Col, datGridEditBirthday.DisplayText)

                    Dim NenreiDisp As Integer = 0 'Gridの年齢プロパティに表示する値
                    NenreiDisp = Common.CalcNenrei(datCalcKijyunYmd.Value, datGridEditBirthday.Value)

                    grdYakuin.SetData(e.Row, 5, NenreiDisp)
                End If
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Gridにマウスが乗った時（役員）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdYakuin_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdYakuin.MouseMove

        Try

            ' The tooltip logic is handed to Common together with the grid, the last-row and
            ' last-column fields and the mttip tooltip.
            Common.ShowGridTooltip_MouseMoveEvent(sender, e, grdYakuin, mintLastRow, mintLastCol, mttip)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

#End Region

#Region "エディットコントロール内Gridスタート時イベント処理（役員）"

    ''' <summary>
    ''' 【役員】セル編集開始時（メインGrid側の処理）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdYakuin_StartEdit(ByVal sender As Object, ByVal e As RowColEventArgs) Handles grdYakuin.StartEdit

        Try

            ' Only a non-empty cell loads its value into the column's editor; for an empty cell
            ' the editor keeps whatever it already held.
            Dim strCellDate As String = _
                GetGridValStr(grdYakuin, e.Row, e.Col)

            If Not strCellDate.Equals(String.Empty) Then
                Select Case e.Col
                    Case 1 '氏名
                        txtGridEditNm.Text = CType(grdYakuin(e.Row, e.Col), String)

                    Case 2 'カナ氏名 
                        txtGridEditKana.Text = CType(grdYakuin(e.Row, e.Col), String)

                    ' Column 3 loads nothing into an editor because it has no custom editor
                    ' assigned.
                    Case 3 '性別

                    Case 4 '生年月日 
                        datGridEditBirthday.Value = CType(grdYakuin(e.Row, e.Col), Date)

                    Case 5 '年齢
                        numGridEditNenrei.Value = CType(grdYakuin(e.Row, e.Col), Decimal)

                    Case 6 '役職
                        txtGridEditYakushoku.Text = CType(grdYakuin(e.Row, e.Col), String)

                End Select
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

#End Region

#Region "標準ボタン処理"

    ''' <summary>
    ''' 行の追加
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRowIns_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRowIns.Click

        ' Rows are added only when a row above 1 is selected and the count is below
        ' mcintYakuiMaxRow; otherwise the button just returns focus to the grid.
        Try

            '役員Gridの場合は、行数制限を行う。
            If grdYakuin.Row > 1 AndAlso grdYakuin.Rows.Count < mcintYakuiMaxRow Then
                ' Insert at Rows.Count always appends at the end, whatever row is selected. Titles
                ' are then rewritten for rows 1 through Count - 1. For example, a count of 4
                ' becomes 5, and rows 1 to 4 get their mstrGridYkTitle entries.
                grdYakuin.Rows.Insert(grdYakuin.Rows.Count)
                For i As Integer = 1 To grdYakuin.Rows.Count - 1
                    'タイトルを設定
                    grdYakuin.SetData _
                        (i, _
                         0, _
                         mstrGridYkTitle(i), _
                         False)
                Next
                ' Only an actual insert marks the form as changed.
                fpParams.blnChangedValue = True
            End If

            'フォーカスを設定
            grdYakuin.Focus()

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

#End Region

#End Region

End Class
