' Sets up and fills twelve C1FlexGrid grids that each show one indicator from a TDZAIMUSHIHYOMEI
' data table. SetGridStyle colours the header cells and styles every data row: column 0 gets the
' local Kisu style, the last column gets the GyoushubetsuHyoujunchi style, and the columns between
' are locked or enabled. SetGridData writes a row's calculated values into the middle columns, and
' SetGridHyoujunchiAll passes data-table rows 0 to 11 to SetGridHyoujunchi, which writes the
' industry standard values into the last column. Each layout type (1, 2 or 3) chooses the same
' last column that SetGridStyle styled for that grid, so the two must be changed together.
Option Explicit On
Partial Public Class frmZaiBunseki
    Inherits RiskAnalysis.frmBaseForm

    Private Sub SetGridStyle()
        ' Each grid's fixed cells get the shared label colours from Common. The two values are
        ' fetched again for each grid, so all twelve headers match the form's other labels.
        grdDt11.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt11.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt21.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt21.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt22.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt22.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt23.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt23.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt24.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt24.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt31.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt31.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt32.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt32.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt33.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt33.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt34.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt34.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt41.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt41.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt42.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt42.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        grdDt43.Styles.Fixed.BackColor = Common.SetLabelBackColor()
        grdDt43.Styles.Fixed.ForeColor = Common.SetLabelForeColor()

        ' The loop starts at 1, so row 0 is not styled here; the fill methods write the Nml fields
        ' into that row. The upper bound comes from grdDt11 alone and is used for all twelve
        ' grids, so each grid must have at least as many rows as grdDt11.
        For intRow As Integer = 1 To grdDt11.Rows.Count - 1
            ' grdDt11 is the narrow layout (type 1): only column 1 holds a value and is locked,
            ' and the standard value sits in column 2.
            Common.SetGridColorStyle(grdDt11, intRow, 1, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt11, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt11, intRow, 2, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            ' grdDt21 follows the five-column layout (type 2) that most grids share: columns 1 to
            ' 3 hold values and the standard value is in column 4.
            Common.SetGridColorStyle(grdDt21, intRow, 1, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt21, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt21, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt21, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt21, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            ' Unlike its neighbours, grdDt22 uses the Enabled style for column 1 rather than Lock;
            ' columns 2 and 3 stay locked.
            Common.SetGridColorStyle(grdDt22, intRow, 1, Common.penmSetGridStyle.Enabled)
            Common.SetGridColorStyle(grdDt22, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt22, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt22, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt22, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            Common.SetGridColorStyle(grdDt23, intRow, 1, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt23, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt23, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt23, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt23, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            Common.SetGridColorStyle(grdDt24, intRow, 1, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt24, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt24, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt24, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt24, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            Common.SetGridColorStyle(grdDt31, intRow, 1, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt31, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt31, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt31, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt31, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            Common.SetGridColorStyle(grdDt32, intRow, 1, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt32, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt32, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt32, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt32, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            Common.SetGridColorStyle(grdDt33, intRow, 1, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt33, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt33, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt33, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt33, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            Common.SetGridColorStyle(grdDt34, intRow, 1, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt34, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt34, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt34, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt34, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            ' grdDt41 is a six-column layout (type 3) with the standard value in column 5. Columns
            ' 1 and 2 use the Enabled style, and columns 3 and 4 are locked.
            Common.SetGridColorStyle(grdDt41, intRow, 1, Common.penmSetGridStyle.Enabled)
            Common.SetGridColorStyle(grdDt41, intRow, 2, Common.penmSetGridStyle.Enabled)
            Common.SetGridColorStyle(grdDt41, intRow, 3, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt41, intRow, 4, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt41, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt41, intRow, 5, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            Common.SetGridColorStyle(grdDt42, intRow, 1, Common.penmSetGridStyle.Lock)
            ' In grdDt42 only column 2 uses the Enabled style; columns 1 and 3 are locked, and the
            ' standard value is in column 4.
            Common.SetGridColorStyle(grdDt42, intRow, 2, Common.penmSetGridStyle.Enabled)
            Common.SetGridColorStyle(grdDt42, intRow, 3, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt42, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt42, intRow, 4, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
            ' grdDt43 shares grdDt41's six-column layout but locks all four middle columns.
            Common.SetGridColorStyle(grdDt43, intRow, 1, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt43, intRow, 2, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt43, intRow, 3, Common.penmSetGridStyle.Lock)
            Common.SetGridColorStyle(grdDt43, intRow, 4, Common.penmSetGridStyle.Lock)
            SetGridColorStyle_Local(grdDt43, intRow, 0, enmSetGridStyle_Local.Kisu)
            SetGridColorStyle_Local(grdDt43, intRow, 5, enmSetGridStyle_Local.GyoushubetsuHyoujunchi)
        Next
    End Sub

    ''' <summary>
    ''' Writes one data row's values into the middle columns of rgrdTarget, using the layout named
    ''' by vintType. Row 0 gets an Nml field, and rows 1 to 5 get the _5 to _1 suffixes in reverse
    ''' order, so row 1 holds _5 and row 5 holds _1. If vintType is not 1, 2 or 3, nothing is
    ''' written.
    ''' </summary>
    Private Sub SetGridData(ByRef rgrdTarget As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vdtZaiBunsekiRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow, ByVal vintType As Integer)
        With vdtZaiBunsekiRow
            Dim intCol As Integer

            Select Case vintType
                ' Type 1 fills only column 1. Row 0 takes Keisanchi1Nml, while rows 1 to 5 take
                ' the Sanshutsuchi values.
                Case 1
                    intCol = 1
                    rgrdTarget.SetData(0, intCol, .Keisanchi1Nml)
                    rgrdTarget.SetData(1, intCol, .Sanshutsuchi_5)
                    rgrdTarget.SetData(2, intCol, .Sanshutsuchi_4)
                    rgrdTarget.SetData(3, intCol, .Sanshutsuchi_3)
                    rgrdTarget.SetData(4, intCol, .Sanshutsuchi_2)
                    rgrdTarget.SetData(5, intCol, .Sanshutsuchi_1)
                ' Type 2 puts the raw Keisanchi1 and Keisanchi2 values in columns 1 and 2. Column
                ' 3 is filled by FmtRitu, which receives both of them plus Sanshutsuchi for the
                ' same suffix.
                Case 2
                    intCol = 1
                    rgrdTarget.SetData(0, intCol, .Keisanchi1Nml)
                    rgrdTarget.SetData(1, intCol, .Keisanchi1_5)
                    rgrdTarget.SetData(2, intCol, .Keisanchi1_4)
                    rgrdTarget.SetData(3, intCol, .Keisanchi1_3)
                    rgrdTarget.SetData(4, intCol, .Keisanchi1_2)
                    rgrdTarget.SetData(5, intCol, .Keisanchi1_1)
                    intCol = 2
                    rgrdTarget.SetData(0, intCol, .Keisanchi2Nml)
                    rgrdTarget.SetData(1, intCol, .Keisanchi2_5)
                    rgrdTarget.SetData(2, intCol, .Keisanchi2_4)
                    rgrdTarget.SetData(3, intCol, .Keisanchi2_3)
                    rgrdTarget.SetData(4, intCol, .Keisanchi2_2)
                    rgrdTarget.SetData(5, intCol, .Keisanchi2_1)
                    intCol = 3
                    rgrdTarget.SetData(0, intCol, .SanshutsuchiNml)
                    ' For example, row 3 of column 3 receives FmtRitu(Keisanchi1_3, Keisanchi2_3,
                    ' Sanshutsuchi_3). The suffix always matches across the three arguments and
                    ' follows the same reversed row order.
                    rgrdTarget.SetData(1, intCol, FmtRitu(.Keisanchi1_5, .Keisanchi2_5, .Sanshutsuchi_5))
                    rgrdTarget.SetData(2, intCol, FmtRitu(.Keisanchi1_4, .Keisanchi2_4, .Sanshutsuchi_4))
                    rgrdTarget.SetData(3, intCol, FmtRitu(.Keisanchi1_3, .Keisanchi2_3, .Sanshutsuchi_3))
                    rgrdTarget.SetData(4, intCol, FmtRitu(.Keisanchi1_2, .Keisanchi2_2, .Sanshutsuchi_2))
                    rgrdTarget.SetData(5, intCol, FmtRitu(.Keisanchi1_1, .Keisanchi2_1, .Sanshutsuchi_1))
                ' Type 3 writes the three Keisanchi series unchanged into columns 1 to 3, and the
                ' Sanshutsuchi values unchanged into column 4. This leaves column 5 for the
                ' standard value that SetGridHyoujunchi writes.
                Case 3
                    intCol = 1
                    rgrdTarget.SetData(0, intCol, .Keisanchi1Nml)
                    rgrdTarget.SetData(1, intCol, .Keisanchi1_5)
                    rgrdTarget.SetData(2, intCol, .Keisanchi1_4)
                    rgrdTarget.SetData(3, intCol, .Keisanchi1_3)
                    rgrdTarget.SetData(4, intCol, .Keisanchi1_2)
                    rgrdTarget.SetData(5, intCol, .Keisanchi1_1)
                    intCol = 2
                    rgrdTarget.SetData(0, intCol, .Keisanchi2Nml)
                    rgrdTarget.SetData(1, intCol, .Keisanchi2_5)
                    rgrdTarget.SetData(2, intCol, .Keisanchi2_4)
                    rgrdTarget.SetData(3, intCol, .Keisanchi2_3)
                    rgrdTarget.SetData(4, intCol, .Keisanchi2_2)
                    rgrdTarget.SetData(5, intCol, .Keisanchi2_1)
                    intCol = 3
                    rgrdTarget.SetData(0, intCol, .Keisanchi3Nml)
                    rgrdTarget.SetData(1, intCol, .Keisanchi3_5)
                    rgrdTarget.SetData(2, intCol, .Keisanchi3_4)
                    rgrdTarget.SetData(3, intCol, .Keisanchi3_3)
                    rgrdTarget.SetData(4, intCol, .Keisanchi3_2)
                    rgrdTarget.SetData(5, intCol, .Keisanchi3_1)
                    intCol = 4
                    rgrdTarget.SetData(0, intCol, .SanshutsuchiNml)
                    rgrdTarget.SetData(1, intCol, .Sanshutsuchi_5)
                    rgrdTarget.SetData(2, intCol, .Sanshutsuchi_4)
                    rgrdTarget.SetData(3, intCol, .Sanshutsuchi_3)
                    rgrdTarget.SetData(4, intCol, .Sanshutsuchi_2)
                    rgrdTarget.SetData(5, intCol, .Sanshutsuchi_1)
            End Select
        End With
    End Sub
    ''' <summary>
    ''' The mapping from data-table rows to grids is fixed by position: row 0 goes to grdDt11, rows
    ''' 1 to 8 to grdDt21 through grdDt34, and rows 9 to 11 to grdDt41, grdDt42 and grdDt43. The
    ''' table must therefore hold at least twelve rows in this order, or the Item lookup fails. Each
    ''' type argument matches the layout that SetGridStyle gave the same grid.
    ''' </summary>
    Private Sub SetGridHyoujunchiAll(ByVal vdtZaiBunseki As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable)
        SetGridHyoujunchi(grdDt11, vdtZaiBunseki.Item(0), 1)
        SetGridHyoujunchi(grdDt21, vdtZaiBunseki.Item(1), 2)
        SetGridHyoujunchi(grdDt22, vdtZaiBunseki.Item(2), 2)
        SetGridHyoujunchi(grdDt23, vdtZaiBunseki.Item(3), 2)
        SetGridHyoujunchi(grdDt24, vdtZaiBunseki.Item(4), 2)
        SetGridHyoujunchi(grdDt31, vdtZaiBunseki.Item(5), 2)
        SetGridHyoujunchi(grdDt32, vdtZaiBunseki.Item(6), 2)
        SetGridHyoujunchi(grdDt33, vdtZaiBunseki.Item(7), 2)
        SetGridHyoujunchi(grdDt34, vdtZaiBunseki.Item(8), 2)
        ' grdDt41 and grdDt43 use type 3 because their standard column is column 5. grdDt42 in
        ' between uses type 2, because its standard column is column 4.
        SetGridHyoujunchi(grdDt41, vdtZaiBunseki.Item(9), 3)
        SetGridHyoujunchi(grdDt42, vdtZaiBunseki.Item(10), 2)
        SetGridHyoujunchi(grdDt43, vdtZaiBunseki.Item(11), 3)
    End Sub
    ''' <summary>
    ''' Writes the industry standard values into the last column of rgrdTarget. The column depends
    ''' on vintType: type 1 uses column 2, type 2 uses column 4 and type 3 uses column 5. Rows
    ''' follow the same scheme as SetGridData, with the Nml field in row 0 and _5 down to _1 in rows
    ''' 1 to 5. If vintType is not 1, 2 or 3, the grid is left untouched.
    ''' </summary>
    Private Sub SetGridHyoujunchi(ByRef rgrdTarget As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vdtZaiBunsekiRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow, ByVal vintType As Integer)
        With vdtZaiBunsekiRow
            Dim intCol As Integer

            Select Case vintType
                Case 1
                    intCol = 2
                    ' The column's content is cleared first so that no values from an earlier fill
                    ' remain. Row 0 is cleared as well, and is written again just below.
                    rgrdTarget.Cols(intCol).Clear(C1.Win.C1FlexGrid.ClearFlags.Content)

                    rgrdTarget.SetData(0, intCol, .GyoushubetsuHyoujunchiNml)
                    ' Only type 1 looks at ZaimuShihyoKbn. When it is 1, the standard values go
                    ' into the grid as stored; any other value sends them through FmtHyoujunchi
                    ' first.
                    If vdtZaiBunsekiRow.ZaimuShihyoKbn = 1 Then
                        rgrdTarget.SetData(1, intCol, .GyoushubetsuHyoujunchi_5)
                        rgrdTarget.SetData(2, intCol, .GyoushubetsuHyoujunchi_4)
                        rgrdTarget.SetData(3, intCol, .GyoushubetsuHyoujunchi_3)
                        rgrdTarget.SetData(4, intCol, .GyoushubetsuHyoujunchi_2)
                        rgrdTarget.SetData(5, intCol, .GyoushubetsuHyoujunchi_1)
                    Else
                        rgrdTarget.SetData(1, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_5))
                        rgrdTarget.SetData(2, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_4))
                        rgrdTarget.SetData(3, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_3))
                        rgrdTarget.SetData(4, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_2))
                        rgrdTarget.SetData(5, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_1))
                    End If
                ' Types 2 and 3 always pass the standard values through FmtHyoujunchi, whatever
                ' ZaimuShihyoKbn holds. They differ only in the target column.
                Case 2
                    intCol = 4
                    rgrdTarget.Cols(intCol).Clear(C1.Win.C1FlexGrid.ClearFlags.Content)
                    rgrdTarget.SetData(0, intCol, .GyoushubetsuHyoujunchiNml)
                    rgrdTarget.SetData(1, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_5))
                    rgrdTarget.SetData(2, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_4))
                    rgrdTarget.SetData(3, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_3))
                    rgrdTarget.SetData(4, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_2))
                    rgrdTarget.SetData(5, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_1))
                ' Column 5 exists only in the six-column grids, so type 3 must only be used with
                ' grdDt41 and grdDt43.
                Case 3
                    intCol = 5
                    rgrdTarget.Cols(intCol).Clear(C1.Win.C1FlexGrid.ClearFlags.Content)
                    rgrdTarget.SetData(0, intCol, .GyoushubetsuHyoujunchiNml)
                    rgrdTarget.SetData(1, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_5))
                    rgrdTarget.SetData(2, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_4))
                    rgrdTarget.SetData(3, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_3))
                    rgrdTarget.SetData(4, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_2))
                    rgrdTarget.SetData(5, intCol, FmtHyoujunchi(.GyoushubetsuHyoujunchi_1))
            End Select
        End With
    End Sub

End Class
