''' <summary>
''' Shows one of several settings pages inside pnlMain and lets the user switch among them with
''' buttons. The caller sets SettingsSel before the form is shown, and the Shown handler uses it to
''' pick the first page. Each page is loaded through LoadDspMainForm, which is given pnlMain and the
''' mobjDspForm slot. When this form closes, the tracked child form is closed first and can keep
''' this form open. Handler errors are reported through ShowExErrorMsg, and errors during load or
''' show also close the form.
''' </summary>
Public Class frmSettingsMain

    ''' <summary>
    ''' Only the Shown handler reads this, so it must be set before the form is shown. The empty
    ''' default matches no case, so no page is loaded.
    ''' </summary>
    Public Property SettingsSel As String = ""   '1:利用者情報、2:前提条件、4:FENRANOR情報
    ''' <summary>
    ''' When True, FormClosing closes the child page first. The error paths set it to False so that
    ''' their Close skips that step.
    ''' </summary>
    Private mblnFormClosed As Boolean

#Region "子フォーム呼出用変数"
    ''' <summary>
    ''' Holds the child form currently shown in pnlMain, and is Nothing until a page is loaded.
    ''' </summary>
    Private mobjDspForm As Form
#End Region

    Private Sub FrmSetupMain_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            mblnFormClosed = True

            '初期値セット
            mobjDspForm = Nothing

        Catch ex As Exception
            ShowExErrorMsg(ex)
            '終了
            Me.mblnFormClosed = False
            Me.Close()

        End Try

    End Sub

    Private Sub frmSettingsMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Try
            Me.lblBtnBackColor.BackColor = SetInpAreaBackColor()
            ' Mono stacks the backing label over the buttons; bring them up as designed.
            For Each btn As Control In New Control() {Me.cmdRiyosha, Me.cmdZentei, Me.cmdFenraNor, Me.cmdClose, Me.cmdHelp}
                btn.BringToFront()
            Next

            'ボタン画像設定
            SetButtonImage()

            'タイトル設定
            Me.Text = "リスク分析シミュレーション"
            Me.lblSysTitle.Text = "リスク分析シミュレーション"

            ' The value "3" loads frmSettings03, which has no button of its own.
            Select Case SettingsSel
                Case "1"                                '利用者情報
                    Call LoadDspMainForm(Me.pnlMain, mobjDspForm, frmSettings01)
                Case "2"                                '前提条件
                    Call LoadDspMainForm(Me.pnlMain, mobjDspForm, frmSettings02)
                Case "3"
                    Call LoadDspMainForm(Me.pnlMain, mobjDspForm, frmSettings03)
                Case "4"                                'FENRANOR情報
                    Call LoadDspMainForm(Me.pnlMain, mobjDspForm, frmSettings04)
            End Select

            ' Only for "3" are the three page buttons hidden, so the user cannot switch away from
            ' that page. Close and Help stay visible.
            If SettingsSel = "3" Then
                Me.cmdRiyosha.Visible = False
                Me.cmdZentei.Visible = False
                Me.cmdFenraNor.Visible = False
            Else
                Me.cmdRiyosha.Visible = True
                Me.cmdZentei.Visible = True
                Me.cmdFenraNor.Visible = True
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
            '終了
            Me.mblnFormClosed = False
            Me.Close()

        End Try

    End Sub

    Private Sub frmSettingsMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            If Me.mblnFormClosed = True AndAlso Me.mobjDspForm IsNot Nothing Then
                Me.mobjDspForm.Close()
                ' If the child form is still undisposed after Close, its close did not complete,
                ' so this form cancels its own close and both stay open.
                If Me.mobjDspForm.IsDisposed = False Then
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    '閉じる
    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click

        Me.Close()

    End Sub

    'ヘルプ
    Private Sub cmdHelp_Click(sender As Object, e As EventArgs) Handles cmdHelp.Click

        Try
            Call OutputHelp()

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    'ボタン画像設定
    Private Sub SetButtonImage()

        Me.cmdRiyosha.BackgroundImage = My.Resources.button_1_off
        Me.cmdZentei.BackgroundImage = My.Resources.button_1_off
        Me.cmdFenraNor.BackgroundImage = My.Resources.button_1_off
        Me.cmdHelp.BackgroundImage = My.Resources.button_1_off
        Me.cmdClose.BackgroundImage = My.Resources.button_1_off

    End Sub

    'ボタン MouseLeave
    Private Sub Button_MouseLeave(sender As Object, e As EventArgs) Handles cmdHelp.MouseLeave, cmdClose.MouseLeave, cmdRiyosha.MouseLeave, cmdZentei.MouseLeave, cmdFenraNor.MouseLeave

        Try
            ' sender is late-bound, so this works for any of the five buttons handled here. It
            ' restores the image set by SetButtonImage.
            sender.BackgroundImage = My.Resources.button_1_off

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    'ボタン MouseMove
    Private Sub Button_MouseMove(sender As Object, e As MouseEventArgs) Handles cmdHelp.MouseMove, cmdClose.MouseMove, cmdRiyosha.MouseMove, cmdZentei.MouseMove, cmdFenraNor.MouseMove

        Try
            ' Runs on every mouse move over a button and reassigns the highlighted image each
            ' time.
            sender.BackgroundImage = My.Resources.button_1_on

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    '利用者情報
    Private Sub cmdRiyosha_Click(sender As Object, e As EventArgs) Handles cmdRiyosha.Click

        Try
            ' Uses the same panel and slot as the Shown handler, so every page switch goes through
            ' one tracked child form.
            Call LoadDspMainForm(Me.pnlMain, mobjDspForm, frmSettings01)

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    '前提条件
    Private Sub cmdZentei_Click(sender As Object, e As EventArgs) Handles cmdZentei.Click

        Try
            Call LoadDspMainForm(Me.pnlMain, mobjDspForm, frmSettings02)

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    'FENRANOR情報
    Private Sub cmdFenraNor_Click(sender As Object, e As EventArgs) Handles cmdFenraNor.Click

        Try
            Call LoadDspMainForm(Me.pnlMain, mobjDspForm, frmSettings04)

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

End Class
