''' <summary>
''' Builds and previews a multi-section analysis report. It first reads two positional settings from
''' AppSettings and the amount-unit digit count into module fields. It then fills one dataset per
''' section through the Create functions, runs each ActiveReports section with a fixed page number
''' and a disclaimer string, and merges the sections' pages into the cover report through AddPage
''' before showing the result in frmPreview. The section builders share module state that has to be
''' set in call order: strSiyouti, strSiyouNensu and mintKeta before any calculation, mdtRenKgBS and
''' mintStartNen inside the financial-indicator step, and mintTaishokuYoteiAge inside the officer
''' step, which the later disclaimer reads. The financial-indicator path turns linked balance-sheet
''' and P&amp;L amounts into five-period rows of up to three calculated values and a derived value,
''' with industry standard values attached per period.
''' </summary>
Module basOmakaseReport
    Private Const mcstrFunctionID As String = "Taishoku01"

#Region "定数"
    '*** 使用用途 ***
    Private Const mcstrSiyoutiMax As String = "最高値"
    Private Const mcstrSiyoutiAve As String = "平均値"
    Private Const mcstrSiyoutiMin As String = "最小値"
    Private Const mcstrSiyoutiNoSuchi As String = "数値"

#End Region

#Region "内部変数"
    '*** 使用使途 ***
    Private strSiyouti As String = String.Empty
    '*** 使用年数 ***
    Private strSiyouNensu As String = String.Empty
    ''' <summary>
    ''' Digit count returned by GetKingakuKetaSu for the screen's amount unit. It is set once near
    ''' the start of funcOmakaseReport and passed as the digit argument to AdjustToMaxMin in the
    ''' guarantee, combined-estimate and premium calculations. Those calculations therefore read
    ''' whatever value the latest report run stored here.
    ''' </summary>
    Private mintKeta As Integer

    ''' <summary>
    ''' Latest fiscal year worked out by GetZaimuShihyoKiSuu. CreateZaimuShihyoData passes it to
    ''' SetGyoushubetsuHyoujunchi to choose which master years to look up. That call only sees the
    ''' current run's year because GetZaimuShihyoKiSuu runs earlier in the same method.
    ''' </summary>
    Private mintStartNen As Integer = 0
    ''' <summary>
    ''' Planned retirement age quoted in the officer-section disclaimer. MakeTaishokuData sets it to
    ''' 64 for officers younger than 64 and to the officer's own age otherwise. funcOmakaseReport
    ''' reads it only after CreateTaishokuKousekiData has succeeded.
    ''' </summary>
    Private mintTaishokuYoteiAge As Integer = 0
    Private Enum enmYakushoku
        Kaicho
        Shacho
        FukuShacho
        Senmu
        Joumu
        torishimariyaku
        Kansayaku
        Sonota
    End Enum
#End Region

#Region "自社株概算連携実行時に使用する計算コードのバインド定数"
    ''' <summary>
    ''' Item codes named for the combined-estimate lookups: 16 for borrowings on the balance sheet,
    ''' 1 or 5 for sales and 9 for cost of sales on the P&amp;L. GetRenkeiKingakuJigKaniCal writes
    ''' the same literals inline in its Select filters, so changing a value here does not by itself
    ''' change that lookup.
    ''' </summary>
    Private Class JigKaniCalKmkCdBS
        Public Const KariireKin = "16"
    End Class
    Private Class JigKaniCalKmkCdPL
        Public Const Uriagedaka = "1"
        Public Const UriageGenka = "9"
    End Class
    Private Class JigKaniCalKmkCdPL_IryoHojin2
        Public Const Uriagedaka = "5"
    End Class
#End Region

#Region "財務共通関数"
    ''' <summary>
    ''' Five-period amount holder returned by GetKingaku and combined in GetKeisanKomokuGaku.
    ''' Kingaku1 holds the base period and Kingaku5 the period four steps earlier, matching KiSuu_1
    ''' to KiSuu_5 set in SetDefData_TDZAIMUSHIHYOMEIRow. A new instance starts at zero in every
    ''' slot, which is what callers get when no item row matches.
    ''' </summary>
    Private Class RenKingaku
        Public Kingaku5 As Decimal = 0
        Public Kingaku4 As Decimal = 0
        Public Kingaku3 As Decimal = 0
        Public Kingaku2 As Decimal = 0
        Public Kingaku1 As Decimal = 0
    End Class

    ''' <summary>
    ''' Balance-sheet linked amounts, loaded by CreateZaimuShihyoData with the same arguments as its
    ''' local BS table. MakeDataTble_ZaimuShihyoMei passes this field for several P&amp;L-based
    ''' items. For those items GetKeisanKomokuGaku reads only the PL table or no table, so this
    ''' field's content does not change their results.
    ''' </summary>
    Private mdtRenKgBS As dstZaiBunseki.TDRENKEIKINGAKUDataTable
    Private mdtRenKgPL As dstZaiBunseki.TDRENKEIKINGAKUDataTable

    ''' <summary>
    ''' Selects which amount GetKeisanKomokuGaku derives. Each member maps there to one fixed item
    ''' code, a sum or difference of two codes, or constant zeros, and for P&amp;L members the code
    ''' also depends on the layout class taken from the analysis header.
    ''' </summary>
    Private Enum enmKeisanKomoku As Integer
        EigyoRieki = 0
        KeijoRieki = 1
        KoteiSisan = 2
        JunSisan = 3
        SoSihon = 4
        SoSihonSisan = 5
        ToukiJunRieki = 6
        UriageDaka = 7
        UriageSorieki = 8
        Hankanhi = 9
        Fusai = 10
        RyudoSisan = 11
        RyudoFusai = 12
        ZeibikiGoRieki = 13
        YurisiFusai = 14
        ToukiGenkaSyokyaku = 15
        EigyoGaiRieki = 16
        SiharaiRisoku = 17
    End Enum
#End Region

#Region "会社比較書　概算版EnumとStructure"
    ''' <summary>
    ''' Row positions 0 to 4 of the comparison data. The order (operating profit, ordinary profit,
    ''' pre-tax profit, corporate tax, net profit) matches the five-slot arrays filled by
    ''' GetRenkeiKingakuDataDetail, which SetZaiKyoukaKaniData writes out as RowNo 1 to 5.
    ''' </summary>
    Public Enum ZaimuKyoukaRowNo As Integer
        EigyoRieki = 0
        KeijoRieki = 1
        ZeiMaeJunRieki = 2
        HojinZeiTou = 3
        ToukiJunRieki = 4
    End Enum
#End Region

