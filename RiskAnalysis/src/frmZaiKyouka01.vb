' Shows, for the option picked in cboNen, the maximum, average and minimum of five profit lines, a
' per-row ownership figure, and a premium estimate equal to profit times that figure over 100,
' floored and clamped. On Shown the grids are styled and locked and the option list is bound. The
' stored analysis state then decides whether saved edits (edit code "2") or freshly computed
' linked figures fill the grids. Throughout loading, bolValueChanged stays False, so no cell event
' recalculates or marks the form dirty. Editing an ownership cell recomputes that row's three
' premiums and sets fpParams.blnChangedValue, which the save button and the closing prompt act on.
' Saving sends the snapshot in mdtZaiKyoukaKaniOrg together with a table rebuilt from the grids.
Option Strict Off

Imports System.Windows.Forms.Control
Imports System.ComponentModel

Public Class frmZaiKyouka01

    ''' <summary>
    ''' Values double as grid row indexes; Title is row 0, the header row, and the five profit lines
    ''' are rows 1 to 5 in every grid.
    ''' </summary>
    Public Enum GridRow
        Title = 0
        EigyoRieki
        KeijoRieki
        ZeiMaeJunRieki
        HojinZeiTou
        ToukiJunRieki
    End Enum

    Public Enum GridClmnShoyo
        Suuti = 0
    End Enum

    ''' <summary>
    ''' Column 0 of grdRieki holds the row titles written by SetKmkName, so the figures start at
    ''' column 1.
    ''' </summary>
    Public Enum GridClmnRieki
        Title = 0
        Max
        Average
        Min
    End Enum

    ''' <summary>
    ''' grdHokenryou has no title column, so Max is column 0; its columns never line up by number
    ''' with grdRieki.
    ''' </summary>
    Public Enum GridClmnHokenryo
        Max = 0
        Average
        Min
    End Enum

#Region "定数宣言"
    ''' <summary>
    ''' Row titles written into grdRieki column 0, one per GridRow value.
    ''' </summary>
    Private Const mcstrEigyoRieki As String = "営業利益"
    Private Const mcstrKeijoRieki As String = "経常利益"
    Private Const mcstrZeiMaeJunRieki As String = "税引前当期純利益"
    Private Const mcstrHojinZeiTou As String = "法人税等"
    Private Const mcstrToukiJunRieki As String = "当期純利益"

    ''' <summary>
    ''' Key for the stored analysis state, for the save call, and the prefix of every tooltip
    ''' setting key used here.
    ''' </summary>
    Private Const mcstrFunctionID As String = "ZaiKyouka01"
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"
#End Region


#Region "変数宣言"
    ''' <summary>
    ''' Gate for every change handler; False while the grids are being filled so loading neither
    ''' recalculates premiums nor marks the form dirty.
    ''' </summary>
    Private bolValueChanged As Boolean
    ''' <summary>
    ''' Set once closing is accepted so the cell handlers stop recalculating while the form is torn
    ''' down.
    ''' </summary>
    Private mblnFormClose As Boolean = False
    ''' <summary>
    ''' When True, FormClosing skips the save prompt; it is set when loading or redisplay fails
    ''' before the form is closed.
    ''' </summary>
    Private mblnIsLoadError As Boolean = False
    ''' <summary>
    ''' Option code stored with every saved row; it changes only when data is loaded, not when the
    ''' combo selection changes.
    ''' </summary>
    Private mstrSaveSiyouNen As String = String.Empty
    ''' <summary>
    ''' Digit count for the amount unit, passed to AdjustToMaxMin to clamp every premium figure.
    ''' </summary>
    Private mintKeta As Integer
    ''' <summary>
    ''' Snapshot the grids are compared against and that is handed to the save call alongside the
    ''' edited table; filled by GetSetData or SetRenkeiKingakuData.
    ''' </summary>
    Private mdtZaiKyoukaKaniOrg As dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable
#End Region

    Private Sub frmZaiKyouka01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If mblnIsLoadError = True Then
                Me.Close()
                Exit Sub
            End If
            Me.lblOperation.Text = Common.pstrDspOperation & "簡易式"
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
            ' Flagging the error also makes FormClosing skip the save prompt.
            mblnIsLoadError = True
        End Try
    End Sub


    Private Sub frmZaiKyouka01_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim dtTDBUNSEKISTATE As dstComDataUpdate.TDBUNSEKISTATEDataTable
        Dim strReCalcKbnCd As String
        Try
            strReCalcKbnCd = String.Empty
            'BindingSource にセットされるまで ValueChanged が発生する
            bolValueChanged = False

            ' Must be set before any data load, since the premium calculations clamp with it.
            mintKeta = Common.GetKingakuKetaSu(fpParams.strKinGakuTaniCd)

            Me.lblKingakuTani.Text = Common.GetKinGakuTaniLbl(fpParams.strKinGakuTaniCd)
            '色
            Call SetColors()
            'Grid読み取り専用設定
            SetGrdEnable()

            'グリッドの編集コントロール設定
            grdShoyoNum.Cols(GridClmnShoyo.Suuti).Editor = numShoyo

            '表示対象年度取得
            If SetCboCtl() = False Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            '項目名
            Call SetKmkName()

            ' The stored state decides the data source: with no row, code "1" is assumed and
            ' linked figures are computed; code "2" means saved data exists.
            dtTDBUNSEKISTATE = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrFunctionID)

            If dtTDBUNSEKISTATE.Rows.Count() = 0 Then
                strReCalcKbnCd = "1"
            Else
                strReCalcKbnCd = dtTDBUNSEKISTATE(0).ReCalcKbnCd
            End If

            If strReCalcKbnCd.Equals("2") = True Then
                '保存ボタン押下時、保存情報取得
                If GetSetData() = False Then
                    'データが無かったら、連携データ表示
                    If SetRenkeiKingakuData() = False Then
                        mblnIsLoadError = True
                        Me.Close()
                        Exit Sub
                    End If
                End If
            Else
                '連携データ表示
                If SetRenkeiKingakuData() = False Then
                    mblnIsLoadError = True
                    Me.Close()
                    Exit Sub
                End If
            End If

            ' Runs only after a load has filled both the grid and mdtZaiKyoukaKaniOrg, because it
            ' indexes that table by grid row.
            Call Set_ChengedColor_Panel()

            'ツールチップのセット
            Call setToolTip()

            '連携ボタンにｶｰｿﾙが当たらないようにする 2007/07/20
            Me.cboNen.Focus()

            ' The flag is re-enabled only after all loading, so later user edits are the first to
            ' count as changes.
            Me.Refresh()
            'ValueChange イベントを有効にする
            bolValueChanged = True
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
            Me.Close()
            Exit Sub
        Finally
            ' Whatever loading wrote to the grids, the form always opens as unchanged.
            fpParams.blnChangedValue = False

        End Try
    End Sub

    Private Sub frmZaiKyouka01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Call Common.nextFocusByEnter(Me, e)
    End Sub
    ''' <summary>
    ''' Locks data rows 1 to 5 of the profit and premium grids; only grdShoyoNum stays editable.
    ''' </summary>
    Private Sub SetGrdEnable()
        Try
            '読み取り専用にする
            grdRieki.Rows(GridRow.EigyoRieki).AllowEditing = False
            grdRieki.Rows(GridRow.KeijoRieki).AllowEditing = False
            grdRieki.Rows(GridRow.ZeiMaeJunRieki).AllowEditing = False
            grdRieki.Rows(GridRow.HojinZeiTou).AllowEditing = False
            grdRieki.Rows(GridRow.ToukiJunRieki).AllowEditing = False

            grdHokenryou.Rows(GridRow.EigyoRieki).AllowEditing = False
            grdHokenryou.Rows(GridRow.KeijoRieki).AllowEditing = False
            grdHokenryou.Rows(GridRow.ZeiMaeJunRieki).AllowEditing = False
            grdHokenryou.Rows(GridRow.HojinZeiTou).AllowEditing = False
            grdHokenryou.Rows(GridRow.ToukiJunRieki).AllowEditing = False

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub SetColors()
        Try
            ' Fixed rows and columns take the shared label colours; the data block then gets a
            ' grey background to show it is read-only.
            Call Common.SetLabelColor(Me)

            grdRieki.Styles.Fixed.BackColor = Common.SetLabelBackColor
            grdRieki.Styles.Fixed.ForeColor = Common.SetLabelForeColor

            grdShoyoNum.Styles.Fixed.BackColor = Common.SetLabelBackColor
            grdShoyoNum.Styles.Fixed.ForeColor = Common.SetLabelForeColor

            grdHokenryou.Styles.Fixed.BackColor = Common.SetLabelBackColor
            grdHokenryou.Styles.Fixed.ForeColor = Common.SetLabelForeColor


            grdRieki.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom

            ' The range spans rows 1 to 5 and columns Max to Min, which is columns 1 to 3 here but
            ' 0 to 2 for grdHokenryou.
            grdRieki.GetCellRange(GridRow.EigyoRieki, GridClmnRieki.Max, GridRow.ToukiJunRieki, GridClmnRieki.Min).StyleNew.BackColor = System.Drawing.Color.LightGray

            grdHokenryou.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom

            grdHokenryou.GetCellRange(GridRow.EigyoRieki, GridClmnHokenryo.Max, GridRow.ToukiJunRieki, GridClmnHokenryo.Min).StyleNew.BackColor = System.Drawing.Color.LightGray

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns False only when the lookup gives Nothing; an empty list throws instead, so the form
    ''' still closes but through the error path.
    ''' </summary>
    Private Function SetCboCtl() As Boolean

        Dim dtSIYOUNENSU As New dstZaimuKyouka01.TDSIYOUNENSUDataTable
        Try
            dtSIYOUNENSU = basZaimuKyouka01.funcSelectSiyouNensu()

            If dtSIYOUNENSU Is Nothing Then
                mblnIsLoadError = True
                Return False
            End If

            If dtSIYOUNENSU.Rows.Count = 0 Then
                Throw New Exception("使用年数マスタが存在しません。")
            End If

            cboNen.DataSource = dtSIYOUNENSU

            ' Column 0 carries the code used as SelectedValue and stays hidden; column 1 is the
            ' visible text and fills the combo's width.
            cboNen.ListColumns(0).Visible = False
            cboNen.ListColumns(1).Width = cboNen.Width

            cboNen.TextSubItemIndex = 1
            cboNen.ValueSubItemIndex = 0


            ' Default choice, used for the first linked calculation; GetSetData replaces it with
            ' the saved option.
            cboNen.SelectedValue = "5"

            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub numIncomRatio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If bolValueChanged = False Then Exit Sub

        fpParams.blnChangedValue = True
    End Sub


    Private Sub cboNen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNen.SelectedIndexChanged
        ' A new selection only marks the form dirty; the figures are not recalculated until the
        ' display button is pressed.
        If bolValueChanged = False Then Exit Sub

        fpParams.blnChangedValue = True
    End Sub


    'エンターキーで移動
    Private Sub FlexGrid_KeyPress(ByVal objFlexGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal e As System.Windows.Forms.KeyPressEventArgs)


        '改行コード以外の場合は処理を行わない
        If e.KeyChar <> Microsoft.VisualBasic.Constants.vbCr Then Exit Sub

        ' Marking the key handled keeps the grid from acting on Enter itself, so only the move
        ' below happens.
        e.Handled = True


        With objFlexGrid
            ' Enter moves one column right; from the last column it wraps to the first scrollable
            ' column of the next row, and from the last row back to the first scrollable row.
            If .Col = .Cols.Count - 1 Then
                .Col = .Cols.Fixed


                If .Row = .Rows.Count - 1 Then
                    .Row = .Rows.Fixed

                Else
                    .Row += 1
                End If
            Else
                .Col += 1
            End If
        End With

    End Sub

    '利益の推移
    Private Sub grdRieki_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdRieki.KeyPress
        Call FlexGrid_KeyPress(grdRieki, e)
    End Sub

    Private Sub grdShoyoNum_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdShoyoNum.KeyPress
        Call FlexGrid_KeyPress(grdShoyoNum, e)
    End Sub

    '年払保険料の目安
    Private Sub grdHokenryou_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdHokenryou.KeyPress
        Call FlexGrid_KeyPress(grdHokenryou, e)
    End Sub

#Region "利益の推移（年払保険料の目安）"
    ''' <summary>
    ''' Returns False, leaving the grids untouched, whenever either stored set is missing; the
    ''' caller then falls back to the linked figures.
    ''' </summary>
    Private Function GetSetData() As Boolean
        Dim dtZAIKYOUKAKANI As dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable
        Try

            ' Code "1" rows are the linked snapshot kept for change colouring and for the save
            ' call; code "2" rows are what the user last saved.
            mdtZaiKyoukaKaniOrg = basZaimuKyouka01.funcSelectZaiKyoukaKani(fpParams.strLicenseNo, _
                                                                          fpParams.decBunsekiRenban, _
                                                                          "1")

            If mdtZaiKyoukaKaniOrg Is Nothing Then
                Return False
            End If
            If mdtZaiKyoukaKaniOrg.Rows.Count = 0 Then
                Return False
            End If

            dtZAIKYOUKAKANI = basZaimuKyouka01.funcSelectZaiKyoukaKani(fpParams.strLicenseNo, _
                                                                       fpParams.decBunsekiRenban, _
                                                                       "2")

            If dtZAIKYOUKAKANI Is Nothing Then
                Return False
            End If

            If dtZAIKYOUKAKANI.Rows.Count = 0 Then
                Return False
            End If

            ' Stored row intR goes to grid row intR + 1 because row 0 is the header; amounts are
            ' converted from yen into the chosen display unit, ownership is copied as is.
            For intR As Integer = 0 To dtZAIKYOUKAKANI.Rows.Count - 1
                With dtZAIKYOUKAKANI(intR)

                    grdRieki.Cols(GridClmnRieki.Max)(intR + 1) = Common.ChgTaniKingaku(.MaxRieki, fpParams.strKinGakuTaniCd)
                    grdRieki.Cols(GridClmnRieki.Average)(intR + 1) = Common.ChgTaniKingaku(.AveRieki, fpParams.strKinGakuTaniCd)
                    grdRieki.Cols(GridClmnRieki.Min)(intR + 1) = Common.ChgTaniKingaku(.MinRieki, fpParams.strKinGakuTaniCd)

                    grdShoyoNum.Cols(GridClmnShoyo.Suuti)(intR + 1) = .Shoyo

                    grdHokenryou.Cols(GridClmnHokenryo.Max)(intR + 1) = Common.ChgTaniKingaku(.MaxHokenryo, fpParams.strKinGakuTaniCd)
                    grdHokenryou.Cols(GridClmnHokenryo.Average)(intR + 1) = Common.ChgTaniKingaku(.AveHokenryo, fpParams.strKinGakuTaniCd)
                    grdHokenryou.Cols(GridClmnHokenryo.Min)(intR + 1) = Common.ChgTaniKingaku(.MinHokenryo, fpParams.strKinGakuTaniCd)

                End With
            Next
            ' With bolValueChanged False, this selection raises no dirty flag; the saved option
            ' becomes the one written back on the next save.
            cboNen.SelectedValue = dtZAIKYOUKAKANI(0).ShiyouNensuCd
            mstrSaveSiyouNen = cboNen.SelectedValue

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Fills ownership, then profits and premiums for the Max, Average and Min columns, then
    ''' rebuilds mdtZaiKyoukaKaniOrg from what is now shown.
    ''' </summary>
    Private Function SetRenkeiKingakuData() As Boolean

        Dim decShoyoInitValue As Decimal
        Dim dtTDSHOYOINITVALUE As New dstZaimuKyouka01.TDSHOYOINITVALUEDataTable
        Dim intR As Integer

        Try
            decShoyoInitValue = Decimal.Zero


            dtTDSHOYOINITVALUE = basZaimuKyouka01.funcSelectShoyoInitValue

            If dtTDSHOYOINITVALUE Is Nothing Then
                Return False
            End If

            ' With no initial-value row, every ownership cell starts at 0, which makes every
            ' computed premium 0.
            If dtTDSHOYOINITVALUE.Rows.Count > 0 Then
                decShoyoInitValue = dtTDSHOYOINITVALUE(0).Shoyo
            End If

            With grdShoyoNum

                ' Rows 1 to 5 are the five profit lines; this must precede the detail calls, which
                ' read these cells to compute premiums.
                For intR = 1 To 5
                    .Cols(GridClmnShoyo.Suuti)(intR) = decShoyoInitValue
                Next

            End With

            ' Codes "1", "2" and "3" select the maximum, average and minimum calculation for the
            ' matching column of each grid.
            SetRenkeiKingakuDataDetail("1", GridClmnRieki.Max, GridClmnHokenryo.Max)
            SetRenkeiKingakuDataDetail("2", GridClmnRieki.Average, GridClmnHokenryo.Average)
            SetRenkeiKingakuDataDetail("3", GridClmnRieki.Min, GridClmnHokenryo.Min)

            mstrSaveSiyouNen = cboNen.SelectedValue

            ' The fresh snapshot is taken from the just-filled grids under code "1", so after this
            ' nothing is coloured as changed.
            mdtZaiKyoukaKaniOrg = New dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable
            SetZaiKyoukaKaniData("1", mdtZaiKyoukaKaniOrg)

            ' Puts the cursor on the first ownership cell, the only editable data.
            grdShoyoNum.Select(1, 0)


            Me.grdShoyoNum.Focus()

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function


    Private Sub SetKmkName()

        Try
            With grdRieki.Cols(GridClmnRieki.Title)
                .Item(GridRow.EigyoRieki) = mcstrEigyoRieki
                .Item(GridRow.KeijoRieki) = mcstrKeijoRieki
                .Item(GridRow.ZeiMaeJunRieki) = mcstrZeiMaeJunRieki
                .Item(GridRow.HojinZeiTou) = mcstrHojinZeiTou
                .Item(GridRow.ToukiJunRieki) = mcstrToukiJunRieki
            End With

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
#End Region


#Region "所有株の数式設定(株)"
    ''' <summary>
    ''' Replaces the grid's default double-click handling with editing that starts with the whole
    ''' number selected.
    ''' </summary>
    Private Sub grdShoyoNum_BeforeDoubleClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles grdShoyoNum.BeforeDoubleClick
        Try
            Dim objFlexGrid As C1.Win.C1FlexGrid.C1FlexGrid
            Dim objEditor As GrapeCity.Win.Editors.GcNumber

            objFlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            ' Cancelling stops the grid's own double-click action so only the edit started here
            ' happens.
            e.Cancel = True

            objFlexGrid.StartEditing()

            ' The cast holds because Shown assigns numShoyo, a GcNumber, as this column's editor;
            ' any other editor type would throw into the catch.
            objEditor = DirectCast(objFlexGrid.Editor, GrapeCity.Win.Editors.GcNumber)

            objEditor.SelectAll()


        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Also wired to AfterEdit, so an edit runs this and grdShoyoNum_AfterEdit; both do nothing
    ''' while loading or closing.
    ''' </summary>
    Private Sub grdShoyoNum_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdShoyoNum.AfterEdit, grdShoyoNum.CellChanged
        Try

            If Me.bolValueChanged = False Or Me.mblnFormClose = True Then Exit Sub

            Dim decMaxHokenryo As Decimal = Decimal.Zero
            Dim decAveHokenryo As Decimal = Decimal.Zero
            Dim decMinHokenryo As Decimal = Decimal.Zero

            ' Uses the already converted display values: with Max profit 5,000 and ownership 30,
            ' 5,000 × 30 / 100 = 1,500, floored to 0 decimals, then clamped to mintKeta digits.
            decMaxHokenryo = Common.AdjustToMaxMin(Common.MathFloor((Me.grdRieki.Cols(GridClmnRieki.Max)(e.Row) * Me.grdShoyoNum.Cols(GridClmnShoyo.Suuti)(e.Row)) / 100, 0), mintKeta, 0)
            decAveHokenryo = Common.AdjustToMaxMin(Common.MathFloor((Me.grdRieki.Cols(GridClmnRieki.Average)(e.Row) * Me.grdShoyoNum.Cols(GridClmnShoyo.Suuti)(e.Row)) / 100, 0), mintKeta, 0)
            decMinHokenryo = Common.AdjustToMaxMin(Common.MathFloor((Me.grdRieki.Cols(GridClmnRieki.Min)(e.Row) * Me.grdShoyoNum.Cols(GridClmnShoyo.Suuti)(e.Row)) / 100, 0), mintKeta, 0)

            With grdHokenryou
                .Cols(GridClmnHokenryo.Max)(e.Row) = decMaxHokenryo
                .Cols(GridClmnHokenryo.Average)(e.Row) = decAveHokenryo
                .Cols(GridClmnHokenryo.Min)(e.Row) = decMinHokenryo
            End With

            '値が変更されたフラグを設定
            fpParams.blnChangedValue = True
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Delete writes 0 to every selected cell, which through CellChanged also zeroes those rows'
    ''' premiums; Backspace opens the editor.
    ''' </summary>
    Private Sub grdShoyoNum_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdShoyoNum.KeyDown

        Try
            Dim objFlexGrid As C1.Win.C1FlexGrid.C1FlexGrid
            Dim objRng As C1.Win.C1FlexGrid.CellRange

            objFlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            If e.KeyCode = Windows.Forms.Keys.Delete Then

                objRng = objFlexGrid.GetCellRange(objFlexGrid.Selection.r1, objFlexGrid.Selection.c1, objFlexGrid.Selection.r2, objFlexGrid.Selection.c2)

                objFlexGrid.SetData(objRng, 0, False)

                '値が変更されたフラグを設定
                fpParams.blnChangedValue = True

            ElseIf e.KeyCode = Windows.Forms.Keys.Back Then

                objFlexGrid.StartEditing()

            End If

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Seeds the numeric editor with the cell's current value; an empty cell leaves the editor's
    ''' previous value in place.
    ''' </summary>
    Private Sub grdShoyoNum_StartEdit(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdShoyoNum.StartEdit

        Try

            Dim objFlexGrid As C1.Win.C1FlexGrid.C1FlexGrid

            objFlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            If (Not Me.GetGridValStr(objFlexGrid, e.Row, e.Col).Equals(String.Empty)) Then
                Me.numShoyo.Value = CDec(objFlexGrid(e.Row, e.Col))

            End If


        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Marks the edited cell with the edited style; the premium recalculation for the same edit
    ''' happens in grdShoyoNum_CellChanged.
    ''' </summary>
    Private Sub grdShoyoNum_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdShoyoNum.AfterEdit
        Dim objFlexGrid As C1.Win.C1FlexGrid.C1FlexGrid
        Try
            objFlexGrid = DirectCast(sender, C1.Win.C1FlexGrid.C1FlexGrid)

            If bolValueChanged = False Or Me.mblnFormClose = True Then Exit Sub
            Call Common.SetGridColorStyle(grdShoyoNum, e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)

            fpParams.blnChangedValue = True
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try

    End Sub


    ''' <summary>グリッドセル値の文字列を取得</summary>
    ''' <param name="vctlGrid">対象のC1FlexGrid</param>
    ''' <param name="vintRow">取得するセルの行番号</param>
    ''' <param name="vintCol">取得するセルの列番号</param>
    Private Function GetGridValStr(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vintRow As Integer, ByVal vintCol As Integer) As String
        ' Nothing and DBNull both give an empty string, so callers test only for String.Empty.
        If vctlGrid(vintRow, vintCol) Is Nothing Then
            Return String.Empty
        End If

        If vctlGrid(vintRow, vintCol) Is DBNull.Value Then
            Return String.Empty
        End If

        Return vctlGrid(vintRow, vintCol).ToString
    End Function
#End Region


#Region "利益(年払保険料の目安)/所有株数の連携数値設定メソッド"


    ''' <summary>
    ''' Computes one column pair: profits for grdRieki and premiums for grdHokenryou, using the
    ''' ownership already in grdShoyoNum rows 1 to 5.
    ''' </summary>
    Private Sub SetRenkeiKingakuDataDetail(ByVal vstrSiyoti As String, ByVal vstrGrdRiekiCol As Integer, ByVal vstrGrdHokenryoCol As Integer)

        Dim dtCalcKmkKingaku As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
        Dim drCalcKmkKingaku16() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drCalcKmkKingaku17() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drCalcKmkKingaku19() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drCalcKmkKingaku30() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drCalcKmkKingaku21() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim dtBunsekiH As dstZaimuKyouka01.TDBUNSEKIHEDDataTable
        Dim deciSozeiTeki_GyCd As Integer
        Dim strSozeiTeki16 As String = String.Empty
        Dim strSozeiTeki17 As String = String.Empty
        Dim strSozeiTeki19 As String = String.Empty
        Dim strSozeiTeki30 As String = String.Empty
        Dim strSozeiTeki21 As String = String.Empty

        Try
            dtCalcKmkKingaku = New dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
            dtBunsekiH = New dstZaimuKyouka01.TDBUNSEKIHEDDataTable
            ' 損益計算書前回分計算結果を取得
            ' 値が取得できた場合、各項目に値をセットする
            If CalcKmkKingaku.CalcKmkKmk("2", cboNen.SelectedValue, vstrSiyoti, fpParams.strLicenseNo, _
                                       fpParams.decBunsekiRenban, fpParams.strKinGakuTaniCd, dtCalcKmkKingaku, False) = False Then
                ' If the calculation fails or yields nothing, the column keeps its previous
                ' contents and no error is raised.
                Exit Sub
            End If
            If dtCalcKmkKingaku Is Nothing Then
                Exit Sub
            End If

            dtBunsekiH = basZaimuKyouka01.Select_tdBunsekiH(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            If dtBunsekiH Is Nothing Then
                Exit Sub
            End If
            If dtBunsekiH.Rows.Count = 0 Then
                ' A missing header row is an error, while Nothing from the lookup just leaves the
                ' column unchanged.
                Throw New Exception("分析ヘッダーが存在しません。")
            Else
                ' The header's classification code chooses which item codes hold the five profit
                ' lines: codes 3, 4 and 5 share one layout, 6 has its own, and any other code uses
                ' the third.
                If dtBunsekiH(0).HoujinPlSelKbnCd.Equals("3") = True Or
                    dtBunsekiH(0).HoujinPlSelKbnCd.Equals("4") = True Or
                    dtBunsekiH(0).HoujinPlSelKbnCd.Equals("5") = True Then
                    deciSozeiTeki_GyCd = 1
                ElseIf dtBunsekiH(0).HoujinPlSelKbnCd.Equals("6") = True Then
                    deciSozeiTeki_GyCd = 2
                Else
                    deciSozeiTeki_GyCd = 3
                End If
            End If

            With dtCalcKmkKingaku
                Select Case deciSozeiTeki_GyCd
                    Case 1
                        strSozeiTeki16 = "KmkCd = " & DBConvert.SetSQLStr("15")
                        strSozeiTeki17 = "KmkCd = " & DBConvert.SetSQLStr("20")
                        strSozeiTeki19 = "KmkCd = " & DBConvert.SetSQLStr("23")
                        strSozeiTeki21 = "KmkCd = " & DBConvert.SetSQLStr("24")
                        strSozeiTeki30 = "KmkCd = " & DBConvert.SetSQLStr("25")
                    Case 2
                        strSozeiTeki16 = "KmkCd = " & DBConvert.SetSQLStr("14")
                        strSozeiTeki17 = "KmkCd = " & DBConvert.SetSQLStr("19")
                        strSozeiTeki19 = "KmkCd = " & DBConvert.SetSQLStr("22")
                        strSozeiTeki21 = "KmkCd = " & DBConvert.SetSQLStr("23")
                        strSozeiTeki30 = "KmkCd = " & DBConvert.SetSQLStr("24")
                    ' In this layout the net-profit row reads the same item as the pre-tax row,
                    ' and the tax filter stays empty.
                    Case 3
                        strSozeiTeki16 = "KmkCd = " & DBConvert.SetSQLStr("15")
                        strSozeiTeki17 = "KmkCd = " & DBConvert.SetSQLStr("20")
                        strSozeiTeki19 = "KmkCd = " & DBConvert.SetSQLStr("23")
                        strSozeiTeki30 = "KmkCd = " & DBConvert.SetSQLStr("23")
                End Select

                ' An empty filter string makes DataTable.Select return every row, so the Count <>
                ' 1 tests below write 0 for tax unless the table holds exactly one row.
                drCalcKmkKingaku16 = .Select(strSozeiTeki16)
                drCalcKmkKingaku17 = .Select(strSozeiTeki17)
                drCalcKmkKingaku19 = .Select(strSozeiTeki19)
                drCalcKmkKingaku21 = .Select(strSozeiTeki21)
                drCalcKmkKingaku30 = .Select(strSozeiTeki30)
            End With

            ' Each filter except the tax one must match at least one row; otherwise indexing (0)
            ' throws and the error reaches the caller.
            With grdRieki.Cols(vstrGrdRiekiCol)
                .Item(GridRow.EigyoRieki) = Common.ChgTaniKingaku(drCalcKmkKingaku16(0).Kingaku, fpParams.strKinGakuTaniCd)
                .Item(GridRow.KeijoRieki) = Common.ChgTaniKingaku(drCalcKmkKingaku17(0).Kingaku, fpParams.strKinGakuTaniCd)
                .Item(GridRow.ZeiMaeJunRieki) = Common.ChgTaniKingaku(drCalcKmkKingaku19(0).Kingaku, fpParams.strKinGakuTaniCd)
                If drCalcKmkKingaku21.Count() <> 1 Then
                    .Item(GridRow.HojinZeiTou) = 0
                Else
                    .Item(GridRow.HojinZeiTou) = Common.ChgTaniKingaku(drCalcKmkKingaku21(0).Kingaku, fpParams.strKinGakuTaniCd)
                End If
                .Item(GridRow.ToukiJunRieki) = Common.ChgTaniKingaku(drCalcKmkKingaku30(0).Kingaku, fpParams.strKinGakuTaniCd)

            End With


            '利益に対応する年払保険料の目安を表示
            With grdHokenryou.Cols(vstrGrdHokenryoCol)
                ' Premium is taken on the yen amount before unit conversion; for example
                ' 12,345,678 yen at 10 gives 1,234,567.8, floored to 1,234,567, then converted to
                ' the display unit and clamped.
                .Item(GridRow.EigyoRieki) = Common.AdjustToMaxMin(Common.ChgTaniKingaku(Common.MathFloor(( _
                                      drCalcKmkKingaku16(0).Kingaku * Me.grdShoyoNum.Cols(GridClmnShoyo.Suuti)(1)) / 100, 0), fpParams.strKinGakuTaniCd), mintKeta, 0)
                .Item(GridRow.KeijoRieki) = Common.AdjustToMaxMin(Common.ChgTaniKingaku(Common.MathFloor(( _
                                       drCalcKmkKingaku17(0).Kingaku * Me.grdShoyoNum.Cols(GridClmnShoyo.Suuti)(2)) / 100, 0), fpParams.strKinGakuTaniCd), mintKeta, 0)
                .Item(GridRow.ZeiMaeJunRieki) = Common.AdjustToMaxMin(Common.ChgTaniKingaku(Common.MathFloor(( _
                                       drCalcKmkKingaku19(0).Kingaku * Me.grdShoyoNum.Cols(GridClmnShoyo.Suuti)(3)) / 100, 0), fpParams.strKinGakuTaniCd), mintKeta, 0)
                If drCalcKmkKingaku21.Count() <> 1 Then
                    .Item(GridRow.HojinZeiTou) = 0
                Else
                    .Item(GridRow.HojinZeiTou) = Common.AdjustToMaxMin(Common.ChgTaniKingaku(Common.MathFloor(( _
                                      drCalcKmkKingaku21(0).Kingaku * Me.grdShoyoNum.Cols(GridClmnShoyo.Suuti)(4)) / 100, 0), fpParams.strKinGakuTaniCd), mintKeta, 0)
                End If
                .Item(GridRow.ToukiJunRieki) = Common.AdjustToMaxMin(Common.ChgTaniKingaku(Common.MathFloor(( _
                                       drCalcKmkKingaku30(0).Kingaku * Me.grdShoyoNum.Cols(GridClmnShoyo.Suuti)(5)) / 100, 0), fpParams.strKinGakuTaniCd), mintKeta, 0)

            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "画面データを戻り値のDataTableに設定する"
    ''' <summary>
    ''' Appends one row per data row of grdRieki to the given table, converting display-unit amounts
    ''' back to yen; the caller supplies an empty table, since existing rows are kept.
    ''' </summary>
    Private Sub SetZaiKyoukaKaniData(ByVal vstrRenkeiEditKbn As String, ByRef vdtZaiKyoukaKani As dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable)

        Dim drZAIKYOUKAKANI As dstZaimuKyouka01.TDZAIKYOUKAKANIRow
        Try
            With vdtZaiKyoukaKani
                ' Starts at row 1 to skip the header, and RowNo keeps the grid row number, the
                ' order Set_ChengedColor_Panel relies on.
                For intR As Integer = GridRow.EigyoRieki To grdRieki.Rows.Count - 1

                    drZAIKYOUKAKANI = .NewTDZAIKYOUKAKANIRow()

                    With drZAIKYOUKAKANI
                        .LicenseNo = fpParams.strLicenseNo
                        .BunsekiRenban = fpParams.decBunsekiRenban
                        .RenkeiEditKbnCd = vstrRenkeiEditKbn
                        ' The option code loaded with the data, not the current combo selection,
                        ' so changing the combo without redisplaying saves the old code.
                        .ShiyouNensuCd = mstrSaveSiyouNen
                        .RowNo = intR
                        .MaxRieki = Common.ChgYenTaniKingaku(grdRieki.Cols(GridClmnRieki.Max)(intR), fpParams.strKinGakuTaniCd)
                        .AveRieki = Common.ChgYenTaniKingaku(grdRieki.Cols(GridClmnRieki.Average)(intR), fpParams.strKinGakuTaniCd)
                        .MinRieki = Common.ChgYenTaniKingaku(grdRieki.Cols(GridClmnRieki.Min)(intR), fpParams.strKinGakuTaniCd)
                        .Shoyo = grdShoyoNum.Cols(GridClmnShoyo.Suuti)(intR)
                        .MaxHokenryo = Common.ChgYenTaniKingaku(grdHokenryou.Cols(GridClmnHokenryo.Max)(intR), fpParams.strKinGakuTaniCd)
                        .AveHokenryo = Common.ChgYenTaniKingaku(grdHokenryou.Cols(GridClmnHokenryo.Average)(intR), fpParams.strKinGakuTaniCd)
                        .MinHokenryo = Common.ChgYenTaniKingaku(grdHokenryou.Cols(GridClmnHokenryo.Min)(intR), fpParams.strKinGakuTaniCd)
                    End With

                    .Rows.Add(drZAIKYOUKAKANI)
                Next 'GridRow.EigyoRieki

            End With

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "FormClosing"
    Private Sub frmZaiKyouka01_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' After a failed load there is nothing to save, so the form closes without a prompt.
            If mblnIsLoadError = True Then Exit Sub

            If fpParams.blnChangedValue = True Then
                If MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' A failed save cancels the close, so the edits are kept.
                    If SaveData() = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Else
                    'Ｎｏを選択時、後続処理を行う(FormClosing処理)
                End If
            End If

            ' Reached after a successful save or a No answer; the flags stop the prompt and the
            ' cell handlers from firing again during teardown.
            fpParams.blnChangedValue = False
            mblnFormClose = True
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
            ' Any error while saving keeps the form open so the edits are not lost.
            e.Cancel = True
        End Try
    End Sub
#End Region

#Region "ChangedValue(色付け)"
    ''' <summary>
    ''' Colours each ownership cell whose floored value differs from the snapshot row with the same
    ''' position, grid row intR against snapshot row intR - 1.
    ''' </summary>
    Private Sub Set_ChengedColor_Panel()

        Try
            With grdShoyoNum
                For intR As Integer = GridRow.EigyoRieki To .Rows.Count - 1

                    If (CompareGridValue(Common.MathFloor(.Cols(GridClmnShoyo.Suuti)(intR), 0), _
                                               Common.MathFloor(Me.mdtZaiKyoukaKaniOrg(intR - 1).Shoyo, 0))) Then
                        Common.SetGridColorStyle(grdShoyoNum, intR, GridClmnShoyo.Suuti, Common.penmSetGridStyle.Change)
                    End If
                Next
            End With

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the two values differ as text; Nothing and DBNull both count as an empty
    ''' string, so two missing values match but a missing value differs from 0.
    ''' </summary>
    Private Function CompareGridValue(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object) As Boolean

        Const TRUE_IS_CHANGED As Boolean = True
        Const FALSE_IS_NOTCHANGED As Boolean = False

        Dim strValue1 As String = String.Empty
        Dim strValue2 As String = String.Empty

        If (Not vobjValue1 Is Nothing) And (vobjValue1 IsNot DBNull.Value) Then
            strValue1 = vobjValue1.ToString
        End If
        If (Not vobjValue2 Is Nothing) And (vobjValue2 IsNot DBNull.Value) Then
            strValue2 = vobjValue2.ToString
        End If

        If (Not strValue1.Equals(strValue2)) Then
            Return TRUE_IS_CHANGED
        End If

        Return FALSE_IS_NOTCHANGED

    End Function

#End Region

#Region "保存"
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click, mnuSave.Click

        Try

            ' A False result ends the handler without the confirmation message or clearing the
            ' dirty flag.
            If SaveData() = False Then
                Exit Sub
            End If

            MessageBox.Show("保存しました。" & Microsoft.VisualBasic.vbNewLine & "右上のシミュレーションTopより戻って下さい。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

            fpParams.blnChangedValue = False
            grdShoyoNum.Select(1, 0)
            grdShoyoNum.Focus()

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Function SaveData() As Boolean

        Dim dtZAIKYOUKAKANI As New dstZaimuKyouka01.TDZAIKYOUKAKANIDataTable

        ' Edited rows carry code "2", so the save call receives the code "1" snapshot and the
        ' user's version side by side.
        SetZaiKyoukaKaniData("2", dtZAIKYOUKAKANI)


        ' Exceptions while building the table are not caught here; both callers catch them and
        ' show the message.
        If basZaimuKyouka01.funcSaveZaiKyoukaKani(mdtZaiKyoukaKaniOrg, dtZAIKYOUKAKANI, mcstrFunctionID) = False Then
            Return False
        End If

        Return True
    End Function

#End Region

#Region "連携データの表示"
    ''' <summary>
    ''' Recomputes linked figures for the current combo selection and replaces the snapshot; failure
    ''' closes the form with no save prompt.
    ''' </summary>
    Private Sub cmdDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisp.Click
        Try
            '連携データ表示
            If SetRenkeiKingakuData() = False Then
                ' Setting the error flag makes FormClosing skip the save prompt during this Close.
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If

            grdShoyoNum.Select(1, 0)
            grdShoyoNum.Focus()

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region "ツールチップテキスト設定"

    ''' <summary>
    ''' The text for grdShoyoNum is kept in column 0's UserData and applied per cell on mouse entry
    ''' rather than set on the grid once.
    ''' </summary>
    Private Sub setToolTip()
        Try
            '表示年度
            ToolTip1.SetToolTip(cboNen, Common.GetToolTipText(mcstrFunctionID & ".Txt01", "1").Trim)
            '所有社数/所有グループ数
            grdShoyoNum.Cols(0).UserData = Common.GetToolTipText(mcstrFunctionID & ".Txt02", "1").Trim

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cboNen_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNen.MouseEnter
        Try
            ' The delay setting is read as text and converted to a number; a non-numeric value
            ' throws and is shown as an error.
            ToolTip1.AutoPopDelay = CType(Common.GetToolTipText(mcstrFunctionID & ".Sec01", "1"), Decimal)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try

    End Sub

    Private Sub control_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNen.MouseLeave
        Try
            ' Restores the default delay; toggling Active hides any tooltip still showing.
            ToolTip1.AutoPopDelay = CType(Common.GetToolTipText(mcstrDefaultValue, "1"), Decimal)

            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub


    ''' <summary>所有株数/所有社数//所有グループ数のツールチップ表示</summary>
    Private Sub grdShoyoNum_MouseEnterCell(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdShoyoNum.MouseEnterCell
        Try

            ' Uses a separate delay key from the combo's, then takes the text stored in the
            ' hovered column's UserData.
            ToolTip1.AutoPopDelay = CType(Common.GetToolTipText(mcstrFunctionID & ".Sec02", "1"), Decimal)

            Dim strToolTip As String

            strToolTip = CStr(grdShoyoNum.Cols(e.Col).UserData)
            ToolTip1.SetToolTip(grdShoyoNum, strToolTip)
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the text and toggling Active removes the grid tooltip as soon as the pointer leaves
    ''' a cell.
    ''' </summary>
    Private Sub grdShoyoNum_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdShoyoNum.MouseLeaveCell
        Try
            ToolTip1.AutoPopDelay = CType(Common.GetToolTipText(mcstrDefaultValue, "1"), Decimal)
            ToolTip1.SetToolTip(grdShoyoNum, "")

            ToolTip1.Active = False
            ToolTip1.Active = True
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

#End Region


End Class
