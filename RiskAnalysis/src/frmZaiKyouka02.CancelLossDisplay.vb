' Fills the cancellation-loss grid from a data table and recomputes the derived lines of the
' profit grid, year by year. Both grids keep each yearly amount twice: a unit-converted copy,
' locked against editing, in the visible year columns 1 to 10, and the raw amount twelve columns
' further right, so visible column 1 pairs with raw column 13. DspSetKaiyakuSonsitu only writes
' grdSonsitu. CalcRiekiSuii reads and writes only the raw cells of grdRieki, and each line it
' derives uses lines it has just written, so its steps must run in order. Both use
' mstrDefKinGakuTaniCd as the display unit.
Imports RiskAnalysis.Common
Imports C1.Win.C1FlexGrid

Partial Public Class frmZaiKyouka02
    Inherits RiskAnalysis.frmBaseForm

#Region "メンバ変数"

    '*---------------------*
    '  その他メンバ変数
    '*---------------------*

#End Region

#Region "サブルーチン宣言"
    '*----------------------------------------------------------------------*
    '*    解約損失
    '*----------------------------------------------------------------------*
    Private Sub DspSetKaiyakuSonsitu(ByVal vdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable, ByVal vstrHoujinPlSelKbnCd As String)
        ' Writes one grid row per data table row, in table order, starting below the fixed header
        ' rows. Columns 1 to 10 hold the ten yearly amounts. vstrHoujinPlSelKbnCd is only passed
        ' to the summary-subject name lookup.
        Dim dtdataRow As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKURow
        Dim declTmpKingaku As Decimal
        Dim intRow As Integer
        Dim strKmk As String

        '空行を挿入
        grdSonsitu.Rows.Count = grdSonsitu.Rows.Fixed + vdtDspData.Rows.Count

        ' The grid was first resized to exactly the fixed rows plus one row per data row, so rows
        ' left from an earlier, longer fill are dropped. With an empty table only the fixed rows
        ' remain and the loop body never runs.
        intRow = grdSonsitu.Rows.Fixed

        For intCnt As Integer = 0 To vdtDspData.Rows.Count - 1
            dtdataRow = vdtDspData(intCnt)

            ' Code "1" means the row refers to a summary subject, looked up by YouyakuKmkCd; any
            ' other value uses ZaiUniqueKmkCd. The same test later picks the code stored in column
            ' 11.
            If dtdataRow.KmkRefKbnCd.Equals("1") = True Then
                strKmk = SelYouyakuKmkNml(dtdataRow.YouyakuKmkCd, vstrHoujinPlSelKbnCd)
            Else
                strKmk = SelUniqueKmkNml(dtdataRow.ZaiUniqueKmkCd)
            End If

            '科目
            grdSonsitu.SetData(intRow, 0, strKmk)
            '１年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku1, mstrDefKinGakuTaniCd)
            ' Each visible year cell gets the amount converted to the default unit and is then
            ' locked, so users see only the converted figure.
            grdSonsitu.SetData(intRow, 1, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 1, penmSetGridStyle.Lock)
            '２年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku2, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 2, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 2, penmSetGridStyle.Lock)
            '３年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku3, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 3, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 3, penmSetGridStyle.Lock)
            '４年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku4, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 4, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 4, penmSetGridStyle.Lock)
            '５年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku5, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 5, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 5, penmSetGridStyle.Lock)
            '６年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku6, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 6, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 6, penmSetGridStyle.Lock)
            '７年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku7, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 7, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 7, penmSetGridStyle.Lock)
            '８年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku8, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 8, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 8, penmSetGridStyle.Lock)
            '９年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku9, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 9, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 9, penmSetGridStyle.Lock)
            '１０年目
            declTmpKingaku = ChgTaniKingaku(dtdataRow.KinGaku10, mstrDefKinGakuTaniCd)
            grdSonsitu.SetData(intRow, 10, declTmpKingaku)
            SetGridColorStyle(grdSonsitu, intRow, 10, penmSetGridStyle.Lock)

            '１年目
            declTmpKingaku = dtdataRow.KinGaku1
            ' Columns 13 to 22 keep the unconverted amounts for years 1 to 10, so later work can
            ' use exact values rather than the converted display figures.
            grdSonsitu.SetData(intRow, 13, declTmpKingaku)
            '２年目
            declTmpKingaku = dtdataRow.KinGaku2
            grdSonsitu.SetData(intRow, 14, declTmpKingaku)
            '３年目
            declTmpKingaku = dtdataRow.KinGaku3
            grdSonsitu.SetData(intRow, 15, declTmpKingaku)
            '４年目
            declTmpKingaku = dtdataRow.KinGaku4
            grdSonsitu.SetData(intRow, 16, declTmpKingaku)
            '５年目
            declTmpKingaku = dtdataRow.KinGaku5
            grdSonsitu.SetData(intRow, 17, declTmpKingaku)
            '６年目
            declTmpKingaku = dtdataRow.KinGaku6
            grdSonsitu.SetData(intRow, 18, declTmpKingaku)
            '７年目
            declTmpKingaku = dtdataRow.KinGaku7
            grdSonsitu.SetData(intRow, 19, declTmpKingaku)
            '８年目
            declTmpKingaku = dtdataRow.KinGaku8
            grdSonsitu.SetData(intRow, 20, declTmpKingaku)
            '９年目
            declTmpKingaku = dtdataRow.KinGaku9
            grdSonsitu.SetData(intRow, 21, declTmpKingaku)
            '１０年目
            declTmpKingaku = dtdataRow.KinGaku10
            grdSonsitu.SetData(intRow, 22, declTmpKingaku)

            '要約科目コード
            If dtdataRow.KmkRefKbnCd.Equals("1") = True Then
                ' Column 11 holds the subject code and column 12 its kind flag. Together they tell
                ' which lookup produced the row's name.
                grdSonsitu.SetData(intRow, 11, dtdataRow.YouyakuKmkCd)
            Else
                grdSonsitu.SetData(intRow, 11, dtdataRow.ZaiUniqueKmkCd)
            End If

            '科目指定区分コード
            grdSonsitu.SetData(intRow, 12, dtdataRow.KmkRefKbnCd)

            dtdataRow = Nothing
            intRow = intRow + 1
        Next intCnt
    End Sub
