Imports System.Data.SqlClient

Namespace RiskAnalysis.Tests

    ' The proposal report's pages read the client's analysis through the report datasets
    ' (dstRptZenteiMain, dstRptZaimusyohyou), filled by column name from their modules' SQL.
    ' Needs the SQL Server stand-in that .ci/run starts; rows are written under a test licence and removed.
    Public Class ReportDatasetsTests

        ''' <summary>
        ''' Every row the tests write carries this LicenseNo, and Clear deletes by it, so rows of
        ''' other licences in the same tables are left alone.
        ''' </summary>
        Private Const License As String = "TESTDS2"

        ' Runs one statement with its values bound as @p0, @p1, ...
        Private Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            ' Each call opens and closes its own connection on the application's connection
            ' string, so the tests write to the same database the report modules read, and no
            ' state is carried from one statement to the next.
            Using cn As New SqlConnection(Global.RiskAnalysis.DBAccess.RiskDbConnectionString)
                cn.Open()
                Using cmd As New SqlCommand(sql, cn)
                    For i As Integer = 0 To values.Length - 1
                        ' Values bind by position, values(0) as @p0, values(1) as @p1 and so on.
                        ' AddWithValue takes the SQL type from the .NET value, so a Date binds as
                        ' a date and an Integer as a number.
                        cmd.Parameters.AddWithValue("@p" & i, values(i))
                    Next
                    Dim dt As New DataTable
                    ' The check is case-sensitive and needs "SELECT" at the very start of the
                    ' text. Any other statement runs as a non-query, and the caller gets back an
                    ' empty DataTable.
                    If sql.StartsWith("SELECT") Then dt.Load(cmd.ExecuteReader()) Else cmd.ExecuteNonQuery()
                    Return dt
                End Using
            End Using
        End Function

        Private Sub Clear()
            ' These are all the tables the two tests write to. Clear runs before each test so rows
            ' left by an aborted run can't add lines, and again in Finally so that a failed
            ' assertion still removes what the test wrote.
            For Each t As String In {"td_RenkeiKomonSaki", "td_RenkeiDaihyosya", "td_RenkeiYakuin", "td_BunsekiH", "td_RenkeiKingaku", "td_RenkeiKiMonth"}
                Exec("DELETE FROM " & t & " WHERE LicenseNo = @p0", License)
            Next
        End Sub

        <Fact>
        Public Sub ZenteiPageShowsTheEditedCopyAndTenOfficerLines()
            Clear()
            Try
                Const Komon As String = "INSERT INTO td_RenkeiKomonSaki (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, KomonsakiNml, Addr1Memo) VALUES (@p0, 1, @p1, @p2, @p3)"
                ' The two rows for analysis 1 differ only in RenkeiEditKbnCd. The first assertion
                ' expects the name from the "2" row, so the dataset must pick that row over the
                ' "1" row.
                Exec(Komon, License, "1", "取込商事", "東京都")
                Exec(Komon, License, "2", "編集商事", "東京都")
                ' Addr2Memo is never inserted, so it is NULL in the table, and the assertion below
                ' expects the dataset to turn that NULL into an empty string.
                Exec("INSERT INTO td_RenkeiDaihyosya (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, DaihyosyaNml, BirthYmd, Nenrei, SeibetuCd) VALUES (@p0, 1, '2', @p1, @p2, 64, '1')",
                     License, "代表 太郎", New Date(1960, 4, 1))
                Const Yakuin As String = "INSERT INTO td_RenkeiYakuin (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YakuinRenBan, YakuinNml, Nenrei) VALUES (@p0, 1, '2', @p1, @p2, @p3)"
                ' YakuinRenBan 2 is inserted before 1, yet the first sub line is expected to be
                ' number 1. So the module orders officers by that number, not by insertion order.
                Exec(Yakuin, License, 2, "役員 次郎", 50)
                Exec(Yakuin, License, 1, "役員 一郎", 55)

                Dim ds As Global.RiskAnalysis.dstRptZenteiMain = Global.RiskAnalysis.basRptZenteiMain.funcSelectRptZenteiData(License, 1D)

                Assert.Equal("編集商事", ds.ZENTEI_MAIN(0).KomonsakiNml)
                Assert.Equal("", ds.ZENTEI_MAIN(0).Addr2Memo)
                ' Date and age come back as display strings rather than typed values: the date
                ' with zero-padded month and day and year/month/day markers, and the age as Nenrei
                ' 64 with a suffix.
                Assert.Equal("1960年04月01日", ds.ZENTEI_MAIN(0).BirthYmd)
                Assert.Equal("64歳", ds.ZENTEI_MAIN(0).Nenrei)
                ' The expected gender name is read from tm_SeiBetuKbn for the SeibetuCd '1'
                ' inserted above, so the test follows whatever the master table holds.
                Assert.Equal(Exec("SELECT ObjNml FROM tm_SeiBetuKbn WHERE ObjCd = '1'").Rows(0)(0), ds.ZENTEI_MAIN(0).SeibetuNml)
                ' Only two officers exist, yet ten sub lines come back. The dataset pads to ten
                ' lines, leaves the name empty where no officer exists (index 2), and labels each
                ' line by its position, so index 9 reads as number 10.
                Assert.Equal(10, ds.ZENTEI_SUB.Count)
                Assert.Equal("役員 一郎", ds.ZENTEI_SUB(0).YakuinNml)
                Assert.Equal("55歳", ds.ZENTEI_SUB(0).Nenrei)
                Assert.Equal("", ds.ZENTEI_SUB(2).YakuinNml)
                Assert.Equal("役員10", ds.ZENTEI_SUB(9).YakuinRenBanNm)
            Finally
                Clear()
            End Try
        End Sub

        <Fact>
        Public Sub ZaimusyohyouSplitsAssetsFromLiabilitiesAndMarksTheLastProfitLine()
            Clear()
            Try
                Const Sel As String = "SELECT MIN(HoujinSelKbnCd) FROM tm_YouyakuKmk WHERE BsPlKbnCd = @p0 AND YouyakuKmkCd = @p1"
                ' The HoujinSelKbnCd values are looked up, not fixed. For each side, the lowest
                ' code whose master row has the item used below is taken, so the report's
                ' item-name lookup has a row to find.
                Dim bsSel As String = CStr(Exec(Sel, "1", "14").Rows(0)(0))
                Exec("INSERT INTO td_BunsekiH (LicenseNo, BunsekiRenban, HoujinBsSelKbnCd, HoujinPlSelKbnCd, KityuDataSaiyouKbnCd) VALUES (@p0, 1, @p1, @p2, '2')",
                     License, bsSel, CStr(Exec(Sel, "2", "2").Rows(0)(0)))
                ' Period numbers run from 21 (TouKi) down to 16 (Bf5). The last assertion expects
                ' DispKi_1 to read 第20期, which shows that this column takes the Bf1 period number,
                ' 20.
                Exec("INSERT INTO td_RenkeiKiMonth (LicenseNo, BunsekiRenban, RenKeiKiNoTouKi, RenKeiMonthTouKi, RenKeiKiNoBf1, RenKeiMonthBf1, RenKeiKiNoBf2, RenKeiMonthBf2," &
                     " RenKeiKiNoBf3, RenKeiMonthBf3, RenKeiKiNoBf4, RenKeiMonthBf4, RenKeiKiNoBf5, RenKeiMonthBf5) VALUES (@p0, 1, 21, 6, 20, 12, 19, 12, 18, 12, 17, 12, 16, 12)", License)
                ' Each side gets two items: BS items 1 and 14, and PL items 1 and 2. Every item
                ' holds 1000 in all five prior periods under edit code '2'.
                For Each bspl As String In {"1", "2"}
                    For Each kmk As String In If(bspl = "1", {"1", "14"}, {"1", "2"})
                        Exec("INSERT INTO td_RenkeiKingaku (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YouyakuKmkCd, BsPlKbnCd, RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1)" &
                             " VALUES (@p0, 1, '2', @p1, @p2, 1000, 1000, 1000, 1000, 1000)", License, kmk, bspl)
                    Next
                Next

                Dim ds As Global.RiskAnalysis.dstRptZaimusyohyou = Global.RiskAnalysis.basRptZaimusyohyou.funcSelectRptZaimusyohyou1Data(License, 1D)

                ' ZAIMUSYOHYOU1 holds only the two BS items. Item 1 comes back classed "1" and
                ' item 14 classed "2"; this is the split of assets from liabilities that the test
                ' checks.
                Assert.Equal({"1", "2"}, (From r In ds.ZAIMUSYOHYOU1 Select r.BSKbn).ToArray())
                ' ZAIMUSYOHYOU2 holds the two PL items, and only the last one carries LastRecFlg
                ' "1"; the line before it gets an empty string.
                Assert.Equal({"", "1"}, (From r In ds.ZAIMUSYOHYOU2 Select r.LastRecFlg).ToArray())
                ' The expected name comes from tm_YouyakuKmk under the HoujinBsSelKbnCd saved on
                ' td_BunsekiH. So the report must resolve item names through that header value,
                ' not through some fixed selection.
                Assert.Equal(Exec("SELECT ObjNml FROM tm_YouyakuKmk WHERE HoujinSelKbnCd = @p0 AND BsPlKbnCd = '1' AND YouyakuKmkCd = '14'", bsSel).Rows(0)(0),
                             ds.ZAIMUSYOHYOU1(1).KmkNml)
                Assert.Equal("第20期", ds.DISPKI(0).DispKi_1)
            Finally
                Clear()
            End Try
        End Sub

    End Class

End Namespace
