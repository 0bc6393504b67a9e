' Asks the user for a file name in one of two layouts, chosen by fpintTeianshoMode. Mode 0 shows a
' single name box; any other mode shows the original file name read-only beside a box for the new
' name. The caller sets the mode and the original name before showing the form. OK stores the
' entered text in fpstrTeianNameNew and sets pblnTeianNameRes to True, while Cancel clears the
' name and sets it to False. Hover handlers change the tooltip delay and the button images.
Imports GrapeCity.Win.Editors

Public Class frmTeianName

    '----------------------------------------------------------------------------------------------------
    'モジュール変数
    '----------------------------------------------------------------------------------------------------
    Private Const mcstrFunctionID = "TeianName" '画面ID

    ''' <summary>
    ''' Key passed to GetToolTipText on mouse leave to restore the tooltip's normal AutoPopDelay,
    ''' undoing the TeianName.Sec01 value set on mouse enter.
    ''' </summary>
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

#Region "プロパティ"

    ''' <summary>
    ''' 提案書作成モード
    ''' </summary>
    ''' <remarks></remarks>
    Private _fpintTeianshoMode As Integer
    ''' <summary>
    ''' Read in both Load and cmdOk_Click, so it must be set before the form is shown; 0 picks the
    ''' single-name layout and every other value picks the copy layout.
    ''' </summary>
    Public Property fpintTeianshoMode() As Integer
        Get
            Return _fpintTeianshoMode
        End Get
        Set(ByVal Value As Integer)
            _fpintTeianshoMode = Value
        End Set
    End Property

    ''' <summary>
    ''' 元にするファイル名(提案書作成モード=1(ファイル複写)の場合)
    ''' </summary>
    ''' <remarks></remarks>
    Private _fpstrTeianNameOrg As String
    ''' <summary>
    ''' Used only once, copied into lblTeianNameOrg during Load, so a change after loading is not
    ''' displayed.
    ''' </summary>
    Public Property fpstrTeianNameOrg() As String
        Get
            Return _fpstrTeianNameOrg
        End Get
        Set(ByVal Value As String)
            _fpstrTeianNameOrg = Value
        End Set
    End Property

    ''' <summary>
    ''' 設定するファイル名
    ''' </summary>
    ''' <remarks></remarks>
    Private _fpstrTeianNameNew As String
    ''' <summary>
    ''' Output for the caller: on OK it holds the untrimmed text of the box the mode selects; Cancel
    ''' sets it to an empty string.
    ''' </summary>
    Public Property fpstrTeianNameNew() As String
        Get
            Return _fpstrTeianNameNew
        End Get
        Set(ByVal Value As String)
            _fpstrTeianNameNew = Value
        End Set
    End Property
#End Region