#End Region

#Region "ファンクション宣言"
    ''' <summary>
    ''' Recomputes rows 3, 5, 8, 11, 12 and 13 of grdRieki for each of the ten year columns, using
    ''' the raw values in columns 13 to 22. The loop variable named intRow is really the column
    ''' index. Every raw cell read must hold a number, because Decimal.Parse of an empty or
    ''' non-numeric cell throws and leaves the later columns uncomputed.
    ''' </summary>
    Private Sub CalcRiekiSuii(ByVal vdecJikkouZeiRitu As Decimal)
        ' The flag stays False for the whole loop and is set back to True only after all ten
        ' columns are written.
        bolValueChanged = False

        Dim declTmpKingaku As Decimal
        Dim decWariate2 As Decimal    '割当２
        Dim decWariate1 As Decimal    '割当１
        Dim decHaitou As Decimal      '配当
        Dim decKsonKbn As Decimal     '含損金不算入額
        Dim decSonkin As Decimal      '損金不算入額
        Dim decZeiKeisan As Decimal   '税引計算
        Dim decWariate4Moto As Decimal

        For intRow As Integer = 1 To 10    '1列目から10列目

            '含益金不算入額
            declTmpKingaku = Decimal.Parse(grdRieki.GetData(1, intRow + 12).ToString) - Decimal.Parse(grdRieki.GetData(2, intRow + 12).ToString)
            grdRieki.SetData(3, intRow, ChgTaniKingaku(declTmpKingaku, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdRieki, 3, intRow, penmSetGridStyle.Lock)
            grdRieki.SetData(3, intRow + 12, declTmpKingaku)

            '損金不算入額(不算入額)
            declTmpKingaku = Decimal.Parse(grdRieki.GetData(3, intRow + 12).ToString) - Decimal.Parse(grdRieki.GetData(4, intRow + 12).ToString)
            grdRieki.SetData(5, intRow, ChgTaniKingaku(declTmpKingaku, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdRieki, 5, intRow, penmSetGridStyle.Lock)
            grdRieki.SetData(5, intRow + 12, declTmpKingaku)

            '税引計算
            decWariate2 = Decimal.Parse(grdRieki.GetData(5, intRow + 12).ToString)
            decWariate1 = Decimal.Parse(grdRieki.GetData(6, intRow + 12).ToString)
            decHaitou = Decimal.Parse(grdRieki.GetData(7, intRow + 12).ToString)

            ' Row 8 = row 5 + row 6 − row 7, clamped by AdjustToMaxMin against mintKeta. With 100
            ' and 50 it becomes 550.
            declTmpKingaku = decWariate2 + decWariate1 - decHaitou
            declTmpKingaku = AdjustToMaxMin(declTmpKingaku, mintKeta, 0)
            grdRieki.SetData(8, intRow, ChgTaniKingaku(declTmpKingaku, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdRieki, 8, intRow, penmSetGridStyle.Lock)
            grdRieki.SetData(8, intRow + 12, declTmpKingaku)

            '損金算入額
            decKsonKbn = Decimal.Parse(grdRieki.GetData(8, intRow + 12).ToString)
            decSonkin = Decimal.Parse(grdRieki.GetData(9, intRow + 12).ToString)
            decZeiKeisan = Decimal.Parse(grdRieki.GetData(10, intRow + 12).ToString)

            ' Row 11 = row 8 + row 9 − row 10, clamped the same way. With 0 and 50 it becomes 500.
            declTmpKingaku = decKsonKbn + decSonkin - decZeiKeisan
            declTmpKingaku = AdjustToMaxMin(declTmpKingaku, mintKeta, 0)
            grdRieki.SetData(11, intRow, ChgTaniKingaku(declTmpKingaku, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdRieki, 11, intRow, penmSetGridStyle.Lock)
            grdRieki.SetData(11, intRow + 12, declTmpKingaku)

            ' For mstrHoujinPlSelKbnCd "7" or "8", row 12 is zero, so row 13 equals row 11.
            ' Otherwise row 12 is row 11 times the rate, given as a percentage, truncated toward
            ' zero: 500 at 30.5 gives 152.5, which is stored as 152.
            If mstrHoujinPlSelKbnCd.Equals("7") = True Or _
                mstrHoujinPlSelKbnCd.Equals("8") = True Then
                '計算Tempクリア
                declTmpKingaku = 0
            Else
                '割当の４＝損金算入額×実効税率
                decWariate4Moto = Decimal.Parse(grdRieki.GetData(11, intRow + 12).ToString)
                declTmpKingaku = Math.Truncate(decWariate4Moto * (vdecJikkouZeiRitu / 100))
                declTmpKingaku = AdjustToMaxMin(declTmpKingaku, mintKeta, 0)
            End If
            grdRieki.SetData(12, intRow, ChgTaniKingaku(declTmpKingaku, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdRieki, 12, intRow, penmSetGridStyle.Lock)
            grdRieki.SetData(12, intRow + 12, declTmpKingaku)

            ' Row 13 = row 11 − row 12, taken from the raw cells. In the example that is 500 − 152
            ' = 348.
            declTmpKingaku = Decimal.Parse(grdRieki.GetData(11, intRow + 12).ToString) - Decimal.Parse(grdRieki.GetData(12, intRow + 12).ToString)
            grdRieki.SetData(13, intRow, ChgTaniKingaku(declTmpKingaku, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdRieki, 13, intRow, penmSetGridStyle.Lock)
            grdRieki.SetData(13, intRow + 12, declTmpKingaku)

        Next
        bolValueChanged = True
    End Sub
#End Region
End Class
