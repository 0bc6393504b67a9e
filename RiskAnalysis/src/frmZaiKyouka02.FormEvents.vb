' Event handlers for an insurance-enrolment simulation form. Load sets up colours, numeric
' controls and scroll bars. Shown loads the remaining controls and the initial data, then turns on
' the bolValueChanged flag so that later edits to the refund-rate grid count. Edits, double-clicks
' and Delete on that grid set fpParams.blnChangedValue and rerun CalcSimulationSuii and
' CalcKaiyakuSonsitu with mdecJikkouZeiRitu. FormClosing reads that change flag to decide whether
' to offer a save. The shared jagged arrays pair each string in their first row with the string at
' the same index in their second row.
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Editors
Imports System.ComponentModel

Partial Public Class frmZaiKyouka02
    Inherits RiskAnalysis.frmBaseForm

#Region " 定数 "

#Region " 入力チェック "

#End Region

#End Region

#Region " 変数 "

    '項目設定の項目数
    'MOD Start 2017/07/19
    Private Shared ReadOnly mcaryKmkRiekiSuii_Type1()() As String = New String()() _
    {New String() {"1", "9", "10", "14", "15", "16", "19", "20", "21", "22", "23", "24", "25"}, _
     New String() {"1", "1", "1", "1", "1", "1", "1", "1", "1", "1", "1", "1", "1"}}
    ''' <summary>
    ''' Both rows hold 13 entries, and every "999" in the first row is paired with "2" in the second
    ''' row; the other Type2 and Type3 tables below follow the same pairing.
    ''' </summary>
    Private Shared ReadOnly mcaryKmkRiekiSuii_Type2()() As String = New String()() _
    {New String() {"5", "999", "999", "999", "14", "15", "18", "19", "20", "21", "22", "23", "24"}, _
     New String() {"1", "2", "2", "2", "1", "1", "1", "1", "1", "1", "1", "1", "1"}}
    Private Shared ReadOnly mcaryKmkRiekiSuii_Type3()() As String = New String()() _
    {New String() {"1", "9", "10", "14", "15", "16", "19", "20", "21", "22", "23", "999", "23"}, _
     New String() {"1", "1", "1", "1", "1", "1", "1", "1", "1", "1", "1", "2", "1"}}

    '項目設定の項目数
    Private Shared ReadOnly mcaryKmkSimulationSuii_Type1()() As String = New String()() _
    {New String() {"1", "9", "10", "14", "1", "15", "16", "19", "2", "20", "21", "22", "23", "24", "25"}, _
     New String() {"1", "1", "1", "1", "2", "1", "1", "1", "2", "1", "1", "1", "1", "1", "1"}}
    ''' <summary>
    ''' Matches the Type2 profit table with an extra pair added at index 4 ("1"/"2") and at index 8
    ''' ("2"/"2"), giving 15 entries per row; the Type1 and Type3 simulation tables are built the
    ''' same way from their profit tables.
    ''' </summary>
    Private Shared ReadOnly mcaryKmkSimulationSuii_Type2()() As String = New String()() _
    {New String() {"5", "999", "999", "999", "1", "14", "15", "18", "2", "19", "20", "21", "22", "23", "24"}, _
     New String() {"1", "2", "2", "2", "2", "1", "1", "1", "2", "1", "1", "1", "1", "1", "1"}}
    Private Shared ReadOnly mcaryKmkSimulationSuii_Type3()() As String = New String()() _
    {New String() {"1", "9", "10", "14", "1", "15", "16", "19", "2", "20", "21", "22", "23", "999", "23"}, _
     New String() {"1", "1", "1", "1", "2", "1", "1", "1", "2", "1", "1", "1", "1", "2", "1"}}
    '項目設定の項目数
    Private Shared ReadOnly mcaryKmkHenreiKingaku()() As String = New String()() _
    {New String() {"3"}, New String() {"2"}}
    ''' <summary>
    ''' Each tax-difference table holds two pairs, all with "2" in the second row; only Type3
    ''' differs, with "999" in place of "5".
    ''' </summary>
    Private Shared ReadOnly mcaryKmkRiekiTaxSagaku_Type1()() As String = New String()() _
    {New String() {"4", "5"}, New String() {"2", "2"}}
    Private Shared ReadOnly mcaryKmkRiekiTaxSagaku_Type2()() As String = New String()() _
    {New String() {"4", "5"}, New String() {"2", "2"}}
    Private Shared ReadOnly mcaryKmkRiekiTaxSagaku_Type3()() As String = New String()() _
    {New String() {"4", "999"}, New String() {"2", "2"}}
    '項目設定の項目数
    Private Shared ReadOnly mcaryKmkKaiyakuSonsitu_Type1()() As String = New String()() _
    {New String() {"6", "23", "24", "25", "4", "5"}, New String() {"2", "1", "1", "1", "2", "2"}}
    ''' <summary>
    ''' Six pairs; this differs from Type1 only in the three codes at indexes 1 to 3, each one
    ''' lower.
    ''' </summary>
    Private Shared ReadOnly mcaryKmkKaiyakuSonsitu_Type2()() As String = New String()() _
    {New String() {"6", "22", "23", "24", "4", "5"}, New String() {"2", "1", "1", "1", "2", "2"}}
    Private Shared ReadOnly mcaryKmkKaiyakuSonsitu_Type3()() As String = New String()() _
    {New String() {"6", "23", "999", "23", "4", "999"}, New String() {"2", "1", "2", "1", "2", "2"}}
    'MOD End  2017/07/19

#End Region

#Region " 制御処理 "

#Region " Event処理 "

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKyouka02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            '操作説明
            Me.lblOperation.Text = Common.pstrDspOperation & "保険加入シミュレーション"

            ' Colours, numeric controls and scroll bars are set up here in Load, before the form
            ' appears. Combo boxes, grids and data are filled later in Shown.
            Call SetColors()

            '日付コントロール,数値コントロールの初期化
            Call InitNumText()

            'ScrollBar初期化
            Call InitScrollBar()

            Me.numNenHokenryou.Value = 0

        Catch ex As Exception
            ' Any failure during Load shows the error and closes the form.
            Common.ShowExErrorMsg(ex)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Form表示時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKyouka02_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try

            '金額単位の初期化
            Call InitKingakuTani()

            '数値コントロールの読取専用の設定
            Call SetNumTextReadOnly()

            '数値コントロールの最大値・最小値を設定する
            Call SetNumTextMaxMinValue()

            'ｺﾝﾎﾞﾎﾞｯｸｽコントロールの初期化
            Call InitCboCtl()

            '返戻率グリッドの初期化
            Call InitgrdHenreiRitu()

            '初期データの表示
            Call SetDspData()

            Me.setToolTip()

            '最初のフォーカスを設定する
            Me.cboShiyouNensu.Focus()

            ' Turned on only after SetDspData has filled the grid, so AfterEdit ignores values
            ' written during setup and does not mark them as user changes.
            bolValueChanged = True
            ' Cleared only after every setup step succeeds. If any step throws, it is not reset
            ' here, and FormClosing uses it to skip the save prompt.
            mblnIsLoadError = False

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' フォームクロース時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKyouka02_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' e.Cancel is set only when saving fails, so the form still closes after a No answer.
        Try

            '初期データのロードエラーの場合、処理なし
            If mblnIsLoadError Then Exit Sub

            '項目設定、ユーザ設定を変更した場合、保存する
            If fpParams.blnChangedValue Then

                Dim intRtn As Integer
                intRtn = MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", _
                                         MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                         MessageBoxDefaultButton.Button1)
                ' Answering No falls through to the reset below, so unsaved changes are discarded
                ' and the form closes.
                If intRtn = DialogResult.Yes Then
                    If Not SaveDspData(mcstrFunctionID) Then
                        e.Cancel = True
                        ' Leaving before the reset keeps blnChangedValue True, so the next close
                        ' attempt asks again.
                        Exit Sub
                    End If
                End If
            End If
            fpParams.blnChangedValue = False

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            ' An exception while saving or prompting keeps the form open.
            e.Cancel = True
        End Try
    End Sub
    ''' <summary>
    ''' KeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKyouka02_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Every key press on the form is passed to the shared Enter-key navigation routine.
        Common.nextFocusByEnter(Me, e)   'ENTERキーが押されたらカーソルを次のコントロールへ移動する
    End Sub
    ''' <summary>
    ''' keypressイベント
    ''' </summary>
    ''' <param name="vobjFlexGrid"></param>
    ''' <param name="vKeyPressEventArgs"></param>
    ''' <remarks></remarks>
    Private Sub FlexGrid_KeyPress(ByVal vobjFlexGrid As C1FlexGrid, ByVal vKeyPressEventArgs As System.Windows.Forms.KeyPressEventArgs)
        ' Has no Handles clause and takes the grid as its first parameter, so it runs only when
        ' called for a specific grid.
        Try

            'Enter押下時の処理
            If (vKeyPressEventArgs.KeyChar = ControlChars.Cr) Then '行を移動
                'KeyPress以降の処理を終了
                vKeyPressEventArgs.Handled = True

                With vobjFlexGrid
                    ' Grids are told apart by Name. These three wrap one column earlier than the
                    ' others, so their last two columns are skipped by Enter navigation.
                    If .Name.Equals(grdRieki.Name) Or .Name.Equals(grdResSimulation.Name) Or .Name.Equals(grdSonsitu.Name) Then
                        ' Example with 10 columns: in these grids Enter wraps at column 7, and in
                        ' other grids at column 8. The move goes to the first non-fixed column of
                        ' the next row.
                        If .Col = .Cols.Count - 3 Then
                            ' On the last row at the last column nothing moves, and the key is
                            ' still marked handled.
                            If .Row < .Rows.Count - 1 Then
                                .Row = .Row + 1
                                .Col = .Cols.Fixed
                            End If
                        Else
                            .Col = .Col + 1
                        End If
                    Else

                        If .Col = .Cols.Count - 2 Then
                            If .Row < .Rows.Count - 1 Then
                                .Row = .Row + 1
                                .Col = .Cols.Fixed
                            End If
                        Else
                            .Col = .Col + 1
                        End If

                    End If
                End With
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

#End Region

#Region "●保険加入シミュレーション イベント"

    ''' <summary>
    ''' 返戻率グリッド　編集後イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdHenreiRitu_AfterEdit(ByVal sender As Object, _
                                        ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdHenreiRitu.AfterEdit
        Try

            '値変動フラグ=Trueの場合以外は処理無し
            If Not bolValueChanged Then Exit Sub
            ' Any accepted edit marks the form as changed, which triggers the save prompt in
            ' FormClosing.
            fpParams.blnChangedValue = True

            Dim objGrid As C1FlexGrid
            objGrid = CType(sender, C1FlexGrid)

            'ユーザ設定値(編集値)のセル色を設定
            Call Common.SetGridColorStyle(objGrid, e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)

            'シミュレーション推移の再計算処理
            Call CalcSimulationSuii(mdecJikkouZeiRitu)

            'MOD Start 2017/07/19
            '解約返戻金・損失の再計算処理
            Call CalcKaiyakuSonsitu(mdecJikkouZeiRitu)
            'MOD End 2017/07/19

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 返戻率の2度クリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdHenreiRitu_BeforeDoubleClick(ByVal sender As Object, _
                                                ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles grdHenreiRitu.BeforeDoubleClick
        Try

            Dim objGrid As C1FlexGrid
            objGrid = CType(sender, C1FlexGrid)

            With objGrid

                ' Row 0 keeps the grid's default double-click behaviour. For other rows the
                ' default is cancelled and editing starts at the current cursor cell.
                If .Row > 0 Then
                    e.Cancel = True

                    .StartEditing()

                    ' The editor is cast to a numeric edit control, and all its text is selected
                    ' so that typing replaces the old value.
                    Dim namEditor As GcNumber = CType(.Editor, GcNumber)
                    namEditor.SelectAll()

                End If
            End With
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' deleteキーとBacksepaceキーが押された場合の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdHenreiRitu_KeyDown(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdHenreiRitu.KeyDown
        Try

            Dim objCellRange As CellRange
            Dim objGrid As C1FlexGrid

            'Deleteキー入力の場合、セル内容をゼロ置換する
            If e.KeyCode = Keys.Delete Then
                objGrid = CType(sender, C1FlexGrid)
                ' The range covers the whole rectangular selection, from r1/c1 to r2/c2, so
                ' several cells are zeroed at once.
                objCellRange = objGrid.GetCellRange(objGrid.Selection.r1, objGrid.Selection.c1, objGrid.Selection.r2, objGrid.Selection.c2)
                ' Delete writes 0 over the whole selection instead of clearing it. This bypasses
                ' AfterEdit's handling, so the config colour is not applied. The change flag is
                ' set and the results are recalculated below.
                objGrid.SetData(objCellRange, CObj(0), False)

                ' Unlike AfterEdit, this path does not check bolValueChanged before marking a
                ' change and recalculating.
                fpParams.blnChangedValue = True

                'シミュレーション推移の再計算処理
                Call CalcSimulationSuii(mdecJikkouZeiRitu)

                '解約返戻金・損失の再計算処理
                Call CalcKaiyakuSonsitu(mdecJikkouZeiRitu)
                ' Leaving here skips the Backspace check below.
                Exit Sub
            End If

            'バックスペースキー入力の場合
            If e.KeyCode = Keys.Back Then
                objGrid = CType(sender, C1FlexGrid)
                ' Backspace only opens the editor; the cell value stays as it is until the edit is
                ' committed.
                objGrid.StartEditing()

                '値自体は消さない
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 返戻率グリッド　編集開始イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdHenreiRitu_StartEdit(ByVal sender As Object, _
                                        ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdHenreiRitu.StartEdit
        Try

            Dim objGrid As C1FlexGrid
            objGrid = CType(sender, C1FlexGrid)

            '対象データが未設定の場合、処理なし
            If Not GetGridValStr(objGrid, e.Row, e.Col).Equals(String.Empty) Then
                ' Copies the cell being edited into numHenreiRitu as a Decimal. An empty cell
                ' leaves numHenreiRitu holding its previous value.
                Me.numHenreiRitu.Value = CDec(objGrid(e.Row, e.Col))
            End If

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

#End Region

#End Region

End Class
