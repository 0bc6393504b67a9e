''' <summary>
''' Lets the user review each executive's required coverage amount and set the share the corporation
''' bears for each one, in a grid of ten executive rows and a total row. On Shown the form loads the
''' executives and the two coverage base amounts, then fills the grid. Editing the corporate-share
''' column recomputes the two per-executive coverage columns and their totals through
''' CalcHituyoHoshoGaku. On close by OK, FormClosing reads the grid back into three tables and saves
''' them; a failed save keeps the form open. Column tooltips are rebuilt each time the mouse enters
''' a cell and disposed when it leaves.
''' </summary>
Public Class frmYakuinHoshou
  Inherits frmBaseForm

#Region "変数定義"
  ''' <summary>
  ''' Set when Load or Shown fails. FormClosing checks it so that a failed load never saves.
  ''' </summary>
  Private mblnIsLoadError As Boolean = False                                      'フォームロード時のエラー
  ''' <summary>
  ''' Stays True until Shown finishes filling the grid. This keeps grdMain_CellChanged from
  ''' recalculating while GetSetData writes cells.
  ''' </summary>
  Private mblnInitialize As Boolean = True

  ''' <summary>
  ''' Executive rows loaded in GetSetData. Row i of this table is shown in grid row i+1. Its row
  ''' count bounds every loop and every edit check in this form.
  ''' </summary>
  Private mdttGetYakuin As dstYakuinHoshou.TDRENKEIYAKUINDataTable         '役員基本テーブル

  ''' <summary>
  ''' Base amount taken from the first row's HeikinHoshoGaku, or 0 when there is none.
  ''' CalcHituyoHoshoGaku scales it by each executive's corporate share.
  ''' </summary>
  Private mdecHoshoKani As Decimal = 0         '家族以外の遺族の保障割合
  ''' <summary>
  ''' Base amount taken from the first row's HitsuyoHoshoGaku, or 0 when there is none. It is scaled
  ''' the same way as mdecHoshoKani.
  ''' </summary>
  Private mdecHoshoBkJk As Decimal = 0         '家族の保障割合

  ''' <summary>
  ''' Display digit count for the current amount unit. It is used as the clamp argument of
  ''' Common.AdjustToMaxMin.
  ''' </summary>
  Private mintKeta As Integer

  ''' <summary>
  ''' Last hovered cell and the tooltip object. They are passed to
  ''' Common.ShowGridTooltip_MouseMoveEvent on every mouse move.
  ''' </summary>
  Private mintLastRow As Integer = 0
  Private mintLastCol As Integer = 0
  Private mttip As System.Windows.Forms.ToolTip

  ''' <summary>
  ''' Grid column indexes. Rows are fixed: header row 0, executives in rows 1 to 10, and the total
  ''' in row 11.
  ''' </summary>
  Const mcintCol_Fixed As Integer = 0           '固定
  Const mcintCol_Name As Integer = 1            '氏名
  Const mcintCol_Seibetu As Integer = 2         '性別
  Const mcintCol_Nenrei As Integer = 3          '年齢
  Const mcintCol_YakuShoku As Integer = 4       '役職
  Const mcintCol_Goukei As Integer = 5          '合計必要保障額
  Const mcintCol_KeieiFutan As Integer = 6      '法人負担額
  Const mcintCol_JigHoshou01 As Integer = 7     '法人負担分かつ遺族県等以外の遺族の拠出による保障額
  Const mcintCol_JigHoshou03 As Integer = 8     '遺族県等の遺族の拠出による保障額
  Const mcintCol_TeianPrint As Integer = 9      '提案書に表示

  Private Const mcstrFunctionID As String = "YakuinHoshou"
  Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

  ''' <summary>
  ''' Recreated by initToolTip on every cell enter and disposed on every cell leave, so it is only
  ''' valid between those two events.
  ''' </summary>
  Private mttipToolTip As ToolTip

#End Region

