''' <summary>
''' Hosts the risk-analysis simulation for one analysis record and switches the screens shown in its
''' pnlMain panel. When first shown it reads the simulation start code for the current license
''' number and analysis serial: code "1" opens the first top screen with the menus locked, and any
''' other code opens the second top screen. Each menu handler sets the breadcrumb text in
''' Common.pstrDspOperation and calls LoadForm, which creates the child form from its class name,
''' passes it fpParams, and either embeds it in pnlMain (tracked in mobjDspForm) or opens it as a
''' separate window. SimulationTopSetEnabled then sets the top button and the cmdMenu2 dropdown from
''' the start code and the embedded form. On close, mblnFormClosed decides whether the embedded form
''' is closed and this analysis's entries are removed from Common.ptypParam.
''' </summary>
Public Class frmAnalysisMain

    '==========================================
    ' ユーザー定数
    '==========================================
    Private Const mcstrCmdMenu1Text As String = "顧問先情報設定"              'コマンドボタン１テキスト
    Private Const mcstrCmdMenu2Text As String = "シミュレーション"            'コマンドボタン２テキスト
    Private Const mcstrCmdSimulationTopText As String = "シミュレーショントップへ" 'TOPへボタンテキスト

    ''' <summary>
    ''' Breadcrumb prefixes written to Common.pstrDspOperation by the menu handlers, usually
    ''' followed by " ＞ ".
    ''' </summary>
    Private Const mcstrProcNameKomonInfo As String = "顧問先情報設定"
    Private Const mcstrProcNameZaiBunseki As String = "財務諸表分析"
    Private Const mcstrProcNameSimulation As String = "個別シミュレーション"
    Private Const mcstrProcNameJigHosho As String = "事業継続保障対策"
    Private Const mcstrProcNameTaishoku As String = "役員退職金対策"
    Private Const mcstrProcNameZaiKyouka As String = "財務強化対策"
    Private Const mcstrProcNameJisyakabuGaisan As String = "自社株概算評価額"

    ''' <summary>
    ''' LoadForm turns these into type names by prefixing this class's namespace, so each must match
    ''' a form class name exactly; mcstrFrmNameKomInfo is also compared with the displayed form's
    ''' Name in SimulationTopSetEnabled.
    ''' </summary>
    Private Const mcstrFrmNameSimulationTop01 As String = "frmSimulationTop01"
    Private Const mcstrFrmNameSimulationTop02 As String = "frmSimulationTop02"
    Private Const mcstrFrmNameKomInfo As String = "frmKomInfo"
    Private Const mcstrFrmNameZaiBunseki As String = "frmZaiBunseki"
    Private Const mcstrFrmNameJigHoshou01 As String = "frmJigHoshou01"
    Private Const mcstrFrmNameJigHoshou04 As String = "frmJigHoshou04"
    Private Const mcstrFrmNameJigHoshou03 As String = "frmJigHoshou03"
    Private Const mcstrFrmNameTaishoku01 As String = "frmTaishoku01"
    Private Const mcstrFrmNameZaiKyouka01 As String = "frmZaiKyouka01"
    Private Const mcstrFrmNameZaiKyouka02 As String = "frmZaiKyouka02"
    Private Const mcstrFrmNameZaiKyouka03 As String = "frmZaiKyouka03"
    Private Const mcstrFrmNameYakuinHoshou As String = "frmYakuinHoshou"
    Private Const mcstrFrmNameJisyakabuGaisan As String = "frmKabuGaisan"
    Private Const mcstrFrmNameTeianReport As String = "frmTeianReport"

    ''' <summary>
    ''' Passed to LoadForm as an Integer to pick how the created form is shown; only PnlMain and
    ''' PnlMainKom replace the form held in mobjDspForm.
    ''' </summary>
    Private Enum enDspFormType As Integer
        PnlMain = 0     'メインフォームのpnlMainにロード
        PnlMainKom         '顧問先情報設定のフォームをメインフォームのpnlMainにロード
        SubWin          'サブウィンドウを開く
        Dialog          'ダイアログを開く
    End Enum

    '==========================================
    ' 変数宣言
    '==========================================
    Private mblnFormClosed As Boolean      'メインフォームを閉じるかのフラグ
    ''' <summary>
    ''' Start code: "1" is the new-creation flow and "2" the selection flow. It is read in Shown and
    ''' forced to "2" by SetToolStripDropDown; the menu handlers show the top button only when it is
    ''' "2".
    ''' </summary>
    Private mstrSimulationStartKbnCd As String
    ''' <summary>
    ''' Passed ByRef to LoadForm so the Common loader routines can replace it with the newly
    ''' embedded form; Nothing until the first panel form loads.
    ''' </summary>
    Private mobjDspForm As Form            'pnlMainに表示中のフォーム用オブジェクト

    Private Sub FrmAnalysisMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' True means a later FormClosing will close the embedded form and prune
            ' Common.ptypParam; error paths set it to False so that cleanup is skipped.
            mblnFormClosed = True
            mobjDspForm = Nothing

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)
            ' A failed initialisation closes the window without the close-time cleanup.
            mblnFormClosed = False
            Me.Close()
            Exit Sub

        End Try

    End Sub


    '   機能      : フォームの処理実行（初期処理）
    '   返り値    : なし
    '   機能説明  : 起動時の初回処理です
    '   備考      : 
    Private Sub frmAnalysisMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' Work that touches the database and loads child forms runs here rather than in Load,
        ' after the window is on screen.
        Try
            'ボタンの色を変更します
            lblBtnBackColor.BackColor = Common.SetInpAreaBackColor

            '各ボタンにイメージを設定する
            SetButtonImage()

            'システム名、フォームタイトルを表示する---------
            Me.lblSysTitle.Text = "リスク分析シミュレーション"
            Me.Text = "提案書ファイル作成"

            '提案書名称設定
            lblTeianshoNM.Text = fpParams.strTeianshoNm

            'シミュレーション開始区分取得
            If basAnalysisMain.Select_SimulationStartKbn(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mstrSimulationStartKbnCd) = False Then
                mblnFormClosed = False
                Me.Close()
                Exit Sub

            End If

            ' New-creation mode: menu 1 is blanked and disabled and menu 2 is hidden, so the first
            ' top screen is the only way forward until SetToolStripDropDown switches modes.
            If mstrSimulationStartKbnCd.Equals("1") Then

                'シミュレーション開始区分が新規作成だった場合はTOP１へ遷移し操作メニュー非活性
                Me.cmdMenu1.Text = String.Empty
                Me.cmdMenu1.Enabled = False
                Me.cmdMenu2.Visible = False
                ' With False this only hides the top button and sets the empty dropdown, so it
                ' does not depend on mobjDspForm being loaded yet.
                Call SimulationTopSetEnabled(False)
                Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameSimulationTop01, fpParams)

            Else

                'シミュレーション開始区分が選択だった場合はTOP２へ遷移
                Call SimulationTopSetEnabled(False)
                Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameSimulationTop02, fpParams)

            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)
            mblnFormClosed = False
            Me.Close()
            Exit Sub

        End Try

    End Sub

    '   機能      : フォームクロース時処理
    '   返り値    : なし
    '   機能説明  : 開いているフォームがクローズされる前に初期化を行います
    '   備考      : フォームクローズ時処理（メインフォームの閉じる解除）を行います
    Private Sub frmAnalysisMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Try

            ' Cleanup is skipped when an error path cleared the flag.
            If mblnFormClosed Then

                '開いているフォームがある場合は、クローズする
                If mobjDspForm IsNot Nothing Then mobjDspForm.Close()
                ' If the embedded form is still alive after Close (for example because its own
                ' closing was cancelled), the main window's close is cancelled too, and the
                ' parameter entry is kept until a later close succeeds.
                If mobjDspForm IsNot Nothing AndAlso mobjDspForm.IsDisposed = False Then

                    e.Cancel = True

                Else

                    ' Runs only after the embedded form is gone or when none was loaded.
                    DeleteParam()

                End If

            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「閉じる」ボタン押下時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : フォームを閉じる
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click

        ' Goes through FormClosing, so the child-close and parameter cleanup apply here as well.
        Me.Close()

    End Sub

    '   機能      : 「1-1.条件設定」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M1Item1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1Item1.Click

        Try
            ' Every customer-info item uses the same prefix; the section is chosen by the selector
            ' string passed to LoadForm.
            Common.pstrDspOperation = mcstrProcNameKomonInfo & " ＞ "
            ' PnlMainKom with selector "1"; items 1-6 pass their own digit, and frmKomInfo
            ' receives it through Common.LoadDspMainForm_KomonInfo.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMainKom, mcstrFrmNameKomInfo, fpParams, "1")
            ' Called after LoadForm so that SimulationTopSetEnabled sees the newly embedded form
            ' when it picks the dropdown.
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「1-2.名称/所在地」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M1Item2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1Item2.Click

        Try
            Common.pstrDspOperation = mcstrProcNameKomonInfo & " ＞ "
            ' Selector "2" opens the second customer-info section.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMainKom, mcstrFrmNameKomInfo, fpParams, "2")
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub


    '   機能      : 「1-3.代表者情報」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M1Item3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1Item3.Click

        Try
            Common.pstrDspOperation = mcstrProcNameKomonInfo & " ＞ "
            ' Selector "3".
            Call LoadForm(mobjDspForm, enDspFormType.PnlMainKom, mcstrFrmNameKomInfo, fpParams, "3")
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub


    '   機能      : 「1-4.役員情報」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M1Item4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1Item4.Click

        Try
            Common.pstrDspOperation = mcstrProcNameKomonInfo & " ＞ "
            ' Selector "4".
            Call LoadForm(mobjDspForm, enDspFormType.PnlMainKom, mcstrFrmNameKomInfo, fpParams, "4")
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「1-5.法人情報」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M1Item5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1Item5.Click

        Try
            Common.pstrDspOperation = mcstrProcNameKomonInfo & " ＞ "
            ' Selector "5".
            Call LoadForm(mobjDspForm, enDspFormType.PnlMainKom, mcstrFrmNameKomInfo, fpParams, "5")
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「1-6.財務情報」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M1Item6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1Item6.Click

        Try
            Common.pstrDspOperation = mcstrProcNameKomonInfo & " ＞ "
            ' Selector "6".
            Call LoadForm(mobjDspForm, enDspFormType.PnlMainKom, mcstrFrmNameKomInfo, fpParams, "6")
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : フォームのロード
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Private Sub LoadForm(ByRef robjDspForm As Form, ByVal vintDspType As Integer, ByVal vstrFormName As String, _
                             ByVal vtypParam As FormParams, Optional ByVal vstrScreenSel As String = "Default")

        ' A blank name does nothing, and the current form stays displayed.
        If vstrFormName.Trim.Equals(String.Empty) Then

            Exit Sub

        End If

        Dim objPopForm As System.Runtime.Remoting.ObjectHandle
        Dim _dummy As frmBaseForm = New frmBaseForm()

        Try
            ' A null assembly name makes Activator search the executing assembly; the type name is
            ' the namespace plus the form name, e.g. namespace N with "frmZaiBunseki" gives
            ' "N.frmZaiBunseki". An unknown name throws and falls into the Catch below.
            objPopForm = System.Activator.CreateInstance(Nothing, Me.GetType().Namespace & "." & vstrFormName)

            ' The created form must derive from frmBaseForm, because fpParams is set through that
            ' type; any other class throws InvalidCastException here.
            _dummy = DirectCast(objPopForm.Unwrap(), frmBaseForm)


            '変数にパラメータを設定
            _dummy.fpParams = vtypParam

            Select Case vintDspType

                Case enDspFormType.PnlMain

                    ' The Common helper embeds the form in pnlMain and updates robjDspForm, which
                    ' is mobjDspForm, through the ByRef argument.
                    Common.LoadDspMainForm(pnlMain, robjDspForm, _dummy)

                Case enDspFormType.PnlMainKom

                    ' "Default" acts as the no-selector marker: PnlMainKom without a section
                    ' number loads nothing.
                    If Not vstrScreenSel.Equals("Default") Then

                        ' The cast means PnlMainKom only works with the frmKomInfo form name.
                        Common.LoadDspMainForm_KomonInfo(pnlMain, robjDspForm, DirectCast(_dummy, frmKomInfo), vstrScreenSel)

                    End If

                Case enDspFormType.SubWin

                    ' Modeless window; it is not stored in robjDspForm, so the panel form and
                    ' FormClosing ignore it.
                    _dummy.Show()

                Case enDspFormType.Dialog

                    ' Blocks until the dialog closes, so the caller's next statements run only
                    ' after the user dismisses it.
                    _dummy.ShowDialog()


            End Select

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

            ' A second message follows the general error display: "cannot switch" for panel loads
            ' and "cannot display" for windows.
            Select Case vintDspType

                Case enDspFormType.PnlMain, enDspFormType.PnlMainKom

                    MsgBox("フォームを切り替えられません。" & vbCrLf & exp.Message, MsgBoxStyle.Critical, My.Application.Info.AssemblyName)

                Case Else

                    MsgBox("フォームを表示できません。" & vbCrLf & exp.Message, MsgBoxStyle.Critical, My.Application.Info.AssemblyName)

            End Select

        End Try

    End Sub

    ''' <summary>
    ''' 顧問先情報設定ドロップダウンを活性化
    ''' </summary>
    ''' <remarks>
    ''' <history>
    ''' </history>
    ''' </remarks>
    Public Sub SetToolStripDropDown()
        ' Switches from new-creation to selection layout: menu 1 gets its text and is enabled, and
        ' menu 2 appears.
        Me.cmdMenu1.Text = mcstrCmdMenu1Text
        Me.cmdMenu1.Enabled = True
        Me.cmdMenu2.Visible = True
        Me.cmdSimulationTop.Visible = True

        ' From now on the menu handlers treat this window as being in selection mode.
        mstrSimulationStartKbnCd = "2"
        ' The second top screen replaces the embedded form. The SimulationTopSetEnabled(False)
        ' call that follows hides cmdSimulationTop again, so its final visibility is hidden.
        Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameSimulationTop02, fpParams)
        Call SimulationTopSetEnabled(False)

    End Sub

    '   機能      : 「5.ヘルプ」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click

        Try
            '「.chm」ファイルを表示する
            Common.OutputHelp()
        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try


    End Sub

    '   機能      : TOP画面ボタンクリック時イベント
    '   返り値    : なし
    '   機能説明  :
    '   備考      : TOP画面ボタンが見えている場合処理
    Private Sub cmdSimulationTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSimulationTop.Click

        Try

            ' Reloads the second top screen into pnlMain; the top button and the dropdown keep the
            ' state they had.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameSimulationTop02, fpParams)

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub


    '   機能      : シミュレーション選択時の表示制御やシミュレーション項目を選択できる状態かどうか
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Private Sub SimulationTopSetEnabled(ByVal vbolEnabled As Boolean)

        ' The dropdown is chosen from the form that was just embedded, so callers must run this
        ' after LoadForm.
        If vbolEnabled Then

            'シミュレーションTOPボタンが表示状態にする
            Me.cmdSimulationTop.Visible = True

            'シミュレーションメニューボタンが押下された場合の中身を
            '「Dropdownの中身なし」「顧問先情報設定」「シミュレーション」何れかを状態により分岐する
            If mobjDspForm Is Nothing Then

                ' No panel form yet: ContextMenuStrip2 is used, the same as for simulation
                ' screens.
                Me.cmdMenu2.DropDown = ContextMenuStrip2

            ElseIf mobjDspForm.Name.Equals(mcstrFrmNameKomInfo) Then

                ' The customer-info form is detected by its Name, so renaming that form's Name
                ' would change which menu appears here.
                Me.cmdMenu2.DropDown = Me.ContextMenuStrip1

            Else

                Me.cmdMenu2.DropDown = Me.ContextMenuStrip2

            End If

        Else

            'シミュレーションTOPボタンを非表示にする
            Me.cmdSimulationTop.Visible = False

            'シミュレーションメニューボタンが押下されてもドロップダウンの中身なしに設定
            Me.cmdMenu2.DropDown = Me.ContextMenuStrip2

        End If

    End Sub

    '   機能      : paramの先頭を削除
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Private Sub DeleteParam()

        ' Rebuilds Common.ptypParam without every entry whose decBunsekiRenban equals this
        ' window's. For example, serials 1,2,1,3 with current serial 1 become 2,3.
        Dim lngNewIdx As Integer = 0
        Dim tmpParms() As FormParams = Nothing

        ' No shared parameter array means nothing to remove.
        If Not Common.ptypParam Is Nothing Then

            For lngIdx As Integer = 0 To Common.ptypParam.Length - 1

                If Common.ptypParam(lngIdx).decBunsekiRenban <> fpParams.decBunsekiRenban Then

                    ' Grows the new array by one slot for each entry kept.
                    ReDim Preserve tmpParms(lngNewIdx)
                    tmpParms(lngNewIdx) = New FormParams
                    tmpParms(lngNewIdx) = Common.ptypParam(lngIdx)
                    lngNewIdx += 1

                End If

            Next

            ' Cleared first, so if every entry matched the current serial (tmpParms still Nothing)
            ' the shared array stays Nothing.
            Common.ptypParam = Nothing

            If Not tmpParms Is Nothing Then

                ReDim Common.ptypParam(tmpParms.Length - 1)
                ' The shared array ends up referring to the rebuilt array.
                Common.ptypParam = tmpParms

            End If

        End If

    End Sub

    '   機能      : 各ボタンにイメージを設定する
    '   返り値    : なし
    '   機能説明  : 
    '   備考      : 
    Private Sub SetButtonImage()
        'イメージリソースの取り出し
        Me.cmdMenu1.BackgroundImage = My.Resources.button_1_off
        ' All five buttons start with the "off" image, the same image MouseLeave restores.
        Me.cmdMenu2.BackgroundImage = My.Resources.button_1_off
        Me.cmdSimulationTop.BackgroundImage = My.Resources.button_1_off
        Me.cmdHelp.BackgroundImage = My.Resources.button_1_off
        Me.cmdClose.BackgroundImage = My.Resources.button_1_off

    End Sub

    '   機能      : マウスがボタンから離れた時のイベント(シミュレーション用ボタン)
    '   返り値    : なし
    '   機能説明  : マウスがボタンから離れた時にイメージを通常状態へ変更する
    '   備考      : 
    Private Sub Button_MouseLeave(ByVal sender As Object, _
                                 ByVal e As System.EventArgs) Handles cmdMenu1.MouseLeave, cmdMenu2.MouseLeave, _
                          cmdSimulationTop.MouseLeave, cmdHelp.MouseLeave, cmdClose.MouseLeave

        ' sender is typed Object, so BackgroundImage is set through late binding on whichever
        ' button raised the event.
        Try
            'リソースから選択時になれば反転するイメージのBitmapを取得し、ボタンに設定
            sender.BackgroundImage = My.Resources.button_1_off

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try
    End Sub

    '   機能      : マウスをボタンに重ねた時のイベント(シミュレーション用ボタン)
    '   返り値    : なし
    '   機能説明  : マウスをボタンに重ねた時にイメージを選択状態へ変更する
    '   備考      : マウスポインタを通常状態に変更する('ハンドポインタへ変更)
    Private Sub Button_MouseMove(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.MouseEventArgs) _
                                 Handles cmdMenu1.MouseMove, cmdMenu2.MouseMove, _
                                 cmdSimulationTop.MouseMove, cmdHelp.MouseMove, cmdClose.MouseMove

        ' Runs on every mouse move over a button and sets the "on" image each time; MouseLeave
        ' sets it back.
        Try

            'リソースから選択時になれば反転するイメージのBitmapを取得し、ボタンに設定
            sender.BackgroundImage = My.Resources.button_1_on

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「分析」> 「財務指標分析」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item1_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item1_1.Click

        Try

            ' Top-level analysis screens clear the breadcrumb instead of setting a prefix.
            Common.pstrDspOperation = String.Empty
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameZaiBunseki, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub


    '   機能      : 「分析」> 「自社株式概算評価額」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item1_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item1_2.Click

        Try

            ' Unlike the other items, no " ＞ " suffix is appended to this breadcrumb.
            Common.pstrDspOperation = mcstrProcNameJisyakabuGaisan
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameJisyakabuGaisan, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「対策」> 「事業継続保障対策」> 「簡易計算書」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item2_1_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item2_1_1.Click

        Try

            ' Same text as mcstrProcNameJigHosho, written as a literal.
            Common.pstrDspOperation = "事業継続保障対策 ＞ "
            ' The simple calculation sheet opens frmJigHoshou04, while the simple method
            ' (M2Item2_1_3) opens frmJigHoshou01.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameJigHoshou04, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「対策」> 「事業継続保障対策」> 「簿価時価法」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item2_1_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item2_1_2.Click

        Try

            Common.pstrDspOperation = "事業継続保障対策 ＞ "
            ' Book/market value method screen.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameJigHoshou03, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「対策」> 「役員退職金対策」> 「功績倍率法」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item2_2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item2_2_1.Click

        Try

            Common.pstrDspOperation = "役員退職金対策 ＞ "
            ' Officer retirement measures open frmTaishoku01 in the panel.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameTaishoku01, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「対策」> 「事業継続保障対策」> 「簡易式」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item2_1_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item2_1_3.Click

        Try

            Common.pstrDspOperation = mcstrProcNameJigHosho & " ＞ "
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameJigHoshou01, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「対策」> 「事業継続保障対策」> 「役員ごとの必要保障額」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item2_1_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item2_1_4.Click

        Try

            Common.pstrDspOperation = mcstrProcNameJigHosho & " ＞ "
            ' Opened as a modal dialog, so mobjDspForm keeps the panel form and the top-button
            ' update below runs after the dialog closes.
            Call LoadForm(mobjDspForm, enDspFormType.Dialog, mcstrFrmNameYakuinHoshou, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「対策」> 「財務強化対策」> 「簡易式」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item2_3_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item2_3_1.Click

        Try

            Common.pstrDspOperation = mcstrProcNameZaiKyouka & " ＞ "
            ' Financial strengthening, simple method.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameZaiKyouka01, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「対策」> 「財務強化対策」> 「保険加入シミュレーション」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item2_3_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item2_3_2.Click

        Try

            Common.pstrDspOperation = mcstrProcNameZaiKyouka & " ＞ "
            ' Insurance enrolment simulation screen.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameZaiKyouka02, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「対策」> 「財務強化対策」> 「戦略資金の算定」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item2_3_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item2_3_3.Click

        Try

            Common.pstrDspOperation = mcstrProcNameZaiKyouka & " ＞ "
            ' Strategic fund calculation screen.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameZaiKyouka03, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「印刷」>「印刷」選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item3_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item3_1.Click

        Try
            Common.pstrDspOperation = String.Empty
            ' The print screen is embedded in the panel like the analysis screens, with an empty
            ' breadcrumb.
            Call LoadForm(mobjDspForm, enDspFormType.PnlMain, mcstrFrmNameTeianReport, fpParams)
            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        End Try

    End Sub

    '   機能      : 「おまかせ提案書作成」 選択時処理
    '   返り値    : なし
    '   機能説明  :
    '   備考      : 
    Public Sub M2Item3_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2Item3_2.Click

        Try

            'オープン時にカーソルを砂時計にする
            Me.Cursor = Cursors.WaitCursor

            'おまかせ提案書出力処理
            Call basOmakaseReport.funcOmakaseReport(fpParams)

            If mstrSimulationStartKbnCd.Equals("2") Then
                Call SimulationTopSetEnabled(True)
            End If

        Catch exp As Exception

            Common.ShowExErrorMsg(exp)

        Finally

            ' Runs even when the report throws, so the cursor is always restored.
            Me.Cursor = Cursors.Default

        End Try

    End Sub

End Class
