''' <summary>
''' Edits and saves a single office record: unit association, office name, two address lines, phone
''' number and an agency number and name. Load resets colours, button images and fields. Shown then
''' fills the unit-association combo and loads the stored record, and only after that succeeds does
''' it set mblnIsFormClosed to True. From then on, edits set blnChangedFlg, and closing the form
''' offers to save. Saving from the button, the menu or the close prompt always runs Check_InputData
''' before SaveData. Tooltip text and display times come from Common.GetToolTipText keys.
''' </summary>
Public Class frmSettings01

    ''' <summary>
    ''' False until Shown finishes loading, despite its name. It stops formObj_Changed from marking
    ''' programmatic fills as edits and makes FormClosing skip the save prompt when setup failed.
    ''' </summary>
    Private mblnIsFormClosed As Boolean

#Region "定数"
    Const mcstrFunctionID As String = "Settings"
    Const mcstrDefaultValue As String = "DefaultValue.Sec"
#End Region

#Region "変数"
    ' 表示されている値
    Private blnChangedFlg As Boolean = False

#End Region

#Region "デフォルト"
#End Region

#Region "フォームロード"
    Private Sub frmSettings01_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' ラベルにフォーカスが移動した時に色を変える
            mblnIsFormClosed = False
            Common.SetLabelColor(Me)
            '他の項目
            InitLabelColor()
            SetButtonImage()
            ' Empties the combo's item list and the text boxes so that Shown fills the form from
            ' an empty state.
            form_Clear()
            cboTaniKai.Focus()
            Refresh()
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            Close()
        End Try

    End Sub
#End Region

#Region "フォームの値のクリア"
    ''' <summary>
    ''' Clears only the combo's items and the text boxes; the combo's data source is bound later in
    ''' Shown.
    ''' </summary>
    Private Sub form_Clear()

        ' テキスト
        cboTaniKai.Items.Clear()
        txtName.Clear()
        txtAddr1.Clear()
        txtAddr2.Clear()
        txtTelNo.Clear()
        txtDairitenNo.Clear()
        txtDairitenName.Clear()

    End Sub
#End Region

#Region "入力項目フォーカス用ラベル色の設定処理"

    ''' <summary>
    ''' 入力項目フォーカス用ラベル色　名称部分の背景色と無効な領域の背景色を共通色とする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitLabelColor()
        lblTanikaiNameE.BackColor = tlblTanikaiName.BackColor
        lblJimushoNameE.BackColor = tlblJimushoName.BackColor
        lblAddr1E.BackColor = tlblAddr1.BackColor
        lblTelNoE.BackColor = tlblTelNo.BackColor

        ' 運用セクション
        lblOperationMark.BackColor = Common.SetSectionColor01
        lblOperation.ForeColor = Common.SetSectionColor01
        pnl1.BackColor = Common.SetInpAreaBackColor
        pnl2.BackColor = Common.SetInpAreaBackColor
        pnl3.BackColor = Common.SetInpAreaBackColor
        pnl4.BackColor = Common.SetInpAreaBackColor
        pnl5.BackColor = Common.SetInpAreaBackColor
        pnl6.BackColor = Common.SetInpAreaBackColor
        pnl7.BackColor = Common.SetInpAreaBackColor
    End Sub
#End Region

