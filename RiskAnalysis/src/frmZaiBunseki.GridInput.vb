' Moves the figures typed into three flex grids (grdDt22, grdDt41, grdDt42) into a copy of the
' form's table mdtZaiBunseki, highlights each cell whose value differs from that table, warns
' before saving zero amounts, and handles editing, key and hover input for those grids and
' buttons. GetGridData is the hub: Set_ChengedColor_Panel calls it to build a fresh table, then
' compares it cell by cell with the untouched mdtZaiBunseki. Grid row r always maps to field
' suffix 6 − r, so row 1 fills _5 and row 5 fills _1. The edit, key and double-click handlers
' share one rule for editable columns: column 1 of grdDt22, columns 1–2 of grdDt41, and column 2
' of grdDt42.
Partial Public Class frmZaiBunseki
    Inherits frmBaseForm

    ''' <summary>
    ''' Fills the caller's table in two steps: it first imports every row of mdtZaiBunseki, then
    ''' overwrites selected fields of rows 2, 9 and 10 with grid cells. The indexes 2, 9 and 10 only
    ''' match those rows if the passed table starts empty. An empty cell (Nothing) converts to 0
    ''' through CDec, while text that is not a number makes CDec throw.
    ''' </summary>
    Private Sub GetGridData(ByRef rdtZaiBunseki As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable)

        '２．グリッドのデータの取得
        '（１）グリッドのデータをデータテーブルに格納
        For i As Integer = 0 To mdtZaiBunseki.Rows.Count - 1
            ' ImportRow copies the values into the target table, so the overwrites below leave
            ' mdtZaiBunseki unchanged as the baseline for change colouring.
            rdtZaiBunseki.ImportRow(mdtZaiBunseki.Rows(i))
        Next

        '（２）[計算値]値の変更
        With rdtZaiBunseki.Item(2)
            ' Grid column 1 feeds Keisanchi1 and column 3 feeds Sanshutsuchi; column 2 of grdDt22
            ' is not read. Example: row 2 goes to the _4 fields.
            .Keisanchi1_5 = CDec(grdDt22.GetData(1, 1)) '当期末日
            .Keisanchi1_4 = CDec(grdDt22.GetData(2, 1)) '当期首日
            .Keisanchi1_3 = CDec(grdDt22.GetData(3, 1)) '前期末日
            .Keisanchi1_2 = CDec(grdDt22.GetData(4, 1)) '前期首日
            .Keisanchi1_1 = CDec(grdDt22.GetData(5, 1)) '前々期末日
            .Sanshutsuchi_5 = CDec(grdDt22.GetData(1, 3)) '当期末日
            .Sanshutsuchi_4 = CDec(grdDt22.GetData(2, 3)) '当期首日
            .Sanshutsuchi_3 = CDec(grdDt22.GetData(3, 3)) '前期末日
            .Sanshutsuchi_2 = CDec(grdDt22.GetData(4, 3)) '前期首日
            .Sanshutsuchi_1 = CDec(grdDt22.GetData(5, 3)) '前々期末日
        End With
        ' Row 9 takes grdDt41 column 1 as Keisanchi1, column 2 as Keisanchi2 and column 4 as
        ' Sanshutsuchi; column 3 is not read.
        With rdtZaiBunseki.Item(9)
            .Keisanchi1_5 = CDec(grdDt41.GetData(1, 1)) '当期末日_有価
            .Keisanchi1_4 = CDec(grdDt41.GetData(2, 1)) '当期首日_有価
            .Keisanchi1_3 = CDec(grdDt41.GetData(3, 1)) '前期末日_有価
            .Keisanchi1_2 = CDec(grdDt41.GetData(4, 1)) '前期首日_有価
            .Keisanchi1_1 = CDec(grdDt41.GetData(5, 1)) '前々期末日_有価
            .Keisanchi2_5 = CDec(grdDt41.GetData(1, 2)) '当期末日_流動化
            .Keisanchi2_4 = CDec(grdDt41.GetData(2, 2)) '当期首日_流動化
            .Keisanchi2_3 = CDec(grdDt41.GetData(3, 2)) '前期末日_流動化
            .Keisanchi2_2 = CDec(grdDt41.GetData(4, 2)) '前期首日_流動化
            .Keisanchi2_1 = CDec(grdDt41.GetData(5, 2)) '前々期末日_流動化
            .Sanshutsuchi_5 = CDec(grdDt41.GetData(1, 4)) '当期末日_有価
            .Sanshutsuchi_4 = CDec(grdDt41.GetData(2, 4)) '当期首日_有価
            .Sanshutsuchi_3 = CDec(grdDt41.GetData(3, 4)) '前期末日_有価
            .Sanshutsuchi_2 = CDec(grdDt41.GetData(4, 4)) '前期首日_有価
            .Sanshutsuchi_1 = CDec(grdDt41.GetData(5, 4)) '前々期末日_有価
        End With
        ' Row 10 takes only grdDt42 columns 2 and 3, so its Keisanchi1 fields keep the values
        ' imported from mdtZaiBunseki.
        With rdtZaiBunseki.Item(10)
            .Keisanchi2_5 = CDec(grdDt42.GetData(1, 2)) '当期末日_流動化
            .Keisanchi2_4 = CDec(grdDt42.GetData(2, 2)) '当期首日_流動化
            .Keisanchi2_3 = CDec(grdDt42.GetData(3, 2)) '前期末日_流動化
            .Keisanchi2_2 = CDec(grdDt42.GetData(4, 2)) '前期首日_流動化
            .Keisanchi2_1 = CDec(grdDt42.GetData(5, 2)) '前々期末日_流動化
            .Sanshutsuchi_5 = CDec(grdDt42.GetData(1, 3)) '当期末日_有価
            .Sanshutsuchi_4 = CDec(grdDt42.GetData(2, 3)) '当期首日_有価
            .Sanshutsuchi_3 = CDec(grdDt42.GetData(3, 3)) '前期末日_有価
            .Sanshutsuchi_2 = CDec(grdDt42.GetData(4, 3)) '前期首日_有価
            .Sanshutsuchi_1 = CDec(grdDt42.GetData(5, 3)) '前々期末日_有価
        End With
    End Sub

