' Runs a WinForms screen that loads per-person rows through basTaishoku01 into three C1FlexGrid
' grids, recalculates amounts as cells change, and writes the edited data back through
' basTaishoku01.Save_Taishoku01. Load only prepares the grid layout with InitGrid. Shown then
' reads the master rate table, the tdBunsekiState record and the per-person rows, and fills three
' grids: grdMain (rows 1 to 10 plus a total row), grdAvg (one figure per grdMain row) and
' grdSetupVlues (one rate pair per Yakushoku code). Edits and Delete presses feed
' CalSimulationVal, which derives each row from its ages, LastHoshuTsukigaku and the rates of the
' setup row whose code matches LastYakushoku; CalGoukeiGyo then sums the checked rows into the
' total row. The hidden YakuinRenBan column marks used rows, and every row loop stops at the first
' blank one. mblnIsLoading suppresses recalculation while Shown fills the grids, and
' fpParams.blnChangedValue, set by user edits, makes FormClosing offer to check and save.
Imports C1.Win.C1FlexGrid
Public Class frmTaishoku01
    ''' <summary>
    ''' Starts True so that CellChanged and AfterEdit do nothing while Shown fills the grids by
    ''' code; the Finally in Shown clears it.
    ''' </summary>
    Private mblnIsLoading As Boolean = True  '初期処理中を表すフラグ
    ''' <summary>
    ''' Set by Load, Shown or their Catch blocks when startup cannot finish; Shown then closes the
    ''' form, and FormClosing skips its save prompt while this is True.
    ''' </summary>
    Private mblnIsLoadError As Boolean = False  'ロード時にエラーが発生したことを示すフラグ

    ''' <summary>
    ''' Set in Shown from GetKingakuKetaSu and handed to AdjustToMaxMin for every amount computed in
    ''' CalSimulationVal.
    ''' </summary>
    Private mintKgKetaSeisu As Integer  '基本項目.金額単位CD(Form_Load()より保持)から算出される整数部の桁数
    ''' <summary>
    ''' Always set to 0 in Shown, so the amount columns pass no decimal places to AdjustToMaxMin.
    ''' </summary>
    Private mintKgKetaShosu As Integer  '基本項目.金額単位CD(Form_Load()より保持)から算出される小数部の桁数

    ''' <summary>
    ''' Column indexes of grdMain; they must match the column layout in the form's resources.
    ''' </summary>
    Public Enum GridClmnMain
        ''' <summary>
        ''' PrintKbn holds the check box that decides whether CalGoukeiGyo adds the row to the total
        ''' row; it is saved as mcintCheckOn or mcintCheckOff.
        ''' </summary>
        PrintKbn = 0
        Title = 1
        Simei = 2
        Yakushoku = 3
        Nenrei = 4
        ''' <summary>
        ''' YakuinShuninAge, TaishokuYoteiAge, LastHoshuTsukigaku and LastYakushoku are the inputs
        ''' CalSimulationVal reads; the Select Case ranges in FlexGrid_StartEdit rely on Nenrei to
        ''' TaishokuYoteiAge (4 to 6) and TaishokuKin to GoukeiC (9 to 15) being consecutive values.
        ''' </summary>
        YakuinShuninAge = 5
        TaishokuYoteiAge = 6
        LastHoshuTsukigaku = 7
        LastYakushoku = 8
        ''' <summary>
        ''' TaishokuKin through GoukeiC are outputs written by CalSimulationVal and summed in the
        ''' last row by CalGoukeiGyo; GetIsEnabledGridCel keeps them from being edited.
        ''' </summary>
        TaishokuKin = 9
        KoroKasanKin = 10
        GoukeiA = 11
        ChoiKinGyomuChu = 12
        GoukeiB = 13
        ChoiKinGyomuGai = 14
        GoukeiC = 15
        ''' <summary>
        ''' Hidden by InitGrid; a blank value here marks the row as unused and ends every row loop,
        ''' and Save_InputData stores it with each row.
        ''' </summary>
        YakuinRenBan = 16
    End Enum
    ''' <summary>
    ''' Last hovered cell and tooltip for grdMain, passed to ShowGridTooltip_MouseMoveEvent on each
    ''' mouse move; grdAvg has its own set below so the two grids do not share this state.
    ''' </summary>
    Private mintLastRow As Integer = 0
    Private mintLastCol As Integer = 0
    Private mttip As ToolTip

    ''' <summary>
    ''' grdAvg row i belongs to grdMain row i: CalSimulationVal and Save_InputData use the same row
    ''' index in both grids.
    ''' </summary>
    Public Enum GridClmnAvg
        Title = 0
        Simei = 1
        IchinenGaku = 2
    End Enum
    Private mintLastRowAvg As Integer = 0
    Private mintLastColAvg As Integer = 0
    Private mttipAvg As ToolTip

    ''' <summary>
    ''' Index 0 is blank for the header row; entries 1 to 10 are written into the Title column of
    ''' rows 1 to 10 of grdMain and grdAvg.
    ''' </summary>
    Private mstrGridTitle() As String = {String.Empty, "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}

    ''' <summary>
    ''' Column order of grdSetupVlues; each data row holds the two rates for one Yakushoku code.
    ''' </summary>
    Public Enum GridClmnSet
        YakuSyokuNm = 0
        KousekiRate = 1
        KoroKasanRate = 2
        ''' <summary>
        ''' Hidden by InitGrid, but it is the key CalSimulationVal compares with the LastYakushoku
        ''' value of each grdMain row.
        ''' </summary>
        YakushokuCd = 3
    End Enum

    ''' <summary>
    ''' Stored values for PrintKbn: Shown checks the box only when the loaded value equals
    ''' mcintCheckOn, and Save_InputData writes one of these two back.
    ''' </summary>
    Private Const mcintCheckOff As Integer = 0  'チェック
    Private Const mcintCheckOn As Integer = 1

    ''' <summary>
    ''' Identifies this screen to Select_tdBunsekiState and Save_Taishoku01.
    ''' </summary>
    Private Const mcstrFunctionID As String = "Taishoku01"

    ''' <summary>
    ''' Recreated by initToolTip each time the mouse enters a cell of grdMain or grdSetupVlues, and
    ''' disposed when it leaves the cell.
    ''' </summary>
    Private mttipToolTip As ToolTip

    ''' <summary>
    ''' フォームクロス処理
    ''' </summary>
    Private Sub frmTaishoku01_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close goes ahead unless the user chooses to save and the check or the save fails, or
        ' an exception occurs; answering No discards the changes.
        Try
            ' After a startup error no prompt is shown, since the grids may be only partly filled.
            If mblnIsLoadError = False Then  '初期処理中にエラーが発生していない場合
                If fpParams.blnChangedValue = True Then  '変更されている場合
                    If MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                        ' Focus leaves the grids before their values are checked, as in
                        ' btnSave_Click.
                        btnSave.Focus()
                        If Check_InputData() = False Then  'チェック
                            ' A failed check has already shown its message and selected the cell,
                            ' so cancelling keeps the form open for correction.
                            e.Cancel = True
                            Exit Sub
                        End If
                        ' The form stays open when Save_InputData returns False or throws.
                        If Save_InputData() = False Then  'データ保存
                            e.Cancel = True
                            Exit Sub
                        End If
                    End If
                End If
            End If
            ' Reached whenever the close is allowed, whether the data was saved, declined or never
            ' changed, so the shared flag is left False once this form closes.
            fpParams.blnChangedValue = False
        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' Any exception, including one thrown from Save_InputData, keeps the form open.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' キー押下時の処理
    ''' </summary>
    Private Sub frmTaishoku01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Passes every form key press to nextFocusByEnter; Enter inside the grids is also
            ' handled in FlexGrid_KeyPress.
            nextFocusByEnter(Me, e)
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' オープン前処理
    ''' </summary>
    Private Sub frmTaishoku01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Data is not read here; Shown does that after checking mblnIsLoadError, and closes the
        ' form when this method failed.
        Try
            '画面の表示値を設定
            lblOperation.Text = pstrDspOperation & "功績倍率法"

            '初期処理
            InitGrid()
        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' Closing is left to Shown, which tests this flag first.
            mblnIsLoadError = True
        End Try
    End Sub

    ''' <summary>
    ''' オープン処理
    ''' </summary>
    Private Sub frmTaishoku01_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            ' Stays "1" when no tdBunsekiState row exists for this license, analysis number and
            ' mcstrFunctionID; otherwise it takes the stored ReCalcKbnCd.
            Dim strReCalcKbnCd As String = String.Empty     '再計算区分コード
            ' Load failed, so close before any database access.
            If mblnIsLoadError Then
                Me.Close()
                Exit Sub
            End If

            ' Held True until the Finally below, so the SetData calls that fill the grids do not
            ' run CalGoukeiGyo through CellChanged.
            mblnIsLoading = True    '初期処理中フラグをTrue(処理中)にする

            SetColors()

            'ボタンイメージの設定
            SetButtonImage()

            '1_役職設定マスタ検索
            Dim dtYakushokuSetteiMst As dstTaishoku01.TMYAKUSHOKUSETTEIDataTable
            dtYakushokuSetteiMst = basTaishoku01.Select_tmYakushokuSettei()
            ' A Nothing result closes the form without a message from this method, while an empty
            ' table is raised as an exception, which the Catch reports before closing the form.
            If dtYakushokuSetteiMst Is Nothing Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If
            If dtYakushokuSetteiMst.Rows.Count = 0 Then
                Throw New Exception("役職設定マスタが存在しません。")
            End If

            '2_一覧の連携情報を確認
            Dim dtBunsekiState As dstComDataUpdate.TDBUNSEKISTATEDataTable
            ' The returned row's ReCalcKbnCd decides below whether the saved rate table or the
            ' master table feeds the dropdown and grdSetupVlues.
            dtBunsekiState = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrFunctionID)
            If dtBunsekiState.Rows.Count = 0 Then
                strReCalcKbnCd = "1"
            Else
                strReCalcKbnCd = dtBunsekiState(0).ReCalcKbnCd
            End If

            '3_役員全社データマスタより役員退職金候補を取得
            Dim dtYakuinTaishokuKouseki As dstTaishoku01.TDTAISHOKUKOUSEKIDataTable
            ' Passes the fixed "2", the amount unit code and the ReCalcKbnCd value; each returned
            ' row fills one row of grdMain and of grdAvg.
            dtYakuinTaishokuKouseki = basTaishoku01.Select_tdTaishokuKouseki(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2", fpParams.strKinGakuTaniCd, strReCalcKbnCd)
            If dtYakuinTaishokuKouseki Is Nothing Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            ' With no rows there is nothing to show, so the form closes after an information
            ' message.
            If dtYakuinTaishokuKouseki.Rows.Count = 0 Then
                MessageBox.Show("役員情報が未登録のため、本機能を起動することはできません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)  '役員退職金対策機能では、MessageBoxIcon.Asterisk(アイコンを『 i 』とする）を使用する
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '4_役職設定退職功績マスタよりレンダリング用データを取得 
            Dim dtYakushokuSetteiTaiKouseki As dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
            ' For "2" the saved rates for this screen are loaded; for any other value an empty
            ' table is used, so the dropdown and grdSetupVlues fall back to the master table.
            If strReCalcKbnCd.Equals("2") Then
                dtYakushokuSetteiTaiKouseki = basTaishoku01.Select_tdYakushokuSetteiTaiKouseki(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
                If dtYakushokuSetteiTaiKouseki Is Nothing Then
                    mblnIsLoadError = True
                    Me.Close()
                    Exit Sub
                End If
            Else
                dtYakushokuSetteiTaiKouseki = New dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
                dtYakushokuSetteiTaiKouseki.Clear()
            End If

            '金額単位未満の小数部を四捨五入するための、金額単位CDより求めた桁数を保持する
            mintKgKetaSeisu = GetKingakuKetaSu(fpParams.strKinGakuTaniCd)
            mintKgKetaShosu = 0

            '役職のドロップダウンリストの設定
            Dim mcolYakushokuCd As New Hashtable
            Dim i As Integer

            ' Keys are Yakushoku codes and values are names, so cells store the code and show the
            ' name; a code repeated in the table makes Hashtable.Add throw, which the Catch below
            ' reports before closing the form.
            If dtYakushokuSetteiTaiKouseki.Rows.Count > 0 Then
                For i = 0 To dtYakushokuSetteiTaiKouseki.Rows.Count - 1
                    mcolYakushokuCd.Add(dtYakushokuSetteiTaiKouseki(i).YakushokuCd, dtYakushokuSetteiTaiKouseki(i).YakuSyokuNml)
                Next
            Else
                For i = 0 To dtYakushokuSetteiMst.Rows.Count - 1
                    mcolYakushokuCd.Add(dtYakushokuSetteiMst(i).YakushokuCd, dtYakushokuSetteiMst(i).YakuSyokuNml)
                Next
            End If
            ' Yakushoku and LastYakushoku share one map, so both lists offer the same codes;
            ' CalSimulationVal reads the code from LastYakushoku.
            grdMain.Cols(GridClmnMain.Yakushoku).DataMap = mcolYakushokuCd
            grdMain.Cols(GridClmnMain.LastYakushoku).DataMap = mcolYakushokuCd
            grdMain.Cols(GridClmnMain.Yakushoku).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter
            grdMain.Cols(GridClmnMain.LastYakushoku).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter

            '金額単位を設定
            lblKingakuTani.Text = GetKinGakuTaniLbl(fpParams.strKinGakuTaniCd)
            ' Caps the numeric amount control at the maximum returned for the chosen amount unit.
            numKingaku.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)

            'タイトル開始数字
            For intRow As Integer = 1 To 10
                ' Row numbers 1 to 10 go into the Title column of both grids, whatever the number
                ' of people.
                grdMain.SetData(intRow, GridClmnMain.Title, mstrGridTitle(intRow))
                grdAvg.SetData(intRow, GridClmnAvg.Title, mstrGridTitle(intRow))
            Next

            '合計行の名称設定
            grdMain.SetData(GridClmnMain.Title + 10, GridClmnMain.PrintKbn, "合計")

            'レンダリングデータを設定
            Dim drY As dstTaishoku01.TDTAISHOKUKOUSEKIRow
            ' Table row i goes to grid row i+1 because grid row 0 is the header. Totals are
            ' rebuilt from their parts rather than read: with TaishokuKin 7,500, KoroKasanKin
            ' 2,250, ChoiKinGyomuChu 3,600 and ChoiKinGyomuGai 600, GoukeiA is 9,750, GoukeiB
            ' 13,350 and GoukeiC 10,350.
            For i = 0 To dtYakuinTaishokuKouseki.Rows.Count - 1
                drY = dtYakuinTaishokuKouseki(i)

                grdMain.SetData(i + 1, GridClmnMain.Simei, drY.YakuinNml)               '記名
                grdMain.SetData(i + 1, GridClmnMain.Yakushoku, drY.YakushokuCd)         '役職
                grdMain.SetData(i + 1, GridClmnMain.Nenrei, drY.Nenrei)                 '年齢
                grdMain.SetData(i + 1, GridClmnMain.YakuinShuninAge, drY.YakuinShuninAge)   '役員就任年齢
                grdMain.SetData(i + 1, GridClmnMain.TaishokuYoteiAge, drY.TaishokuYoteiAge) '退職予定年齢
                ' Amounts are stored as text with group separators and no decimals; GetGridValDec
                ' later parses them back with Decimal.TryParse, whose default number style accepts
                ' the separators.
                grdMain.SetData(i + 1, GridClmnMain.LastHoshuTsukigaku, drY.LastHoshuTsukigaku.ToString("#,0"))    '最後の役員報酬 月額
                grdMain.SetData(i + 1, GridClmnMain.LastYakushoku, drY.LastYakushokuCd)                             '最終役職
                grdMain.SetData(i + 1, GridClmnMain.TaishokuKin, drY.TaishokuKin.ToString("#,0"))                   '前半部分 退職金額
                grdMain.SetData(i + 1, GridClmnMain.KoroKasanKin, drY.KoroKasanKin.ToString("#,0"))                 '前半部分 功労加算金額
                grdMain.SetData(i + 1, GridClmnMain.GoukeiA, (drY.TaishokuKin + drY.KoroKasanKin).ToString("#,0"))  '前半部分 合計
                grdMain.SetData(i + 1, GridClmnMain.ChoiKinGyomuChu, drY.ChoiKinGyomuChu.ToString("#,0"))           '後半部分 退職慰労金(業務中)
                grdMain.SetData(i + 1, GridClmnMain.GoukeiB, (drY.TaishokuKin + drY.KoroKasanKin + drY.ChoiKinGyomuChu).ToString("#,0"))    '後半部分 合計
                grdMain.SetData(i + 1, GridClmnMain.ChoiKinGyomuGai, drY.ChoiKinGyomuGai.ToString("#,0"))           '後半部分 退職慰労金(業務外)
                grdMain.SetData(i + 1, GridClmnMain.GoukeiC, (drY.TaishokuKin + drY.KoroKasanKin + drY.ChoiKinGyomuGai).ToString("#,0"))    '後半部分 合計

                ' Any stored value other than mcintCheckOn leaves the box unchecked.
                If drY.PrintKbn = mcintCheckOn Then
                    grdMain.SetCellCheck(i + 1, GridClmnMain.PrintKbn, CheckEnum.Checked)  'チェックボックス
                Else
                    grdMain.SetCellCheck(i + 1, GridClmnMain.PrintKbn, CheckEnum.Unchecked)  'チェックボックス
                End If

                ' Writing YakuinRenBan marks the row as in use for every later loop.
                grdMain.SetData(i + 1, GridClmnMain.YakuinRenBan, drY.YakuinRenBan)         '役員連番

                drY = Nothing
            Next

            '合計行を計算
            CalGoukeiGyo()

            '平均法
            For i = 0 To dtYakuinTaishokuKouseki.Rows.Count - 1
                ' grdAvg uses the same row numbers as grdMain, so CalSimulationVal can overwrite
                ' row i of each grid together.
                grdAvg.SetData(i + 1, GridClmnAvg.Simei, dtYakuinTaishokuKouseki(i).YakuinNml)
                grdAvg.SetData(i + 1, GridClmnAvg.IchinenGaku, dtYakuinTaishokuKouseki(i).IchinenGaku.ToString("N1"))
            Next

            '設定
            If dtYakushokuSetteiTaiKouseki.Rows.Count > 0 Then
                ' One header row plus one row per rate record; the row count follows the table,
                ' unlike grdMain's fixed data rows.
                grdSetupVlues.Rows.Count = dtYakushokuSetteiTaiKouseki.Rows.Count + 1
                Dim drYsk As dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIRow
                For i = 0 To dtYakushokuSetteiTaiKouseki.Rows.Count - 1
                    drYsk = dtYakushokuSetteiTaiKouseki(i)
                    grdSetupVlues.SetData(i + 1, GridClmnSet.YakuSyokuNm, drYsk.YakuSyokuNml)
                    grdSetupVlues.SetData(i + 1, GridClmnSet.KousekiRate, drYsk.KousekiRate.ToString("N2"))
                    grdSetupVlues.SetData(i + 1, GridClmnSet.KoroKasanRate, drYsk.KoroKasanRate)
                    grdSetupVlues.SetData(i + 1, GridClmnSet.YakushokuCd, drYsk.YakushokuCd)
                    drYsk = Nothing
                Next
            Else
                grdSetupVlues.Rows.Count = dtYakushokuSetteiMst.Rows.Count + 1
                Dim drYsm As dstTaishoku01.TMYAKUSHOKUSETTEIRow
                For i = 0 To dtYakushokuSetteiMst.Rows.Count - 1
                    drYsm = dtYakushokuSetteiMst(i)
                    grdSetupVlues.SetData(i + 1, GridClmnSet.YakuSyokuNm, drYsm.YakuSyokuNml)
                    grdSetupVlues.SetData(i + 1, GridClmnSet.KousekiRate, drYsm.KousekiRate.ToString("N2"))
                    grdSetupVlues.SetData(i + 1, GridClmnSet.KoroKasanRate, drYsm.KoroKasanRate)
                    grdSetupVlues.SetData(i + 1, GridClmnSet.YakushokuCd, drYsm.YakushokuCd)
                    drYsm = Nothing
                Next
            End If
            ' Rows 1 to 10 are styled even when fewer people exist; GetIsEnabledGridCel still
            ' blocks editing of rows without YakuinRenBan.
            For i = 1 To 10
                ' 印刷チェック 
                SetGridColorStyle(grdMain, i, GridClmnMain.PrintKbn, penmSetGridStyle.Lock)

                '役員記名
                SetGridColorStyle(grdMain, i, GridClmnMain.Simei, penmSetGridStyle.Lock)

                '役職
                SetGridColorStyle(grdMain, i, GridClmnMain.Yakushoku, penmSetGridStyle.Enabled)

                '年齢
                SetGridColorStyle(grdMain, i, GridClmnMain.Nenrei, penmSetGridStyle.Lock)

                '役員就任年齢
                SetGridColorStyle(grdMain, i, GridClmnMain.YakuinShuninAge, penmSetGridStyle.Enabled)

                '退職予定年齢
                SetGridColorStyle(grdMain, i, GridClmnMain.TaishokuYoteiAge, penmSetGridStyle.Enabled)

                '最後の報酬
                SetGridColorStyle(grdMain, i, GridClmnMain.LastHoshuTsukigaku, penmSetGridStyle.Enabled)

                '役職
                SetGridColorStyle(grdMain, i, GridClmnMain.LastYakushoku, penmSetGridStyle.Enabled)

                ' 前半部分 
                SetGridColorStyle(grdMain, i, GridClmnMain.TaishokuKin, penmSetGridStyle.Lock)

                SetGridColorStyle(grdMain, i, GridClmnMain.KoroKasanKin, penmSetGridStyle.Lock)

                SetGridColorStyle(grdMain, i, GridClmnMain.GoukeiA, penmSetGridStyle.Lock)

                ' 後半部分 
                SetGridColorStyle(grdMain, i, GridClmnMain.ChoiKinGyomuChu, penmSetGridStyle.Lock)

                SetGridColorStyle(grdMain, i, GridClmnMain.GoukeiB, penmSetGridStyle.Lock)

                SetGridColorStyle(grdMain, i, GridClmnMain.ChoiKinGyomuGai, penmSetGridStyle.Lock)

                SetGridColorStyle(grdMain, i, GridClmnMain.GoukeiC, penmSetGridStyle.Lock)

            Next

            '合計行
            SetGridColorStyle(grdMain, grdMain.Rows.Count - 1, GridClmnMain.TaishokuKin, penmSetGridStyle.Lock)

            ' Total row cells are styled Lock, and GetIsEnabledGridCel also refuses edits anywhere
            ' in the last row.
            SetGridColorStyle(grdMain, grdMain.Rows.Count - 1, GridClmnMain.KoroKasanKin, penmSetGridStyle.Lock)

            SetGridColorStyle(grdMain, grdMain.Rows.Count - 1, GridClmnMain.GoukeiA, penmSetGridStyle.Lock)

            SetGridColorStyle(grdMain, grdMain.Rows.Count - 1, GridClmnMain.ChoiKinGyomuChu, penmSetGridStyle.Lock)

            '後半部分合計
            SetGridColorStyle(grdMain, grdMain.Rows.Count - 1, GridClmnMain.GoukeiB, penmSetGridStyle.Lock)

            SetGridColorStyle(grdMain, grdMain.Rows.Count - 1, GridClmnMain.ChoiKinGyomuGai, penmSetGridStyle.Lock)

            ' 総合計
            SetGridColorStyle(grdMain, grdMain.Rows.Count - 1, GridClmnMain.GoukeiC, penmSetGridStyle.Lock)

            '平均法
            For i = 1 To 10
                SetGridColorStyle(grdAvg, i, GridClmnAvg.Simei, penmSetGridStyle.Lock)
                SetGridColorStyle(grdAvg, i, GridClmnAvg.IchinenGaku, penmSetGridStyle.Lock)
            Next

            '設定
            For i = 1 To grdSetupVlues.Rows.Count - 1
                ' Only the two rate columns are editable in grdSetupVlues; the name column is
                ' locked and the code column is hidden.
                SetGridColorStyle(grdSetupVlues, i, GridClmnSet.YakuSyokuNm, penmSetGridStyle.Lock)
                SetGridColorStyle(grdSetupVlues, i, GridClmnSet.KousekiRate, penmSetGridStyle.Enabled)
                SetGridColorStyle(grdSetupVlues, i, GridClmnSet.KoroKasanRate, penmSetGridStyle.Enabled)
            Next

            '変更データをチェック
            For i = 1 To grdSetupVlues.Rows.Count - 1
                ' Marks a rate cell as Change when it differs from the master value at the same
                ' position. Both sides go through MathFloor (two places for KousekiRate, none for
                ' KoroKasanRate) and are compared as text by CompareGridValue. Row i of
                ' grdSetupVlues is paired with row i-1 of the master table, so the saved rate
                ' table must list the codes in master order and have no more rows than the master.
                If CompareGridValue(MathFloor(dtYakushokuSetteiMst(i - 1).KousekiRate, 2), MathFloor(GetGridValDec(grdSetupVlues, i, GridClmnSet.KousekiRate), 2)) Then
                    SetGridColorStyle(grdSetupVlues, i, GridClmnSet.KousekiRate, penmSetGridStyle.Change)
                End If
                If CompareGridValue(MathFloor(dtYakushokuSetteiMst(i - 1).KoroKasanRate, 0), MathFloor(GetGridValDec(grdSetupVlues, i, GridClmnSet.KoroKasanRate), 0)) Then
                    SetGridColorStyle(grdSetupVlues, i, GridClmnSet.KoroKasanRate, penmSetGridStyle.Change)
                End If
            Next

            ' Tooltip texts are stored per column in UserData here and read back in the
            ' MouseEnterCell handlers.
            setToolTip()

            ' Title (1) serves as the row and PrintKbn (0) as the column, selecting the check cell
            ' of the first data row.
            grdMain.Select(GridClmnMain.Title, GridClmnMain.PrintKbn, True)
            grdAvg.Select(1, GridClmnAvg.Simei, True)
            grdSetupVlues.Select(1, GridClmnSet.KousekiRate, True)
            grdMain.Focus()
        Catch ex As Exception
            ShowExErrorMsg(ex)
            mblnIsLoadError = True
            Me.Close()
        Finally
            ' The Finally also runs after each Exit Sub above and after an error, so events are
            ' re-enabled and the change flag cleared in every case; values placed by loading never
            ' count as user changes.
            mblnIsLoading = False
            fpParams.blnChangedValue = False 'データの変更フラグをFalseにする
        End Try
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Private Sub InitGrid()
        ' Runs from Load, before Shown fills any data: header colours, the Title column style, the
        ' merged total row and the hidden key columns.
        SetGridColors()
        SetGrdMainTitleCellStyle()
        ' YakuinRenBan and YakushokuCd stay in the grids as hidden keys that the calculation and
        ' save code read.
        grdMain.Cols(GridClmnMain.YakuinRenBan).Visible = False
        SetGrdMainTotalRow()
        grdSetupVlues.Cols(GridClmnSet.YakushokuCd).Visible = False
    End Sub

    ''' <summary>
    ''' バックカラーの設定
    ''' </summary>
    Private Sub SetGridColors()
        ' Header cells of all three grids get the shared label colours.
        grdMain.Styles.Fixed.BackColor = SetLabelBackColor()
        grdMain.Styles.Fixed.ForeColor = SetLabelForeColor()
        grdAvg.Styles.Fixed.BackColor = SetLabelBackColor()
        grdAvg.Styles.Fixed.ForeColor = SetLabelForeColor()
        grdSetupVlues.Styles.Fixed.BackColor = SetLabelBackColor()
        grdSetupVlues.Styles.Fixed.ForeColor = SetLabelForeColor()
    End Sub

    ''' <summary>
    ''' 比較
    ''' </summary>
    Private Function CompareGridValue(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object) As Boolean
        ' Returns True when the two values differ, not when they match. Nothing and DBNull both
        ' count as an empty string and so compare equal to each other; other values compare by
        ' ToString, so a Decimal 3 and 3.00 differ.
        Dim v1 As String = String.Empty
        Dim v2 As String = String.Empty
        If (vobjValue1 Is Nothing) = False And vobjValue1 Is DBNull.Value = False Then
            v1 = vobjValue1.ToString
        End If
        If (vobjValue2 Is Nothing) = False And vobjValue2 Is DBNull.Value = False Then
            v2 = vobjValue2.ToString
        End If
        If v1.Equals(v2) = False Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' グリッドメインカラーの設定
    ''' </summary>
    Private Sub SetGrdMainTitleCellStyle()
        ' Gives the Title column, from the first non-fixed row through the total row, a grey
        ' background that sets it apart from the data cells.
        Dim objMainStyle As C1.Win.C1FlexGrid.CellStyle = grdMain.Styles.Add("TitleCellStyle")
        objMainStyle.BackColor = Color.LightGray
        objMainStyle.ForeColor = Color.Black
        objMainStyle.Border.Color = Color.DarkGray
        Dim rngTitle As C1.Win.C1FlexGrid.CellRange = grdMain.GetCellRange(grdMain.Rows.Fixed, GridClmnMain.Title, grdMain.Rows.Count - 1, GridClmnMain.Title)
        rngTitle.Style = objMainStyle
    End Sub

    ''' <summary>
    ''' 合計行の色設定
    ''' </summary>
    Private Sub SetGrdMainTotalRow()

        ' Custom merging is needed for the range added to MergedRanges below to be drawn as one
        ' cell.
        grdMain.AllowMerging = AllowMergingEnum.Custom

        ' Covers PrintKbn through LastYakushoku on the last row, where Shown writes the total
        ' label into PrintKbn; once merged, the label spans the input columns and the total
        ' amounts start at TaishokuKin.
        Dim rngEndB As C1.Win.C1FlexGrid.CellRange = grdMain.GetCellRange(grdMain.Rows.Count - 1, GridClmnMain.PrintKbn, grdMain.Rows.Count - 1, GridClmnMain.LastYakushoku)
        Dim objEndStyle As C1.Win.C1FlexGrid.CellStyle = grdMain.Styles.Add("EndCellStyle")
        objEndStyle.BackColor = SetLabelBackColor()
        objEndStyle.ForeColor = SetLabelForeColor
        objEndStyle.DataType = GetType(System.String)
        objEndStyle.TextAlign = TextAlignEnum.RightCenter
        rngEndB.Style = objEndStyle
        grdMain.MergedRanges.Add(rngEndB)
    End Sub

    ''' <summary>
    ''' グリッドのセルの状態を取得
    ''' </summary>
    Private Function GetIsEnabledGridCel(ByVal vctlGrid As C1FlexGrid, ByVal vintRow As Integer, ByVal vintCol As Integer) As Boolean
        ' Decides whether a cell may be edited, cleared with Delete or double-click edited. For
        ' grdMain, header rows, the last row, the label and calculated columns and any row without
        ' YakuinRenBan are refused, leaving PrintKbn, both Yakushoku columns, the two ages and
        ' LastHoshuTsukigaku. For grdSetupVlues only header rows and the name column are refused.
        ' Any other grid gets False. Grids are told apart by Name.
        If vctlGrid.Name.Equals(grdMain.Name) Then      '計算結果

            'FIXED(行)と合計行はFalse
            If vintRow < vctlGrid.Rows.Fixed Or vintRow = vctlGrid.Rows.Count - 1 Then Return False

            'FIXED(列)と計算項目はFalse
            If vintCol = GridClmnMain.Title _
                Or vintCol = GridClmnMain.Simei _
                Or vintCol = GridClmnMain.Nenrei _
                Or vintCol = GridClmnMain.TaishokuKin _
                Or vintCol = GridClmnMain.KoroKasanKin _
                Or vintCol = GridClmnMain.GoukeiA _
                Or vintCol = GridClmnMain.ChoiKinGyomuChu _
                Or vintCol = GridClmnMain.GoukeiB _
                Or vintCol = GridClmnMain.ChoiKinGyomuGai _
                Or vintCol = GridClmnMain.GoukeiC Then Return False

            ' Rows past the last person are empty and cannot be edited.
            If GetGridValStr(vctlGrid, vintRow, GridClmnMain.YakuinRenBan).Equals(String.Empty) Then Return False

        ElseIf vctlGrid.Name.Equals(grdSetupVlues.Name) Then    '功率設定

            'FIXED(行)はFalse
            If vintRow < vctlGrid.Rows.Fixed Then Return False

            'FIXED(列)と計算項目はFalse
            If vintCol = GridClmnSet.YakuSyokuNm Then Return False

        Else
            'この処理は呼ばれない.
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' テキストで取得
    ''' </summary>
    Private Function GetGridValStr(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vintRow As Integer, ByVal vintCol As Integer) As String
        ' Nothing and DBNull both read as an empty string, which the row loops treat as the end of
        ' the used rows.
        If vctlGrid.Item(vintRow, vintCol) Is Nothing Then
            Return String.Empty
        ElseIf vctlGrid.Item(vintRow, vintCol) Is DBNull.Value Then
            Return String.Empty
        Else
            Return vctlGrid.Item(vintRow, vintCol).ToString()
        End If
    End Function
    ''' <summary>
    ''' Decimal型で取得
    ''' </summary>
    Private Function GetGridValDec(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vintRow As Integer, ByVal vintCol As Integer) As Decimal
        ' Empty cells and text that does not parse read as 0, so a blank age or amount enters the
        ' calculation as 0.
        If vctlGrid.Item(vintRow, vintCol) Is Nothing Then
            Return 0
        ElseIf vctlGrid.Item(vintRow, vintCol) Is DBNull.Value Then
            Return 0
        Else
            Dim decValue As Decimal = 0
            decValue = 0
            'TryParseで失敗した場合はゼロになる. 
            Decimal.TryParse(vctlGrid.Item(vintRow, vintCol).ToString(), decValue)
            Return decValue
        End If
    End Function

    ''' <summary>
    ''' Only the edited row is recalculated, since one grdMain row's inputs affect no other row;
    ''' CalSimulationVal then refreshes the totals.
    ''' </summary>
    Private Sub grdMain_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.AfterEdit
        Try
            If mblnIsLoading = False Then
                'データの変更フラグを設定
                fpParams.blnChangedValue = True
                CalSimulationVal(e.Row)
            End If
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' A rate change can affect every row whose LastYakushoku uses that code, so all rows are
    ''' recalculated.
    ''' </summary>
    Private Sub grdSetupVlues_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdSetupVlues.AfterEdit
        Try
            If mblnIsLoading = False Then
                'データの変更フラグを設定
                fpParams.blnChangedValue = True
                CalSimulationVal()
            End If
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' A double-click on an editable numeric cell starts editing with its whole value selected.
    ''' Only YakuinShuninAge, TaishokuYoteiAge and LastHoshuTsukigaku in grdMain and the two rate
    ''' columns in grdSetupVlues qualify; other cells keep the grid's default double-click. The test
    ''' uses the grid's current Row and Col.
    ''' </summary>
    Private Sub FlexGrid_BeforeDoubleClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles grdMain.BeforeDoubleClick, _
                                                                                                                               grdSetupVlues.BeforeDoubleClick
        Try
            Dim grdFlex As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            'FIXED行以内ならReturn.
            If grdFlex.Row > 0 Then
                If Not GetIsEnabledGridCel(grdFlex, grdFlex.Row, grdFlex.Col) Then Return

                If grdFlex.Name.Equals(grdMain.Name) Then
                    '計算結果
                    If grdFlex.Col <> GridClmnMain.YakuinShuninAge And _
                        grdFlex.Col <> GridClmnMain.TaishokuYoteiAge And _
                        grdFlex.Col <> GridClmnMain.LastHoshuTsukigaku Then Return
                ElseIf grdFlex.Name.Equals(grdSetupVlues.Name) Then
                    '功率設定
                    If grdFlex.Col <> GridClmnSet.KousekiRate And _
                        grdFlex.Col <> GridClmnSet.KoroKasanRate Then Return
                Else
                    Return
                End If

                ' The default action is cancelled before editing is started by code.
                e.Cancel = True
                grdFlex.StartEditing()
                ' The cast expects these columns to use a GcNumber editor; any other editor makes
                ' CType throw, which the Catch reports.
                Dim nmb As GrapeCity.Win.Editors.GcNumber = CType(grdFlex.Editor, GrapeCity.Win.Editors.GcNumber)
                nmb.SelectAll()

            End If
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Delete clears the selected range and recalculates, and Back starts editing the current cell;
    ''' both are refused for cells GetIsEnabledGridCel rejects.
    ''' </summary>
    Private Sub FlexGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdMain.KeyDown, _
                                                                                                               grdSetupVlues.KeyDown
        Try
            'DEL押下のみ有効
            If e.KeyCode = Keys.Delete Then
                Dim grdFlex As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                If Not GetIsEnabledGridCel(grdFlex, grdFlex.Row, grdFlex.Col) Then Return
                Dim rngCells As C1.Win.C1FlexGrid.CellRange
                ' The current cell's column decides which value is written, and that value goes to
                ' every cell in the selection.
                rngCells = grdFlex.GetCellRange(grdFlex.Selection.r1, grdFlex.Selection.c1, grdFlex.Selection.r2, grdFlex.Selection.c2)
                If grdFlex.Name.Equals(grdMain.Name) Then       '計算結果
                    ' Numeric inputs become 0, and the code columns become DBNull, which reads
                    ' back as empty and fails Check_InputData until a value is chosen again.
                    If grdFlex.Col = GridClmnMain.YakuinShuninAge Or _
                        grdFlex.Col = GridClmnMain.TaishokuYoteiAge Or _
                        grdFlex.Col = GridClmnMain.LastHoshuTsukigaku Then
                        grdFlex.SetData(rngCells, 0)
                    ElseIf grdFlex.Col = GridClmnMain.Yakushoku Or grdFlex.Col = GridClmnMain.LastYakushoku Then
                        grdFlex.SetData(rngCells, DBNull.Value)
                    End If
                    ' Only the current row is recalculated here, while a Delete in grdSetupVlues
                    ' recalculates all rows.
                    CalSimulationVal(grdFlex.Row)
                ElseIf grdFlex.Name.Equals(grdSetupVlues.Name) Then     '功率設定
                    grdFlex.SetData(rngCells, 0)
                    CalSimulationVal()
                End If

                'データの変更フラグを設定
                fpParams.blnChangedValue = True
            ElseIf e.KeyCode = Keys.Back Then
                Dim grdFlex As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                If Not GetIsEnabledGridCel(grdFlex, grdFlex.Row, grdFlex.Col) Then Return
                grdFlex.StartEditing()
            End If
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Enter moves to the next cell on the right, wrapping to the first non-fixed column of the
    ''' next row, and from the last row back to the first data row. For grdMain the last row is
    ''' Rows.Count - 2, so the total row is skipped, and the last column is ChoiKinGyomuGai;
    ''' grdSetupVlues stops at KoroKasanRate; grdAvg uses its last row and column.
    ''' </summary>
    Private Sub FlexGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdMain.KeyPress, _
                                                                                                                     grdSetupVlues.KeyPress, _
                                                                                                                     grdAvg.KeyPress
        Try
            If (e.KeyChar = ChrW(Keys.Enter)) Then
                ' Tab オーダー 
                Dim grdFlex As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                ' Marking the key handled keeps the grid from also processing the Enter character.
                e.Handled = True

                Dim intRowLast As Integer
                Dim intColLast As Integer
                Dim intcolfirst As Integer

                '行の設定
                If grdFlex.Name.Equals(grdMain.Name) Then       '計算結果
                    intColLast = GridClmnMain.ChoiKinGyomuGai
                    intRowLast = grdFlex.Rows.Count - 2
                    intcolfirst = grdFlex.Cols.Fixed
                ElseIf grdFlex.Name.Equals(grdSetupVlues.Name) Then     '功率設定
                    intRowLast = grdFlex.Rows.Count - 1
                    intColLast = GridClmnSet.KoroKasanRate
                    intcolfirst = grdFlex.Cols.Fixed
                Else
                    intRowLast = grdFlex.Rows.Count - 1
                    intColLast = grdFlex.Cols.Count - 1
                    intcolfirst = grdFlex.Cols.Fixed
                End If

                '列の設定
                With grdFlex
                    ' Example in grdSetupVlues with three data rows: from row 1 at KoroKasanRate,
                    ' Enter goes to row 2 at the first non-fixed column; from row 3 at
                    ' KoroKasanRate, it goes back to the first non-fixed row.
                    If .Col = intColLast Then
                        .Col = intcolfirst
                        If .Row = intRowLast Then
                            .Row = .Rows.Fixed
                        Else
                            .Row += 1
                        End If
                    Else
                        .Col += 1
                    End If
                End With
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
    Private Sub grdAvg_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdAvg.MouseMove
        Try
            ' The last row, column and tooltip are passed for ShowGridTooltip_MouseMoveEvent to
            ' track the hovered cell; grdAvg and grdMain each keep their own set.
            ShowGridTooltip_MouseMoveEvent(sender, e, grdAvg, mintLastRowAvg, mintLastColAvg, mttipAvg)
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub grdMain_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdMain.MouseMove
        Try
            ShowGridTooltip_MouseMoveEvent(sender, e, grdMain, mintLastRow, mintLastCol, mttip)
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refuses editing of cells that GetIsEnabledGridCel rejects, then copies a non-empty cell's
    ''' value into the numeric control for its kind of column.
    ''' </summary>
    Private Sub FlexGrid_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.StartEdit, grdSetupVlues.StartEdit

        Try
            Dim grdFlex As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
            If Not GetIsEnabledGridCel(grdFlex, grdFlex.Row, grdFlex.Col) Then
                e.Cancel = True
                Return
            End If
            ' Empty cells leave the numeric controls as they were.
            If Not GetGridValStr(grdFlex, e.Row, e.Col).Equals(String.Empty) Then
                If grdFlex.Name.Equals(grdMain.Name) Then
                    Select Case e.Col
                        ' Nenrei to TaishokuYoteiAge are ages for numNenrei; LastHoshuTsukigaku
                        ' and TaishokuKin to GoukeiC are amounts for numKingaku. The Yakushoku
                        ' columns use the DataMap list and match no case.
                        Case GridClmnMain.Nenrei To GridClmnMain.TaishokuYoteiAge
                            numNenrei.Value = CType(grdFlex.Item(e.Row, e.Col), Decimal)
                        ' A cell value that CType cannot convert to Decimal throws, and the Catch
                        ' reports it.
                        Case GridClmnMain.LastHoshuTsukigaku, GridClmnMain.TaishokuKin To GridClmnMain.GoukeiC
                            numKingaku.Value = CType(grdFlex.Item(e.Row, e.Col), Decimal)
                    End Select
                ElseIf grdFlex.Name.Equals(grdSetupVlues.Name) Then

                    Select Case e.Col
                        Case GridClmnSet.KousekiRate
                            numKousekiRitu.Value = CType(grdFlex.Item(e.Row, e.Col), Decimal)
                        Case GridClmnSet.KoroKasanRate
                            numKourouRitu.Value = CType(grdFlex.Item(e.Row, e.Col), Decimal)
                    End Select
                End If
            End If
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    '''  計算項目を計算する
    ''' </summary>
    ''' <param name="vintYakuinRow"></param>
    ''' <remarks></remarks>
    Private Sub CalSimulationVal(Optional ByVal vintYakuinRow As Integer = -1)
        ' Recalculates grdMain and grdAvg for one row, or for every data row when called with no
        ' argument, and refreshes the total row after each row; processing stops at the first row
        ' whose YakuinRenBan is blank.
        Dim intStaDataRow As Integer    '計算開始行
        Dim intEndDataRow As Integer    '計算終了行
        Dim decMethod_1 As Decimal ' 計算値_功績倍率額 ①
        Dim decMethod_2 As Decimal ' 計算値_功労加算額 ②
        Dim decMethod_3 As Decimal ' 計算値_役員退職金額 ①＋②
        Dim decMethod_4 As Decimal ' 計算値_役員退職慰労金（業務中）③
        Dim decMethod_5 As Decimal ' 計算値_合計 ①＋②＋③
        Dim decMethod_6 As Decimal ' 計算値_役員退職慰労金（業務外）
        Dim decMethod_7 As Decimal ' 計算値_合計 ①＋②＋業務外
        Dim decMethod_8 As Decimal ' 計算値_平均法
        Dim intWorkNenData5 As Integer ' 年数
        Dim intWorkNenData6 As Integer ' 年数
        Dim intWorkNenData7 As Integer ' 年数
        Dim decWorkData6 As Decimal ' 最後の役員報酬 月額
        Dim strWorkData8 As String ' 最終役職

        Dim intGrdRow As Integer
        Dim intGrdRowSet As Integer

        Dim decKouseki As Decimal   '功績倍率
        Dim decKourou As Decimal    '功労加算率

        Dim strWorkCode As String

        ' -1 means all data rows, from the first non-fixed row to Rows.Count - 2, leaving out the
        ' total row.
        If vintYakuinRow = -1 Then
            intStaDataRow = grdMain.Rows.Fixed
            intEndDataRow = grdMain.Rows.Count - 2
        Else
            intStaDataRow = vintYakuinRow
            intEndDataRow = vintYakuinRow
        End If

        For intGrdRow = intStaDataRow To intEndDataRow

            '役員系列CD(隠し列)がブランクなら以降の行は空行なのでExit.
            If GetGridValStr(grdMain, intGrdRow, GridClmnMain.YakuinRenBan).Equals(String.Empty) Then Exit For

            ' 計算項目を設定
            intWorkNenData7 = 0
            decMethod_3 = 0
            decMethod_2 = 0
            decMethod_1 = 0
            intWorkNenData5 = 0
            intWorkNenData6 = 0
            strWorkData8 = String.Empty

            ' Convert.ToInt32 rounds to the nearest whole number with halves going to even, so
            ' 40.5 becomes 40; the year count is TaishokuYoteiAge minus YakuinShuninAge, for
            ' example 65 - 40 = 25, and can be negative here because only Check_InputData enforces
            ' the order.
            intWorkNenData5 = Convert.ToInt32(GetGridValDec(grdMain, intGrdRow, GridClmnMain.YakuinShuninAge))  '役員就任年齢を取得
            intWorkNenData6 = Convert.ToInt32(GetGridValDec(grdMain, intGrdRow, GridClmnMain.TaishokuYoteiAge))    '退職予定年齢を取得
            intWorkNenData7 = intWorkNenData6 - intWorkNenData5 '退職予定年齢から役員就任年齢を差し引く

            decWorkData6 = GetGridValDec(grdMain, intGrdRow, GridClmnMain.LastHoshuTsukigaku)   '最後の役員報酬 月額
            strWorkData8 = GetGridValStr(grdMain, intGrdRow, GridClmnMain.LastYakushoku)        '最終役職

            '-----------------------------------------------------
            '最終役職に応じて☓の功績倍率を取得する
            '-----------------------------------------------------
            decKouseki = Nothing
            ' Both rates stay 0 until a match is found; if no grdSetupVlues row carries the
            ' LastYakushoku code, TaishokuKin and KoroKasanKin are computed from zero rates.
            decKourou = Nothing
            ' Scans the setup rows in order and takes the first whose hidden YakushokuCd equals
            ' the LastYakushoku code, compared as text.
            For intGrdRowSet = grdSetupVlues.Rows.Fixed To grdSetupVlues.Rows.Count - 1

                '設定CDを初期化
                strWorkCode = String.Empty
                '設定CDを取得
                strWorkCode = GetGridValStr(grdSetupVlues, intGrdRowSet, GridClmnSet.YakushokuCd)
                If strWorkData8.Equals(strWorkCode) Then  '同一の場合
                    decKouseki = GetGridValDec(grdSetupVlues, intGrdRowSet, GridClmnSet.KousekiRate)    '功績倍率
                    decKourou = GetGridValDec(grdSetupVlues, intGrdRowSet, GridClmnSet.KoroKasanRate)     '功労加算率
                    ' KoroKasanRate is entered as a percentage: 30 becomes 0.3.
                    decKourou = decKourou / 100
                    Exit For
                End If
            Next
            '---------------------------------------------------------
            ' 計算値1 
            ' ① 功績倍率見立額
            decMethod_1 = decWorkData6 * intWorkNenData7 * decKouseki
            ' Example: LastHoshuTsukigaku 100, 25 years and KousekiRate 3.00 give 100 × 25 × 3 =
            ' 7,500 before AdjustToMaxMin.
            decMethod_1 = AdjustToMaxMin(decMethod_1, mintKgKetaSeisu, mintKgKetaShosu)
            grdMain.SetData(intGrdRow, GridClmnMain.TaishokuKin, decMethod_1.ToString("#,0")) ' 計算値１を設定
            SetGridColorStyle(grdMain, intGrdRow, GridClmnMain.TaishokuKin, penmSetGridStyle.Lock)
            '---------------------------------------------------------
            ' 計算値 7
            ' ②功労加算額 :ロジック
            decMethod_2 = decMethod_1 * decKourou
            ' Uses the adjusted decMethod_1: with KoroKasanRate 30 the example gives 7,500 × 0.3 =
            ' 2,250.
            decMethod_2 = AdjustToMaxMin(decMethod_2, mintKgKetaSeisu, mintKgKetaShosu)
            grdMain.SetData(intGrdRow, GridClmnMain.KoroKasanKin, decMethod_2.ToString("#,0")) ' 計算値７を設定
            SetGridColorStyle(grdMain, intGrdRow, GridClmnMain.KoroKasanKin, penmSetGridStyle.Lock)
            '---------------------------------------------------------
            ' 計算値_役員退職金額 9 ①+②
            ' ①+②  小計
            decMethod_3 = decMethod_1 + decMethod_2
            ' GoukeiA is the plain sum, 7,500 + 2,250 = 9,750 in the example, and is not passed
            ' through AdjustToMaxMin again.
            grdMain.SetData(intGrdRow, GridClmnMain.GoukeiA, decMethod_3.ToString("#,0")) ' 計算値９を設定
            SetGridColorStyle(grdMain, intGrdRow, GridClmnMain.GoukeiA, penmSetGridStyle.Lock)
            '---------------------------------------------------------
            ' 計算値_役員退職慰労金（業務中）
            ' 月額の36倍
            decMethod_4 = 0
            ' Fixed multiple of the monthly amount, independent of the years and the rates: 100 ×
            ' 36 = 3,600.
            decMethod_4 = decWorkData6 * 36
            decMethod_4 = AdjustToMaxMin(decMethod_4, mintKgKetaSeisu, mintKgKetaShosu)
            grdMain.SetData(intGrdRow, GridClmnMain.ChoiKinGyomuChu, decMethod_4.ToString("#,0")) ' 計算値３を設定
            SetGridColorStyle(grdMain, intGrdRow, GridClmnMain.ChoiKinGyomuChu, penmSetGridStyle.Lock)
            '-------------------------------------------------------------
            '後半部分 小計
            decMethod_5 = decMethod_3 + decMethod_4
            ' GoukeiB is GoukeiA plus ChoiKinGyomuChu: 9,750 + 3,600 = 13,350.
            grdMain.SetData(intGrdRow, GridClmnMain.GoukeiB, decMethod_5.ToString("#,0")) ' 計算値５を設定
            SetGridColorStyle(grdMain, intGrdRow, GridClmnMain.GoukeiB, penmSetGridStyle.Lock)

            '---------------------------------------------------------
            ' 計算値_役員退職慰労金（業務外） 10
            decMethod_6 = 0
            ' Fixed multiple of 6: 100 × 6 = 600.
            decMethod_6 = decWorkData6 * 6
            decMethod_6 = AdjustToMaxMin(decMethod_6, mintKgKetaSeisu, mintKgKetaShosu)
            grdMain.SetData(intGrdRow, GridClmnMain.ChoiKinGyomuGai, decMethod_6.ToString("#,0")) ' 計算値 10を設定
            SetGridColorStyle(grdMain, intGrdRow, GridClmnMain.ChoiKinGyomuGai, penmSetGridStyle.Lock)


            '合計 ①＋②＋業務外
            decMethod_7 = decMethod_3 + decMethod_6
            ' GoukeiC adds ChoiKinGyomuGai to GoukeiA, not to GoukeiB: 9,750 + 600 = 10,350.
            grdMain.SetData(intGrdRow, GridClmnMain.GoukeiC, decMethod_7.ToString("#,0")) ' 計算値10を設定
            SetGridColorStyle(grdMain, intGrdRow, GridClmnMain.GoukeiC, penmSetGridStyle.Lock)


            ' 計算値_平均法
            decMethod_8 = 0
            ' A zero monthly amount would divide by zero, so the figure is set to 0 instead.
            If decWorkData6 = 0 Then
                decMethod_8 = 0
            Else
                ' Divides the two adjusted amounts by twelve monthly amounts, then cuts to one
                ' decimal with MathFloor: 9,750 / 1,200 = 8.125 in the example before MathFloor.
                decMethod_8 = (decMethod_1 + decMethod_2) / (decWorkData6 * 12)
                decMethod_8 = MathFloor(decMethod_8, 1)
            End If

            ' Bounded with 3 integer digits and 1 decimal, then shown with one decimal in grdAvg
            ' on the same row number as grdMain.
            decMethod_8 = AdjustToMaxMin(decMethod_8, 3, 1)
            grdAvg.SetData(intGrdRow, GridClmnAvg.IchinenGaku, decMethod_8.ToString("N1")) ' 計算値８を設定
            SetGridColorStyle(grdAvg, intGrdRow, GridClmnAvg.IchinenGaku, penmSetGridStyle.Lock)

            ' Totals are refreshed after every row, so a full recalculation rewrites the total row
            ' once per person.
            CalGoukeiGyo()
        Next
    End Sub
    ''' <summary>
    ''' 合計行を計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalGoukeiGyo()
        ' Sums the seven amount columns over the rows whose PrintKbn box is checked and writes
        ' them into the last row. Values are parsed back from the formatted cell text by
        ' GetGridValDec, so the sums use the whole numbers shown. Unchecked rows still show their
        ' amounts but add nothing, and with no checked rows every total is 0.
        Dim decTotal_1 As Decimal
        Dim decTotal_2 As Decimal
        Dim decTotal_3 As Decimal
        Dim decTotal_4 As Decimal
        Dim decTotal_5 As Decimal
        Dim decTotal_6 As Decimal
        Dim decTotal_7 As Decimal

        decTotal_1 = Decimal.Zero
        decTotal_2 = Decimal.Zero
        decTotal_3 = Decimal.Zero
        decTotal_4 = Decimal.Zero
        decTotal_5 = Decimal.Zero
        decTotal_6 = Decimal.Zero
        decTotal_7 = Decimal.Zero

        ' The total row is the grid's last row; the data loop ends one row before it.
        Dim intEndRow As Integer = grdMain.Rows.Count - 1

        Dim i As Integer
        For i = grdMain.Rows.Fixed To grdMain.Rows.Count - 2
            '役員系列CD(隠し列)がブランクなら以降の行は空行なのでExit.
            If GetGridValStr(grdMain, i, GridClmnMain.YakuinRenBan).Equals(String.Empty) Then Exit For

            '印刷チェックがＯＮの場合にのみ集計する
            If grdMain.GetCellCheck(i, GridClmnMain.PrintKbn) = C1.Win.C1FlexGrid.CheckEnum.Checked Then
                decTotal_1 = decTotal_1 + GetGridValDec(grdMain, i, GridClmnMain.TaishokuKin)
                decTotal_2 = decTotal_2 + GetGridValDec(grdMain, i, GridClmnMain.KoroKasanKin)
                decTotal_3 = decTotal_3 + GetGridValDec(grdMain, i, GridClmnMain.GoukeiA)
                decTotal_4 = decTotal_4 + GetGridValDec(grdMain, i, GridClmnMain.ChoiKinGyomuChu)
                decTotal_5 = decTotal_5 + GetGridValDec(grdMain, i, GridClmnMain.GoukeiB)
                decTotal_6 = decTotal_6 + GetGridValDec(grdMain, i, GridClmnMain.ChoiKinGyomuGai)
                decTotal_7 = decTotal_7 + GetGridValDec(grdMain, i, GridClmnMain.GoukeiC)
            End If
        Next

        ' Totals use the same format as the row amounts and are styled Lock again on every call.
        grdMain.SetData(intEndRow, GridClmnMain.TaishokuKin, decTotal_1.ToString("#,0"))
        SetGridColorStyle(grdMain, intEndRow, GridClmnMain.TaishokuKin, penmSetGridStyle.Lock)
        grdMain.SetData(intEndRow, GridClmnMain.KoroKasanKin, decTotal_2.ToString("#,0"))
        SetGridColorStyle(grdMain, intEndRow, GridClmnMain.KoroKasanKin, penmSetGridStyle.Lock)
        grdMain.SetData(intEndRow, GridClmnMain.GoukeiA, decTotal_3.ToString("#,0"))
        SetGridColorStyle(grdMain, intEndRow, GridClmnMain.GoukeiA, penmSetGridStyle.Lock)
        grdMain.SetData(intEndRow, GridClmnMain.ChoiKinGyomuChu, decTotal_4.ToString("#,0"))
        SetGridColorStyle(grdMain, intEndRow, GridClmnMain.ChoiKinGyomuChu, penmSetGridStyle.Lock)
        grdMain.SetData(intEndRow, GridClmnMain.GoukeiB, decTotal_5.ToString("#,0"))
        SetGridColorStyle(grdMain, intEndRow, GridClmnMain.GoukeiB, penmSetGridStyle.Lock)
        grdMain.SetData(intEndRow, GridClmnMain.ChoiKinGyomuGai, decTotal_6.ToString("#,0"))
        SetGridColorStyle(grdMain, intEndRow, GridClmnMain.ChoiKinGyomuGai, penmSetGridStyle.Lock)
        grdMain.SetData(intEndRow, GridClmnMain.GoukeiC, decTotal_7.ToString("#,0"))
        SetGridColorStyle(grdMain, intEndRow, GridClmnMain.GoukeiC, penmSetGridStyle.Lock)

    End Sub

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns>True:チェックOK, False:チェックNG</returns>
    ''' <remarks></remarks>
    Private Function Check_InputData() As Boolean

        Dim strRowName As String = ""
        Dim intRow As Integer
        Dim lngValue1 As Decimal                 '数値チェック用
        Dim lngValue2 As Decimal                 '数値チェック用
        ' Checks used rows in order and stops at the first problem: empty Yakushoku, empty
        ' LastYakushoku, or YakuinShuninAge greater than TaishokuYoteiAge, while equal ages pass.
        ' On failure the message is shown, the cell selected and False returned.
        For intRow = grdMain.Rows.Fixed To grdMain.Rows.Count - 2
            '役員系列CD(隠し列)がブランクなら以降の行は空行なのでExit.
            If GetGridValStr(grdMain, intRow, GridClmnMain.YakuinRenBan).Equals(String.Empty) Then Exit For

            ' The grid row index is the number shown in the Title column, since mstrGridTitle(n)
            ' is n for rows 1 to 10.
            strRowName = intRow.ToString & "行目："
            If GetGridValStr(grdMain, intRow, GridClmnMain.Yakushoku).Equals(String.Empty) Then
                ShowChkMsg_NoInput(strRowName & "役職")
                grdMain.Select(intRow, GridClmnMain.Yakushoku, True)
                grdMain.Focus()

                Return False
            End If
            If GetGridValStr(grdMain, intRow, GridClmnMain.LastYakushoku).Equals(String.Empty) Then
                ShowChkMsg_NoInput(strRowName & "最終役職")
                grdMain.Select(intRow, GridClmnMain.LastYakushoku, True)
                grdMain.Focus()
                Return False
            End If
            ' Blank ages read as 0, so a blank YakuinShuninAge passes against any non-negative
            ' TaishokuYoteiAge.
            lngValue1 = GetGridValDec(grdMain, intRow, GridClmnMain.YakuinShuninAge)
            lngValue2 = GetGridValDec(grdMain, intRow, GridClmnMain.TaishokuYoteiAge)
            If lngValue1 > lngValue2 Then
                MessageBox.Show(strRowName & "退職予定年齢に役員就任年齢以上の値を入力してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                grdMain.Select(intRow, GridClmnMain.TaishokuYoteiAge, True)
                grdMain.Focus()

                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' 未入力の場合のメッセージ表示
    ''' </summary>
    ''' <param name="vstrName"></param>
    ''' <remarks></remarks>
    Private Sub ShowChkMsg_NoInput(ByVal vstrName As String)
        Dim strMsg As String
        strMsg = String.Format("{0}を入力してください。", vstrName)
        MessageBox.Show(strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    ''' <summary>
    ''' データ保存
    ''' </summary>
    Private Function Save_InputData() As Boolean
        ' Builds a fresh dstTaishoku01 from the grids, not from the tables read in Shown, and
        ' passes it with mcstrFunctionID to basTaishoku01.Save_Taishoku01. People rows are added
        ' only up to the first blank YakuinRenBan, while every grdSetupVlues row is added. Returns
        ' False when Save_Taishoku01 does, leaving fpParams.blnChangedValue set; exceptions reach
        ' the caller's Catch.
        Dim ds As New dstTaishoku01

        '役員退職金
        Dim intRow As Integer
        For intRow = grdMain.Rows.Fixed To grdMain.Rows.Count - 2
            '役員系列CD(隠し列)がブランクなら以降の行は空行なのでExit.
            If GetGridValStr(grdMain, intRow, GridClmnMain.YakuinRenBan).Equals(String.Empty) Then Exit For

            Dim drY As dstTaishoku01.TDTAISHOKUKOUSEKIRow
            drY = ds.TDTAISHOKUKOUSEKI.NewTDTAISHOKUKOUSEKIRow
            drY.LicenseNo = fpParams.strLicenseNo
            drY.BunsekiRenban = fpParams.decBunsekiRenban
            ' "2" is the same value Shown passes when reading both of these tables.
            drY.RenkeiEditKbnCd = "2"

            drY.YakuinRenBan = GetGridValStr(grdMain, intRow, GridClmnMain.YakuinRenBan)
            drY.YakushokuCd = GetGridValStr(grdMain, intRow, GridClmnMain.Yakushoku)            '役職
            drY.YakuinShuninAge = GetGridValDec(grdMain, intRow, GridClmnMain.YakuinShuninAge)    '役員就任年齢
            drY.TaishokuYoteiAge = GetGridValDec(grdMain, intRow, GridClmnMain.TaishokuYoteiAge)  '退職予定年齢
            ' Amounts are parsed from the grid in the displayed unit and passed with the amount
            ' unit code through ChgYenTaniKingaku before storing, while ages, rates and
            ' IchinenGaku are stored as read.
            drY.LastHoshuTsukigaku = ChgYenTaniKingaku(GetGridValDec(grdMain, intRow, GridClmnMain.LastHoshuTsukigaku), fpParams.strKinGakuTaniCd) '最後の役員報酬 月額
            drY.LastYakushokuCd = GetGridValStr(grdMain, intRow, GridClmnMain.LastYakushoku)    '最終役職
            drY.TaishokuKin = ChgYenTaniKingaku(GetGridValDec(grdMain, intRow, GridClmnMain.TaishokuKin), fpParams.strKinGakuTaniCd)         '退職金額
            drY.KoroKasanKin = ChgYenTaniKingaku(GetGridValDec(grdMain, intRow, GridClmnMain.KoroKasanKin), fpParams.strKinGakuTaniCd)       '功労加算金額
            drY.ChoiKinGyomuChu = ChgYenTaniKingaku(GetGridValDec(grdMain, intRow, GridClmnMain.ChoiKinGyomuChu), fpParams.strKinGakuTaniCd) '退職慰労金(業務中)
            drY.ChoiKinGyomuGai = ChgYenTaniKingaku(GetGridValDec(grdMain, intRow, GridClmnMain.ChoiKinGyomuGai), fpParams.strKinGakuTaniCd) '退職慰労金(業務外)
            If grdMain.GetCellCheck(intRow, GridClmnMain.PrintKbn) = C1.Win.C1FlexGrid.CheckEnum.Checked Then
                drY.PrintKbn = mcintCheckOn
            Else
                drY.PrintKbn = mcintCheckOff
            End If
            ' IchinenGaku comes from the grdAvg row with the same index as this grdMain row.
            drY.IchinenGaku = GetGridValDec(grdAvg, intRow, GridClmnAvg.IchinenGaku)
            ds.TDTAISHOKUKOUSEKI.Rows.Add(drY)
        Next

        '役職設定
        Dim intRowSet As Integer
        ' Every rate row is saved with its hidden code and its name, the two fields Shown uses for
        ' the dropdown list when it reads this table.
        For intRowSet = grdSetupVlues.Rows.Fixed To grdSetupVlues.Rows.Count - 1
            Dim drY As dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIRow
            drY = ds.TDYAKUSHOKUSETTEITAIKOUSEKI.NewTDYAKUSHOKUSETTEITAIKOUSEKIRow
            drY.LicenseNo = fpParams.strLicenseNo
            drY.BunsekiRenban = fpParams.decBunsekiRenban
            drY.RenkeiEditKbnCd = "2"

            drY.YakushokuCd = GetGridValStr(grdSetupVlues, intRowSet, GridClmnSet.YakushokuCd)
            drY.YakuSyokuNml = GetGridValStr(grdSetupVlues, intRowSet, GridClmnSet.YakuSyokuNm)
            drY.KousekiRate = GetGridValDec(grdSetupVlues, intRowSet, GridClmnSet.KousekiRate)
            drY.KoroKasanRate = GetGridValDec(grdSetupVlues, intRowSet, GridClmnSet.KoroKasanRate)

            ds.TDYAKUSHOKUSETTEITAIKOUSEKI.Rows.Add(drY)
        Next

        ' No message is shown here on failure; the caller simply stops.
        If Not basTaishoku01.Save_Taishoku01(ds, mcstrFunctionID) Then
            Return False
        End If

        '変更フラグを更新
        fpParams.blnChangedValue = False
        Return True
    End Function

    ''' <summary>
    ''' Handles both the button and the menu item. Check_InputData and Save_InputData report their
    ''' own problems, so a False result just ends the handler, and the confirmation appears only
    ''' after a successful save.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click, mnuSave.Click
        Try
            ' Moves focus out of the grids before their values are read.
            btnSave.Focus()

            If Check_InputData() = False Then
                Exit Sub
            End If

            If Save_InputData() = False Then
                Exit Sub
            End If

            MessageBox.Show("保存しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)  '役員退職金対策機能では、MessageBoxIcon.Asterisk(アイコンを『 i 』とする）を使用する
            grdMain.Focus()

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' ツールチップ設定
    ''' </summary>
    Private Sub setToolTip()
        ' Stores tooltip text per column in UserData, which the MouseEnterCell handlers read back;
        ' both rate columns of grdSetupVlues get the text for key Txt07, and columns not listed
        ' get no text here.
        Try
            '計算結果
            grdMain.Cols(GridClmnMain.PrintKbn).UserData = GetToolTipText("Taishoku01.Txt01", "1").Trim()                   '印刷チェック
            grdMain.Cols(GridClmnMain.Simei).UserData = GetToolTipText("Taishoku01.Txt02", "1").Trim()                      '役員記名
            grdMain.Cols(GridClmnMain.YakuinShuninAge).UserData = GetToolTipText("Taishoku01.Txt03", "1").Trim()            '役員就任年齢
            grdMain.Cols(GridClmnMain.TaishokuYoteiAge).UserData = GetToolTipText("Taishoku01.Txt04", "1").Trim()          '退職予定年齢
            grdMain.Cols(GridClmnMain.LastHoshuTsukigaku).UserData = GetToolTipText("Taishoku01.Txt05", "1").Trim()        '最終報酬月額
            grdMain.Cols(GridClmnMain.LastYakushoku).UserData = GetToolTipText("Taishoku01.Txt06", "1").Trim()              '最終役職
            grdMain.Cols(GridClmnMain.GoukeiA).UserData = GetToolTipText("Taishoku01.Txt08", "1").Trim()                    '合計（前半）
            grdMain.Cols(GridClmnMain.GoukeiB).UserData = GetToolTipText("Taishoku01.Txt09", "1").Trim()                    '合計（業務中）
            grdMain.Cols(GridClmnMain.GoukeiC).UserData = GetToolTipText("Taishoku01.Txt10", "1").Trim()                    '合計（業務外）
            grdMain.Cols(GridClmnMain.Yakushoku).UserData = GetToolTipText("Taishoku01.Txt11", "1").Trim()                  '役職

            '功績倍率・功労加算率(1年あたり平均法)の設定
            grdSetupVlues.Cols(GridClmnSet.KoroKasanRate).UserData = GetToolTipText("Taishoku01.Txt07", "1").Trim()        '功労加算率
            grdSetupVlues.Cols(GridClmnSet.KousekiRate).UserData = GetToolTipText("Taishoku01.Txt07", "1").Trim()          '功績倍率

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' ツールチップ設定
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdMain_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.MouseEnterCell
        ' decAutoPop is the display time handed to initToolTip, and it stays 0 for columns not
        ' listed. A new ToolTip is built on every cell entry and disposed in
        ' grdMain_MouseLeaveCell, and its text is set only for rows other than 11, the row after
        ' the ten data rows.
        Dim decAutoPop As Decimal
        Try

            If e.Col = GridClmnMain.PrintKbn Then  '印刷チェック
                decAutoPop = GetToolTipText("Taishoku01.Sec01", "1")
            ElseIf e.Col = GridClmnMain.Simei Then '役員記名
                decAutoPop = GetToolTipText("Taishoku01.Sec02", "1")
            ElseIf e.Col = GridClmnMain.YakuinShuninAge Then ' 役員就任年齢
                decAutoPop = GetToolTipText("Taishoku01.Sec03", "1")
            ElseIf e.Col = GridClmnMain.TaishokuYoteiAge Then ' 退職予定年齢
                decAutoPop = GetToolTipText("Taishoku01.Sec04", "1")
            ElseIf e.Col = GridClmnMain.LastHoshuTsukigaku Then ' 最終報酬月額
                decAutoPop = GetToolTipText("Taishoku01.Sec05", "1")
            ElseIf e.Col = GridClmnMain.LastYakushoku Then ' 役職
                decAutoPop = GetToolTipText("Taishoku01.Sec06", "1")
            ElseIf e.Col = GridClmnMain.GoukeiA Then '合計（前半）
                decAutoPop = GetToolTipText("Taishoku01.Sec08", "1")
            ElseIf e.Col = GridClmnMain.GoukeiB Then '合計（業務中）
                decAutoPop = GetToolTipText("Taishoku01.Sec09", "1")
            ElseIf e.Col = GridClmnMain.GoukeiC Then '合計（業務外）
                decAutoPop = GetToolTipText("Taishoku01.Sec10", "1")
            ElseIf e.Col = GridClmnMain.Yakushoku Then '役職
                decAutoPop = GetToolTipText("Taishoku01.Sec11", "1")
            End If
            'ツールチップの設定
            initToolTip(decAutoPop)
            '合計行の場合は処理無し
            If e.Row = 11 Then
                Return
            End If
            ' UserData was filled by setToolTip; columns it did not set give no text.
            Dim strToolTipMsg As String = grdMain.Cols(e.Col).UserData
            mttipToolTip.SetToolTip(grdMain, strToolTipMsg)

        Catch ex As Exception
            mttipToolTip.Dispose()
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' ツールチップ消去
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdMain_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.MouseLeaveCell
        ' Clears the text and toggles Active to hide a visible balloon, then the Finally disposes
        ' the ToolTip that grdMain_MouseEnterCell created; the next cell entry builds a new one.
        Try
            mttipToolTip.SetToolTip(grdMain, "")
            mttipToolTip.Active = False
            mttipToolTip.Active = True
        Catch ex As Exception
            ShowExErrorMsg(ex)
        Finally
            mttipToolTip.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' ツールチップ設定
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdSetup_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdSetupVlues.MouseEnterCell
        ' Every cell of grdSetupVlues uses the same display time key, while the text comes from
        ' the column's UserData.
        Try
            'ツールチップの設定
            initToolTip(GetToolTipText("Taishoku01.Sec07", "1"))
            Dim strToolTipMsg As String = grdSetupVlues.Cols(e.Col).UserData
            mttipToolTip.SetToolTip(grdSetupVlues, strToolTipMsg)
        Catch ex As Exception
            mttipToolTip.Dispose()
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' ツールチップ消去
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdSetup_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdSetupVlues.MouseLeaveCell
        ' Same clearing as grdMain_MouseLeaveCell; the ToolTip disposed here was created by
        ' grdSetup_MouseEnterCell.
        Try
            mttipToolTip.SetToolTip(grdSetupVlues, "")
            mttipToolTip.Active = False
            mttipToolTip.Active = True
        Catch ex As Exception
            ShowExErrorMsg(ex)
        Finally
            mttipToolTip.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' ツールチップ初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub initToolTip(ByVal vdecAutoPopDelay As Decimal)
        ' Creates a new balloon ToolTip with 3-second initial and reshow delays; AutoPopDelay, in
        ' milliseconds, is the caller's value converted to Int32.
        Try

            mttipToolTip = New ToolTip
            mttipToolTip.IsBalloon = True         ' 吹き出し型にする
            mttipToolTip.InitialDelay = 3000      ' 表示するまでの時間（ミリ秒）
            mttipToolTip.ReshowDelay = 3000       ' 再表示するまでの時間（ミリ秒）
            mttipToolTip.AutoPopDelay = Convert.ToInt32(vdecAutoPopDelay)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' セル変更処理
    ''' </summary>
    Private Sub grdMain_CellChanged(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.CellChanged
        ' Any cell change after loading refreshes the totals, including PrintKbn toggles and
        ' values written by code, such as those written by the Delete handling.
        Try
            '初期処理中は何もしない
            If mblnIsLoading Then Exit Sub

            CalGoukeiGyo()

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Gives the operation labels and two title labels the section colour; called from Shown.
    ''' </summary>
    Private Sub SetColors()
        Try
            lblOperationMark.BackColor = SetSectionColor01()
            lblOperation.ForeColor = SetSectionColor01()
            lblTitle1.BackColor = SetSectionColor01()
            lblTitle3.BackColor = SetSectionColor01()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' ボタンイメージの設定
    ''' </summary>
    Private Sub SetButtonImage()
        ' Starts with the off image; the mouse handlers below swap between the on and off images.
        btnSave.BackgroundImage = My.Resources.Resources.button_1_off
    End Sub

    Private Sub Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.MouseLeave
        Try
            ' sender is used late bound, so any button wired to this handler gets the off image
            ' back.
            sender.BackgroundImage = My.Resources.Resources.button_1_off
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the on image while the mouse moves over the save button.
    ''' </summary>
    Private Sub Button_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseMove
        Try
            sender.BackgroundImage = My.Resources.Resources.button_1_on
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

End Class
