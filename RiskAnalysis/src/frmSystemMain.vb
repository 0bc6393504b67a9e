' Runs the top menu window of the risk analysis program. On load it makes sure the system
' parameter row exists, then fills the version, setup and last-use labels, and decides from the
' office, condition and link masters whether the creation buttons appear and which creation path
' applies. Creating an analysis either imports seven period slots of accounting data through the
' FenraNor dialogs into a new analysis header and its linked tables, or writes a demo header with
' fixed values; copying duplicates an existing analysis under a new header number, and editing
' reopens one. Every path that opens an analysis appends a FormParams entry to the shared
' ptypParam array and hands that last entry to a new frmAnalysisMain. Much state is shared through
' module-level variables (pudtParamRec, pudtKomonSaki, pudtKiKaikeiData and the dialog result
' flags), so the order of calls inside each handler matters.
Imports System.IO
Imports System.Threading
Imports System.Globalization
Imports GrapeCity.Win.Editors.Extenders
Imports GrapeCity.Win.PlusPak.Extenders
Imports GrapeCity.Win.Editors
Imports RiskAnalysis.DBAccess

Public Class frmSystemMain

    '-----------------------------------------------------------------------
    ' 定数
    '-----------------------------------------------------------------------
    Private Const mcstLblManualText_Manual As String = "【マニュアル操作版】"
    ''' <summary>
    ''' These constants are compared with lblManual.Text in M1Item1_Click, so they decide between
    ''' the demo and the FENRANOR creation paths.
    ''' </summary>
    Private Const mcstLblManualText_FenraNor As String = "【FENRANOR連携版】"

    '-----------------------------------------------------------------------
    ' プロパティ
    '-----------------------------------------------------------------------
    Public Property fpstrLicenseNo As String
    ''' <summary>
    ''' Both properties are filled in frmSystemMain_Load: the license number from the first system
    ''' parameter row, and this mode as a fixed 1. fpstrLicenseNo keys every analysis header and
    ''' linked-table call below. SetJimushoName appends DairitenNo only when this mode is 0, and
    ''' each FormParams built here copies the mode into intDairitenMode.
    ''' </summary>
    Public Property fpintDairitenMode As Integer

    '-----------------------------------------------------------------------
    ' フォームのメンバー定義
    '-----------------------------------------------------------------------
    'フォームのクローズ可能フラグ
    Dim mblnFormClosed As Boolean = False

    '-----------------------------------------------------------------------
    ' フォームロード時
    '-----------------------------------------------------------------------
    Private Sub frmSystemMain_Load(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the system parameter table. When it is empty, InsertSystemInfo creates the row and
        ' the table is read again; a failed insert or re-read closes the form at once.
        ' mblnFormClosed is set to True only after this succeeds, so a close caused by a failure
        ' here skips the unsaved-changes prompt in FormClosing.
        Try
            ' From here on, number and date conversions on this thread (CStr, CDec, CInt,
            ' ToString) follow en-US rules, for example the decimal point in the CStr/CDec round
            ' trip of the analysis number in M2Item1_Click.
            Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")

            Dim dtbTMKIHON As New dstSystemLogin.TMKIHONDataTable
            'システムパラメータの取得
            Call basSystemLogin.Select_tmKihon(dtbTMKIHON)
            ' An empty table means the row is inserted and re-read. The install-time INI file and
            ' its temporary folder are removed only when that row is really present.
            ' Directory.Delete without the recursive flag needs the folder to be empty once the
            ' file is gone; an IO exception goes to the Catch, which shows it and closes the form.
            If dtbTMKIHON.Rows.Count = 0 Then
                If basSystemLogin.InsertSystemInfo() Then
                    If basSystemLogin.Select_tmKihon(dtbTMKIHON) Then
                        If dtbTMKIHON.Rows.Count > 0 Then
                            'INIファイルの削除 
                            IO.File.Delete("C:/RiskAnalysisInstTemp/RiskAnalysis.ini")
                            IO.Directory.Delete("C:/RiskAnalysisInstTemp")
                        End If
                    Else
                        Me.Close()
                        Exit Sub
                    End If
                Else
                    Me.Close()
                    Exit Sub
                End If
            End If

            ' If the re-read after insertion still returns no row, Item(0) throws and the Catch
            ' closes the form.
            Dim strLicenseNo As String = dtbTMKIHON.Item(0).LicenseNo
            Dim strLoginPassword As String = dtbTMKIHON.Item(0).LoginPassword

            ' Because this is fixed at 1, the DairitenNo branch in SetJimushoName, which needs 0,
            ' is not taken for this form.
            Me.fpintDairitenMode = 1
            Me.fpstrLicenseNo = strLicenseNo
            'フォームのクローズ可能フラグ
            mblnFormClosed = True

            '変更内容確認中の画面があるか否か
            pbolSystemMainClosing = False

            'フォームタイトル
            Me.Text = "リスク分析シミュレーション"
            ' The separator is a full-width space, the same character (ChrW(12288)) used in the
            ' date labels.
            Me.Text += ("　" + "TOPメニュー")

            '初期表示を「空き表示」にする
            lblJimusho.Text = String.Empty
            lblSetupDate.Text = String.Empty
            lblLastUpdate.Text = String.Empty
            lblDBVersion.Text = String.Empty
            ' A hidden panel at height 455 is the collapsed state that cbtnArrow_Click also uses,
            ' so the first click on the arrow expands the form to 715.
            pnlInfoRiyousha.Visible = False
            Me.Height = 455

        Catch exExcept As Exception
            ' A failure here shows the message and closes the form. FormClosing still runs, but it
            ' skips the prompt whenever mblnFormClosed was not yet set.
            ShowExErrorMsg(exExcept)
            Me.Close()
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' フォーム初期表示時
    '-----------------------------------------------------------------------
    Private Sub frmSystemMain_Shown(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Runs after Load, once the window is visible. Colours and button images come first.
        ' SetJimushoName then reads the office master into vtdbTMJIMUSHO, and SetFileMenu receives
        ' that same table, so these two calls must stay in this order. Each later query that
        ' reports failure ends the handler early and leaves the remaining labels empty; an
        ' exception is shown and closes the form.
        Dim vtdbTMJIMUSHO As New dstSystemMain.TMJIMUSHODataTable
        Dim vdtTMKIHON As New dstInfoKihon.TMKIHONDataTable
        Dim vdtLASTHENKOYMD As New dstSystemMain.LASTHENKOYMDDataTable
        Dim vdtDBVERSION As New dstSystemMain.DBVERSIONDataTable

        Try
            Call SetColors()
            Call SetButtonImage()
            Call SetJimushoName(vtdbTMJIMUSHO)
            Call SetFileMenu(vtdbTMJIMUSHO)

            '基本情報より、セットアップ日時を設定
            If Not InfoKihon.Select_tmKihon(vdtTMKIHON) Then Exit Sub
            If vdtTMKIHON.Rows.Count > 0 Then
                ' VersionNmm gets a 'Ver ' prefix and is reused in the title label, so the title
                ' is the program name, two spaces, then the same 'Ver ...' text.
                lblSoftwareVersion.Text = "Ver " & vdtTMKIHON(0).VersionNmm
                Me.lblTitle.Text = "リスク分析シミュレーション " & " " & lblSoftwareVersion.Text
                ' Formats year, month and day with the Japanese unit characters, then a full-width
                ' space (ChrW(12288)), then 24-hour hours and minutes.
                lblSetupDate.Text = vdtTMKIHON(0).SetUpYmdTime.ToString("yyyy年MM月dd日" & ChrW(12288) & "HH:mm")
            End If

            '最終ご利用日時を設定
            If Not basSystemMain.Select_LastUpdate(vdtLASTHENKOYMD) Then Exit Sub
            ' Row 0 is read directly, so Select_LastUpdate is expected to return one row. When the
            ' value is null, the label keeps the empty text set in Load.
            If Not vdtLASTHENKOYMD(0).IsLastHenkoYmdNull Then
                lblLastUpdate.Text = vdtLASTHENKOYMD(0).LastHenkoYmd.ToString("yyyy年MM月dd日" & ChrW(12288) & "HH:mm")
            End If

            'データベースバージョンを設定
            If Not basSystemMain.Select_DBVersion(vdtDBVERSION) Then Exit Sub
            ' A null DBVersion likewise leaves the label with the empty text from Load.
            If Not vdtDBVERSION(0).IsDBVersionNull Then
                lblDBVersion.Text = "Ver " & vdtDBVERSION(0).DBVersion
            End If

            '初期状態において選択項目を設定
            System.Windows.Forms.SendKeys.Send("{TAB}")
            System.Windows.Forms.SendKeys.Send("+{TAB}")

            'フォームをリフレッシュ
            Me.Refresh()

            'フォームのクローズ可能フラグ
            mblnFormClosed = True

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
            Me.Close()
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' フォームクローズ
    '-----------------------------------------------------------------------
    Private Sub frmSystemMain_FormClosing(sender As Object, _
                                         e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Once loading has finished (mblnFormClosed True), each entry of the shared ptypParam
        ' array is checked for blnChangedValue. At the first changed entry the user is asked once,
        ' with No as the default button. No cancels the close; any other answer leaves the loop
        ' without asking about later entries. Only after that is pbolSystemMainClosing set and
        ' frmSystemLogin closed, so a cancelled close never reaches those lines.
        Dim intLoop As Integer

        Try
            If mblnFormClosed Then
                'メモリに展開されているParamを参照
                If ptypParam IsNot Nothing Then
                    For intLoop = 0 To ptypParam.Length - 1
                        '変更確認
                        If ptypParam(intLoop).blnChangedValue Then
                            '保存してません
                            If MessageBox.Show( _
                                     "変更内容を破棄して終了していいですか？", _
                                     "リスク分析シミュレーション", _
                                     MessageBoxButtons.YesNo, _
                                     MessageBoxIcon.Question, _
                                     MessageBoxDefaultButton.Button2 _
                            ) <> System.Windows.Forms.DialogResult.No Then
                                ' A Yes answer ends the scan here, so the remaining entries are
                                ' not asked about.
                                Exit For
                            Else
                                e.Cancel = True
                                Exit Sub
                            End If
                        End If
                    Next
                End If
            End If
            'ログインフォームを閉じる
            pbolSystemMainClosing = True

            ' The flag is set to True before frmSystemLogin.Close runs; frmSystemMain_Load sets it
            ' back to False.
            frmSystemLogin.Close()

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try

    End Sub

    '-----------------------------------------------------------------------
    ' Param配列へ値を追加する処理
    '-----------------------------------------------------------------------
    Private Sub addParam(ByRef rtypParam() As FormParams, vtypSetParam As FormParams)
        Dim intLen As Integer

        If rtypParam Is Nothing Then
            intLen = 0
        Else
            intLen = rtypParam.Length
        End If

        '要素を１つ追加
        ReDim Preserve rtypParam(intLen)

        rtypParam(intLen) = New FormParams
        rtypParam(intLen) = vtypSetParam

    End Sub

    '-----------------------------------------------------------------------
    ' 「新規作成」が選択された時
    '-----------------------------------------------------------------------
    Private Sub M1Item1_Click( _
                   ByVal sender As Object, _
                   ByVal e As System.EventArgs)
        '-----------------------------------------------------------------------
        ' 変数定義
        '-----------------------------------------------------------------------
        Dim dtbTDBUNSEKIH As dstSystemMain.TDBUNSEKIHDataTable
        ' Has no Handles clause; cmdNewFile_Click calls it. In the link path it runs three modal
        ' dialogs (login, client list, proposal name), each guarded by a shared result flag reset
        ' to False beforehand. It then fetches the client data and seven period slots of
        ' accounting figures, and only after that writes anything. The header is saved on its own,
        ' and the linked tables follow in one transaction on a separate DBAccess.
        Dim drwBunsekiHeader As dstSystemMain.TDBUNSEKIHRow
        Dim intConnectSystem As Integer
        Dim frmAnalysisMain As frmAnalysisMain
        Dim strKomonsakiCd As String
        Dim strKomonsakiNm As String
        Dim strTeianshoNm As String
        Dim strFenraNorTantoCd As String
        Dim strFenraNorUrl As String
        Dim ptypThisParam As FormParams
        Dim intLoopCounter As Integer
        Dim strChkKaisyaCd As String
        Dim dbaDBAccess As DBAccess

        Dim udtMonthData As dstSystemMain.TDRENKEIKIMONTHRow
        Dim udtKinGakuData As dstSystemMain.TDRENKEIKINGAKUPROOFRow
        Dim dtbTDRENKEIKIMONTH As dstSystemMain.TDRENKEIKIMONTHDataTable
        Dim dtbTDRENKEIKINGAKUPROOF As dstSystemMain.TDRENKEIKINGAKUPROOFDataTable
        Dim i As Integer
        Dim j As Integer

        Try
            ' The label text acts as the mode switch. SetFileMenu sets lblManual to
            ' mcstLblManualText_Manual only when no FENRANOR environment is configured, and that
            ' sends creation down the demo path with no FENRANOR login. Changing either constant,
            ' or the label text anywhere else, changes which path runs.
            If Me.lblManual.Text = mcstLblManualText_Manual Then
                NewFileDemoMode()
                Exit Sub
            End If

            pblnFenraNorLoginRes = False
            ' The dialog's fields are read before Dispose, and pblnFenraNorLoginRes is tested
            ' afterwards to tell OK from cancel. The flag was cleared just above, so only this
            ' showing of the dialog can set it.
            frmFenraNorLogin.ShowDialog()
            'ユーザーＩＤ
            strFenraNorTantoCd = frmFenraNorLogin.fpstrLoginUserId
            'FENRANORで選択されたシステム区分を設定
            intConnectSystem = frmFenraNorLogin.fpintConnectSystem
            'FENRANORのサーバパス
            strFenraNorUrl = frmFenraNorLogin.fpstrServerPath
            '
            frmFenraNorLogin.Dispose()
            If Not pblnFenraNorLoginRes Then
                Exit Sub
            End If

            '顧問先選択画面の表示
            pblnFenraNorKomListRes = False
            ' Same pattern: the code and name come back in fpstrKomonsakiCd and fpstrKomonsakiNm,
            ' and pblnFenraNorKomListRes decides whether to continue.
            frmFenraNorKomList.ShowDialog()
            '画面から戻された顧問先コードを設定
            strKomonsakiCd = frmFenraNorKomList.fpstrKomonsakiCd
            '画面から戻された顧問先名を設定
            strKomonsakiNm = frmFenraNorKomList.fpstrKomonsakiNm
            '
            frmFenraNorKomList.Dispose()
            If Not pblnFenraNorKomListRes Then
                Exit Sub
            End If

            '提案書名称入力画面の表示
            pblnTeianNameRes = False
            ' Mode 0 is set with no original name; M2Item1_Click passes 1 together with
            ' fpstrTeianNameOrg.
            frmTeianName.fpintTeianshoMode = 0
            frmTeianName.ShowDialog()
            strTeianshoNm = frmTeianName.fpstrTeianNameNew
            '
            frmTeianName.Dispose()
            If Not pblnTeianNameRes Then
                Exit Sub
            End If

            ' Repaints this form after the modal dialogs close and before the data fetch starts.
            Refresh()

            'FenraNor取込画面表示にてＯＫ時の処理
            If intConnectSystem = 0 Then
                ' Connect system 0 maps to "NxPro" and anything else to "Navi"; the number itself
                ' is also stored in FenraNorKbnCd.
                pstrConnextSystem = "NxPro"
            Else
                pstrConnextSystem = "Navi"
            End If

            ' The record is cleared and reinitialised before the scan, so its StartDate starts
            ' from InitParamRec's value and not from an earlier run.
            pudtParamRec = Nothing
            InitParamRec(pudtParamRec)

            ' Scans the shared client list for every entry whose trimmed KaisyaCd equals the
            ' chosen code, and keeps the one with the largest KessanStartDate, so a later start
            ' date overwrites the record whatever the list order. The yyyymmdd text goes through
            ' CDbl and CInt, so a non-numeric value throws into the outer Catch. If nothing
            ' matches, pudtParamRec keeps its initial values, and those go into pintCorpCode and
            ' pintStartDate.
            For intLoopCounter = 0 To pintKomonSakiListCnt - 1
                '顧問先一覧より該当顧問先をチェック 
                strChkKaisyaCd = pudtKomonSakiList(intLoopCounter).KaisyaCd.Trim

                ' String.Equals is an exact, case-sensitive comparison, and only the list side is
                ' trimmed, so the chosen code must match the trimmed KaisyaCd character for
                ' character.
                If strKomonsakiCd.Equals(strChkKaisyaCd) Then
                    '該当顧問先の最も新しい期首の顧問先パラメータを設定する
                    If pudtParamRec.StartDate < CDbl(pudtKomonSakiList(intLoopCounter).KessanStartDate.Trim) Then

                        pudtParamRec.TantoCode = pintTantoCode '担当者コード(FLEX+用)
                        pudtParamRec.PassWord = pstrPassWord '担当者パスワード(FLEX+用)

                        pudtParamRec.CorpCode = CInt(pudtKomonSakiList(intLoopCounter).KaisyaCd.Trim) '会社コード

                        ' StDenpyo and EdDenpyo both get the start date, and both month bounds are
                        ' 1. This record is what PracticeKomonSaki receives; GetKaikeiData later
                        ' builds its own.
                        pudtParamRec.StartDate = CInt(pudtKomonSakiList(intLoopCounter).KessanStartDate.Trim) '会計期首年月日
                        pudtParamRec.StDenpyo = CInt(pudtKomonSakiList(intLoopCounter).KessanStartDate.Trim) '対象伝票期間From(yyyymmdd)
                        pudtParamRec.StNMonth = 1   '対象仮決算月From
                        pudtParamRec.EdDenpyo = CInt(pudtKomonSakiList(intLoopCounter).KessanStartDate.Trim) '対象伝票期間To(yyyymmdd)
                        pudtParamRec.EdNMonth = 1   '対象仮決算月To 
                        pudtParamRec.PatternNo = 1  'ExcelParamData.xmlのPattern番号(1～5)
                    End If
                    '
                    If pudtKomonSakiListNow.KessanStartDate < pudtParamRec.StartDate Then
                        pudtKomonSakiListNow = pudtKomonSakiList(intLoopCounter)
                    End If
                End If
            Next

            ' GetKaikeiData rebuilds pudtParamRec on every call and takes the company and start
            ' date only from these two shared values, so they must be set before the fetch loop.
            pintCorpCode = pudtParamRec.CorpCode '会社コード
            pintStartDate = pudtParamRec.StartDate '会計期首年月日

            '顧問先情報から該当顧問先を取得
            If Not PracticeKomonSaki(strFenraNorUrl, pudtParamRec) Then
                Exit Sub
            End If

            ' KiNo must be numeric and not "0", because CalcKiNoAndMonth computes CInt(KiNo) - ix
            ' for six periods, and CInt throws on text that is not a number.
            If Not IsNumeric(pudtKomonSaki.KiNo) Or pudtKomonSaki.KiNo.Equals("0") Then
                MessageBox.Show( _
                    "ＡＣＥＬＩＮＫ顧問先の期番号が未設定です。" & vbCrLf _
                  & "ＡＣＥＬＩＮＫで期番号を設定の上、提案書を作成してください。", _
                    "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Exit Sub
            End If

            '複数期(本期以前６期)の科目コード＋金額データを取得
            For ix As Integer = 0 To 6  '本期、1期前,2期前,3期前,4期前,5期前,類推期
                'FENRANOR側テーブルより、会計データを取得
                If Not GetKaikeiData(strFenraNorUrl, ix) Then Exit Sub
            Next
            'FenraNor顧問先情報より取得した第1期（本期）の期番号、期首年月より前提条件の会計基準にて表示する最新月を計算で求める
            CalcKiNoAndMonth()

            '法人区分から法人計算書BS集計区分、法人計算書PL集計区分を求める
            Dim strHoujinBsSelKbnCd As String = String.Empty
            ' The same lookup runs twice, with kind "1" and kind "2", to get the two selection
            ' codes for the client's HoujinKbn and KouekiHoujinKbn; the first result goes into
            ' HoujinBsSelKbnCd and the second into HoujinPlSelKbnCd.
            If Not basSystemMain.Select_tmHoujinKettei("1", _
                                                       pudtKomonSaki.HoujinKbn, _
                                                       pudtKomonSaki.KouekiHoujinKbn, _
                                                       strHoujinBsSelKbnCd) Then Exit Sub
            Dim strHoujinPlSelKbnCd As String = String.Empty
            If Not basSystemMain.Select_tmHoujinKettei("2", _
                                                       pudtKomonSaki.HoujinKbn, _
                                                       pudtKomonSaki.KouekiHoujinKbn, _
                                                       strHoujinPlSelKbnCd) Then Exit Sub

            '連携済み分析ヘッダーテーブルの取得 
            dtbTDBUNSEKIH = New dstSystemMain.TDBUNSEKIHDataTable
            ' The header row carries the choices made so far. KityuDataSaiyouKbnCd is "2" here and
            ' "1" in NewFileDemoMode, while YosanHireiHaibunKbnCd and SimulationStartKbnCd are "1"
            ' in both paths.
            drwBunsekiHeader = dtbTDBUNSEKIH.NewTDBUNSEKIHRow()

            With drwBunsekiHeader
                .LicenseNo = fpstrLicenseNo
                .KomonsakiCd = strKomonsakiCd
                .FenraNorRenkeiTantoCd = strFenraNorTantoCd
                .FenraNorKbnCd = CStr(intConnectSystem) 'DB項目はString
                .HoujinKbnCd = pudtKomonSaki.HoujinKbn
                .KouekiHoujinKbnCd = pudtKomonSaki.KouekiHoujinKbn
                .HoujinBsSelKbnCd = strHoujinBsSelKbnCd
                .HoujinPlSelKbnCd = strHoujinPlSelKbnCd
                .KityuDataSaiyouKbnCd = "2"
                .YosanHireiHaibunKbnCd = "1"
                .SimulationStartKbnCd = "1"
                .TeianSyoMei = strTeianshoNm
            End With
            dtbTDBUNSEKIH.Rows.Add(drwBunsekiHeader)

            ' Save_tdBunsekiH runs outside the transaction below and supplies the new analysis
            ' number in decBunsekiHeaderSecuencer. Every linked row and the FormParams entry use
            ' that number, and the rollback path deletes the header by it.
            Dim decBunsekiHeaderSecuencer As Decimal = 0.0
            If Not basSystemMain.Save_tdBunsekiH(fpstrLicenseNo, _
                                                 dtbTDBUNSEKIH, _
                                                 decBunsekiHeaderSecuencer) Then Exit Sub

            ' A separate DBAccess with the short timeout holds one transaction for all the linked
            ' tables, which are committed together at the end.
            dbaDBAccess = New DBAccess(SQLTimeOutParameter.ShortTime)

            Dim dtbTDRENKEIZENTEIJOKENupd As dstSystemMain.TDRENKEIZENTEIJOKENDataTable
            dtbTDRENKEIZENTEIJOKENupd = New dstSystemMain.TDRENKEIZENTEIJOKENDataTable

            Try
                dbaDBAccess.DbConnect()
                dbaDBAccess.DbBeginTrans()
                'DBに保存
                If Not basSystemMain.Save_tdRenkeiData(dbaDBAccess, _
                                                       fpstrLicenseNo, _
                                                       decBunsekiHeaderSecuencer, _
                                                       pudtKomonSaki) Then Exit Sub

                '保存時の連携前提条件を取得
                If Not basSystemMain.Select_tdRenkeiZenteiJoken(dbaDBAccess, _
                                                                fpstrLicenseNo, _
                                                                decBunsekiHeaderSecuencer, _
                                                                "1", _
                                                                dtbTDRENKEIZENTEIJOKENupd
                                                               ) Then Exit Sub

                ' Rows.Count = Nothing compares against 0, so an empty result throws, which rolls
                ' back the transaction and removes the header.
                If dtbTDRENKEIZENTEIJOKENupd.Rows.Count = Nothing Then
                    Throw New Exception("顧問先情報・前提条件が取得できません。")
                End If
                '
                dtbTDRENKEIKINGAKUPROOF = New dstSystemMain.TDRENKEIKINGAKUPROOFDataTable
                ' All seven entries, including index 6, go into the proof table. An entry whose
                ' udtKaikeiData is Nothing adds no rows. The inner loop runs to intKaikeiDataCnt, the
                ' rows read for this import (the array may still hold an earlier import's rows).
                For i = 0 To pudtKiKaikeiData.Length - 1
                    If pudtKiKaikeiData(i).udtKaikeiData IsNot Nothing Then
                        For j = 0 To pudtKiKaikeiData(i).intKaikeiDataCnt - 1

                            udtKinGakuData = dtbTDRENKEIKINGAKUPROOF.NewTDRENKEIKINGAKUPROOFRow
                            With udtKinGakuData
                                .LicenseNo = Me.fpstrLicenseNo
                                .BunsekiRenban = decBunsekiHeaderSecuencer
                                .KiSuu = pudtKiKaikeiData(i).udtKaikeiData(j).Kino
                                .JissekiYosanKbnCd = pudtKiKaikeiData(i).udtKaikeiData(j).YosanKbn
                                .FenraNorKmkCd = pudtKiKaikeiData(i).udtKaikeiData(j).KamokuCd
                                .FenraNorKmkNm = pudtKiKaikeiData(i).udtKaikeiData(j).KamokuNm
                                .SeiZanKbnCd = pudtKiKaikeiData(i).udtKaikeiData(j).SeiZanKbn
                                .FenraNorBsPlKbn = pudtKiKaikeiData(i).udtKaikeiData(j).BsPlKbn
                                .KmkBunsekiCd = pudtKiKaikeiData(i).udtKaikeiData(j).KamokuBunsekiCd

                                .ProofKiSyuZandaka = pudtKiKaikeiData(i).udtKaikeiData(j).KisyuZandaka
                                ' MonthKinGaku(0) to MonthKinGaku(11) map one-to-one onto the
                                ' Proof01 to Proof12 columns, so each row's array must hold at
                                ' least twelve values.
                                .Proof01NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(0)
                                .Proof02NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(1)
                                .Proof03NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(2)
                                .Proof04NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(3)
                                .Proof05NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(4)
                                .Proof06NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(5)
                                .Proof07NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(6)
                                .Proof08NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(7)
                                .Proof09NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(8)
                                .Proof10NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(9)
                                .Proof11NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(10)
                                .Proof12NaibuGetudoKinGaku = pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(11)

                                ' The closing balance is the opening balance plus all twelve
                                ' monthly amounts; for example, opening 100 with 10 in every month
                                ' gives 220.
                                .ProofKimatuZanDaka = pudtKiKaikeiData(i).udtKaikeiData(j).KisyuZandaka _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(0) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(1) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(2) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(3) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(4) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(5) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(6) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(7) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(8) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(9) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(10) _
                                                    + pudtKiKaikeiData(i).udtKaikeiData(j).MonthKinGaku(11)
                            End With
                            dtbTDRENKEIKINGAKUPROOF.Rows.Add(udtKinGakuData)

                        Next
                    End If
                Next

                ' The proof rows are saved first, then Make_tdRenkeiKingaku runs on the same
                ' connection and transaction with the same analysis number.
                If Not basSystemMain.Save_tdRenkeiKingakuProof( _
                                            dbaDBAccess, _
                                            fpstrLicenseNo, _
                                            decBunsekiHeaderSecuencer, _
                                            dtbTDRENKEIKINGAKUPROOF) Then Exit Sub

                If Not basSystemMain.Make_tdRenkeiKingaku( _
                                             dbaDBAccess, _
                                             fpstrLicenseNo, _
                                             decBunsekiHeaderSecuencer, _
                                             pudtKomonSaki) Then Exit Sub

                '
                dtbTDRENKEIKIMONTH = New dstSystemMain.TDRENKEIKIMONTHDataTable
                ' One row records, for the current period and the five before it, the period
                ' number and latest month worked out by CalcKiNoAndMonth. Slot 6 is not stored
                ' here; it only mirrors slot 0.
                udtMonthData = dtbTDRENKEIKIMONTH.NewTDRENKEIKIMONTHRow()
                With udtMonthData
                    .LicenseNo = fpstrLicenseNo
                    .BunsekiRenban = decBunsekiHeaderSecuencer
                    .RenKeiKiNoTouKi = pudtKiKaikeiData(0).intKiNo
                    .RenKeiMonthTouKi = pudtKiKaikeiData(0).intMonth
                    .RenKeiKiNoBf1 = pudtKiKaikeiData(1).intKiNo
                    .RenKeiMonthBf1 = pudtKiKaikeiData(1).intMonth
                    .RenKeiKiNoBf2 = pudtKiKaikeiData(2).intKiNo
                    .RenKeiMonthBf2 = pudtKiKaikeiData(2).intMonth
                    .RenKeiKiNoBf3 = pudtKiKaikeiData(3).intKiNo
                    .RenKeiMonthBf3 = pudtKiKaikeiData(3).intMonth
                    .RenKeiKiNoBf4 = pudtKiKaikeiData(4).intKiNo
                    .RenKeiMonthBf4 = pudtKiKaikeiData(4).intMonth
                    .RenKeiKiNoBf5 = pudtKiKaikeiData(5).intKiNo
                    .RenKeiMonthBf5 = pudtKiKaikeiData(5).intMonth
                End With
                dtbTDRENKEIKIMONTH.Rows.Add(udtMonthData)
                '
                If Not basSystemMain.Save_tdRenkeiKiMonth( _
                                           dbaDBAccess, _
                                           fpstrLicenseNo, _
                                           decBunsekiHeaderSecuencer, _
                                           dtbTDRENKEIKIMONTH) Then Exit Sub

                ' The commit is reached only after all four linked writes report success.
                dbaDBAccess.DbCommit()

            Catch exExcept As Exception
                ' On an exception the transaction is rolled back, and the header saved outside it
                ' is deleted by its number. The exception is then rethrown to the outer Catch,
                ' which shows it. Finally disposes the connection in every case.
                dbaDBAccess.DbRollback()
                basSystemMain.Delete_tdBunsekiH(fpstrLicenseNo, decBunsekiHeaderSecuencer)

                ' rethrow to allow the failure to be seen at a higher level
                Throw exExcept

            Finally
                dbaDBAccess.DbDispose()
            End Try

            '
            ptypThisParam = New FormParams
            ' The new analysis opens with intTeianshoMode 0 and blnChangedValue False. The tax
            ' rate, amount unit and calculation base date come from the first condition row read
            ' inside the transaction.
            With ptypThisParam
                .intDairitenMode = fpintDairitenMode
                .intTeianshoMode = 0
                .strTeianshoNm = strTeianshoNm
                .strKomonsakiCd = strKomonsakiCd
                .strKomonsakiNm = strKomonsakiNm
                .strLicenseNo = fpstrLicenseNo
                .decBunsekiRenban = decBunsekiHeaderSecuencer
                .decJikkouZeiRitu = dtbTDRENKEIZENTEIJOKENupd(0).JikkouZeiRitu
                .strKinGakuTaniCd = dtbTDRENKEIZENTEIJOKENupd(0).KinGakuTaniCd
                .datCalcKijyunYmd = dtbTDRENKEIZENTEIJOKENupd(0).CalcKijyunYmd
                .blnChangedValue = False
            End With
            ' addParam appends to the shared ptypParam, and its last element is the one handed to
            ' the analysis form; FormClosing later scans this same array for blnChangedValue.
            Call addParam(ptypParam, ptypThisParam)

            '分析ホーム画面に顧問先、提案書情報をパラメータ設定
            frmAnalysisMain = New frmAnalysisMain
            frmAnalysisMain.fpParams = ptypParam(ptypParam.Length - 1)
            frmAnalysisMain.Show()

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a fresh pudtParamRec for one period slot and asks PracticeKaikeiData to fill
    ''' pudtKiKaikeiData(vintYearLoopCnt) with its account rows and row count. The company and start
    ''' date come from pintCorpCode and pintStartDate. Only DataClass, KanendoKbn and, for slot 5,
    ''' the start date differ between slots. Returns False when the fetch reports failure, and
    ''' rethrows exceptions to the caller.
    ''' </summary>
    Private Function GetKaikeiData(vstrServerPath As String, vintYearLoopCnt As Integer) As Boolean
        Try
            pudtParamRec = Nothing
            InitParamRec(pudtParamRec)
            pudtParamRec.TantoCode = pintTantoCode '担当者コード(FLEX+用)
            pudtParamRec.PassWord = pstrPassWord '担当者パスワード(FLEX+用)
            pudtParamRec.SystemCode = 4110 '会計ソフト区分(4110=経済+)
            pudtParamRec.OptionCode = 0 'データ識別コード　0固定
            pudtParamRec.CorpCode = pintCorpCode '会社コード
            ' Start dates are yyyymmdd integers, so subtracting 10000 lowers the yyyy part by one
            ' and keeps the month and day.
            If vintYearLoopCnt <> 5 Then
                pudtParamRec.StartDate = pintStartDate   '会計期首年月日
            Else
                '5期前は期首を1年前にずらして取得
                pudtParamRec.StartDate = pintStartDate - 10000  '会計期首年月日
            End If
            pudtParamRec.MasterKbn = 1 '1:科目マスタを出力 (0を指定すると空行が出力される)
            ' Slot 0 uses DataClass 21 with KanendoKbn 1. Slots 1 to 4 use DataClass 22 with
            ' KanendoKbn equal to the slot number. Slot 5 uses DataClass 22 with KanendoKbn 4 and
            ' the shifted start date. Slot 6 uses DataClass 23 with KanendoKbn 1. The caller
            ' passes only 0 to 6, so no other case arises.
            Select Case vintYearLoopCnt
                Case 0
                    pudtParamRec.DataClass = 21 '呼出伝票の種類
                    pudtParamRec.KanendoKbn = 1 '過年度県判区分 0：指定なし 1:本年度
                Case 1
                    pudtParamRec.DataClass = 22 '呼出伝票の種類(事前抽出データ)
                    pudtParamRec.KanendoKbn = 1 '過年度県判区分 0：指定なし 1:本年度
                Case 2
                    pudtParamRec.DataClass = 22 '呼出伝票の種類(事前抽出データ)
                    pudtParamRec.KanendoKbn = 2 '過年度県判区分 0：指定なし 1:本年度
                Case 3
                    pudtParamRec.DataClass = 22 '呼出伝票の種類(事前抽出データ)
                    pudtParamRec.KanendoKbn = 3 '過年度県判区分 0：指定なし 1:本年度
                Case 4
                    pudtParamRec.DataClass = 22 '呼出伝票の種類(事前抽出データ)
                    pudtParamRec.KanendoKbn = 4 '過年度県判区分 0：指定なし 1:本年度
                Case 5
                    pudtParamRec.DataClass = 22 '呼出伝票の種類(事前抽出データ)
                    pudtParamRec.KanendoKbn = 4 '過年度県判区分 0：指定なし 1:本年度
                Case 6
                    pudtParamRec.DataClass = 23 '呼出伝票の種類(類推科目データ)
                    pudtParamRec.KanendoKbn = 1 '過年度県判区分 0：指定なし 1:本年度
            End Select

            ' The remaining settings are the same for every slot; StKamoku and EdKamoku span the
            ' account code range 1 to 9999999.
            pudtParamRec.YosanNendo = 0
            pudtParamRec.YosanKbn = 1
            pudtParamRec.PatternNo = 1
            pudtParamRec.StMonth = 1
            pudtParamRec.EdMonth = 37
            pudtParamRec.StKamoku = 1
            pudtParamRec.EdKamoku = 9999999
            pudtParamRec.KamokuType = 1
            pudtParamRec.SyukeiKbn = 0
            pudtParamRec.TaniKbn = 0
            pudtParamRec.HasuSyoriKbn = 0
            pudtParamRec.OutputZeroKbn = 0
            pudtParamRec.OutputZeroRec = 1
            '顧問先会計内部数値を経済＋から取得
            If Not PracticeKaikeiData(vstrServerPath, _
                                      vintYearLoopCnt, _
                                      pudtParamRec, _
                                      pudtKiKaikeiData(vintYearLoopCnt).udtKaikeiData, _
                                      pudtKiKaikeiData(vintYearLoopCnt).intKaikeiDataCnt) Then Return False
            Return True

        Catch exExcept As Exception
            Throw exExcept

        End Try
    End Function

    ''' <summary>
    ''' For slots 0 to 5, the period number is the current KiNo minus the slot index (KiNo 12 gives
    ''' 12, 11, 10, 9, 8, 7). The latest month is one more than the highest month index holding a
    ''' non-zero amount in any row: if amounts stop after MonthKinGaku(7), intMonth is 8. A slot
    ''' with no rows, or with only zero amounts, keeps 0. Slot 6 then copies slot 0's values, so
    ''' those two assignments must stay after the loop.
    ''' </summary>
    Private Sub CalcKiNoAndMonth()
        'FenraNor顧問先情報より取得した第1期（本期）の期番号から各期の期番号、最新月を設定
        For ix As Integer = 0 To 5
            pudtKiKaikeiData(ix).intKiNo = CInt(pudtKomonSaki.KiNo) - ix '第1期（本期）の期番号の時は0
            pudtKiKaikeiData(ix).intMonth = 0
            If pudtKiKaikeiData(ix).intKaikeiDataCnt > 0 Then
                '金額が設定されている最大の月を求める
                Dim intNowMaxMonthSaved As Integer = -1
                ' Scans every row and month, and both loops stop as soon as month index 11 is
                ' found, since no higher value is possible.
                For jx As Integer = 0 To pudtKiKaikeiData(ix).intKaikeiDataCnt - 1
                    For kx As Integer = 0 To 11
                        If pudtKiKaikeiData(ix).udtKaikeiData(jx).MonthKinGaku(kx) <> 0 Then
                            If intNowMaxMonthSaved < kx Then
                                intNowMaxMonthSaved = kx
                            End If
                        End If
                        If intNowMaxMonthSaved = 11 Then
                            Exit For
                        End If
                    Next
                    If intNowMaxMonthSaved = 11 Then
                        Exit For
                    End If
                Next
                If intNowMaxMonthSaved <> -1 Then
                    '会計処理しだしの伝票が取られていれば該当月を設定
                    pudtKiKaikeiData(ix).intMonth = intNowMaxMonthSaved + 1
                End If
            End If
        Next
        '類推科目データ(pudtKiKaikeiData(6))には本年度の期番号、本年度の月を設定する
        pudtKiKaikeiData(6).intKiNo = pudtKiKaikeiData(0).intKiNo
        pudtKiKaikeiData(6).intMonth = pudtKiKaikeiData(0).intMonth
    End Sub

    '-----------------------------------------------------------------------
    ' 「分析制作中の顧問先に対して、別な分析を制作 」が選択された時
    '-----------------------------------------------------------------------
    Private Sub M2Item1_Click( _
                       ByVal sender As System.Object, _
                       ByVal e As System.EventArgs)
        '-----------------------------------------------------------------------
        ' 変数定義
        '-----------------------------------------------------------------------
        Dim dbaDBAccess As DBAccess
        ' Copies an existing analysis under a new number. The chosen header is re-read and saved
        ' again through Save_tdBunsekiH, which yields decNewBunsekiHeaderSecuencer.
        ' Replication_BunsekiData then copies the rest under the new proposal name inside one
        ' transaction; on an exception the transaction is rolled back and the new header deleted.
        ' The client name and conditions are read back for the new number, so the opened analysis
        ' shows the copy.
        Dim decNewBunsekiHeaderSecuencer As Decimal
        Dim strInBunsekiRenban As String
        Dim strKomonsakiCd As String
        Dim strKomonsakiNm As String
        Dim dtbTDBUNSEKIH As dstSystemMain.TDBUNSEKIHDataTable
        Dim dtbTDRENKEIKOMONSAKI As dstSystemMain.TDRENKEIKOMONSAKIDataTable
        Dim dtbTDRENKEIZENTEIJOKEN As dstSystemMain.TDRENKEIZENTEIJOKENDataTable
        Dim frmAnalysisMain As frmAnalysisMain
        Dim strTeianshoNm As String
        Dim strNewTeianshoNm As String
        Dim ptypThisParam As FormParams

        Try
            '顧問先提案書一覧選択画面の表示
            pblnKomTeianListRes = False 'KomTeianList.ShowDialog()にてOK時
            'ライセンスNo
            frmKomTeianList.fpstrLicenseNo = Me.fpstrLicenseNo
            '
            frmKomTeianList.ShowDialog()
            '画面から戻された顧問先コードを設定
            strKomonsakiCd = frmKomTeianList.fpstrKomonsakiCd
            '画面から戻された顧問先名を設定
            strKomonsakiNm = frmKomTeianList.fpstrKomonsakiNm
            '画面から戻された分析連番を設定
            strInBunsekiRenban = CStr(frmKomTeianList.fpdecBunsekiRenban)
            '画面から戻された提案書名を設定
            strTeianshoNm = frmKomTeianList.fpstrTeianshoNm

            frmKomTeianList.Dispose()
            If Not pblnKomTeianListRes Then 'KomTeianList.ShowDialog()にてキャンセル時
                Exit Sub
            End If

            '提案書名称入力画面の表示
            pblnTeianNameRes = False
            ' Mode 1 is passed together with the current name as fpstrTeianNameOrg, and the name
            ' returned in fpstrTeianNameNew is the one given to the copy.
            frmTeianName.fpintTeianshoMode = 1
            frmTeianName.fpstrTeianNameOrg = strTeianshoNm
            frmTeianName.ShowDialog()
            strNewTeianshoNm = frmTeianName.fpstrTeianNameNew
            '
            frmTeianName.Dispose()
            If Not pblnTeianNameRes Then
                Exit Sub
            End If

            dtbTDBUNSEKIH = New dstSystemMain.TDBUNSEKIHDataTable

            ' The source header row is read into dtbTDBUNSEKIH, and that same table is what
            ' Save_tdBunsekiH then writes as the new header.
            If Not basSystemMain.Select_tdBunsekiH(fpstrLicenseNo, _
                                                   CDec(strInBunsekiRenban), _
                                                   dtbTDBUNSEKIH) Then Exit Sub


            ' Nothing compares as 0 here, so a missing source header throws into the outer Catch
            ' before anything is written.
            If dtbTDBUNSEKIH.Rows.Count = Nothing Then
                Throw New Exception("分析ヘッダーが取得できません。")
            End If


            ' Assigning Nothing sets the decimal to 0 before Save_tdBunsekiH supplies the new
            ' number.
            decNewBunsekiHeaderSecuencer = Nothing
            If Not basSystemMain.Save_tdBunsekiH( _
                           fpstrLicenseNo, dtbTDBUNSEKIH, decNewBunsekiHeaderSecuencer) Then Exit Sub


            dbaDBAccess = New DBAccess(SQLTimeOutParameter.ShortTime)
            Try
                dbaDBAccess.DbConnect()
                dbaDBAccess.DbBeginTrans()

                ' Copies the data under the new number with strNewTeianshoNm, converting the
                ' source number back to Decimal with CDec.
                If Not basSystemMain.Replication_BunsekiData( _
                                            dbaDBAccess, _
                                            fpstrLicenseNo, _
                                            CDec(strInBunsekiRenban), _
                                            strNewTeianshoNm, _
                                            decNewBunsekiHeaderSecuencer) Then Exit Sub

                dbaDBAccess.DbCommit()

            Catch exExcept As Exception
                dbaDBAccess.DbRollback()
                basSystemMain.Delete_tdBunsekiH(fpstrLicenseNo, decNewBunsekiHeaderSecuencer)

                ' rethrow to allow the failure to be seen at a higher level
                Throw exExcept

            Finally
                dbaDBAccess.DbDispose()
            End Try

            'DBより
            dtbTDRENKEIKOMONSAKI = New dstSystemMain.TDRENKEIKOMONSAKIDataTable
            ' These reads run after the commit and without the transaction's DBAccess. The stored
            ' KomonsakiNml replaces the name returned by the list dialog.
            If Not basSystemMain.Select_tdRenkeiKomonSaki( _
                                        Me.fpstrLicenseNo, decNewBunsekiHeaderSecuencer, dtbTDRENKEIKOMONSAKI) Then Exit Sub

            ' When zero rows come back, the exception is shown, while the header and the copied
            ' data stay committed.
            If dtbTDRENKEIKOMONSAKI.Rows.Count = 0 Then
                ' 顧問先が取得できない場合
                Throw New Exception("顧問先情報・顧問先が取得できません。")
            End If
            strKomonsakiNm = dtbTDRENKEIKOMONSAKI(0).KomonsakiNml
            'DBより 
            dtbTDRENKEIZENTEIJOKEN = New dstSystemMain.TDRENKEIZENTEIJOKENDataTable
            ' Kind "2" here, versus "1" used inside the creation transaction. Row 0 supplies the
            ' tax rate, amount unit and base date.
            If Not basSystemMain.Select_tdRenkeiZenteiJoken( _
                                         Me.fpstrLicenseNo, decNewBunsekiHeaderSecuencer, "2", dtbTDRENKEIZENTEIJOKEN) Then Exit Sub

            If dtbTDRENKEIZENTEIJOKEN.Rows.Count = 0 Then
                ' 前提条件が取得できない場合
                Throw New Exception("顧問先情報・前提条件が取得できません。")
            End If
            '分析ホーム画面に顧問先、提案書情報をパラメータ設定
            ptypThisParam = New FormParams
            With ptypThisParam
                .intDairitenMode = fpintDairitenMode
                .intTeianshoMode = 0
                .strTeianshoNm = strNewTeianshoNm
                .strKomonsakiCd = strKomonsakiCd
                .strKomonsakiNm = strKomonsakiNm
                .strLicenseNo = fpstrLicenseNo
                .decBunsekiRenban = decNewBunsekiHeaderSecuencer
                .decJikkouZeiRitu = dtbTDRENKEIZENTEIJOKEN(0).JikkouZeiRitu
                .strKinGakuTaniCd = dtbTDRENKEIZENTEIJOKEN(0).KinGakuTaniCd
                .datCalcKijyunYmd = dtbTDRENKEIZENTEIJOKEN(0).CalcKijyunYmd
                .blnChangedValue = False
            End With
            Call addParam(ptypParam, ptypThisParam)

            frmAnalysisMain = New frmAnalysisMain
            frmAnalysisMain.fpParams = ptypParam(ptypParam.Length - 1)
            frmAnalysisMain.Show()

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' 「分析制作中の顧問先を変更、再作成 」が選択された時
    '-----------------------------------------------------------------------
    Private Sub M2Item2_Click( _
                       ByVal sender As System.Object, _
                       ByVal e As System.EventArgs)
        '-----------------------------------------------------------------------
        ' 変数定義
        '-----------------------------------------------------------------------
        Dim decBunsekiRenban As Decimal
        ' Reopens an existing analysis without copying anything. The chosen number is used as is,
        ' the stored client name and conditions (kind "2") are read for it, and the new ptypParam
        ' entry gets intTeianshoMode 1, the only path in this form that sets 1. An empty client or
        ' condition result throws, and the outer Catch shows it.
        Dim dtbTDRENKEIKOMONSAKI As dstSystemMain.TDRENKEIKOMONSAKIDataTable
        Dim dtbTDRENKEIZENTEIJOKEN As dstSystemMain.TDRENKEIZENTEIJOKENDataTable
        Dim frmAnalysisMain As frmAnalysisMain
        Dim strKomonsakiCd As String
        Dim strKomonsakiNm As String
        Dim strTeianshoNm As String
        Dim ptypThisParam As FormParams

        Try
            '顧問先提案書一覧選択画面の表示
            pblnKomTeianListRes = False 'KomTeianList.ShowDialog()にてOK時
            'ライセンスNo
            frmKomTeianList.fpstrLicenseNo = Me.fpstrLicenseNo
            '
            frmKomTeianList.ShowDialog()
            '
            '画面から戻された顧問先コードを設定
            strKomonsakiCd = frmKomTeianList.fpstrKomonsakiCd
            '画面から戻された顧問先名を設定
            strKomonsakiNm = frmKomTeianList.fpstrKomonsakiNm
            '画面から戻された分析連番を設定
            decBunsekiRenban = frmKomTeianList.fpdecBunsekiRenban
            '画面から戻された提案書名を設定
            strTeianshoNm = frmKomTeianList.fpstrTeianshoNm
            '
            frmKomTeianList.Dispose()
            If Not pblnKomTeianListRes Then 'KomTeianList.ShowDialog()にてキャンセル時
                Exit Sub
            End If

            'DBより
            dtbTDRENKEIKOMONSAKI = New dstSystemMain.TDRENKEIKOMONSAKIDataTable
            If Not basSystemMain.Select_tdRenkeiKomonSaki( _
                                            fpstrLicenseNo, decBunsekiRenban, dtbTDRENKEIKOMONSAKI) Then Exit Sub

            If dtbTDRENKEIKOMONSAKI.Rows.Count = 0 Then
                ' 顧問先が取得できない場合
                Throw New Exception("顧問先情報・顧問先が取得できません。")
            End If
            strKomonsakiNm = dtbTDRENKEIKOMONSAKI(0).KomonsakiNml
            'DBより 
            dtbTDRENKEIZENTEIJOKEN = New dstSystemMain.TDRENKEIZENTEIJOKENDataTable
            If Not basSystemMain.Select_tdRenkeiZenteiJoken( _
                                         fpstrLicenseNo, decBunsekiRenban, "2", dtbTDRENKEIZENTEIJOKEN) Then Exit Sub

            If dtbTDRENKEIZENTEIJOKEN.Rows.Count = 0 Then
                ' 前提条件が取得できない場合
                Throw New Exception("顧問先情報・前提条件が取得できません。")
            End If
            '分析ホーム画面に顧問先、提案書情報をパラメータ設定
            ptypThisParam = New FormParams
            With ptypThisParam
                .intDairitenMode = fpintDairitenMode
                .intTeianshoMode = 1
                .strTeianshoNm = strTeianshoNm
                .strKomonsakiCd = strKomonsakiCd
                .strKomonsakiNm = strKomonsakiNm
                .strLicenseNo = fpstrLicenseNo
                .decBunsekiRenban = decBunsekiRenban
                .decJikkouZeiRitu = dtbTDRENKEIZENTEIJOKEN(0).JikkouZeiRitu
                .strKinGakuTaniCd = dtbTDRENKEIZENTEIJOKEN(0).KinGakuTaniCd
                .datCalcKijyunYmd = dtbTDRENKEIZENTEIJOKEN(0).CalcKijyunYmd
                .blnChangedValue = False
            End With
            Call addParam(ptypParam, ptypThisParam)

            frmAnalysisMain = New frmAnalysisMain
            frmAnalysisMain.fpParams = ptypParam(ptypParam.Length - 1)
            frmAnalysisMain.Show()

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' 「操作ガイド」が選択された時
    '-----------------------------------------------------------------------
    Private Sub cmdHelp_Click( _
                        ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles cmdHelp.Click
        ' Errors from OutputHelp are shown here instead of being passed on.
        Try
            OutputHelp()

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try

    End Sub

    '-----------------------------------------------------------------------
    ' 「終了」が選択された時
    '-----------------------------------------------------------------------
    Private Sub cmdEnd_Click( _
                       ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles cmdEnd.Click
        ' Close raises FormClosing, which may ask about unsaved analyses and cancel the close.
        Try
            Me.Close()

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try

    End Sub

    '-----------------------------------------------------------------------
    ' 「新規作成」ボタンがクリックされた時
    '-----------------------------------------------------------------------
    Private Sub cmdNewFile_Click( _
                       ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles cmdNewFile.Click
        ' Reuses M1Item1_Click, which then chooses the demo or link path from lblManual.Text.
        M1Item1_Click(sender, e)
    End Sub

    '-----------------------------------------------------------------------
    ' 「データの流用」ボタンがクリックされた時
    '-----------------------------------------------------------------------
    Private Sub cmdCopyFile_Click( _
                       ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles cmdCopyFile.Click
        ' The copy and edit buttons differ only in the shared pblnKomTeianShusei flag and in the
        ' handler they call. The flag is set before frmKomTeianList is shown: False here.
        pblnKomTeianShusei = False
        M2Item1_Click(sender, e)
    End Sub

    '-----------------------------------------------------------------------
    ' 「データの編集」ボタンがクリックされた時
    '-----------------------------------------------------------------------
    Private Sub cmdEditFile_Click( _
                       ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles cmdEditFile.Click
        ' True here, before M2Item2_Click shows the same frmKomTeianList.
        pblnKomTeianShusei = True
        M2Item2_Click(sender, e)
    End Sub

    '-----------------------------------------------------------------------
    '   事務所マスタ情報取得し画面項目設定
    '-----------------------------------------------------------------------
    Private Sub SetJimushoName(ByRef rdtTMJIMUSHO As dstSystemMain.TMJIMUSHODataTable)
        ' Fills the caller's table ByRef, so the same rows can be passed on to SetFileMenu. The
        ' label shows ObjNmsl from the first row, with DairitenNo appended in full-width brackets
        ' when fpintDairitenMode is 0 and the number is not blank. With no rows or a failed query,
        ' the label keeps its previous text.
        Dim strObjNmsl As String

        '*******************************
        '事務所マスタより値を取得し画面項目を設定する
        '*******************************
        If Not basSystemMain.Select_tmJimusho(rdtTMJIMUSHO) Then Exit Sub
        'データ存在チェック
        If rdtTMJIMUSHO.Rows.Count > 0 Then
            strObjNmsl = rdtTMJIMUSHO(0).ObjNmsl
            If fpintDairitenMode = 0 Then
                '代理店運用の場合、代理店Noを表示する
                If Not rdtTMJIMUSHO(0).DairitenNo.Trim.Equals(String.Empty) Then
                    strObjNmsl = strObjNmsl & "（" & rdtTMJIMUSHO(0).DairitenNo & "）"
                End If
            End If
            lblJimusho.Text = strObjNmsl
        End If

    End Sub

    '-----------------------------------------------------------------------
    ' メニュー（新規作成、データの編集、データの流用、データのバックアップ・復元）の利用可否制御
    '-----------------------------------------------------------------------
    Private Sub SetFileMenu(vdtTMJIMUSHO As dstSystemMain.TMJIMUSHODataTable)
        ' Decides whether Panel2 with the creation buttons is shown and which text lblManual gets.
        ' The menu needs at least one condition row and an office row whose ObjNmsl, TelNoNmm and
        ' Addr1Memo are all non-blank after Trim; anything missing hides Panel2. lblManual is set
        ' to the link text first and replaced only when no link is configured. If either master
        ' query reports failure, the method returns before touching any control.
        Dim blnExist As Boolean
        '前提条件マスタのデータ有無チェック用
        Dim vdtTMZENTEIJOKEN As New dstSystemMain.TMZENTEIJOKENDataTable
        'FENRANOR環境マスタのデータ有無チェック用
        Dim vdtTMFENRANORKANKYO As New dstSystemMain.TMFENRANORKANKYODataTable
        Dim str As String

        '前提条件マスタ、FENRANOR環境マスタテーブルの取得
        If Not basSystemMain.Select_tmZenteiJoken(vdtTMZENTEIJOKEN) Then Exit Sub
        If Not basSystemMain.Select_tmFenraNorKankyo(vdtTMFENRANORKANKYO) Then Exit Sub

        'メニュー表示可否を設定
        Panel2.Visible = True
        blnExist = True

        '利用者情報、前提条件のデータの存在チェックを行い、
        'メニューを表示するかどうか判定する
        If vdtTMJIMUSHO.Rows.Count = 0 Or _
                     vdtTMZENTEIJOKEN.Rows.Count = 0 Then
            blnExist = False
        End If

        '事務所マスタの入力チェック
        str = String.Empty
        If vdtTMJIMUSHO.Rows.Count = 0 Then
            str = "※利用者情報を設定してください。"
        ElseIf vdtTMJIMUSHO(0).ObjNmsl.Trim.Equals(String.Empty) Or _
               vdtTMJIMUSHO(0).TelNoNmm.Trim.Equals(String.Empty) Or _
               vdtTMJIMUSHO(0).Addr1Memo.Trim.Equals(String.Empty) _
              Then
            str = "※利用者情報を設定してください。"
            blnExist = False
        End If

        '前提条件マスタの入力チェック
        If vdtTMZENTEIJOKEN.Rows.Count = 0 Then
            If str.Equals(String.Empty) Then
                str = "※前提条件を設定してください。"
            Else
                str = "※利用者情報、前提条件を設定してください。"
            End If
            lblJikkouZeiRitu.Text = String.Empty
        Else
            ' JikkouZeiRitu is shown with a percent sign appended, so a stored 30 appears as 30%.
            Me.lblJikkouZeiRitu.Text = vdtTMZENTEIJOKEN.Item(0).JikkouZeiRitu & "%"
        End If

        'FENRANOR環境マスタの入力の有無により、表示内容を手入力、FENRANOR連携へ
        lblManual.Text = mcstLblManualText_FenraNor

        ' FENRANOR counts as configured only when a row exists and at least one of NxRenkeiDir and
        ' NaviRenkeiDir is non-empty.
        If vdtTMFENRANORKANKYO.Rows.Count = 0 OrElse _
            (vdtTMFENRANORKANKYO.Item(0).NxRenkeiDir.Equals(String.Empty) And _
             vdtTMFENRANORKANKYO.Item(0).NaviRenkeiDir.Equals(String.Empty)) Then
            ' The text chosen here is read back by M1Item1_Click to pick between the demo path and
            ' the FENRANOR import, so keep these assignments in step with the constants. The empty
            ' text goes with a hidden menu.
            If blnExist Then
                '手入力用表示
                lblManual.Text = mcstLblManualText_Manual
            Else
                lblManual.Text = ""
            End If
            lblFenraNor.Text = "設定なし"
        Else
            'FENRANOR連携用表示
            lblFenraNor.Text = "設定済み"
        End If

        'メニュー表示不可の場合、メニューを非表示にする
        If Not blnExist Then
            ' Panel2 stays hidden until a settings dialog supplies the missing data and
            ' SetFileMenu runs again; when the menu is shown, cmdNewFile takes the focus instead.
            Panel2.Visible = False
        Else
            Me.cmdNewFile.Focus()
        End If

    End Sub

    '-----------------------------------------------------------------------
    '　新規作成（デモモード）処理
    '-----------------------------------------------------------------------
    Private Sub NewFileDemoMode()
        '-----------------------------------------------------------------------
        ' 変数定義
        '-----------------------------------------------------------------------
        Dim dbaDBAccess As DBAccess
        ' Creates a demo analysis with no link login. Only the proposal name is asked for, and the
        ' header gets fixed codes (client "0", FenraNorKbnCd "DEMO"). The transaction writes the
        ' demo linked data, reads the conditions and stores one period/month row. No accounting
        ' slots are fetched and no proof rows are written.
        Dim dtbTDBUNSEKIH As dstSystemMain.TDBUNSEKIHDataTable
        Dim drwBunsekiHeader As dstSystemMain.TDBUNSEKIHRow
        Dim frmAnalysisMain As frmAnalysisMain
        Dim strKomonsakiCd As String
        Dim strKomonsakiNm As String
        Dim strTeianshoNm As String
        Dim ptypThisParam As FormParams

        'Ver9.00 追加
        Dim udtMonthData As dstSystemMain.TDRENKEIKIMONTHRow
        Dim dtbTDRENKEIKIMONTH As dstSystemMain.TDRENKEIKIMONTHDataTable

        Try
            'デモモード用FenraNor顧問先コード設定
            strKomonsakiCd = "0"
            strKomonsakiNm = " " '顧問先名である

            '提案書名称入力画面の表示
            pblnTeianNameRes = False
            frmTeianName.fpintTeianshoMode = 0
            frmTeianName.ShowDialog()
            strTeianshoNm = frmTeianName.fpstrTeianNameNew
            '
            frmTeianName.Dispose()
            If Not pblnTeianNameRes Then
                Exit Sub
            End If

            Refresh()

            '連携済み分析ヘッダーテーブルの取得 
            dtbTDBUNSEKIH = New dstSystemMain.TDBUNSEKIHDataTable
            drwBunsekiHeader = dtbTDBUNSEKIH.NewTDBUNSEKIHRow()

            With drwBunsekiHeader
                .LicenseNo = fpstrLicenseNo
                .KomonsakiCd = strKomonsakiCd
                .FenraNorRenkeiTantoCd = "0"
                .FenraNorKbnCd = "DEMO" 'DB項目はString
                .HoujinKbnCd = "0"
                .KouekiHoujinKbnCd = "0"
                .HoujinBsSelKbnCd = "0"
                .HoujinPlSelKbnCd = "0"
                .KityuDataSaiyouKbnCd = "1"
                .YosanHireiHaibunKbnCd = "1"
                .SimulationStartKbnCd = "1"
                .TeianSyoMei = strTeianshoNm
            End With
            dtbTDBUNSEKIH.Rows.Add(drwBunsekiHeader)

            Dim decBunsekiHeaderSecuencer As Decimal = 0.0
            ' The header is saved before the transaction, as in the link path, so the rollback
            ' below deletes it by decBunsekiHeaderSecuencer.
            If Not basSystemMain.Save_tdBunsekiH(fpstrLicenseNo, _
                                                 dtbTDBUNSEKIH, _
                                                 decBunsekiHeaderSecuencer) Then Exit Sub

            dbaDBAccess = New DBAccess(SQLTimeOutParameter.ShortTime)

            Dim dtbTDRENKEIZENTEIJOKEN As New dstSystemMain.TDRENKEIZENTEIJOKENDataTable

            Try
                dbaDBAccess.DbConnect()
                dbaDBAccess.DbBeginTrans()
                'DBに保存
                'ＡｃｅＬｉｎｋ顧問先の設定
                pudtKomonSaki.KaisyaCd = strKomonsakiCd            '会社コード
                pudtKomonSaki.KaisyaNml = strKomonsakiNm           '会社名
                pudtKomonSaki.PostNo = ""                          '郵便番号
                pudtKomonSaki.Adrs1 = ""                           '住所
                pudtKomonSaki.Adrs2 = ""                           '住所２
                pudtKomonSaki.TelNo = ""                           '電話番号
                pudtKomonSaki.StartDate = ""                       '期首年月日
                pudtKomonSaki.EndDate = ""                         '期末年月日
                pudtKomonSaki.KiNo = ""                            '期番号
                pudtKomonSaki.SeturituYmd = ""                     '設立年月

                If Not basSystemMain.Save_tdRenkeiData_Demo(dbaDBAccess, _
                                                       fpstrLicenseNo, _
                                                       decBunsekiHeaderSecuencer, _
                                                       pudtKomonSaki) Then Exit Sub
                '保存時の連携前提条件を取得
                If Not basSystemMain.Select_tdRenkeiZenteiJoken(dbaDBAccess, _
                                                                fpstrLicenseNo, _
                                                                decBunsekiHeaderSecuencer, _
                                                                "1", _
                                                                dtbTDRENKEIZENTEIJOKEN) Then Exit Sub

                ' Same zero-row check as the link path: an empty condition result rolls back the
                ' transaction and deletes the header.
                If dtbTDRENKEIZENTEIJOKEN.Rows.Count = Nothing Then
                    Throw New Exception("顧問先情報・前提条件が取得できません。")
                End If

                dtbTDRENKEIKIMONTH = New dstSystemMain.TDRENKEIKIMONTHDataTable
                udtMonthData = dtbTDRENKEIKIMONTH.NewTDRENKEIKIMONTHRow()
                ' In the demo row every period number is 0 and every month is 12, instead of
                ' values worked out by CalcKiNoAndMonth.
                With udtMonthData
                    .LicenseNo = fpstrLicenseNo
                    .BunsekiRenban = decBunsekiHeaderSecuencer
                    '***********************************************
                    '仮設定*****************************************
                    .RenKeiKiNoTouKi = 0
                    .RenKeiMonthTouKi = 12
                    .RenKeiKiNoBf1 = 0
                    .RenKeiMonthBf1 = 12
                    .RenKeiKiNoBf2 = 0
                    .RenKeiMonthBf2 = 12
                    .RenKeiKiNoBf3 = 0
                    .RenKeiMonthBf3 = 12
                    .RenKeiKiNoBf4 = 0
                    .RenKeiMonthBf4 = 12
                    .RenKeiKiNoBf5 = 0
                    .RenKeiMonthBf5 = 12
                    '***********************************************
                End With
                dtbTDRENKEIKIMONTH.Rows.Add(udtMonthData)
                '
                If Not basSystemMain.Save_tdRenkeiKiMonth( _
                                           dbaDBAccess, _
                                           fpstrLicenseNo, _
                                           decBunsekiHeaderSecuencer, _
                                           dtbTDRENKEIKIMONTH) Then Exit Sub

                dbaDBAccess.DbCommit()

            Catch exExcept As Exception
                ' Same cleanup as the link path: roll back, delete the header saved outside the
                ' transaction, then rethrow. DbDispose runs in Finally either way.
                dbaDBAccess.DbRollback()
                basSystemMain.Delete_tdBunsekiH(fpstrLicenseNo, decBunsekiHeaderSecuencer)

                ' rethrow to allow the failure to be seen at a higher level
                Throw exExcept

            Finally
                dbaDBAccess.DbDispose()
            End Try

            '
            ptypThisParam = New FormParams
            With ptypThisParam
                .intDairitenMode = fpintDairitenMode
                .intTeianshoMode = 0
                .strTeianshoNm = strTeianshoNm
                .strKomonsakiCd = strKomonsakiCd
                .strKomonsakiNm = strKomonsakiNm
                .strLicenseNo = fpstrLicenseNo
                .decBunsekiRenban = decBunsekiHeaderSecuencer
                .decJikkouZeiRitu = dtbTDRENKEIZENTEIJOKEN(0).JikkouZeiRitu
                .strKinGakuTaniCd = dtbTDRENKEIZENTEIJOKEN(0).KinGakuTaniCd
                .datCalcKijyunYmd = dtbTDRENKEIZENTEIJOKEN(0).CalcKijyunYmd
                .blnChangedValue = False
            End With
            Call addParam(ptypParam, ptypThisParam)

            frmAnalysisMain = New frmAnalysisMain
            frmAnalysisMain.fpParams = ptypParam(ptypParam.Length - 1)
            frmAnalysisMain.Show()

        Catch exExcept As Exception
            ' Rethrows instead of showing the error, so the Catch in M1Item1_Click is the one
            ' place that displays errors for both creation paths.
            Throw exExcept
        End Try
    End Sub

    '-----------------------------------------------------------------------
    '  スタートパネルのボタン選択時、クリック時のイメージ切り替え
    '-----------------------------------------------------------------------
    Private Sub SetButtonImage()
        ' All nine buttons start with the off image; cmdProcButton_MouseMove and
        ' cmdProcButton_MouseLeave switch between the on and off images afterwards.
        cmdNewFile.BackgroundImage = My.Resources.button_1_off
        cmdEditFile.BackgroundImage = My.Resources.button_1_off
        cmdCopyFile.BackgroundImage = My.Resources.button_1_off
        cmdBkupRestFile.BackgroundImage = My.Resources.button_1_off
        cmdHelp.BackgroundImage = My.Resources.button_1_off
        cmdEnd.BackgroundImage = My.Resources.button_1_off
        cmdSettingRiyosha.BackgroundImage = My.Resources.button_1_off
        cmdSettingFenraNor.BackgroundImage = My.Resources.button_1_off
        cmdSettingZentei.BackgroundImage = My.Resources.button_1_off
    End Sub

    '-----------------------------------------------------------------------
    ' 背景色設定
    '-----------------------------------------------------------------------
    Private Sub SetColors()
        ' SetLabelColor is applied to the whole form first. The assignments below come later, so
        ' the named controls keep the section, input-area and guidance colours set here.
        SetLabelColor(Me)

        '----------------------------------------------------
        ' セクション配色１
        '----------------------------------------------------
        lblGuidanceMain.BackColor = SetSectionColor01()
        lblInfoRiyousha.BackColor = SetSectionColor01()

        '入力エリア背景色
        lblJimusho.BackColor = SetInpAreaBackColor()
        lblFenraNor.BackColor = SetInpAreaBackColor()
        lblJikkouZeiRitu.BackColor = SetInpAreaBackColor()
        lblSetupDate.BackColor = SetInpAreaBackColor()
        lblLastUpdate.BackColor = SetInpAreaBackColor()
        lblSoftwareVersion.BackColor = SetInpAreaBackColor()

        'Ver9000変更
        lblDBVersion.BackColor = SetInpAreaBackColor()

        '説明文字色
        lblGuidance_NewFile.ForeColor = SetSectionColor01()
        ' The six guidance labels start in the unselected colour, which SetGuidanceColor_UnSel
        ' restores when the pointer leaves a button.
        lblGuidance_EditFile.ForeColor = SetSectionColor01()
        lblGuidance_CopyFile.ForeColor = SetSectionColor01()
        lblGuidance_BkupRestFile.ForeColor = SetSectionColor01()
        lblGuidance_Help.ForeColor = SetSectionColor01()
        lblGuidance_End.ForeColor = SetSectionColor01()

        pnlChangeArrow.BackColor = SetLabelBackColor()
        lblToroku.ForeColor = SetSectionColor01()

    End Sub

    '-----------------------------------------------------------------------
    ' カーソル未選択時
    '-----------------------------------------------------------------------
    Private Sub SetGuidanceColor_UnSel(ByRef robjLabel As System.Windows.Forms.Label)
        ' Builds a new Font from the label's current one with Regular style, undoing the Bold set
        ' by SetGuidanceColor_Sel.
        robjLabel.ForeColor = SetSectionColor01()
        robjLabel.Font = New Font(robjLabel.Font, FontStyle.Regular)
    End Sub

    '-----------------------------------------------------------------------
    ' カーソル選択時
    '-----------------------------------------------------------------------
    Private Sub SetGuidanceColor_Sel(ByRef robjLabel As System.Windows.Forms.Label)
        ' Hover highlight: the second section colour and a Bold copy of the label's current font.
        robjLabel.ForeColor = SetSectionColor02()
        robjLabel.Font = New Font(robjLabel.Font, FontStyle.Bold)
    End Sub

    '-----------------------------------------------------------------------
    ' ボタンマウスムーブ時
    '-----------------------------------------------------------------------
    Private Sub cmdProcButton_MouseMove(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.MouseEventArgs) _
                                       Handles cmdNewFile.MouseMove, _
                                               cmdEditFile.MouseMove, _
                                               cmdCopyFile.MouseMove, _
                                               cmdBkupRestFile.MouseMove, _
                                               cmdHelp.MouseMove, _
                                               cmdEnd.MouseMove, _
                                               cmdSettingZentei.MouseMove, _
                                               cmdSettingFenraNor.MouseMove, _
                                               cmdSettingRiyosha.MouseMove
        ' Matches the sender by Name to highlight the guidance label of the six main buttons. The
        ' three setting buttons have no case, so they only swap their background image. sender is
        ' Object, so Name and BackgroundImage are resolved late bound at run time. MouseMove fires
        ' again with each pointer movement, and each call reapplies the same highlight.
        Try
            Select Case sender.Name
                Case cmdNewFile.Name
                    SetGuidanceColor_Sel(lblGuidance_NewFile)

                Case cmdEditFile.Name
                    SetGuidanceColor_Sel(lblGuidance_EditFile)

                Case cmdCopyFile.Name
                    SetGuidanceColor_Sel(lblGuidance_CopyFile)

                Case cmdBkupRestFile.Name
                    SetGuidanceColor_Sel(lblGuidance_BkupRestFile)

                Case cmdHelp.Name
                    SetGuidanceColor_Sel(lblGuidance_Help)

                Case cmdEnd.Name
                    SetGuidanceColor_Sel(lblGuidance_End)

            End Select
            sender.BackgroundImage = My.Resources.button_1_on

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' ボタンマウスリーブ時
    '-----------------------------------------------------------------------
    Private Sub cmdProcButton_MouseLeave(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) _
                                        Handles cmdNewFile.MouseLeave, _
                                                cmdEditFile.MouseLeave, _
                                                cmdCopyFile.MouseLeave, _
                                                cmdBkupRestFile.MouseLeave, _
                                                cmdHelp.MouseLeave, _
                                                cmdEnd.MouseLeave, _
                                                cmdSettingZentei.MouseLeave, _
                                                cmdSettingFenraNor.MouseLeave, _
                                                cmdSettingRiyosha.MouseLeave
        ' Mirror of the MouseMove handler: restores the unselected colour, the Regular font and
        ' the off image.
        Try
            Select Case sender.Name
                Case cmdNewFile.Name
                    SetGuidanceColor_UnSel(lblGuidance_NewFile)

                Case cmdEditFile.Name
                    SetGuidanceColor_UnSel(lblGuidance_EditFile)

                Case cmdCopyFile.Name
                    SetGuidanceColor_UnSel(lblGuidance_CopyFile)

                Case cmdBkupRestFile.Name
                    SetGuidanceColor_UnSel(lblGuidance_BkupRestFile)

                Case cmdHelp.Name
                    SetGuidanceColor_UnSel(lblGuidance_Help)

                Case cmdEnd.Name
                    SetGuidanceColor_UnSel(lblGuidance_End)

            End Select
            sender.BackgroundImage = My.Resources.button_1_off

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' データのバックアップ・復元　クリック時
    '-----------------------------------------------------------------------
    Private Sub cmdBkupRestFile_Click(ByVal sender As System.Object, _
                                    e As System.EventArgs) Handles cmdBkupRestFile.Click
        ' Each settings button opens frmSettingsMain with its own SettingsSel value, then re-reads
        ' the office master into a fresh table and reruns SetFileMenu with it. The office label,
        ' menu visibility and lblManual then follow what the dialog left in the database.
        Try
            Dim vtdbTMJIMUSHO As New dstSystemMain.TMJIMUSHODataTable
            '設定フォームを起動
            frmSettingsMain.SettingsSel = "3"
            frmSettingsMain.ShowDialog()
            '事務所名を再表示
            SetJimushoName(vtdbTMJIMUSHO)
            '新規作成等ブロックの表示・非表示設定
            SetFileMenu(vtdbTMJIMUSHO)
        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' 利用者情報設定　クリック時
    '-----------------------------------------------------------------------
    Private Sub cmdSettingRiyosha_Click(ByVal sender As System.Object, _
                                        e As System.EventArgs) Handles cmdSettingRiyosha.Click
        ' Same refresh sequence with SettingsSel "1". SetJimushoName must run first, because it
        ' fills the table that SetFileMenu checks.
        Try
            Dim vtdbTMJIMUSHO As New dstSystemMain.TMJIMUSHODataTable
            '設定フォームを起動
            frmSettingsMain.SettingsSel = "1"
            frmSettingsMain.ShowDialog()
            '事務所名を再表示
            SetJimushoName(vtdbTMJIMUSHO)
            '新規作成等ブロックの表示・非表示設定
            SetFileMenu(vtdbTMJIMUSHO)
        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence with SettingsSel "4". SetFileMenu re-reads the link environment afterwards, so
    ''' lblManual, and with it the path chosen by M1Item1_Click, can change here.
    ''' </summary>
    Private Sub cmdSettingFenraNor_Click(ByVal sender As System.Object, _
                                        e As System.EventArgs) Handles cmdSettingFenraNor.Click
        Try
            Dim vtdbTMJIMUSHO As New dstSystemMain.TMJIMUSHODataTable
            '設定フォームを起動
            frmSettingsMain.SettingsSel = "4"
            frmSettingsMain.ShowDialog()
            '事務所名を再表示
            SetJimushoName(vtdbTMJIMUSHO)
            '新規作成等ブロックの表示・非表示設定 
            SetFileMenu(vtdbTMJIMUSHO)
        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence with SettingsSel "2"; SetFileMenu also refreshes lblJikkouZeiRitu from the
    ''' condition master.
    ''' </summary>
    Private Sub cmdSettingZentei_Click(ByVal sender As System.Object, _
                                       e As System.EventArgs) Handles cmdSettingZentei.Click
        Try
            Dim vtdbTMJIMUSHO As New dstSystemMain.TMJIMUSHODataTable
            '設定フォームを起動
            frmSettingsMain.SettingsSel = "2"
            frmSettingsMain.ShowDialog()
            '事務所名を再表示
            SetJimushoName(vtdbTMJIMUSHO)
            '新規作成等ブロックの表示・非表示設定
            SetFileMenu(vtdbTMJIMUSHO)
        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    ''' <summary>
    ''' 表示領域を広げる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cbtnArrow_Click(sender As Object, e As EventArgs) Handles cbtnArrow.Click
        ' Toggles the registration panel between hidden at height 455 with the down arrow and
        ' shown at 715 with the up arrow. frmSystemMain_Load starts in the hidden state, and only
        ' the panel's visibility is checked to pick the direction.
        Try
            If pnlInfoRiyousha.Visible = False Then
                '登録情報の表示
                pnlInfoRiyousha.Visible = True
                Me.Height = 715
                cbtnArrow.BackgroundImage = My.Resources.arrow_up
            Else
                '登録情報の非表示
                pnlInfoRiyousha.Visible = False
                Me.Height = 455
                cbtnArrow.BackgroundImage = My.Resources.arrow_down
            End If

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try

    End Sub

    ''' <summary>
    ''' 【表示域を広げる】ボタンフォーカスon
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cbtnArrow_Enter(sender As Object, e As EventArgs) Handles cbtnArrow.Enter
        Try
            ' The border is 1 while the flat arrow button has focus and 0 after it leaves, so
            ' keyboard focus can be seen on it.
            cbtnArrow.FlatAppearance.BorderSize = 1

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    ''' <summary>
    ''' 【表示域を広げる】ボタンフォーカスoff
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cbtnArrow_Leave(sender As Object, e As EventArgs) Handles cbtnArrow.Leave
        ' Resets the focus border that cbtnArrow_Enter set.
        Try
            cbtnArrow.FlatAppearance.BorderSize = 0

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

End Class
