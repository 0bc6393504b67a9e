
' Loads linked financial figures for one license number and analysis serial into the
' business-guarantee calculation controls, works out each section's required countermeasure fund
' from them, and totals the funds. SetRenkeiKingakuData reads the linked amounts, the analysis
' header, the stock valuation and the retirement data, fills the input controls, and then calls
' the CalcHitsuyoTaisakuShikin_ methods. Each of those methods writes its own result control and
' then refreshes the grand total through CalcHitsuyoTaisakuShikin_Goukei. Amounts are shown in the
' unit given by fpParams.strKinGakuTaniCd and are converted back with ChgYenTaniKingaku only when
' SetJigHoshoKaniData copies the controls into a row. The row built right after linking is kept in
' mdttRkSetJigHoshouCalOrg, and SetMaxValues gives the amount controls limits that depend on that
' unit.
Partial Public Class frmJigHoshou04
    Inherits frmBaseForm

#Region "プライベート変数"

#End Region

#Region "コントロール"
#End Region

#Region "連携金額情報取得・連携処理"
    ''' <summary>
    ''' 連携金額情報取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetRenkeiKingakuData() As Boolean
        ' Returns False as soon as any lookup yields Nothing, and throws when the analysis header
        ' has no rows. Otherwise it fills every section's controls, recalculates the funds and
        ' stores a row of the linked values. Every query is keyed by fpParams.strLicenseNo and
        ' fpParams.decBunsekiRenban, so fpParams must be set before this runs.
        Try
            '連携データ取得
            Dim dtARenkeiKingakuAHijyo As New dstJigHoshou04.TDRENKEIKINGAKUDataTable
            Dim dtCRenkeiKingakuCHijyo As New dstJigHoshou04.TDRENKEIKINGAKUDataTable
            Dim dttJigyoHBunsekiH As New dstJigHoshou04.TDBUNSEKIHEDDataTable
            Dim dtTaishokuKouseki As New dstJigHoshou04.TAISHOKUKOUSEKIDataTable

            '純金利の箇所でしか使わないので、ここで初期化
            Dim decKinriJunRateKeta02 As Decimal
            decKinriJunRateKeta02 = 0

            ' Category "1" supplies the summary-code 16 row used for numKariireKin_Ka, and
            ' category "2" supplies the sales and cost rows.
            dtARenkeiKingakuAHijyo = basJigHoshou04.funcSelectRenkeiKingaku("1", fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            If dtARenkeiKingakuAHijyo Is Nothing Then
                Return False
            End If

            dtCRenkeiKingakuCHijyo = basJigHoshou04.funcSelectRenkeiKingaku("2", fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            If dtCRenkeiKingakuCHijyo Is Nothing Then
                Return False
            End If

            dttJigyoHBunsekiH = basJigHoshou04.Select_tdBunsekiH(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            If dttJigyoHBunsekiH Is Nothing Then
                Return False
            End If

            '事業計画書PJ対応:分析ヘッダーが存在しない場合は例外にする
            If dttJigyoHBunsekiH.Rows.Count = 0 Then
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            Dim arRenkeiArari() As dstJigHoshou04.TDRENKEIKINGAKURow
            ' Element 0 of this result is read later without a count check, so category 1 must
            ' contain a row with code 16.
            arRenkeiArari = dtARenkeiKingakuAHijyo.Select("YouyakuKmkCd = " & DBConvert.SetSQLStr("16"), "")

            Dim arRenkeiUriage() As dstJigHoshou04.TDRENKEIKINGAKURow
            Dim arRenkeiKei() As dstJigHoshou04.TDRENKEIKINGAKURow

            '法人PL抽出区分が「損益計算書(貸借対照表なし)」の場合
            If dttJigyoHBunsekiH(0).HoujinPlSelKbnCd.Equals("6") Then
                ' For PL extraction code "6", sales come from summary code 5 and no cost row is
                ' read. The gross margin below then works out to 100% whenever sales are nonzero.
                arRenkeiUriage = dtCRenkeiKingakuCHijyo.Select("YouyakuKmkCd = " & DBConvert.SetSQLStr("5"), "")

                ' Declares a two-element array, but only element 0 is filled and read. That row is
                ' created from the table and never added to it, and its amount of 0 lets the
                ' margin formula run unchanged.
                arRenkeiKei = New dstJigHoshou04.TDRENKEIKINGAKURow(1) {}
                arRenkeiKei(0) = dtCRenkeiKingakuCHijyo.NewTDRENKEIKINGAKURow()
                arRenkeiKei(0).YouyakuKmkCd = ""
                arRenkeiKei(0).RenKeiKinYosan = 0

            Else
                ' In every other case, sales come from summary code 1 and cost from code 9.
                arRenkeiUriage = dtCRenkeiKingakuCHijyo.Select("YouyakuKmkCd = " & DBConvert.SetSQLStr("1"), "")
                arRenkeiKei = dtCRenkeiKingakuCHijyo.Select("YouyakuKmkCd = " & DBConvert.SetSQLStr("9"), "")

            End If

            ' Kept in a field so the stock section below can read it.
            mdttJisyaKabu = basJigHoshou04.funcSelectJisyakabuGaisan(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            If mdttJisyaKabu Is Nothing Then
                Return False
            End If

            Dim dtJyotaiKanri As dstComDataUpdate.TDBUNSEKISTATEDataTable

            dtJyotaiKanri = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrIDKabuHyouka)

            ' When there is no state row for the stock-valuation screen, the flag defaults to "1",
            ' which later zeroes the stock price.
            If dtJyotaiKanri.Rows.Count = 0 Then
                mstrJisyaKabuReCalcKbnCd = "1"
            Else
                mstrJisyaKabuReCalcKbnCd = dtJyotaiKanri(0).ReCalcKbnCd
            End If

            dtTaishokuKouseki = basJigHoshou04.funcSelectTaishokuKouseki(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            If dtTaishokuKouseki Is Nothing Then
                Return False
            End If

            ' Reuses dtJyotaiKanri for the retirement screen's state; the stock flag has already
            ' been copied out of it.
            dtJyotaiKanri = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrIDTaishoku01)

            Dim strTaishokuReCalcKbnCd As String
            If dtJyotaiKanri.Rows.Count = 0 Then
                strTaishokuReCalcKbnCd = "1"
            Else
                strTaishokuReCalcKbnCd = dtJyotaiKanri(0).ReCalcKbnCd
            End If


            'おかしな連携金額が取込まれた際に0で割られるエラーが起きないよう対策
            Dim decHojiwariai As Decimal

            ' With an effective tax rate of 30, decHojiwariai is 0.7. At a rate of 100 it is 0,
            ' the factor calculation is skipped, and the factor stays 0.
            decHojiwariai = 1 - (fpParams.decJikkouZeiRitu / 100)

            '純金利 1/(1-実効税率)
            If decHojiwariai <> 0 Then
                ' For example, 1 / 0.7 = 1.428… and flooring to 2 decimals gives 1.42. The same
                ' factor feeds both numHoujinKoryo_Ka and numHoujinKoryo_Ji.
                decKinriJunRateKeta02 = Common.MathFloor(1 / decHojiwariai, 2)
                decKinriJunRateKeta02 = Common.AdjustToMaxMin(decKinriJunRateKeta02, 2, 2)
            End If

            '仮受金
            numKariireKin_Ka.Value = Common.ChgTaniKingaku(arRenkeiArari(0).RenKeiKinYosan, fpParams.strKinGakuTaniCd)
            '法人税率 1/(1-実行税率)
            numHoujinKoryo_Ka.Value = decKinriJunRateKeta02
            ' Must come after the two assignments above, because it multiplies the amount by the
            ' factor.
            CalcHitsuyoTaisakuShikin_Ka()

            '売上
            numUriageDaka_U.Value = Common.ChgTaniKingaku(arRenkeiUriage(0).RenKeiKinYosan, fpParams.strKinGakuTaniCd)


            '粗利益率
            Dim decArariekiRitu As Decimal
            '粗利益率計算でゼロ除算にならないよう対応
            If arRenkeiUriage(0).RenKeiKinYosan = 0 Then
                ' Zero sales give a 0% margin instead of dividing by zero.
                decArariekiRitu = Decimal.Zero
            Else
                ' The raw linked amounts are used, so the ratio does not depend on the display
                ' unit. For example, sales 1000 and cost 600 give (1000 − 600) / 1000 × 100 = 40.
                decArariekiRitu = ((arRenkeiUriage(0).RenKeiKinYosan - arRenkeiKei(0).RenKeiKinYosan) / arRenkeiUriage(0).RenKeiKinYosan) * 100
            End If

            numArariekiRitu_U.Value = Common.AdjustToMaxMin(decArariekiRitu, 3, 1)

            'デフォルト値設定
            cboGerakuWariai_U.SelectedValue = "30"
            ' These defaults must be set before CalcHitsuyoTaisakuShikin_U, which reads both
            ' SelectedValue properties.
            cboHitsuyoNensu_U.SelectedValue = "5"

            CalcHitsuyoTaisakuShikin_U()

            '事業価値の自社株計算式から事業価値を連携
            optJyunsisanHoushiki_Ji.Checked = True
            ' Or evaluates both sides; either a recalculation flag of "1" or an empty stock table
            ' leaves the price at 0 and the holding ratio at 100.
            If mstrJisyaKabuReCalcKbnCd.Equals("1") _
                Or mdttJisyaKabu.Rows.Count = 0 Then
                numJishaKabuKakaku_Ji.Value = Decimal.Zero
                numMotiKabuHiritu_Ji.Value = 100          'とりあえず100%
            Else
                numJishaKabuKakaku_Ji.Value = Common.ChgTaniKingaku(mdttJisyaKabu(0).ResultKabuHyouka1, fpParams.strKinGakuTaniCd)
                ' The stored holding ratio is kept within the control's range before it is
                ' assigned, so an out-of-range value is not written to the control.
                numMotiKabuHiritu_Ji.Value = ChgNumCtrlMinMaxValue(numMotiKabuHiritu_Ji, mdttJisyaKabu(0).ResultHoyuKabusikiWariai)
            End If

            numHoujinKoryo_Ji.Value = decKinriJunRateKeta02
            CalcHitsuyoTaisakuShikin_Ji()

            '現連携では退職金データも考慮しないので、以下のルールで連携
            'データなしの場合、可能なら初期値セット
            '退職金見込額を取得
            '　↓
            'データなしの場合、可能なら初期値セット
            '1ヶ月役員報酬額を取得
            '後継者見込年齢を取得
            '　↓
            'データなしの場合、可能なら初期値セット
            '退職金額を計算し、セットする

            If strTaishokuReCalcKbnCd.Equals("1") _
               Or dtTaishokuKouseki.Rows.Count = 0 Then
                ' Follows the same rule as the stock section: flag "1" or no retirement row zeroes
                ' all three inputs.
                numLastHoshuTsukigaku_So.Value = Decimal.Zero
                numYakuinZaininNensu_So.Value = Decimal.Zero
                numKousekiRate_So.Value = Decimal.Zero
            Else
                numLastHoshuTsukigaku_So.Value = Common.ChgTaniKingaku(dtTaishokuKouseki(0).LastHoshuTsukigaku, fpParams.strKinGakuTaniCd)
                ' Years in office are the current age minus the age at appointment, for example 65
                ' − 45 = 20.
                numYakuinZaininNensu_So.Value = dtTaishokuKouseki(0).Nenrei - dtTaishokuKouseki(0).YakuinShuninAge '年数
                numKousekiRate_So.Value = dtTaishokuKouseki(0).KousekiRate
            End If

            '死亡時保険金生命保険名義額と役員退職金支給額は計算式をセットし、保険金は手入力とする

            optShiboTaisakuHoho1.Checked = True
            ' Both death-benefit options start from the same final monthly pay, with option 1
            ' selected.
            numLastHoshuTsukigaku_Shibo1_So.Value = numLastHoshuTsukigaku_So.Value
            numLastHoshuTsukigaku_Shibo2_So.Value = numLastHoshuTsukigaku_So.Value
            ' Computes the retirement fund, which goes on to compute the death fund and then the
            ' total.
            CalcHitsuyoTaisakuShikin_So()

            ' Recomputes the total once more, after every section has been filled.
            CalcHitsuyoTaisakuShikin_Goukei()

            ' A new table receives a single row with RenkeiEditKbnCd "1", which records the values
            ' as they stand right after linking.
            mdttRkSetJigHoshouCalOrg = New dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable
            SetJigHoshoKaniData(mdttRkSetJigHoshouCalOrg, "1")

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Appends one row built from the current control values to the given table. Amounts pass
    ''' through ChgYenTaniKingaku with the display unit code, while rates, ratios, years and combo
    ''' values are stored unchanged. The stock option becomes 1 or 2, and the death option becomes a
    ''' 1/0 pair of flags.
    ''' </summary>
    Private Sub SetJigHoshoKaniData(ByRef vdtJigKani As dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable, ByVal vstrRenkeiEditKbn As String)

        Dim wRow As dstJigHoshou04.TDJIGYOHOSHOKANICALRow
        With vdtJigKani
            wRow = .NewTDJIGYOHOSHOKANICALRow

            wRow.LicenseNo = fpParams.strLicenseNo
            wRow.BunsekiRenban = fpParams.decBunsekiRenban
            wRow.RenkeiEditKbnCd = vstrRenkeiEditKbn
            wRow.KariireKin_Ka = Common.ChgYenTaniKingaku(numKariireKin_Ka.Value, fpParams.strKinGakuTaniCd)
            wRow.HoujinKoryo_Ka = numHoujinKoryo_Ka.Value
            wRow.HitsuyoTaisakuShikin_Ka = Common.ChgYenTaniKingaku(numHitsuyoTaisakuShikin_Ka.Value, fpParams.strKinGakuTaniCd)
            wRow.UriageDaka_U = Common.ChgYenTaniKingaku(numUriageDaka_U.Value, fpParams.strKinGakuTaniCd)
            wRow.ArariekiRitu_U = numArariekiRitu_U.Value
            ' CDec needs both combos to hold a selected value that converts to a number.
            wRow.GerakuWariai_U = CDec(cboGerakuWariai_U.SelectedValue)
            wRow.HitsuyoNensu_U = CDec(cboHitsuyoNensu_U.SelectedValue)
            wRow.HitsuyoTaisakuShikin_U = Common.ChgYenTaniKingaku(numHitsuyoTaisakuShikin_U.Value, fpParams.strKinGakuTaniCd)
            If optJyunsisanHoushiki_Ji.Checked Then
                wRow.JishaKabuHoshiki_Ji = 1D
            Else
                wRow.JishaKabuHoshiki_Ji = 2D
            End If
            wRow.JishaKabuKakaku_Ji = Common.ChgYenTaniKingaku(numJishaKabuKakaku_Ji.Value, fpParams.strKinGakuTaniCd)
            wRow.HoujinKoryo_Ji = numHoujinKoryo_Ji.Value
            wRow.MotiKabuHiritu_Ji = numMotiKabuHiritu_Ji.Value
            wRow.HitsuyoTaisakuShikin_Ji = Common.ChgYenTaniKingaku(numHitsuyoTaisakuShikin_Ji.Value, fpParams.strKinGakuTaniCd)
            wRow.LastHoshuTsukigaku_So = Common.ChgYenTaniKingaku(numLastHoshuTsukigaku_So.Value, fpParams.strKinGakuTaniCd)
            wRow.YakuinZaininNensu_So = numYakuinZaininNensu_So.Value
            wRow.KousekiRate_So = numKousekiRate_So.Value
            wRow.HitsuyoTaisakuShikin_So = Common.ChgYenTaniKingaku(numHitsuyoTaisakuShikin_So.Value, fpParams.strKinGakuTaniCd)
            If optShiboTaisakuHoho1.Checked Then
                wRow.Shibo1Sel_So = 1D
                wRow.Shibo2Sel_So = 0D
            Else
                wRow.Shibo1Sel_So = 0D
                wRow.Shibo2Sel_So = 1D
            End If
            wRow.LastHoshuTsukigaku_Shibo1_So = Common.ChgYenTaniKingaku(numLastHoshuTsukigaku_Shibo1_So.Value, fpParams.strKinGakuTaniCd)
            wRow.LastHoshuTsukigaku_Shibo2_So = Common.ChgYenTaniKingaku(numLastHoshuTsukigaku_Shibo2_So.Value, fpParams.strKinGakuTaniCd)
            wRow.HitsuyoTaisakuShikin_Shibo_So = Common.ChgYenTaniKingaku(numHitsuyoTaisakuShikin_Shibo_So.Value, fpParams.strKinGakuTaniCd)
            wRow.HitsuyoTaisakuShikin_Goukei = Common.ChgYenTaniKingaku(numHitsuyoTaisakuShikin_Goukei.Value, fpParams.strKinGakuTaniCd)

            .Rows.Add(wRow)
        End With
    End Sub

    ''' <summary>
    ''' Returns the value unchanged when it lies within the passed control's range. Otherwise it
    ''' returns the matching bound of numMotiKabuHiritu_Ji, which is the control the only caller in
    ''' this file passes.
    ''' </summary>
    Private Function ChgNumCtrlMinMaxValue(ByVal vobjNumControl As GrapeCity.Win.Editors.GcNumber, ByVal vdecValue As Decimal) As Decimal
        Dim decMaxMin As Decimal
        decMaxMin = vdecValue

        If vdecValue > vobjNumControl.MaxValue Then
            decMaxMin = numMotiKabuHiritu_Ji.MaxValue
        ElseIf vdecValue < vobjNumControl.MinValue Then
            decMaxMin = numMotiKabuHiritu_Ji.MinValue
        End If
        Return decMaxMin
    End Function

    Private Sub CalcHitsuyoTaisakuShikin_Ka()
        ' Multiplies the amount by the factor, for example 1000 × 1.42 = 1420, and passes the
        ' product through AdjustToMaxMin with mintKeta and 0.
        numHitsuyoTaisakuShikin_Ka.Value = Common.AdjustToMaxMin(numKariireKin_Ka.Value * numHoujinKoryo_Ka.Value, mintKeta, 0)
        'したがって、0未満もあり得る値
        If (numHitsuyoTaisakuShikin_Ka.Value < 0) Then
            numHitsuyoTaisakuShikin_Ka.Value = Decimal.Zero
        End If


        CalcHitsuyoTaisakuShikin_Goukei()

    End Sub


    Private Sub CalcHitsuyoTaisakuShikin_U()

        ' For example, sales 1000, margin 40, drop 30 and years 5 give 1000 × 0.4 × 0.3 × 5 = 600.
        ' Because SelectedValue is an Object, the arithmetic is late-bound and CDec converts the
        ' result.
        numHitsuyoTaisakuShikin_U.Value = Common.AdjustToMaxMin(CDec(numUriageDaka_U.Value * (numArariekiRitu_U.Value / 100) * (cboGerakuWariai_U.SelectedValue / 100) * cboHitsuyoNensu_U.SelectedValue), mintKeta, 0)
        'したがって、0未満もあり得る値
        If (numHitsuyoTaisakuShikin_U.Value < 0) Then
            numHitsuyoTaisakuShikin_U.Value = Decimal.Zero
        End If

        CalcHitsuyoTaisakuShikin_Goukei()

    End Sub

    Private Sub CalcHitsuyoTaisakuShikin_Ji()
        ' For example, price 1000, factor 1.42 and ratio 50 give 1000 × 1.42 × 0.5 = 710.
        numHitsuyoTaisakuShikin_Ji.Value = Common.AdjustToMaxMin(numJishaKabuKakaku_Ji.Value * numHoujinKoryo_Ji.Value * (numMotiKabuHiritu_Ji.Value / 100), mintKeta, 0)
        'したがって、0未満もあり得る値
        If (numHitsuyoTaisakuShikin_Ji.Value < 0) Then
            numHitsuyoTaisakuShikin_Ji.Value = Decimal.Zero
        End If

        CalcHitsuyoTaisakuShikin_Goukei()

    End Sub

    Private Sub CalcHitsuyoTaisakuShikin_So()
        ' Multiplies final monthly pay by years in office and by the rate, for example 100 × 20 ×
        ' 3 = 6000.
        numHitsuyoTaisakuShikin_So.Value = Common.AdjustToMaxMin(numLastHoshuTsukigaku_So.Value * numYakuinZaininNensu_So.Value * numKousekiRate_So.Value, mintKeta, 0)
        'したがって、0未満もあり得る値
        If numHitsuyoTaisakuShikin_So.Value < 0 Then
            numHitsuyoTaisakuShikin_So.Value = Decimal.Zero
        End If

        ' Unlike the other sections, this method chains to the death fund, and that method then
        ' refreshes the total.
        CalcHitsuyoTaisakuShikin_Shibo_So()

    End Sub

    Private Sub CalcHitsuyoTaisakuShikin_Shibo_So()


        If optShiboTaisakuHoho1.Checked Then
            ' Option 1 takes 36 times the monthly pay, for example 100 × 36 = 3600; option 2 takes
            ' 6 times its own monthly pay.
            numHitsuyoTaisakuShikin_Shibo_So.Value = Common.AdjustToMaxMin(numLastHoshuTsukigaku_Shibo1_So.Value * 36, mintKeta, 0)
        Else
            numHitsuyoTaisakuShikin_Shibo_So.Value = Common.AdjustToMaxMin(numLastHoshuTsukigaku_Shibo2_So.Value * 6, mintKeta, 0)
        End If
        'したがって、0未満もあり得る値
        If numHitsuyoTaisakuShikin_Shibo_So.Value < 0 Then
            numHitsuyoTaisakuShikin_Shibo_So.Value = Decimal.Zero
        End If

        CalcHitsuyoTaisakuShikin_Goukei()

    End Sub

    Private Sub CalcHitsuyoTaisakuShikin_Goukei()
        ' Adds up all five section funds. Each section method calls this at its end, so the total
        ' follows any single change.
        numHitsuyoTaisakuShikin_Goukei.Value = Common.AdjustToMaxMin(numHitsuyoTaisakuShikin_Ka.Value + numHitsuyoTaisakuShikin_U.Value + numHitsuyoTaisakuShikin_Ji.Value + numHitsuyoTaisakuShikin_So.Value + numHitsuyoTaisakuShikin_Shibo_So.Value, mintKeta, 0)
        'したがって、0未満もあり得る値
        If (numHitsuyoTaisakuShikin_Goukei.Value < 0) Then
            numHitsuyoTaisakuShikin_Goukei.Value = Decimal.Zero
        End If
    End Sub

#End Region

#Region "コントロール最大値最小値設定"
    ''' <summary>
    ''' 最大最小値設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetMaxValues()

        ' Only the amount controls get limits that depend on the unit; the ratio, rate and year
        ' controls are not changed here.
        numKariireKin_Ka.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_Ka.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numUriageDaka_U.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_U.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numJishaKabuKakaku_Ji.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_Ji.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numLastHoshuTsukigaku_So.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_So.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numLastHoshuTsukigaku_Shibo1_So.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numLastHoshuTsukigaku_Shibo2_So.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_Shibo_So.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_Goukei.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)


        ' The lower limits come from the same unit code, so each amount control's range matches
        ' the unit its values are shown in.
        numKariireKin_Ka.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_Ka.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numUriageDaka_U.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_U.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numJishaKabuKakaku_Ji.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_Ji.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numLastHoshuTsukigaku_So.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_So.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numLastHoshuTsukigaku_Shibo1_So.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numLastHoshuTsukigaku_Shibo2_So.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_Shibo_So.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
        numHitsuyoTaisakuShikin_Goukei.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)

    End Sub

#End Region

End Class
