' A start screen hosted inside a frmAnalysisMain parent shows the client's name, address,
' representative, fiscal period and calculation base date, and ticks a checkbox for each analysis
' whose state row carries recalculation code "2". On Shown it adjusts the parent's buttons, styles
' its own controls, fills the client labels and closes itself if any lookup returns Nothing. Both
' lookups are keyed by fpParams' license number and analysis serial. Most button and menu clicks
' are forwarded to same-named handlers on the parent. The cmdFunction clicks go through the parent
' captured in Load, so Load must run before any of them. The cmdFunction51 button instead builds a
' report directly from fpParams, and mouse events swap button images.
Imports GrapeCity.ActiveReports
Imports RiskAnalysis.frmAnalysisMain
Imports RiskAnalysis.dstComDataUpdate

Public Class frmSimulationTop02

#Region "変数"
    ''' <summary>
    ''' Set once in Load from ParentForm; every cmdFunction click handler except cmdFunction51 calls
    ''' through it, so if the form is not hosted by a parent this stays Nothing and those clicks end
    ''' in the error message instead of opening a screen.
    ''' </summary>
    Private mobjFrmMain As frmAnalysisMain              '画面ﾌｫｰﾑ（共通情報付加用）

    ''' <summary>
    ''' FunctionID values compared against analysis state rows in Shown; a matching ID whose
    ''' ReCalcKbnCd is "2" ticks its checkbox.
    ''' </summary>
    Const mcstrIDZaiBunseki As String = "ZaiBunseki"
    Const mcstrIDJigHoshou04 As String = "JigHoshou04"
    Const mcstrIDJigHoshou03 As String = "JigHoshou03"
    Const mcstrIDTaishoku01 As String = "Taishoku01"
    Const mcstrIDZaiKyouka01 As String = "ZaiKyouka01"
    Const mcstrIDZaiKyouka02 As String = "ZaiKyouka02"
    Const mcstrIDZaiKyouka03 As String = "ZaiKyouka03"
    Const mcstrIDKabuHyouka As String = "KabuHyouka"

#End Region

#Region "Loadイベント"
    ''' <summary>
    ''' Captures the parent for the click handlers; assigning Me.ParentForm to the typed field
    ''' converts it implicitly, so a parent of another type fails here and is reported by the catch.
    ''' </summary>
    Private Sub frmSimulationTop02_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            'フォーム収得
            mobjFrmMain = Me.ParentForm

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "Shownイベント"
    ''' <summary>
    ''' Runs the initial setup in a fixed order: parent buttons, colours, images, client labels,
    ''' then checkbox states and focus; any exception stops the remaining steps and shows the error.
    ''' </summary>
    Private Sub frmSimulationTop02_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Try

            ' CType throws if the parent is not a frmAnalysisMain, which lands in the catch below
            ' before any parent control is touched.
            Dim ParentForm As frmAnalysisMain = CType(Me.ParentForm(), frmAnalysisMain)                                     '親フォーム

            '-----------------------------------------------------
            '親フォーム　見出し・ボタン制御（初期表示時）
            '-----------------------------------------------------
            ParentForm.cmdSimulationTop.Visible = False                                                                     '上段ボタン　[シミュレーションTOPボタン]

            ' Attaches the parent's second context menu as the dropdown of its menu button while
            ' this screen is shown.
            ParentForm.cmdMenu2.DropDown = ParentForm.ContextMenuStrip2                                       'メニュー選択（コンテキストメニュー２（計画実行シミュレーション）を設定

            SetColors()                                                                                     'コントロール色設定
            SetButtonImage()                                                                                'ボタンイメージ設定

            ' SetKomInfo returns False only when one of its four lookups gives Nothing; the form
            ' then closes before any analysis state is read.
            If SetKomInfo() = False Then                                                                    '名前・住所表示
                Me.Close()
                Exit Sub
            End If

            Dim dstBunsekiStateAll As dstComDataUpdate.TDBUNSEKISTATEDataTable
            ' Fetches every analysis state row for the current license number and analysis serial.
            dstBunsekiStateAll = basTeianReport.Select_tdBunsekiStateAll(fpParams.strLicenseNo, fpParams.decBunsekiRenban)

            '分析状態テーブルに存在しない場合
            If dstBunsekiStateAll.Rows.Count = 0 Then
                ' With no state rows all five boxes are cleared; when rows exist the loop below
                ' only ever sets boxes to True, so a box with no matching row keeps whatever state
                ' it already had.
                chkJigyoBkJk.Checked = False
                chkJigyoKani.Checked = False
                chkTaishoku.Checked = False
                chkZaiBunseki.Checked = False
                chkKabuHyouka.Checked = False

            End If

            Dim i As Integer
            ' Each row is tested against all five IDs. For example, a row with FunctionID
            ' "Taishoku01" and ReCalcKbnCd "2" ticks chkTaishoku, while the same ID with "1"
            ' leaves it unchanged; duplicate rows for one ID simply tick it again.
            For i = 0 To dstBunsekiStateAll.Rows.Count - 1

                If dstBunsekiStateAll(i).FunctionID = mcstrIDZaiBunseki And _
                   dstBunsekiStateAll(i).ReCalcKbnCd = "2" Then
                    chkZaiBunseki.Checked = True
                End If

                If dstBunsekiStateAll(i).FunctionID = mcstrIDJigHoshou04 And _
                   dstBunsekiStateAll(i).ReCalcKbnCd = "2" Then
                    chkJigyoKani.Checked = True
                End If

                If dstBunsekiStateAll(i).FunctionID = mcstrIDJigHoshou03 And _
                   dstBunsekiStateAll(i).ReCalcKbnCd = "2" Then
                    chkJigyoBkJk.Checked = True
                End If

                If dstBunsekiStateAll(i).FunctionID = mcstrIDTaishoku01 And _
                   dstBunsekiStateAll(i).ReCalcKbnCd = "2" Then
                    chkTaishoku.Checked = True
                End If

                If dstBunsekiStateAll(i).FunctionID = mcstrIDKabuHyouka And _
                   dstBunsekiStateAll(i).ReCalcKbnCd = "2" Then
                    chkKabuHyouka.Checked = True
                End If

            Next

            ' Gives the first analysis button focus once setup completes without error.
            cmdFunction11.Focus()                                                                           '初期フォーカス設定

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "財務指標分析ボタン押下処理"
    ''' <summary>
    ''' Forwards to the parent's menu handler with this button as sender, so the parent decides what
    ''' screen opens.
    ''' </summary>
    Private Sub cmdFunction11_Click(sender As Object, e As EventArgs) Handles cmdFunction11.Click

        Try
            '分析メニュー（財務状態　▶　指標分析）イベント実行
            mobjFrmMain.M2Item1_1_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "簡易計算式ボタン押下処理"
    Private Sub cmdFunction21_Click(sender As Object, e As EventArgs) Handles cmdFunction21.Click

        Try
            '分析メニュー（事業承継保証対策　▶　簡易計算式）イベント実行
            mobjFrmMain.M2Item2_1_1_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "簿価時価法ボタン押下処理"
    Private Sub cmdFunction22_Click(sender As Object, e As EventArgs) Handles cmdFunction22.Click

        Try
            '分析メニュー（事業承継保証対策　▶　簿価時価法）イベント実行
            mobjFrmMain.M2Item2_1_2_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "功績倍率法ボタン押下処理"
    Private Sub cmdFunction31_Click(sender As Object, e As EventArgs) Handles cmdFunction31.Click

        Try
            '分析メニュー（役員退職金対策　▶　功績倍率法）イベント実行
            mobjFrmMain.M2Item2_2_1_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Unlike the other function buttons this one does not go through the parent; it passes
    ''' fpParams straight to the report routine, and Finally restores the cursor even when report
    ''' creation throws.
    ''' </summary>
    Private Sub cmdFunction51_Click(sender As Object, e As EventArgs) Handles cmdFunction51.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            'おまかせ機能で提案書作成
            Call basOmakaseReport.funcOmakaseReport(fpParams)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Forwards to the parent's report output menu handler.
    ''' </summary>
    Private Sub cmdFunction52_Click(sender As Object, e As EventArgs) Handles cmdFunction52.Click

        Try
            'オリジナル提案書出力イベント実行
            mobjFrmMain.M2Item3_1_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

#Region "自社株式概算評価額ボタン押下処理"
    ''' <summary>
    ''' Forwards to the parent's menu handler for the estimated share valuation.
    ''' </summary>
    Private Sub cmdFunction61_Click(sender As Object, e As EventArgs) Handles cmdFunction61.Click

        Try
            '分析メニュー（自社株式概算評価額）イベント実行
            mobjFrmMain.M2Item1_2_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' The bulk label colouring runs first, so the per-label assignments below replace any colour
    ''' it gave these particular labels.
    ''' </summary>
    Private Sub SetColors()
        Common.SetLabelColor(Me)                                                  'ラベルの色を一括設定
        Me.lblTitle1.ForeColor = Common.SetSectionColor01()                       'タイトル色変更（■見出し１）
        Me.lblSetteiGH.BackColor = Common.SetSectionColor01()                     '見出しの色変更（■見出し背景１）

        Me.lblTitle2.ForeColor = Common.SetSectionColor02()                       'タイトル色変更（■見出し２）
        Me.lblBunsekiGH.BackColor = Common.SetSectionColor02()                    '見出しの色変更（■見出し背景２　分析）
        Me.lblTaisakuGH.BackColor = Common.SetSectionColor02()                    '見出しの色変更（■見出し背景２　対策）
        Me.lblPrintGH.BackColor = Common.SetSectionColor02()                      '見出しの色変更（■見出し背景２　提案書印刷）

        Me.lblKomonsakiNml.BackColor = Common.SetInpAreaBackColor()               '背景色変更（顧問先名表示）
        Me.lblAddr.BackColor = Common.SetInpAreaBackColor()                       '背景色変更（顧問先住所表示）
        Me.lblDaihyosyaNml.BackColor = Common.SetInpAreaBackColor()               '背景色変更（顧問先代表者表示）
        Me.lblKaikeiKikan.BackColor = Common.SetInpAreaBackColor()                '背景色変更（顧問先会計期間）
        Me.lblCalcKijyunYmd.BackColor = Common.SetInpAreaBackColor()              '背景色変更（顧問先計算基準日）

    End Sub