#Region "フォーム表示"
    ''' <summary>
    ''' Runs after Load, so the data source binding and field filling happen while mblnIsFormClosed
    ''' is still False and raise no change flag.
    ''' </summary>
    Private Sub frmSettings01_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' 単位会プルダウン
            Dim dtTanikai As dstSettings01.TDTANIKAIDataTable = basSettings01.Select_Tanikai
            ' A Nothing result closes the form without a message of its own; the close goes ahead
            ' unprompted because mblnIsFormClosed is still False.
            If dtTanikai Is Nothing Then
                Close()
                Exit Sub
            End If
            If dtTanikai.Rows.Count = 0 Then
                MessageBox.Show("単位会名マスタが未登録です。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Close()
                Exit Sub
            End If
            cboTaniKai.DataSource = dtTanikai
            ' Column 0 is the hidden code that becomes SelectedValue, and column 1 is the visible
            ' name sized to the combo's width.
            cboTaniKai.ListColumns(0).Visible = False
            cboTaniKai.ListColumns(1).Width = cboTaniKai.Width
            cboTaniKai.TextSubItemIndex = 1
            cboTaniKai.ValueSubItemIndex = 0

            ' 情報
            Dim dtInfo As dstSettings01.TDJIMUSHODataTable = basSettings01.Select_Jimusho
            If dtInfo Is Nothing Then
                Close()
                Exit Sub
            End If
            ' When no record is stored, a blank row is added so the Item(0) reads below always
            ' have a row. The form then opens empty, with no unit association selected.
            If dtInfo.Rows.Count = 0 Then
                With dtInfo
                    Dim drInfo As dstSettings01.TDJIMUSHORow = .NewTDJIMUSHORow()
                    drInfo.TaniKaiCd = String.Empty
                    drInfo.ObjNmsl = String.Empty
                    drInfo.PostCdNms = String.Empty
                    drInfo.Addr1Memo = String.Empty
                    drInfo.Addr2Memo = String.Empty
                    drInfo.TelNoNmm = String.Empty
                    drInfo.FaxNoNmm = String.Empty
                    drInfo.DairitenNo = String.Empty
                    drInfo.DairitenNmsl = String.Empty
                    .Rows.Add(drInfo)
                End With
            End If

            cboTaniKai.SelectedValue = dtInfo.Item(0).TaniKaiCd
            txtName.Text = dtInfo.Item(0).ObjNmsl
            txtAddr1.Text = dtInfo.Item(0).Addr1Memo
            txtAddr2.Text = dtInfo.Item(0).Addr2Memo
            txtTelNo.Text = dtInfo.Item(0).TelNoNmm
            txtDairitenNo.Text = dtInfo.Item(0).DairitenNo
            txtDairitenName.Text = dtInfo.Item(0).DairitenNmsl

            ''表示モードを確認し、代理店モードが普通モードの場合入力項目の調整を行う
            If frmSystemMain.fpintDairitenMode = 1 Then
                pnl6.Visible = False 'No
                pnl7.Visible = False '名称
                lblGuide700.Top = 236 'ガイドメッセージの表示位置を調整
            End If
            ' ツールチップをセット
            setToolTip()
            mblnIsFormClosed = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            Close()
        End Try
    End Sub
#End Region

#Region "フォームクロース用イベント"
    Private Sub frmSettings01_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Skips the prompt when setup never finished, for example after an empty unit master
            ' closed the form from Shown.
            If mblnIsFormClosed = False Then Exit Sub

            If blnChangedFlg = True Then
                ' 保存確認
                If MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    ' 入力チェック
                    If Not Check_InputData() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    ' データの保存処理
                    If Not SaveData() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            e.Cancel = True
        End Try
    End Sub
#End Region

#Region "キー押下処理"
    Private Sub frmSettings01_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' キー押下処理
            Common.nextFocusByEnter(Me, e)
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region


#Region "入力チェック"
    Private Function Check_InputData() As Boolean
        Dim strMsg As String

        ' 単位会
        If cboTaniKai.SelectedIndex < 0 Then
            strMsg = "単位会名を選択してください。"
            MessageBox.Show(strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cboTaniKai.Focus()
            Return False
        End If
        ' 事務所名
        If txtName.Text.Trim.Equals(String.Empty) Then
            strMsg = "事務所名を入力してください。"
            MessageBox.Show(strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtName.Focus()
            Return False
        End If
        ' 住所１
        If txtAddr1.Text.Trim.Equals(String.Empty) Then
            strMsg = "住所１を入力してください。"
            MessageBox.Show(strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtAddr1.Focus()
            Return False
        End If
        ' 電話番号
        If txtTelNo.Text.Trim.Equals(String.Empty) Then
            strMsg = "電話番号を入力してください。"
            MessageBox.Show(strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtTelNo.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

#Region "保存ボタン"
    ''' <summary>
    ''' Handles both the save button and the save menu item.
    ''' </summary>
    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click, mnuSave.Click
        Try
            ' 入力チェック
            If Not Check_InputData() Then
                Exit Sub
            End If
            ' データの保存処理
            If Not SaveData() Then
                Exit Sub
            End If
            MessageBox.Show("保存しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Cleared only after a successful save, so a failed save still triggers the prompt on
            ' close.
            blnChangedFlg = False
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "データの保存処理"
    ''' <summary>
    ''' データの保存
    ''' </summary>
    Private Function SaveData() As Boolean
        ' Builds a new one-row table from the current controls rather than editing the loaded
        ' table. Postal code and fax are always written as empty strings. The result of
        ' basSettings01.Save_Tanikai is passed straight back as the return value.
        Dim dtInfo As dstSettings01.TDJIMUSHODataTable = New dstSettings01.TDJIMUSHODataTable
        With dtInfo
            Dim drInfo As dstSettings01.TDJIMUSHORow = .NewTDJIMUSHORow()
            drInfo.TaniKaiCd = cboTaniKai.SelectedValue
            drInfo.ObjNmsl = txtName.Text
            drInfo.PostCdNms = String.Empty
            drInfo.Addr1Memo = txtAddr1.Text
            drInfo.Addr2Memo = txtAddr2.Text
            drInfo.TelNoNmm = txtTelNo.Text
            drInfo.FaxNoNmm = String.Empty
            drInfo.DairitenNo = txtDairitenNo.Text
            drInfo.DairitenNmsl = txtDairitenName.Text
            .Rows.Add(drInfo)
        End With

        If Not basSettings01.Save_Tanikai(dtInfo) Then
            Return False
        End If

        Return True

    End Function
#End Region

#Region "フォームオブジェクト変更によるイベント"
    ''' <summary>
    ''' オブジェクトの値変更時のイベント - 変更フラグを立てます
    ''' </summary>
    Private Sub formObj_Changed(sender As Object, e As EventArgs) Handles txtName.TextChanged, txtAddr1.TextChanged, txtAddr2.TextChanged, txtTelNo.TextChanged, txtDairitenNo.TextChanged,
        txtDairitenName.TextChanged, cboTaniKai.SelectedValueChanged
        Try
            ' 初期表示中は処理をしない
            If mblnIsFormClosed = False Then Exit Sub
            blnChangedFlg = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region
#Region "フォームのツールティップを設定します"
    Private Sub setToolTip()
        Try
            With ToolTip1
                .SetToolTip(cboTaniKai, Common.GetToolTipText("Settings.Txt01", "1").Trim())
                .SetToolTip(txtName, Common.GetToolTipText("Settings.Txt02", "1").Trim())
                ' Office name and both address lines share the same tooltip key.
                .SetToolTip(txtAddr1, Common.GetToolTipText("Settings.Txt02", "1").Trim())
                .SetToolTip(txtAddr2, Common.GetToolTipText("Settings.Txt02", "1").Trim())
                .SetToolTip(txtTelNo, Common.GetToolTipText("Settings.Txt03", "1").Trim())
                .SetToolTip(txtDairitenNo, Common.GetToolTipText("Settings.Txt04", "1").Trim())
                .SetToolTip(txtDairitenName, Common.GetToolTipText("Settings.Txt05", "1").Trim())
            End With
        Catch ex As Exception
            ' Rethrows to the caller, Shown, so that method's handler reports the error and closes
            ' the form.
            Throw ex
        End Try
    End Sub
#End Region

#Region "ツールティップ表示処理"
    Private Sub cboTaniKai_MouseEnter(sender As Object, e As EventArgs) Handles cboTaniKai.MouseEnter
        Try
            ' The configured text is parsed as a decimal and then rounded to whole milliseconds,
            ' so "2500.5" gives 2500 because ties go to the even value. Text that is not a number
            ' throws and is only reported, and the previous delay stays.
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(Common.GetToolTipText("Settings.Sec01", "1")))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub txtName_MouseEnter(sender As Object, e As EventArgs) Handles txtName.MouseEnter, txtAddr1.MouseEnter, txtAddr2.MouseEnter
        Try
            ' One delay setting covers the office name and both address fields.
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(Common.GetToolTipText("Settings.Sec02", "1")))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub txtTelNo_MouseEnter(sender As Object, e As EventArgs) Handles txtTelNo.MouseEnter
        Try
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(Common.GetToolTipText("Settings.Sec03", "1")))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub txtDairitenNo_MouseEnter(sender As Object, e As EventArgs) Handles txtDairitenNo.MouseEnter
        Try
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(Common.GetToolTipText("Settings.Sec04", "1")))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub txtDairitenName_MouseEnter(sender As Object, e As EventArgs) Handles txtDairitenName.MouseEnter
        Try
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(Common.GetToolTipText("Settings.Sec05", "1")))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub


    Private Sub control_MouseLeave(sender As Object, e As EventArgs) Handles cboTaniKai.MouseLeave, txtName.MouseLeave, txtAddr1.MouseLeave, txtAddr2.MouseLeave,
        txtTelNo.MouseLeave, txtDairitenNo.MouseLeave, txtDairitenName.MouseLeave
        Try
            ' Each MouseEnter handler changes the delay, so leaving any tracked control restores
            ' the default delay from the DefaultValue.Sec key.
            ToolTip1.AutoPopDelay = Convert.ToInt32(CDec(Common.GetToolTipText(mcstrDefaultValue, "1")))
            ' Switching Active off and back on hides any tip that is showing while keeping
            ' tooltips enabled for the next control.
            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "ボタンイメージの設定処理"
    Private Sub SetButtonImage()
        ' Sets the unhovered image at load so the button matches its MouseLeave state before the
        ' mouse has touched it.
        Me.cmdSave.BackgroundImage = My.Resources.button_1_off
    End Sub


    Private Sub Button_MouseLeave(sender As Object, e As EventArgs) Handles cmdSave.MouseLeave
        Try
            ' sender is used late-bound, so the image is set on whichever control raised the
            ' event; only cmdSave is wired here.
            sender.BackgroundImage = My.Resources.button_1_off
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub


    Private Sub Button_MouseMove(sender As Object, e As MouseEventArgs) Handles cmdSave.MouseMove
        Try
            ' MouseMove fires repeatedly while the pointer is over the button and sets the same
            ' hover image each time.
            sender.BackgroundImage = My.Resources.button_1_on
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

End Class