#Region "フォームロード時"

  ''' <summary>
  ''' フォームクローズ時
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub frmYakuinHoshou_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
    Handles Me.FormClosing

    ' Runs on every close path, but only a close by OK saves: Cancel and the title bar discard
    ' the edits.
    Dim dttYHOSHOHED As New dstYakuinHoshou.TDYAKUINHOSHOHEDDataTable             '一般テーブル
    ' Detail table for the column-7 amounts, one row per executive.
    Dim dttNYAKUINHOSHOMEIKANI As New dstYakuinHoshou.TDYAKUINHOSHOMEIKANIDataTable      '役員保障割合（家族以外の遺族）
    ' Detail table for the column-8 amounts, one row per executive.
    Dim dttYAKUINHOSHOMEIBKJK As New dstYakuinHoshou.TDYAKUINHOSHOMEIBKJKDataTable       '役員保障割合（家族）

    Try
      '変数定義
      Dim rowTDYAKUINHOSHOHED As dstYakuinHoshou.TDYAKUINHOSHOHEDRow
      Dim rowTDYAKUINHOSHOMEIKANI As dstYakuinHoshou.TDYAKUINHOSHOMEIKANIRow
      Dim rowYAKUINHOSHOMEIBKJK As dstYakuinHoshou.TDYAKUINHOSHOMEIBKJKRow
      Dim introw As Integer
      Dim introw1 As Integer
      Dim introw2 As Integer

      '取得した役員データの行数分ループ
      If mblnIsLoadError OrElse Me.DialogResult <> System.Windows.Forms.DialogResult.OK OrElse _
         mdttGetYakuin Is Nothing OrElse mdttGetYakuin.Rows.Count <= 0 Then
        Exit Sub
      End If

      ' Grid row i maps to executive sequence i. The share in column 6 and the check in column 9
      ' are saved as they appear in the grid.
      For introw = 1 To mdttGetYakuin.Rows.Count
        With dttYHOSHOHED
          rowTDYAKUINHOSHOHED = .NewTDYAKUINHOSHOHEDRow
          rowTDYAKUINHOSHOHED.LicenseNo = fpParams.strLicenseNo
          rowTDYAKUINHOSHOHED.BunsekiRenban = fpParams.decBunsekiRenban
          rowTDYAKUINHOSHOHED.RenkeiEditKbnCd = "2"
          rowTDYAKUINHOSHOHED.YakuinRenBan = introw
          rowTDYAKUINHOSHOHED.KeieiFutanWariai = CType(grdMain.Rows(introw)(mcintCol_KeieiFutan), Decimal)
          If grdMain.GetCellCheck(introw, mcintCol_TeianPrint) = C1.Win.C1FlexGrid.CheckEnum.Checked Then
            rowTDYAKUINHOSHOHED.SentakuPrint = 1
          Else
            rowTDYAKUINHOSHOHED.SentakuPrint = 0
          End If

          .Rows.Add(rowTDYAKUINHOSHOHED)
        End With
      Next introw

      For introw1 = 1 To mdttGetYakuin.Rows.Count
        With dttNYAKUINHOSHOMEIKANI
          rowTDYAKUINHOSHOMEIKANI = .NewTDYAKUINHOSHOMEIKANIRow
          rowTDYAKUINHOSHOMEIKANI.LicenseNo = fpParams.strLicenseNo
          rowTDYAKUINHOSHOMEIKANI.BunsekiRenban = fpParams.decBunsekiRenban
          rowTDYAKUINHOSHOMEIKANI.RenkeiEditKbnCd = "2"
          rowTDYAKUINHOSHOMEIKANI.YakuinRenBan = introw1
          ' Grid values are in the display unit. ChgYenTaniKingaku converts them back to the
          ' stored unit before saving.
          rowTDYAKUINHOSHOMEIKANI.HitsuyoHoshoGaku = Common.ChgYenTaniKingaku(CType(grdMain.Rows(introw1)(mcintCol_JigHoshou01), Decimal), fpParams.strKinGakuTaniCd)
          .Rows.Add(rowTDYAKUINHOSHOMEIKANI)
        End With
      Next introw1

      For introw2 = 1 To mdttGetYakuin.Rows.Count
        With dttYAKUINHOSHOMEIBKJK
          rowYAKUINHOSHOMEIBKJK = .NewTDYAKUINHOSHOMEIBKJKRow
          rowYAKUINHOSHOMEIBKJK.LicenseNo = fpParams.strLicenseNo
          rowYAKUINHOSHOMEIBKJK.BunsekiRenban = fpParams.decBunsekiRenban
          rowYAKUINHOSHOMEIBKJK.RenkeiEditKbnCd = "2"
          rowYAKUINHOSHOMEIBKJK.YakuinRenBan = introw2
          rowYAKUINHOSHOMEIBKJK.HitsuyoHoshoGaku = Common.ChgYenTaniKingaku(CType(grdMain.Rows(introw2)(mcintCol_JigHoshou03), Decimal), fpParams.strKinGakuTaniCd)
          .Rows.Add(rowYAKUINHOSHOMEIBKJK)
        End With
      Next introw2

      ' A False result cancels the close so the user can retry or cancel. An exception is shown in
      ' the Catch, but the form still closes without saving.
      If basYakuinHoshou.Save_Yakuin(dttYHOSHOHED, dttNYAKUINHOSHOMEIKANI, dttYAKUINHOSHOMEIBKJK) = False Then
        e.Cancel = True
        Exit Sub
      End If

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try
  End Sub


  ''' <summary>
  ''' フォームロード
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub frmYakuinHoshou_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    Try
      'ロード時にエラーが発生していたか
      If mblnIsLoadError = True Then
        ' The flag can already be set by the time Load runs, so the form closes at once instead of
        ' showing.
        Me.Close()
        Exit Sub
      End If

      Me.Refresh()

      'タイトルバーの設定
      Me.Text = "リスク分析シミュレーション"

      lblOperation.Text = "必要保障額/役員退職金"

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
      mblnIsLoadError = True
    End Try
  End Sub

  ''' <summary>
  ''' Shown
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub frmYakuinHoshou_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    Dim introw As Integer
    Dim introw1 As Integer

    Try
      '金額単位に関する設定 ※Load時だと単位コードが取得できない
      mintKeta = Common.GetKingakuKetaSu(fpParams.strKinGakuTaniCd)

      '単位表記
      lblKingakuTani.Text = Common.GetKinGakuTaniLbl(fpParams.strKinGakuTaniCd)

      '項目・見出し色見出し色の適用 AR帳票固定文字用のコントロールは背景・文字色設定が不要のためコントロールを指定して設定
      Call SetColors()

      'Grid関連の初期設定
      Call InitGrid()

      ' This must run after InitGrid and before GetSetData, because it styles the last grid row,
      ' which is the total row 11.
      Call SetFlexGridEndCellStyle()    ' grdMainのCellに罫線を設定

      'データのセット
      If GetSetData() = False Then
        mblnIsLoadError = True
        Me.Close()
        Exit Sub
      End If

      'データ検索直後は全てチェックする。
      With grdMain
        ' Every loaded executive starts checked for the proposal.
        For introw = 1 To mdttGetYakuin.Rows.Count
          .SetData(introw, mcintCol_TeianPrint, True)
        Next introw
      End With

      ' Rows with no executive, and the total row, become read-only. The edit handlers also reject
      ' any row above the data count.
      For introw1 = mdttGetYakuin.Rows.Count + 1 To grdMain.Rows.Count - 1
        grdMain.Rows(introw1).AllowEditing = False
      Next introw1

      'ToolTip
      setToolTip()

      ' From here on, edits to the share column trigger recalculation.
      mblnInitialize = False

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
      mblnIsLoadError = True
      Me.Close()
    End Try

  End Sub

  ''' <summary>
  ''' フォームの入力項目・見出し色の適用
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub SetColors()

    Try

      'フォームのコントロール色設定 AR固定文字用のコントロールは背景・文字色設定が不要のため、
      'コントロールを指定して設定
      Call SetLblColor(Me)

      '項目の色設定
      grdMain.Styles.Fixed.BackColor = Common.SetLabelBackColor()
      grdMain.Styles.Fixed.ForeColor = Common.SetLabelForeColor()

      grdMain.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom
      ' Gray marks the computed, read-only blocks: rows 1 to 10 in columns 1 to 5, and rows 1 to
      ' 11 in columns 7 and 8.
      grdMain.GetCellRange(1, 1, 10, 5).StyleNew.BackColor = Color.LightGray
      grdMain.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom
      grdMain.GetCellRange(1, 7, 11, 8).StyleNew.BackColor = Color.LightGray

    Catch ex As Exception
      Throw ex
    End Try

  End Sub

  ''' <summary>
  ''' ラベルの色設定
  ''' </summary>
  ''' <param name="top"></param>
  ''' <remarks></remarks>
  Private Sub SetLblColor(ByVal top As Control)
    Dim ctl As Control

    ' A control that has children is recursed into and never colored itself, even if its name
    ' starts with Tlbl.
    For Each ctl In top.Controls

      '子コントロールがあればこのメソッドを再帰呼出し
      If ctl.HasChildren Then
        Call SetLblColor(ctl)
      ElseIf ctl.Name.StartsWith("Tlbl") Then
        ctl.BackColor = Common.SetLabelBackColor()
        ctl.ForeColor = Common.SetLabelForeColor()
      End If
    Next
  End Sub

#End Region

#Region "Grid関連"

  ''' <summary>
  ''' グリッド関連の初期設定
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub InitGrid()
    Try
      'TotalRwo
      Call SetgrdMainTotalRow()

      'grdMainのEditor設定
      grdMain.Cols(mcintCol_KeieiFutan).Editor = Me.numKeieiFutan

    Catch ex As Exception
      Throw ex
    End Try
  End Sub

  ''' <summary>
  ''' 合計行見出し設定
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub SetgrdMainTotalRow()
    Try
      grdMain.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom
      ' Row 11, columns 0 to 6, becomes one right-aligned merged cell. It shows the total label
      ' that GetSetData writes at (11,0).
      Dim cr As C1.Win.C1FlexGrid.CellRange = grdMain.GetCellRange(11, 0, 11, 6)
      cr.StyleNew.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
      grdMain.MergedRanges.Add(cr)

    Catch ex As Exception
      Throw ex
    End Try
  End Sub

  ''' <summary>
  ''' FlexGridのCellに罫線を設定
  ''' </summary>
  Private Sub SetFlexGridEndCellStyle()

    Try

      Dim cellFEndrange As C1.Win.C1FlexGrid.CellRange
      Dim cs As C1.Win.C1FlexGrid.CellStyle = grdMain.Styles.Add("EndCellStyle")
      cs.BackColor = Color.LightGray
      cs.DataType = GetType(String)
      ' Gives the total row's proposal column a gray string style, unlike the check cells of the
      ' executive rows.
      cellFEndrange = grdMain.GetCellRange(grdMain.Rows.Count - 1, 9)
      cellFEndrange.Style = cs

      grdMain.Rows(grdMain.Rows.Count - 1).AllowEditing = False

    Catch ex As Exception
      Throw ex
    End Try

  End Sub

  ''' <summary>
  ''' データセット
  ''' </summary>
  ''' <remarks></remarks>
  Private Function GetSetData() As Boolean

    Dim curYakuinTemp As Decimal
    Dim mdttJigyoBkJk As dstYakuinHoshou.TDJIGYOHOSHOBKJKDataTable         '事業保障割合（家族）テーブル
    Dim mdttJigyoHoshoKani As dstYakuinHoshou.TDJIGYOHOSHOKANIDataTable    '事業保証割合（家族以外の遺族）テーブル
    Dim introw1 As Integer

    Try
      '見出し(役員名)をセット
      With grdMain
        ' Headers are written for all ten rows whether or not that many executives exist.
        .SetData(1, 0, "役員１")
        .SetData(2, 0, "役員２")
        .SetData(3, 0, "役員３")
        .SetData(4, 0, "役員４")
        .SetData(5, 0, "役員５")
        .SetData(6, 0, "役員６")
        .SetData(7, 0, "役員７")
        .SetData(8, 0, "役員８")
        .SetData(9, 0, "役員９")
        .SetData(10, 0, "役員１０")
        .SetData(11, 0, "合計必要保障額")
      End With

      '役員データ取得
      mdttGetYakuin = basYakuinHoshou.funcSelectYakuin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")

      ' A null result returns False, which makes Shown set the error flag and close.
      If mdttGetYakuin Is Nothing Then
        Return False
      End If

      ' An empty result throws instead of returning False, so the Shown catch shows the message
      ' and closes the form.
      If mdttGetYakuin.Rows.Count = 0 Then
        Throw New Exception("役員データが存在しません。")
      Else
        curYakuinTemp = 0

        'データがある場合の処理
        With grdMain
          For introw1 = 1 To mdttGetYakuin.Rows.Count

            '役員データの表示
            '万円単位→単位に変換・表示単位に丸める
            curYakuinTemp = Common.AdjustToMaxMin(Common.ChgTaniKingaku _
                                                  (mdttGetYakuin(introw1 - 1).TaishokuKin + _
                                                  mdttGetYakuin(introw1 - 1).KoroKasanKin + _
                                                  mdttGetYakuin(introw1 - 1).ChoiKinGyomuChu, _
                                                  fpParams.strKinGakuTaniCd), mintKeta, 0)

            .SetData(introw1, 1, mdttGetYakuin(introw1 - 1).YakuinNml)
            .SetData(introw1, 2, mdttGetYakuin(introw1 - 1).Seibetu)
            .SetData(introw1, 3, mdttGetYakuin(introw1 - 1).Nenrei)
            .SetData(introw1, 4, mdttGetYakuin(introw1 - 1).YakuSyokuNml)
            'SDataが存在しない場合は100%とする。
            .SetData(introw1, mcintCol_KeieiFutan, "100")
            .SetData(introw1, mcintCol_Goukei, curYakuinTemp)
          Next introw1
        End With

        '家族以外の遺族保障額計算用割合取得
        mdttJigyoHoshoKani = basYakuinHoshou.funcSelectJigyoKani(fpParams.strLicenseNo, _
                                                                fpParams.decBunsekiRenban, _
                                                                "2")

        If mdttJigyoHoshoKani.Rows.Count = 0 Then
          mdecHoshoKani = 0
        Else
          mdecHoshoKani = mdttJigyoHoshoKani(0).HeikinHoshoGaku
        End If

        '家族の保障額計算用割合取得
        mdttJigyoBkJk = basYakuinHoshou.funcSelectJigyoBkJk(fpParams.strLicenseNo, _
                                                           fpParams.decBunsekiRenban, _
                                                           "2")

        If mdttJigyoBkJk.Rows.Count = 0 Then
          mdecHoshoBkJk = 0
        Else
          mdecHoshoBkJk = mdttJigyoBkJk(0).HitsuyoHoshoGaku
        End If

        '必要保障金額を算出
        Call CalcHituyoHoshoGaku(mdecHoshoKani, mdecHoshoBkJk)

      End If

      ' When the data count is zero the code throws before reaching this line, so True means at
      ' least one executive was loaded.
      Return True
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' エンターキーの処理
  ''' </summary>
  ''' <param name="objFlexGrid"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub FlexGrid_KeyPress(ByVal objFlexGrid As C1.Win.C1FlexGrid.C1FlexGrid, _
                                ByVal e As System.Windows.Forms.KeyPressEventArgs)

    ' Enter moves one cell right. From the last column it wraps to the first non-fixed column of
    ' the next row, and from the last row back to the first non-fixed row.
    If e.KeyChar = Chr(Keys.Enter) Then
      e.Handled = True
      With objFlexGrid
        If .Col = .Cols.Count - 1 Then '最後の項目ならば
          .Col = .Cols.Fixed '最初の項目に移動する
          If .Row = .Rows.Count - 1 Then '最後の行の最後のボタンならば
            .Row = .Rows.Fixed '最初の行に移動する
          Else
            .Row += 1
          End If
        Else
          .Col += 1
        End If
      End With
    End If

  End Sub

  ''' <summary>
  ''' CellChangedイベント
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub grdMain_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.CellChanged

    Try
      ' Skips the changes caused by SetData during initial filling. The recalculation itself also
      ' writes cells, which return here and exit on the column check.
      If (mblnInitialize = True) Then Return

      'イベントハンドルされたコントロール情報の取得
      Dim objFlexGrid As C1.Win.C1FlexGrid.C1FlexGrid
      objFlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

      ' The test uses the grid's current column rather than the changed cell. Either way, only
      ' share edits recompute.
      If objFlexGrid.Col <> mcintCol_KeieiFutan Then
        Exit Sub
      Else
        '合計必要保障額を計算します。
        Call CalcHituyoHoshoGaku(mdecHoshoKani, mdecHoshoBkJk)

      End If

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub

  ''' <summary>
  ''' BeforeDoubleClickイベント
  ''' </summary>
  ''' <param name="sender">イベント発生元コンポーネント</param>
  ''' <param name="e">イベントパラメタ</param>
  ''' <remarks></remarks>
  Private Sub grdMain_BeforeDoubleClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles grdMain.BeforeDoubleClick

    Dim gcNum As GrapeCity.Win.Editors.GcNumber = Nothing

    Try
      '対象セル以外 or データの存在する行数を超えた場合
      With DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)
        ' Only data rows in the share column enter edit mode. Header, empty and total rows keep
        ' the default double-click behavior.
        If (.Col <> mcintCol_KeieiFutan) Or (.Row > mdttGetYakuin.Rows.Count) Or (.Row = 0) Then
          Exit Sub
        Else
          e.Cancel = True
          'Editor設定項目の場合、編集モードを開始
          .StartEditing()
          ' The cast holds because InitGrid assigned a GcNumber as this column's editor. SelectAll
          ' lets typed input replace the old percentage.
          gcNum = DirectCast(.Editor, GrapeCity.Win.Editors.GcNumber)
          gcNum.SelectAll()
        End If
      End With
    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  ''' <summary>
  ''' キーダウンイベント、Delete
  ''' </summary>
  ''' <param name="sender">イベント発生元コンポーネント</param>
  ''' <param name="e">イベントパラメタ</param>
  ''' <remarks></remarks>
  Private Sub grdMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdMain.KeyDown

    Dim objGrid As C1.Win.C1FlexGrid.C1FlexGrid
    Dim clRange As C1.Win.C1FlexGrid.CellRange

    Try
      objGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)
      '対象外のセル以外 or データの存在行数を超えた場合
      If (objGrid.Col <> mcintCol_KeieiFutan) Or (objGrid.Row > mdttGetYakuin.Rows.Count) Or (objGrid.Row = 0) Then
        Exit Sub
      End If
      If e.KeyCode = Keys.Delete Then
        '削除ボタン(Delete)が押下された場合、選択中(Selectionではない)のセルの値を削除(0をセット)
        clRange = objGrid.GetCellRange(objGrid.Selection.r1, objGrid.Selection.c1)
        objGrid.SetData(clRange, 0)
        fpParams.blnChangedValue = True
        Exit Sub
      ElseIf e.KeyCode = Keys.Back Then
        '入力BackSpaceの場合
        objGrid.StartEditing()
      End If
    Catch ex As Exception
    Call Common.ShowExErrorMsg(ex)

    End Try
  End Sub

  Private Sub grdMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdMain.MouseMove

    Try
      ' mintLastRow, mintLastCol and mttip carry hover state between calls.
      Call Common.ShowGridTooltip_MouseMoveEvent(sender, e, grdMain, mintLastRow, mintLastCol, mttip)

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub

  Private Sub grdMain_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.StartEdit

    Dim objGrid As C1.Win.C1FlexGrid.C1FlexGrid
    Dim strValue As String

    Try

      objGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

      '対象外のセル以外 or データの存在行数を超えた場合
      If (objGrid.Col <> mcintCol_KeieiFutan) Or (objGrid.Row > mdttGetYakuin.Rows.Count) Or (objGrid.Row = 0) Then
        Exit Sub
      End If

      ' An empty cell leaves the editor's previous value in place.
      strValue = GetGridValStr(objGrid, e.Row, e.Col)
      If strValue.Equals(String.Empty) Then Exit Sub

      numKeieiFutan.Value = CType(objGrid(e.Row, e.Col), Decimal)

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub

  Private Function GetGridValStr(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, _
                                ByVal vintRow As Integer, ByVal vintCol As Integer) As String

    ' Both a null cell and DBNull read as an empty string, so callers need only one emptiness
    ' test.
    If vctlGrid(vintRow, vintCol) Is Nothing Then Return String.Empty
    If vctlGrid(vintRow, vintCol) Is System.DBNull.Value Then Return String.Empty

    Return vctlGrid(vintRow, vintCol).ToString

  End Function

  ''' <summary>
  ''' 必要保障金額を算出します。
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub CalcHituyoHoshoGaku(ByVal decHoshoKani As Decimal, ByVal decHoshoBkJk As Decimal)
    Dim introw1 As Integer
    Dim curHoshoKani As Decimal
    Dim curHoshoBkJk As Decimal
    Dim curGoku0301 As Decimal
    Dim curGoku0303 As Decimal

    Try
      curHoshoKani = 0
      curHoshoBkJk = 0
      curGoku0301 = 0
      curGoku0303 = 0

      With grdMain

        '役員ごとの法人負担相当額算出
        For introw1 = 1 To mdttGetYakuin.Rows.Count

          '家族以外の遺族の法人負担額
          curHoshoKani = Common.AdjustToMaxMin(Common.ChgTaniKingaku( _
                                  Common.MathFloor(decHoshoKani * .Rows(introw1)(mcintCol_KeieiFutan) / 100, 0) _
                                  , fpParams.strKinGakuTaniCd), mintKeta, 0)
          .SetData(introw1, mcintCol_JigHoshou01, curHoshoKani)

          '本人・配偶者の法人負担額
          curGoku0301 = Common.AdjustToMaxMin(curGoku0301 + curHoshoKani, mintKeta, 0)

          '家族の法人負担額
          curHoshoBkJk = Common.AdjustToMaxMin(Common.ChgTaniKingaku( _
                              Common.MathFloor(decHoshoBkJk * .Rows(introw1)(mcintCol_KeieiFutan) / 100, 0) _
                              , fpParams.strKinGakuTaniCd), mintKeta, 0)
          .SetData(introw1, mcintCol_JigHoshou03, curHoshoBkJk)

          '子供の法人負担額
          curGoku0303 = Common.AdjustToMaxMin(curGoku0303 + curHoshoBkJk, mintKeta, 0)

        Next introw1

        ' Totals go to row 11, the merged total row. Columns 7 and 8 are outside the merge, which
        ' covers only columns 0 to 6.
        .SetData(11, mcintCol_JigHoshou01, curGoku0301)
        .SetData(11, mcintCol_JigHoshou03, curGoku0303)

      End With
    Catch ex As Exception
      Throw ex
    End Try

  End Sub

  ''' <summary>
  ''' FlexGridのEnterKeyDonw処理
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub grdMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdMain.KeyPress
    Try
      ' Always passes grdMain, whatever the sender is.
      FlexGrid_KeyPress(grdMain, e)
    Catch ex As Exception
      Throw ex
    End Try
  End Sub