#Region "設定"
    ''' <summary>
    ''' Each M1Item handler recasts ParentForm on every click rather than using the field cached in
    ''' Load, so it works even if Load never stored a parent; only this one is Public.
    ''' </summary>
    Public Sub M1Item1_Click(sender As Object, e As EventArgs) Handles M1Item1.Click

        Try
            Dim ParentForm As frmAnalysisMain = CType(Me.ParentForm(), frmAnalysisMain)     '親フォーム

            ParentForm.M1Item1_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "名称/所在地"
    Private Sub M1Item2_Click(sender As Object, e As EventArgs) Handles M1Item2.Click

        Try
            '親フォーム取得
            Dim ParentForm As frmAnalysisMain = CType(Me.ParentForm(), frmAnalysisMain)

            ParentForm.M1Item2_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "代表者情報"
    Private Sub M1Item3_Click(sender As Object, e As EventArgs) Handles M1Item3.Click

        Try
            '親フォーム取得
            Dim ParentForm As frmAnalysisMain = CType(Me.ParentForm(), frmAnalysisMain)

            ParentForm.M1Item3_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "役員情報"
    Private Sub M1Item4_Click(sender As Object, e As EventArgs) Handles M1Item4.Click

        Try
            '親フォーム取得
            Dim ParentForm As frmAnalysisMain = CType(Me.ParentForm(), frmAnalysisMain)

            ParentForm.M1Item4_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "法人情報"
    Private Sub M1Item5_Click(sender As Object, e As EventArgs) Handles M1Item5.Click

        Try
            '親フォーム取得
            Dim ParentForm As frmAnalysisMain = CType(Me.ParentForm(), frmAnalysisMain)
            ParentForm.M1Item5_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "財務情報"
    Private Sub M1Item6_Click(sender As Object, e As EventArgs) Handles M1Item6.Click

        Try
            '親フォーム取得
            Dim ParentForm As frmAnalysisMain = CType(Me.ParentForm(), frmAnalysisMain)

            ParentForm.M1Item6_Click(sender, e)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

