''' <summary>
''' A settings form that lets the user type two installation folder paths, or pick them through a
''' shared folder-search form, then loads and stores them as a single row of an environment table.
''' Load styles the form and clears the boxes. Shown fills the boxes from
''' basSettings04.Select_tmFenraNorKankyo and only then sets mblnIsFormClosed, so text set during
''' setup is not treated as an edit. Once loading is done, edits set blnChangedFlg. The save button,
''' or a Yes answer when closing, runs Check_InputData and then SaveData, and a failure in either
''' keeps the form open. Tooltip texts and display times are read through GetToolTipText with keys
''' built from mcstrFunctionID.
''' </summary>
Public Class frmSettings04

#Region "宣言部"

    Private Const mcstrDefSelectedPath As String = "C:\Program Files\"
    Private Const mcstrDialogDescriptionNX As String = "FENRANOR NX-Pro のインストール先フォルダを指定してください。"
    Private Const mcstrDialogDescriptionNAVI As String = "FENRANOR NAVI のインストール先フォルダを指定してください。"
    ''' <summary>
    ''' Prefix for tooltip setting keys, for example "Settings" &amp; ".Txt11" gives
    ''' "Settings.Txt11".
    ''' </summary>
    Private Const mcstrFunctionID As String = "Settings"
    ''' <summary>
    ''' Key whose value restores the tooltip's display time when the mouse leaves a path box.
    ''' </summary>
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"
    ''' <summary>
    ''' True only after Shown has finished loading. While it is False, PathTextChanged ignores edits
    ''' and FormClosing skips the save prompt, so a form closed by a setup error never asks to save.
    ''' </summary>
    Private mblnIsFormClosed As Boolean
    ''' <summary>
    ''' Set by any edit to either path after loading, cleared after a successful save-button press,
    ''' and checked by FormClosing to decide whether to ask about saving.
    ''' </summary>
    Private blnChangedFlg As Boolean = False

#End Region

#Region "フォーム表示"

    ''' <summary>
    ''' フォームの表示イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmSettings04_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' Reset before any control changes, so the boxes cleared by form_Clear are not counted
            ' as edits.
            mblnIsFormClosed = False
            'ラベルの色替えを行う
            SetLabelColor(Me)
            'ラベル初期設定
            InitLabelColor()
            'ボタン画像の設定
            SetButtonImage()
            'クリア処理
            form_Clear()
            Me.Refresh()

        Catch ex As Exception

            ' Any setup error is shown and the form closes; mblnIsFormClosed is still False, so
            ' FormClosing does not prompt.
            ShowExErrorMsg(ex)
            Me.Close()

        End Try

    End Sub

    ''' <summary>
    ''' データ読込み（フォームの画面表示後）処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmSettings04_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try
            Dim dt As New dstSettings04.TMFENRANORKANKYODataTable
            ' On a reported failure the boxes stay blank, tooltips are not set and
            ' mblnIsFormClosed stays False, so later edits are not tracked and closing never
            ' prompts.
            If basSettings04.Select_tmFenraNorKankyo(dt) = False Then
                Exit Sub
            End If

            ' Only the first row is read; with no rows the boxes keep the blank values set in
            ' Load.
            If dt.Rows.Count > 0 Then
                txtPathNX.Text = dt(0).NxRenkeiDir
                txtPathNAVI.Text = dt(0).NaviRenkeiDir
            End If

            'ツールチップ設定
            setToolTip()
            txtPathNX.Focus()
            ' Set last, after the boxes are filled, so those assignments do not raise the changed
            ' flag through PathTextChanged.
            mblnIsFormClosed = True

        Catch ex As Exception

            ShowExErrorMsg(ex)
            Me.Close()

        End Try

    End Sub

    ''' <summary>
    ''' 終了時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmSettings04_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim dt As New dstSettings04.TMFENRANORKANKYODataTable

        Try
            If mblnIsFormClosed = False Then
                Exit Sub
            End If

            If blnChangedFlg = True Then
                '保存ｵﾌﾟｼｮﾝがOKならデータ登録
                If DialogResult.Yes = MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) Then

                    '入力チェック
                    If Not Check_InputData() Then
                        ' Cancelling the close leaves the user on the path box that
                        ' Check_InputData focused.
                        e.Cancel = True
                        Exit Sub
                    End If

                    '保存処理
                    If Not SaveData() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' Any exception during the prompt or save keeps the form open.
            e.Cancel = True

        End Try
    End Sub

    ''' <summary>
    ''' Enterキーで次の項目へフォーカス移動
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmSettings04_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Common.nextFocusByEnter(Me, e)

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' テキストが変更されたら保存するか聴いてあげる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PathTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPathNX.TextChanged, txtPathNAVI.TextChanged

        Try
            ' Skips changes made by form_Clear and by the load in Shown.
            If mblnIsFormClosed = False Then
                Exit Sub
            End If
            blnChangedFlg = True

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try
    End Sub

    ''' <summary>
    ''' フォルダ選択ダイアログからＮＸインストールフォルダを取得する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdPathNX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPathNX.Click

        '選択されたフォルダパスを保持する
        Dim strTmpDir As String = String.Empty

        Try
            ' The shared search form learns which path is wanted through fpstrNXorNAVI: this
            ' handler passes "1", and cmdPathNAVI_Click passes "2".
            frmSearchFenraNorPath.fpstrNXorNAVI = "1"

            frmSearchFenraNorPath.ShowDialog()

            ' An empty result keeps the current text. A non-empty one replaces it and, through
            ' PathTextChanged, marks the form as changed.
            If frmSearchFenraNorPath.fpstrFenraNorPath = String.Empty Then
            Else
                txtPathNX.Text = frmSearchFenraNorPath.fpstrFenraNorPath
            End If

            ' The default instance is disposed after each use, so the next button press creates a
            ' new instance.
            frmSearchFenraNorPath.Dispose()

        Catch ex As Exception

            ShowExErrorMsg(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Same flow as cmdPathNX_Click, but it passes "2" and writes the result into txtPathNAVI.
    ''' </summary>
    Private Sub cmdPathNAVI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPathNAVI.Click

        '選択されたフォルダパスを保持する
        Dim strTmpDir As String = String.Empty

        Try

            frmSearchFenraNorPath.fpstrNXorNAVI = "2"

            frmSearchFenraNorPath.ShowDialog()

            If frmSearchFenraNorPath.fpstrFenraNorPath = String.Empty Then
            Else
                txtPathNAVI.Text = frmSearchFenraNorPath.fpstrFenraNorPath
            End If

            frmSearchFenraNorPath.Dispose()

        Catch ex As Exception

            ShowExErrorMsg(ex)

        End Try

    End Sub

    ''' <summary>
    ''' データ登録処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Try

            '入力チェック
            If Not Check_InputData() Then
                ' Check_InputData has already shown its message and focused the box in error.
                Exit Sub
            End If

            If Not SaveData() Then
                Exit Sub
            End If

            MessageBox.Show("保存しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtPathNX.Focus()
            ' Cleared only after a successful save, so a later close prompts only if the text
            ' changes again.
            blnChangedFlg = False

        Catch ex As Exception

            ShowExErrorMsg(ex)

        End Try

    End Sub
#End Region

#Region "その他ロジック"

    ''' <summary>
    ''' クリア処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub form_Clear()

        txtPathNX.Clear()
        txtPathNAVI.Clear()

    End Sub

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns>True:処理継続可 False:エラー</returns>
    ''' <remarks></remarks>
    Private Function Check_InputData() As Boolean

        'ＮＸインストールフォルダチェック
        If Not txtPathNX.Text.Trim.Equals(String.Empty) AndAlso _
            Not System.IO.Directory.Exists(txtPathNX.Text.Trim) Then
            ' A blank path is allowed. Only a non-blank path that names no existing directory
            ' fails, and the NX path is checked before the NAVI path.
            MessageBox.Show("指定した NX-Pro インストールフォルダが存在しません。" & vbCrLf & _
                            "設定内容を確認し、再度保存してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPathNX.Focus()
            Return False
        End If

        'ＮＡＶＩインストールフォルダチェック
        If Not txtPathNAVI.Text.Trim.Equals(String.Empty) AndAlso _
            Not System.IO.Directory.Exists(txtPathNAVI.Text.Trim) Then
            MessageBox.Show("指定した NAVI インストールフォルダが存在しません。" & vbCrLf & _
                            "設定内容を確認し、再度保存してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPathNAVI.Focus()
            Return False
        End If

        ' When both paths are blank the user is only warned; the check still returns True, so
        ' empty paths are saved.
        If txtPathNX.Text.Trim.Equals(String.Empty) And txtPathNAVI.Text.Trim.Equals(String.Empty) Then
            MessageBox.Show("FENRANOR情報が未入力です。これ以降の処理がマニュアル操作版となります。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Return True

    End Function

    ''' <summary>
    ''' データ更新処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SaveData() As Boolean

        Dim drKankyo As dstSettings04.TMFENRANORKANKYORow
        Dim dtKankyo As New dstSettings04.TMFENRANORKANKYODataTable

        '装置制御環境
        With dtKankyo
            ' Builds a new one-row table from the trimmed box texts. Save_Data's False result is
            ' passed back, so callers keep the form open or skip the success message.
            drKankyo = .NewTMFENRANORKANKYORow
            drKankyo.NxRenkeiDir = txtPathNX.Text.Trim
            drKankyo.NaviRenkeiDir = txtPathNAVI.Text.Trim
            .Rows.Add(drKankyo)
        End With

        If basSettings04.Save_Data(dtKankyo) = False Then
            'UPDATE失敗
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' ツールチップ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setToolTip()

        Dim ex As Exception

        Try

            With Me.ToolTip1
                .SetToolTip(Me.txtPathNX, GetToolTipText(mcstrFunctionID & ".Txt11", "1").Trim)
                .SetToolTip(Me.txtPathNAVI, GetToolTipText(mcstrFunctionID & ".Txt12", "1").Trim)
            End With

        Catch ex1 As Exception
            ' Sends the exception up to the catch in Shown, which shows it and closes the form.
            ex = ex1
            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' フォームマウス座標内にある場合の処理内容
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtPathNX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPathNX.MouseEnter

        Try
            ' The setting text is converted with CDec and then CInt, so "5000.6" becomes a 5001 ms
            ' display time. Non-numeric text raises an exception, which is reported and leaves the
            ' delay unchanged.
            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText(mcstrFunctionID & ".Sec11", "1")))
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    Private Sub txtPathNAVI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPathNAVI.MouseEnter

        Try
            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText(mcstrFunctionID & ".Sec12", "1")))
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' フォームマウス座標外にある場合の処理内容
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub control_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPathNX.MouseLeave, txtPathNAVI.MouseLeave

        Try
            ' Restores the default display time. Turning Active off and on hides any tooltip that
            ' is currently showing.
            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText(mcstrDefaultValue, "1")))
            ToolTip1.Active = False
            ToolTip1.Active = True

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try

    End Sub

#End Region

#Region "画面レイアウト"

    ''' <summary>
    ''' ラベル初期表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitLabelColor()

        'ボタンの制御
        lblOperationMark.BackColor = SetSectionColor01()
        ' Same colour helper as the mark label, so the section label and its mark match.
        lblOperation.ForeColor = SetSectionColor01()

        '入力エリアの制御
        pnlPathNX.BackColor = SetInpAreaBackColor()
        ' Both path panels use the shared input-area background colour.
        pnlPathNAVI.BackColor = SetInpAreaBackColor()

    End Sub

    ''' <summary>
    ''' ボタン画像の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonImage()

        ' All three buttons start with the off image. Button_MouseMove swaps in the on image and
        ' Button_MouseLeave restores the off image.
        cmdSave.BackgroundImage = My.Resources.button_1_off
        cmdPathNX.BackgroundImage = My.Resources.button_1_off
        cmdPathNAVI.BackgroundImage = My.Resources.button_1_off

    End Sub

    ''' <summary>
    ''' マウスがボタン上から出た時の画像変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPathNX.MouseLeave, cmdPathNAVI.MouseLeave, cmdSave.MouseLeave

        Try

            ' sender is typed Object, so BackgroundImage is resolved at run time. This handler is
            ' wired only to the three buttons, which have that property.
            sender.BackgroundImage = My.Resources.button_1_off

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try

    End Sub

    ''' <summary>
    ''' マウスがボタンに乗ったときの画像変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdPathNAVI.MouseMove, cmdPathNX.MouseMove, cmdSave.MouseMove

        Try

            ' MouseMove fires again and again while the pointer moves over a button, setting the
            ' same image each time.
            sender.BackgroundImage = My.Resources.button_1_on

        Catch ex As Exception
            ShowExErrorMsg(ex)

        End Try

    End Sub

#End Region

End Class
