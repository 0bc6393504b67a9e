Imports System.IO
Imports System.Windows.Forms
Imports RiskAnalysis

Namespace RiskAnalysis.Tests

    ' The jobs of the top menu (frmSystemMain), driven through its buttons under Xvfb; the modal
    ' dialogs that come up are answered in turn by Answer.
    Public Class TopMenuTests
        Implements IDisposable

        ''' <summary>
        ''' The folder the first start reads its install file from; ShowTopMenu recreates it
        ''' whenever tm_Kihon is empty, and FirstStartFillsKihonFromTheInstallFileAndRemovesIt
        ''' checks that it is gone afterwards.
        ''' </summary>
        Private Const mcstInstDir As String = "C:/RiskAnalysisInstTemp"

        ''' <summary>
        ''' Runs one statement on its own short-timeout connection; the Finally disposes the
        ''' DBAccess even when DbConnect or DbUpdate throws, so a failed setup statement leaves no
        ''' open connection behind for the next test.
        ''' </summary>
        Private Shared Sub Exec(ByVal vstrSql As String)
            Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
            Try
                db.DbConnect()
                db.DbUpdate(vstrSql)
            Finally
                db.DbDispose()
            End Try
        End Sub

        ' The install file where the first start looks for it (under the working folder on Linux).
        Private Shared Sub PlaceInstallFile()
            Directory.CreateDirectory(mcstInstDir)
            ' The source path climbs five levels from the test output folder to reach the
            ' program's setup folder; overwrite is True so a copy left by an earlier test does not
            ' make File.Copy throw.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../RiskAnalysis/setup/RiskAnalysis.ini"), _
                      mcstInstDir & "/RiskAnalysis.ini", True)
        End Sub

        ' FENRANOR folders as frmSettings04 saves them ("" = manual mode).
        Private Shared Sub SetFenraNor(ByVal vstrNx As String)
            ' Builds a one-row settings table and saves it with the same Save_Data the settings
            ' form uses; an empty NxRenkeiDir sends New File straight to the naming dialog, while
            ' a folder sends it through the FENRANOR login and client list first, as the two New
            ' File tests answer.
            Dim dt As New dstSettings04.TMFENRANORKANKYODataTable
            Dim r As dstSettings04.TMFENRANORKANKYORow = dt.NewTMFENRANORKANKYORow()
            r.NxRenkeiDir = vstrNx : r.NaviRenkeiDir = ""
            dt.Rows.Add(r)
            Assert.True(basSettings04.Save_Data(dt))
        End Sub

        ' Starts the top menu as the program does (Load, then Shown).
        Private Shared Function ShowTopMenu() As frmSystemMain
            ' Clears the shared array of open-analysis parameters, which
            ' ExitAsksBeforeDiscardingUnsavedChanges fills, so state from an earlier test cannot
            ' change how the menu behaves.
            Common.ptypParam = Nothing
            ' An empty tm_Kihon makes the first start look for the install file, so it is placed
            ' here and any test can start the menu even after rows were deleted.
            If Scalar("SELECT COUNT(*) FROM tm_Kihon") = 0 Then PlaceInstallFile()
            Dim f As New frmSystemMain
            f.Show()
            ' Show runs Load; DoEvents then processes the queued messages, Shown among them,
            ' before the test reads any control.
            Application.DoEvents()
            Return f
        End Function

        ''' <summary>
        ''' Setting DialogResult on a modal form closes it with that result, so this answer just
        ''' dismisses a message box or confirmation with the given button.
        ''' </summary>
        Private Shared Function Reply(ByVal vResult As DialogResult) As Action(Of Form)
            Return Sub(f) f.DialogResult = vResult
        End Function

        Private Shared Function OpenAnalysis() As frmAnalysisMain
            ' The last open analysis form is the one the job just opened; it is Nothing when none
            ' opened, which CopyThatFailsHalfwayLeavesNoNewAnalysis relies on.
            Return Application.OpenForms.OfType(Of frmAnalysisMain)().LastOrDefault()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Common.ptypParam = Nothing
            ' ToList copies the list first, because disposing a form removes it from
            ' Application.OpenForms during the loop; closing every form keeps leftovers out of the
            ' next test's OpenAnalysis.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
        End Sub

        <Fact>
        Public Sub FirstStartFillsKihonFromTheInstallFileAndRemovesIt()
            Exec("DELETE FROM tm_Kihon")
            PlaceInstallFile()
            Dim main As frmSystemMain = ShowTopMenu()
            ' The first start fills tm_Kihon from the ini with license 0000000001 and version
            ' 1.0.0, fills tm_Jimusho, then deletes the install folder.
            Assert.Equal(TestData.LicenseNo, main.fpstrLicenseNo)
            Assert.Equal("1.0.0", Scalar("SELECT VersionNmm FROM tm_Kihon WHERE LicenseNo = '0000000001'"))
            Assert.True(CInt(Scalar("SELECT COUNT(*) FROM tm_Jimusho")) > 0)
            Assert.False(Directory.Exists(mcstInstDir))
        End Sub

        <Fact>
        Public Sub StatusPanelShowsTheRegistrationAndTheArrowTogglesIt()
            Dim main As frmSystemMain = ShowTopMenu()
            Assert.Equal(Scalar("SELECT ObjNmsl FROM tm_Jimusho"), main.lblJimusho.Text)
            Assert.Equal("Ver " & CStr(Scalar("SELECT VersionNmm FROM tm_Kihon")), main.lblSoftwareVersion.Text)
            ' The label carries a trailing percent sign, stripped before comparing as a decimal;
            ' for example "30.5%" compares as 30.5.
            Assert.Equal(CDec(Scalar("SELECT JikkouZeiRitu FROM tm_ZenteiJoken")), CDec(main.lblJikkouZeiRitu.Text.TrimEnd("%"c)))
            Assert.StartsWith("Ver ", main.lblDBVersion.Text)
            Assert.False(main.pnlInfoRiyousha.Visible)
            ' Each arrow click toggles the user information panel and resizes the form between 455
            ' and 715 pixels.
            main.cbtnArrow.PerformClick()
            Assert.True(main.pnlInfoRiyousha.Visible)
            Assert.Equal(715, main.Height)
            main.cbtnArrow.PerformClick()
            Assert.False(main.pnlInfoRiyousha.Visible)
            Assert.Equal(455, main.Height)
        End Sub

        <Fact>
        Public Sub NewFileInManualModeOpensAnEmptyAnalysis()
            SetFenraNor("")
            Dim main As frmSystemMain = ShowTopMenu()
            ' In manual mode New File asks only for the proposal name, with no login or client
            ' list.
            Answer(Sub() main.cmdNewFile.PerformClick(), _
                   Sub(f)
                       DirectCast(f, frmTeianName).txtTeianName.Text = "手入力"
                       DirectCast(f, frmTeianName).cmdOk.PerformClick()
                   End Sub)
            Dim p As FormParams = OpenAnalysis().fpParams
            Assert.Equal("手入力", p.strTeianshoNm)
            Dim where As String = " WHERE LicenseNo = '" & p.strLicenseNo & "' AND BunsekiRenban = " & p.decBunsekiRenban
            ' A manual analysis is marked DEMO here, while a linked one gets "0"; it also gets
            ' edit kind "1" and a 12-month current term.
            Assert.Equal("DEMO", Scalar("SELECT FenraNorKbnCd FROM td_BunsekiH" & where))
            Assert.Equal("1", Scalar("SELECT RenkeiEditKbnCd FROM td_RenkeiKomonSaki" & where))
            Assert.Equal(12L, CLng(Scalar("SELECT RenKeiMonthTouKi FROM td_RenkeiKiMonth" & where)))
        End Sub

        ''' <summary>
        ''' The stub books folder serves as the FENRANOR link folder for the linked tests.
        ''' </summary>
        Private Shared ReadOnly mstrBooks As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/Win32/books"))

        Private Shared Function Login(ByVal vstrPassword As String) As Action(Of Form)
            Return Sub(f)
                       Dim l As frmFenraNorLogin = DirectCast(f, frmFenraNorLogin)
                       ' Unticking the save option keeps this login code from being stored for
                       ' later tests.
                       l.chkSaveLoginCd.Checked = False
                       l.txtLoginUserId.Text = "1001"
                       l.txtPassword.Text = vstrPassword
                       l.cmdOk.PerformClick()
                   End Sub
        End Function

        <Fact>
        Public Sub NewFileFromFenraNorImportsTheChosenClientsBooks()
            SetFenraNor(mstrBooks)
            Dim main As frmSystemMain = ShowTopMenu()
            ' The linked path answers three dialogs in order: login, client list (OK on its
            ' default selection), then the proposal name.
            Answer(Sub() main.cmdNewFile.PerformClick(), _
                   Login("pass1001"), _
                   Sub(f) DirectCast(f, frmFenraNorKomList).cmdOK.PerformClick(), _
                   Sub(f)
                       DirectCast(f, frmTeianName).txtTeianName.Text = "連携"
                       DirectCast(f, frmTeianName).cmdOk.PerformClick()
                   End Sub)
            Dim p As FormParams = OpenAnalysis().fpParams
            Assert.Equal("101", p.strKomonsakiCd)
            Assert.Equal("株式会社サンプル商事", p.strKomonsakiNm)
            Dim where As String = " WHERE LicenseNo = '" & p.strLicenseNo & "' AND BunsekiRenban = " & p.decBunsekiRenban
            Assert.Equal("0", Scalar("SELECT FenraNorKbnCd FROM td_BunsekiH" & where))
            ' The imported books give client 101 a current term number of 13 and proof amounts for
            ' six distinct periods.
            Assert.Equal(13L, CLng(Scalar("SELECT RenKeiKiNoTouKi FROM td_RenkeiKiMonth" & where)))
            Assert.Equal(6L, CLng(Scalar("SELECT COUNT(DISTINCT KiSuu) FROM td_RenkeiKingakuProof" & where)))
            Assert.True(CInt(Scalar("SELECT COUNT(*) FROM td_RenkeiKingaku" & where)) > 0)
        End Sub

        <Fact>
        Public Sub FenraNorLoginRefusesAWrongPassword()
            SetFenraNor(mstrBooks)
            Dim f As New frmFenraNorLogin
            f.Show()
            ' The result flag is reset first so a success left by another test cannot pass; the
            ' form is shown modeless, so after the error message is answered with OK it must still
            ' be visible.
            Common.pblnFenraNorLoginRes = False
            ' Login("wrong") returns an answer, applied here directly to the already shown form.
            Answer(Sub() Login("wrong")(f), Reply(DialogResult.OK))
            Assert.False(Common.pblnFenraNorLoginRes)
            Assert.True(f.Visible)
        End Sub

        ' Picks the analysis p in frmKomTeianList (client found by its name), then OK; the analysis
        ' named vstrUnlisted, if given, must not be offered.
        Private Shared Function Pick(ByVal p As FormParams, Optional ByVal vstrUnlisted As String = Nothing) As Action(Of Form)
            ' Each listed analysis reads as its name, two spaces and an opening parenthesis;
            ' matching on that prefix keeps a name that starts another name from matching it, and
            ' when several match, the last one stays selected.
            Return Sub(f)
                       Dim lst As frmKomTeianList = DirectCast(f, frmKomTeianList)
                       lst.txtSearch.Text = p.strKomonsakiNm
                       lst.cmdSearch.PerformClick()
                       ' Taking the first client assumes the search finds only this one; the
                       ' tick-suffixed names make that so.
                       lst.lstKomonsaki.SelectedIndex = 0
                       If vstrUnlisted IsNot Nothing Then Assert.DoesNotContain(lst.lstTeiansho.Items.Cast(Of String)(), Function(s) s.StartsWith(vstrUnlisted & "  ("))
                       For i As Integer = 0 To lst.lstTeiansho.Items.Count - 1
                           If CStr(lst.lstTeiansho.Items(i)).StartsWith(p.strTeianshoNm & "  (") Then lst.lstTeiansho.SelectedIndex = i
                       Next
                       lst.cmdOk.PerformClick()
                   End Sub
        End Function

        <Fact>
        Public Sub CopyMakesANewNumberWithAllRowsCopiedAndOpensIt()
            ' The tick suffix keeps names unique in the shared database, where analyses from
            ' earlier tests remain.
            Dim org As FormParams = TestData.NewManualAnalysis("複写元" & Now.Ticks)
            TestData.RegisterClient(org, "顧問先" & Now.Ticks)
            Dim main As frmSystemMain = ShowTopMenu()
            Answer(Sub() main.cmdCopyFile.PerformClick(), _
                   Pick(org), _
                   Sub(f)
                       DirectCast(f, frmTeianName).txtTeianNameNew.Text = "複写"
                       DirectCast(f, frmTeianName).cmdOk.PerformClick()
                   End Sub)
            Dim p As FormParams = OpenAnalysis().fpParams
            ' The copy gets a higher number, and each of the four linked tables must hold as many
            ' rows under it as under the original.
            Assert.True(p.decBunsekiRenban > org.decBunsekiRenban)
            Assert.Equal(org.strKomonsakiNm, p.strKomonsakiNm)
            Assert.Equal("複写", Scalar("SELECT TeianSyoMei FROM td_BunsekiH WHERE LicenseNo = '" & p.strLicenseNo & "' AND BunsekiRenban = " & p.decBunsekiRenban))
            For Each t As String In {"td_RenkeiKomonSaki", "td_RenkeiZenteiJoken", "td_RenkeiHoujin", "td_RenkeiKiMonth"}
                Dim sql As String = "SELECT COUNT(*) FROM " & t & " WHERE LicenseNo = '" & p.strLicenseNo & "' AND BunsekiRenban = "
                Assert.Equal(CInt(Scalar(sql & org.decBunsekiRenban)), CInt(Scalar(sql & p.decBunsekiRenban)))
            Next
        End Sub

        <Fact>
        Public Sub CopyThatFailsHalfwayLeavesNoNewAnalysis()
            Dim org As FormParams = TestData.NewManualAnalysis("失敗元" & Now.Ticks)
            TestData.RegisterClient(org, "失敗" & Now.Ticks)
            Dim main As frmSystemMain = ShowTopMenu()
            ' a stray month row under the number the copy will get makes its td_RenkeiKiMonth insert fail
            Dim nextNo As Long = CLng(Scalar("SELECT MAX(BunsekiRenban) FROM td_BunsekiH WHERE LicenseNo = '" & org.strLicenseNo & "'")) + 1
            Dim where As String = " WHERE LicenseNo = '" & org.strLicenseNo & "' AND BunsekiRenban = " & nextNo
            ' Only the key columns are set, which is enough to make the copy's own insert under
            ' this number fail.
            Exec("INSERT INTO td_RenkeiKiMonth (LicenseNo, BunsekiRenban) VALUES ('" & org.strLicenseNo & "', " & nextNo & ")")
            Try
                Answer(Sub() main.cmdCopyFile.PerformClick(), _
                       Pick(org), _
                       Sub(f)
                           DirectCast(f, frmTeianName).txtTeianNameNew.Text = "失敗複写"
                           DirectCast(f, frmTeianName).cmdOk.PerformClick()
                       End Sub, _
                       Reply(DialogResult.OK))
            Finally
                ' The stray row is removed even if Answer throws, so later copies can use this
                ' number.
                Exec("DELETE FROM td_RenkeiKiMonth" & where)
            End Try
            ' A failed copy must leave nothing behind: no analysis form, no header row and no
            ' client rows under the number.
            Assert.Null(OpenAnalysis())
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM td_BunsekiH" & where)))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM td_RenkeiKomonSaki" & where)))
        End Sub

        <Fact>
        Public Sub EditOpensTheChosenAnalysisWithItsClient()
            Dim org As FormParams = TestData.NewManualAnalysis("編集" & Now.Ticks)
            TestData.RegisterClient(org, "顧問先" & Now.Ticks)
            ' same client, closed before its client information was registered
            Dim closed As FormParams = TestData.NewManualAnalysis("未登録" & Now.Ticks)
            Dim main As frmSystemMain = ShowTopMenu()
            ' Passing the unregistered analysis's name asserts that the list does not offer it.
            Answer(Sub() main.cmdEditFile.PerformClick(), Pick(org, closed.strTeianshoNm))
            Dim p As FormParams = OpenAnalysis().fpParams
            Assert.Equal(org.decBunsekiRenban, p.decBunsekiRenban)
            ' Edit opens the analysis in mode 1.
            Assert.Equal(1, p.intTeianshoMode)
            Assert.Equal(org.strKomonsakiNm, p.strKomonsakiNm)
        End Sub

        <Fact>
        Public Sub ExitAsksBeforeDiscardingUnsavedChanges()
            Dim main As frmSystemMain = ShowTopMenu()
            Dim changed As New FormParams
            changed.blnChangedValue = True
            ' The second of two open analyses has unsaved changes; answering No keeps the menu
            ' open, and Yes closes it.
            Common.ptypParam = {New FormParams, changed}
            Answer(Sub() main.cmdEnd.PerformClick(), Reply(DialogResult.No))
            Assert.True(main.Visible)
            Answer(Sub() main.cmdEnd.PerformClick(), Reply(DialogResult.Yes))
            Assert.False(main.Visible)
        End Sub

        <Fact>
        Public Sub ProposalNameMustNotBeEmpty()
            Dim f As New frmTeianName
            f.fpintTeianshoMode = 0
            f.Show()
            Common.pblnTeianNameRes = False
            ' A name of only spaces is refused: the result flag stays False and the form stays
            ' open after the message is answered.
            f.txtTeianName.Text = "  "
            Answer(Sub() f.cmdOk.PerformClick(), Reply(DialogResult.OK))
            Assert.False(Common.pblnTeianNameRes)
            Assert.True(f.Visible)
        End Sub

        <Fact>
        Public Sub ClientSearchListsRegisteredClientsOnlyAndFiltersByName()
            Dim name As String = "K検索" & Now.Ticks
            Dim reg As FormParams = TestData.NewManualAnalysis("登録済")
            TestData.RegisterClient(reg, name)
            TestData.NewManualAnalysis("未登録")
            Dim dt As dstKomSearch.KOMONSAKIDataTable = Nothing
            ' Substring(1) drops the first character, so a partial name still finds the client;
            ' the unregistered analysis created above is not returned.
            Assert.True(basKomSearch.Select_Komonsaki(TestData.LicenseNo, name.Substring(1), dt))
            Assert.Equal(1, dt.Count)
            Assert.Equal(name, dt(0).KomonsakiNml)
            Assert.True(basKomSearch.Select_Komonsaki(TestData.LicenseNo, "no such client", dt))
            Assert.Equal(0, dt.Count)
            ' A one-space search returns rows, but none whose client name is blank.
            Assert.True(basKomSearch.Select_Komonsaki(TestData.LicenseNo, " ", dt))
            Assert.DoesNotContain(dt, Function(r) r.KomonsakiNml.Trim() = "")
        End Sub

    End Class

End Namespace
