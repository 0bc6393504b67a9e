Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports RiskAnalysis

Namespace RiskAnalysis.Tests

    ' The proposal reports (original proposal, usage certificate, automatic proposal):
    ' the data their report modules build from a saved analysis, and the pages the reports print.
    ' Needs the SQL Server stand-in that .ci/run starts.
    Public Class TeianReportTests

        Private Shared Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Using cn As New SqlConnection(DBAccess.RiskDbConnectionString)
                cn.Open()
                Using cmd As New SqlCommand(sql, cn)
                    For i As Integer = 0 To values.Length - 1
                        ' AddWithValue takes each parameter's SQL type from the .NET type of the
                        ' value passed.
                        cmd.Parameters.AddWithValue("@p" & i, values(i))
                    Next
                    Dim dt As New DataTable
                    ' Only text starting with "SELECT", matched case-sensitively, is read into the
                    ' table. Any other statement runs as a non-query and gives back an empty
                    ' table.
                    If sql.StartsWith("SELECT") Then dt.Load(cmd.ExecuteReader()) Else cmd.ExecuteNonQuery()
                    Return dt
                End Using
            End Using
        End Function

        ' A registered client on a fresh manual analysis, and the office the cover and certificate name.
        Private Shared Function NewClient(ByVal vstrName As String) As FormParams
            ' An office row is inserted only when there is none, since the cover and the
            ' certificate read their office from tm_Jimusho.
            If Exec("SELECT COUNT(*) FROM tm_Jimusho").Rows(0)(0) = 0 Then
                Exec("INSERT INTO tm_Jimusho (TaniKaiCd, ObjNmsl, Addr1Memo, TelNoNmm) VALUES ('1', @p0, @p1, '03-0000-0000')", "テスト会計事務所", "東京都")
            End If
            Dim p As FormParams = TestData.NewManualAnalysis(vstrName)
            TestData.RegisterClient(p, vstrName)
            Return p
        End Function

        Private Shared Function PageText(ByVal vrpt As DataDynamics.ActiveReports.ActiveReport) As String
            ' Joins the text of every rendered page with LF, so one Contains can search the whole
            ' report. It is meaningful only after Run.
            Return String.Join(vbLf, vrpt.Document.Pages.Cast(Of DataDynamics.ActiveReports.Document.Page)().Select(Function(pg) pg.Text))
        End Function

        <Fact>
        Public Sub OwnSharePartIsOfferedAndPrintsTheSavedValuationInThousands()
            Dim p As FormParams = NewClient("自社株商事")
            Dim dt As New dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable
            Dim r As DataRow = dt.NewRow()
            ' Every column is filled with "" or a Decimal 0 first, so that no DBNull reaches
            ' funcUpdateJisyakabuGaisan. Only the fields the report prints are set below.
            For Each c As DataColumn In dt.Columns
                r(c) = If(c.DataType Is GetType(String), CObj(""), CObj(0D))
            Next
            r("LicenseNo") = p.strLicenseNo : r("BunsekiRenban") = p.decBunsekiRenban.ToString() : r("RenkeiEditKbnCd") = "2"
            ' The amounts are in yen: assets 114,000,000, liabilities 36,000,000, 200 shares
            ' issued and 150 held.
            r("Sisan") = 114000000D : r("Husai") = 36000000D : r("Sihon") = 10000000D : r("HakkouKabusiki") = 200D : r("HoyuKabusiki") = 150D
            r("ResultJikaGaisan1") = 78000000D : r("ResultJika1") = 7.8D : r("ResultKabu1") = 390000D : r("ResultKabuHyouka1") = 58500000D
            dt.Rows.Add(r)
            Assert.True(basKabuGaisan.funcUpdateJisyakabuGaisan(dt, "2", "KabuHyouka", False))

            ' Checks that a row with code "2" now exists for this analysis before it is selected
            ' for the report.
            Assert.True(basJisyaKabuGaisanHyouka.funcSelectCntJisyakabuGaisan(p.strLicenseNo, CInt(p.decBunsekiRenban), "2"))
            Dim dtRpt As dstJisyaKabuGaisanHyouka.JISYAKABUGAISANHYOUKADataTable = basJisyaKabuGaisanHyouka.funcSelectJisyakabuGaisan(p.strLicenseNo, p.decBunsekiRenban)
            ' 114,000,000 yen comes back as 114,000, so the selection converts amounts into
            ' thousands.
            Assert.Equal(114000D, CDec(dtRpt.Rows(0)("Sisan")))
            Assert.Equal(390000D, CDec(dtRpt.Rows(0)("ResultKabu1")))        ' the share price stays in yen

            Dim rpt As New rptJisyaKabuGaisanHyouka
            rpt.DataSource = dtRpt
            rpt.PageTotal = 1 : rpt.PageCnt = 1
            rpt.Run(False)
            Dim text As String = PageText(rpt)
            ' 78,000,000 yen prints as 78,000 thousand, 7.8 prints with two decimals as 7.80, and
            ' 58,500,000 prints as 58,500.
            Assert.Contains("ア  78,000  千円", text)
            Assert.Contains("ウ  7.80  倍", text)
            Assert.Contains("キ  58,500  千円", text)
        End Sub

        <Fact>
        Public Sub BookMarketPartSplitsAssetsFromLiabilitiesByAccountNumber()
            ' A license number of its own keeps these rows apart from the sample analysis, and the
            ' Finally block removes them.
            Const License As String = "TESTTEIAN"
            Try
                Exec("INSERT INTO td_BunsekiH (LicenseNo, BunsekiRenban, HoujinBsSelKbnCd, HoujinPlSelKbnCd, KityuDataSaiyouKbnCd) VALUES (@p0, 1, '1', '3', '1')", License)
                ' Four account codes, each with a book value of 5,000,000 and a market value of
                ' 7,000,000 yen.
                For Each kmk As String In {"2", "13", "16", "25"}
                    Exec("INSERT INTO td_JigyohoshoBkJkMei (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YouyakuKmkCd, Boka, Jika, HyoukaWariai) VALUES (@p0, 1, '2', @p1, 5000000, 7000000, 100)", License, kmk)
                Next

                Dim dtSisan As dstRptJigBkJk.TDJIGBKJKMEIDataTable = basRptJigBkJk.funcSelectJigyoBokaJikaMei(License, 1, "2", 1)
                ' The last argument picks the side: 1 gives the asset rows and 2 the liability
                ' rows. The asserts show codes 2 and 13 on the first side and 16 and 25 on the
                ' second.
                Dim dtFusai As dstRptJigBkJk.TDJIGBKJKMEIDataTable = basRptJigBkJk.funcSelectJigyoBokaJikaMei(License, 1, "2", 2)

                Assert.Equal({"2", "13"}, (From row In dtSisan Select CStr(row("kmkcd"))).ToArray())
                Assert.Equal({"16", "25"}, (From row In dtFusai Select CStr(row("kmkcd"))).ToArray())
                ' The market value of 7,000,000 yen reads back as 7,000, in thousands.
                Assert.Equal(7000D, CDec(dtSisan(0)("jika")))
                ' the page's footer lists the officers handed in as SubDataYakuin
                Dim dtYakuin As New dstRptJigBkJk.TDYAKUINHOSHOMEIBKJKDataTable
                ' Values are given in the table's column order.
                dtYakuin.Rows.Add(1D, "代表 太郎", "男性", 71D, "代表取締役社長", 100D, 5000D)
                Dim rpt As New rptJigyoBokaJika
                rpt.SubDataSisan = dtSisan : rpt.SubDataFusai = dtFusai : rpt.SubDataYakuin = dtYakuin
                rpt.Run(False)
                Assert.Contains("代表 太郎", PageText(rpt))
            Finally
                ' Finally runs even when an assertion fails, so the next run starts without these
                ' rows.
                Exec("DELETE FROM td_JigyohoshoBkJkMei WHERE LicenseNo = @p0", License)
                Exec("DELETE FROM td_BunsekiH WHERE LicenseNo = @p0", License)
            End Try
        End Sub

        <Fact>
        Public Sub UsageCertificateNamesTheClientTheOfficeAndTheAgent()
            Dim p As FormParams = NewClient("証明商事")
            Dim dt As dstRptRiyouShomei.TDRIYOUSHOMEIDataTable = basRptRiyouShomei.funcSelectRptRiyouShomei(p.strLicenseNo, CInt(p.decBunsekiRenban))
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("証明商事", dt(0).KomonsakiNml)
            Assert.Equal(CStr(Exec("SELECT ObjNmsl FROM tm_Jimusho").Rows(0)(0)), dt(0).ObjNmsl)

            Dim rpt As New rptRiyouShomei
            ' TantoshaName is set on the report itself, not taken from the data table, and it must
            ' still reach the page.
            rpt.TantoshaName = "募集 花子"
            rpt.DataSource = dt
            rpt.Run(False)
            Dim text As String = PageText(rpt)
            Assert.Contains("証明商事", text)
            Assert.Contains("募集 花子", text)
            Assert.Contains(dt(0).ObjNmsl, text)
        End Sub

        <Fact>
        Public Sub IndicatorBoxesPrintANegativeValueAfterTheLossMark()
            For Each rpt As DataDynamics.ActiveReports.ActiveReport In {New rptZaimuShihyoSubType10(), New rptZaimuShihyoSubType12()}
                Dim dt As New dstRptZaimuShihyo.TDZAIMUSHIHYOMEIDataTable
                ' Only Sanshutsuchi_5 is set; its -1.5 must print as the loss mark followed by
                ' 1.5.
                Dim r As dstRptZaimuShihyo.TDZAIMUSHIHYOMEIRow = dt.NewTDZAIMUSHIHYOMEIRow()
                r.Sanshutsuchi_5 = -1.5D
                dt.Rows.Add(r)
                rpt.DataSource = dt
                rpt.Run(False)
                Assert.Contains("▲1.5", PageText(rpt))
            Next
        End Sub

        <Fact>
        Public Sub AutomaticProposalPreviewsEightPagesComputedFromTheStoredBooks()
            Dim p As FormParams = NewClient("おまかせ商事")
            Dim dtD As New dstKomInfo.TDRENKEIDAIHYOSYADataTable
            Dim d As dstKomInfo.TDRENKEIDAIHYOSYARow = dtD.NewTDRENKEIDAIHYOSYARow()
            ' The representative's row is saved with code "2", like the rows of the books page
            ' below.
            d.LicenseNo = p.strLicenseNo : d.BunsekiRenban = p.decBunsekiRenban : d.RenkeiEditKbnCd = "2" : d.DaihyosyaNml = "代表 太郎" : d.DaihyosyaKana = ""
            d.YakuSyokuNml = "代表取締役社長" : d.BirthYmd = "1955/01/01" : d.Nenrei = 71 : d.SeibetuCd = "1"
            dtD.Rows.Add(d)
            Assert.True(basKomInfo.Save_tdRenkeiDaihyosya(dtD))
            Dim dtY As New dstKomInfo.TDRENKEIYAKUINDataTable
            Dim y As dstKomInfo.TDRENKEIYAKUINRow = dtY.NewTDRENKEIYAKUINRow()
            y.LicenseNo = p.strLicenseNo : y.BunsekiRenban = p.decBunsekiRenban : y.RenkeiEditKbnCd = "2" : y.YakuinRenBan = 1D
            y.YakuinNml = "代表 太郎" : y.YakuinKana = "" : y.SeibetuCd = "1" : y.BirthYmd = "1955/01/01" : y.Nenrei = "71" : y.YakuSyokuNml = "代表取締役社長"
            dtY.Rows.Add(y)
            Assert.True(basKomInfo.Save_tdRenkeiYakuin(p.strLicenseNo, p.decBunsekiRenban, "2", dtY, New dstKomInfo.TDTAISHOKUKOUSEKIDataTable))
            ' The company profile is read as rows "1", relabelled "2" and saved, giving a term of
            ' 20 for one fiscal year.
            Dim dtH As dstKomInfo.TDRENKEIHOUJINDataTable = basKomInfo.Select_tdRenkeiHoujin(p.strLicenseNo, p.decBunsekiRenban, "1")
            dtH(0).RenkeiEditKbnCd = "2" : dtH(0).KiSuu = "20" : dtH(0).KessanYmdStart = "2026/04/01" : dtH(0).KessanYmdEnd = "2027/03/31"
            dtH(0).SeturituYmd = "" : dtH(0).GyoushuCd = "1" : dtH(0).JuugyouinsuCd = "1"
            Assert.True(basKomInfo.Save_tdRenkeiHoujin(dtH, "1", "3", "20"))
            ' this period's forecast, saved as frmKomInfo's books page saves it: borrowings 36,000 and sales 130,000 (thousand yen)
            Dim pl As dstKomInfo.TDRENKEIKINGAKUDataTable = basKomInfo.Select_tdRenkeiKingaku(p.strLicenseNo, p.decBunsekiRenban, 1D, "2")
            Dim bs As dstKomInfo.TDRENKEIKINGAKUDataTable = basKomInfo.Select_tdRenkeiKingaku(p.strLicenseNo, p.decBunsekiRenban, 1D, "1")
            ' Every row of both the profit-and-loss and balance-sheet tables is marked "2" before
            ' saving.
            For Each k As dstKomInfo.TDRENKEIKINGAKURow In pl.Concat(bs)
                k.RenkeiEditKbnCd = "2"
            Next
            ' Amounts are stored in yen, so 36,000,000 in code 16 and 130,000,000 in code 1 appear
            ' as 36,000 and 130,000 on the pages.
            bs.First(Function(k) k.YouyakuKmkCd = "16").RenKeiKinYosan = 36000000D
            pl.First(Function(k) k.YouyakuKmkCd = "1").RenKeiKinYosan = 130000000D
            Assert.True(basKomInfo.Save_tdRenkeiKingaku(p.strLicenseNo, p.decBunsekiRenban, pl, bs, "1", "1", "2", False))

            Dim pages As New List(Of String)
            Dim others As New List(Of String)
            Dim seen As New List(Of Form)
            ' Unlike Answer, this handler takes no steps in order. Each new visible modal window
            ' is recorded once: the page texts of a preview, or the title of any other window. It
            ' is then cancelled so that funcOmakaseReport goes on.
            Dim idle As EventHandler = Sub(s, e)
                                           For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                               If Not (f.Modal AndAlso f.Visible) OrElse seen.Contains(f) Then Continue For
                                               seen.Add(f)
                                               If TypeOf f Is frmPreview Then
                                                   pages.AddRange(DirectCast(f, frmPreview).Viewer1.Document.Pages.Cast(Of DataDynamics.ActiveReports.Document.Page)().Select(Function(pg) pg.Text))
                                               Else
                                                   others.Add(f.Text)
                                               End If
                                               f.DialogResult = DialogResult.Cancel
                                           Next
                                       End Sub
            AddHandler Application.Idle, idle
            Try
                Assert.True(basOmakaseReport.funcOmakaseReport(p))
            Finally
                RemoveHandler Application.Idle, idle
            End Try

            Assert.Empty(others)
            ' Exactly eight previews are opened, and no other window comes up.
            Assert.Equal(8, pages.Count)
            ' Without the office that the cover names, the run stops at its message and previews nothing.
            Const Cols As String = "TaniKaiCd, ObjNmsl, PostCdNms, Addr1Memo, Addr2Memo, TelNoNmm, FaxNoNmm, DairitenNo, DairitenNmsl"
            ' The office columns are saved here so the Finally block can insert them again.
            Dim office As DataTable = Exec("SELECT " & Cols & " FROM tm_Jimusho")
            Exec("DELETE FROM tm_Jimusho")
            AddHandler Application.Idle, idle
            Try
                Assert.False(basOmakaseReport.funcOmakaseReport(p))
            Finally
                RemoveHandler Application.Idle, idle
                For Each r As DataRow In office.Rows
                    ' ItemArray gives the values in Cols order, and they bind to @p0 through @p8.
                    Exec("INSERT INTO tm_Jimusho (" & Cols & ") VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", r.ItemArray)
                Next
            End Try
            Assert.Equal(8, pages.Count)
            ' The second run adds no page and exactly one other window, its message.
            Assert.Equal(1, others.Count)

            Assert.Contains("おまかせ商事", pages(0))
            ' The borrowings row shows 0 for four earlier periods and 36,000 for this period's
            ' forecast.
            Assert.Contains("借入金  0  0  0  0  36,000", pages(2))
            ' 1 / (1 - 0.30) is 1.4285…, which floored to two places is 1.42, and 36,000 × 1.42 =
            ' 51,120.
            Assert.Contains("36,000  ×  1.42  51,120  千円", pages(7))      ' 36,000 × floor(1 / (1 - 30%), 2)
            Assert.Contains("130,000  ×", pages(7))
            Assert.Contains("当期減価償却額" & Environment.NewLine & "＋" & Environment.NewLine & "営業利益", pages(5))    ' 何年で返せる？ keeps the plus of its formula
            Assert.Contains("営業利益" & Environment.NewLine & "＋" & Environment.NewLine & "受取利息・配当金", pages(5))    ' and so does the interest coverage ratio
        End Sub

    End Class

End Namespace