#Region "画面イベント"
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmSetTeianName_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure during setup shows the error and closes the form, and this path leaves
        ' pblnTeianNameRes untouched.
        Try
            Me.Text = "リスク分析シミュレーション"

            'タイトル及びColor設定
            SetLabelColor(Me)  '全てのLabelの背景をグレー色にする

            '入力エリア
            lblOperationMark.BackColor = SetSectionColor01()
            lblOperation.ForeColor = SetSectionColor01()
            pnlTeianName.BackColor = SetInpAreaBackColor()
            pnlTeianNameOrg.BackColor = SetInpAreaBackColor()
            pnlTeianNameNew.BackColor = SetInpAreaBackColor()

            SetButtonImage() 'ボタンのイメージを設定する

            'ファイル名
            txtTeianName.Clear()

            '元にするファイル名(提案書作成モード=1(ファイル複写)の場合)
            lblTeianNameOrg.Text = fpstrTeianNameOrg

            '設定するファイル名
            txtTeianNameNew.Clear()

            ' Both panels share one position, so the mode switch below only toggles visibility to
            ' show one layout in the same place.
            pnlSetName1.Location = pnlSetName2.Location

            Select Case fpintTeianshoMode
                Case 0
                    pnlSetName1.Visible = True
                    pnlSetName2.Visible = False
                    txtTeianName.Focus()
                Case Else
                    pnlSetName1.Visible = False
                    pnlSetName2.Visible = True
                    txtTeianNameNew.Focus()
            End Select

            'ツールチップテキスト設定
            setToolTip()
        Catch ex As Exception
            ShowExErrorMsg(ex)
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' キーダウン
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmSetTeianName_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        nextFocusByEnter(Me, e)
    End Sub

    ''' <summary>
    ''' OKボタン
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Dim objControl As Control
        Dim strText As String
        Try
            'ファイル名があるかチェックする
            strText = String.Empty
            ' The box checked here must match the panel made visible in Load, or the user would be
            ' validated against a hidden box.
            Select Case fpintTeianshoMode
                Case 0
                    objControl = txtTeianName
                Case Else
                    objControl = txtTeianNameNew
            End Select
            strText = objControl.Text
            ' Whitespace-only input is rejected, since "  " trims to empty, but accepted text is
            ' stored untrimmed, so " a " is stored with its spaces.
            If strText.Trim.Equals(String.Empty) Then
                MessageBox.Show("ファイル名を入力してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                objControl.Focus()
                Exit Sub
            End If

            fpstrTeianNameNew = strText

            ' Result flag held outside this form; True tells the caller that a name was accepted.
            pblnTeianNameRes = True

            Me.Close()
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' キャンセルボタン
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            '設定するファイル名
            fpstrTeianNameNew = String.Empty
            ' Clearing the name as well as the flag means a caller that checks only
            ' fpstrTeianNameNew also sees that no name was given.
            pblnTeianNameRes = False
            Me.Close()
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' ツールチップ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setToolTip()
        Try
            With ToolTip1
                ' Both boxes get the same text, which is harmless because only one of them is
                ' visible in any mode.
                .SetToolTip(txtTeianName, GetToolTipText("TeianName.Txt01", "1").Trim)
                .SetToolTip(txtTeianNameNew, GetToolTipText("TeianName.Txt01", "1").Trim)
            End With
        Catch ex As Exception
            ' Rethrown so that the Try in Load reports the error and closes the form.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' MouseEnter
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub txtTeianName_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeianName.MouseEnter, txtTeianNameNew.MouseEnter
        Try
            ' While the pointer is over either box, the display time comes from the
            ' TeianName.Sec01 setting via CDec; a non-numeric value throws, the error is shown,
            ' and the previous delay stays.
            ToolTip1.AutoPopDelay = CDec(GetToolTipText("TeianName.Sec01", "1"))

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' MouseLeave
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub control_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeianName.MouseLeave, txtTeianNameNew.MouseLeave
        Try
            ToolTip1.AutoPopDelay = CDec(GetToolTipText(mcstrDefaultValue, "1"))

            'しばらくマウスを動かすと5秒間表示されないバグの対応
            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' ボタンのイメージ(初期表示用)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonImage()

        ' Both buttons start with the off image, and the hover handlers below swap between off and
        ' on.
        cmdOk.BackgroundImage = My.Resources.button_1_off
        cmdCancel.BackgroundImage = My.Resources.button_1_off

    End Sub

    ''' <summary>
    ''' ボタンのイメージ(MouseLeave)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Button_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.MouseLeave, cmdCancel.MouseLeave
        Try
            ' sender is typed Object, so BackgroundImage is set by late binding at run time, which
            ' lets one handler serve both buttons.
            sender.BackgroundImage = My.Resources.button_1_off
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' ボタンのイメージ(MouseMove)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Button_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdOk.MouseMove, cmdCancel.MouseMove
        Try
            ' MouseMove fires on every pointer move over a button, so the on image is reassigned
            ' repeatedly until MouseLeave restores the off image.
            sender.BackgroundImage = My.Resources.button_1_on
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

#End Region

End Class
