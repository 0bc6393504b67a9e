' Lets the user pick one client company from the shared list pudtKomonSakiList and hands the pick
' back through two properties and the shared flag pblnFenraNorKomListRes. Load clears the result
' properties and empties the grid. Shown then reduces the shared list to one record per KaisyaCd
' in mtypDspListData and fills the grid from it; if pintKomonSakiListCnt is zero, the grid stays
' empty and search is disabled instead. Searching filters mtypDspListData into a fresh array and
' refills the grid, so the deduplicated list stays intact and an empty search restores it. OK or a
' double-click copies the selected row's code and name out, sets the flag and closes, while Cancel
' clears the flag and closes.
Option Explicit On

''' <summary>
''' Dialog for picking one client company. The caller reads the result from fpstrKomonsakiCd and
''' fpstrKomonsakiNm, and pblnFenraNorKomListRes tells whether OK was used.
''' </summary>
Public Class frmFenraNorKomList
    Inherits System.Windows.Forms.Form

    '=========================================================================================
    ' プロパティ 
    '=========================================================================================
    ''選択された会社コード
    Public Property fpstrKomonsakiCd() As String
        Set(ByVal value As String)
            _fpstrKomonsakiCd = value
        End Set
        Get
            Return _fpstrKomonsakiCd
        End Get
    End Property
    ''' <summary>
    ''' Backing field for the company code; Load sets it to empty and only cmdOK_Click fills it,
    ''' from grid column 1.
    ''' </summary>
    Private _fpstrKomonsakiCd As String

    ''選択された会社名
    Public Property fpstrKomonsakiNm() As String
        Set(ByVal value As String)
            _fpstrKomonsakiNm = value
        End Set
        Get
            Return _fpstrKomonsakiNm
        End Get
    End Property
    ''' <summary>
    ''' Backing field for the company name; Load sets it to empty and only cmdOK_Click fills it,
    ''' from grid column 0.
    ''' </summary>
    Private _fpstrKomonsakiNm As String

    '=========================================================================================
    ' 定数
    '=========================================================================================

    '会社リスト列挙子
    Public Enum ListCol As Integer
        ''' <summary>
        ''' Grid column indexes: column 0 shows DataNml and column 1 shows KaisyaCd. cmdOK_Click
        ''' reads the same columns by the literals 0 and 1, so the two must stay in step.
        ''' </summary>
        Nm = 0
        Cd = 1
    End Enum

    ''='=========================================================================================
    ' 定数
    '=========================================================================================
    Private Const mcstrFunctionID As String = "FenraNorKomList"                  '機能ID

    ''' <summary>
    ''' Tooltip setting key whose value the MouseLeave handlers use to restore the normal
    ''' AutoPopDelay after the longer delays keyed by Sec01 and Sec02.
    ''' </summary>
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

    '=========================================================================================
    ' 変数
    '=========================================================================================
    Private mtypDspListData() As ptypKomonSakiList          '表示用データ

    '=========================================================================================
    ' FORM EVENT
    '=========================================================================================
    Private Sub frmFenraNorKomList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Code and name stay empty unless cmdOK_Click fills them, so after Cancel the caller sees
        ' empty values.
        Try
            'ウインドウタイトル
            Me.Text = "リスク分析シミュレーション"

            'フォームに値を初期化
            fpstrKomonsakiCd = String.Empty
            fpstrKomonsakiNm = String.Empty

            'ｸﾞﾘｯﾄﾞの見た目
            grdKomonList.Styles.Fixed.BackColor = SetLabelBackColor()           '固定行色
            grdKomonList.Styles.Fixed.ForeColor = SetLabelForeColor()           '固定行色
            grdKomonList.Styles.Highlight.BackColor = SetSectionColor01()       '選択列色
            Me.lblOperationMark.BackColor = SetSectionColor01()
            Me.lblOperation.ForeColor = SetSectionColor01()

            ' Leaves only the fixed header rows; data rows are added in the Shown handler, after
            ' the list has been deduplicated.
            InitializeFlexGrid()

            Me.txtSearchString.Clear()

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try

    End Sub

    Private Sub frmFenraNorKomList_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Try

            'ボタン画像設定
            SetButtonImage()

            ' With no clients the grid stays empty and mtypDspListData is never built; disabling
            ' the search button keeps cmdSearch_Click from running against it.
            If pintKomonSakiListCnt = 0 Then
                ''#検索顧問が0件の場合は顧問列フォーカスに移動
                Me.cmdSearch.Enabled = False

                'フォーカス移動
                Me.ActiveControl = cmdCancel
                ' Focus is set on cmdCancel, then a queued Tab and Shift+Tab move it away and
                ' back, and Refresh repaints the dialog before the user acts.
                SendKeys.Send("{TAB}")
                SendKeys.Send("+{TAB}")

                Me.Refresh()                'ダイアログを操作可にする。

            Else

                '会社重複データをカットする
                EditDistinctKaisya(pudtKomonSakiList, mtypDspListData)

                '表示データを設定する
                SetDspData(mtypDspListData)

                'フォーカスを先頭データに設定する
                grdKomonList.Select(1, 1, True)

                ' Row 1 is the first row below the header, so the first company starts selected
                ' and OK works without a click.
                grdKomonList.Focus()

            End If

            ' Runs in both branches; any exception it rethrows is shown by the Catch below.
            setToolTip()

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try

    End Sub

    Private Sub frmFenraNorKomList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Every key press on the form is passed to nextFocusByEnter together with the form.
        nextFocusByEnter(Me, e)

    End Sub

    '=========================================================================================
    ' OK　ボタン
    '=========================================================================================
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Try

            Dim intSelRow As Integer

            ' Row 0 is the header, so the check below ignores it; with a RowSel of 0 or less the
            ' dialog stays open and the flag is unchanged.
            intSelRow = grdKomonList.RowSel

            If intSelRow > 0 Then

                ' Column 1 holds KaisyaCd and column 0 holds DataNml, as SetDspData wrote them
                ' through ListCol.Cd and ListCol.Nm.
                fpstrKomonsakiCd = grdKomonList.GetData(intSelRow, 1).ToString
                fpstrKomonsakiNm = grdKomonList.GetData(intSelRow, 0).ToString

                '選択フラグをたてる
                pblnFenraNorKomListRes = True


                Me.Close()
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try

    End Sub

    '=========================================================================================
    ' CANCEL　ボタン
    '=========================================================================================
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        '選択フラグを倒す
        pblnFenraNorKomListRes = False

        ' Cancel clears the flag but leaves the code and name empty, as Load set them.
        Me.Close()

    End Sub

    '=========================================================================================
    ' 検索　ボタン
    '=========================================================================================
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click

        Try

            Dim types() As ptypKomonSakiList = Nothing

            ' A blank or all-space entry shows the full deduplicated list again instead of
            ' filtering.
            If txtSearchString.Text.Trim.Equals(String.Empty) Then
                ReDim types(mtypDspListData.Length - 1)
                ' This replaces the ReDim result at once, so types then refers to the same array
                ' as mtypDspListData, which SetDspData only reads.
                types = mtypDspListData

            Else
                '検索結果を一覧に表示する
                EditDistinctString(txtSearchString.Text.Trim, mtypDspListData, types)

            End If

            ' EditDistinctString returns a zero-length array when nothing matches. For example,
            ' key X against codes A1 and B2 lands in the message branch, and the grid keeps its
            ' previous rows.
            If types.Length > 0 Then

                SetDspData(types)

                ' The box is cleared only after a successful search, so a failed query remains for
                ' editing.
                Me.txtSearchString.Clear()

                'フォーカスを先頭データに設定する
                grdKomonList.Select(1, 1, True)

                grdKomonList.Focus()

            Else
                MessageBox.Show("顧問先が存在しません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.txtSearchString.Focus()
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try

    End Sub

    '=========================================================================================
    ' FlexGridEvent
    '=========================================================================================
    Private Sub grdKomonList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdKomonList.DoubleClick

        ' Double-clicking a row goes through the same checks as the OK button.
        cmdOK.PerformClick()

    End Sub

    '=========================================================================================
    ' 機能      : フレックスグリッドの初期化
    '=========================================================================================
    Private Sub InitializeFlexGrid()

        '選択方法
        grdKomonList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        ' Dropping to the fixed row count removes every data row while keeping the header.
        grdKomonList.Rows.Count = grdKomonList.Rows.Fixed

    End Sub

    '=========================================================================================
    ' 機能      : フレックスグリッドに値をセットする。
    ' 返り値    : なし
    ' 機能説明  : なし
    ' 備考      : なし
    '=========================================================================================
    Private Sub SetDspData(ByVal vdtSetData() As ptypKomonSakiList)

        Dim intCount As Integer

        ' Clearing first means each call replaces the rows shown rather than appending to them.
        grdKomonList.Rows.Count = grdKomonList.Rows.Fixed

        ' The loop runs from Rows.Fixed up to the array length inclusive. With one fixed row it
        ' adds one row per record: three records give intCount 1, 2 and 3, which become rows 1 to
        ' 3. The text passed to AddItem is overwritten below.
        For intCount = grdKomonList.Rows.Fixed To vdtSetData.Length
            grdKomonList.AddItem(intCount)
        Next

        '２３年度対応　下部プロジェクト改修
        With grdKomonList

            ' intDspCount walks the array in step with the grid rows, so the first data row shows
            ' record 0, the next record 1, and so on.
            Dim intDspCount As Integer = 0

            '行数分繰り返す
            For intRowCount As Integer = .Rows.Fixed To .Rows.Count - 1
                .SetData(intRowCount, ListCol.Cd, vdtSetData(intDspCount).KaisyaCd)
                .SetData(intRowCount, ListCol.Nm, vdtSetData(intDspCount).DataNml)

                'ＤＢ行数カウント
                intDspCount = intDspCount + 1

            Next

        End With

    End Sub

    '=========================================================================================
    ' 機能      : 会社重複データをカット処理（会社コードＬＥＡＳＴの検索処理に合わせる）
    ' 返り値    : なし
    ' 機能説明  :  
    ' 備考      : 
    '=========================================================================================
    Private Sub EditDistinctKaisya(ByVal vtypBaseData() As ptypKomonSakiList, _
                                   ByRef rtypDspData() As ptypKomonSakiList)

        '処理中の会社が、書き込み中データ内にあるか
        Dim blnDistinctFlg As Boolean
        ' Number of distinct companies collected so far in typWriteData, which grows by one slot
        ' for each new KaisyaCd.
        Dim intDspCount As Integer
        Dim intBaseRCnt As Integer
        Dim intDspRCnt As Integer
        Dim typWriteData() As ptypKomonSakiList = Nothing

        '初期化
        intDspCount = 0

        ' Keeps one record per KaisyaCd, in order of first appearance, holding the one with the
        ' latest KessanStartDate. Input A (older start), B, A (newer start) gives A (newer start),
        ' B; on equal dates the first-seen record stays.
        For intBaseRCnt = 0 To vtypBaseData.Length - 1

            blnDistinctFlg = False

            '先頭レコードはブレイク判定なし
            If intBaseRCnt <> 0 Then

                '表示用データの件数分
                For intDspRCnt = 0 To intDspCount - 1

                    '会社コードを比較し、同一データの場合
                    If (typWriteData(intDspRCnt).KaisyaCd = vtypBaseData(intBaseRCnt).KaisyaCd) Then

                        '作成中表示用データにある
                        blnDistinctFlg = True
                        '顧客を特定した状態で最新データ出ない場合データ割り当て
                        If typWriteData(intDspRCnt).KessanStartDate < _
                           vtypBaseData(intBaseRCnt).KessanStartDate Then
                            '最新データ割り当て
                            typWriteData(intDspRCnt) = vtypBaseData(intBaseRCnt)
                            ' Codes in typWriteData are unique, so once the match is replaced no
                            ' other slot can match. When the stored record is newer, the scan
                            ' simply finishes with no change.
                            Exit For
                        End If
                    End If
                Next
            End If

            '（前件と同一データでない、かつ先頭レコードではない）または先頭レコードの場合
            If blnDistinctFlg = False Then

                '表示用データ件数加算
                intDspCount = intDspCount + 1

                '表示用データを拡張
                ReDim Preserve typWriteData(intDspCount - 1)
                ' ReDim Preserve enlarges the array by one for each new company and keeps the
                ' earlier entries.
                typWriteData(intDspCount - 1) = vtypBaseData(intBaseRCnt)
            End If

        Next

        ' The ByRef target is rebuilt from scratch. With empty input intDspCount is 0, and ReDim
        ' to -1 gives a zero-length array rather than Nothing.
        Erase rtypDspData

        '返却用データの再初期化
        ReDim rtypDspData(intDspCount - 1)

        For intDspRCnt = 0 To intDspCount - 1

            '表示用データ作成
            rtypDspData(intDspRCnt) = typWriteData(intDspRCnt)

        Next

    End Sub

    '=========================================================================================
    ' 機能      : 文字列検索（文字列を含んでいれば検索）
    ' 返り値    : なし
    ' 機能説明  :  
    ' 備考      : 
    '=========================================================================================
    Private Sub EditDistinctString(ByVal vstrString As String, _
                                   ByVal vtypBaseData() As ptypKomonSakiList, _
                                   ByRef rtypDspData() As ptypKomonSakiList)

        Dim intDspCount As Integer
        Dim intBaseRCnt As Integer
        Dim intDspRCnt As Integer
        Dim typWriteData() As ptypKomonSakiList = Nothing

        Dim DspStringKey As String
        Dim DspStringNml As String
        Dim DspStringCode As String

        '検索キー文字列は大文字・全角に変換
        DspStringKey = StrConv(vstrString, VbStrConv.Uppercase, 0)
        ' Key and both compared fields get the same conversion, upper case then full width under
        ' Japanese locale 1041, so half-width and lower-case input still match. For example, key
        ' ab becomes ＡＢ and finds code ab12, which becomes ＡＢ１２.
        DspStringKey = StrConv(DspStringKey, VbStrConv.Wide, 1041)

        '検索対象データから条件に当てはまるものを検索

        '初期化
        intDspCount = 0

        ' Each record is tested on its own, and matches keep their order from vtypBaseData, which
        ' Shown had already deduplicated.
        For intBaseRCnt = 0 To vtypBaseData.Length - 1

            '比較用文字列は大文字・全角に変換
            DspStringNml = StrConv(vtypBaseData(intBaseRCnt).DataNml, VbStrConv.Uppercase, 0)
            DspStringNml = StrConv(DspStringNml, VbStrConv.Wide, 1041)

            '会社名または会社ｺｰﾄﾞに検索キー文字列を含む場合
            DspStringCode = StrConv(vtypBaseData(intBaseRCnt).KaisyaCd, VbStrConv.Uppercase, 0)
            DspStringCode = StrConv(DspStringCode, VbStrConv.Wide, 1041)

            ' Or evaluates both IndexOf calls, and a hit in either the name or the code keeps the
            ' record; a result of 0 or more means the key occurs somewhere.
            If DspStringNml.IndexOf(DspStringKey, 0) >= 0 Or _
               DspStringCode.IndexOf(DspStringKey, 0) >= 0 Then

                '検索条件達成データについては表示用データへセット
                '表示データ件数加算
                intDspCount = intDspCount + 1

                '表示用データを拡張
                ReDim Preserve typWriteData(intDspCount - 1)
                typWriteData(intDspCount - 1) = vtypBaseData(intBaseRCnt)
            End If

        Next

        ' As in EditDistinctKaisya, no match leaves intDspCount at 0 and returns a zero-length
        ' array, which cmdSearch_Click tests through Length.
        Erase rtypDspData

        '返却用データの再初期化
        ReDim rtypDspData(intDspCount - 1)

        For intDspRCnt = 0 To intDspCount - 1

            '表示用データ作成
            rtypDspData(intDspRCnt) = typWriteData(intDspRCnt)

        Next

    End Sub

    '=========================================================================================
    ' 機能      : ツールチップ
    '=========================================================================================
    Private Sub setToolTip()

        Try

            With ToolTip1
                ' The search box and search button share one tooltip text, both read from key
                ' FenraNorKomList.Txt01.
                .SetToolTip(txtSearchString, GetToolTipText("FenraNorKomList.Txt01", "1").Trim)
                .SetToolTip(cmdSearch, GetToolTipText("FenraNorKomList.Txt01", "1").Trim)
            End With

            ' The grid tooltip is stored in column 0's UserData so the MouseEnterCell handler can
            ' show it without reading the setting again.
            grdKomonList.Cols(0).UserData = GetToolTipText("FenraNorKomList.Txt02", "1").Trim

        Catch ex As Exception
            ' Rethrowing passes the error to the Shown handler's Catch, which displays it.
            Throw ex

        End Try

    End Sub

    Private Sub Search_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.MouseEnter, txtSearchString.MouseEnter
        Try
            ' CDec turns the setting text into a number for the delay; a non-numeric value throws
            ' and is reported by the Catch.
            ToolTip1.AutoPopDelay = CDec(GetToolTipText("FenraNorKomList.Sec01", "1"))

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try
    End Sub

    Private Sub control_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.MouseLeave, txtSearchString.MouseLeave
        Try
            ' Restores the delay stored under mcstrDefaultValue once the pointer leaves the search
            ' controls.
            ToolTip1.AutoPopDelay = CDec(GetToolTipText(mcstrDefaultValue, "1"))

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try
    End Sub

    Private Sub grdTeianPrint_MouseEnterCell(ByVal sender As Object, _
                                             ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                                             Handles grdKomonList.MouseEnterCell
        Try
            ToolTip1.AutoPopDelay = CDec(GetToolTipText("FenraNorKomList.Sec02", "1"))
            ' Reads the text stored by setToolTip, so every cell of the grid shows the same tip.
            Dim ttt As String = CStr(grdKomonList.Cols(0).UserData)
            ToolTip1.SetToolTip(grdKomonList, ttt)

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try
    End Sub

    Private Sub grdTeianPrint_MouseLeaveCell(ByVal sender As Object, _
                                             ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                                             Handles grdKomonList.MouseLeaveCell
        Try
            ToolTip1.AutoPopDelay = CDec(GetToolTipText(mcstrDefaultValue, "1"))
            ' Clearing the text hides the grid tip when the pointer leaves a cell; entering the
            ' next cell sets it again.
            ToolTip1.SetToolTip(Me.grdKomonList, "")

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try
    End Sub

    'コントロースの初期化
    Private Sub SetButtonImage()

        ' All three buttons start on the off image, and Button_MouseMove and Button_MouseLeave
        ' switch them between on and off afterwards.
        Me.cmdSearch.BackgroundImage = My.Resources.button_1_off
        Me.cmdOK.BackgroundImage = My.Resources.button_1_off
        Me.cmdCancel.BackgroundImage = My.Resources.button_1_off

    End Sub

    Private Sub Button_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdOK.MouseLeave, _
        cmdCancel.MouseLeave, _
        cmdSearch.MouseLeave
        Try
            ' sender is typed as Object, so BackgroundImage is resolved by late binding on
            ' whichever button raised the event.
            sender.BackgroundImage = My.Resources.button_1_off

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try
    End Sub

    Private Sub Button_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles cmdOK.MouseMove, _
    cmdCancel.MouseMove, _
    cmdSearch.MouseMove

        Try
            ' Runs on every mouse move over a button and reassigns the on image each time, until
            ' MouseLeave swaps it back.
            sender.BackgroundImage = My.Resources.button_1_on

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try
    End Sub

End Class
