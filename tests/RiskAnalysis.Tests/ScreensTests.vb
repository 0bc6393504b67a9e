Imports System.Reflection
Imports RiskAnalysis

Namespace RiskAnalysis.Tests

    ' The analysis and countermeasure screens: each screen is opened on an
    ' analysis with client data, as frmAnalysisMain.LoadForm opens it, computes in its own code and
    ' saves through its own SaveData; the rows read back are checked.
    Public Class ScreensTests

        ' Client data as frmKomInfo saves it (pages 4 to 6), in yen, the same in every period:
        ' assets 200,000千円, liabilities 120,000千円 (borrowings 80,000), capital 10,000千円,
        ' sales 600,000千円, payroll 120,000千円, pre-tax profit 60,000千円.
        Private Shared ReadOnly BS As New Dictionary(Of String, Decimal) From {
            {"1", 100000000D}, {"7", 100000000D}, {"8", 100000000D}, {"11", 100000000D}, {"13", 200000000D},
            {"16", 80000000D}, {"18", 80000000D}, {"19", 40000000D}, {"21", 120000000D},
            {"22", 10000000D}, {"23", 70000000D}, {"25", 200000000D}}
        ''' <summary>
        ''' Amounts writes 0 for any item code missing from these dictionaries. PL item 1, sales of
        ''' 600,000千円 a year, is what JigHoshou01 later reads as 50,000 a month.
        ''' </summary>
        Private Shared ReadOnly PL As New Dictionary(Of String, Decimal) From {
            {"1", 600000000D}, {"3", 360000000D}, {"9", 360000000D}, {"10", 240000000D}, {"12", 120000000D},
            {"14", 180000000D}, {"15", 60000000D}, {"20", 60000000D}, {"23", 60000000D}, {"24", 18000000D}, {"25", 42000000D}}

        ''' <summary>
        ''' Builds a fresh manual analysis and saves four things through basKomInfo, as frmKomInfo
        ''' would: the preconditions, the company row, the BS and PL amounts, and one officer. Each
        ''' save is asserted True so that a broken setup stops the test at the step that failed. The
        ''' caller gets back the FormParams that the screens then open on.
        ''' </summary>
        Private Shared Function ClientAnalysis(ByVal vstrName As String) As FormParams
            Dim p As FormParams = TestData.NewManualAnalysis(vstrName)
            Dim z As New dstKomInfo.TDRENKEIZENTEIJOKENDataTable
            Dim zr As dstKomInfo.TDRENKEIZENTEIJOKENRow = z.NewTDRENKEIZENTEIJOKENRow()
            zr.LicenseNo = p.strLicenseNo : zr.BunsekiRenban = p.decBunsekiRenban : zr.RenkeiEditKbnCd = "2"
            zr.JikkouZeiRitu = "30" : zr.KinGakuTaniCd = "2" : zr.CalcKijyunYmd = "2025/12/31"
            z.Rows.Add(zr)
            ' The save is given the new table together with the rows stored under code "1", plus
            ' the fiscal period bounds that the company row below also uses.
            Assert.True(basKomInfo.Save_tdRenkeiZenteiJoken(z, basKomInfo.Select_tdRenkeiZenteiJoken(p.strLicenseNo, p.decBunsekiRenban, "1"), "2025/04/01", "2026/03/31"))
            Dim h As New dstKomInfo.TDRENKEIHOUJINDataTable
            Dim r As dstKomInfo.TDRENKEIHOUJINRow = h.NewTDRENKEIHOUJINRow()
            r.LicenseNo = p.strLicenseNo : r.BunsekiRenban = p.decBunsekiRenban : r.RenkeiEditKbnCd = "2"
            r.KessanYmdStart = "2025/04/01" : r.KessanYmdEnd = "2026/03/31" : r.KiSuu = "10" : r.SeturituYmd = ""
            r.GyoushuCd = "1" : r.JuugyouinsuCd = "1"
            h.Rows.Add(r)
            Assert.True(basKomInfo.Save_tdRenkeiHoujin(h, "1", "3", "10"))
            Dim bsRows As dstKomInfo.TDRENKEIKINGAKUDataTable = Amounts(p, "1", BS)
            ' PL rows go first, then BS. The argument after the BS rows is the in-period choice:
            ' here it is "1", so the current period takes the budget amounts, which in this data
            ' equal the closed ones.
            Assert.True(basKomInfo.Save_tdRenkeiKingaku(p.strLicenseNo, p.decBunsekiRenban, Amounts(p, "2", PL), bsRows, "1", "1", "2", False))

            Dim y As New dstKomInfo.TDRENKEIYAKUINDataTable
            Dim o As dstKomInfo.TDRENKEIYAKUINRow = y.NewTDRENKEIYAKUINRow()
            o.LicenseNo = p.strLicenseNo : o.BunsekiRenban = p.decBunsekiRenban : o.RenkeiEditKbnCd = "2" : o.YakuinRenBan = 1
            o.YakuinNml = "代表 太郎" : o.YakuinKana = "" : o.SeibetuCd = "1" : o.BirthYmd = "1960/01/01" : o.Nenrei = 65 : o.YakuSyokuNml = "代表取締役"
            y.Rows.Add(o)
            ' The officer save is also given the retirement rows currently stored for edit code
            ' "2", which Select_tdTaishokuKouseki reads.
            Assert.True(basKomInfo.Save_tdRenkeiYakuin(p.strLicenseNo, p.decBunsekiRenban, "2", y,
                                                       basKomInfo.Select_tdTaishokuKouseki(p.strLicenseNo, p.decBunsekiRenban, "2")))
            ' The screens read the base date from FormParams, so it is set here as well as in the
            ' saved preconditions row.
            p.datCalcKijyunYmd = #12/31/2025#
            Return p
        End Function

        ''' <summary>
        ''' Reads the stored rows for one side (vstrBsPl "1" = BS, "2" = PL) and overwrites every
        ''' amount column with the dictionary value: all five prior periods, in-period, budget and
        ''' proportional budget. Every period is therefore equal, which lets the tests check any
        ''' period index. The rows are marked edit code "2", and saving them is left to the caller.
        ''' </summary>
        Private Shared Function Amounts(ByVal p As FormParams, ByVal vstrBsPl As String, ByVal vdic As Dictionary(Of String, Decimal)) As dstKomInfo.TDRENKEIKINGAKUDataTable
            Dim t As dstKomInfo.TDRENKEIKINGAKUDataTable = basKomInfo.Select_tdRenkeiKingaku(p.strLicenseNo, p.decBunsekiRenban, 1, vstrBsPl)
            For Each k As dstKomInfo.TDRENKEIKINGAKURow In t
                Dim v As Decimal = If(vdic.ContainsKey(k.YouyakuKmkCd), vdic(k.YouyakuKmkCd), 0D)
                k.RenkeiEditKbnCd = "2"
                k.RenKeiKinBf5 = v : k.RenKeiKinBf4 = v : k.RenKeiKinBf3 = v : k.RenKeiKinBf2 = v : k.RenKeiKinBf1 = v
                k.RenKeiKinKityu = v : k.RenKeiKinYosan = v : k.RenKeiKinYosanHireiHaibun = v
            Next
            Return t
        End Function

        ''' <summary>Opens a screen as frmAnalysisMain.LoadForm does: fpParams set, then shown.</summary>
        Private Shared Function Open(Of T As {frmBaseForm, New})(ByVal p As FormParams) As T
            ' fpParams is set before Show, so code run by the Load event, which WinForms raises on
            ' the first Show, already sees the analysis. DoEvents then lets messages queued by
            ' showing run before the test reads the controls.
            Dim f As New T()
            f.fpParams = p
            f.Show()
            System.Windows.Forms.Application.DoEvents()
            Return f
        End Function

        Private Shared Function Run(ByVal f As frmBaseForm, ByVal vstrName As String, ParamArray args() As Object) As Object
            ' Finds a non-public instance method by name on the screen's runtime type and invokes
            ' it. A private method must be declared on that class itself, and a Sub returns
            ' Nothing. An exception thrown inside the method reaches the test wrapped in a
            ' TargetInvocationException.
            Return f.GetType().GetMethod(vstrName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
        End Function

        Private Shared Sub Done(ByVal f As frmBaseForm)
            ' Dispose releases the window, so a later Open of the same screen builds a new form
            ' that loads the saved rows again.
            f.Hide()
            f.Dispose()
        End Sub

        <Fact>
        Public Sub KabuGaisanPricesTheOwnersSharesByNetAssetsAndSavesThem()
            Dim p As FormParams = ClientAnalysis("KabuGaisan")
            Dim f As frmKabuGaisan = Open(Of frmKabuGaisan)(p)
            ' Total assets of 200,000,000 yen read 200,000, so screens opened on these FormParams
            ' show amounts in thousands.
            Assert.Equal(200000D, f.numSisan.Value)
            ' an edit of the manual gain alone is an unsaved change
            f.numHukumieki2.Value = 1000D
            ' The flag sits on the shared FormParams, so the test sees the form's change mark on
            ' the very object it passed in.
            Assert.True(p.blnChangedValue)
            f.numHakkouKabusiki.Value = 200D
            f.numHoyuKabusiki.Value = 150D
            Assert.True(CBool(Run(f, "SaveData")))
            Done(f)
            Dim r As dstKabuGaisan.JISYAKABUGAISANHYOUKARow = basKabuGaisan.funcSelectJisyakabuGaisan(p.strLicenseNo, p.decBunsekiRenban, 2)(0)
            ' (200,000 - 120,000)千円 / 200 shares = 400,000 yen a share; 150 shares held
            Assert.Equal(75D, r.ResultHoyuKabusikiWariai)
            Assert.Equal(400000D, r.ResultKabu1)
            ' 150 shares x 400,000 yen = 60,000,000 yen, saved in yen.
            Assert.Equal(60000000D, r.ResultKabuHyouka1)
        End Sub

        <Fact>
        Public Sub Taishoku01ComputesTheMeritMultiplierAllowanceAndSavesIt()
            Dim p As FormParams = ClientAnalysis("Taishoku01")
            Dim f As frmTaishoku01 = Open(Of frmTaishoku01)(p)
            With f.grdMain
                ' Joining at 40 and retiring at 65 give the 25 years of the example below, and
                ' 1,000 is the last monthly pay.
                .SetData(1, frmTaishoku01.GridClmnMain.Yakushoku, "2")
                .SetData(1, frmTaishoku01.GridClmnMain.YakuinShuninAge, 40)
                .SetData(1, frmTaishoku01.GridClmnMain.TaishokuYoteiAge, 65)
                .SetData(1, frmTaishoku01.GridClmnMain.LastHoshuTsukigaku, 1000)
                .SetData(1, frmTaishoku01.GridClmnMain.LastYakushoku, "2")
            End With
            Run(f, "CalSimulationVal", -1)
            Assert.True(CBool(Run(f, "Save_InputData")))
            Done(f)
            ' the example of CalSimulationVal: 1,000 x 25 years x 3.00 = 75,000; add-on 30 % (read back in 千円)
            Dim r As dstTaishoku01.TDTAISHOKUKOUSEKIRow = basTaishoku01.Select_tdTaishokuKouseki(p.strLicenseNo, p.decBunsekiRenban, "2", p.strKinGakuTaniCd, "2")(0)
            Assert.Equal(75000D, r.TaishokuKin)
            ' The add-on is 75,000 x 30 %. The two amounts after it equal 36 and 6 times the
            ' monthly pay of 1,000.
            Assert.Equal(22500D, r.KoroKasanKin)
            Assert.Equal(36000D, r.ChoiKinGyomuChu)
            Assert.Equal(6000D, r.ChoiKinGyomuGai)
        End Sub

        <Fact>
        Public Sub ZaiBunsekiComparesTheEquityRatioWithTheIndustryAndSavesIt()
            Dim p As FormParams = ClientAnalysis("ZaiBunseki")
            Dim f As frmZaiBunseki = Open(Of frmZaiBunseki)(p)
            Assert.True(CBool(Run(f, "Save_InputData")))
            Done(f)
            ' equity 80,000千円 / total capital 200,000千円 = 40 %
            Dim r As dstZaiBunseki.TDZAIMUSHIHYOMEIRow = basZaiBunseki.Select_tdZaimuShihyoMei(p.strLicenseNo, p.decBunsekiRenban, "2", p.strKinGakuTaniCd)(1)
            Assert.Equal(40D, r.Sanshutsuchi_5)
            ' The industry value comes from the master data, so only its sign is checked.
            Assert.True(r.GyoushubetsuHyoujunchi_5 > 0)
        End Sub

        <Fact>
        Public Sub JigHoshou04ComputesTheLoanRepaymentFundsAndSavesThem()
            Dim p As FormParams = ClientAnalysis("JigHoshou04")
            Dim f As frmJigHoshou04 = Open(Of frmJigHoshou04)(p)
            ' borrowings 80,000 x tax consideration 1.42
            Assert.Equal(113600D, f.numHitsuyoTaisakuShikin_Ka.Value)
            f.numKariireKin_Ka.Value = 100000D
            ' Changing borrowings recomputes the fund at once: 100,000 x 1.42 = 142,000.
            Assert.Equal(142000D, f.numHitsuyoTaisakuShikin_Ka.Value)
            Assert.True(CBool(Run(f, "SaveData")))
            Done(f)
            Dim r As DataRow = basJigHoshou04.funcSelectJigHoshoKaniCal(p.strLicenseNo, p.decBunsekiRenban, "2").Rows(0)
            ' 142,000 is saved in yen, while the factor 1.42 is saved as it stands.
            Assert.Equal(142000000D, CDec(r("HitsuyoTaisakuShikin_Ka")))
            Assert.Equal(1.42D, CDec(r("HoujinKoryo_Ka")))
        End Sub

        <Fact>
        Public Sub JigHoshou03CoversTheUnrealisedLossAndSavesIt()
            Dim p As FormParams = ClientAnalysis("JigHoshou03")
            Dim f As frmJigHoshou03 = Open(Of frmJigHoshou03)(p)
            ' tangible fixed assets (row 8): book 100,000, market 60,000
            f.grdBokaJika1(8, 2) = 60000D
            Run(f, "CalcHoshogaku")
            ' 60,000 market - 100,000 book = -40,000.
            Assert.Equal(-40000D, f.numFukumiSoneki.Value)
            Assert.True(CBool(Run(f, "SaveData")))
            Done(f)
            Dim r As DataRow = basJigHoshou03.funcSelectJigBokaJikaHed(p.strLicenseNo, p.decBunsekiRenban, "2").Rows(0)
            ' The 40,000 loss x 1.42 = 56,800千円, saved in yen.
            Assert.Equal(56800000D, CDec(r("HitsuyoHoshoGaku")))
            ' a translation difference (row 11, code 24) of -5,000 in every year: its maximum ("1")
            ' of the years is -5,000
            Dim bsMinus As New Dictionary(Of String, Decimal)(BS)
            ' A copy is changed, so the shared BS dictionary still holds the original values for
            ' the other tests.
            bsMinus("24") = -5000000D
            Assert.True(basKomInfo.Save_tdRenkeiKingaku(p.strLicenseNo, p.decBunsekiRenban, Amounts(p, "2", PL), Amounts(p, "1", bsMinus), "1", "1", "2", False))
            ' The screen is opened afresh so that its load reads the amounts just re-saved.
            f = Open(Of frmJigHoshou03)(p)
            f.cboUseValue.SelectedValue = "1"
            Run(f, "SetRenkeiKingakuData")
            ' -5,000,000 yen shows as -5,000 in thousands.
            Assert.Equal(-5000D, CDec(f.grdBokaJika2(11, 1)))
            Done(f)
        End Sub

        <Fact>
        Public Sub ZaiKyouka01GuidesThePremiumFromTheProfitAndSavesIt()
            Dim p As FormParams = ClientAnalysis("ZaiKyouka01")
            Dim f As frmZaiKyouka01 = Open(Of frmZaiKyouka01)(p)
            Assert.True(CBool(Run(f, "SaveData")))
            Done(f)
            ' operating profit 60,000千円 x 15 %
            Dim r As DataRow = basZaimuKyouka01.funcSelectZaiKyoukaKani(p.strLicenseNo, p.decBunsekiRenban, "2").Rows(0)
            ' 60,000千円 is saved as 60,000,000 yen, and 15 % of it gives 9,000,000 yen.
            Assert.Equal(60000000D, CDec(r("MaxRieki")))
            Assert.Equal(9000000D, CDec(r("MaxHokenryo")))
        End Sub

        <Fact>
        Public Sub ZaiKyouka03ComputesTheStrategicFundsAndSavesThem()
            Dim p As FormParams = ClientAnalysis("ZaiKyouka03")
            Dim f As frmZaiKyouka03 = Open(Of frmZaiKyouka03)(p)
            ' Depreciation is 5,000 and bank repayment is 10,000.
            f.numSiki1_02.Value = 5000D
            f.numSiki1_03.Value = 10000D
            Assert.True(CBool(Run(f, "SaveData")))
            Done(f)
            ' 60,000 + depreciation 5,000 - bank repayment 10,000
            Dim r As dstZaikyouka03.TDZAIKYOUKASENRYAKURow = basZaiKyouka03.funcSelectZaimuKyoukaSenryakuKingaku(p.strLicenseNo, p.decBunsekiRenban, 2)(0)
            ' 55,000千円 is saved in yen.
            Assert.Equal(55000000D, r.Total1)
        End Sub

        <Fact>
        Public Sub JigHoshou01ComputesTheFourFormulasAndSavesThem()
            Dim p As FormParams = ClientAnalysis("JigHoshou01")
            Dim f As frmJigHoshou01 = Open(Of frmJigHoshou01)(p)
            f.numSiki2_04.Value = 6D
            ' liabilities 120,000 x 1.42 + monthly sales 50,000 x 6 months
            Assert.Equal(470400D, f.numSiki2_05.Value)
            ' 170,400 + 300,000 = 470,400, saved below as 470,400,000 yen.
            Assert.True(CBool(Run(f, "SaveData")))
            Done(f)
            Dim r As DataRow = basJigHoshou01.funcSelectJigHoshoKani(p.strLicenseNo, p.decBunsekiRenban, "2").Rows(0)
            Assert.Equal(470400000D, CDec(r("Cal2HitsuyoHoshoGaku")))
        End Sub

        <Fact>
        Public Sub YakuinHoshouSavesTheCompanyShareOnOKButNotOnCancel()
            Dim p As FormParams = ClientAnalysis("YakuinHoshou")
            Dim f As frmYakuinHoshou = Open(Of frmYakuinHoshou)(p)
            ' Column 6 of the officer row holds the company's share, which is read back as
            ' FutanWari.
            f.grdMain(1, 6) = 50D
            ' The button's Click handler runs as a user's click would; saving happens only through
            ' that handler.
            f.cmdOK.PerformClick()
            ' the proposal report reads the saved share back
            Assert.Equal(50D, CDec(basRptJigKani.funcSelectYakuinMeiKani(p.strLicenseNo, CInt(p.decBunsekiRenban), "2")(0)("FutanWari")))
            f = Open(Of frmYakuinHoshou)(p)
            f.grdMain(1, 6) = 80D
            ' Cancel leaves the stored share at 50 even though the grid was changed to 80.
            f.cmdCancel.PerformClick()
            Assert.Equal(50D, CDec(basRptJigKani.funcSelectYakuinMeiKani(p.strLicenseNo, CInt(p.decBunsekiRenban), "2")(0)("FutanWari")))
        End Sub

        <Fact>
        Public Sub ZaiKyouka02SimulatesThePremiumAndSavesIt()
            Dim p As FormParams = ClientAnalysis("ZaiKyouka02")
            Dim f As frmZaiKyouka02 = Open(Of frmZaiKyouka02)(p)
            f.numNenHokenryou.Value = 10000D
            ' the refund shows in the cancellation year (5) too: 5 x 10,000 x 50 %
            Assert.Equal(25000D, CDec(f.grdHenreiKingaku(0, 5)))
            ' The save happens here, before the Delete below, and the form is disposed without
            ' saving again. So the rows read back keep the premium entered above.
            Assert.True(CBool(Run(f, "SaveDspData", "ZaiKyouka02")))
            ' Delete sets the year-5 refund rate to 0, and the refund is worked out again at once
            f.grdHenreiRitu.Select(1, 4)
            Run(f, "grdHenreiRitu_KeyDown", f.grdHenreiRitu, New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.Delete))
            ' With the rate at 0, the refund is recomputed as 0 without any further call.
            Assert.Equal(0D, f.numHenreiGaku.Value)
            Done(f)
            Dim h As New dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable
            Assert.True(basZaiKyouka02.Select_tdZaiKyoukaCalcHed(p.strLicenseNo, p.decBunsekiRenban, "2", h))
            ' The premium of 10,000 is saved as 10,000,000 yen.
            Assert.Equal(10000000D, h(0).NenHokenryou)
            Dim sim As New dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable
            Assert.True(basZaiKyouka02.Select_tdZaiKyoukaCalcSimulation(p.strLicenseNo, p.decBunsekiRenban, "2", "3", sim))
            Assert.True(sim.Rows.Count > 0)
        End Sub

        ' JigHoshou04 takes the share price of KabuGaisan by the method chosen, and floors each fund to the
        ' display unit: 60,000 x 1.42 x 75 % = 63,900; by unrealised gain (30,000 on land, less
        ' 37 % tax) the holding is worth 74,175, and 74,175 x 1.42 x 75 % = 78,996.375 gives 78,996.
        <Fact>
        Public Sub JigHoshou04TakesTheSharePriceByTheChosenMethodAndFloorsTheFunds()
            Dim p As FormParams = ClientAnalysis("JigHoshou04Kabu")
            Dim k As frmKabuGaisan = Open(Of frmKabuGaisan)(p)
            k.numHakkouKabusiki.Value = 200D
            k.numHoyuKabusiki.Value = 150D
            ' Land book value 10,000 against market value 40,000 gives the 30,000 gain.
            k.numTotiBoka.Value = 10000D
            k.numTotiJika.Value = 40000D
            Assert.True(CBool(Run(k, "SaveData")))
            Done(k)
            Dim f As frmJigHoshou04 = Open(Of frmJigHoshou04)(p)
            ' The default method prices the holding at 400,000 yen x 150 shares = 60,000,000 yen,
            ' shown as 60,000.
            Assert.Equal(60000D, f.numJishaKabuKakaku_Ji.Value)
            Assert.Equal(63900D, f.numHitsuyoTaisakuShikin_Ji.Value)
            f.optHukumiekiHoushiki_Ji.Checked = True
            ' 80,000 + 30,000 x 63 % = 98,900 of net assets, and 75 % of that is 74,175.
            Assert.Equal(74175D, f.numJishaKabuKakaku_Ji.Value)
            Assert.Equal(78996D, f.numHitsuyoTaisakuShikin_Ji.Value)
            Done(f)
        End Sub

        ' The current period takes the budget only when in-period data is used ("1"); otherwise it
        ' stays empty and the periods before it keep the closed amounts: equity 160,000千円 in the
        ' budget against 80,000千円 closed (saved in yen; _1 is the current period).
        <Fact>
        Public Sub ZaiBunsekiTakesTheLastPeriodFromTheBudgetOnlyWhenInPeriodDataIsUsed()
            Dim p As FormParams = ClientAnalysis("ZaiBunsekiKityu")
            Dim bsRows As dstKomInfo.TDRENKEIKINGAKUDataTable = Amounts(p, "1", BS)
            For Each k As dstKomInfo.TDRENKEIKINGAKURow In bsRows
                ' Only the BS budget is doubled, so budget equity becomes 2 x (200,000 - 120,000)
                ' = 160,000千円, while the closed periods stay at 80,000千円.
                k.RenKeiKinYosan *= 2
            Next
            For Each kityu As String In {"1", "2"}
                ' Each pass re-saves the amounts of the same analysis with a different in-period
                ' choice, then reopens the screen and saves it, so row 0 reflects that pass only.
                Assert.True(basKomInfo.Save_tdRenkeiKingaku(p.strLicenseNo, p.decBunsekiRenban, Amounts(p, "2", PL), bsRows, kityu, "1", "2", False))
                Dim f As frmZaiBunseki = Open(Of frmZaiBunseki)(p)
                Assert.True(CBool(Run(f, "Save_InputData")))
                Done(f)
                Dim r As dstZaiBunseki.TDZAIMUSHIHYOMEIRow = basZaiBunseki.Select_tdZaimuShihyoMei(p.strLicenseNo, p.decBunsekiRenban, "2", p.strKinGakuTaniCd)(0)
                Assert.Equal(If(kityu = "1", 160000000D, 0D), r.Sanshutsuchi_1)
                Assert.Equal(80000000D, r.Sanshutsuchi_2)
            Next
        End Sub

        ' Amounts are shown in the analysis' money unit and floored to it, then saved back in yen:
        ' in 百万円 the borrowings read 80 and 80 x 1.42 = 113.6 is kept as 113 (113,000,000 yen).
        <Fact>
        Public Sub JigHoshou04ShowsAmountsInTheMoneyUnitAndSavesTheFlooredFundsInYen()
            Dim p As FormParams = ClientAnalysis("JigHoshou04Tani")
            ' The unit is set on the FormParams after setup; the screen takes it from there when
            ' it loads.
            p.strKinGakuTaniCd = "4"
            Dim f As frmJigHoshou04 = Open(Of frmJigHoshou04)(p)
            ' 80,000,000 yen reads 80 in millions.
            Assert.Equal(80D, f.numKariireKin_Ka.Value)
            Assert.Equal(113D, f.numHitsuyoTaisakuShikin_Ka.Value)
            Assert.True(CBool(Run(f, "SaveData")))
            Done(f)
            Dim r As DataRow = basJigHoshou04.funcSelectJigHoshoKaniCal(p.strLicenseNo, p.decBunsekiRenban, "2").Rows(0)
            ' The floored 113 is saved as 113 x 1,000,000 yen, not as 113.6 million.
            Assert.Equal(113000000D, CDec(r("HitsuyoTaisakuShikin_Ka")))
        End Sub

    End Class

End Namespace
