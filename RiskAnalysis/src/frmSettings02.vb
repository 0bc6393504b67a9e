''' <summary>
''' Shows and edits one saved prerequisite setting, the effective tax rate, next to a money-unit
''' label. Load only styles the form and clears the numeric field. Shown then reads the unit table
''' and the saved condition row through basSettings02, fills the field, and only then sets
''' mblnIsFormClosed to True. That flag gates both change tracking and the save prompt, so the code
''' filling the field is not counted as a user edit. Saving from the button, the menu or the close
''' prompt runs Check_InputData and then SaveData.
''' </summary>
Public Class frmSettings02

    ''' <summary>
    ''' Despite its name, it is False from Load until Shown has finished filling the form and True
    ''' afterwards; while it is False, value changes are ignored and closing skips the save prompt.
    ''' </summary>
    Private mblnIsFormClosed As Boolean    'フォームが閉じられる時、TRUE
    ''' <summary>
    ''' Set by user changes to numZeiritu after start-up and cleared after a successful save from
    ''' the button or menu; it decides whether closing asks to save.
    ''' </summary>
    Private blnChangedFlg As Boolean = False                '変更フラグ
    Private Const mcstrFunctionID As String = "Settings"    '分析設定機能コード
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec" '初期値

    '【目的】
    '　前提条件設定画面をロードする
    Private Sub frmSettings02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' Reset here so the form counts as not ready until Shown completes.
            mblnIsFormClosed = False

            'ラベルの色セット
            SetLabelColor(Me)
            Call InitLabelColor()

            'ボタンのイメージセット
            SetButtonImage()

            '情報を初期化
            form_Clear()

            Me.Refresh()   'フォーム更新

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            ' This close happens while mblnIsFormClosed is still False, so FormClosing lets the
            ' form go without asking to save.
            Me.Close()
        End Try

    End Sub

    '【目的】
    '　フォームデータを初期化する
    Private Sub form_Clear()

        numZeiritu.Clear()

    End Sub

    '【目的】
    '　ラベルの色セット
    Private Sub InitLabelColor()
        ' The unit display label copies its background from the rate title label, while the
        ' section and input-area colours come from Common.
        lblZeirituE.BackColor = tlblZeiritu.BackColor
        lblOperationMark.BackColor = Common.SetSectionColor01()
        lblOperation.ForeColor = Common.SetSectionColor01()
        pnl1.BackColor = Common.SetInpAreaBackColor()
        pnl2.BackColor = Common.SetInpAreaBackColor()

    End Sub

    '【目的】
    '　フォームNEW　初期化表示前イベント
    Private Sub frmSettings02_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try
            Dim dttCboData As dstSettings02.TDTANIDataTable = Nothing
            Dim dttData As dstSettings02.TDZENTEIJOKENDataTable = Nothing

            '金額単位コンボにデータセット
            If Me.InitCboKingakuTani(dttCboData) = False Then
                ' A missing or empty unit table stops start-up here, and mblnIsFormClosed stays
                ' False, so the close is not prompted.
                Me.Close()
                Exit Sub
            End If

            'データセット
            Call Me.GetSetDspData(dttCboData, dttData)

            Call Me.setToolTip()

            numZeiritu.Focus()
            Me.Refresh()   'フォーム更新

            ' Set only after the field was filled above, so the ValueChanged raised by that fill
            ' did not mark the form as changed.
            mblnIsFormClosed = True

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            Me.Close()
        End Try

    End Sub

    '【目的】
    '　金額単位コンボ初期化
    Private Function InitCboKingakuTani(ByRef rdttData As dstSettings02.TDTANIDataTable) As Boolean

        Try
            rdttData = basSettings02.funcSelectKingakuTani()

            ' A Nothing result returns False with no message, while an empty table shows a message
            ' first; either way Shown closes the form.
            If rdttData Is Nothing Then
                Return False
            End If

            If rdttData.Rows.Count = 0 Then
                MessageBox.Show("金額単位マスタが未登録です。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            Return True

        Catch ex As Exception
            Throw ex

        End Try

    End Function

    '【目的】
    '　データセット
    Private Sub GetSetDspData(ByVal vdttCboData As dstSettings02.TDTANIDataTable, ByRef rdttData As dstSettings02.TDZENTEIJOKENDataTable)

        Try
            Dim drZenteiJoken As dstSettings02.TDZENTEIJOKENRow
            Dim intCount As Integer

            '初期データ取得
            rdttData = basSettings02.funcSelectZenteiJoken()

            ' With no result table, the field keeps the state form_Clear left and the unit label
            ' is not set.
            If rdttData Is Nothing Then
                Exit Sub
            End If

            ' When nothing is stored yet, a default row with rate 0 and unit code "2" is added in
            ' memory only, so rdttData(0) below exists; it is written back only if the user saves.
            If rdttData.Rows.Count = 0 Then
                With rdttData
                    drZenteiJoken = .NewTDZENTEIJOKENRow
                    drZenteiJoken.JikkouZeiRitu = 0
                    drZenteiJoken.KinGakuTaniCd = "2"
                    .Rows.Add(drZenteiJoken)
                End With
            End If

            '実効税率
            numZeiritu.Value = rdttData(0).JikkouZeiRitu

            '金額の単位
            For intCount = 0 To vdttCboData.Count - 1
                ' The label always uses unit code "2", not the stored row's code; if several rows
                ' match, the last one wins, and if none match, the label keeps its previous text.
                If vdttCboData(intCount).ObjCd = "2" Then
                    lblDispKinGakuTani.Text = vdttCboData(intCount).ObjNmsl
                End If
            Next

        Catch ex As Exception
            Throw ex

        End Try

    End Sub

    '【目的】
    '   フォームが閉じられる時のイベント
    Private Sub frmSettings02_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'データセット
        Dim dttData As New dstSettings02.TDZENTEIJOKENDataTable

        Try
            ' Before Shown completes, including a close after a start-up error, the form closes
            ' with no prompt.
            If Not mblnIsFormClosed Then
                Exit Sub
            End If

            '変更の場合
            If blnChangedFlg Then
                ' Answering No closes without saving; answering Yes saves, and a failed check or
                ' save cancels the close so the user can correct the input.
                If MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                    '入力チェック
                    If Not Check_InputData() Then
                        e.Cancel = True
                        Exit Sub
                    End If

                    '保存
                    If Not SaveData() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            ' An error while checking or saving keeps the form open rather than discarding the
            ' edit.
            e.Cancel = True
        End Try

    End Sub

    '【目的】
    '   KeyDown イベント
    Private Sub frmSettings02_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try
            nextFocusByEnter(Me, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)

        End Try

    End Sub


    '【目的】
    '　入力情報共通部のチェック
    Private Function Check_InputData() As Boolean

        Try
            ' Only an empty text is rejected; the value itself is not checked here.
            If numZeiritu.Text.Equals(String.Empty) Then
                MessageBox.Show("実行税率を入力してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                numZeiritu.Focus()
                Return False
            End If

            Return True

        Catch ex As Exception
            '例外が発生した場合

            Throw ex

        End Try

    End Function

    '【目的】
    '　[保存]ボタンクリック時の処理
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click, mnuSave.Click

        Try

            '入力チェック
            If Not Check_InputData() Then
                Exit Sub
            End If

            '保存
            If Not SaveData() Then
                Exit Sub
            End If

            MessageBox.Show("保存しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Cleared only after SaveData succeeds, so after a failed save, closing still asks to
            ' save.
            blnChangedFlg = False

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)

        End Try

    End Sub

    '【目的】
    '　データをセット
    Private Function SaveData() As Boolean

        'データセット
        Dim dttData As New dstSettings02.TDZENTEIJOKENDataTable
        Dim dr As dstSettings02.TDZENTEIJOKENRow

        With dttData
            ' Builds a fresh one-row table from the field, always with unit code "2", and passes
            ' it whole to funcUpdateZenteiJoken; the result is that call's result, and exceptions
            ' reach the calling handler.
            dr = .NewTDZENTEIJOKENRow
            dr.JikkouZeiRitu = numZeiritu.Value
            dr.KinGakuTaniCd = "2"
            .Rows.Add(dr)
        End With

        'データ更新
        If basSettings02.funcUpdateZenteiJoken(dttData) = False Then
            Return False
        End If

        Return True

    End Function

    '【目的】
    '　項目が変更された場合、変更フラグON
    Private Sub formObj_Changed(sender As Object, e As EventArgs) _
    Handles numZeiritu.ValueChanged
        Try
            ' Ignores the change made while Shown fills the field.
            If Not mblnIsFormClosed Then
                Exit Sub
            End If

            blnChangedFlg = True

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    '【目的】
    '　ToolTip表示
    Private Sub setToolTip()
        Try

            ' Text is read with the key "Settings.Txt06" and trimmed of surrounding blanks.
            ToolTip1.SetToolTip(Me.numZeiritu, GetToolTipText("Settings.Txt06", "1").Trim)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    '【目的】
    '　ToolTip表示時間を設定
    Private Sub numZeiritu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles numZeiritu.MouseEnter

        Try
            ' The key becomes "Settings.Sec06", and the text goes through CDec then CInt, so
            ' "5000" gives a 5000 millisecond delay and a fraction is rounded; non-numeric text
            ' raises an error that is shown, and the delay is left unchanged.
            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText(mcstrFunctionID + ".Sec06", "1")))

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '【目的】
    '　ToolTip表示時間を初期値に設定
    Private Sub control_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles numZeiritu.MouseLeave

        Try
            ' Restores the delay read under the DefaultValue.Sec key, converted the same way as on
            ' entry.
            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText(mcstrDefaultValue, "1")))

            ' Switching Active off and back on dismisses a tip still on screen while keeping the
            ' tooltip enabled for the next hover.
            ToolTip1.Active = False
            ToolTip1.Active = True

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '【目的】
    '　ボタンのイメージセット
    Private Sub SetButtonImage()

        ' The button starts with the off image; the MouseMove and MouseLeave handlers below switch
        ' it between the on and off images.
        cmdSave.BackgroundImage = My.Resources.button_1_off

    End Sub

    '【目的】
    '　ボタンイベント制御マウスが離れる時
    Private Sub Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmdSave.MouseLeave

        Try
            ' sender is used late-bound, so the image is set on whatever control raised the event.
            sender.BackgroundImage = My.Resources.button_1_off

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    '【目的】
    '　ボタンイベント制御マウスが移動時
    Private Sub Button_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles cmdSave.MouseMove

        Try
            ' Set again on every pointer move over the button; MouseLeave puts the off image back.
            sender.BackgroundImage = My.Resources.button_1_on

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try


    End Sub

End Class