#Region "顧問先情報設定"

    ''' <summary>
    ''' Fills the five client labels from four lookup tables queried with the same license number,
    ''' analysis serial and code "2". Labels are cleared first, so an early False return leaves them
    ''' blank. Only row 0 of each table is read; a table that is empty but not Nothing throws on
    ''' indexing, and the exception surfaces in Shown's catch.
    ''' </summary>
    Private Function SetKomInfo() As Boolean

        Dim dstNmBase As New dstSimulationTop02.TDRENKEIKOMONSAKIDataTable
        Dim dstDaihyo As New dstSimulationTop02.TDRENKEIDAIHYOSYADataTable
        Dim dstHoujin As New dstSimulationTop02.TDRENKEIHOUJINDataTable
        Dim dstZenteiJoken As New dstSimulationTop02.TDRENKEIZENTEIJOKENDataTable

        '顧問先項目をｸﾘｱ
        lblKomonsakiNml.Text = String.Empty '顧問先名
        lblAddr.Text = String.Empty '住所
        lblDaihyosyaNml.Text = String.Empty '代表者
        lblKaikeiKikan.Text = String.Empty '会計期間
        lblCalcKijyunYmd.Text = String.Empty '計算基準日

        '名称データ取得処理
        dstNmBase = basSimulationTop02.Select_tdRenkeiKomonSaki(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
        If dstNmBase Is Nothing Then
            Return False

        End If

        '代表者データ取得処理
        dstDaihyo = basSimulationTop02.Select_tdRenkeiDaihyosya(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
        If dstDaihyo Is Nothing Then
            Return False

        End If

        '法人データ取得処理
        dstHoujin = basSimulationTop02.Select_tdRenkeiHoujin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
        If dstHoujin Is Nothing Then
            Return False

        End If

        '前提条件データ取得処理
        dstZenteiJoken = basSimulationTop02.Select_tdRenkeiZenteiJoken(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
        If dstZenteiJoken Is Nothing Then
            Return False

        End If

        '顧問先名
        lblKomonsakiNml.Text = dstNmBase(0).KomonsakiNml

        '住所1
        If String.IsNullOrEmpty(dstNmBase(0).PostCdNms) = False Then
            lblAddr.Text = "〒" & dstNmBase(0).PostCdNms & "　"
        End If


        If String.IsNullOrEmpty(dstNmBase(0).Addr1Memo) = False Then
            lblAddr.Text += dstNmBase(0).Addr1Memo & "　"
        End If

        If String.IsNullOrEmpty(dstNmBase(0).Addr2Memo) = False Then
            lblAddr.Text += dstNmBase(0).Addr2Memo
        End If

        '代表者氏名
        lblDaihyosyaNml.Text = dstDaihyo(0).DaihyosyaNml

        '役職名称
        If String.IsNullOrEmpty(dstDaihyo(0).YakuSyokuNml) = False Then
            ' The title is appended after two full-width spaces only when present, so a name
            ' without a title stands alone.
            lblDaihyosyaNml.Text += "　　" & dstDaihyo(0).YakuSyokuNml
        End If

        '期数
        If String.IsNullOrEmpty(dstHoujin(0).KiSuu) = False Then
            lblKaikeiKikan.Text = dstHoujin(0).KiSuu & "期　"
        End If
        '決算期
        If String.IsNullOrEmpty(dstHoujin(0).KessanYmdStart) = False _
        Or String.IsNullOrEmpty(dstHoujin(0).KessanYmdEnd) = False Then
            If String.IsNullOrEmpty(dstHoujin(0).KessanYmdStart) = False Then
                lblKaikeiKikan.Text += CDate(dstHoujin(0).KessanYmdStart).ToString("yyyy年MM月dd日")
            End If
            lblKaikeiKikan.Text += "　~　"
            If String.IsNullOrEmpty(dstHoujin(0).KessanYmdEnd) = False Then
                lblKaikeiKikan.Text += CDate(dstHoujin(0).KessanYmdEnd).ToString("yyyy年MM月dd日")
            End If
        End If

        '計算基準日
        lblCalcKijyunYmd.Text = CDate(dstZenteiJoken(0).CalcKijyunYmd).ToString("yyyy年MM月dd日")

        Return True

    End Function
#End Region

#Region "ボタンイメージ設定"
    ''' <summary>
    ''' Every clickable button starts with the "off" image; the mouse handlers below switch between
    ''' the two images.
    ''' </summary>
    Private Sub SetButtonImage()

        cmdMenu1.BackgroundImage = My.Resources.button_1_off
        cmdFunction11.BackgroundImage = My.Resources.button_1_off
        cmdFunction61.BackgroundImage = My.Resources.button_1_off

        cmdFunction21.BackgroundImage = My.Resources.button_1_off
        cmdFunction22.BackgroundImage = My.Resources.button_1_off
        cmdFunction31.BackgroundImage = My.Resources.button_1_off

        cmdFunction52.BackgroundImage = My.Resources.button_1_off
        cmdFunction51.BackgroundImage = My.Resources.button_1_off

    End Sub

    ''' <summary>
    ''' The handler list must name the same eight buttons as SetButtonImage. Sender is Object, so
    ''' the BackgroundImage assignment is late-bound and resolved at run time.
    ''' </summary>
    Private Sub Button_MouseLeave(sender As Object, e As EventArgs) Handles cmdMenu1.MouseLeave, cmdFunction11.MouseLeave, cmdFunction21.MouseLeave, cmdFunction22.MouseLeave, cmdFunction31.MouseLeave, cmdFunction51.MouseLeave, cmdFunction52.MouseLeave, cmdFunction61.MouseLeave

        Try

            sender.BackgroundImage = My.Resources.button_1_off

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the "on" image on every mouse move over a button, not just on entry, so the image is
    ''' reassigned repeatedly while hovering.
    ''' </summary>
    Private Sub Button_MouseMove(sender As Object, e As MouseEventArgs) Handles cmdMenu1.MouseMove, cmdFunction11.MouseMove, cmdFunction21.MouseMove, cmdFunction22.MouseMove, cmdFunction31.MouseMove, cmdFunction51.MouseMove, cmdFunction52.MouseMove, cmdFunction61.MouseMove

        Try

            sender.BackgroundImage = My.Resources.button_1_on

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try

    End Sub
#End Region

End Class
