''' <summary>
''' A dialog that asks for a person's name. On load it colors the labels, clears the text box and
''' attaches a tooltip whose text comes from Common.GetToolTipText. OK closes the dialog with
''' DialogResult.OK only when the trimmed input is non-empty, and Cancel closes it with
''' DialogResult.Cancel. After the dialog closes, the caller reads the untrimmed text through
''' GetValue. Hovering over the text box switches the tooltip's display time to a form-specific
''' setting, and leaving restores the default.
''' </summary>
Public Class frmBoshuuninName

    ''帳票ID
    Private Const mcstrFunctionID As String = "BoshuuninName"

    ''デフォルト
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

#Region " フォームロード "
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmSetTeianName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "リスク分析シミュレーション"

            ''色を設定する
            Common.SetLabelColor(Me)

            ''初期化（クリア）をする
            Me.txtBoshuunin.Clear()

            ' setToolTip rethrows its exceptions, so a tooltip lookup failure is caught and shown
            ' by this handler.
            setToolTip()

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region " KeyDownイベント"
    Private Sub frmSetTeianName_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ''Enterキー処理
        Call Common.nextFocusByEnter(Me, e)
    End Sub
#End Region

#Region " OK "
    ''' <summary>
    ''' OKボタンを左クリックすると呼ばれる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            ''入力チェック
            If Me.txtBoshuunin.Text.Trim().Equals(String.Empty) = True Then
                ''入力エラー
                MsgBox("担当者名を入力してください。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Text)
                ' Whitespace-only input counts as empty. Focus returns to the box and the dialog
                ' stays open with no DialogResult set.
                Me.txtBoshuunin.Focus()
                Exit Sub
            End If

            ' The caller checks this result before calling GetValue.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region " キャンセル "
    ''' <summary>
    ''' キャンセル
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdCancel_Click(sender As Object, e As System.EventArgs) Handles cmdCancel.Click
        'キャンセル
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "入力担当者名"
    ''' <summary>
    ''' 入力担当者名
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        ''入力された情報
        Return Me.txtBoshuunin.Text
    End Function
#End Region

#Region "setTooltip"
    ''' <summary>
    ''' txt ToolTip設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setToolTip()
        Try
            ''txtテキスト
            ToolTip1.SetToolTip(Me.txtBoshuunin, Common.GetToolTipText("BoshuuninName.Txt01", "1").Trim())

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "txtBoshuunin_MouseEnter マウスエンター"
    ''' <summary>
    ''' txtBoshuunin マウスエンター
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtBoshuunin_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBoshuunin.MouseEnter
        ' The setting is read as text, then converted with CDec and CInt into milliseconds, so
        ' "5000.6" becomes 5001. Non-numeric text throws and is reported by the catch.
        Try
            ''ToolTip表示時間（マウスエンター）
            ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText("BoshuuninName.Sec01", "1")))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "control_MouseLeave マウスリーブ"
    ''' <summary>
    ''' txtBoshuunin マウスリーブ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub control_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBoshuunin.MouseLeave
        Try
            ''ToolTip表示時間（マウスリーブ）
            ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText(mcstrDefaultValue, "1")))

            ' Turning Active off and back on hides any tooltip still showing, so the restored
            ' default delay takes effect on the next hover.
            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region
End Class
