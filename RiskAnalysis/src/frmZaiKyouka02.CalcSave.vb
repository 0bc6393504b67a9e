' Recalculates a ten-year insurance simulation for the form and saves the form's data.
' CalcSimulationSuii fills grdResSimulation, grdHenreiKingaku and grdRiekiTaxSagaku year by year.
' It works from the annual premium, the numSonkinRitu percentage, the refund-rate grid and a given
' effective tax rate, then derives the totals and the burden ratio shown in the numeric controls.
' CalcKaiyakuSonsitu reads rows 9 and 13 of grdResSimulation and the controls numHokenRuikei and
' numHenreiGaku, so it must run after CalcSimulationSuii. In each grid, column year holds one form
' of the amount and column year+12 the amount that later steps parse back. SaveDspData gathers the
' grids into typed tables and hands them to basZaiKyouka02.Save_Data.
Option Strict Off
Option Explicit On

Partial Public Class frmZaiKyouka02
    Inherits frmBaseForm


    '''-------------------------------------------------------------------------------
    '''   シミュレーション（収入現在価値）（税率指定）計算処理 
    '''-------------------------------------------------------------------------------
    '''   <param name="vdecJikkouZeiRitu">実効税率</param>
    '''-------------------------------------------------------------------------------
    Private Sub CalcSimulationSuii(ByVal vdecJikkouZeiRitu As Decimal)


        ' Works through contract years 1 to 10. Rows must be filled in the order below, because
        ' each formula parses the year+12 columns that earlier steps in the same iteration have
        ' just written.
        Dim intLoop As Integer
        Dim decHokenFutanRui As Decimal
        Dim decHokenFutanRui_sum As Decimal
        Dim decHenreiRitu As Decimal
        Dim decTmp As Decimal
        Dim decCalc As Decimal
        Dim decCalc_sum As Decimal
        Dim decCalcTemp As Decimal
        Dim decCalcTax As Decimal
        Dim decKaiyakuRuikei As Decimal
        Dim decHokenRyuu As Decimal
        Dim decHokenJiko As Decimal
        Dim decSeimei As Decimal
        Dim decResTemp As Decimal
        Dim decResZenki As Decimal
        Dim decResZenkimatuJunsou As Decimal
        Dim decResKaijo As Decimal
        Dim decHenreiGaku As Decimal
        Dim decHikinKeta As Decimal

        decHokenFutanRui = 0
        decTmp = 0
        decHenreiGaku = 0

        ' arrList collects each year's cumulative premium and arrList2 each year's refund at the
        ' grid rate, both at index year-1. After the loop, the first gives the total premium and
        ' the second the refund at the cancellation year.
        Dim arrList As New ArrayList
        Dim arrList2 As New ArrayList

        ' bolValueChanged stays False while the grids and numeric controls are rewritten and is
        ' set back to True only at the end, so an exception midway leaves it False.
        bolValueChanged = False

        For intLoop = 1 To 10

            ' Years up to numKaiyakunen get the annual premium times the numSonkinRitu percentage,
            ' truncated; later years get 0. For example, 1,000,000 at 40 gives 400,000.
            If intLoop <= numKaiyakunen.Value Then
                decTmp = numNenHokenryou.Value * (numSonkinRitu.Value / 100)
                decHokenFutanRui = Math.Truncate(decTmp)
            Else
                decHokenFutanRui = 0
            End If

            '減額円単位復元処理追加
            decHokenFutanRui = AdjustToMaxMin(decHokenFutanRui, mintKeta, 0)
            ' Row 5 keeps the unconverted amount in column year and the ChgYenTaniKingaku result
            ' in column year+12. The premium-difference step below reads column year, while row 6
            ' reads the converted column.
            grdResSimulation.SetData(5, intLoop, decHokenFutanRui) '年保険料

            SetGridColorStyle(grdResSimulation, 5, intLoop, penmSetGridStyle.LockPointUp)

            '千円単位で表示する設定とする
            grdResSimulation.SetData(5, intLoop + 12, ChgYenTaniKingaku(decHokenFutanRui, "2"))


            '解約返戻率相当額の算出
            decHokenFutanRui = Decimal.Parse(grdResSimulation.GetData(1, intLoop + 12).ToString) - Decimal.Parse(grdResSimulation.GetData(2, intLoop + 12).ToString)

            '表示する解約返戻率相当額のセット
            grdResSimulation.SetData(3, intLoop, ChgTaniKingaku(decHokenFutanRui, mstrDefKinGakuTaniCd))
            ' Row 3 is raw row 1 minus raw row 2, which must already hold values when this runs.
            ' decHokenFutanRui is reused and no longer holds the row 5 amount.
            SetGridColorStyle(grdResSimulation, 3, intLoop, penmSetGridStyle.Lock)

            '解約返戻率相当額のセット
            grdResSimulation.SetData(3, intLoop + 12, decHokenFutanRui)

            '所得税（解約返戻金）
            decHokenFutanRui = Decimal.Parse(grdResSimulation.GetData(3, intLoop + 12).ToString) - Decimal.Parse(grdResSimulation.GetData(4, intLoop + 12).ToString) - Decimal.Parse(grdResSimulation.GetData(5, intLoop + 12).ToString)

            ' Row 6 equals raw row 3 minus raw rows 4 and 5, so it depends on rows 3 and 5 having
            ' been written earlier in this iteration.
            grdResSimulation.SetData(6, intLoop, ChgTaniKingaku(decHokenFutanRui, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdResSimulation, 6, intLoop, penmSetGridStyle.Lock)
            grdResSimulation.SetData(6, intLoop + 12, decHokenFutanRui)

            '法人契約部分の損金算入部分の計算

            decHenreiRitu = Decimal.Parse(grdHenreiRitu(1, intLoop - 1).ToString)
            ' Cumulative premiums through this year are the premium times the year while within
            ' numKaiyakunen, otherwise 0. The series therefore rises to the cancellation year and
            ' then drops to zero.
            decHokenFutanRui_sum = 0
            If intLoop <= numKaiyakunen.Value Then
                decHokenFutanRui_sum = numNenHokenryou.Value * intLoop
            End If

            decKaiyakuRuikei = 0
            ' Refund on cumulative premiums at the rate in grdHenreiRitu column year-1, truncated.
            ' For example, a premium of 1,000,000 in year 3 at 80 gives 3,000,000 × 0.8 =
            ' 2,400,000.
            decKaiyakuRuikei = Math.Truncate(decHokenFutanRui_sum * (decHenreiRitu / 100))

            arrList.Add(decHokenFutanRui_sum)

            arrList2.Add(decKaiyakuRuikei)

            '逓増定期型の計算ロジック
            decTmp = 0
            ' Within numKaiyakunen, this is the annual premium less the row 5 amount shown for the
            ' year. Multiplied by the year, it gives the cumulative part not covered by row 5.
            If intLoop <= numKaiyakunen.Value Then
                decTmp = numNenHokenryou.Value - Decimal.Parse(grdResSimulation.GetData(5, intLoop).ToString)
            End If

            decCalcTemp = decTmp * intLoop

            decCalc = 0

            ' Row 9 is nonzero only in the cancellation year: refund minus that cumulative part.
            ' With 400,000 in row 5: (1,000,000 − 400,000) × 3 = 1,800,000, and 2,400,000 −
            ' 1,800,000 = 600,000. If numKaiyakunen exceeds 10, every row 9 value stays 0.
            If intLoop = numKaiyakunen.Value Then
                decCalc = decKaiyakuRuikei - decCalcTemp
            End If

            '減額円単位復元処理追加
            decCalc = AdjustToMaxMin(decCalc, mintKeta, 0)

            '前期末払込保険料合計
            grdResSimulation.SetData(9, intLoop, decCalc)
            ' As with row 5, column year gets the unconverted amount and column year+12 the
            ' ChgYenTaniKingaku result. Row 10 and grdSonsitu read the converted one.
            SetGridColorStyle(grdResSimulation, 9, intLoop, penmSetGridStyle.LockPointUp)
            grdResSimulation.SetData(9, intLoop + 12, ChgYenTaniKingaku(decCalc, "2"))

            decHokenRyuu = Decimal.Parse(grdResSimulation.GetData(6, intLoop + 12).ToString)
            decHokenJiko = Decimal.Parse(grdResSimulation.GetData(7, intLoop + 12).ToString)
            decSeimei = Decimal.Parse(grdResSimulation.GetData(8, intLoop + 12).ToString)
            decResTemp = Decimal.Parse(grdResSimulation.GetData(9, intLoop + 12).ToString)
            ' Row 10 adds raw rows 6, 7 and 9 and subtracts row 8. Rows 7 and 8 are not written in
            ' this method and must already be populated.
            decCalc = decHokenRyuu + decHokenJiko + decResTemp - decSeimei

            '減額円単位復元処理追加
            decCalc = AdjustToMaxMin(decCalc, mintKeta, 0)

            grdResSimulation.SetData(10, intLoop, ChgTaniKingaku(decCalc, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdResSimulation, 10, intLoop, penmSetGridStyle.Lock)
            grdResSimulation.SetData(10, intLoop + 12, decCalc)

            '今期末時点受取保険金の総額
            decResZenki = Decimal.Parse(grdResSimulation.GetData(10, intLoop + 12).ToString)
            ' The middle term comes from the row whose index is mcintKaiyakunen_Maximum, read from
            ' the raw column like the others.
            decResZenkimatuJunsou = Decimal.Parse(grdResSimulation.GetData(mcintKaiyakunen_Maximum, intLoop + 12).ToString)
            decResKaijo = Decimal.Parse(grdResSimulation.GetData(12, intLoop + 12).ToString)

            ' Row 13 = row 10 + that row − row 12. This result is the base for the row 14 tax and
            ' is kept in decHikinKeta because decCalc is reused.
            decCalc = decResZenki + decResZenkimatuJunsou - decResKaijo

            '減額円単位復元処理追加
            decCalc = AdjustToMaxMin(decCalc, mintKeta, 0)

            grdResSimulation.SetData(13, intLoop, ChgTaniKingaku(decCalc, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdResSimulation, 13, intLoop, penmSetGridStyle.Lock)
            grdResSimulation.SetData(13, intLoop + 12, decCalc)

            '実行税率による税額の計算
            decHikinKeta = decCalc

            '個人事業主の個別指定の場合は税額０とする
            If mstrHoujinPlSelKbnCd.Equals("7") Or _
                mstrHoujinPlSelKbnCd.Equals("8") Then

                ' When mstrHoujinPlSelKbnCd is "7" or "8", the tax row is written as 0, so row 15
                ' ends up equal to row 13.
                decCalc = 0
                grdResSimulation.SetData(14, intLoop, ChgTaniKingaku(decCalc, mstrDefKinGakuTaniCd))
                SetGridColorStyle(grdResSimulation, 14, intLoop, penmSetGridStyle.Lock)
                grdResSimulation.SetData(14, intLoop + 12, decCalc)

            Else
                ' Otherwise the tax is row 13 times the effective-rate percentage, truncated
                ' before adjustment; for example, 600,000 at 30 gives 180,000.
                decCalc = Math.Truncate(decHikinKeta * (vdecJikkouZeiRitu / 100))

                '減額円単位復元処理追加
                decCalc = AdjustToMaxMin(decCalc, mintKeta, 0)

                grdResSimulation.SetData(14, intLoop, ChgTaniKingaku(decCalc, mstrDefKinGakuTaniCd))
                SetGridColorStyle(grdResSimulation, 14, intLoop, penmSetGridStyle.Lock)
                grdResSimulation.SetData(14, intLoop + 12, decCalc)
            End If

            ' The tax is parsed back from the stored raw cell rather than taken from decCalc, so
            ' row 15 matches exactly what the grid holds.
            decCalcTax = Decimal.Parse(grdResSimulation.GetData(14, intLoop + 12).ToString)
            ' Row 15 = row 13 − row 14, the after-tax amount; for example, 600,000 − 180,000 =
            ' 420,000.
            decCalc = decHikinKeta - decCalcTax

            grdResSimulation.SetData(15, intLoop, ChgTaniKingaku(decCalc, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdResSimulation, 15, intLoop, penmSetGridStyle.Lock)
            grdResSimulation.SetData(15, intLoop + 12, decCalc)


            '返戻金額
            decTmp = 0

            ' This includes the cancellation year itself, and every year after it shows a refund
            ' of zero.
            If intLoop <= numKaiyakunen.Value Then
                ' Same product as decKaiyakuRuikei, recomputed from arrList and then adjusted, for
                ' the single-row grdHenreiKingaku.
                decTmp = Math.Truncate(arrList.Item(intLoop - 1) * (decHenreiRitu / 100))

                '減額円単位復元処理追加
                decTmp = AdjustToMaxMin(decTmp, mintKeta, 0)
            End If

            grdHenreiKingaku.SetData(0, intLoop, decTmp)
            SetGridColorStyle(grdHenreiKingaku, 0, intLoop, penmSetGridStyle.Lock)

            '利息分
            Dim decRishiTax1 As Decimal
            Dim decRishiTax2 As Decimal

            decRishiTax1 = 0
            decRishiTax2 = 0

            ' Within numKaiyakunen, grdRiekiTaxSagaku row 0 compares row 15 with grdRieki row 13,
            ' and row 1 compares grdRieki row 12 with the row 14 tax. Both stay 0 afterwards, and
            ' grdRieki must already hold raw values in its year+12 columns.
            If intLoop <= numKaiyakunen.Value Then

                decRishiTax1 = Decimal.Parse(grdResSimulation.GetData(15, intLoop + 12).ToString) - Decimal.Parse(grdRieki.GetData(13, intLoop + 12).ToString)
                decRishiTax2 = Decimal.Parse(grdRieki.GetData(12, intLoop + 12).ToString) - Decimal.Parse(grdResSimulation.GetData(14, intLoop + 12).ToString)

            End If

            grdRiekiTaxSagaku.SetData(0, intLoop, ChgTaniKingaku(decRishiTax1, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdRiekiTaxSagaku, 0, intLoop, penmSetGridStyle.Lock)
            grdRiekiTaxSagaku.SetData(1, intLoop, ChgTaniKingaku(decRishiTax2, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdRiekiTaxSagaku, 1, intLoop, penmSetGridStyle.Lock)

            ' Accumulates the unit-converted row 1 difference over all ten years. The total
            ' becomes numSetuzeiGaku after the loop.
            decHenreiGaku = decHenreiGaku + ChgTaniKingaku(decRishiTax2, mstrDefKinGakuTaniCd)

        Next

        ' Sorting puts the largest cumulative premium last. For a non-negative premium, this is
        ' the premium times the smaller of numKaiyakunen and 10. Only arrList is sorted, so
        ' arrList2 keeps its year order.
        arrList.Sort()

        decCalc = arrList.Item(arrList.Count - 1)

        '減額円単位復元処理追加
        decCalc = AdjustToMaxMin(decCalc, mintKeta, 0)

        numHokenRuikei.Value = decCalc


        ' The cancellation year is capped at 10 to stay inside arrList2. A value of 0 or less
        ' would give index -1 and make the ArrayList throw.
        intLoop = Convert.ToInt32(CDec(numKaiyakunen.Value))
        If intLoop > 10 Then
            intLoop = 10
        End If

        ' Refund at the cancellation year, such as 2,400,000 in the example, shown in
        ' numHenreiGaku.
        decCalc_sum = arrList2.Item(intLoop - 1)

        '減額円単位復元処理追加
        decCalc_sum = AdjustToMaxMin(decCalc_sum, mintKeta, 0)

        numHenreiGaku.Value = decCalc_sum



        decCalc_sum = AdjustToMaxMin(decHenreiGaku, mintKeta, 0)

        numSetuzeiGaku.Value = decCalc_sum

        ' Net burden = total premiums − refund − tax-difference total; for example, 3,000,000 −
        ' 2,400,000 − 300,000 = 300,000.
        numFutanHokenGaku.Value = numHokenRuikei.Value - numHenreiGaku.Value - numSetuzeiGaku.Value


        decHokenFutanRui = 0
        ' The ratio is skipped when total premiums are 0, avoiding division by zero. The example
        ' gives 300,000 / 3,000,000 × 100 = 10, adjusted with 3 rather than mintKeta.
        If numHokenRuikei.Value <> 0D Then
            decHokenFutanRui = (numFutanHokenGaku.Value / numHokenRuikei.Value) * 100
            '減額円単位復元処理追加
            decHokenFutanRui = AdjustToMaxMin(decHokenFutanRui, 3, 0)
        End If

        numFutanHokenRitu.Value = decHokenFutanRui

        bolValueChanged = True

    End Sub


    ''' <summary>
    ''' 解約時損失計算
    ''' </summary>
    Private Sub CalcKaiyakuSonsitu(ByVal vdecJikkouZeiRitu As Decimal)

        ' Builds the cancellation-loss table grdSonsitu from grdResSimulation rows 9 and 13 and
        ' from grdRieki, so the simulation must already be recalculated.
        Dim decHokenFutanRui As Decimal
        Dim decHokenFutanRui_sum As Decimal
        Dim decTmp As Decimal
        Dim decCalc As Decimal
        Dim decHoujinTax As Decimal

        Dim decSyoutokuKazei As Decimal

        Dim intLoop As Integer

        decHokenFutanRui = 0
        decTmp = 0
        decSyoutokuKazei = 0

        ' Same bolValueChanged pattern as the simulation: False while values are rewritten, True
        ' only after the totals are set.
        bolValueChanged = False


        For intLoop = 1 To 10

            '当期末時点受取保険金の総額を設定
            decHokenFutanRui = Decimal.Parse(grdResSimulation.GetData(9, intLoop + 12).ToString)

            ' The row 9 amount, nonzero only in the cancellation year, is floored at 0 for
            ' grdSonsitu row 1, so a negative value becomes 0.
            If decHokenFutanRui > 0 Then
                decHokenFutanRui_sum = decHokenFutanRui
            Else
                decHokenFutanRui_sum = 0
            End If

            '当期末時点受取保険金の総額をセット
            grdSonsitu.SetData(1, intLoop, ChgTaniKingaku(decHokenFutanRui_sum, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdSonsitu, 1, intLoop, penmSetGridStyle.Lock)
            grdSonsitu.SetData(1, intLoop + 12, decHokenFutanRui_sum)


            '保険金の課税所得金額の計算
            decHokenFutanRui = Decimal.Parse(grdResSimulation.GetData(13, intLoop + 12).ToString) - _
                                    Decimal.Parse(grdSonsitu.GetData(1, intLoop + 12).ToString)

            '表示する保険金の課税所得金額のセット
            grdSonsitu.SetData(2, intLoop, ChgTaniKingaku(decHokenFutanRui, mstrDefKinGakuTaniCd))
            ' Row 2 is simulation row 13 minus this row 1, read back from the raw column just
            ' written.
            SetGridColorStyle(grdSonsitu, 2, intLoop, penmSetGridStyle.Lock)

            '保険金の課税所得金額のセット
            grdSonsitu.SetData(2, intLoop + 12, decHokenFutanRui)


            '実行税率による税額の計算
            If mstrHoujinPlSelKbnCd.Equals("7") Or mstrHoujinPlSelKbnCd.Equals("8") Then

                ' Codes "7" and "8" again mean no tax, so row 4 equals row 2.
                decCalc = 0

            Else
                ' Otherwise row 2 is multiplied by the effective-rate percentage, truncated and
                ' then adjusted with mintKeta, as in the simulation.
                decCalc = Decimal.Parse(grdSonsitu.GetData(2, intLoop + 12).ToString)

                '課税所得金額の実行税率額を計算し、表示する課税所得金額の実行税率額のセット
                decCalc = Math.Truncate(decCalc * (vdecJikkouZeiRitu / 100))

                '減額円単位復元処理追加
                decCalc = AdjustToMaxMin(decCalc, mintKeta, 0)

            End If

            grdSonsitu.SetData(3, intLoop, ChgTaniKingaku(decCalc, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdSonsitu, 3, intLoop, penmSetGridStyle.Lock)
            grdSonsitu.SetData(3, intLoop + 12, decCalc)

            ' 保険金に対する税額の設定
            decCalc = Decimal.Parse(grdSonsitu.GetData(2, intLoop + 12).ToString) - _
                        Decimal.Parse(grdSonsitu.GetData(3, intLoop + 12).ToString)
            ' Row 4 = row 2 − row 3, the after-tax amount.
            grdSonsitu.SetData(4, intLoop, ChgTaniKingaku(decCalc, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdSonsitu, 4, intLoop, penmSetGridStyle.Lock)
            grdSonsitu.SetData(4, intLoop + 12, decCalc)

            '法人に対する損失額 (シミュレーション)の課税所得金額の損失（保険金以外）の設定
            decCalc = 0
            decHoujinTax = 0

            ' Within numKaiyakunen, row 5 compares row 4 with grdRieki row 13, and row 6 compares
            ' grdRieki row 12 with the row 3 tax, mirroring grdRiekiTaxSagaku. Later years stay 0.
            If intLoop <= numKaiyakunen.Value Then
                decCalc = Decimal.Parse(grdSonsitu.GetData(4, intLoop + 12).ToString) - _
                                    Decimal.Parse(grdRieki.GetData(13, intLoop + 12).ToString)

                decHoujinTax = Decimal.Parse(grdRieki.GetData(12, intLoop + 12).ToString) - _
                                    Decimal.Parse(grdSonsitu.GetData(3, intLoop + 12).ToString)
            End If
            grdSonsitu.SetData(5, intLoop, ChgTaniKingaku(decCalc, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdSonsitu, 5, intLoop, penmSetGridStyle.Lock)
            grdSonsitu.SetData(5, intLoop + 12, decCalc)

            grdSonsitu.SetData(6, intLoop, ChgTaniKingaku(decHoujinTax, mstrDefKinGakuTaniCd))
            SetGridColorStyle(grdSonsitu, 6, intLoop, penmSetGridStyle.Lock)
            grdSonsitu.SetData(6, intLoop + 12, decHoujinTax)

            ' Sums the unit-converted row 6 over all ten years. Unlike numSetuzeiGaku, this sum is
            ' not passed through AdjustToMaxMin.
            decSyoutokuKazei = decSyoutokuKazei + ChgTaniKingaku(decHoujinTax, mstrDefKinGakuTaniCd)

        Next


        ' Total premiums and refund are copied from the simulation controls, so those must be
        ' current; only the tax-difference total is computed here.
        numHokenRuikeiKai.Value = numHokenRuikei.Value
        numHenreiGakuKai.Value = numHenreiGaku.Value
        numSetuzeiGakuKai.Value = decSyoutokuKazei
        ' Net burden and ratio follow the same formula and zero guard as the simulation totals.
        numFutanHokenGakuKai.Value = numHokenRuikeiKai.Value - numHenreiGakuKai.Value - numSetuzeiGakuKai.Value

        decHokenFutanRui = 0
        If numHokenRuikeiKai.Value <> 0D Then
            decHokenFutanRui = (numFutanHokenGakuKai.Value / numHokenRuikeiKai.Value) * 100
            '減額円単位復元処理追加
            decHokenFutanRui = AdjustToMaxMin(decHokenFutanRui, 3, 0)
        End If

        numFutanHokenRituKai.Value = decHokenFutanRui


        bolValueChanged = True

    End Sub

    '''-------------------------------------------------------------------------------
    '''   画面データ保存処理
    '''-------------------------------------------------------------------------------
    Private Function SaveDspData(ByVal vstrFunctionID As String) As Boolean

        ' Typed tables are filled from the screen by the GetDsp calls below. The refund-rate
        ' section instead fills mdtCALCHENREIRITUShusei for the type selected in cboHenreiType.
        Dim dstCALCHEDTable As New dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable
        Dim dstCALCRIEKITable As New dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable
        Dim dstCALCHENREIRITUTable As New dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable
        Dim dstCALCSIMULATIONTable As New dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable
        Dim dstCALCHENREIGAKUTable As New dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable
        Dim dstCALCSAGAKUTable As New dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable
        Dim dstCALCKAIYAKUTable As New dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable

        Try


            '損益データ取得
            GetDspRiekiSuii(dstCALCRIEKITable)

            '返戻率
            Call GetDspHenreiRitu(Me.cboHenreiType.SelectedValue, mdtCALCHENREIRITUShusei)

            'シミュレーション
            Call GetDspSimulationSuii(dstCALCSIMULATIONTable)

            '返戻金額
            Call GetDspHenreiGaku(dstCALCHENREIGAKUTable)

            '差額
            GetDspSagaku(dstCALCSAGAKUTable)

            '解約
            Call GetDspKaiyaku(dstCALCKAIYAKUTable)

            'ヘッドデータ
            Call GetDspHead("2", dstCALCHEDTable)

            ' Save_Data receives the license number and analysis serial from fpParams, plus the
            ' Renkei table and the screen-side table for each section. A False result is passed
            ' straight back to the caller.
            If Not basZaiKyouka02.Save_Data(vstrFunctionID, _
                                            fpParams.strLicenseNo, _
                                            fpParams.decBunsekiRenban, _
                                            mdtCALCHEDRenkei, _
                                            dstCALCHEDTable, _
                                            mdtCALCRIEKIRenkei, _
                                            dstCALCRIEKITable, _
                                            mdtCALCHENREIRITURenkei, _
                                            mdtCALCHENREIRITUShusei, _
                                            mdtCALCSIMULATIONRenkei, _
                                            dstCALCSIMULATIONTable, _
                                            mdtCALCHENREIGAKURenkei, _
                                            dstCALCHENREIGAKUTable, _
                                            mdtCALCSAGAKURenkei, _
                                            dstCALCSAGAKUTable, _
                                            mdtCALCKAIYAKURenkei, _
                                            dstCALCKAIYAKUTable) Then
                Return False
            End If

            Return True

        Catch ex As Exception
            ' Nothing is handled here; any exception from the GetDsp calls or Save_Data goes on to
            ' the caller.
            Throw ex
        End Try
    End Function


End Class