#Region "タイトルクリック"
    ''' <summary>
    ''' Each title link scrolls the panel so that its section's title label sits at the top, then
    ''' focuses that section's first grid. This first section simply scrolls to the origin.
    ''' </summary>
    Private Sub LinkGroup10_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGroup10.LinkClicked
        '１ 減価償却書データ
        pnlScroll.AutoScrollPosition = New Point(0, 0)
        grdDt11.Focus()
    End Sub

    Private Sub LinkGroup20_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGroup20.LinkClicked
        '２．経過年数データ・在庫データ
        pnlScroll.AutoScrollPosition = New Point(0, lblTitle20.Location.Y)
        grdDt21.Focus()
    End Sub

    Private Sub LinkGroup30_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGroup30.LinkClicked
        '３．目標在庫増減額データ 
        pnlScroll.AutoScrollPosition = New Point(0, lblTitle30.Location.Y)
        grdDt31.Focus()
    End Sub

    Private Sub LinkGroup40_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGroup40.LinkClicked
        '４．在庫残高データ
        pnlScroll.AutoScrollPosition = New Point(0, lblTitle40.Location.Y)
        grdDt41.Focus()
    End Sub


#End Region

    ''' <summary>
    ''' 一覧の背景色を設定する
    ''' </summary>
    Private Sub Set_ChengedColor_Panel()

        '入力データを取得
        Dim dtZaiBunseki As New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable
        ' Builds a separate table so the current grid values can be compared with mdtZaiBunseki
        ' without changing it.
        GetGridData(dtZaiBunseki)

        ' Only the Keisanchi cells are compared; the Sanshutsuchi cells that GetGridData also
        ' reads are never recoloured here. Each call passes the same grid row and column that
        ' GetGridData read the field from.
        With dtZaiBunseki.Item(2)
            '当期末日
            Set_ChengedColorGrid(.Keisanchi1_5, mdtZaiBunseki(2).Keisanchi1_5, grdDt22, 1, 1)
            '当期首日
            Set_ChengedColorGrid(.Keisanchi1_4, mdtZaiBunseki(2).Keisanchi1_4, grdDt22, 2, 1)
            '前期末日
            Set_ChengedColorGrid(.Keisanchi1_3, mdtZaiBunseki(2).Keisanchi1_3, grdDt22, 3, 1)
            '前期首日
            Set_ChengedColorGrid(.Keisanchi1_2, mdtZaiBunseki(2).Keisanchi1_2, grdDt22, 4, 1)
            '前々期末日
            Set_ChengedColorGrid(.Keisanchi1_1, mdtZaiBunseki(2).Keisanchi1_1, grdDt22, 5, 1)
        End With

        ' grdDt41 column 1 holds the Keisanchi1 fields and column 2 holds the Keisanchi2 fields,
        ' with rows 1–5 mapping to suffixes _5 to _1.
        With dtZaiBunseki.Item(9)
            '当期末日_有価
            Set_ChengedColorGrid(.Keisanchi1_5, mdtZaiBunseki(9).Keisanchi1_5, grdDt41, 1, 1)
            '当期首日_有価
            Set_ChengedColorGrid(.Keisanchi1_4, mdtZaiBunseki(9).Keisanchi1_4, grdDt41, 2, 1)
            '前期末日_有価
            Set_ChengedColorGrid(.Keisanchi1_3, mdtZaiBunseki(9).Keisanchi1_3, grdDt41, 3, 1)
            '前期首日_有価
            Set_ChengedColorGrid(.Keisanchi1_2, mdtZaiBunseki(9).Keisanchi1_2, grdDt41, 4, 1)
            '前々期末日_有価
            Set_ChengedColorGrid(.Keisanchi1_1, mdtZaiBunseki(9).Keisanchi1_1, grdDt41, 5, 1)
            '当期末日_流動化
            Set_ChengedColorGrid(.Keisanchi2_5, mdtZaiBunseki(9).Keisanchi2_5, grdDt41, 1, 2)
            '当期首日_流動化
            Set_ChengedColorGrid(.Keisanchi2_4, mdtZaiBunseki(9).Keisanchi2_4, grdDt41, 2, 2)
            '前期末日_流動化
            Set_ChengedColorGrid(.Keisanchi2_3, mdtZaiBunseki(9).Keisanchi2_3, grdDt41, 3, 2)
            '前期首日_流動化
            Set_ChengedColorGrid(.Keisanchi2_2, mdtZaiBunseki(9).Keisanchi2_2, grdDt41, 4, 2)
            '前々期末日_流動化
            Set_ChengedColorGrid(.Keisanchi2_1, mdtZaiBunseki(9).Keisanchi2_1, grdDt41, 5, 2)
        End With

        ' For row 10 only the column 2 values of grdDt42 are compared, matching the only editable
        ' column of that grid.
        With dtZaiBunseki.Item(10)
            '当期末日_流動化
            Set_ChengedColorGrid(.Keisanchi2_5, mdtZaiBunseki(10).Keisanchi2_5, grdDt42, 1, 2)
            '当期首日_流動化
            Set_ChengedColorGrid(.Keisanchi2_4, mdtZaiBunseki(10).Keisanchi2_4, grdDt42, 2, 2)
            '前期末日_流動化
            Set_ChengedColorGrid(.Keisanchi2_3, mdtZaiBunseki(10).Keisanchi2_3, grdDt42, 3, 2)
            '前期首日_流動化
            Set_ChengedColorGrid(.Keisanchi2_2, mdtZaiBunseki(10).Keisanchi2_2, grdDt42, 4, 2)
            '前々期末日_流動化
            Set_ChengedColorGrid(.Keisanchi2_1, mdtZaiBunseki(10).Keisanchi2_1, grdDt42, 5, 2)
        End With

    End Sub

    ''' <summary>
    ''' フレックスグリッドの背景色を変更する
    ''' </summary>
    Private Sub Set_ChengedColorGrid( _
    ByVal vobjValue1 As Object, ByVal vobjValue2 As Object, ByRef rctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, _
    ByVal vintRow As Integer, ByVal vintCol As Integer)

        ' Nothing and DBNull both become an empty string, so a null on one side and an empty value
        ' on the other count as equal.
        Dim strValue1 As String = String.Empty
        Dim strValue2 As String = String.Empty

        If vobjValue1 IsNot Nothing And Not (vobjValue1 Is DBNull.Value) Then
            strValue1 = vobjValue1.ToString
        End If
        If vobjValue2 IsNot Nothing And Not (vobjValue2 Is DBNull.Value) Then
            strValue2 = vobjValue2.ToString
        End If

        ' The comparison uses ToString text, so two decimals of equal value but different scale,
        ' such as 1.0 and 1, count as different. A cell whose value is set back to the original
        ' returns to ConfigStyle, which clears the highlight.
        If Not (strValue1.Equals(strValue2)) Then
            SetGridColorStyle(rctlGrid, vintRow, vintCol, penmSetGridStyle.Change)
        Else
            SetGridColorStyle(rctlGrid, vintRow, vintCol, penmSetGridStyle.ConfigStyle)
        End If

    End Sub

    ''' <summary>
    ''' 入力値チェック
    ''' </summary>
    Private Function Chk_InputData() As Boolean

        Dim decCalcVal As Decimal
        ' Row 0 is skipped, so the checks start at the first data row.
        Const GRID_ART_SET_ST_ROW As Integer = 1
        Dim intRow_Tougimatsu As Integer
        Dim intRow_Zenkimatsu As Integer

        Dim blnTouki As Boolean = False
        Dim blnZenki As Boolean = False
        Dim intAns As DialogResult

        '当期減価償却額の入力チェック
        For intRow As Integer = GRID_ART_SET_ST_ROW To grdDt42.Rows.Count - 1
            ' Records the first row whose column 2 is zero. A blank cell converts to 0 through
            ' CDec, so it is also caught.
            decCalcVal = CDec(grdDt41.GetData(intRow, 2))
            If decCalcVal = 0 Then
                ' Only the first zero row is kept, so focus later goes to the topmost one.
                If Not (blnTouki) Then
                    blnTouki = True
                    intRow_Tougimatsu = intRow
                End If
            End If
        Next

        '当前期減価償却額の入力チェック
        For intRow As Integer = GRID_ART_SET_ST_ROW To grdDt42.Rows.Count - 1
            ' Applies the same first-zero search to column 2 of grdDt42.
            decCalcVal = CDec(grdDt42.GetData(intRow, 2))
            If decCalcVal = 0 Then
                If Not (blnZenki) Then
                    blnZenki = True
                    intRow_Zenkimatsu = intRow
                End If
            End If
        Next

        'メッセージ定義
        Const gCST_ERROR_DEF As String = "「当期減価償却額」が設定されていません。" & Constants.vbCrLf & "このまま保存しますか？"

        ' grdDt41 is checked first. If both grids contain zeros, only one dialog appears and the
        ' cursor can only move to grdDt41. Both cases show the same message.
        If blnTouki Then
            intAns = MessageBox.Show(gCST_ERROR_DEF, "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            ' Yes accepts the zero and lets the caller continue as if the input were valid.
            If intAns = Windows.Forms.DialogResult.Yes Then
                Return True
            Else
                ' No puts the cursor on the first zero cell and returns False so that the caller
                ' can stop.
                grdDt41.Row = intRow_Tougimatsu
                grdDt41.Col = 2
                grdDt41.Focus()
                Return False
            End If
        ElseIf blnZenki Then
            intAns = MessageBox.Show(gCST_ERROR_DEF, "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If intAns = Windows.Forms.DialogResult.Yes Then
                Return True
            Else
                grdDt42.Row = intRow_Zenkimatsu
                grdDt42.Col = 2
                grdDt42.Focus()
                Return False
            End If
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' 千円単位から百万円単位に変更
    ''' </summary>
    ''' <param name="decTarget">処理対象値(千円単位)</param>
    ''' <returns>百万円単位の値</returns>
    Public Function ChgMillionFromSen(ByVal decTarget As Decimal) As Decimal

        ' Dividing by 1000 converts thousands to millions. Example: 2500 becomes 2.5 before
        ' AdjustToMaxMin is applied with the arguments 11 and 2.
        Dim decCnvMill As Decimal = 1000
        ChgMillionFromSen = 0

        ' Any exception from the division or the adjustment makes the result 0 instead of
        ' propagating.
        Try
            ChgMillionFromSen = AdjustToMaxMin((decTarget / decCnvMill), 11, 2)
        Catch ex As Exception
            ChgMillionFromSen = 0
        End Try

    End Function

    ''' <summary>
    ''' 【】を外す
    ''' </summary>
    Private Function ReplaceBrackets(ByVal vsrtVal As String) As String

        ' Removes every occurrence of both full-width brackets, for example "【A】" becomes "A". A
        ' null argument throws when Replace is called.
        ReplaceBrackets = vsrtVal.Replace("【", "").Replace("】", "")

    End Function

    ''' <summary>
    ''' ボタンイメージ設定
    ''' </summary>
    Private Sub SetButtonImage()

        ' Both buttons start with the "off" image; the mouse handlers below swap between the "off"
        ' and "on" images.
        btnDisp.BackgroundImage = My.Resources.button_1_off
        btnSave.BackgroundImage = My.Resources.button_1_off

    End Sub

    ''' <summary>
    ''' ボタンマウスアウト
    ''' </summary>
    Private Sub Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.MouseLeave, btnDisp.MouseLeave

        Try
            ' sender is typed Object, so BackgroundImage is resolved by late binding at run time.
            ' Any failure is reported through Common.ShowExErrorMsg.
            sender.BackgroundImage = My.Resources.button_1_off
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンマウスオーバー
    ''' </summary>
    Private Sub Button_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseMove, btnDisp.MouseMove

        Try
            ' MouseMove fires repeatedly while the pointer moves, so the same "on" image is
            ' assigned many times; MouseLeave restores the "off" image.
            sender.BackgroundImage = My.Resources.button_1_on
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 仮置き　本来はCommonに定義のもの
    ''' </summary>
    Private Sub SetGridColorStyle_Local(ByRef rctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, _
                          ByVal vintRow As Integer, ByVal vintCol As Integer, ByVal venmMode As enmSetGridStyle_Local)

        ' Each grid's two styles are created on the first call and then reused on later calls.
        Dim strStyleName As String = String.Empty

        'ローカル起算日
        If rctlGrid.Styles("StyleLocaKisul") Is Nothing Then
            rctlGrid.Styles.Add("StyleLocaKisul")
            rctlGrid.Styles("StyleLocaKisul").Font = New Font(rctlGrid.Font, FontStyle.Bold)
            rctlGrid.Styles("StyleLocaKisul").ForeColor = Color.White
            rctlGrid.Styles("StyleLocaKisul").BackColor = SetSectionColor01()
        End If

        '行種別・評価 設定値（初期）
        If rctlGrid.Styles("StyleLocalHyoujunchi ") Is Nothing Then
            ' This style name ends with a space, and every lookup below uses exactly the same
            ' string, space included.
            rctlGrid.Styles.Add("StyleLocalHyoujunchi ")
            ' RGB packs the three components into an OLE colour value, and FromOle turns it into a
            ' Color.
            rctlGrid.Styles("StyleLocalHyoujunchi ").BackColor = ColorTranslator.FromOle(RGB(255, 242, 204))
        End If

        ' Only these two modes choose a style name.
        Select Case venmMode
            Case enmSetGridStyle_Local.Kisu
                strStyleName = "StyleLocaKisul"
            Case enmSetGridStyle_Local.GyoushubetsuHyoujunchi
                strStyleName = "StyleLocalHyoujunchi "
        End Select

        rctlGrid.SetCellStyle(vintRow, vintCol, rctlGrid.Styles(strStyleName))

    End Sub

    ''' <summary>
    ''' Loads the cell's current amount into numEditKingaku when editing starts, so the editor opens
    ''' showing that value. An empty cell converts to 0.
    ''' </summary>
    Private Sub grdDt_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdDt42.StartEdit, grdDt41.StartEdit, grdDt22.StartEdit
        Try
            Dim rctl As C1.Win.C1FlexGrid.C1FlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            numEditKingaku.Value = CDec(rctl(e.Row, e.Col))

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking an editable cell cancels the grid's default handling, then opens the editor
    ''' explicitly and selects all of its text, so typing replaces the old amount.
    ''' </summary>
    Private Sub grdDt_BeforeDoubleClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles grdDt42.BeforeDoubleClick, grdDt41.BeforeDoubleClick, grdDt22.BeforeDoubleClick
        Try
            Dim rctl As C1.Win.C1FlexGrid.C1FlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            ' Clicks in any column other than the editable ones leave the handler before editing
            ' is forced.
            Select Case rctl.Name
                Case grdDt22.Name
                    If Not rctl.Col = 1 Then
                        Exit Sub
                    End If
                Case grdDt41.Name
                    ' For grdDt41, columns 1 and 2 are editable, so any other column exits.
                    If Not rctl.Col = 1 And Not rctl.Col = 2 Then
                        Exit Sub
                    End If
                Case grdDt42.Name
                    '３列目
                    If Not rctl.Col = 2 Then
                        Exit Sub
                    End If
            End Select

            e.Cancel = True
            rctl.StartEditing()
            ' Assumes the grid's active editor is a GcNumber; any other editor type makes
            ' DirectCast throw, and the error is shown by the Catch block.
            Dim numEdit As GrapeCity.Win.Editors.GcNumber = DirectCast(rctl.Editor, GrapeCity.Win.Editors.GcNumber)
            numEdit.SelectAll()

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The same column rule as above applies, so the key handling only acts when the cursor is in
    ''' an editable column.
    ''' </summary>
    Private Sub grdDt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdDt42.KeyDown, grdDt41.KeyDown, grdDt22.KeyDown
        Try
            Dim rctl As C1.Win.C1FlexGrid.C1FlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            Select Case rctl.Name
                Case grdDt22.Name
                    If Not rctl.Col = 1 Then
                        Exit Sub
                    End If
                Case grdDt41.Name
                    If Not rctl.Col = 1 And Not rctl.Col = 2 Then
                        Exit Sub
                    End If
                Case grdDt42.Name
                    '３列目
                    If Not rctl.Col = 2 Then
                        Exit Sub
                    End If
            End Select

            'Deleteの時
            If e.KeyCode = Keys.Delete Then

                Dim crngRange As C1.Win.C1FlexGrid.CellRange

                ' The range is built from the selection's corner rows and columns, so multi-cell
                ' selections are covered too.
                crngRange = rctl.GetCellRange(rctl.Selection.r1, rctl.Selection.c1, rctl.Selection.r2, rctl.Selection.c2)

                ' Writes 0 to every cell in the selection at once instead of clearing them, so
                ' GetGridData later reads 0 and not a blank.
                rctl.SetData(crngRange, 0, False)


                ' Opening and closing an edit on the cursor cell runs the zeroed value through the
                ' grid's editing path, which SetData does not go through.
                rctl.StartEditing()
                rctl.FinishEditing()

                ' Marks the form as changed, since SetData raised no edit of its own.
                fpParams.blnChangedValue = True

            ElseIf e.KeyCode = Keys.Back Then
                ' Backspace opens the editor on the cursor cell.
                rctl.StartEditing()
            End If

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    Private Sub grdDt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdDt42.KeyPress, grdDt41.KeyPress, grdDt22.KeyPress
        Try
            Dim rctl As C1.Win.C1FlexGrid.C1FlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            Select Case rctl.Name
                Case grdDt22.Name
                    If Not rctl.Col = 1 Then
                        Exit Sub
                    End If
                Case grdDt41.Name
                    If Not rctl.Col = 1 And Not rctl.Col = 2 Then
                        Exit Sub
                    End If
                Case grdDt42.Name
                    '３列目
                    If Not rctl.Col = 2 Then
                        Exit Sub
                    End If
            End Select

            ' Enter is consumed so the grid does not apply its own Enter handling; instead the
            ' cursor moves down one row.
            If (e.KeyChar) = ChrW(Keys.Enter) Then

                e.Handled = True
                ' The cursor stays put on the last row. Example: with 6 rows (indexes 0 to 5),
                ' pressing Enter on row 5 leaves it at row 5.
                If rctl.Row < rctl.Rows.Count - 1 Then
                    rctl.Row += 1
                End If

            End If
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try

    End Sub

End Class
