' Implements the after-edit and hover behaviour of the financial analysis form: tooltip timing on
' the master-selection controls, refilling the ChuBunrui dropdown when the industry changes,
' filling industry standard values into indicator rows, formatting period labels, and keeping
' three calculation grids consistent. A user edit in grdDt22, grdDt41 or grdDt42 sets
' fpParams.blnChangedValue, restyles the edited cell and copies the matching column into the
' linked grid. It then runs ProcGeraring, ProcSyokanNensu and/or ProcCashFlow. Each of these
' copies mdtZaiBunseki, loads one row with the grid's current inputs, recalculates it and writes
' the result back to the grid. All edit handlers do nothing while mblnIsLoading is True, so grid
' filling during load is not treated as a change.
Option Explicit On

Imports RiskAnalysis.Common
Imports RiskAnalysis.Settings
Imports RiskAnalysis.Spread
Imports System.Math

Partial Public Class frmZaiBunseki
    Inherits RiskAnalysis.frmBaseForm

#Region " Fields "

#End Region

    ''' <summary>
    ''' Lengthens how long tooltips stay up while the pointer is over this radio button, using the
    ''' numeric text stored under key "ZaiBunseki.Sec04"; control_MouseLeave puts the default back.
    ''' Text that cannot be converted to a number throws and is reported through ShowExErrorMsg
    ''' instead of changing the delay.
    ''' </summary>
    Private Sub rdoKibo_MouseEnter(sender As Object, e As EventArgs) Handles rdoKibo.MouseEnter
        Try
            '基本マスタ選択プルダウンの自動消去時間を変更する
            Me.ToolTip1.AutoPopDelay = CType(GetToolTipText("ZaiBunseki.Sec04", "1"), Decimal)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same delay change as rdoKibo_MouseEnter, for the ChuBunrui radio button.
    ''' </summary>
    Private Sub rdoChuBunrui_MouseEnter(sender As Object, e As EventArgs) Handles rdoChuBunrui.MouseEnter
        Try
            '基本マスタ選択プルダウンの自動消去時間を変更する
            Me.ToolTip1.AutoPopDelay = CType(GetToolTipText("ZaiBunseki.Sec04", "1"), Decimal)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared leave handler for the three dropdowns and two radio buttons; it resets the delay
    ''' raised by the MouseEnter handlers.
    ''' </summary>
    Private Sub control_MouseLeave(sender As Object, e As EventArgs) Handles cboKibo.MouseLeave, cboGyoushu.MouseLeave, _
    cboChuBunrui.MouseLeave, rdoKibo.MouseLeave, rdoChuBunrui.MouseLeave
        Try
            '基本マスタ選択プルダウンの自動消去時間をデフォルト値に変更する
            Me.ToolTip1.AutoPopDelay = CType(GetToolTipText(mcstrDefaultValue, "1"), Decimal)

            ' Turning the tooltip off and on again dismisses any tip still showing with the longer
            ' delay, so the default delay applies from the next hover.
            Me.ToolTip1.Active = False
            Me.ToolTip1.Active = True

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the ChuBunrui dropdown from the sub-categories of the selected industry. If the
    ''' lookup returns Nothing, the handler exits and the previous list stays in place.
    ''' </summary>
    Private Sub cboGyoushu_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cboGyoushu.SelectedValueChanged

        Dim dtChuBunrui As dstZaiBunseki.TMCHUBUNRUIDataTable

        Try
            dtChuBunrui = basZaiBunseki.Select_tmChuBunrui(cboGyoushu.SelectedValue)
            If dtChuBunrui Is Nothing Then Exit Sub

            If dtChuBunrui.Rows.Count > 0 Then
                cboChuBunrui.DataSource = dtChuBunrui

                ' Column 0 holds the code, which is kept hidden and used as the value; column 1 is
                ' shown across the full dropdown width as the text.
                cboChuBunrui.ListColumns(0).Visible = False
                cboChuBunrui.ListColumns(1).Width = cboChuBunrui.Width

                cboChuBunrui.TextSubItemIndex = 1
                cboChuBunrui.ValueSubItemIndex = 0
            Else
                ' With no matching rows, both the binding and the items are cleared so no
                ' sub-category from the previous industry can still be chosen.
                cboChuBunrui.DataSource = Nothing
                cboChuBunrui.Items.Clear()
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' For each indicator row in rdtZaiBunseki, fills GyoushubetsuHyoujunchi_1 to _5 with the
    ''' standard value found in vdtZaiShoChu for the given industry, sub-category and five
    ''' consecutive years. Rows are updated in place, and a slot with no matching master row stays
    ''' empty.
    ''' </summary>
    Private Sub SetGyoushubetsuHyoujunchiChuBunrui( _
    ByVal vstrGyoushuCd As String, ByVal vstrChuBunruiCd As String, ByVal vintStartNen As Integer, _
    ByVal vdtZaiShoChu As dstZaiBunseki.TMZAIMUSHIHYOCHUBUNRUIDataTable, _
    ByRef rdtZaiBunseki As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable)

        Dim drFinds() As dstZaiBunseki.TMZAIMUSHIHYOCHUBUNRUIRow
        Dim intRowIndex As Integer
        Dim intYearIndex As Integer
        Dim strFilter As String
        Dim strResultData As String
        Dim blnFind As Boolean
        Dim decGyoushuValue1 As Decimal = 0
        Dim decGyoushuValue2 As Decimal = 0
        Const clngLoopCount As Integer = 5

        ' Every slot is blanked first, so values from an earlier industry or sub-category never
        ' survive where the new one has no data.
        For intRowIndex = 0 To rdtZaiBunseki.Rows.Count - 1
            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_1 = String.Empty
            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_2 = String.Empty
            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_3 = String.Empty
            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_4 = String.Empty
            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_5 = String.Empty
            For intYearIndex = 0 To clngLoopCount - 1
                strResultData = String.Empty
                blnFind = False

                strFilter = " ZaimuShihyoKbn = '" & ChgZaimuShihyoKbn(rdtZaiBunseki(intRowIndex).ZaimuShihyoKbn) & "' "
                ' Year offset counts backwards from vintStartNen + 1. For example, with
                ' vintStartNen = 2020, intYearIndex 0 searches Nendo '2021' and intYearIndex 4
                ' searches '2017'. Nendo is compared as text.
                strFilter = strFilter & " and Nendo = '" & (vintStartNen - intYearIndex + 1).ToString & "' "
                strFilter = strFilter & " and GyoushuCd = '" & vstrGyoushuCd & "' "
                strFilter = strFilter & " and ChuBunruiCd = '" & vstrChuBunruiCd & "' "

                drFinds = CType(vdtZaiShoChu.Select(strFilter), dstZaiBunseki.TMZAIMUSHIHYOCHUBUNRUIRow())

                ' Only the first matching master row is used if several match.
                If drFinds.Length > 0 Then
                    strResultData = drFinds(0).GyoushubetsuHyoujunchi

                    Select Case intYearIndex
                        Case 0
                            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_1 = strResultData
                        Case 1
                            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_2 = strResultData
                        Case 2
                            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_3 = strResultData
                        Case 3
                            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_4 = strResultData
                        Case 4
                            rdtZaiBunseki(intRowIndex).GyoushubetsuHyoujunchi_5 = strResultData
                    End Select

                End If
            Next intYearIndex
        Next intRowIndex

    End Sub

    ''' <summary>
    ''' Builds the display label for period vdecKiNo, using the month found in the first row of
    ''' vdtKiMonth, or month 12 when there is no row or no match.
    ''' </summary>
    Private Function GetDspKiString(ByVal vdtKiMonth As dstZaiBunseki.TDRENKEIKIMONTHDataTable, ByVal vdecKiNo As Decimal) As String

        Dim decKiNo As Integer
        Dim strRet As String = ""

        decKiNo = Integer.Parse(vdecKiNo)
        strRet = FormatDispKi(decKiNo, 12)
        ' The cases are checked in order from the current period back to five periods earlier, and
        ' the first equal period number decides the month. For example, with RenKeiKiNoBf1 = 41
        ' and RenKeiMonthBf1 = 9, period 41 is formatted as FormatDispKi(41, 9).
        If vdtKiMonth.Rows.Count > 0 Then
            Select Case vdecKiNo
                Case vdtKiMonth(0).RenKeiKiNoTouKi
                    strRet = FormatDispKi(decKiNo, vdtKiMonth(0).RenKeiMonthTouKi)
                Case vdtKiMonth(0).RenKeiKiNoBf1
                    strRet = FormatDispKi(decKiNo, vdtKiMonth(0).RenKeiMonthBf1)
                Case vdtKiMonth(0).RenKeiKiNoBf2
                    strRet = FormatDispKi(decKiNo, vdtKiMonth(0).RenKeiMonthBf2)
                Case vdtKiMonth(0).RenKeiKiNoBf3
                    strRet = FormatDispKi(decKiNo, vdtKiMonth(0).RenKeiMonthBf3)
                Case vdtKiMonth(0).RenKeiKiNoBf4
                    strRet = FormatDispKi(decKiNo, vdtKiMonth(0).RenKeiMonthBf4)
                Case vdtKiMonth(0).RenKeiKiNoBf5
                    strRet = FormatDispKi(decKiNo, vdtKiMonth(0).RenKeiMonthBf5)
                Case Else
                    strRet = FormatDispKi(decKiNo, 12)
            End Select
        End If

        Return strRet
    End Function

#Region " Flex Event "
    ''' <summary>
    ''' Column 1 of grdDt22 and column 1 of grdDt41 hold the same five values. An edit here is
    ''' mirrored into grdDt41 before recalculating, because ProcSyokanNensu reads grdDt41. Cash flow
    ''' is not recalculated, since grdDt42 has no column taken from grdDt22.
    ''' </summary>
    Private Sub grdDt22_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdDt22.AfterEdit

        Dim oFlex As C1.Win.C1FlexGrid.C1FlexGrid

        Try
            If Not mblnIsLoading Then
                '変更フラグを立てる
                fpParams.blnChangedValue = True

                oFlex = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                ' Restyles the cell the user changed; the mirrored cells below get the same style.
                Common.SetGridColorStyle(oFlex, e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)

                ' These copies go through SetData rather than the cell editor, so they do not
                ' raise the AfterEdit handlers again.
                grdDt41.SetData(1, 1, grdDt22.GetData(1, 1))
                grdDt41.SetData(2, 1, grdDt22.GetData(2, 1))
                grdDt41.SetData(3, 1, grdDt22.GetData(3, 1))
                grdDt41.SetData(4, 1, grdDt22.GetData(4, 1))
                grdDt41.SetData(5, 1, grdDt22.GetData(5, 1))
                Common.SetGridColorStyle(grdDt41, 1, 1, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt41, 2, 1, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt41, 3, 1, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt41, 4, 1, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt41, 5, 1, Common.penmSetGridStyle.ConfigStyle)

                'ジェラルド式
                ProcGeraring()

                '償却年数
                ProcSyokanNensu()

            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' grdDt41 links to both other grids: column 1 goes to grdDt22 column 1 and column 2 goes to
    ''' grdDt42 column 2. All three recalculations then run, each reading the grid values already
    ''' mirrored.
    ''' </summary>
    Private Sub grdDt41_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdDt41.AfterEdit

        Dim oFlex As C1.Win.C1FlexGrid.C1FlexGrid

        Try
            If Not mblnIsLoading Then
                '変更フラグを立てる
                fpParams.blnChangedValue = True

                oFlex = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                Common.SetGridColorStyle(oFlex, e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)

                grdDt22.SetData(1, 1, grdDt41.GetData(1, 1))
                grdDt22.SetData(2, 1, grdDt41.GetData(2, 1))
                grdDt22.SetData(3, 1, grdDt41.GetData(3, 1))
                grdDt22.SetData(4, 1, grdDt41.GetData(4, 1))
                grdDt22.SetData(5, 1, grdDt41.GetData(5, 1))

                grdDt42.SetData(1, 2, grdDt41.GetData(1, 2))
                grdDt42.SetData(2, 2, grdDt41.GetData(2, 2))
                grdDt42.SetData(3, 2, grdDt41.GetData(3, 2))
                grdDt42.SetData(4, 2, grdDt41.GetData(4, 2))
                grdDt42.SetData(5, 2, grdDt41.GetData(5, 2))

                Common.SetGridColorStyle(grdDt22, 1, 1, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt22, 2, 1, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt22, 3, 1, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt22, 4, 1, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt22, 5, 1, Common.penmSetGridStyle.ConfigStyle)

                Common.SetGridColorStyle(grdDt42, 1, 2, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt42, 2, 2, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt42, 3, 2, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt42, 4, 2, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt42, 5, 2, Common.penmSetGridStyle.ConfigStyle)

                'ジェラルド式
                ProcGeraring()

                '償却年数
                ProcSyokanNensu()

                'キャッシュ・フロー
                ProcCashFlow()

            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Column 2 of grdDt42 is mirrored into grdDt41 column 2, which ProcSyokanNensu reads.
    ''' ProcGeraring is skipped because grdDt22 does not depend on column 2.
    ''' </summary>
    Private Sub grdDt42_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdDt42.AfterEdit

        Dim oFlex As C1.Win.C1FlexGrid.C1FlexGrid

        Try
            If Not mblnIsLoading Then
                '変更フラグを立てる
                fpParams.blnChangedValue = True

                oFlex = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
                Common.SetGridColorStyle(oFlex, e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)

                grdDt41.SetData(1, 2, grdDt42.GetData(1, 2))
                grdDt41.SetData(2, 2, grdDt42.GetData(2, 2))
                grdDt41.SetData(3, 2, grdDt42.GetData(3, 2))
                grdDt41.SetData(4, 2, grdDt42.GetData(4, 2))
                grdDt41.SetData(5, 2, grdDt42.GetData(5, 2))
                Common.SetGridColorStyle(grdDt41, 1, 2, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt41, 2, 2, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt41, 3, 2, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt41, 4, 2, Common.penmSetGridStyle.ConfigStyle)
                Common.SetGridColorStyle(grdDt41, 5, 2, Common.penmSetGridStyle.ConfigStyle)

                '償却年数
                ProcSyokanNensu()

                'キャッシュ・フロー
                ProcCashFlow()

            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
#End Region

#Region " Sub Func "

    ''' <summary>
    ''' Recalculates row 2 of the indicator table from grdDt22 column 1 and shows the result in
    ''' grdDt22. mdtZaiBunseki must have at least three rows; otherwise the index throws and the
    ''' calling edit handler reports it.
    ''' </summary>
    Private Sub ProcGeraring()
        Dim dtZaiBunseki As New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable

        ' Works on a copy, so the grid inputs and the recalculated values never change
        ' mdtZaiBunseki itself.
        dtZaiBunseki = mdtZaiBunseki.Copy
        ' Grid rows run in the opposite order to the field suffixes: grid row 1 fills Keisanchi1_5
        ' and grid row 5 fills Keisanchi1_1.
        dtZaiBunseki(2).Keisanchi1_5 = grdDt22.GetData(1, 1)    'ジェラルト式
        dtZaiBunseki(2).Keisanchi1_4 = grdDt22.GetData(2, 1)    'ジェラルト式
        dtZaiBunseki(2).Keisanchi1_3 = grdDt22.GetData(3, 1)    'ジェラルト式
        dtZaiBunseki(2).Keisanchi1_2 = grdDt22.GetData(4, 1)    'ジェラルト式
        dtZaiBunseki(2).Keisanchi1_1 = grdDt22.GetData(5, 1)    'ジェラルト式
        SetSanshutsuchi(dtZaiBunseki(2), False)
        SetGridData(grdDt22, dtZaiBunseki(2), 2)
    End Sub

    ''' <summary>
    ''' Recalculates row 9 from both columns of grdDt41, column 1 into Keisanchi1_* and column 2
    ''' into Keisanchi2_*, with the same reversed row order, then writes the result back to grdDt41.
    ''' </summary>
    Private Sub ProcSyokanNensu()
        Dim dtZaiBunseki As New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable

        dtZaiBunseki = mdtZaiBunseki.Copy
        dtZaiBunseki(9).Keisanchi1_5 = grdDt41.GetData(1, 1)    '将来CF(実質)
        dtZaiBunseki(9).Keisanchi1_4 = grdDt41.GetData(2, 1)    '将来CF(実質)
        dtZaiBunseki(9).Keisanchi1_3 = grdDt41.GetData(3, 1)    '将来CF(実質)
        dtZaiBunseki(9).Keisanchi1_2 = grdDt41.GetData(4, 1)    '将来CF(実質)
        dtZaiBunseki(9).Keisanchi1_1 = grdDt41.GetData(5, 1)    '将来CF(実質)
        dtZaiBunseki(9).Keisanchi2_5 = grdDt41.GetData(1, 2)    '将来CF(名目)
        dtZaiBunseki(9).Keisanchi2_4 = grdDt41.GetData(2, 2)    '将来CF(名目)
        dtZaiBunseki(9).Keisanchi2_3 = grdDt41.GetData(3, 2)    '将来CF(名目)
        dtZaiBunseki(9).Keisanchi2_2 = grdDt41.GetData(4, 2)    '将来CF(名目)
        dtZaiBunseki(9).Keisanchi2_1 = grdDt41.GetData(5, 2)    '将来CF(名目)
        SetSanshutsuchiForSyokanNensu(dtZaiBunseki(9), False)
        SetGridData(grdDt41, dtZaiBunseki(9), 3)
    End Sub

    ''' <summary>
    ''' Recalculates row 10 from grdDt42 column 2 only, into Keisanchi2_5 down to Keisanchi2_1, and
    ''' writes the result back to grdDt42. mdtZaiBunseki must have at least eleven rows.
    ''' </summary>
    Private Sub ProcCashFlow()
        Dim dtZaiBunseki As New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable

        dtZaiBunseki = mdtZaiBunseki.Copy
        dtZaiBunseki(10).Keisanchi2_5 = grdDt42.GetData(1, 2)   '将来CF(名目－初年度)
        dtZaiBunseki(10).Keisanchi2_4 = grdDt42.GetData(2, 2)   '将来CF(名目－初年度)
        dtZaiBunseki(10).Keisanchi2_3 = grdDt42.GetData(3, 2)   '将来CF(名目－初年度)
        dtZaiBunseki(10).Keisanchi2_2 = grdDt42.GetData(4, 2)   '将来CF(名目－初年度)
        dtZaiBunseki(10).Keisanchi2_1 = grdDt42.GetData(5, 2)   '将来CF(名目－初年度)
        SetSanshutsuchiForCashFlow(dtZaiBunseki(10), False)
        SetGridData(grdDt42, dtZaiBunseki(10), 2)
    End Sub

#End Region

End Class