#Region "おまかせレポート出力処理"
    ''' <summary>
    ''' おまかせレポート出力処理.
    ''' </summary>
    ''' <param name="vprmFormParams"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function funcOmakaseReport(
                                    ByVal vprmFormParams As FormParams
                                    ) As Boolean

        Dim dtHyoshi As dstRptHyoshi.TDJIMUSHODataTable
        Dim dtZenteiMain As dstRptZenteiMain
        Dim dsZaimuYoushi As dstRptZaimusyohyou
        Dim dtZaimuShihyo As dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable
        Dim dtZaimuShihyoSub As dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBDataTable
        Dim dsJigKani02 As dstRptJigKani02.TDJIGYOHOSHOKANICALDataTable
        Dim dTaishokuKouseki As dstRptTaishokuKouseki
        Dim dtRiyouSyomei As dstRptRiyouShomei.TDRIYOUSHOMEIDataTable

        Try
            '表紙左端の合計ページ数
            Dim pageTotal As Integer = 0
            ' Total page count printed on every section. Each section below is given its own fixed
            ' PageCnt, so adding, removing or reordering a section means changing this number and
            ' the later PageCnt values together.
            pageTotal = 8

            'appsettingをClearした場合はエラー
            Dim rstApp As System.Collections.Specialized.NameValueCollection
            ' Settings are read by position, not by key. Item 2 is taken as the value choice and
            ' item 3 as the years of use, so the order of entries in the configuration file
            ' matters. Fewer than four entries is turned into an exception, which the outer catch
            ' rethrows.
            rstApp = System.Configuration.ConfigurationManager.AppSettings

            If rstApp.Count < 4 Then
                Throw New Exception("AppConfigより使用する値、使用年数を取得できません。")
            End If
            ' Both strings go into module fields. They are later passed to
            ' CalcKmkKingaku.CalcKmkKmk and copied into the comparison rows, so they must be
            ' assigned before any builder runs.
            strSiyouti = rstApp.Item(2)
            strSiyouNensu = rstApp.Item(3)

            '小数点以下の桁数取得
            mintKeta = GetKingakuKetaSu(vprmFormParams.strKinGakuTaniCd)

            ' Each output table starts empty here. The fetching builders (usage certificate,
            ' cover, premise, statements) replace it with the table they select. The indicator,
            ' combined-estimate and retirement builders add rows to the instance created here.
            dtRiyouSyomei = New dstRptRiyouShomei.TDRIYOUSHOMEIDataTable
            dtHyoshi = New dstRptHyoshi.TDJIMUSHODataTable
            dtZenteiMain = New dstRptZenteiMain
            dsZaimuYoushi = New dstRptZaimusyohyou
            dtZaimuShihyo = New dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable
            dtZaimuShihyoSub = New dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBDataTable
            dsJigKani02 = New dstRptJigKani02.TDJIGYOHOSHOKANICALDataTable
            dTaishokuKouseki = New dstRptTaishokuKouseki

            '利用証明書
            CreateRiyouShomeiData(vprmFormParams, dtRiyouSyomei)

            '表紙
            If CreateHyoshiData(dtHyoshi) = False Then
                ' A False from a checked builder ends the method before any report is drawn, so no
                ' partial preview is ever shown.
                Return False
            End If

            '前提条件
            If CreateZenteiJokenData(vprmFormParams, dtZenteiMain) = False Then
                Return False
            End If

            '財務情報
            If CreateZaimuYoushiData(vprmFormParams, dsZaimuYoushi) = False Then
                Return False
            End If

            '財務指標
            CreateZaimuShihyoData(vprmFormParams, dtZaimuShihyo, dtZaimuShihyoSub)

            ''事業継続保障対策(概算版)
            If CreateJigyoKaniCalData(vprmFormParams, dsJigKani02) = False Then
                Return False
            End If

            '役員退職金対策(概算版)
            If CreateTaishokuKousekiData(vprmFormParams, dTaishokuKouseki) = False Then
                Return False
            End If

            ' Placeholder only. The cover report replaces it a few lines below, and that cover's
            ' Document then collects every later section's pages through AddPage.
            Dim drpt As New DataDynamics.ActiveReports.ActiveReport
            ' Tells AddPage whether a base report already exists. It is set True by hand once the
            ' cover has run, so every later AddPage call appends pages instead of replacing drpt.
            Dim bolFirstPage As Boolean = False

            Dim strDataSaiyouKbnCd As String = String.Empty
            Dim strKiSuu As String = String.Empty            ''期数
            Dim strKijyungaku As String = String.Empty
            Dim dec税率 As Decimal = Decimal.Zero
            Dim dec法人税等 As Decimal = Decimal.Zero

            Dim dtBunsekiH As dstTeianReport.TDBUNSEKIHEDDataTable                    '事業承継ヘッダ
            Dim dtRenHojin As dstKomInfo.TDRENKEIHOUJINDataTable                      '連携法人
            Dim dtZenteiJoken As dstKomInfo.TDRENKEIZENTEIJOKENDataTable              '連携前提情報

            Dim intZaimusyohyou1PageCnt As Integer = 0
            Dim itnZaimusyohyou2PageCnt As Integer = 0

            Dim strDisp財務諸表AND短縮版 As String = String.Empty

            dtBunsekiH = New dstTeianReport.TDBUNSEKIHEDDataTable
            dtRenHojin = New dstKomInfo.TDRENKEIHOUJINDataTable
            dtZenteiJoken = New dstKomInfo.TDRENKEIZENTEIJOKENDataTable

            ' The header, linked corporation and premise rows are read again here for the
            ' disclaimer texts. Only row 0 of each is used, which is why each table is rejected
            ' both when it is Nothing and when it has no rows.
            dtBunsekiH = basTeianReport.Select_BunsekiH(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban)
            If dtBunsekiH Is Nothing Then
                '取得失敗
                Return False
            End If
            If dtBunsekiH.Rows.Count = 0 Then
                MessageBox.Show("分析ヘッダー情報が取得できませんでした。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ''連携法人Select
            dtRenHojin = basKomInfo.Select_tdRenkeiHoujin(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2")
            ' A Nothing result means the select failed and this method returns False quietly; an
            ' empty table is reported to the user with an error box before returning False.
            If dtRenHojin Is Nothing Then
                '取得失敗
                Return False
            End If
            If dtRenHojin.Rows.Count = 0 Then
                MessageBox.Show("分析連携法人情報が取得できませんでした。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ''連携前提条件情報Select
            dtZenteiJoken = basKomInfo.Select_tdRenkeiZenteiJoken(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2")
            If dtZenteiJoken Is Nothing Then
                '取得失敗
                Return False
            End If
            If dtZenteiJoken.Rows.Count = 0 Then
                MessageBox.Show("分析連携前提条件情報が取得できませんでした。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' Row 0 values drive the disclaimers. The adoption code picks between two period
            ' ranges, and KiSuu is the period number as text, which must parse as an Integer for
            ' the CType calls below. The premise base date is formatted in year-month-day form for
            ' every Txt01 line.
            strDataSaiyouKbnCd = dtBunsekiH(0).KityuDataSaiyouKbnCd
            strKiSuu = dtRenHojin(0).KiSuu    ''期数
            Dim dtCalcKijyunYmd As Date = CType(dtZenteiJoken(0).CalcKijyunYmd, Date)   ''試算基準日
            strKijyungaku = dtCalcKijyunYmd.ToString("yyyy年MM月dd日")
            ' Effective tax factor. For a rate of 30, dec税率 is 1 - 0.30 = 0.70 and 1 / 0.70 is
            ' about 1.4286 before MathFloor with two digits is applied. A rate of exactly 100
            ' makes dec税率 zero, and the guard then leaves dec法人税等 at zero instead of dividing by
            ' zero.
            dec税率 = 1 - (vprmFormParams.decJikkouZeiRitu / 100)
            If dec税率 <> 0 Then
                dec法人税等 = MathFloor(1 / dec税率, 2)
            End If

            ''目次
            Dim rTeian As New rptHyosi
            ' Table of contents handed to the cover as one string of CRLF-separated entries. The
            ' cover prints the entries in the order they are appended here.
            Dim strMokuji As String = String.Empty
            strMokuji = "■前提条件"
            strMokuji &= vbCrLf & "■財務諸表要旨"
            strMokuji &= vbCrLf & "■財務指標"
            strMokuji &= vbCrLf & "■役員退職金対策シミュレーション"
            strMokuji &= vbCrLf & "■事業継続保障対策シミュレーション"

            ' The cover takes the office table fetched by CreateHyoshiData as its data and
            ' receives the customer name, contents text and page numbers as properties before it
            ' runs.
            rTeian.DataSource = dtHyoshi
            rTeian.KomonsakiNm = vprmFormParams.strKomonsakiNm
            rTeian.Mokuji = strMokuji
            rTeian.PageTotal = pageTotal
            rTeian.PageCnt = 1
            ' Each section is run before its pages are used, because AddPage and the preview take
            ' pages from the rendered Document.
            rTeian.Run(False)
            ' The cover becomes the base report by direct assignment rather than through AddPage,
            ' so the flag is set by hand on the next line.
            drpt = rTeian
            bolFirstPage = True

            ''前提条件
            Dim rptZenteiMain As New rptZenteiMain
            ' Template key prefix for ReplaceParamText. Each section builds its disclaimer from
            ' keys formed by adding .Txt00, .Txt01 and so on to this name, joined with CRLF, with
            ' the listed values substituted.
            Dim strTempName As String = "ZenteiMain"
            Dim strDisclaimer As String = String.Empty
            strDisclaimer &= ReplaceParamText(strTempName, ".Txt01", strKijyungaku)     'Disclaimer01
            strDisclaimer &= vbCrLf
            ' Period range in the disclaimer. When the adoption code is 1 the range ends at the
            ' current period; otherwise it ends one period earlier. With KiSuu 20, code 1 passes
            ' 16 and 20 and any other code passes 15 and 19, so both ranges cover five periods.
            If strDataSaiyouKbnCd.Equals("1") Then
                strDisclaimer &= ReplaceParamText(strTempName, ".Txt02", (CType(strKiSuu, Integer) - 4).ToString, strKiSuu)          'Disclaimer02
            Else
                strDisclaimer &= ReplaceParamText(strTempName, ".Txt03", (CType(strKiSuu, Integer) - 5).ToString, (CType(strKiSuu, Integer) - 1).ToString)          'Disclaimer03
            End If

            ' The premise section uses ZENTEI_MAIN as its main data and ZENTEI_SUB as its sub
            ' data, both taken from the dataset filled by CreateZenteiJokenData.
            rptZenteiMain.DataSource = dtZenteiMain.ZENTEI_MAIN
            rptZenteiMain.SubData = dtZenteiMain.ZENTEI_SUB
            rptZenteiMain.PageTotal = pageTotal
            rptZenteiMain.PageCnt = 2
            rptZenteiMain.Disclaimer = strDisclaimer
            rptZenteiMain.Run(False)
            ' Appends this section's rendered pages to the cover report held in drpt, so page
            ' order follows call order.
            AddPage(drpt, bolFirstPage, rptZenteiMain)

            ' Both statement sections share one disclaimer text and the DISPKI period table. They
            ' differ only in their data table and page number.
            Dim rptZaimusyohyou1 As New rptZaimusyohyou1
            Dim rptZaimusyohyou2 As New rptZaimusyohyou2
            strTempName = "ZaimuSyohyou"
            strDisclaimer = String.Empty
            strDisclaimer &= ReplaceParamText(strTempName, ".Txt01", strKijyungaku)     'Disclaimer01
            strDisclaimer &= vbCrLf
            If strDataSaiyouKbnCd.Equals("1") Then
                strDisclaimer &= ReplaceParamText(strTempName, ".Txt02", (CType(strKiSuu, Integer) - 4).ToString, strKiSuu)          'Disclaimer02
            Else
                strDisclaimer &= ReplaceParamText(strTempName, ".Txt03", (CType(strKiSuu, Integer) - 5).ToString, (CType(strKiSuu, Integer) - 1).ToString)          'Disclaimer03
            End If


            ' DISPKI supplies the period headings and ZAIMUSYOHYOU1 the amounts.
            ' CreateZaimuYoushiData has already rejected the dataset if this table or
            ' ZAIMUSYOHYOU2 was empty.
            rptZaimusyohyou1.DispKiData = dsZaimuYoushi.DISPKI
            rptZaimusyohyou1.ZaimuData = dsZaimuYoushi.ZAIMUSYOHYOU1
            rptZaimusyohyou1.PageTotal = pageTotal
            rptZaimusyohyou1.PageCnt = 3
            rptZaimusyohyou1.Disclaimer = strDisclaimer
            rptZaimusyohyou1.Run(False)
            ' The page numbers of the two statement sections are kept so the indicator disclaimer
            ' can cite them as the range 3～4.
            intZaimusyohyou1PageCnt = 3
            AddPage(drpt, bolFirstPage, rptZaimusyohyou1)

            rptZaimusyohyou2.DispKiData = dsZaimuYoushi.DISPKI
            rptZaimusyohyou2.ZaimuData = dsZaimuYoushi.ZAIMUSYOHYOU2
            rptZaimusyohyou2.PageTotal = pageTotal
            rptZaimusyohyou2.PageCnt = 4
            rptZaimusyohyou2.Disclaimer = strDisclaimer
            rptZaimusyohyou2.Run(False)
            itnZaimusyohyou2PageCnt = 4
            ' Builds the page reference text from the two stored numbers joined by a wave dash,
            ' giving 3～4 with the fixed numbers above.
            strDisp財務諸表AND短縮版 = intZaimusyohyou1PageCnt.ToString & "～" & itnZaimusyohyou2PageCnt.ToString
            AddPage(drpt, bolFirstPage, rptZaimusyohyou2)

            Dim rptZaimuShihyoHyou As New rptZaimuShihyoMain
            strTempName = "ZaimuShihyo"
            strDisclaimer = String.Empty
            ' Txt00 and Txt06 take no substituted value. They are fixed lines placed before and
            ' after the period-specific text of the indicator section.
            strDisclaimer &= ReplaceParamText(strTempName, ".Txt00", String.Empty)
            strDisclaimer &= vbCrLf
            strDisclaimer &= ReplaceParamText(strTempName, ".Txt01", strKijyungaku)     'Disclaimer01
            strDisclaimer &= vbCrLf
            ' Recomputes the latest period for the indicator disclaimer with the same year rule as
            ' GetZaimuShihyoKiSuu, but counts from the corporation's KiSuu instead of the
            ' period-month table.
            Dim lngBaseZaimuShihyoYear As Long = CType(dtCalcKijyunYmd.Year, Long)
            Dim intBaseZaimuShihyoKiSuu As Integer = CType(dtRenHojin(0).KiSuu, Integer)
            ' KessanYmdStart and KessanYmdEnd are read as text, with the year in characters 1 to 4
            ' and the month in characters 6 and 7. A value not laid out that way makes the Long
            ' conversions throw, and the outer catch rethrows.
            Dim lngBaseZaimuShihyoKikanYearS As Long = CType(Mid(dtRenHojin(0).KessanYmdStart, 1, 4), Long)
            Dim lngBaseZaimuShihyoKikanYearE As Long = CType(Mid(dtRenHojin(0).KessanYmdEnd, 1, 4), Long)
            Dim lngBaseZaimuShihyoKikanMonth As Long = CType(Mid(dtRenHojin(0).KessanYmdEnd, 6, 2), Long)
            Dim lngMaxBaseKi As Long
            Dim lngMaxBaseYear As Long
            ' If the fiscal start year equals the base-date year, that year is the latest year.
            ' Otherwise the base date is moved back by as many months as the closing month's
            ' number and the resulting year is used.
            If lngBaseZaimuShihyoKikanYearS = lngBaseZaimuShihyoYear Then
                lngMaxBaseYear = lngBaseZaimuShihyoKikanYearS
            Else
                ' Example: with a base date in March of year Y and a closing month of 3, moving
                ' back three months lands in December of Y-1, so lngMaxBaseYear becomes Y-1.
                lngMaxBaseYear = DateAdd("m", lngBaseZaimuShihyoKikanMonth * -1, dtCalcKijyunYmd).Year
            End If
            ' The period number shifts by the year gap. With a start year Y, lngMaxBaseYear Y-1
            ' and KiSuu 20, lngMaxBaseKi is 19; a later year adds the gap instead, so Y+1 gives
            ' 21.
            If lngMaxBaseYear = lngBaseZaimuShihyoKikanYearS Then
                lngMaxBaseKi = CType(strKiSuu, Long)
            ElseIf lngMaxBaseYear < lngBaseZaimuShihyoKikanYearS Then
                lngMaxBaseKi = CType(strKiSuu, Long) - (lngBaseZaimuShihyoKikanYearS - lngMaxBaseYear)
            Else
                lngMaxBaseKi = CType(strKiSuu, Long) + (lngMaxBaseYear - lngBaseZaimuShihyoKikanYearS)
            End If

            ' Here both branches pass lngMaxBaseKi-4 and lngMaxBaseKi. Only the template key
            ' differs by adoption code, unlike the premise and statement sections, where the range
            ' itself moves.
            If strDataSaiyouKbnCd.Equals("1") Then
                strDisclaimer &= ReplaceParamText(strTempName, ".Txt02", (CType(lngMaxBaseKi, Integer) - 4).ToString, lngMaxBaseKi.ToString)       ''Disclaimer02
            Else
                strDisclaimer &= ReplaceParamText(strTempName, ".Txt03", (CType(lngMaxBaseKi, Integer) - 4).ToString, lngMaxBaseKi.ToString)       ''Disclaimer03
            End If

            ' intZaimusyohyou1PageCnt was set to 3 above, so the page reference line is added in
            ' every run of this method.
            If intZaimusyohyou1PageCnt <> 0 Then
                strDisclaimer &= vbCrLf
                strDisclaimer &= ReplaceParamText(strTempName, ".Txt05", strDisp財務諸表AND短縮版)   ''Disclaimer05
            End If

            strDisclaimer &= vbCrLf
            strDisclaimer &= ReplaceParamText(strTempName, ".Txt06", String.Empty)    ''Disclaimer06
            ' The indicator report gets the main table as both DataSource and SubData2, and the
            ' reduced sub table as SubData. CreateZaimuShihyoData fills both tables in the same
            ' row order.
            rptZaimuShihyoHyou.SubData = dtZaimuShihyoSub
            rptZaimuShihyoHyou.SubData2 = dtZaimuShihyo
            rptZaimuShihyoHyou.DataSource = dtZaimuShihyo
            rptZaimuShihyoHyou.PageTotal = pageTotal
            rptZaimuShihyoHyou.PageCnt = 5
            rptZaimuShihyoHyou.Disclaimer = strDisclaimer
            rptZaimuShihyoHyou.Run(False)

            AddPage(drpt, bolFirstPage, rptZaimuShihyoHyou)

            '役員退職金対策(概算版)
            Dim rptTaishokuKouseki As New rptTaishokuKouseki
            strTempName = "TaishokuKouseki"
            strDisclaimer = String.Empty
            strDisclaimer &= ReplaceParamText(strTempName, ".Txt01", strKijyungaku)     'Disclaimer01
            strDisclaimer &= vbCrLf
            ' The second line takes the tenure from row 0 of the built retirement data and the
            ' planned age in mintTaishokuYoteiAge, both set by MakeTaishokuData. That is why
            ' CreateTaishokuKousekiData has to succeed before this point.
            strDisclaimer &= ReplaceParamText(strTempName, ".Txt02", dTaishokuKouseki.TDTAISHOKUKOUSEKI(0).ZaininKikan, mintTaishokuYoteiAge, "", "")                                    'Disclaimer02


            ' Main data is the single officer row; sub data is the eight role rows copied from the
            ' role-setting master.
            rptTaishokuKouseki.DataSource = dTaishokuKouseki.TDTAISHOKUKOUSEKI
            rptTaishokuKouseki.SubData = dTaishokuKouseki.TDYAKUSHOKUSETTEITAIKOUSEKI
            rptTaishokuKouseki.PageTotal = pageTotal
            rptTaishokuKouseki.PageCnt = 7
            rptTaishokuKouseki.Disclaimer = strDisclaimer
            rptTaishokuKouseki.Run(False)
            AddPage(drpt, bolFirstPage, rptTaishokuKouseki)

            ''事業保障対策(概算版)
            Dim rptJigyoKani02 As New rptJigyoKanisiki02
            strTempName = "JigyoKani02"
            strDisclaimer = String.Empty
            ' This section uses only Txt01, with no substituted value.
            strDisclaimer &= ReplaceParamText(strTempName, ".Txt01", String.Empty)              'Disclaimer01
            ' Both selector values come from the single row added by GetRenkeiKingakuJigKaniCal,
            ' which sets them to 1 and 0. Row 0 exists whenever CreateJigyoKaniCalData has
            ' returned True.
            rptJigyoKani02.Shibo1Sel = CType(dsJigKani02(0).Shibo1Sel_So, Integer)
            rptJigyoKani02.Shibo2Sel = CType(dsJigKani02(0).Shibo2Sel_So, Integer)
            rptJigyoKani02.DataSource = dsJigKani02
            rptJigyoKani02.PageTotal = pageTotal
            rptJigyoKani02.PageCnt = 8
            rptJigyoKani02.Disclaimer = strDisclaimer
            rptJigyoKani02.Run(False)
            AddPage(drpt, bolFirstPage, rptJigyoKani02)

            'プレビュー
            Dim frmPre As New frmPreview
            ' Only the merged Document of the cover report is shown. After the modal preview
            ' closes, the form is disposed and the method falls through to return True.
            frmPre.Viewer1.Document = drpt.Document
            frmPre.ShowDialog()
            frmPre.Dispose()

        Catch ex As Exception
            Throw ex
        End Try

        Return True

    End Function
    ''' <summary>
    ''' The first call makes the given section the base report and sets the flag; later calls add
    ''' the section's pages to the base report's Document. Both the base report and the flag are
    ''' ByRef, so the caller's variables change. In funcOmakaseReport the cover is assigned
    ''' directly, so every call appends.
    ''' </summary>
    Private Sub AddPage(ByRef rrptTop As DataDynamics.ActiveReports.ActiveReport, _
                        ByRef rbolTop As Boolean, _
                        ByVal vrptDetail As DataDynamics.ActiveReports.ActiveReport)

        If rbolTop = False Then
            rrptTop = vrptDetail
            rbolTop = True
        Else
            rrptTop.Document.Pages.AddRange(vrptDetail.Document.Pages)
        End If

    End Sub
#End Region

#Region "帳票データ作成"
    ''' <summary>
    ''' 利用証明書
    ''' </summary>
    ''' <param name="vprmFormParams"></param>
    ''' <param name="rdtRiyouShomei">出力データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateRiyouShomeiData(
                                             ByVal vprmFormParams As FormParams _
                                           , ByRef rdtRiyouShomei As dstRptRiyouShomei.TDRIYOUSHOMEIDataTable _
                                           ) As Boolean
        Try
            ' Replaces the caller's table with the fetched one, narrowing the analysis serial to
            ' Integer for this query. Nothing returns False; an empty table shows an error box and
            ' returns False.
            rdtRiyouShomei = basRptRiyouShomei.funcSelectRptRiyouShomei(vprmFormParams.strLicenseNo, CType(vprmFormParams.decBunsekiRenban, Integer))
            '取得失敗
            If rdtRiyouShomei Is Nothing Then
                Return False
            End If

            '該当データなし
            If rdtRiyouShomei.Rows.Count = 0 Then
                MessageBox.Show("利用証明書データが取得できませんでした。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 表紙データ作成
    ''' </summary>
    ''' <param name="rdtHyoshi">出力データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateHyoshiData(ByRef rdtHyoshi As dstRptHyoshi.TDJIMUSHODataTable) As Boolean

        Try
            ' The fetched office table replaces the caller's table and becomes the cover's data.
            ' An empty result is reported to the user and stops the report.
            rdtHyoshi = basHyosi.funcSelectHyoshi()
            '取得失敗
            If rdtHyoshi Is Nothing Then
                Return False
            End If

            '該当データなし
            If rdtHyoshi.Rows.Count = 0 Then
                MessageBox.Show("税理士事務所データが取得できませんでした。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            '目次
            Dim strMokuji As String = String.Empty
            strMokuji = "■前提条件"
            strMokuji &= vbCrLf
            strMokuji &= "■財務諸表要旨"
            strMokuji &= vbCrLf
            strMokuji &= "■財務指標"
            strMokuji &= vbCrLf
            strMokuji &= "■事業保障対策シミュレーション"
            strMokuji &= vbCrLf
            strMokuji &= "■役員退職金対策シミュレーション"

        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 前提条件出力
    ''' </summary>
    ''' <param name="vprmFormParams"></param>
    ''' <param name="rdsZenteiMain">出力データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateZenteiJokenData(
                                            ByVal vprmFormParams As FormParams _
                                          , ByRef rdsZenteiMain As dstRptZenteiMain _
                                          ) As Boolean

        Try
            ' Nothing from the select is the only failure checked here; an empty dataset is passed
            ' on and the premise section is run with it.
            rdsZenteiMain = basRptZenteiMain.funcSelectRptZenteiData(vprmFormParams.strLicenseNo, _
                                                                     vprmFormParams.decBunsekiRenban)
            '取得失敗
            If rdsZenteiMain Is Nothing Then
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 財務要旨出力
    ''' </summary>
    ''' <param name="vprmFormParams"></param>
    ''' <param name="rdsZaimusyohyou">出力データ</param>
    ''' <returns>Bool</returns>
    ''' <remarks></remarks>
    Private Function CreateZaimuYoushiData(
                                            ByVal vprmFormParams As FormParams _
                                          , ByRef rdsZaimusyohyou As dstRptZaimusyohyou _
                                          ) As Boolean

        Try
            ' Both statement tables must have rows. The Or test rejects the dataset when either
            ' ZAIMUSYOHYOU1 or ZAIMUSYOHYOU2 is empty, since each one feeds its own section.
            rdsZaimusyohyou = basRptZaimusyohyou.funcSelectRptZaimusyohyou1Data(vprmFormParams.strLicenseNo, _
                                                                                vprmFormParams.decBunsekiRenban)
            '取得失敗
            If rdsZaimusyohyou Is Nothing Then
                Return False
            End If

            If rdsZaimusyohyou.ZAIMUSYOHYOU1.Rows.Count = 0 Or rdsZaimusyohyou.ZAIMUSYOHYOU2.Rows.Count = 0 Then
                MessageBox.Show("財務情報データが取得できませんでした。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 財務指標出力用データ取得処理.
    ''' </summary>
    ''' <param name="vprmFormParams">画面パラメータ</param>
    ''' <param name="rdtGetRptZaimuShihyoMei">財務指標主データ</param>
    ''' <param name="rdtGetRptZaimuShihyoMeiSub">財務指標Subデータ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateZaimuShihyoData( _
                                            ByVal vprmFormParams As FormParams _
                                          , ByRef rdtGetRptZaimuShihyoMei _
                                            As dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable _
                                          , ByRef rdtGetRptZaimuShihyoMeiSub _
                                            As dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBDataTable _
                                          ) As Boolean

        Dim drCreateDataZaiShoMei As dstRptZaimuShihyo.TDZAIMUSHIHYOMEIRow
        Dim dtrDataZaimuShihyoMei As dstZaiBunseki.TDZAIMUSHIHYOMEIRow
        Dim drCreateDataZaiShoMeiSub As dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBRow
        Dim dtBunsekiH As dstZaiBunseki.TDBUNSEKIHDataTable
        Dim dtGyoushu As dstZaiBunseki.TMGYOUSHUDataTable
        Dim dtJuugyouinsu As dstZaiBunseki.TMJUUGYOUINSUDataTable
        Dim dtRnKImonth As dstZaiBunseki.TDRENKEIKIMONTHDataTable
        Dim strDispKi() As String
        Dim dtRenHojin As dstZaiBunseki.TDRENKEIHOUJINDataTable        '連携法人
        Dim dtRenKingakuBS As dstZaiBunseki.TDRENKEIKINGAKUDataTable   '連携金額BS
        Dim dtRenKingakuPL As dstZaiBunseki.TDRENKEIKINGAKUDataTable   '連携金額PL
        Dim dtRenHojin2 As dstKomInfo.TDRENKEIHOUJINDataTable          '連携法人2
        Dim dtZaiBunseki As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable    '財務指標明細
        Dim dtZaiSho As dstZaiBunseki.TMZAIMUSHIHYODataTable           '財務指標
        Dim dtZaiShoKbn As dstZaiBunseki.TMZAIMUSHIHYOKBNDataTable     '財務指標区分

        Dim intStartKi As Integer

        Dim strGyoushuCd As String
        Dim strGyoushuNm As String
        Dim strJuugyouinsuCd As String
        Try

            ' strDispKi gets five slots, 0 to 4, which GetZaimuShihyoKiSuu fills with period
            ' labels from the display base period back four periods.
            intStartKi = 0
            ReDim strDispKi(4)

            '業種マスタSelect
            dtGyoushu = basZaiBunseki.Select_tmGyoushu()
            If dtGyoushu Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtGyoushu.Rows.Count = 0 Then
                Throw New Exception("業種マスタが存在しません。")
            End If

            '従業員数マスタSelect
            dtJuugyouinsu = basZaiBunseki.Select_tmJuugyouinsu()
            If dtJuugyouinsu Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtJuugyouinsu.Rows.Count = 0 Then
                Throw New Exception("従業員数マスタが存在しません。")
            End If

            ''財務指標区分Select
            dtZaiShoKbn = basZaiBunseki.Select_tmZaimuShihyoKbn()
            If dtZaiShoKbn Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtZaiShoKbn.Rows.Count = 0 Then
                Throw New Exception("財務指標区分マスタが存在しません。")
            End If

            ''財務指標Select
            dtZaiSho = basZaiBunseki.Select_tmZaimuShihyo()
            If dtZaiSho Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtZaiSho.Rows.Count = 0 Then
                Throw New Exception("財務指標マスタが存在しません。")
            End If


            '分析連携期別月数データSelect
            dtRnKImonth = basZaiBunseki.Select_tdRenkeiKiMonth(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban)
            If dtRnKImonth Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtRnKImonth.Rows.Count = 0 Then
                Throw New Exception("分析連携期別月数データが存在しません。")
            End If

            '分析ヘッダーSelect
            dtBunsekiH = basZaiBunseki.Select_tdBunsekiH(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban)
            If dtBunsekiH Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtBunsekiH.Rows.Count = 0 Then
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            '連携法人Select
            dtRenHojin = basZaiBunseki.Select_tdRenkeiHoujin(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2")
            If dtRenHojin Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtRenHojin.Rows.Count = 0 Then
                Throw New Exception("分析連携法人データが存在しません。")
            End If

            ''分析連携金額BS、PLSelect
            dtRenKingakuBS = basZaiBunseki.Select_tdRenkeiKingaku(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2", "1", dtBunsekiH(0).KityuDataSaiyouKbnCd, vprmFormParams.strKinGakuTaniCd)
            If dtRenKingakuBS Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtRenKingakuBS.Rows.Count = 0 Then
                Throw New Exception("分析連携金額データが存在しません。")
            End If
            ' Stored in the module field that several calls inside MakeDataTble_ZaimuShihyoMei
            ' receive, so it must be loaded before that call.
            mdtRenKgBS = basZaiBunseki.Select_tdRenkeiKingaku(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2", "1", dtBunsekiH(0).KityuDataSaiyouKbnCd, vprmFormParams.strKinGakuTaniCd)
            If mdtRenKgBS Is Nothing Then
                '取得失敗
                Return False
            ElseIf mdtRenKgBS.Rows.Count = 0 Then
                Throw New Exception("分析連携金額データが存在しません。")
            End If

            dtRenKingakuPL = basZaiBunseki.Select_tdRenkeiKingaku(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2", "2", dtBunsekiH(0).KityuDataSaiyouKbnCd, vprmFormParams.strKinGakuTaniCd)
            If dtRenKingakuPL Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtRenKingakuPL.Rows.Count = 0 Then
                Throw New Exception("分析連携金額データが存在しません。")
            End If

            ''連携法人Select2
            dtRenHojin2 = basKomInfo.Select_tdRenkeiHoujin(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2")
            If dtRenHojin2 Is Nothing Then
                '取得失敗
                Return False
            End If

            ' Both base periods are outputs of GetZaimuShihyoKiSuu, which also sets mintStartNen.
            ' The call has to come before SetGyoushubetsuHyoujunchi, which reads that field.
            Dim intDispBaseKi As Integer = 0
            Dim intZaiBaseKi As Integer = 0
            '財務指標用の期数取得
            GetZaimuShihyoKiSuu( _
                                vprmFormParams _
                              , dtRenHojin _
                              , dtRnKImonth _
                              , dtBunsekiH _
                              , intDispBaseKi _
                              , intZaiBaseKi _
                              , strDispKi _
                              )

            ' The industry and headcount codes come from the basKomInfo corporation row and the
            ' industry name from the basZaiBunseki row. All three are trimmed, because the codes
            ' are used as filter values and equality tests.
            strGyoushuCd = dtRenHojin2(0).GyoushuCd.Trim
            strGyoushuNm = dtRenHojin(0).GyoushuNm.Trim
            strJuugyouinsuCd = dtRenHojin2(0).JuugyouinsuCd.Trim

            ' Rows come out one per category in the order of dtZaiShoKbn. That is why the loop
            ' below can index dtZaiShoKbn with the same counter as the built rows.
            dtZaiBunseki = MakeDataTble_ZaimuShihyoMei( _
                                    vprmFormParams _
                                    , intDispBaseKi _
                                    , intZaiBaseKi _
                                    , dtBunsekiH(0).HoujinPlSelKbnCd _
                                    , dtRenKingakuBS _
                                    , dtRenKingakuPL _
                                    , dtZaiShoKbn _
                                    , dtZaiSho _
                                    )

            ''業種別標準値設定
            SetGyoushubetsuHyoujunchi(strGyoushuCd, strJuugyouinsuCd, mintStartNen, dtZaiSho, dtZaiBunseki)

            ' Each built row is copied twice. The main row adds identity, names and the industry
            ' fields; the sub row repeats only the category, periods, calculated values and
            ' standard values.
            For intLoop As Integer = 0 To dtZaiBunseki.Rows.Count - 1
                drCreateDataZaiShoMei = rdtGetRptZaimuShihyoMei.NewTDZAIMUSHIHYOMEIRow
                drCreateDataZaiShoMeiSub = rdtGetRptZaimuShihyoMeiSub.NewTDZAIMUSHIHYOMEISUBRow
                dtrDataZaimuShihyoMei = dtZaiBunseki(intLoop)
                With drCreateDataZaiShoMei
                    .LicenseNo = vprmFormParams.strLicenseNo
                    .BunsekiRenban = vprmFormParams.decBunsekiRenban
                    .RenkeiEditKbnCd = "2"
                    .ZaimuShihyoKbn = dtrDataZaimuShihyoMei.ZaimuShihyoKbn
                    ' The category's group name is put in front of the indicator label. This
                    ' relies on row intLoop of dtZaiShoKbn being the source of row intLoop of
                    ' dtZaiBunseki.
                    .ZaimuShihyouNml = dtZaiShoKbn(intLoop).ObjGrpNm & dtrDataZaimuShihyoMei.ZaimuShihyouNml
                    .Keisanchi1Nml = dtrDataZaimuShihyoMei.Keisanchi1Nml
                    .Keisanchi2Nml = dtrDataZaimuShihyoMei.Keisanchi2Nml
                    .Keisanchi3Nml = dtrDataZaimuShihyoMei.Keisanchi3Nml
                    .SanshutsuchiNml = dtrDataZaimuShihyoMei.SanshutsuchiNml
                    .GyoushubetsuHyoujunchiNml = dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchiNml
                    .KiSuu_5 = dtrDataZaimuShihyoMei.KiSuu_5
                    .Sanshutsuchi_5 = dtrDataZaimuShihyoMei.Sanshutsuchi_5
                    ' Standard values are held as strings. An empty string, which is what remains
                    ' when no master row matched, becomes a null column. Any other text is
                    ' converted to Decimal, which throws if it is not numeric.
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_5) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_5) Then
                        .SetGyoushubetsuHyoujunchi_5Null()
                    Else
                        .GyoushubetsuHyoujunchi_5 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_5, Decimal)
                    End If
                    .KiSuu_4 = dtrDataZaimuShihyoMei.KiSuu_4
                    .Sanshutsuchi_4 = dtrDataZaimuShihyoMei.Sanshutsuchi_4
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_4) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_4) Then
                        .SetGyoushubetsuHyoujunchi_4Null()
                    Else
                        .GyoushubetsuHyoujunchi_4 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_4, Decimal)
                    End If
                    .KiSuu_3 = dtrDataZaimuShihyoMei.KiSuu_3
                    .Sanshutsuchi_3 = dtrDataZaimuShihyoMei.Sanshutsuchi_3
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_3) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_3) Then
                        .SetGyoushubetsuHyoujunchi_3Null()
                    Else
                        .GyoushubetsuHyoujunchi_3 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_3, Decimal)
                    End If
                    .KiSuu_2 = dtrDataZaimuShihyoMei.KiSuu_2
                    .Sanshutsuchi_2 = dtrDataZaimuShihyoMei.Sanshutsuchi_2
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_2) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_2) Then
                        .SetGyoushubetsuHyoujunchi_2Null()
                    Else
                        .GyoushubetsuHyoujunchi_2 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_2, Decimal)
                    End If
                    .KiSuu_1 = dtrDataZaimuShihyoMei.KiSuu_1
                    .Sanshutsuchi_1 = dtrDataZaimuShihyoMei.Sanshutsuchi_1
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_1) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_1) Then
                        .SetGyoushubetsuHyoujunchi_1Null()
                    Else
                        .GyoushubetsuHyoujunchi_1 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_1, Decimal)
                    End If
                    .JugyoinChuBunruiKbn = "1"
                    .GyoushuCd = strGyoushuCd
                    .GyoushuNm = strGyoushuNm
                End With

                ' The main row is added before the sub row is filled. Both tables end with as many
                ' rows as dtZaiBunseki.
                rdtGetRptZaimuShihyoMei.Rows.Add(drCreateDataZaiShoMei)

                With drCreateDataZaiShoMeiSub
                    .ZaimuShihyoKbn = dtrDataZaimuShihyoMei.ZaimuShihyoKbn
                    .KiSuu_5 = dtrDataZaimuShihyoMei.KiSuu_5
                    .Sanshutsuchi_5 = dtrDataZaimuShihyoMei.Sanshutsuchi_5
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_5) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_5) Then
                        .SetGyoushubetsuHyoujunchi_5Null()
                    Else
                        .GyoushubetsuHyoujunchi_5 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_5, Decimal)
                    End If
                    .KiSuu_4 = dtrDataZaimuShihyoMei.KiSuu_4
                    .Sanshutsuchi_4 = dtrDataZaimuShihyoMei.Sanshutsuchi_4
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_4) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_4) Then
                        .SetGyoushubetsuHyoujunchi_4Null()
                    Else
                        .GyoushubetsuHyoujunchi_4 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_4, Decimal)
                    End If
                    .KiSuu_3 = dtrDataZaimuShihyoMei.KiSuu_3
                    .Sanshutsuchi_3 = dtrDataZaimuShihyoMei.Sanshutsuchi_3
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_3) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_3) Then
                        .SetGyoushubetsuHyoujunchi_3Null()
                    Else
                        .GyoushubetsuHyoujunchi_3 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_3, Decimal)
                    End If
                    .KiSuu_2 = dtrDataZaimuShihyoMei.KiSuu_2
                    .Sanshutsuchi_2 = dtrDataZaimuShihyoMei.Sanshutsuchi_2
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_2) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_2) Then
                        .SetGyoushubetsuHyoujunchi_2Null()
                    Else
                        .GyoushubetsuHyoujunchi_2 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_2, Decimal)
                    End If
                    .KiSuu_1 = dtrDataZaimuShihyoMei.KiSuu_1
                    .Sanshutsuchi_1 = dtrDataZaimuShihyoMei.Sanshutsuchi_1
                    If IsDBNull(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_1) _
                        Or String.IsNullOrEmpty(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_1) Then
                        .SetGyoushubetsuHyoujunchi_1Null()
                    Else
                        .GyoushubetsuHyoujunchi_1 = CType(dtrDataZaimuShihyoMei.GyoushubetsuHyoujunchi_1, Decimal)
                    End If
                End With

                rdtGetRptZaimuShihyoMeiSub.Rows.Add(drCreateDataZaiShoMeiSub)
            Next

        Catch ex As Exception
            Throw ex
        End Try

        Return True

    End Function

    ''' <summary>
    ''' 事業保証出力データ取得処理.
    ''' </summary>
    ''' <param name="vprmFormParams">画面Param</param>
    ''' <param name="rdtGetJigyoKani">事業保証データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateJigyoKaniData(
                                         ByVal vprmFormParams As FormParams _
                                       , ByRef rdtGetJigyoKani _
                                         As dstRptJigKani.TDJIGYOHOSHOKANIDataTable _
                                       ) As Boolean
        ' Delegates to GetRenkeiKingakuJigKani, which adds one four-formula guarantee row to the
        ' caller's table; its False result is passed straight back.
        Try

            '連携金額デーブルデータ取得.
            If Not GetRenkeiKingakuJigKani(vprmFormParams, rdtGetJigyoKani) Then
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    Private Function CreateJigyoKaniCalData(
                                         ByVal vprmFormParams As FormParams _
                                       , ByRef rdtGetJigyoKani _
                                         As dstRptJigKani02.TDJIGYOHOSHOKANICALDataTable _
                                       ) As Boolean

        ' Delegates to GetRenkeiKingakuJigKaniCal, which adds one combined estimate row to the
        ' caller's table. funcOmakaseReport later reads row 0 of it for the selector values.
        Try
            '連携金額デーブルデータ取得.
            If Not GetRenkeiKingakuJigKaniCal(vprmFormParams, rdtGetJigyoKani) Then
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 役員退職金情報出力
    ''' </summary>
    ''' <param name="vprmFormParams"></param>
    ''' <param name="rdsGetTaishokuKouseki">出力データ</param>
    ''' <returns>Bool</returns>
    ''' <remarks></remarks>
    Private Function CreateTaishokuKousekiData(
                                            ByVal vprmFormParams As FormParams _
                                          , ByRef rdsGetTaishokuKouseki As dstRptTaishokuKouseki _
                                          ) As Boolean

        '連携金額取得・設定.
        Try
            Dim dtTaishokuKouseki As dstTaishoku01.TDTAISHOKUKOUSEKIDataTable
            ' Officer data is selected with type 2 and the amount unit. An empty result means no
            ' officer is registered; that is shown as an information message and stops the report.
            dtTaishokuKouseki = basTaishoku01.Select_tdTaishokuKouseki(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2", vprmFormParams.strKinGakuTaniCd, "1")
            If dtTaishokuKouseki Is Nothing Then
                Return False
            ElseIf dtTaishokuKouseki.Rows.Count = 0 Then
                MessageBox.Show("役員情報が未登録のため、本機能を起動することはできません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ''役職設定マスタSelect
            Dim dtYakushokuSettei As dstTaishoku01.TMYAKUSHOKUSETTEIDataTable
            ' The role-setting master is only checked for Nothing here. MakeTaishokuData then
            ' reads its rows 0 to 7.
            dtYakushokuSettei = basTaishoku01.Select_tmYakushokuSettei()
            If dtYakushokuSettei Is Nothing Then
                '取得失敗
                Return False
            End If

            ''役員退職金情報設定
            If Not MakeTaishokuData(vprmFormParams, dtTaishokuKouseki, dtYakushokuSettei, rdsGetTaishokuKouseki) Then
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 財務共通帳票データ作成
    ''' </summary>
    ''' <param name="vprmFormParams"></param>
    ''' <param name="rdtZaiKyoukaKani">出力データ</param>
    ''' <returns>Bool</returns>
    ''' <remarks></remarks>
    Private Function CreateZaimuKyoukaKaniData(ByVal vprmFormParams As FormParams,
                                               ByRef rdtZaiKyoukaKani As dstRptZaiKyoukaKani.TDRPTZAIKYOUKAKANIDataTable) As Boolean

        '連携金額デーブルデータ取得.
        Try
            ' Delegates to GetRenkeiKingakuZaimuKani, which runs three value-choice passes and
            ' adds five comparison rows to the caller's table.
            If Not GetRenkeiKingakuZaimuKani(vprmFormParams, rdtZaiKyoukaKani) Then
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function
#End Region

#Region "連携金額データ取得（事業保障対策）"
    ''' <summary>
    ''' 概算版：連携金額データ読込処理
    ''' </summary>
    ''' <param name="vprmFormParams">画面パラメータ</param>
    ''' <param name="rdtGetJigyoKani">事業保証計算書・項目データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetRenkeiKingakuJigKani(
                                          ByVal vprmFormParams As FormParams _
                                        , ByRef rdtGetJigyoKani _
                                          As dstRptJigKani.TDJIGYOHOSHOKANIDataTable
                                        ) As Boolean


        Dim drnewRow As dstRptJigKani.TDJIGYOHOSHOKANIRow
        Dim drGetRyudoFusai() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetFusaiSoGaku() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetKoteiFusai() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetRyudoShisan() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetJugyoinKyuyo() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetUriageDaka() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow

        Dim dtCalcKmkKingakuBS As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
        Dim dtCalcKmkKingakuPL As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
        Dim dtBunsekiH As dstJigHoshou01.TDBUNSEKIHEDDataTable
        Dim intHoujinPlSelKbnCd As Integer

        Dim dec税率 As Decimal
        Dim dec法人税等 As Decimal
        Dim strKmkCdJugyoinKyuyo As String
        Dim strKmkCdUriageDaka As String

        Try
            ''連携金額計算処理
            dtCalcKmkKingakuBS = New dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
            dtCalcKmkKingakuPL = New dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
            dtBunsekiH = New dstJigHoshou01.TDBUNSEKIHEDDataTable
            dec法人税等 = Decimal.Zero
            intHoujinPlSelKbnCd = 0
            strKmkCdJugyoinKyuyo = String.Empty
            strKmkCdUriageDaka = String.Empty

            ' Item amounts are calculated by CalcKmkKingaku.CalcKmkKmk, with type 1 for the
            ' balance sheet and 2 for the P&L, using the module's years-of-use and value-choice
            ' settings. A False from either call ends the method.
            If Not CalcKmkKingaku.CalcKmkKmk("1", strSiyouNensu, strSiyouti, vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, vprmFormParams.strKinGakuTaniCd, dtCalcKmkKingakuBS, False) Then
                Return False
            End If
            If Not CalcKmkKingaku.CalcKmkKmk("2", strSiyouNensu, strSiyouti, vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, vprmFormParams.strKinGakuTaniCd, dtCalcKmkKingakuPL, False) Then
                Return False
            End If

            '分析ヘッダーSelect
            dtBunsekiH = basJigHoshou01.Select_tdBunsekiH(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban)
            If dtBunsekiH Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtBunsekiH.Rows.Count = 0 Then
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            ''法人PL選択区分
            If dtBunsekiH(0).HoujinPlSelKbnCd.Equals("3") Or _
               dtBunsekiH(0).HoujinPlSelKbnCd.Equals("4") Or _
               dtBunsekiH(0).HoujinPlSelKbnCd.Equals("5") Then
                ' P&L layout class: header codes 3, 4 and 5 map to 1, code 6 to 2, and every other
                ' code to 3. Below, only class 2 changes the P&L item codes.
                intHoujinPlSelKbnCd = 1
            ElseIf dtBunsekiH(0).HoujinPlSelKbnCd.Equals("6") Then
                intHoujinPlSelKbnCd = 2
            Else
                intHoujinPlSelKbnCd = 3
            End If

            'Select処理.
            With dtCalcKmkKingakuBS
                ' Balance-sheet items are picked by code (18, 21, 19 and 7). Each Select result is
                ' later indexed at 0, so a table without one of these codes raises an exception,
                ' and the catch rethrows it.
                drGetRyudoFusai = .Select("KmkCd = " & DBConvert.SetSQLStr("18"), "")
                drGetFusaiSoGaku = .Select("KmkCd = " & DBConvert.SetSQLStr("21"), "")
                drGetKoteiFusai = .Select("KmkCd = " & DBConvert.SetSQLStr("19"), "")
                drGetRyudoShisan = .Select("KmkCd = " & DBConvert.SetSQLStr("7"), "")
            End With

            ' Class 2 uses codes 7 and 5 for staff pay and sales, while classes 1 and 3 both use
            ' 12 and 1. The filters are built with DBConvert.SetSQLStr and passed to
            ' DataTable.Select.
            Select Case intHoujinPlSelKbnCd
                Case 2
                    ''医療法人２号
                    strKmkCdJugyoinKyuyo = "KmkCd = " & DBConvert.SetSQLStr("7")
                    strKmkCdUriageDaka = "KmkCd = " & DBConvert.SetSQLStr("5")
                Case Else
                    strKmkCdJugyoinKyuyo = "KmkCd = " & DBConvert.SetSQLStr("12")
                    strKmkCdUriageDaka = "KmkCd = " & DBConvert.SetSQLStr("1")
            End Select

            With dtCalcKmkKingakuPL
                drGetJugyoinKyuyo = .Select(strKmkCdJugyoinKyuyo)
                drGetUriageDaka = .Select(strKmkCdUriageDaka)
            End With

            '単位換算.
            Dim decRyudoFusai As Decimal = Decimal.Zero
            Dim decJugyoinKyuyo As Decimal = Decimal.Zero
            Dim decFusaiSoGaku As Decimal = Decimal.Zero
            Dim decUriageDaka12Tsuki As Decimal = Decimal.Zero
            Dim decKoteiFusai As Decimal = Decimal.Zero
            Dim decRyudoShisan As Decimal = Decimal.Zero

            ' Every input amount passes through ChgTaniKingaku with the screen's unit code before
            ' the formulas run, so all four formulas work in the same unit.
            decRyudoFusai = ChgTaniKingaku(drGetRyudoFusai(0).Kingaku, vprmFormParams.strKinGakuTaniCd)
            decJugyoinKyuyo = ChgTaniKingaku(drGetJugyoinKyuyo(0).Kingaku, vprmFormParams.strKinGakuTaniCd)
            decFusaiSoGaku = ChgTaniKingaku(drGetFusaiSoGaku(0).Kingaku, vprmFormParams.strKinGakuTaniCd)
            ' Monthly sales are annual sales divided by 12 and passed through MathFloor with zero
            ' digits before unit conversion. Formula 2 multiplies the monthly figure back by 12,
            ' so any fraction dropped here is not recovered.
            decUriageDaka12Tsuki = ChgTaniKingaku(MathFloor(drGetUriageDaka(0).Kingaku / 12, 0), vprmFormParams.strKinGakuTaniCd)
            decKoteiFusai = ChgTaniKingaku(drGetKoteiFusai(0).Kingaku, vprmFormParams.strKinGakuTaniCd)
            decRyudoShisan = ChgTaniKingaku(drGetRyudoShisan(0).Kingaku, vprmFormParams.strKinGakuTaniCd)

            ''法人税等考慮
            dec税率 = 1 - (vprmFormParams.decJikkouZeiRitu / 100)
            If dec税率 <> Decimal.Zero Then
                ' Same factor as in funcOmakaseReport, then passed to AdjustToMaxMin with 2 and 2.
                ' That result is used in all four formulas and stored unconverted as each
                ' HoujinKoryoGaku.
                dec法人税等 = AdjustToMaxMin(MathFloor(Decimal.One / dec税率, 2), 2, 2)
            End If

            ''必要保証額
            Dim decHoshou1 As Decimal = Decimal.Zero
            Dim decHoshou2 As Decimal = Decimal.Zero
            Dim decHoshou3 As Decimal = Decimal.Zero
            Dim decHoshou4 As Decimal = Decimal.Zero
            ' Formula 1 is current liabilities times the tax factor plus total staff pay. With
            ' factor 1.42, liabilities 1,000 and pay 300 give 1,420 + 300 = 1,720 before
            ' AdjustToMaxMin. Each formula turns a negative result into zero.
            decHoshou1 = AdjustToMaxMin((decRyudoFusai * dec法人税等) + decJugyoinKyuyo, mintKeta)
            If decHoshou1 < Decimal.Zero Then
                decHoshou1 = Decimal.Zero
            End If
            ' Formula 2 is total liabilities times the factor plus twelve months of sales.
            ' Liabilities 500, factor 1.42 and monthly sales 100 give 710 + 1,200 = 1,910.
            decHoshou2 = AdjustToMaxMin(MathFloor((decFusaiSoGaku * dec法人税等) + (decUriageDaka12Tsuki * 12), 0), mintKeta)
            If decHoshou2 < Decimal.Zero Then
                decHoshou2 = Decimal.Zero
            End If
            ' Formula 3 adds fixed liabilities to current liabilities before applying the factor,
            ' then adds staff pay. Liabilities 1,000 and 200 with factor 1.42 and pay 300 give
            ' 1,704 + 300 = 2,004.
            decHoshou3 = AdjustToMaxMin(MathFloor(((decRyudoFusai + decKoteiFusai) * dec法人税等) + decJugyoinKyuyo, 0), mintKeta)
            If decHoshou3 < Decimal.Zero Then
                decHoshou3 = Decimal.Zero
            End If
            ' Formula 4 is total liabilities less current assets, times the factor. When current
            ' assets exceed total liabilities the product is negative and becomes zero.
            decHoshou4 = AdjustToMaxMin(MathFloor((decFusaiSoGaku - decRyudoShisan) * dec法人税等, 0), mintKeta)
            If decHoshou4 < Decimal.Zero Then
                decHoshou4 = Decimal.Zero
            End If

            Dim decSaikoHoshouGaku As Decimal = Decimal.Zero    '最高必要保証額
            Dim decHeikinHoshouGaku As Decimal = Decimal.Zero   '平均必要保証額
            Dim decSaiteiHoshouGaku As Decimal = Decimal.Zero   '最低必要保証額
            ' Highest, average and lowest of the four results after clamping. With 1,720, 1,910, 0
            ' and 200, the highest is 1,910, the lowest is 0, and the average is 3,830 / 4 = 957.5
            ' before MathFloor with zero digits.
            decSaikoHoshouGaku = Math.Max(Math.Max(decHoshou1, decHoshou2), Math.Max(decHoshou3, decHoshou4))
            decHeikinHoshouGaku = MathFloor((decHoshou1 + decHoshou2 + decHoshou3 + decHoshou4) / 4, 0)
            decSaiteiHoshouGaku = Math.Min(Math.Min(decHoshou1, decHoshou2), Math.Min(decHoshou3, decHoshou4))

            ''Merge
            With rdtGetJigyoKani
                drnewRow = .NewTDJIGYOHOSHOKANIRow
                With drnewRow
                    .LicenseNo = vprmFormParams.strLicenseNo
                    .BunsekiRenban = vprmFormParams.decBunsekiRenban
                    .RenkeiEditKbnCd = "2"
                    .ShiyouNensuCd = strSiyouNensu
                    .ShiyouchiCd = strSiyouti
                    ' Each stored amount passes through ChgYenTaniKingaku with the screen's unit
                    ' code and then ChgTaniKingaku with code 2. The tax factor and the month count
                    ' of 12 are stored as they are.
                    .Cal1RyudoFusai = ChgTaniKingaku(ChgYenTaniKingaku(decRyudoFusai, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal1HoujinKoryoGaku = dec法人税等
                    .Cal1JugyoinKyuyoSoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decJugyoinKyuyo, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal1HitsuyoHoshoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decHoshou1, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal2FusaiSoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decFusaiSoGaku, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal2HoujinKoryoGaku = dec法人税等
                    .Cal2UriageDaka = ChgTaniKingaku(ChgYenTaniKingaku(decUriageDaka12Tsuki, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal2HitsuyoTsukisu = 12
                    .Cal2HitsuyoHoshoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decHoshou2, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal3RyudoFusai = ChgTaniKingaku(ChgYenTaniKingaku(decRyudoFusai, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal3KoteiFusai = ChgTaniKingaku(ChgYenTaniKingaku(decKoteiFusai, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal3HoujinKoryoGaku = dec法人税等
                    .Cal3JugyoinKyuyoSoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decJugyoinKyuyo, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal3HitsuyoHoshoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decHoshou3, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal4FusaiSoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decFusaiSoGaku, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal4RyudoShisan = ChgTaniKingaku(ChgYenTaniKingaku(decRyudoShisan, vprmFormParams.strKinGakuTaniCd), "2")
                    .Cal4HoujinKoryoGaku = dec法人税等
                    .Cal4HitsuyoHoshoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decHoshou4, vprmFormParams.strKinGakuTaniCd), "2")
                    .SaikoHoshoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decSaikoHoshouGaku, vprmFormParams.strKinGakuTaniCd), "2")
                    .HeikinHoshoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decHeikinHoshouGaku, vprmFormParams.strKinGakuTaniCd), "2")
                    .SaiteiHoshoGaku = ChgTaniKingaku(ChgYenTaniKingaku(decSaiteiHoshouGaku, vprmFormParams.strKinGakuTaniCd), "2")
                    ' All four formulas are marked as selected with the value 1.
                    .SentakuShiki1 = Decimal.One
                    .SentakuShiki2 = Decimal.One
                    .SentakuShiki3 = Decimal.One
                    .SentakuShiki4 = Decimal.One
                End With
                .Rows.Add(drnewRow)
            End With

            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 概算版：連携金額データ読込処理
    ''' </summary>
    ''' <param name="vprmFormParams">画面パラメータ</param>
    ''' <param name="rdtGetJigyoKani">事業保証計算書・項目データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetRenkeiKingakuJigKaniCal(
                                          ByVal vprmFormParams As FormParams _
                                        , ByRef rdtGetJigyoKani _
                                          As dstRptJigKani02.TDJIGYOHOSHOKANICALDataTable
                                        ) As Boolean


        Dim drnewRow As dstRptJigKani02.TDJIGYOHOSHOKANICALRow
        Dim drGetRenHojin As dstJigHoshou04.TDRENKEIKINGAKURow()
        Dim drGetRenKojin As dstJigHoshou04.TDRENKEIKINGAKURow()
        Dim drGetRenHojinFusai As dstJigHoshou04.TDRENKEIKINGAKURow()
        Dim dtRenKingakuBS As dstJigHoshou04.TDRENKEIKINGAKUDataTable
        Dim dtRenKingakuPL As dstJigHoshou04.TDRENKEIKINGAKUDataTable
        Dim dtBunsekiH As dstJigHoshou04.TDBUNSEKIHEDDataTable
        Dim dtDefault As dstOmakaseReport.TMDEFAULTVALUEDataTable
        Dim dtZaininNensu As dstOmakaseReport.TMZAININNENSUDataTable
        Dim dtTaishokuKouseki As dstTaishoku01.TDTAISHOKUKOUSEKIDataTable
        Dim dtYakushokuSettei As dstTaishoku01.TMYAKUSHOKUSETTEIDataTable

        Dim decArariekiRitu As Decimal
        Dim dec税率 As Decimal
        Dim dec法人税等 As Decimal

        Try
            ''分析連携金額BS,PLSelect
            dtRenKingakuBS = New dstJigHoshou04.TDRENKEIKINGAKUDataTable
            dtRenKingakuPL = New dstJigHoshou04.TDRENKEIKINGAKUDataTable
            dtBunsekiH = New dstJigHoshou04.TDBUNSEKIHEDDataTable
            dec法人税等 = Decimal.Zero
            dtDefault = New dstOmakaseReport.TMDEFAULTVALUEDataTable
            dtZaininNensu = New dstOmakaseReport.TMZAININNENSUDataTable

            '自社株概算連携金額データ取得処理.
            dtRenKingakuBS = basJigHoshou04.funcSelectRenkeiKingaku("1", vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban)
            If dtRenKingakuBS Is Nothing Then
                '取得失敗
                Return False
            End If

            '自社株概算連携金額データ取得
            dtRenKingakuPL = basJigHoshou04.funcSelectRenkeiKingaku("2", vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban)
            If dtRenKingakuPL Is Nothing Then
                '取得失敗
                Return False
            End If

            ''分析ヘッダーSelect
            dtBunsekiH = basJigHoshou04.Select_tdBunsekiH(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban)
            If dtBunsekiH Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtBunsekiH.Rows.Count = 0 Then
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            ''連携金額データSelect
            drGetRenHojin = dtRenKingakuBS.Select("YouyakuKmkCd = " & DBConvert.SetSQLStr("16"), "") '借入金
            ' For P&L code 6, sales use summary code 5, and the cost array gets a new unattached
            ' row with a zero amount. The gross margin then comes out as 100 whenever sales are
            ' not zero. Only element 0 of that array is read.
            If dtBunsekiH(0).HoujinPlSelKbnCd.Equals("6") Then
                '医療法人２号
                drGetRenKojin = dtRenKingakuPL.Select("YouyakuKmkCd = " & DBConvert.SetSQLStr("5"), "")    '売上高
                ReDim drGetRenHojinFusai(1)
                drGetRenHojinFusai(0) = dtRenKingakuPL.NewTDRENKEIKINGAKURow
                drGetRenHojinFusai(0).YouyakuKmkCd = ""
                drGetRenHojinFusai(0).RenKeiKinYosan = Decimal.Zero
            Else
                drGetRenKojin = dtRenKingakuPL.Select("YouyakuKmkCd = " & DBConvert.SetSQLStr("1"), "")    '売上高
                ' Every other layout takes sales from code 1 and cost of sales from code 9.
                drGetRenHojinFusai = dtRenKingakuPL.Select("YouyakuKmkCd = " & DBConvert.SetSQLStr("9"), "")     '売上原価
            End If

            '退職金対策
            '役員情報マスタのSelect
            dtTaishokuKouseki = basTaishoku01.Select_tdTaishokuKouseki(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, "2", vprmFormParams.strKinGakuTaniCd, "1")
            ' The officer and role-setting selects only decide here whether the step may continue.
            ' The first officer's age is used below to pick the tenure row.
            If dtTaishokuKouseki Is Nothing Then
                Return False
            ElseIf dtTaishokuKouseki.Rows.Count = 0 Then
                MessageBox.Show("役員情報が未登録のため、本機能を起動することはできません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            '役職設定マスタのSelect
            dtYakushokuSettei = basTaishoku01.Select_tmYakushokuSettei()
            If dtYakushokuSettei Is Nothing Then
                '取得失敗
                Return False
            End If

            ''デフォルト値マスタSelect
            dtDefault = Select_tmDefaultValue()
            ' The last monthly pay and the multiplier come from row 0 of tm_DefaultValue, and the
            ' tenure from the tm_ZaininNensu row for the first officer's age. Either master being
            ' empty stops the report with an information message.
            If dtDefault Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtDefault.Rows.Count = 0 Then
                MessageBox.Show("デフォルト値マスタが未登録のため、本機能を起動することはできません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ''在任年数マスタSelect
            dtZaininNensu = Select_tmZaininNensu(dtTaishokuKouseki(0).Nenrei)
            If dtZaininNensu Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtZaininNensu.Rows.Count = 0 Then
                MessageBox.Show("在任年数マスタが未登録のため、本機能を起動することはできません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            '法人税等考慮
            dec税率 = 1 - (vprmFormParams.decJikkouZeiRitu / 100)
            ' Same tax factor as in GetRenkeiKingakuJigKani. A rate of 100 leaves it at zero,
            ' which makes the borrowing part zero.
            If dec税率 <> Decimal.Zero Then
                dec法人税等 = AdjustToMaxMin(MathFloor(Decimal.One / dec税率, 2), 2, 2)
            End If

            'Merge
            With rdtGetJigyoKani
                drnewRow = .NewTDJIGYOHOSHOKANICALRow
                With drnewRow
                    .LicenseNo = vprmFormParams.strLicenseNo
                    .BunsekiRenban = vprmFormParams.decBunsekiRenban
                    .RenkeiEditKbnCd = "2"
                    ' Borrowing part: borrowings in the screen unit times the tax factor.
                    ' Borrowings 10,000 with factor 1.42 give 14,200 before AdjustToMaxMin; a
                    ' negative result becomes zero on the next line.
                    .KariireKin_Ka = ChgTaniKingaku(drGetRenHojin(0).RenKeiKinYosan, vprmFormParams.strKinGakuTaniCd)     '概算版（一本化）
                    .HoujinKoryo_Ka = dec法人税等                                                        '概算版（一本化）
                    .HitsuyoTaisakuShikin_Ka = AdjustToMaxMin(.KariireKin_Ka * .HoujinKoryo_Ka, mintKeta)                '概算版（一本化）
                    If .HitsuyoTaisakuShikin_Ka < Decimal.Zero Then .HitsuyoTaisakuShikin_Ka = Decimal.Zero
                    .UriageDaka_U = ChgTaniKingaku(drGetRenKojin(0).RenKeiKinYosan, vprmFormParams.strKinGakuTaniCd)           '概算版（一本化）
                    ''売上高≠0の場合、計算
                    If drGetRenKojin(0).RenKeiKinYosan = Decimal.Zero Then
                        decArariekiRitu = Decimal.Zero
                    Else
                        decArariekiRitu = ((drGetRenKojin(0).RenKeiKinYosan - drGetRenHojinFusai(0).RenKeiKinYosan) / drGetRenKojin(0).RenKeiKinYosan) * 100
                    End If
                    ' AdjustToMaxMin with 3 and 1 is applied to the margin before it is stored,
                    ' and the stored value is what the sales formula reads.
                    .ArariekiRitu_U = AdjustToMaxMin(decArariekiRitu, 3, 1)          '概算版（一本化）
                    ' The fixed values 30 and 5 feed the sales formula as a percentage and a year
                    ' count.
                    .GerakuWariai_U = 30                      '概算版（一本化）
                    .HitsuyoNensu_U = 5                       '概算版（一本化）
                    ' Sales part: sales × margin% × 30% × 5. Sales 1,000 with margin 40 give 1,000
                    ' × 0.40 × 0.30 × 5 = 600.
                    .HitsuyoTaisakuShikin_U = AdjustToMaxMin((.UriageDaka_U * (.ArariekiRitu_U / 100) * (.GerakuWariai_U / 100)) * .HitsuyoNensu_U, mintKeta)          '概算版（一本化）
                    If .HitsuyoTaisakuShikin_U < Decimal.Zero Then .HitsuyoTaisakuShikin_U = Decimal.Zero
                    ' The share-price fields are fixed at zero price, method 1, a holding ratio of
                    ' 100 and zero required funds, so this part adds nothing to the total.
                    .JishaKabuKakaku_Ji = Decimal.Zero      '自社株概算専用
                    .JishaKabuHoshiki_Ji = 1                '自社株概算専用
                    .HoujinKoryo_Ji = dec法人税等          '概算版（一本化）
                    .MotiKabuHiritu_Ji = 100                '自社株概算専用
                    .HitsuyoTaisakuShikin_Ji = Decimal.Zero '概算版（一本化）
                    ' The officer part multiplies the default last monthly pay (converted to the
                    ' screen unit), the tenure from the age row and the default multiplier. Pay
                    ' 1,000 over 20 years at rate 3 gives 60,000.
                    .LastHoshuTsukigaku_So = ChgTaniKingaku(dtDefault(0).LastHoshuTsukigaku, vprmFormParams.strKinGakuTaniCd)    '概算版（一本化）
                    .YakuinZaininNensu_So = dtZaininNensu(0).ZaininNensu       '概算版（一本化）
                    .KousekiRate_So = dtDefault(0).KousekiRate                 '概算版（一本化）
                    .HitsuyoTaisakuShikin_So = AdjustToMaxMin(.LastHoshuTsukigaku_So * .YakuinZaininNensu_So * .KousekiRate_So, mintKeta)      '概算版（一本化）
                    If .HitsuyoTaisakuShikin_So < Decimal.Zero Then .HitsuyoTaisakuShikin_So = Decimal.Zero
                    ' Selector 1 is set and selector 2 cleared. Both pay fields copy the same last
                    ' monthly pay, and the amount on the following lines is 36 months of it, so
                    ' 1,000 gives 36,000.
                    .Shibo1Sel_So = Decimal.One                                                             '概算版（一本化）
                    .LastHoshuTsukigaku_Shibo1_So = .LastHoshuTsukigaku_So                    '概算版（一本化）
                    .Shibo2Sel_So = Decimal.Zero                                                            '概算版（一本化）
                    .LastHoshuTsukigaku_Shibo2_So = .LastHoshuTsukigaku_So                    '概算版（一本化）
                    .HitsuyoTaisakuShikin_Shibo_So = AdjustToMaxMin(.LastHoshuTsukigaku_Shibo1_So * 36, mintKeta)        '概算版（一本化）
                    If .HitsuyoTaisakuShikin_Shibo_So < Decimal.Zero Then .HitsuyoTaisakuShikin_Shibo_So = Decimal.Zero
                    ' Total of the five parts, each already clamped at zero. With the examples
                    ' above, 14,200 + 600 + 0 + 60,000 + 36,000 = 110,800.
                    .HitsuyoTaisakuShikin_Goukei = AdjustToMaxMin(.HitsuyoTaisakuShikin_Ka + .HitsuyoTaisakuShikin_U + .HitsuyoTaisakuShikin_Ji + .HitsuyoTaisakuShikin_So + .HitsuyoTaisakuShikin_Shibo_So, mintKeta)      '概算版（一本化）
                End With
                .Rows.Add(drnewRow)
            End With

            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

#Region "財務指標"
    ''' <summary>
    ''' 財務指標明テーブルデータ作成処理
    ''' </summary>
    ''' <param name="vprmFormParams">画面パラメータ</param>
    ''' <param name="vintDispKisuu">表示基準財務指標用基準期数</param>
    ''' <param name="vintZaimuKisuu">財務指標用基準期数</param>
    ''' <param name="vstrHoujinPlSelKbnCd">法人PL選択区分コード</param>
    ''' <param name="vdtRenKgBS">連携金額テーブルBS</param>
    ''' <param name="vdtRenKgPL">連携金額テーブルPL</param>
    ''' <param name="vdtZaiShoKbn">財務指標区分マスタテーブル</param>
    ''' <param name="vdtZaiSho">財務指標マスタテーブル</param>
    ''' <returns>財務指標出力データテーブル</returns>
    ''' <remarks></remarks>
    Private Function MakeDataTble_ZaimuShihyoMei( _
                                                 ByVal vprmFormParams As FormParams _
                                               , ByVal vintDispKisuu As Integer _
                                               , ByVal vintZaimuKisuu As Integer _
                                               , ByVal vstrHoujinPlSelKbnCd As String _
                                               , ByVal vdtRenKgBS As dstZaiBunseki.TDRENKEIKINGAKUDataTable _
                                               , ByVal vdtRenKgPL As dstZaiBunseki.TDRENKEIKINGAKUDataTable _
                                               , ByVal vdtZaiShoKbn As dstZaiBunseki.TMZAIMUSHIHYOKBNDataTable _
                                               , ByVal vdtZaiSho As dstZaiBunseki.TMZAIMUSHIHYODataTable _
                                               ) As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable

        ' Builds one row per category in vdtZaiShoKbn. Defaults are set first and the category
        ' names copied; ObjCd then decides which amounts fill calculated values 1 to 3 and which
        ' helper derives the five results. A category code outside 1 to 12 keeps the default
        ' zeros.
        Dim dtZaimuShihyoMei As New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable
        Dim drCreateData As dstZaiBunseki.TDZAIMUSHIHYOMEIRow

        dtZaimuShihyoMei.Clear()

        '財務指標区分数分ループ
        For intLoop As Integer = 0 To vdtZaiShoKbn.Rows.Count - 1
            ' Defaults are set before the category fields, because SetDefData_TDZAIMUSHIHYOMEIRow
            ' clears the names and zeroes every period value.
            drCreateData = dtZaimuShihyoMei.NewTDZAIMUSHIHYOMEIRow
            ''財務指標共通、デフォルト値設定
            SetDefData_TDZAIMUSHIHYOMEIRow(vprmFormParams, vintDispKisuu, drCreateData)
            '' 画面表示データ設定処理
            ''財務指標区分
            drCreateData.ZaimuShihyoKbn = vdtZaiShoKbn(intLoop).ObjCd
            ''財務指標_縮
            drCreateData.ZaimuShihyouNmsl = vdtZaiShoKbn(intLoop).ObjNmsl
            ''財務指標_見
            drCreateData.ZaimuShihyouNml = vdtZaiShoKbn(intLoop).ObjNml
            ''算出値_見
            drCreateData.SanshutsuchiNml = vdtZaiShoKbn(intLoop).ObjNml

            ''1:自己資本額
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("1") Then
                drCreateData.Keisanchi1Nml = "自己資本額"
                drCreateData.Keisanchi2Nml = ""
                drCreateData.Keisanchi3Nml = ""
                ' Category 1 uses only net assets. Its result is that amount divided by 1,000, so
                ' 2,500,000 becomes 2,500.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.JunSisan, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                drCreateData.Sanshutsuchi_5 = ChgMillionFromSen(drCreateData.Keisanchi1_5)
                drCreateData.Sanshutsuchi_4 = ChgMillionFromSen(drCreateData.Keisanchi1_4)
                drCreateData.Sanshutsuchi_3 = ChgMillionFromSen(drCreateData.Keisanchi1_3)
                drCreateData.Sanshutsuchi_2 = ChgMillionFromSen(drCreateData.Keisanchi1_2)
                drCreateData.Sanshutsuchi_1 = ChgMillionFromSen(drCreateData.Keisanchi1_1)
            End If

            ''2:自己資本比率
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("2") Then
                drCreateData.Keisanchi1Nml = "純資産"
                drCreateData.Keisanchi2Nml = "総資本"
                drCreateData.Keisanchi3Nml = ""
                ' Category 2 is net assets over total assets × 100 through SetSanshutsuchi, so 400
                ' over 1,000 gives 40.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.JunSisan, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.SoSihon, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 2)
                SetSanshutsuchi(drCreateData)
            End If

            ''3:デット・エクイティ・レシオ
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("3") Then
                drCreateData.Keisanchi1Nml = "有利子負債"
                drCreateData.Keisanchi2Nml = "自己資本"
                drCreateData.Keisanchi3Nml = ""
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.YurisiFusai, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.JunSisan, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 2)
                ' Both inputs are divided by 1,000 for display before the ratio is taken. Scaling
                ' the numerator and denominator by the same factor leaves the result unchanged
                ' apart from the two-digit adjustment of each input.
                drCreateData.Keisanchi1_5 = ChgMillionFromSen(drCreateData.Keisanchi1_5)
                drCreateData.Keisanchi1_4 = ChgMillionFromSen(drCreateData.Keisanchi1_4)
                drCreateData.Keisanchi1_3 = ChgMillionFromSen(drCreateData.Keisanchi1_3)
                drCreateData.Keisanchi1_2 = ChgMillionFromSen(drCreateData.Keisanchi1_2)
                drCreateData.Keisanchi1_1 = ChgMillionFromSen(drCreateData.Keisanchi1_1)
                drCreateData.Keisanchi2_5 = ChgMillionFromSen(drCreateData.Keisanchi2_5)
                drCreateData.Keisanchi2_4 = ChgMillionFromSen(drCreateData.Keisanchi2_4)
                drCreateData.Keisanchi2_3 = ChgMillionFromSen(drCreateData.Keisanchi2_3)
                drCreateData.Keisanchi2_2 = ChgMillionFromSen(drCreateData.Keisanchi2_2)
                drCreateData.Keisanchi2_1 = ChgMillionFromSen(drCreateData.Keisanchi2_1)
                SetSanshutsuchi(drCreateData)
            End If

            ''4:流動比率
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("4") Then
                drCreateData.Keisanchi1Nml = "流動資産"
                drCreateData.Keisanchi2Nml = "流動負債"
                drCreateData.Keisanchi3Nml = ""
                ' Category 4 is current assets over current liabilities × 100, so 150 over 100
                ' gives 150.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.RyudoSisan, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.RyudoFusai, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 2)
                SetSanshutsuchi(drCreateData)
            End If

            ''5:固定長期適合率
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("5") Then
                drCreateData.Keisanchi1Nml = "固定資産"
                drCreateData.Keisanchi2Nml = "純資産"
                drCreateData.Keisanchi3Nml = ""
                ' Category 5 is fixed assets over net assets × 100, so 600 over 400 gives 150.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.KoteiSisan, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.JunSisan, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 2)
                SetSanshutsuchi(drCreateData)
            End If

            ''6:売上高経常利益率
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("6") Then
                drCreateData.Keisanchi1Nml = "経常利益"
                drCreateData.Keisanchi2Nml = "売上高"
                drCreateData.Keisanchi3Nml = ""
                ' Category 6 is ordinary profit over sales × 100. Both P&L items take their code
                ' from the layout class, for example code 19 for ordinary profit in class 2 and 20
                ' otherwise.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.KeijoRieki, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.UriageDaka, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 2)
                SetSanshutsuchi(drCreateData)
            End If

            ''7:株主資本当期純利益率
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("7") Then
                drCreateData.Keisanchi1Nml = "税引後当期純利益"
                drCreateData.Keisanchi2Nml = "純資産"
                drCreateData.Keisanchi3Nml = ""
                ' The (ROE) tag is removed only from this row's value label; the indicator name
                ' keeps it.
                drCreateData.SanshutsuchiNml = drCreateData.SanshutsuchiNml.Replace("(ROE)", "")
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.ZeibikiGoRieki, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.JunSisan, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 2)
                SetSanshutsuchi(drCreateData)
            End If

            ''8:総資本(総資産)経常利益率
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("8") Then
                drCreateData.Keisanchi1Nml = "経常利益"
                drCreateData.Keisanchi2Nml = "総資本（総資産）"
                drCreateData.Keisanchi3Nml = ""
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.KeijoRieki, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.SoSihonSisan, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 2)
                SetSanshutsuchi(drCreateData)
            End If

            ''9:売上高純利益率
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("9") Then
                drCreateData.Keisanchi1Nml = "税引後当期純利益"
                drCreateData.Keisanchi2Nml = "売上高"
                drCreateData.Keisanchi3Nml = ""
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.ZeibikiGoRieki, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                ' The BS argument here is the module field, but UriageDaka reads only the PL
                ' table, so either BS table gives the same result.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.UriageDaka, vstrHoujinPlSelKbnCd, mdtRenKgBS, vdtRenKgPL, 2)
                SetSanshutsuchi(drCreateData)
            End If

            ''10:何年で返せる
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("10") Then
                drCreateData.Keisanchi1Nml = "有利子負債"
                drCreateData.Keisanchi2Nml = "当期減価償却額"
                drCreateData.Keisanchi3Nml = "営業利益"
                ' Category 10 divides interest-bearing debt by depreciation plus operating profit.
                ' Depreciation is zero from GetKeisanKomokuGaku, so after the /1,000 conversion,
                ' 600 over 200 gives 3.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.YurisiFusai, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.ToukiGenkaSyokyaku, vstrHoujinPlSelKbnCd, mdtRenKgBS, vdtRenKgPL, 2)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.EigyoRieki, vstrHoujinPlSelKbnCd, mdtRenKgBS, vdtRenKgPL, 3)
                drCreateData.Keisanchi1_5 = ChgMillionFromSen(drCreateData.Keisanchi1_5)
                drCreateData.Keisanchi1_4 = ChgMillionFromSen(drCreateData.Keisanchi1_4)
                drCreateData.Keisanchi1_3 = ChgMillionFromSen(drCreateData.Keisanchi1_3)
                drCreateData.Keisanchi1_2 = ChgMillionFromSen(drCreateData.Keisanchi1_2)
                drCreateData.Keisanchi1_1 = ChgMillionFromSen(drCreateData.Keisanchi1_1)
                drCreateData.Keisanchi2_5 = ChgMillionFromSen(drCreateData.Keisanchi2_5)
                drCreateData.Keisanchi2_4 = ChgMillionFromSen(drCreateData.Keisanchi2_4)
                drCreateData.Keisanchi2_3 = ChgMillionFromSen(drCreateData.Keisanchi2_3)
                drCreateData.Keisanchi2_2 = ChgMillionFromSen(drCreateData.Keisanchi2_2)
                drCreateData.Keisanchi2_1 = ChgMillionFromSen(drCreateData.Keisanchi2_1)
                drCreateData.Keisanchi3_5 = ChgMillionFromSen(drCreateData.Keisanchi3_5)
                drCreateData.Keisanchi3_4 = ChgMillionFromSen(drCreateData.Keisanchi3_4)
                drCreateData.Keisanchi3_3 = ChgMillionFromSen(drCreateData.Keisanchi3_3)
                drCreateData.Keisanchi3_2 = ChgMillionFromSen(drCreateData.Keisanchi3_2)
                drCreateData.Keisanchi3_1 = ChgMillionFromSen(drCreateData.Keisanchi3_1)
                SetSanshutsuchiForSyokanNensu(drCreateData)
            End If

            ''11:キャッシュフロー
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("11") Then
                drCreateData.Keisanchi1Nml = "税引後当期純利益"
                drCreateData.Keisanchi2Nml = "当期減価償却額"
                drCreateData.Keisanchi3Nml = ""
                ' Category 11 adds net profit and depreciation after both are divided by 1,000.
                ' With depreciation zero, the result equals the converted net profit.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.ZeibikiGoRieki, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.ToukiGenkaSyokyaku, vstrHoujinPlSelKbnCd, mdtRenKgBS, vdtRenKgPL, 2)
                drCreateData.Keisanchi1_5 = ChgMillionFromSen(drCreateData.Keisanchi1_5)
                drCreateData.Keisanchi1_4 = ChgMillionFromSen(drCreateData.Keisanchi1_4)
                drCreateData.Keisanchi1_3 = ChgMillionFromSen(drCreateData.Keisanchi1_3)
                drCreateData.Keisanchi1_2 = ChgMillionFromSen(drCreateData.Keisanchi1_2)
                drCreateData.Keisanchi1_1 = ChgMillionFromSen(drCreateData.Keisanchi1_1)
                drCreateData.Keisanchi2_5 = ChgMillionFromSen(drCreateData.Keisanchi2_5)
                drCreateData.Keisanchi2_4 = ChgMillionFromSen(drCreateData.Keisanchi2_4)
                drCreateData.Keisanchi2_3 = ChgMillionFromSen(drCreateData.Keisanchi2_3)
                drCreateData.Keisanchi2_2 = ChgMillionFromSen(drCreateData.Keisanchi2_2)
                drCreateData.Keisanchi2_1 = ChgMillionFromSen(drCreateData.Keisanchi2_1)
                SetSanshutsuchiForCashFlow(drCreateData)
            End If

            ''12:インタレスト・カバレッジ・レシオ
            If vdtZaiShoKbn(intLoop).ObjCd.Equals("12") Then
                drCreateData.Keisanchi1Nml = "営業利益"
                drCreateData.Keisanchi2Nml = "受取利息・配当金"
                drCreateData.Keisanchi3Nml = "支払利息・割引料"
                ' Category 12 divides operating profit plus non-operating income by non-operating
                ' expenses. 150 plus 50 over 20 gives 10.
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.EigyoRieki, vstrHoujinPlSelKbnCd, vdtRenKgBS, vdtRenKgPL, 1)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.EigyoGaiRieki, vstrHoujinPlSelKbnCd, mdtRenKgBS, vdtRenKgPL, 2)
                GetKeisanKomokuGaku(drCreateData, vintDispKisuu, vintZaimuKisuu, enmKeisanKomoku.SiharaiRisoku, vstrHoujinPlSelKbnCd, mdtRenKgBS, vdtRenKgPL, 3)
                SetSanshutsuchiForInterest(drCreateData)
            End If

            ' Every category row is added, matched or not, which keeps the one-to-one order with
            ' vdtZaiShoKbn that CreateZaimuShihyoData relies on.
            dtZaimuShihyoMei.Rows.Add(drCreateData)
        Next

        Return dtZaimuShihyoMei
    End Function

    ''' <summary>
    ''' 算出値設定処理（償還年数用）
    ''' </summary>
    ''' <param name="rdtrRow">データRow</param>
    ''' <param name="ovblnKaitenRitu">回転率フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetSanshutsuchiForSyokanNensu(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow _
                                       , Optional ByVal ovblnKaitenRitu As Boolean = False)

        ' decWork1 is fixed at 1, so each result is the plain quotient K1 / (K2 + K3) with no
        ' percentage scaling. A zero denominator sum gives 0 for that period instead of dividing.
        Dim decWork1 As Decimal = Decimal.One
        Dim decWork4 As Decimal

        decWork4 = rdtrRow.Keisanchi2_5 + rdtrRow.Keisanchi3_5
        If decWork4 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_5 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_5 = AdjustToMaxMin((rdtrRow.Keisanchi1_5 / decWork4) * decWork1, 11, 2)
        End If

        decWork4 = rdtrRow.Keisanchi2_4 + rdtrRow.Keisanchi3_4
        If decWork4 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_4 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_4 = AdjustToMaxMin((rdtrRow.Keisanchi1_4 / decWork4) * decWork1, 11, 2)
        End If

        decWork4 = rdtrRow.Keisanchi2_3 + rdtrRow.Keisanchi3_3
        If decWork4 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_3 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_3 = AdjustToMaxMin((rdtrRow.Keisanchi1_3 / decWork4) * decWork1, 11, 2)
        End If

        decWork4 = rdtrRow.Keisanchi2_2 + rdtrRow.Keisanchi3_2
        If decWork4 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_2 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_2 = AdjustToMaxMin((rdtrRow.Keisanchi1_2 / decWork4) * decWork1, 11, 2)
        End If

        decWork4 = rdtrRow.Keisanchi2_1 + rdtrRow.Keisanchi3_1
        If decWork4 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_1 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_1 = AdjustToMaxMin((rdtrRow.Keisanchi1_1 / decWork4) * decWork1, 11, 2)
        End If

    End Sub

    Private Sub SetSanshutsuchiForCashFlow(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow _
                                       , Optional ByVal ovblnKaitenRitu As Boolean = False)

        ' Adds the first two values per period. No adjustment call is made and no zero check is
        ' needed, since nothing is divided.
        rdtrRow.Sanshutsuchi_5 = rdtrRow.Keisanchi1_5 + rdtrRow.Keisanchi2_5
        rdtrRow.Sanshutsuchi_4 = rdtrRow.Keisanchi1_4 + rdtrRow.Keisanchi2_4
        rdtrRow.Sanshutsuchi_3 = rdtrRow.Keisanchi1_3 + rdtrRow.Keisanchi2_3
        rdtrRow.Sanshutsuchi_2 = rdtrRow.Keisanchi1_2 + rdtrRow.Keisanchi2_2
        rdtrRow.Sanshutsuchi_1 = rdtrRow.Keisanchi1_1 + rdtrRow.Keisanchi2_1

    End Sub

    Private Sub SetSanshutsuchiForInterest(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow _
                                       , Optional ByVal ovblnKaitenRitu As Boolean = False)

        Dim decWork1 As Decimal = Decimal.One
        Dim decWork4 As Decimal

        ' The zero test is on the third value, the divisor, not on the summed numerator. A zero
        ' divisor gives 0, and otherwise (K1 + K2) / K3 goes through AdjustToMaxMin with 11 and 2.
        decWork4 = rdtrRow.Keisanchi1_5 + rdtrRow.Keisanchi2_5
        ''分母が０の場合、算出値を０とする。
        If rdtrRow.Keisanchi3_5 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_5 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_5 = AdjustToMaxMin((decWork4 / rdtrRow.Keisanchi3_5) * decWork1, 11, 2)
        End If

        decWork4 = rdtrRow.Keisanchi1_4 + rdtrRow.Keisanchi2_4
        ''分母が０の場合、算出値を０とする。
        If rdtrRow.Keisanchi3_4 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_4 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_4 = AdjustToMaxMin((decWork4 / rdtrRow.Keisanchi3_4) * decWork1, 11, 2)
        End If

        decWork4 = rdtrRow.Keisanchi1_3 + rdtrRow.Keisanchi2_3
        ''分母が０の場合、算出値を０とする。
        If rdtrRow.Keisanchi3_3 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_3 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_3 = AdjustToMaxMin((decWork4 / rdtrRow.Keisanchi3_3) * decWork1, 11, 2)
        End If

        decWork4 = rdtrRow.Keisanchi1_2 + rdtrRow.Keisanchi2_2
        ''分母が０の場合、算出値を０とする。
        If rdtrRow.Keisanchi3_2 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_2 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_2 = AdjustToMaxMin((decWork4 / rdtrRow.Keisanchi3_2) * decWork1, 11, 2)
        End If

        decWork4 = rdtrRow.Keisanchi1_1 + rdtrRow.Keisanchi2_1
        ''分母が０の場合、算出値を０とする。
        If rdtrRow.Keisanchi3_1 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_1 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_1 = AdjustToMaxMin((decWork4 / rdtrRow.Keisanchi3_1) * decWork1, 11, 2)
        End If

    End Sub

    Public Function ChgMillionFromSen(ByVal decTarget As Decimal) As Decimal

        '単位
        Dim dec単位 As Decimal = 1000

        ChgMillionFromSen = 0
        Try
            ' Divides by 1,000 and passes the result to AdjustToMaxMin with 11 and 2, so 123,456
            ' becomes 123.456 before that call. Any exception from the division or the adjustment
            ' is caught and returned as zero, so the report continues.
            ChgMillionFromSen = AdjustToMaxMin(decTarget / dec単位, 11, 2)
        Catch ex As Exception
            ChgMillionFromSen = Decimal.Zero
        End Try

    End Function

    ''' <summary>
    ''' 業種別標準値設定
    ''' </summary>
    ''' <param name="vstrGyoushuCd"></param>
    ''' <param name="vstrJuugyouinsuCd"></param>
    ''' <param name="vintStartNen"></param>
    ''' <param name="vdtZaiSho"></param>
    ''' <param name="rdtZaiBunseki"></param>
    ''' <remarks></remarks>
    Private Sub SetGyoushubetsuHyoujunchi(ByVal vstrGyoushuCd As String, _
                                          ByVal vstrJuugyouinsuCd As String, _
                                          ByVal vintStartNen As Integer, _
                                          ByVal vdtZaiSho As dstZaiBunseki.TMZAIMUSHIHYODataTable, _
                                          ByRef rdtZaiBunseki As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable)

        Dim drWork() As dstZaiBunseki.TMZAIMUSHIHYORow
        Dim bolFlg As Boolean
        Dim strSql As String
        Dim strWork As String
        Dim intCnt As Integer

        ' For each indicator row, the five standard-value strings are cleared first. Five fiscal
        ' years are then looked up in the standard-value master by master category code, year and
        ' industry code.
        For intLoopCnt As Integer = 0 To rdtZaiBunseki.Rows.Count - 1
            '業種別標準値設定クリア
            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_1 = String.Empty
            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_2 = String.Empty
            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_3 = String.Empty
            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_4 = String.Empty
            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_5 = String.Empty
            '5年分ループ
            intCnt = 0
            Do
                strWork = String.Empty
                bolFlg = False
                ' The row's category code is mapped to the master's code by ChgZaimuShihyoKbn. An
                ' unmapped code becomes an empty string and matches no row.
                strSql = " ZaimuShihyoKbn = '" & ChgZaimuShihyoKbn(rdtZaiBunseki(intLoopCnt).ZaimuShihyoKbn) & "' "
                ' The year for slot n is vintStartNen - intCnt + 1. With a start year Y, slots _1
                ' to _5 look up Y+1, Y, Y-1, Y-2 and Y-3.
                strSql = strSql & " and Nendo = '" & (vintStartNen - intCnt + 1).ToString & "' "
                strSql = strSql & " and GyoushuCd = '" & vstrGyoushuCd & "' "
                drWork = vdtZaiSho.Select(strSql)
                ' Only the first matching master row is read. With no match, the slot keeps the
                ' empty string set above, which CreateZaimuShihyoData later writes as null.
                If drWork.Length > 0 Then
                    ' Headcount codes 1 to 4 pick the matching size column and 5 picks the overall
                    ' column. Any other code leaves strWork empty, so the slot is written as
                    ' empty.
                    If vstrJuugyouinsuCd.Equals("1") Then
                        strWork = drWork(0).GyoushubetsuHyoujunchiKibo1
                    ElseIf vstrJuugyouinsuCd.Equals("2") Then
                        strWork = drWork(0).GyoushubetsuHyoujunchiKibo2
                    ElseIf vstrJuugyouinsuCd.Equals("3") Then
                        strWork = drWork(0).GyoushubetsuHyoujunchiKibo3
                    ElseIf vstrJuugyouinsuCd.Equals("4") Then
                        strWork = drWork(0).GyoushubetsuHyoujunchiKibo4
                    ElseIf vstrJuugyouinsuCd.Equals("5") Then
                        strWork = drWork(0).GyoushubetsuHyoujunchiKei
                    End If
                    Select Case intCnt
                        Case 0
                            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_1 = strWork
                        Case 1
                            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_2 = strWork
                        Case 2
                            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_3 = strWork
                        Case 3
                            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_4 = strWork
                        Case 4
                            rdtZaiBunseki(intLoopCnt).GyoushubetsuHyoujunchi_5 = strWork
                    End Select
                End If
                intCnt = intCnt + 1
            Loop Until (intCnt > 4)
        Next

    End Sub

    ''' <summary>
    ''' 財務指標と画面設定の財務指標の変換
    ''' </summary>
    ''' <param name="vstrZaimuShihyoKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ChgZaimuShihyoKbn(ByVal vstrZaimuShihyoKbn As String) As String
        ' Translates the report's category codes 1 to 12 into the master table's codes. Any other
        ' input returns an empty string, which matches no master row in SetGyoushubetsuHyoujunchi.
        ChgZaimuShihyoKbn = ""

        Select Case vstrZaimuShihyoKbn
            Case "1"    ''1:２)Ⅰ自己資本額
                ChgZaimuShihyoKbn = "19"
            Case "2"    ''2:２)Ⅱ自己資本比率
                ChgZaimuShihyoKbn = "11"
            Case "3"    ''3:２)Ⅲデット・エクイティ・レシオ
                ChgZaimuShihyoKbn = "15"
            Case "4"    ''4:３)Ⅰ流動比率
                ChgZaimuShihyoKbn = "9"
            Case "5"    ''5:３)Ⅱ固定長期適合率
                ChgZaimuShihyoKbn = "10"
            Case "6"    ''6:４)ⅰ売上高経常利益率
                ChgZaimuShihyoKbn = "6"
            Case "7"    ''7:４)ⅱ株主資本当期純利益率（R0E)
                ChgZaimuShihyoKbn = "3"
            Case "8"    ''8:４)ⅲ総資本(総資産)経常利益率
                ChgZaimuShihyoKbn = "1"
            Case "9"    ''9:4)ⅳ売上高純利益率
                ChgZaimuShihyoKbn = "14"
            Case "10"    ''10:５)ⅰ法人税負担の状況
                ChgZaimuShihyoKbn = "16"
            Case "11"    ''11:５)ⅱ何年で返せる？
                ChgZaimuShihyoKbn = "17"
            Case "12"    ''12:5)ⅲインタレスト・カバレッジ・レシオ
                ChgZaimuShihyoKbn = "18"
        End Select

    End Function

    ''' <summary>
    ''' 計算値設定処理
    ''' </summary>
    ''' <param name="rdtrRow">データRow</param>
    ''' <param name="vintDispKisuu">表示基準財務指標用基準期数</param>
    ''' <param name="vintZaimuKisuu">財務指標用基準期数</param>
    ''' <param name="vintKeisanKomoku">計算項目</param>
    ''' <param name="vstrHoujinPlSelKbnCd">法人PL選択区分コード</param>
    ''' <param name="vdtRenKgBS">連携金額テーブルBS</param>
    ''' <param name="vdtRenKgPL">連携金額テーブルPL</param>
    ''' <param name="vintSetKomokuNum">設定先の計算値番号</param>
    ''' <remarks></remarks>
    Private Sub GetKeisanKomokuGaku(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow _
                                    , ByVal vintDispKisuu As Integer _
                                    , ByVal vintZaimuKisuu As Integer _
                                    , ByVal vintKeisanKomoku As basOmakaseReport.enmKeisanKomoku _
                                    , ByVal vstrHoujinPlSelKbnCd As String _
                                    , ByVal vdtRenKgBS As dstZaiBunseki.TDRENKEIKINGAKUDataTable _
                                    , ByVal vdtRenKgPL As dstZaiBunseki.TDRENKEIKINGAKUDataTable _
                                    , ByVal vintSetKomokuNum As Integer)

        ' Resolves the requested amount for all five periods and writes it to the set of
        ' calculated values chosen by vintSetKomokuNum. 1 and 2 fill sets 1 and 2; any other
        ' number fills set 3.
        Dim strKmkCd As String = String.Empty
        Dim decKingaku As New RenKingaku
        Dim decGaku11 As RenKingaku = New RenKingaku
        Dim decGaku12 As RenKingaku = New RenKingaku
        Dim intHoujinPlSelKbnCd As Integer

        ''法人PL選択区分
        If vstrHoujinPlSelKbnCd.Equals("3") Or _
           vstrHoujinPlSelKbnCd.Equals("4") Or _
           vstrHoujinPlSelKbnCd.Equals("5") Then
            ' Same layout classes as elsewhere: 3, 4 and 5 give class 1, 6 gives class 2, and all
            ' others class 3. Classes 1 and 3 share every code except net profit, which is 25 for
            ' class 1 and 23 for class 3.
            intHoujinPlSelKbnCd = 1
        ElseIf vstrHoujinPlSelKbnCd.Equals("6") Then
            intHoujinPlSelKbnCd = 2
        Else
            intHoujinPlSelKbnCd = 3
        End If

        Select Case vintKeisanKomoku
            Case enmKeisanKomoku.EigyoRieki
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "15"     ''15:営業利益
                    Case 2
                        strKmkCd = "14"     ''14:営業利益
                    Case 3
                        strKmkCd = "15"     ''15:営業利益
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

            Case enmKeisanKomoku.KeijoRieki
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "20"     ''20:経常利益
                    Case 2
                        strKmkCd = "19"     ''19:経常利益
                    Case 3
                        strKmkCd = "20"     ''20:経常利益
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

            Case enmKeisanKomoku.KoteiSisan
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, "11", vdtRenKgBS)     ''11:固定資産

            Case enmKeisanKomoku.JunSisan
                ''純資産は資産合計から負債を引く
                ''資産合計
                decGaku11 = GetKingaku(vintDispKisuu, vintZaimuKisuu, "13", vdtRenKgBS)     ''13:資産合計
                ''負債合計
                decGaku12 = GetKingaku(vintDispKisuu, vintZaimuKisuu, "21", vdtRenKgBS)     ''21:負債合計

                ' Net assets are total assets minus total liabilities per period, so 1,000 less
                ' 600 gives 400. A negative result is kept as it is.
                decKingaku.Kingaku5 = decGaku11.Kingaku5 - decGaku12.Kingaku5
                decKingaku.Kingaku4 = decGaku11.Kingaku4 - decGaku12.Kingaku4
                decKingaku.Kingaku3 = decGaku11.Kingaku3 - decGaku12.Kingaku3
                decKingaku.Kingaku2 = decGaku11.Kingaku2 - decGaku12.Kingaku2
                decKingaku.Kingaku1 = decGaku11.Kingaku1 - decGaku12.Kingaku1

            ' Both total-capital members read the same total-assets code 13.
            Case enmKeisanKomoku.SoSihon, enmKeisanKomoku.SoSihonSisan
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, "13", vdtRenKgBS)     ''13:資産合計

            Case enmKeisanKomoku.ToukiJunRieki
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "25"     ''25:当期純利益
                    Case 2
                        strKmkCd = "24"     ''24:当期純利益
                    Case 3
                        strKmkCd = "23"     ''23:当期純利益
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

            Case enmKeisanKomoku.UriageDaka
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "1"      ''1:売上高
                    Case 2
                        strKmkCd = "5"      ''5:売上高
                    Case 3
                        strKmkCd = "1"      ''1:売上高
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

            Case enmKeisanKomoku.UriageSorieki
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "10"     ''10:売上総利益
                    Case 2
                        ' Class 2 has no code for this item, so the empty code matches no row and
                        ' GetKingaku returns zeros.
                        strKmkCd = ""
                    Case 3
                        strKmkCd = "10"     ''10:売上総利益
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

            Case enmKeisanKomoku.Hankanhi
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "14"     ''14:販売費及び一般管理費
                    Case 2
                        strKmkCd = ""
                    Case 3
                        strKmkCd = "14"     ''14:販売費及び一般管理費
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

            Case enmKeisanKomoku.Fusai
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, "21", vdtRenKgBS)     ''21:負債合計

            Case enmKeisanKomoku.RyudoSisan
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, "7", vdtRenKgBS)     ''7:流動資産

            Case enmKeisanKomoku.RyudoFusai
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, "18", vdtRenKgBS)     ''18:流動負債

            ' ZeibikiGoRieki uses the same codes as ToukiJunRieki: 25, 24 or 23 by class.
            Case enmKeisanKomoku.ZeibikiGoRieki
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "25"     ''25:当期純利益
                    Case 2
                        strKmkCd = "24"     ''24:当期純利益
                    Case 3
                        strKmkCd = "23"     ''23:当期純利益
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

            Case enmKeisanKomoku.YurisiFusai
                Dim dec有利子負債Work1 As RenKingaku = New RenKingaku
                Dim dec有利子負債Work2 As RenKingaku = New RenKingaku
                dec有利子負債Work1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, "16", vdtRenKgBS)     ''16:短期借入金
                dec有利子負債Work2 = GetKingaku(vintDispKisuu, vintZaimuKisuu, "19", vdtRenKgBS)     ''19:長期借入金

                ' Interest-bearing debt is the sum of codes 16 and 19 per period, so 200 plus 400
                ' gives 600. A code that is absent adds zero.
                decKingaku.Kingaku5 = dec有利子負債Work1.Kingaku5 + dec有利子負債Work2.Kingaku5
                decKingaku.Kingaku4 = dec有利子負債Work1.Kingaku4 + dec有利子負債Work2.Kingaku4
                decKingaku.Kingaku3 = dec有利子負債Work1.Kingaku3 + dec有利子負債Work2.Kingaku3
                decKingaku.Kingaku2 = dec有利子負債Work1.Kingaku2 + dec有利子負債Work2.Kingaku2
                decKingaku.Kingaku1 = dec有利子負債Work1.Kingaku1 + dec有利子負債Work2.Kingaku1

            Case enmKeisanKomoku.ToukiGenkaSyokyaku
                ''当期減価償却額
                decKingaku.Kingaku5 = 0
                decKingaku.Kingaku4 = 0
                decKingaku.Kingaku3 = 0
                decKingaku.Kingaku2 = 0
                decKingaku.Kingaku1 = 0

            Case enmKeisanKomoku.EigyoGaiRieki
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "16"     ''16:営業外収益
                    Case 2
                        strKmkCd = "15"     ''15:営業外収益
                    Case 3
                        strKmkCd = "16"     ''16:営業外収益
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

            Case enmKeisanKomoku.SiharaiRisoku
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCd = "17"     ''17:営業外費用
                    Case 2
                        strKmkCd = "16"     ''16:営業外費用
                    Case 3
                        strKmkCd = "17"     ''17:営業外費用
                End Select
                decKingaku = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKmkCd, vdtRenKgPL)

        End Select

        If vintSetKomokuNum = 1 Then
            rdtrRow.Keisanchi1_5 = decKingaku.Kingaku5
            rdtrRow.Keisanchi1_4 = decKingaku.Kingaku4
            rdtrRow.Keisanchi1_3 = decKingaku.Kingaku3
            rdtrRow.Keisanchi1_2 = decKingaku.Kingaku2
            rdtrRow.Keisanchi1_1 = decKingaku.Kingaku1
        ElseIf vintSetKomokuNum = 2 Then
            rdtrRow.Keisanchi2_5 = decKingaku.Kingaku5
            rdtrRow.Keisanchi2_4 = decKingaku.Kingaku4
            rdtrRow.Keisanchi2_3 = decKingaku.Kingaku3
            rdtrRow.Keisanchi2_2 = decKingaku.Kingaku2
            rdtrRow.Keisanchi2_1 = decKingaku.Kingaku1
        Else
            rdtrRow.Keisanchi3_5 = decKingaku.Kingaku5
            rdtrRow.Keisanchi3_4 = decKingaku.Kingaku4
            rdtrRow.Keisanchi3_3 = decKingaku.Kingaku3
            rdtrRow.Keisanchi3_2 = decKingaku.Kingaku2
            rdtrRow.Keisanchi3_1 = decKingaku.Kingaku1
        End If

    End Sub

    ''' <summary>
    ''' 算出値設定処理
    ''' </summary>
    ''' <param name="rdtrRow">データRow</param>
    ''' <param name="ovblnKaitenRitu">回転率フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetSanshutsuchi(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow _
                                       , Optional ByVal ovblnKaitenRitu As Boolean = False)

        Dim decWork1 As Decimal = Decimal.Zero

        ''回転率か否か。
        If Not ovblnKaitenRitu Then
            ' The multiplier is 100 unless ovblnKaitenRitu is True, when it is 1. Every call in
            ' this module uses the default, so the results are percentages.
            decWork1 = New Decimal(100)
        Else
            decWork1 = New Decimal(1)
        End If

        ' A zero denominator gives 0 for that period. Otherwise (K1 / K2) × multiplier goes
        ' through AdjustToMaxMin with 11 and 2, so 300 / 1,200 × 100 = 25.
        If rdtrRow.Keisanchi2_5 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_5 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_5 = AdjustToMaxMin((rdtrRow.Keisanchi1_5 / rdtrRow.Keisanchi2_5) * decWork1, 11, 2)
        End If

        If rdtrRow.Keisanchi2_4 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_4 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_4 = AdjustToMaxMin((rdtrRow.Keisanchi1_4 / rdtrRow.Keisanchi2_4) * decWork1, 11, 2)
        End If

        If rdtrRow.Keisanchi2_3 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_3 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_3 = AdjustToMaxMin((rdtrRow.Keisanchi1_3 / rdtrRow.Keisanchi2_3) * decWork1, 11, 2)
        End If

        If rdtrRow.Keisanchi2_2 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_2 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_2 = AdjustToMaxMin((rdtrRow.Keisanchi1_2 / rdtrRow.Keisanchi2_2) * decWork1, 11, 2)
        End If

        If rdtrRow.Keisanchi2_1 = Decimal.Zero Then
            rdtrRow.Sanshutsuchi_1 = Decimal.Zero
        Else
            rdtrRow.Sanshutsuchi_1 = AdjustToMaxMin((rdtrRow.Keisanchi1_1 / rdtrRow.Keisanchi2_1) * decWork1, 11, 2)
        End If

    End Sub

    ''' <summary>
    ''' 金額取得処理
    ''' </summary>
    ''' <param name="vintDispKisuu">表示期数</param>
    ''' <param name="vintZaimuKisuu">財務指標期数</param>
    ''' <param name="vstrKmkCd">科目コード</param>
    ''' <param name="vdtRenKg">連携金額データテーブル</param>
    ''' <returns>金額１～５</returns>
    ''' <remarks></remarks>
    Private Function GetKingaku(ByVal vintDispKisuu As Integer _
                        , ByVal vintZaimuKisuu As Integer _
                        , ByVal vstrKmkCd As String _
                        , ByVal vdtRenKg As dstZaiBunseki.TDRENKEIKINGAKUDataTable) As RenKingaku

        Dim decKingaku As New RenKingaku

        Dim strSql As String
        Dim drWork() As dstZaiBunseki.TDRENKEIKINGAKURow
        Dim decKingakuBase() As Decimal
        Dim decKingakuDisp() As Decimal
        Dim intStartKyori As Integer = 0
        Dim intStartKi As Integer

        ' Looks up the first row with the summary code and lines up its five stored amounts with
        ' the indicator base period rather than the display base period. With no matching row, the
        ' all-zero holder is returned.
        strSql = " YouyakuKmkCd = '" & vstrKmkCd & "' "
        drWork = vdtRenKg.Select(strSql)
        If drWork.Length > 0 Then
            ''金額初期化
            ReDim decKingakuBase(4)
            decKingakuBase(0) = 0
            decKingakuBase(1) = 0
            decKingakuBase(2) = 0
            decKingakuBase(3) = 0
            decKingakuBase(4) = 0

            ''金額のセット
            ReDim decKingakuDisp(4)
            ' RenKeiKinBf1 to Bf5 go to positions 0 to 4 in that order.
            decKingakuDisp(0) = drWork(0).RenKeiKinBf1
            decKingakuDisp(1) = drWork(0).RenKeiKinBf2
            decKingakuDisp(2) = drWork(0).RenKeiKinBf3
            decKingakuDisp(3) = drWork(0).RenKeiKinBf4
            decKingakuDisp(4) = drWork(0).RenKeiKinBf5

            intStartKi = 0

            ''財務期数と表示期数の差分位置から金額をセット
            For intCnt As Integer = (vintZaimuKisuu - vintDispKisuu) To 4
                ' Stops once five target positions are used. This only matters for negative
                ' offsets, where the loop would otherwise run more than five times.
                If intStartKi > 4 Then
                    Exit For
                End If
                If intCnt >= 0 And intCnt < 5 Then
                    decKingakuBase(intStartKi) = decKingakuDisp(intCnt)
                End If
                intStartKi = intStartKi + 1
            Next

        Else
            Return decKingaku
        End If

        ''算出内容によって、金額をセット
        decKingaku.Kingaku5 = decKingakuBase(4)
        decKingaku.Kingaku4 = decKingakuBase(3)
        decKingaku.Kingaku3 = decKingakuBase(2)
        decKingaku.Kingaku2 = decKingakuBase(1)
        decKingaku.Kingaku1 = decKingakuBase(0)

        Return decKingaku

    End Function

    ''' <summary>
    ''' 財務指標明テーブルデータ設定処理
    ''' </summary>
    ''' <param name="vprmFormParams">画面パラメータ</param>
    ''' <param name="vstrKisuu">基準期数</param>
    ''' <param name="rdtrRow">データRow</param>
    ''' <remarks></remarks>
    Private Sub SetDefData_TDZAIMUSHIHYOMEIRow(ByVal vprmFormParams As FormParams, _
                                               ByVal vstrKisuu As Integer, _
                                               ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow)

        ' Sets the identity fields and clears every name and value, so only the fields a category
        ' uses are filled later. KiSuu_1 is the given base period and KiSuu_5 four before it, so
        ' base 20 gives 16 to 20.
        rdtrRow.LicenseNo = vprmFormParams.strLicenseNo
        rdtrRow.BunsekiRenban = vprmFormParams.decBunsekiRenban
        rdtrRow.RenkeiEditKbnCd = "1"
        rdtrRow.ZaimuShihyoKbn = String.Empty
        rdtrRow.ZaimuShihyouNml = String.Empty
        rdtrRow.Keisanchi1Nml = String.Empty
        rdtrRow.Keisanchi2Nml = String.Empty
        rdtrRow.SanshutsuchiNml = String.Empty

        '' 初期表示用
        '業種別標準値
        rdtrRow.GyoushubetsuHyoujunchiNml = "業種別標準値"

        '基準決算年度(5)
        rdtrRow.KiSuu_5 = vstrKisuu - 4
        ''計算値1
        rdtrRow.Keisanchi1_5 = Decimal.Zero
        ''計算値2
        rdtrRow.Keisanchi2_5 = Decimal.Zero
        ''算出値
        rdtrRow.Sanshutsuchi_5 = Decimal.Zero
        ''業種別標準値
        rdtrRow.GyoushubetsuHyoujunchi_5 = String.Empty

        '基準決算年度(4)
        rdtrRow.KiSuu_4 = vstrKisuu - 3
        ''計算値1
        rdtrRow.Keisanchi1_4 = Decimal.Zero
        ''計算値2
        rdtrRow.Keisanchi2_4 = Decimal.Zero
        ''算出値
        rdtrRow.Sanshutsuchi_4 = Decimal.Zero
        ''業種別標準値
        rdtrRow.GyoushubetsuHyoujunchi_4 = String.Empty

        '基準決算年度(3)
        rdtrRow.KiSuu_3 = vstrKisuu - 2
        ''計算値1
        rdtrRow.Keisanchi1_3 = Decimal.Zero
        ''計算値2
        rdtrRow.Keisanchi2_3 = Decimal.Zero
        ''算出値
        rdtrRow.Sanshutsuchi_3 = Decimal.Zero
        ''業種別標準値
        rdtrRow.GyoushubetsuHyoujunchi_3 = String.Empty

        '基準決算年度(2)
        rdtrRow.KiSuu_2 = vstrKisuu - 1
        ''計算値1
        rdtrRow.Keisanchi1_2 = Decimal.Zero
        ''計算値2
        rdtrRow.Keisanchi2_2 = Decimal.Zero
        ''算出値
        rdtrRow.Sanshutsuchi_2 = Decimal.Zero
        ''業種別標準値
        rdtrRow.GyoushubetsuHyoujunchi_2 = String.Empty

        '基準決算年度(1)
        rdtrRow.KiSuu_1 = vstrKisuu
        ''計算値1
        rdtrRow.Keisanchi1_1 = Decimal.Zero
        ''計算値2
        rdtrRow.Keisanchi2_1 = Decimal.Zero
        ''算出値
        rdtrRow.Sanshutsuchi_1 = Decimal.Zero
        ''業種別標準値
        rdtrRow.GyoushubetsuHyoujunchi_1 = String.Empty

        ' The set-3 fields are reset last. Only categories 10 and 12 fill them.
        rdtrRow.Keisanchi3Nml = String.Empty
        rdtrRow.Keisanchi3_5 = Decimal.Zero
        rdtrRow.Keisanchi3_4 = Decimal.Zero
        rdtrRow.Keisanchi3_3 = Decimal.Zero
        rdtrRow.Keisanchi3_2 = Decimal.Zero
        rdtrRow.Keisanchi3_1 = Decimal.Zero

    End Sub

    ''' <summary>
    ''' 財務指標用の期数取得処理.
    ''' </summary>
    ''' <param name="vprmFormParams">画面Param</param>
    ''' <param name="vdtRenHojin">連携法人データ</param>
    ''' <param name="vdtKiMonth">連携期別月数データ</param>
    ''' <param name="vdtBunH">分析ヘッダ</param>
    ''' <param name="rintDispBaseKisuu">返却.表示基準財務指標用基準期数</param>
    ''' <param name="rintZaimuBaseKiSuu">返却.財務指標用基準期数</param>
    ''' <param name="rdtrDispKi">返却.表示期情報[0～4]</param>
    ''' <remarks></remarks>
    Private Sub GetZaimuShihyoKiSuu(ByVal vprmFormParams As FormParams _
                                    , ByVal vdtRenHojin As dstZaiBunseki.TDRENKEIHOUJINDataTable _
                                    , ByVal vdtKiMonth As dstZaiBunseki.TDRENKEIKIMONTHDataTable _
                                    , ByVal vdtBunH As dstZaiBunseki.TDBUNSEKIHDataTable _
                                    , ByRef rintDispBaseKisuu As Integer _
                                    , ByRef rintZaimuBaseKiSuu As Integer _
                                    , ByRef rdtrDispKi() As String)

        ' Works out the display base period from the period-month table and the indicator base
        ' period from the corporation's KiSuu. It also sets mintStartNen and fills five period
        ' labels.
        rintDispBaseKisuu = 0
        rintZaimuBaseKiSuu = 0

        Dim decTenkiKi As Decimal  ''現分析対象年度の転記基準期数
        Dim intHojinKiSuu As Integer
        Dim lngY As Long            ''最大年度

        ''試算基準年の取得
        Dim lngBaseAnbunshihyoKiYear As Long = CType(vprmFormParams.datCalcKijyunYmd.Year, Long)

        '' 連携法人から期数算出
        intHojinKiSuu = CType(vdtRenHojin(0).KiSuu, Integer)

        ''期首年の取得
        Dim lngKessanStartYear As Long = CType(Mid(vdtRenHojin(0).KessanYmdStart, 1, 4), Long)
        ''決算終了年の取得
        Dim lngKessanEndYear As Long = CType(Mid(vdtRenHojin(0).KessanYmdEnd, 1, 4), Long)
        ''決算終了月の取得
        Dim lngKessanEndMonth As Long = CType(Mid(vdtRenHojin(0).KessanYmdEnd, 6, 2), Long)

        ''最大年度の取得
        If lngKessanStartYear = lngBaseAnbunshihyoKiYear Then
            ' Same year rule as in funcOmakaseReport: the start year if it equals the base-date
            ' year, otherwise the year of the base date moved back by the closing month's number
            ' of months.
            lngY = lngKessanStartYear
        Else
            lngY = DateAdd("m", lngKessanEndMonth * -1, vprmFormParams.datCalcKijyunYmd).Year
        End If
        ' Stored in the module field for SetGyoushubetsuHyoujunchi, which looks up standard values
        ' from the year after this one back to three years before it.
        mintStartNen = CType(lngY, Integer)
        If lngY = lngKessanStartYear Then
            ' The display base follows the current period number in the month table, shifted by
            ' the year gap. A current period of 20, with lngY one year before the start year,
            ' gives 19.
            decTenkiKi = vdtKiMonth(0).RenKeiKiNoTouKi
        ElseIf lngY < lngKessanStartYear Then
            decTenkiKi = vdtKiMonth(0).RenKeiKiNoTouKi - (lngKessanStartYear - lngY)
        Else
            decTenkiKi = vdtKiMonth(0).RenKeiKiNoTouKi + (lngY - lngKessanStartYear)
        End If

        ''表示基準財務指標用基準期数
        rintDispBaseKisuu = CType(decTenkiKi, Integer)

        ''指標算出に使用する基準期数
        If vdtBunH(0).KityuDataSaiyouKbnCd.Equals("1") Then
            rintZaimuBaseKiSuu = intHojinKiSuu
        Else
            rintZaimuBaseKiSuu = intHojinKiSuu - 1
        End If

        ' Labels run from the display base period back four periods, slot 0 being the base.
        rdtrDispKi(0) = GetDspKiString(vdtKiMonth, decTenkiKi)
        rdtrDispKi(1) = GetDspKiString(vdtKiMonth, decTenkiKi - 1)
        rdtrDispKi(2) = GetDspKiString(vdtKiMonth, decTenkiKi - 2)
        rdtrDispKi(3) = GetDspKiString(vdtKiMonth, decTenkiKi - 3)
        rdtrDispKi(4) = GetDspKiString(vdtKiMonth, decTenkiKi - 4)

    End Sub

    ''' <summary>
    ''' 表示期文字列取得処理.
    ''' </summary>
    ''' <param name="vdtKiMonth">連携期別データ</param>
    ''' <param name="vdecKiNo">現転期基準期数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDspKiString(ByVal vdtKiMonth As dstZaiBunseki.TDRENKEIKIMONTHDataTable _
                                    , ByVal vdecKiNo As Decimal) As String

        Dim intTousaki As Integer ''期数
        Dim strRet As String = ""

        intTousaki = CType(CStr(vdecKiNo), Integer)

        ''初期値(月数を12月としておく)
        strRet = Common.FormatDispKi(intTousaki, 12)
        ' The label starts with 12 months and is replaced by the month count of whichever period
        ' field matches vdecKiNo, checked from the current period back five. The first match wins;
        ' no match or an empty table keeps 12 months.
        If vdtKiMonth.Rows.Count > 0 Then
            Select Case vdecKiNo
                Case vdtKiMonth(0).RenKeiKiNoTouKi
                    ''当期
                    strRet = Common.FormatDispKi(intTousaki, CType(vdtKiMonth(0).RenKeiMonthTouKi, Integer))      '連携用期別月数.当期月数
                Case vdtKiMonth(0).RenKeiKiNoBf1
                    ''１期前
                    strRet = Common.FormatDispKi(intTousaki, CType(vdtKiMonth(0).RenKeiMonthBf1, Integer))      '連携用期別月数.１期前月数
                Case vdtKiMonth(0).RenKeiKiNoBf2
                    ''２期前
                    strRet = Common.FormatDispKi(intTousaki, CType(vdtKiMonth(0).RenKeiMonthBf2, Integer))      '連携用期別月数.２期前月数
                Case vdtKiMonth(0).RenKeiKiNoBf3
                    ''３期前
                    strRet = Common.FormatDispKi(intTousaki, CType(vdtKiMonth(0).RenKeiMonthBf3, Integer))      '連携用期別月数.３期前月数
                Case vdtKiMonth(0).RenKeiKiNoBf4
                    ''４期前
                    strRet = Common.FormatDispKi(intTousaki, CType(vdtKiMonth(0).RenKeiMonthBf4, Integer))      '連携用期別月数.４期前月数
                Case vdtKiMonth(0).RenKeiKiNoBf5
                    ''５期前
                    strRet = Common.FormatDispKi(intTousaki, CType(vdtKiMonth(0).RenKeiMonthBf5, Integer))      '連携用期別月数.５期前月数
                Case Else
                    strRet = Common.FormatDispKi(intTousaki, 12)   ''初期値(月数を12月としておく)
            End Select
        End If

        Return strRet

    End Function
#End Region

#Region "役員退職金"
    ''' <summary>
    ''' 役員退職金情報出力
    ''' </summary>
    ''' <param name="vprmFormParams"></param>
    ''' <param name="vdtTaishokuKouseki">役員退職金対策データテーブル</param>
    ''' <param name="vdtYakushokuSettei">役職設定マスタデータテーブル</param>
    ''' <param name="rdsGetTaishokuKouseki">出力データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeTaishokuData(ByVal vprmFormParams As FormParams, _
                                      ByVal vdtTaishokuKouseki As dstTaishoku01.TDTAISHOKUKOUSEKIDataTable, _
                                      ByVal vdtYakushokuSettei As dstTaishoku01.TMYAKUSHOKUSETTEIDataTable, _
                                      ByRef rdsGetTaishokuKouseki As dstRptTaishokuKouseki) As Boolean
        ' Computes one officer's retirement amounts from the defaults, the tenure for the
        ' officer's age and row 1 of the role-setting table. It adds that row, then copies the
        ' first eight role-setting rows into the sub table.
        Dim dtDefault As New dstOmakaseReport.TMDEFAULTVALUEDataTable
        Dim drnewRow As dstRptTaishokuKouseki.TDTAISHOKUKOUSEKIRow
        Dim dtZaininNensu As New dstOmakaseReport.TMZAININNENSUDataTable
        Dim Koroukyuyo As Decimal
        Dim HitsuyoHoshooGaku As Decimal
        Dim LastHoshuTsukigaku As Decimal
        Dim KousekiRate As Decimal
        Dim KoroKasanRate As Decimal
        Dim dectyoi As Decimal

        '初期化
        Koroukyuyo = Decimal.Zero
        LastHoshuTsukigaku = Decimal.Zero
        KousekiRate = Decimal.Zero
        KoroKasanRate = Decimal.Zero
        HitsuyoHoshooGaku = Decimal.Zero
        dectyoi = Decimal.Zero

        ''デフォルト値マスタより情報取得
        dtDefault = Select_tmDefaultValue()
        If dtDefault Is Nothing Then
            Return False
        ElseIf dtDefault.Rows.Count = 0 Then
            MessageBox.Show("デフォルト値マスタが未登録のため、本機能を起動することはできません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ''在任年数マスタSelect
        dtZaininNensu = Select_tmZaininNensu(vdtTaishokuKouseki(0).Nenrei)
        If dtZaininNensu Is Nothing Then
            Return False
        ElseIf dtZaininNensu.Rows.Count = 0 Then
            MessageBox.Show("在任年数マスタが未登録のため、本機能を起動することはできません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ''計算
        LastHoshuTsukigaku = dtDefault(0).LastHoshuTsukigaku
        KousekiRate = dtDefault(0).KousekiRate
        ' The rate and both role names come from row 1 of the role-setting table, which is its
        ' second row in order.
        KoroKasanRate = vdtYakushokuSettei(1).KoroKasanRate     '役職設定マスタから取得
        ' Retirement pay is tenure × last monthly pay × multiplier, so 20 years, 1,000,000 and 3
        ' give 60,000,000 before MathFloor with zero digits.
        Koroukyuyo = MathFloor((dtZaininNensu(0).ZaininNensu) * LastHoshuTsukigaku * KousekiRate, 0)
        ' The additional amount applies the role's percentage to that pay, so 60,000,000 at 30
        ' gives 18,000,000.
        HitsuyoHoshooGaku = MathFloor(Koroukyuyo * KoroKasanRate / 100, 0)
        ' Thirty-six months of the last pay, so 1,000,000 gives 36,000,000.
        dectyoi = MathFloor(LastHoshuTsukigaku * 36, 0)

        ' Ages under 64 are shown with a planned retirement age of 64. Age 58 gives 64 and age 70
        ' gives 70.
        If vdtTaishokuKouseki(0).Nenrei < 64 Then
            mintTaishokuYoteiAge = 64
        Else
            mintTaishokuYoteiAge = CType(vdtTaishokuKouseki(0).Nenrei, Integer)

        End If

        '' 退職金格納
        drnewRow = rdsGetTaishokuKouseki.TDTAISHOKUKOUSEKI.NewTDTAISHOKUKOUSEKIRow
        drnewRow.YakuinNml = vdtTaishokuKouseki(0).YakuinNml      ''役員名
        drnewRow.Nenrei = vdtTaishokuKouseki(0).Nenrei            ''年齢
        ' A single row is added, with serial number 1.
        drnewRow.YakuinRenBan = 1
        drnewRow.YakushokuNm = vdtYakushokuSettei(1).YakuSyokuNml             ''役職名
        drnewRow.ZaininKikan = dtZaininNensu(0).ZaininNensu     ''在任期間
        ' Amounts are stored after ChgTaniKingaku with unit code 2, and the combined total is
        ' added from the two converted amounts.
        drnewRow.LastHoshuTsukigaku = ChgTaniKingaku(LastHoshuTsukigaku, "2")   ''最終報酬月額
        drnewRow.LastYakushokuNm = vdtYakushokuSettei(1).YakuSyokuNml    ''最終役職名
        drnewRow.TaishokuKin = ChgTaniKingaku(Koroukyuyo, "2")               ''退職金
        drnewRow.KoroKasanKin = ChgTaniKingaku(HitsuyoHoshooGaku, "2")                    ''功労加算金
        drnewRow.TaishokuKoroKin = drnewRow.TaishokuKin _
                                  + drnewRow.KoroKasanKin
        drnewRow.ChoiKinGyomuChu = ChgTaniKingaku(dectyoi, "2")

        rdsGetTaishokuKouseki.TDTAISHOKUKOUSEKI.Rows.Add(drnewRow)

        '役職
        Dim drnewYakushoku As dstRptTaishokuKouseki.TDYAKUSHOKUSETTEITAIKOUSEKIRow
        ' Copies rows 0 to 7. A role table with fewer than eight rows raises an index exception,
        ' which CreateTaishokuKousekiData rethrows.
        For i As Integer = 0 To 7
            drnewYakushoku = rdsGetTaishokuKouseki.TDYAKUSHOKUSETTEITAIKOUSEKI.NewTDYAKUSHOKUSETTEITAIKOUSEKIRow
            drnewYakushoku.YakushokuCd = vdtYakushokuSettei(i).YakushokuCd
            drnewYakushoku.YakuSyokuNml = vdtYakushokuSettei(i).YakuSyokuNml
            drnewYakushoku.KousekiRate = vdtYakushokuSettei(i).KousekiRate      ''功績倍率
            drnewYakushoku.KoroKasanRate = vdtYakushokuSettei(i).KoroKasanRate      ''功労金加算率
            rdsGetTaishokuKouseki.TDYAKUSHOKUSETTEITAIKOUSEKI.Rows.Add(drnewYakushoku)
        Next

        Return True

    End Function

    ''' <summary>
    ''' デフォルト値マスタSelect処理
    ''' </summary>
    ''' <returns>デフォルト値マスタテーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tmDefaultValue() As dstOmakaseReport.TMDEFAULTVALUEDataTable
        ' Reads every row of tm_DefaultValue with no filter, and callers use row 0. A database
        ' error is shown through Common.ShowExErrorMsg and returned as Nothing; the connection is
        ' released in Finally either way.
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim sbSql As New System.Text.StringBuilder
        Dim dt As dstOmakaseReport.TMDEFAULTVALUEDataTable

        dt = New dstOmakaseReport.TMDEFAULTVALUEDataTable

        With sbSql
            .Length = 0
            .Append(" SELECT ")
            .Append("  LastHoshuTsukigaku ")
            .Append(" ,KousekiRate ")
            .Append(" FROM tm_DefaultValue ")
        End With

        Try
            dba.DbConnect()
            dt = DirectCast(dba.DbSelect(sbSql.ToString, dt), dstOmakaseReport.TMDEFAULTVALUEDataTable)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' 在任年数マスタSelect処理
    ''' </summary>
    ''' <param name="vdecAge">年齢</param>
    ''' <returns>在任年数マスタテーブル</returns>
    ''' <remarks></remarks>
    Public Function Select_tmZaininNensu(ByVal vdecAge As Decimal) As dstOmakaseReport.TMZAININNENSUDataTable
        ' Filters tm_ZaininNensu by exact age, formatted by DBConvert.SetSQLNum. An age with no
        ' master row gives an empty table, which callers report as an unregistered master.
        Dim dba As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim sbSql As New System.Text.StringBuilder
        Dim dt As dstOmakaseReport.TMZAININNENSUDataTable

        dt = New dstOmakaseReport.TMZAININNENSUDataTable

        With sbSql
            .Length = 0
            .Append(" SELECT ")
            .Append("  ZaininNensu ")
            .Append(" FROM tm_ZaininNensu ")
            .Append(" WHERE Age = ").Append(DBConvert.SetSQLNum(vdecAge))
        End With

        Try
            dba.DbConnect()
            dt = DirectCast(dba.DbSelect(sbSql.ToString, dt), dstOmakaseReport.TMZAININNENSUDataTable)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            dba.DbDispose()
        End Try

        Return dt
    End Function
#End Region

#Region "連携金額データ取得（財務共通）"
    ''' <summary>
    ''' 概算版：連携金額データ読込処理
    ''' </summary>
    ''' <param name="vprmFormParams">画面パラメータ</param>
    ''' <param name="rdtZaiKyoukaKani">財務共通比較データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetRenkeiKingakuZaimuKani(ByVal vprmFormParams As FormParams, _
                                           ByRef rdtZaiKyoukaKani As dstRptZaiKyoukaKani.TDRPTZAIKYOUKAKANIDataTable) As Boolean

        Dim decShoyou As Decimal

        Try
            '' 消費税等
            decShoyou = 10

            ' Each array has five slots in ZaimuKyoukaRowNo order and stays at zero until its pass
            ' fills it.
            Dim decMaxRieki() As Decimal = {Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero}
            Dim decMaxHokenryo() As Decimal = {Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero}
            Dim decAveRieki() As Decimal = {Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero}
            Dim decAveHokenryo() As Decimal = {Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero}
            Dim decMinRieki() As Decimal = {Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero}
            Dim decMinHokenryo() As Decimal = {Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero}

            ''最高値データを取得する処理
            If Not GetRenkeiKingakuDataDetail("1", vprmFormParams, decShoyou, decMaxRieki, decMaxHokenryo) Then
                Return False
            End If

            ''平均値データを取得する処理
            If Not GetRenkeiKingakuDataDetail("2", vprmFormParams, decShoyou, decAveRieki, decAveHokenryo) Then
                Return False
            End If

            ''最小値データを取得する処理
            If Not GetRenkeiKingakuDataDetail("3", vprmFormParams, decShoyou, decMinRieki, decMinHokenryo) Then
                Return False
            End If

            '' レポートデータにセット
            SetZaiKyoukaKaniData(vprmFormParams, decMaxRieki, decMaxHokenryo, decAveRieki, decAveHokenryo, decMinRieki, decMinHokenryo, decShoyou, rdtZaiKyoukaKani)

            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 財務共通比較データを設定
    ''' </summary>
    ''' <param name="vprmFormParams">画面パラメータ</param>
    ''' <param name="vdecRiekiMax">帳票データ用</param>
    ''' <param name="vdecHokenryoMax">帳票データ用</param>
    ''' <param name="vdecRiekiAve">帳票データ用</param>
    ''' <param name="vdecHokenryoAve">帳票データ用</param>
    ''' <param name="vdecRiekiMin">帳票データ用</param>
    ''' <param name="vdecHokenryoMin">帳票データ用</param>
    ''' <param name="vdtZaiKyoukaKani">帳票データ</param>
    ''' <remarks></remarks>
    Private Sub SetZaiKyoukaKaniData(ByVal vprmFormParams As FormParams, _
                                     ByVal vdecRiekiMax() As Decimal, _
                                     ByVal vdecHokenryoMax() As Decimal, _
                                     ByVal vdecRiekiAve() As Decimal, _
                                     ByVal vdecHokenryoAve() As Decimal, _
                                     ByVal vdecRiekiMin() As Decimal, _
                                     ByVal vdecHokenryoMin() As Decimal, _
                                     ByVal vdecShoyo As Decimal, _
                                     ByRef vdtZaiKyoukaKani As dstRptZaiKyoukaKani.TDRPTZAIKYOUKAKANIDataTable)

        Dim intRow As Integer
        Dim drwZaiKyoukaKani As dstRptZaiKyoukaKani.TDRPTZAIKYOUKAKANIRow
        Dim intloop As Integer

        Try
            ' Writes five rows, RowNo 1 to 5, each taking index RowNo - 1 from every array. The
            ' years-of-use text from the module field is repeated on every row for all three value
            ' choices.
            intRow = 5                  ''データ行(5)
            With vdtZaiKyoukaKani
                For intloop = 1 To intRow
                    drwZaiKyoukaKani = .NewTDRPTZAIKYOUKAKANIRow
                    With drwZaiKyoukaKani
                        '使用年数
                        .MaxShiyouNensu = strSiyouNensu
                        .AveShiyouNensu = strSiyouNensu
                        .MinShiyouNensu = strSiyouNensu
                        '行番号
                        .RowNo = intloop
                        '最高値のリターン額
                        .MaxRieki = ChgTaniKingaku(ChgYenTaniKingaku(vdecRiekiMax(intloop - 1), vprmFormParams.strKinGakuTaniCd), "2")
                        '平均値のリターン額
                        .AveRieki = ChgTaniKingaku(ChgYenTaniKingaku(vdecRiekiAve(intloop - 1), vprmFormParams.strKinGakuTaniCd), "2")
                        '最小値のリターン額
                        .MinRieki = ChgTaniKingaku(ChgYenTaniKingaku(vdecRiekiMin(intloop - 1), vprmFormParams.strKinGakuTaniCd), "2")
                        '　消費税等
                        .Shoyo = vdecShoyo
                        '掛け金総額（最高）
                        .MaxHokenryo = ChgTaniKingaku(ChgYenTaniKingaku(vdecHokenryoMax(intloop - 1), vprmFormParams.strKinGakuTaniCd), "2")
                        '掛け金総額（平均）
                        .AveHokenryo = ChgTaniKingaku(ChgYenTaniKingaku(vdecHokenryoAve(intloop - 1), vprmFormParams.strKinGakuTaniCd), "2")
                        '掛け金総額（最小）
                        .MinHokenryo = ChgTaniKingaku(ChgYenTaniKingaku(vdecHokenryoMin(intloop - 1), vprmFormParams.strKinGakuTaniCd), "2")

                    End With

                    .Rows.Add(drwZaiKyoukaKani)

                Next intloop
            End With

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 概算版：連携金額データ読込処理
    ''' </summary>
    ''' <param name="vstrSiyoti">使用値</param>
    ''' <param name="vprmFormParams">画面パラメータ</param>
    ''' <param name="vdecShoyo">消費税等</param>
    ''' <param name="rdecRieki">返却.リターン額</param>
    ''' <param name="rdecHokenryo">返却.掛け金総額</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetRenkeiKingakuDataDetail(ByVal vstrSiyoti As String, _
                                          ByVal vprmFormParams As FormParams, _
                                          ByVal vdecShoyo As Decimal, _
                                          ByRef rdecRieki() As Decimal, _
                                          ByRef rdecHokenryo() As Decimal) As Boolean


        Dim drGetEigyoRieki() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetHojinZeiTou() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetKeijoRieki() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetToukiJunRieki() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drGetZeiMaeJunRieki() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow

        Dim dtCalcKmkKingaku As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
        Dim dtBunsekiH As dstZaimuKyouka01.TDBUNSEKIHEDDataTable
        Dim intHoujinPlSelKbnCd As Integer

        Dim strKmkCdEigyoRieki As String = String.Empty
        Dim strKmkCdKeijoRieki As String = String.Empty
        Dim strKmkCdZeiMaeJunRieki As String = String.Empty
        Dim strKmkCdHojinZeiTou As String = String.Empty
        Dim strKmkCdToukiJunRieki As String = String.Empty

        Try
            ''連携金額計算処理
            dtCalcKmkKingaku = New dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
            dtBunsekiH = New dstZaimuKyouka01.TDBUNSEKIHEDDataTable

            ' Computes P&L item amounts for the given value choice with the module's years of use.
            ' The table is checked for Nothing as well as for a False return.
            If Not CalcKmkKingaku.CalcKmkKmk("2", strSiyouNensu, vstrSiyoti, vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban, vprmFormParams.strKinGakuTaniCd, dtCalcKmkKingaku, False) Then
                Return False
            End If
            If dtCalcKmkKingaku Is Nothing Then
                Return False
            End If

            '分析ヘッダーSelect
            dtBunsekiH = basZaimuKyouka01.Select_tdBunsekiH(vprmFormParams.strLicenseNo, vprmFormParams.decBunsekiRenban)
            If dtBunsekiH Is Nothing Then
                '取得失敗
                Return False
            ElseIf dtBunsekiH.Rows.Count = 0 Then
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            ''法人PL選択区分
            If dtBunsekiH(0).HoujinPlSelKbnCd.Equals("3") Or _
               dtBunsekiH(0).HoujinPlSelKbnCd.Equals("4") Or _
               dtBunsekiH(0).HoujinPlSelKbnCd.Equals("5") Then
                intHoujinPlSelKbnCd = 1
            ElseIf dtBunsekiH(0).HoujinPlSelKbnCd.Equals("6") Then
                intHoujinPlSelKbnCd = 2
            Else
                intHoujinPlSelKbnCd = 3
            End If

            'Select処理.
            With dtCalcKmkKingaku
                ' Item codes depend on the layout class: class 2 uses codes one lower. Class 3
                ' sets no corporate-tax filter and reads net profit from code 23, the same code it
                ' uses for pre-tax profit.
                Select Case intHoujinPlSelKbnCd
                    Case 1
                        strKmkCdEigyoRieki = "KmkCd = " & DBConvert.SetSQLStr("15")
                        strKmkCdKeijoRieki = "KmkCd = " & DBConvert.SetSQLStr("20")
                        strKmkCdZeiMaeJunRieki = "KmkCd = " & DBConvert.SetSQLStr("23")
                        strKmkCdHojinZeiTou = "KmkCd = " & DBConvert.SetSQLStr("24")
                        strKmkCdToukiJunRieki = "KmkCd = " & DBConvert.SetSQLStr("25")

                    Case 2
                        ''医療法人２号
                        strKmkCdEigyoRieki = "KmkCd = " & DBConvert.SetSQLStr("14")
                        strKmkCdKeijoRieki = "KmkCd = " & DBConvert.SetSQLStr("19")
                        strKmkCdZeiMaeJunRieki = "KmkCd = " & DBConvert.SetSQLStr("22")
                        strKmkCdHojinZeiTou = "KmkCd = " & DBConvert.SetSQLStr("23")
                        strKmkCdToukiJunRieki = "KmkCd = " & DBConvert.SetSQLStr("24")

                    Case 3
                        strKmkCdEigyoRieki = "KmkCd = " & DBConvert.SetSQLStr("15")
                        strKmkCdKeijoRieki = "KmkCd = " & DBConvert.SetSQLStr("20")
                        strKmkCdZeiMaeJunRieki = "KmkCd = " & DBConvert.SetSQLStr("23")
                        strKmkCdToukiJunRieki = "KmkCd = " & DBConvert.SetSQLStr("23")

                End Select

                ' With an empty filter string, DataTable.Select returns every row, so for class 3
                ' the corporate-tax array holds the whole table.
                drGetEigyoRieki = .Select(strKmkCdEigyoRieki)
                drGetKeijoRieki = .Select(strKmkCdKeijoRieki)
                drGetZeiMaeJunRieki = .Select(strKmkCdZeiMaeJunRieki)
                drGetHojinZeiTou = .Select(strKmkCdHojinZeiTou)
                drGetToukiJunRieki = .Select(strKmkCdToukiJunRieki)

            End With

            '単位換算.
            rdecRieki(0) = ChgTaniKingaku(drGetEigyoRieki(0).Kingaku, vprmFormParams.strKinGakuTaniCd)
            rdecRieki(1) = ChgTaniKingaku(drGetKeijoRieki(0).Kingaku, vprmFormParams.strKinGakuTaniCd)
            rdecRieki(2) = ChgTaniKingaku(drGetZeiMaeJunRieki(0).Kingaku, vprmFormParams.strKinGakuTaniCd)
            ' Corporate tax is used only when exactly one row matched; otherwise its return and
            ' premium are zero. For class 3 that gives zero unless the table holds a single row.
            If drGetHojinZeiTou.Count <> 1 Then
                rdecRieki(3) = Decimal.Zero
            Else
                rdecRieki(3) = ChgTaniKingaku(drGetHojinZeiTou(0).Kingaku, vprmFormParams.strKinGakuTaniCd)
            End If
            rdecRieki(4) = ChgTaniKingaku(drGetToukiJunRieki(0).Kingaku, vprmFormParams.strKinGakuTaniCd)

            ''掛金総額
            rdecHokenryo(0) = AdjustToMaxMin(ChgTaniKingaku(MathFloor(drGetEigyoRieki(0).Kingaku * vdecShoyo / 100, 0), vprmFormParams.strKinGakuTaniCd), mintKeta)
            rdecHokenryo(1) = AdjustToMaxMin(ChgTaniKingaku(MathFloor(drGetKeijoRieki(0).Kingaku * vdecShoyo / 100, 0), vprmFormParams.strKinGakuTaniCd), mintKeta)
            rdecHokenryo(2) = AdjustToMaxMin(ChgTaniKingaku(MathFloor(drGetZeiMaeJunRieki(0).Kingaku * vdecShoyo / 100, 0), vprmFormParams.strKinGakuTaniCd), mintKeta)
            If drGetHojinZeiTou.Count <> 1 Then
                rdecHokenryo(3) = Decimal.Zero
            Else
                rdecHokenryo(3) = AdjustToMaxMin(ChgTaniKingaku(MathFloor(drGetHojinZeiTou(0).Kingaku * vdecShoyo / 100, 0), vprmFormParams.strKinGakuTaniCd), mintKeta)
            End If
            rdecHokenryo(4) = AdjustToMaxMin(ChgTaniKingaku(MathFloor(drGetToukiJunRieki(0).Kingaku * vdecShoyo / 100, 0), vprmFormParams.strKinGakuTaniCd), mintKeta)

        Catch ex As Exception
            Throw ex
        End Try

        Return True
    End Function
#End Region

End Module
