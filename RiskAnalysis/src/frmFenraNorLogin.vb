' Shows a login dialog for linking with one of two systems ("NX-Pro", row field NxRenkeiDir, and
' "NAVI", row field NaviRenkeiDir) and hands the result to the rest of the program. Shown reads
' one environment row through basFenraNorLogin and the saved codes and passwords from an INI file
' under the user's roaming AppData. It then decides which radio buttons are usable and pre-fills
' the fields. Switching the radio button swaps the saved credentials in only while the user has
' not typed over them. OK checks the input, saves or clears the INI entries, fills TParamRec and
' shared globals, and copies the fetched client list into pudtKomonSakiList; only that success
' path sets pblnFenraNorLoginRes to True.
Option Explicit On

Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Text

Public Class frmFenraNorLogin
    Private Const mcstrFunctionID As String = "FenraNorLogin"            '自身のフォームID
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

    ''' <summary>
    ''' INI section names, one per target system; each section holds the CODE, PASS and NONPASS keys
    ''' below.
    ''' </summary>
    Private Const mcstrSaveSectionNx As String = "NX-Pro"
    Private Const mcstrSaveSectionNavi As String = "NAVI"
    Private Const mcstrSaveKeyCode As String = "CODE"
    Private Const mcstrSaveKeyPass As String = "PASS"
    ''' <summary>
    ''' Also used as the stored value: the NONPASS key is written with the literal "NONPASS", and
    ''' Shown compares against the same constant.
    ''' </summary>
    Private Const mcstrSaveKeyNonPass As String = "NONPASS"

    ''' <summary>
    ''' Filled by cmdOk_Click only after a successful list fetch, so callers read them after the
    ''' dialog closes; Load resets the first two to empty and 0.
    ''' </summary>
    Public Property fpstrLoginUserId As String
    Public Property fpintConnectSystem As Integer
    Public Property fpstrServerPath As String


    ''' <summary>
    ''' Environment settings table; only row 0 is ever read, and Shown throws if it has no rows, so
    ''' later code indexes row 0 without a check.
    ''' </summary>
    Private mdtTMFENRANORKANKYO As dstFenraNorLogin.TMFENRANORKANKYODataTable = New dstFenraNorLogin.TMFENRANORKANKYODataTable()
    Private mstrLoginDirPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\RiskAnalysis\FENRANOR"
    ''' <summary>
    ''' Per-user INI file; the directory is created lazily in saveLoginInfo.
    ''' </summary>
    Private mstrLoginInfoPath As String = mstrLoginDirPath + "\SaveCd.ini"
    ''' <summary>
    ''' Saved values as read at Shown, kept separately from the text boxes so
    ''' rdoConnect_CheckedChanged can tell whether the user has edited the fields.
    ''' </summary>
    Private mstrCodeNx As String = ""
    Private mstrPassNx As String = ""
    Private mstrCodeNavi As String = ""
    Private mstrPassNavi As String = ""
    ''' <summary>
    ''' Start True and become False in Shown when no code is saved for that system; they drive the
    ''' save checkbox's initial state.
    ''' </summary>
    Private mblnSaveNx As Boolean = True
    Private mblnSaveNavi As Boolean = True
    ''' <summary>
    ''' Latches True once a radio switch finds user-edited fields; after that, switching never
    ''' overwrites the text boxes again.
    ''' </summary>
    Private mblnChangedTxt As Boolean = False
    Private mstrNonPassNx As String = ""
    Private mstrNonPassNavi As String = ""

    ''' <summary>
    ''' フォーム Load イベント
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub FenraNorLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '画面の初期化
            Me.Text = "リスク分析シミュレーション"
            'ラベルカラー設定メソッド
            Call SetLabelColor(Me)

            Me.lblOperationMark.BackColor = SetSectionColor01()
            Me.lblOperation.ForeColor = SetSectionColor01()
            Me.pnlLoginUserId.BackColor = SetInpAreaBackColor()
            Me.pnlPassword.BackColor = SetInpAreaBackColor()

            'ボタンの画像を設定する
            SetButtonImage()

            ' Clears input and resets the public results so a reused form instance does not return
            ' stale values.
            Call txtLoginUserId.Clear()
            Call txtPassword.Clear()
            Me.fpstrLoginUserId = String.Empty
            Me.fpintConnectSystem = 0
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーム Shown イベント
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmFenraNorLogin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            Me.ActiveControl = rdoConnect1

            '環境情報テーブルデータ取得
            If Not basFenraNorLogin.Select_tmFenraNorKankyo(mdtTMFENRANORKANKYO) Then
                Exit Sub
            End If

            If mdtTMFENRANORKANKYO.Rows.Count = 0 Then
                'エラーを返す
                Dim strResultErrInfo As String = "データ連携を行うことができません。" + vbCrLf _
                                               + "各種設定・FENRANOR情報を確認してください。"
                Throw New Exception(strResultErrInfo)
            End If

            ' Password values go through unprotectPassword, which returns unreadable values as
            ' they are; without the file every saved field stays an empty string.
            If File.Exists(mstrLoginInfoPath) Then
                mstrCodeNx = CStr(GetProfileString(mcstrSaveSectionNx, mcstrSaveKeyCode, mstrLoginInfoPath))
                mstrPassNx = unprotectPassword(CStr(GetProfileString(mcstrSaveSectionNx, mcstrSaveKeyPass, mstrLoginInfoPath)))
                mstrCodeNavi = CStr(GetProfileString(mcstrSaveSectionNavi, mcstrSaveKeyCode, mstrLoginInfoPath))
                mstrPassNavi = unprotectPassword(CStr(GetProfileString(mcstrSaveSectionNavi, mcstrSaveKeyPass, mstrLoginInfoPath)))
                mstrNonPassNx = CStr(GetProfileString(mcstrSaveSectionNx, mcstrSaveKeyNonPass, mstrLoginInfoPath))
                mstrNonPassNavi = CStr(GetProfileString(mcstrSaveSectionNavi, mcstrSaveKeyNonPass, mstrLoginInfoPath))
            End If
            ' No saved code means the save checkbox starts unchecked for that system.
            If String.Empty.Equals(mstrCodeNx.ToString) Then
                mblnSaveNx = False
            End If
            If String.Empty.Equals(mstrCodeNavi.ToString) Then
                mblnSaveNavi = False
            End If

            ' Not binds tighter than And, so this is "NX set and NAVI empty". Only the configured
            ' system is selectable and pre-filled; with both set, the Else branch defaults to
            ' NX-Pro.
            If Not mdtTMFENRANORKANKYO(0).NxRenkeiDir.Equals(String.Empty) And mdtTMFENRANORKANKYO(0).NaviRenkeiDir.Equals(String.Empty) Then
                '拠点区分1の設定値が存在するが、拠点区分2の設定値はない場合
                rdoConnect1.Checked = True
                rdoConnect2.Enabled = False
                txtLoginUserId.Text = mstrCodeNx
                txtPassword.Text = mstrPassNx
                chkSaveLoginCd.Checked = mblnSaveNx
                Me.ActiveControl = txtLoginUserId
            ElseIf mdtTMFENRANORKANKYO(0).NxRenkeiDir.Equals(String.Empty) And Not mdtTMFENRANORKANKYO(0).NaviRenkeiDir.Equals(String.Empty) Then
                '拠点区分1の設定値がないが、拠点区分2の設定値は存在する場合
                rdoConnect1.Enabled = False
                rdoConnect2.Checked = True
                txtLoginUserId.Text = mstrCodeNavi
                txtPassword.Text = mstrPassNavi
                chkSaveLoginCd.Checked = mblnSaveNavi
                Me.ActiveControl = txtLoginUserId
            ElseIf mdtTMFENRANORKANKYO(0).NxRenkeiDir.Equals(String.Empty) And mdtTMFENRANORKANKYO(0).NaviRenkeiDir.Equals(String.Empty) Then
                '拠点区分1、拠点区分2の設定値がない場合
                'コントロールの無効化
                txtLoginUserId.Enabled = False
                txtPassword.Enabled = False
                cmdOk.Enabled = False
                chkSaveLoginCd.Enabled = False
                Me.ActiveControl = cmdCancel
            Else
                '上記以外の場合
                rdoConnect1.Checked = True
                rdoConnect2.Checked = False
                'ログインID、パスワードの初期値設定
                txtLoginUserId.Text = mstrCodeNx
                txtPassword.Text = mstrPassNx
                chkSaveLoginCd.Checked = mblnSaveNx
                Me.ActiveControl = txtLoginUserId
            End If

            '初期表示時の場合
            chkNonePass.Checked = False
            If rdoConnect1.Checked AndAlso mstrNonPassNx.Equals(mcstrSaveKeyNonPass) Then
                chkNonePass.Checked = True
                Call setIdPassEnable(chkNonePass.Checked)
                chkSaveLoginCd.Checked = True
            End If

            If rdoConnect2.Checked AndAlso mstrNonPassNavi.Equals(mcstrSaveKeyNonPass) Then
                chkNonePass.Checked = True
                Call setIdPassEnable(chkNonePass.Checked)
                chkSaveLoginCd.Checked = True
            End If

            'TOOLTIP設定
            setToolTip()

            ' Tab then Shift+Tab moves focus forward and back to the active control chosen above.
            Call SendKeys.Send("{TAB}")
            Call SendKeys.Send("+{TAB}")
            Me.Refresh()

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub frmFenraNorLogin_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Every key event goes to nextFocusByEnter with the form as the starting point.
        nextFocusByEnter(Me, e)
    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Try
            Dim strServerPath As String = String.Empty

            '入力項目チェック
            If chkNonePass.Checked Then
                'なにもしない
            Else
                If txtLoginUserId.Text.Equals(String.Empty) Then
                    MessageBox.Show("担当者コードを入力して下さい。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtLoginUserId.Focus()
                    Exit Sub
                End If
                If txtPassword.Text.Equals(String.Empty) Then
                    MessageBox.Show("パスワードを入力してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtPassword.Focus()
                    Exit Sub
                End If
            End If

            '現時点の連携対象(NavigatioAce)に対する顧問先リストを取得する
            Dim strResultErrInfo As String = "データ連携を行うことができません。" + vbCrLf _
                                               + "各種設定・FENRANOR情報を確認ください。"

            ' rdoConnect1 selects the NX directory; any other state, including rdoConnect2, uses
            ' the NAVI directory. An empty directory stops here with a message.
            If rdoConnect1.Checked Then
                If mdtTMFENRANORKANKYO(0).NxRenkeiDir.Equals(String.Empty) Then
                    MessageBox.Show(strResultErrInfo, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                strServerPath = mdtTMFENRANORKANKYO(0).NxRenkeiDir
            Else
                If mdtTMFENRANORKANKYO(0).NaviRenkeiDir.Equals(String.Empty) Then
                    MessageBox.Show(strResultErrInfo, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                strServerPath = mdtTMFENRANORKANKYO(0).NaviRenkeiDir
            End If

            '入力情報の保存
            Call saveLoginInfo()

            'OSから現在の稼働環境を取得
            If Environment.Is64BitOperatingSystem Then
                pbol64BitOS = True
            Else
                pbol64BitOS = False
            End If

            '連携対象システム選択のコードを設定
            Dim intConnectSystem As Integer = 0 'NX-Pro
            If rdoConnect1.Checked Then
                intConnectSystem = 0
                ' Stored in the shared global as "NxPro" or "Navi", a different spelling from the
                ' INI section names.
                pstrConnextSystem = "NxPro"
            Else
                intConnectSystem = 1
                pstrConnextSystem = "Navi"
            End If

            Dim udtParamRec As New TParamRec
            Call InitParamRec(udtParamRec)

            '入力内容の退避(ユーザーIDとパスワード)
            If chkNonePass.Checked Then
                'チェックがオンの場合
                udtParamRec.TantoCode = CInt("99999999")
                udtParamRec.PassWord = ""
            Else
                'チェックなしの場合
                udtParamRec.TantoCode = CInt(txtLoginUserId.Text.Trim())
                udtParamRec.PassWord = txtPassword.Text.Trim()
            End If
            udtParamRec.PatternNo = 1
            ' The credentials are also published to the shared globals used elsewhere.
            pintTantoCode = udtParamRec.TantoCode
            pstrPassWord = udtParamRec.PassWord

            Me.Refresh()

            Dim tKomonSakiList() As ptypKomonSakiList = Nothing
            Dim lngCnt As Integer = 0
            ' On failure the dialog stays open and pblnFenraNorLoginRes is not set here.
            If Not PracticeKomonSakiList(strServerPath, udtParamRec, tKomonSakiList, lngCnt) Then
                Exit Sub
            End If

            pintKomonSakiListCnt = lngCnt
            ' Resizes the global array to exactly lngCnt entries (indices 0 to lngCnt - 1); for
            ' example, 3 clients give indices 0 to 2, and 0 clients give an empty array.
            ReDim Preserve pudtKomonSakiList(lngCnt - 1)
            For i As Integer = 0 To lngCnt - 1 Step 1
                pudtKomonSakiList(i) = tKomonSakiList(i)
            Next

            ' In no-password mode this is the cleared text box, so an empty string is returned.
            fpstrLoginUserId = txtLoginUserId.Text
            fpintConnectSystem = intConnectSystem
            fpstrServerPath = strServerPath

            ' The result flag is set only here and in cmdCancel_Click; closing through the window
            ' frame sets neither.
            pblnFenraNorLoginRes = True
            Me.Close()
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Marks the login as not done; the public properties keep whatever Load set.
    ''' </summary>
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        pblnFenraNorLoginRes = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both radio buttons share text key Txt01 and both text boxes share Txt02. Exceptions are
    ''' rethrown to the caller, which is Shown's catch.
    ''' </summary>
    Private Sub setToolTip()
        Try
            Dim tooTip = Me.ToolTip1

            tooTip.SetToolTip(rdoConnect1, GetToolTipText("FenraNorLogin.Txt01", "1").Trim())
            tooTip.SetToolTip(rdoConnect2, GetToolTipText("FenraNorLogin.Txt01", "1").Trim())
            tooTip.SetToolTip(txtLoginUserId, GetToolTipText("FenraNorLogin.Txt02", "1").Trim())
            tooTip.SetToolTip(txtPassword, GetToolTipText("FenraNorLogin.Txt02", "1").Trim())
            tooTip = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Each control group gets its own auto-pop delay from GetToolTipText, converted through
    ''' Decimal; a non-numeric text throws and is shown as an error.
    ''' </summary>
    Private Sub rdoConnect_MouseEnter(sender As Object, e As EventArgs) Handles rdoConnect1.MouseEnter, rdoConnect2.MouseEnter
        Try
            'コントロール上にマウスカーソルがある時間
            ToolTip1.AutoPopDelay = CType(GetToolTipText("FenraNorLogin.Sec01", "1"), Decimal)
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub usrIdPass_MouseEnter(sender As Object, e As EventArgs) Handles txtLoginUserId.MouseEnter, txtPassword.MouseEnter
        Try
            'コントロール上にマウスカーソルがある時間
            ToolTip1.AutoPopDelay = CType(GetToolTipText("FenraNorLogin.Sec02", "1"), Decimal)
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub control_MouseLeave(sender As Object, e As EventArgs) Handles _
                rdoConnect1.MouseLeave, rdoConnect2.MouseLeave, _
                txtLoginUserId.MouseLeave, txtPassword.MouseLeave
        Try
            'コントロール上にマウスカーソルがある時間
            ToolTip1.AutoPopDelay = CType(GetToolTipText(mcstrDefaultValue, "1"), Decimal)
            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Acts only when the click actually changes the selection, setting both buttons explicitly and
    ''' then running the credential swap; rdoConnect2_Click mirrors this.
    ''' </summary>
    Private Sub rdoConnect1_Click(sender As Object, e As EventArgs) Handles rdoConnect1.Click
        If rdoConnect2.Checked = True Then
            rdoConnect1.Checked = True
            rdoConnect2.Checked = False
            rdoConnect_CheckedChanged()
        End If
    End Sub

    Private Sub rdoConnect2_Click(sender As Object, e As EventArgs) Handles rdoConnect2.Click
        If rdoConnect1.Checked = True Then
            rdoConnect1.Checked = False
            rdoConnect2.Checked = True
            rdoConnect_CheckedChanged()
        End If
    End Sub

    ''' <summary>
    ''' Swaps in the other system's saved code, password and save flag only when the boxes still
    ''' hold exactly the current system's saved pair. For example, saved NX "100"/"a" and NAVI
    ''' "200"/"b": switching to NAVI while the boxes show "100"/"a" fills "200"/"b". If they show
    ''' "105", nothing changes and mblnChangedTxt latches, so later switches leave the boxes alone.
    ''' </summary>
    Private Sub rdoConnect_CheckedChanged()
        Try
            If mblnChangedTxt = False Then
                If rdoConnect2.Checked = True Then
                    If mstrCodeNx.Equals(txtLoginUserId.Text) AndAlso _
                       mstrPassNx.Equals(txtPassword.Text) Then
                        txtLoginUserId.Text = mstrCodeNavi
                        txtPassword.Text = mstrPassNavi
                        chkSaveLoginCd.Checked = mblnSaveNavi

                    Else
                        mblnChangedTxt = True
                    End If
                ElseIf rdoConnect1.Checked = True Then
                    If mstrCodeNavi.Equals(txtLoginUserId.Text) AndAlso _
                       mstrPassNavi.Equals(txtPassword.Text) Then
                        txtLoginUserId.Text = mstrCodeNx
                        txtPassword.Text = mstrPassNx
                        chkSaveLoginCd.Checked = mblnSaveNx
                    Else
                        mblnChangedTxt = True
                    End If
                End If
            End If
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With the save box checked, only the selected system's section is written, so the other
    ''' system's saved entries are kept. Unchecked clears every key of both sections.
    ''' </summary>
    Private Sub saveLoginInfo()
        Try
            If chkSaveLoginCd.Checked Then
                ' CreateDirectory does nothing if the folder already exists; it is only attempted
                ' when the file is absent.
                If Not File.Exists(mstrLoginInfoPath) Then
                    Directory.CreateDirectory(mstrLoginDirPath)
                End If
                If rdoConnect1.Checked Then
                    Call WritePrivateProfileString(mcstrSaveSectionNx, mcstrSaveKeyCode, txtLoginUserId.Text.ToString(), mstrLoginInfoPath)
                    ' The password is stored through protectPassword, so an empty password is
                    ' written as empty text.
                    Call WritePrivateProfileString(mcstrSaveSectionNx, mcstrSaveKeyPass, protectPassword(txtPassword.Text.ToString()), mstrLoginInfoPath)
                    If chkNonePass.Checked Then
                        Call WritePrivateProfileString(mcstrSaveSectionNx, mcstrSaveKeyNonPass, mcstrSaveKeyNonPass, mstrLoginInfoPath)
                    Else
                        ' Writes Nothing for NONPASS so Shown no longer finds the flag value for
                        ' this section.
                        Call WritePrivateProfileString(mcstrSaveSectionNx, mcstrSaveKeyNonPass, Nothing, mstrLoginInfoPath)
                    End If
                ElseIf rdoConnect2.Checked Then
                    Call WritePrivateProfileString(mcstrSaveSectionNavi, mcstrSaveKeyCode, txtLoginUserId.Text.ToString(), mstrLoginInfoPath)
                    Call WritePrivateProfileString(mcstrSaveSectionNavi, mcstrSaveKeyPass, protectPassword(txtPassword.Text.ToString()), mstrLoginInfoPath)
                    If chkNonePass.Checked Then
                        Call WritePrivateProfileString(mcstrSaveSectionNavi, mcstrSaveKeyNonPass, mcstrSaveKeyNonPass, mstrLoginInfoPath)
                    Else
                        Call WritePrivateProfileString(mcstrSaveSectionNavi, mcstrSaveKeyNonPass, Nothing, mstrLoginInfoPath)
                    End If
                End If
            Else
                ' Unchecking clears both systems, including the NONPASS flags, not only the
                ' selected one.
                Call WritePrivateProfileString(mcstrSaveSectionNx, mcstrSaveKeyCode, Nothing, mstrLoginInfoPath)
                Call WritePrivateProfileString(mcstrSaveSectionNx, mcstrSaveKeyPass, Nothing, mstrLoginInfoPath)
                Call WritePrivateProfileString(mcstrSaveSectionNavi, mcstrSaveKeyCode, Nothing, mstrLoginInfoPath)
                Call WritePrivateProfileString(mcstrSaveSectionNavi, mcstrSaveKeyPass, Nothing, mstrLoginInfoPath)
                'Add Start 2020/10/12 ID認証無しチェックボックス外した場合の不具合対応
                Call WritePrivateProfileString(mcstrSaveSectionNx, mcstrSaveKeyNonPass, Nothing, mstrLoginInfoPath)
                Call WritePrivateProfileString(mcstrSaveSectionNavi, mcstrSaveKeyNonPass, Nothing, mstrLoginInfoPath)
                'Add End   2020/10/12 ID認証無しチェックボックス外した場合の不具合対応
            End If

        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try

    End Sub


    ''' <summary>
    ''' Encrypts with Windows DPAPI for the current user with no extra entropy and Base64-encodes
    ''' the result for the INI; null or empty is returned unchanged.
    ''' </summary>
    Private Function protectPassword(ByVal strPass As String) As String
        If String.IsNullOrEmpty(strPass) Then
            Return strPass
        End If
        Dim bytData As Byte() = ProtectedData.Protect(Encoding.UTF8.GetBytes(strPass), Nothing, DataProtectionScope.CurrentUser)
        Return Convert.ToBase64String(bytData)
    End Function

    ''' <summary>
    ''' Reverses protectPassword. A value that is not Base64 or cannot be decrypted for this user
    ''' comes back unchanged, so such a stored password is still shown rather than raising an error.
    ''' </summary>
    Private Function unprotectPassword(ByVal strStored As String) As String
        If String.IsNullOrEmpty(strStored) Then
            Return strStored
        End If
        Try
            Dim bytData As Byte() = ProtectedData.Unprotect(Convert.FromBase64String(strStored), Nothing, DataProtectionScope.CurrentUser)
            Return Encoding.UTF8.GetString(bytData)
        Catch ex As FormatException
            Return strStored
        Catch ex As CryptographicException
            Return strStored
        End Try
    End Function

    Private Sub chkNonePass_CheckedChanged(sender As Object, e As EventArgs) Handles chkNonePass.CheckedChanged
        ' Runs for user clicks and also when Shown sets Checked in code.
        setIdPassEnable(CType(sender, CheckBox).Checked)
    End Sub

    ''' <summary>ID,パスワードの入力可否設定を行う</summary>
    ''' <param name="isTarget">操作対象のブール値</param>
    ''' <remarks></remarks>
    Private Sub setIdPassEnable(isTarget As Boolean)

        ' Both branches clear the fields; only Enabled differs. Turning no-password mode off
        ' therefore also leaves the fields empty for fresh input.
        If isTarget Then
            Call txtLoginUserId.Clear()
            Call txtPassword.Clear()
            txtLoginUserId.Enabled = False
            txtPassword.Enabled = False
        Else
            Call txtLoginUserId.Clear()
            Call txtPassword.Clear()
            txtLoginUserId.Enabled = True
            txtPassword.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ボタンの画像を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonImage()

        '戻りボタン
        cmdOk.BackgroundImage = My.Resources.button_1_off
        cmdCancel.BackgroundImage = My.Resources.button_1_off
    End Sub

    ''' <summary>
    ''' Hover styling: MouseMove shows the "on" image and MouseLeave restores "off"; sender is
    ''' late-bound to reach BackgroundImage.
    ''' </summary>
    Private Sub Button_MouseLeave(sender As Object, e As EventArgs) Handles cmdOk.MouseLeave, cmdCancel.MouseLeave
        Try
            sender.BackgroundImage = My.Resources.button_1_off
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

    '2020/05/21 cmdCancelボタンのバグを修正 begin
    Private Sub Button_MouseMove(sender As Object, e As MouseEventArgs) Handles cmdOk.MouseMove, cmdCancel.MouseMove
        Try
            sender.BackgroundImage = My.Resources.button_1_on
            '2020/05/21 cmdCancelボタンのバグを修正 end
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

End Class