#End Region

#Region "ボタン"
  ''' <summary>
  ''' ＯＫボタン押下
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
    ' Whether this saves depends on DialogResult being OK when FormClosing runs. This handler does
    ' not set it.
    Close()

  End Sub

  ''' <summary>
  ''' キャンセルボタン押下
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
    Close()
  End Sub

#End Region

#Region " ToolTip設定 "

  ''' <summary>
  ''' グリッドのｾﾙ毎に説明文設定
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub setToolTip()
    Try
      ''経営者負担割合
      grdMain.Cols(mcintCol_KeieiFutan).UserData = Common.GetToolTipText("YakuinHoshou.Txt01", "1").Trim
      ''Grid内チェックボックス
      grdMain.Cols(mcintCol_TeianPrint).UserData = Common.GetToolTipText("YakuinHoshou.Txt02", "1").Trim
      ''合計必要保障額
      grdMain.Cols(mcintCol_Goukei).UserData = Common.GetToolTipText("YakuinHoshou.Txt03", "1").Trim

    Catch ex As Exception
      Throw ex
    End Try
  End Sub

  Private Sub grdMain_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.MouseEnterCell
    Try
      Dim decShowDelaySec As Decimal
      If e.Col = mcintCol_KeieiFutan Then
        ' The auto-hide time comes from a per-column settings key. Any column other than the share
        ' and check columns uses the third key.
        decShowDelaySec = CDec(Common.GetToolTipText("YakuinHoshou.Sec01", "1"))
      ElseIf e.Col = mcintCol_TeianPrint Then
        decShowDelaySec = CDec(Common.GetToolTipText("YakuinHoshou.Sec02", "1"))
      Else
        decShowDelaySec = CDec(Common.GetToolTipText("YakuinHoshou.Sec03", "1"))
      End If

      ' A new ToolTip is built on every cell enter. The one from the previous cell was disposed in
      ' grdMain_MouseLeaveCell.
      Call initToolTip(decShowDelaySec)

      ' The total row gets the timing setup but no tooltip text.
      If e.Row = 11 Then
        Exit Sub
      End If

      Dim strToolTip As String = CType(grdMain.Cols(e.Col).UserData, String)
      mttipToolTip.SetToolTip(grdMain, strToolTip)

    Catch ex As Exception
      mttipToolTip.Dispose()
      Call Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  Private Sub grdMain_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdMain.MouseLeaveCell
    Try
      ' Resets the auto-hide time to the default, clears the text, and toggles Active so that any
      ' visible balloon hides.
      mttipToolTip.AutoPopDelay = CDec(Common.GetToolTipText(mcstrDefaultValue, "1"))
      mttipToolTip.SetToolTip(grdMain, "")
      mttipToolTip.Active = False
      mttipToolTip.Active = True
    Catch ex As Exception
      '初期化
      Call Common.ShowExErrorMsg(ex)

    Finally
      ' The tooltip is disposed after every leave, so it must be recreated by initToolTip before
      ' it is used again.
      mttipToolTip.Dispose()
    End Try
  End Sub

  Private Sub initToolTip(ByVal vdecAutoPopDelay As Decimal)
    Try
      mttipToolTip = New ToolTip
      ' ToolTipの基本的設定
      mttipToolTip.IsBalloon = True           ' バルーンヒント
      mttipToolTip.InitialDelay = 3000        ' 表示遅延時間 m秒
      mttipToolTip.ReshowDelay = 3000         ' 再表示遅延時間 m秒
      ' 自動消去時間、キャプション、アイコンの設定
      mttipToolTip.AutoPopDelay = vdecAutoPopDelay  ' 自動消去時間 m秒
    Catch ex As Exception
      Throw ex
    End Try
  End Sub

#End Region
End Class
