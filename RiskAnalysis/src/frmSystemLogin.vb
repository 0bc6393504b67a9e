''' <summary>
''' Gates entry to the main screen with a password check. On load it reads the row from the tmKihon
''' table, inserting one first when the table is empty, and keeps that row's license number and
''' password in fields. OK compares the typed password with the stored one, sets a mode value and
''' the license number on frmSystemMain, shows it and hides this form. Cancel sets a flag so that
''' the closing handler also closes the main form before the process ends. The mouse handlers switch
''' how long the password tooltip stays visible.
''' </summary>
Public Class frmSystemLogin

#Region "Const"
    Private Const mcstrFunctionID As String = "SystemLogin"
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"
    Private Const mcstrSqlCmd As String = "\Microsoft SQL Server\100\Tools\Binn\sqlcmd"
#End Region

#Region "Member (Field)"
    '終了処理をおこなったかのフラグ
    Private mblnIsFormClosed As Boolean = False
    Private mstrLicenseNo As String
    Private mstrPassword As String
#End Region


#Region "フォームLOADイベント"
    Private Sub frmSystemLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim objTMKIHON As New dstSystemLogin.TMKIHONDataTable

            'tmKihonTableより、対象行を取得する
            Call basSystemLogin.Select_tmKihon(objTMKIHON)

            ' An empty table means this is the first run, so a row is inserted and read again
            ' before continuing.
            If objTMKIHON.Rows.Count = 0 Then
                'tmKihonTableに、データが無い場合
                'INSERT処理を行う。
                If Not InsertSystemInfo() Then
                    Me.Close()
                    Exit Sub
                End If

                'tmKihonTableより、対象行を取得する
                If Not basSystemLogin.Select_tmKihon(objTMKIHON) Then
                    Me.Close()
                    'Errorの場合は、フォームをCLOSEして、以降の処理はしない
                    Exit Sub
                End If

                ' The install temp file and folder are removed only once the inserted row can be
                ' read back.
                If objTMKIHON.Rows.Count > 0 Then
                    System.IO.File.Delete("C:\RiskAnalysisInstTemp\RiskAnalysis.ini")
                    System.IO.Directory.Delete("C:\RiskAnalysisInstTemp")
                End If

            End If

            'このフォームを操作可にする
            Me.Enabled = True

            ' This reads row 0. If the table is still empty, indexing it raises an exception, and
            ' the Catch block shows the error and closes the form.
            mstrLicenseNo = objTMKIHON(0).LicenseNo
            mstrPassword = objTMKIHON(0).LoginPassword

        Catch ex As Exception
            Me.Activate()                               'フォームにフォーカスを当てる
            ShowExErrorMsg(ex)
            Me.Enabled = True                           'このフォームを操作可にする
            Me.Close()                                  'フォームを閉じる
        Finally
            Me.lblInit.Visible = False
        End Try
    End Sub
#End Region

#Region "フォームSHOWN"
    Private Sub frmSystemLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            ' Reset on every showing, so that only the Cancel button makes closing this form also
            ' close the main form.
            mblnIsFormClosed = False

            'フォームキャプション設定
            Me.Text = "リスク分析シミュレーション"

            'フォームのラベル色設定
            SetLabelColor(Me)

            'パスワード　クリア
            txtPassword.Clear()

            Call setToolTip()                          'ToolTip設定

            txtPassword.Focus()

            'フォームを再表示
            Me.Refresh()

        Catch ex As Exception
            ShowExErrorMsg(ex)
            Me.Enabled = True                           'このフォームを操作可にする
            Me.Close()                                  'フォームを閉じる
        Finally
            Me.lblInit.Visible = False
        End Try
    End Sub
#End Region

#Region "frmSystemLogin_FormClosing"
    Private Sub frmSystemLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The flag is true only after Cancel. Closing for other reasons, such as a failed
            ' load, leaves frmSystemMain alone.
            If mblnIsFormClosed Then frmSystemMain.Close()
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "EnterキーでFocus移動"
    Private Sub FrmSysLogin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Call nextFocusByEnter(Me, e)
    End Sub
#End Region

#Region "ＯＫボタン押下"
    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try
            ' Input that is blank or only whitespace skips the password check and gives mode 1.
            ' Trimmed input that matches the stored password gives mode 0, and any other input
            ' stops here.
            If txtPassword.Text.Trim.Equals(String.Empty) Then
                'パスワード入力なしOK押下

                '代理店モード
                frmSystemMain.fpintDairitenMode = 1
            Else
                'パスワード入力ありOK押下

                'パスワード誤り時
                If Not txtPassword.Text.Trim.Equals(mstrPassword) Then
                    MessageBox.Show("パスワードを正しく入力してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtPassword.Focus()
                    Exit Sub
                End If

                '代理店モード
                frmSystemMain.fpintDairitenMode = 0

            End If

            ' The license number must be set before Show so that the main form has it when it
            ' loads.
            frmSystemMain.fpstrLicenseNo = mstrLicenseNo

            'メイン画面表示
            frmSystemMain.Show()

            ' The form is hidden, not closed, so FormClosing does not run and the flag stays
            ' false.
            Me.Hide()

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "終了ボタン押下"
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            mblnIsFormClosed = True

            ' The flag is set first so that FormClosing closes the main form too. End then stops
            ' the whole process.
            Me.Close()
            End
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "ToolTip設定"
    Private Sub setToolTip()
        Try
            ToolTip1.SetToolTip(txtPassword, GetToolTipText("SystemLogin.Txt01", "1").Trim)

        Catch ex As Exception
            ' Rethrown so that the Shown handler's Catch reports the error and closes the form.
            Throw ex
        End Try
    End Sub
#End Region

#Region "パスワード入力欄MouseEnterイベント"
    Private Sub password_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlblPassword.MouseEnter, txtPassword.MouseEnter
        Try
            ' The tooltip text is converted to a number. Text that is not numeric throws, and the
            ' error is shown without changing the delay.
            ToolTip1.AutoPopDelay = CDec(GetToolTipText("SystemLogin.Sec01", "1"))

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "パスワード入力欄MouseLeaveイベント"
    Private Sub password_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlblPassword.MouseLeave, txtPassword.MouseLeave
        Try
            ' Restores the default pop-up duration when the pointer leaves the label or the text
            ' box.
            ToolTip1.AutoPopDelay = CDec(GetToolTipText(mcstrDefaultValue, "1"))
            '一旦ToolTipを非アクティブにし、再度アクティブにすることで再表示される
            ToolTip1.Active = False
            ToolTip1.Active = True

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region


End Class
