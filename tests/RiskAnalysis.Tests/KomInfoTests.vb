Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid
Imports RiskAnalysis

Namespace RiskAnalysis.Tests

    ' The simulation tops and the client information wizard (frmKomInfo), driven through the
    ' analysis window's own buttons and menus under Xvfb; message boxes are answered by Answer.
    Public Class KomInfoTests
        Implements IDisposable

        ' Every modal window (message box) that comes up is closed: with the next result that Answer
        ' expects, else with OK and noted as unexpected, so a failing job fails its test instead of
        ' waiting.
        Private ReadOnly mExpected As New Queue(Of DialogResult)
        ''' <summary>
        ''' Holds the control texts of dialogs closed without a queued answer, and Answer fails when
        ''' any are present. Dialogs closed during steps not wrapped in Answer are only reported at
        ''' the next Answer.
        ''' </summary>
        Private ReadOnly mUnexpected As New List(Of String)
        ''' <summary>
        ''' Idle keeps firing while a dialog stays open until its result takes effect. Without this
        ''' list one dialog would take several answers from the queue.
        ''' </summary>
        Private ReadOnly mSeen As New List(Of Form)

        Public Sub New()
            ' xUnit builds a new instance for each test and calls Dispose after it, so the handler
            ' lives for one test only.
            AddHandler Application.Idle, AddressOf CloseDialogs
        End Sub

        Private Sub CloseDialogs(ByVal sender As Object, ByVal e As EventArgs)
            ' Handles at most one new, visible modal form per Idle event and then returns.
            For Each f As Form In Application.OpenForms
                If f.Modal AndAlso f.Visible AndAlso Not mSeen.Contains(f) Then
                    mSeen.Add(f)
                    Dim r As DialogResult = DialogResult.OK
                    ' With no answer queued, the dialog gets OK and its texts are recorded so the
                    ' failure shows what was asked.
                    If mExpected.Count > 0 Then r = mExpected.Dequeue() Else mUnexpected.Add(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                    Dim fm As Form = f
                    ' The form is copied into fm so the lambda holds this form. Setting
                    ' DialogResult through BeginInvoke closes the modal form once the current
                    ' message has been handled.
                    f.BeginInvoke(Sub() fm.DialogResult = r)
                    Return
                End If
            Next
        End Sub

        ' Runs vRun; the message boxes it shows are answered with vResults, in turn.
        Private Sub Answer(ByVal vRun As Action, ByVal ParamArray vResults() As DialogResult)
            ' Answers are queued before the action runs, because its dialogs appear while it runs.
            ' DoEvents then lets Idle close any dialog still pending before both lists are
            ' checked.
            Array.ForEach(vResults, AddressOf mExpected.Enqueue)
            vRun()
            Application.DoEvents()
            Assert.Empty(mExpected)
            Assert.Empty(mUnexpected)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            RemoveHandler Application.Idle, AddressOf CloseDialogs
            ' The forms are copied into a list because disposing a form changes OpenForms while it
            ' is walked.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                Dim b As frmBaseForm = TryCast(f, frmBaseForm)
                ' The changed flag is cleared first so that disposing a screen with unsaved edits
                ' raises no save question after the dialog handler is gone.
                If b IsNot Nothing AndAlso b.fpParams IsNot Nothing Then b.fpParams.blnChangedValue = False
                f.Dispose()
            Next
            ' Clears the shared parameter array that Open filled, so the next test does not start
            ' with it.
            Common.ptypParam = Nothing
        End Sub

        Private Shared Function Where(ByVal p As FormParams) As String
            ' The licence number is quoted and the serial number inserted as it is. The result
            ' limits each assertion's select to this analysis's rows.
            Return " WHERE LicenseNo = '" & p.strLicenseNo & "' AND BunsekiRenban = " & p.decBunsekiRenban
        End Function

        ' Opens analysis p as frmSystemMain does, and lets its Shown and the hosted screen's Shown run.
        Private Shared Function Open(ByVal p As FormParams) As frmAnalysisMain
            ' Both the shared array and the form's fpParams are set before Show.
            Common.ptypParam = {p}
            Dim main As New frmAnalysisMain
            main.fpParams = p
            main.Show()
            ' DoEvents lets the Shown handlers run, and they place the first screen in pnlMain.
            Application.DoEvents()
            Return main
        End Function

        Private Shared Function Hosted(Of T As Form)(ByVal main As frmAnalysisMain) As T
            Application.DoEvents()
            ' The hosted screen is the first control of pnlMain. DirectCast throws, failing the
            ' test, when another screen type is shown there.
            Return DirectCast(main.pnlMain.Controls(0), T)
        End Function

        ' Types v into cell (r, c) through the column's editor, as the user does.
        Private Shared Sub Edit(ByVal g As C1FlexGrid, ByVal r As Integer, ByVal c As Integer, ByVal v As String)
            ' Going through StartEditing and FinishEditing runs the grid's edit handling as typed
            ' input would. Direct SetData is used only where a test sets column 3.
            g.Select(r, c, True)
            g.StartEditing()
            g.Editor.Text = v
            g.FinishEditing()
        End Sub

        ' A click moves the focus to the button first, so the field being left is validated.
        Private Shared Sub Press(ByVal b As Button)
            b.Select()
            b.PerformClick()
        End Sub

        Private Shared Function Cell(ByVal g As C1FlexGrid, ByVal r As Integer, ByVal c As Integer) As Decimal
            Return CDec(g.GetData(r, c))
        End Function

        ' Marks the result of simulation vstrFunctionID saved, as each simulation's save does.
        Private Shared Sub SaveState(ByVal p As FormParams, ByVal vstrFunctionID As String)
            ' Writes the state row on its own connection and commits it, so an analysis opened
            ' afterwards reads it.
            Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
            Try
                db.DbConnect()
                db.DbBeginTrans()
                ComDataUpdate.Update_tdBunsekiState(p.strLicenseNo, p.decBunsekiRenban, vstrFunctionID, db)
                db.DbCommit()
            Finally
                db.DbDispose()
            End Try
        End Sub

        ' Fills page 1 to 5 of the wizard of a new analysis, each page saved by "next".
        Private Shared Function FillFirstFivePages(ByVal main As frmAnalysisMain) As frmKomInfo
            ' cmdFunction11 on TOP01 replaces that screen with the wizard in pnlMain.
            Press(Hosted(Of frmSimulationTop01)(main).cmdFunction11)
            Dim k As frmKomInfo = Hosted(Of frmKomInfo)(main)
            ' Page 1 takes the tax rate and base date. Each following next must pass without a
            ' dialog; any that appears is closed with OK and only reported at the next Answer.
            k.numJikkouZeiRitu.Value = 33D
            k.datCalcKijyunYmd.Value = #6/30/2025#
            Press(k.btnNext)
            k.txtKomonsakiNml.Text = "株式会社コミンフォ商事"
            k.txtAddr1Memo.Text = "東京都千代田区丸の内1-2-3"
            Press(k.btnNext)
            k.txtDHDaihyosyaNml.Text = "小見 太郎"
            ' The date field is focused before its value is set, so pressing next leaves and
            ' validates it.
            k.datDHBirthYmd.Select()
            k.datDHBirthYmd.Value = #5/15/1960#
            Press(k.btnNext)
            Edit(k.grdYakuin, 2, 1, "小見 花子")
            ' Row 1 holds the representative, so row 2 is the first other officer.
            k.grdYakuin.SetData(2, 3, "2")
            Edit(k.grdYakuin, 2, 4, "1963/08/20")
            Edit(k.grdYakuin, 2, 6, "専務取締役")
            Press(k.btnNext)
            k.numKiSuu.Value = 10D
            k.datKessanKaishi.Value = #4/1/2024#
            Press(k.btnNext)
            Return k
        End Function

        <Fact>
        Public Sub Top01OpensTheWizardWhoseSixPagesSaveWithTheirTotalsAndWhoseLastNextOpensTop02()
            Dim p As FormParams = TestData.NewManualAnalysis("ウィザード")
            Dim main As frmAnalysisMain = Open(p)
            Assert.False(main.cmdMenu2.Visible)                 ' a new analysis starts on TOP01, menus off
            Dim k As frmKomInfo = FillFirstFivePages(main)
            ' After five pages the sixth page, holding the statements grids, is shown.
            Assert.True(k.pnlKmInfo_Zaimu.Visible)
            For Each cv As String() In {New String() {"1", "150000"}, New String() {"2", "6000"}, New String() {"3", "85000"}, _
                                        New String() {"8", "7000"}, New String() {"12", "24000"}, New String() {"17", "1500"}}
                ' Only the amount rows are typed, in column 5; the total rows are left for the
                ' screen to compute.
                Edit(k.grdPL, CInt(cv(0)), 5, cv(1))
            Next
            Assert.Equal(84000D, Cell(k.grdPL, 9, 5))     ' cost of sales 6,000 + 85,000 - 7,000
            ' Each total follows from the typed rows: 150,000 - 84,000 = 66,000; 66,000 - 24,000
            ' (row 12) = 42,000; 42,000 - 1,500 (row 17) = 40,500.
            Assert.Equal(66000D, Cell(k.grdPL, 10, 5))    ' gross profit
            Assert.Equal(42000D, Cell(k.grdPL, 15, 5))    ' operating profit
            Assert.Equal(40500D, Cell(k.grdPL, 20, 5))    ' ordinary profit
            For Each cv As String() In {New String() {"1", "38000"}, New String() {"4", "18000"}, New String() {"8", "42000"}, _
                                        New String() {"15", "11000"}, New String() {"19", "28000"}, New String() {"22", "10000"}}
                Edit(k.grdBS, CInt(cv(0)), 5, cv(1))
            Next
            ' Total assets 38,000 + 18,000 + 42,000 = 98,000 and liabilities 11,000 + 28,000 =
            ' 39,000. Row 25 must equal total assets, so both sides balance.
            Assert.Equal(98000D, Cell(k.grdBS, 13, 5))    ' total assets
            Assert.Equal(39000D, Cell(k.grdBS, 21, 5))    ' total liabilities
            Assert.Equal(49000D, Cell(k.grdBS, 23, 5))    ' other equity: 98,000 - 39,000 - 10,000
            Assert.Equal(98000D, Cell(k.grdBS, 25, 5))
            ' The last next shows one message, answered OK, and then TOP02 replaces the wizard
            ' with the menus shown.
            Answer(Sub() Press(k.btnNext), DialogResult.OK)
            Hosted(Of frmSimulationTop02)(main)
            Assert.True(main.cmdMenu2.Visible)

            ' The stored rows are checked directly: two officers counting the representative, and
            ' the age computed for the officer. The amount typed as 150,000 is stored multiplied
            ' by 1,000.
            Assert.Equal("2", Scalar("SELECT SimulationStartKbnCd FROM td_BunsekiH" & Where(p)))
            Assert.Equal(33D, CDec(Scalar("SELECT JikkouZeiRitu FROM td_RenkeiZenteiJoken" & Where(p) & " AND RenkeiEditKbnCd = '2'")))
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM td_RenkeiYakuin" & Where(p))))
            Assert.Equal(61L, CLng(Scalar("SELECT Nenrei FROM td_RenkeiYakuin" & Where(p) & " AND YakuinRenBan = 2")))
            Assert.Equal(150000000D, CDec(Scalar("SELECT RenKeiKinBf1 FROM td_RenkeiKingaku" & Where(p) & _
                                                 " AND RenkeiEditKbnCd = '2' AND BsPlKbnCd = '2' AND YouyakuKmkCd = '1'")))

            ' reopened, the summary and the statements come back with their totals
            main.Close()
            ' Reopened after the wizard is finished, the analysis starts on TOP02, with the client
            ' name read back from the database.
            main = Open(p)
            Assert.Equal("株式会社コミンフォ商事", Hosted(Of frmSimulationTop02)(main).lblKomonsakiNml.Text)
            ' The menu handler is called directly, and the wizard screen it hosts shows the stored
            ' totals again.
            main.M1Item6_Click(Nothing, EventArgs.Empty)
            k = Hosted(Of frmKomInfo)(main)
            Assert.Equal(66000D, Cell(k.grdPL, 10, 5))
            Assert.Equal(49000D, Cell(k.grdBS, 23, 5))
            Edit(k.grdPL, 1, 5, "1")
            ' Answering No to the save question keeps the stored data and reloads it, so the cell
            ' shows 150,000 rather than the typed 1.
            Answer(Sub() Press(k.btnSave), DialogResult.No)     ' not applied: the stored amount comes back
            Assert.Equal(150000D, Cell(k.grdPL, 1, 5))
            k.datKessanKaishi.Value = #2/29/2024#
            ' A start on a leap day ends on the last day of February a year later, one day before
            ' the same date a year on.
            Assert.Equal("2025年02月28日", k.lblKessanShuryou.Text)
        End Sub

        <Fact>
        Public Sub Top02TicksTheSimulationsWithSavedResultsAndItsEditMenuOpensAPage()
            Dim p As FormParams = TestData.NewManualAnalysis("TOP2")
            Dim main As frmAnalysisMain = Open(p)
            ' The finished, closed analysis then gets Taishoku01 marked saved on a separate
            ' connection, so TOP02 reads that state when it is opened again.
            Answer(Sub() Press(FillFirstFivePages(main).btnNext), DialogResult.OK)
            main.Close()
            SaveState(p, "Taishoku01")
            main = Open(p)
            Dim top As frmSimulationTop02 = Hosted(Of frmSimulationTop02)(main)
            ' The label joins the representative's name and title with full-width spaces. The
            ' title was never typed, so it comes from the wizard's own data.
            Assert.Equal("小見 太郎　　代表取締役社長", top.lblDaihyosyaNml.Text)
            ' Only the simulation whose state was saved is ticked.
            Assert.True(top.chkTaishoku.Checked)
            Assert.False(top.chkZaiBunseki.Checked)
            ' The TOP02 edit menu opens the wizard on the representative page, with its Save
            ' button shown.
            top.M1Item3.PerformClick()
            Dim k As frmKomInfo = Hosted(Of frmKomInfo)(main)
            Assert.True(k.pnlKmInfo_Daihyo.Visible)
            Assert.True(k.btnSave.Visible)
        End Sub

        <Fact>
        Public Sub EachPageRefusesAnEmptyRequiredFieldOrABadDate()
            Dim main As frmAnalysisMain = Open(TestData.NewManualAnalysis("検査"))
            Press(Hosted(Of frmSimulationTop01)(main).cmdFunction11)
            Dim k As frmKomInfo = Hosted(Of frmKomInfo)(main)
            ' Clearing the text leaves the required base date empty, so next shows one message and
            ' stays on page 1.
            k.datCalcKijyunYmd.Text = ""
            Answer(Sub() Press(k.btnNext), DialogResult.OK)
            Assert.True(k.pnlKmInfo_Joken.Visible)
            k.datCalcKijyunYmd.Value = #6/30/2025#
            Press(k.btnNext)
            Answer(Sub() Press(k.btnNext), DialogResult.OK)      ' no client name
            Assert.True(k.pnlKmInfo_Kmnsk.Visible)
            k.txtKomonsakiNml.Text = "検査商事"
            Press(k.btnNext)
            k.txtDHDaihyosyaNml.Text = "検査 一郎"
            Press(k.btnNext)
            Edit(k.grdYakuin, 2, 1, "検査 二郎")
            k.grdYakuin.SetData(2, 3, "1")
            Edit(k.grdYakuin, 2, 4, "1970/02/30")                        ' no such date: no birth date, no age
            Edit(k.grdYakuin, 2, 6, "取締役")
            ' The refused officer row keeps the page open, and the count of zero shows the
            ' officers are written only by a next that passes.
            Answer(Sub() Press(k.btnNext), DialogResult.OK)
            Assert.True(k.pnlKmInfo_Yakuin.Visible)
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM td_RenkeiYakuin" & Where(k.fpParams))))
        End Sub

        <Fact>
        Public Sub OfficerGridDeleteSparesTheRepresentativeAndCutKeepsTheText()
            Dim main As frmAnalysisMain = Open(TestData.NewManualAnalysis("J16切取"))
            Press(Hosted(Of frmSimulationTop01)(main).cmdFunction11)
            Dim k As frmKomInfo = Hosted(Of frmKomInfo)(main)
            Press(k.btnNext)
            k.txtKomonsakiNml.Text = "切取商事"
            Press(k.btnNext)
            k.txtDHDaihyosyaNml.Text = "切取 一郎"
            Press(k.btnNext)
            Edit(k.grdYakuin, 2, 1, "切取 二郎")
            ' The protected Control.OnKeyDown is invoked through reflection to raise KeyDown as a
            ' key press would. Answer with no results requires that neither key shows a dialog.
            Dim key As Action(Of Integer, Integer, Keys) = _
                Sub(r, c, vKey)
                    k.grdYakuin.Select(r, c, True)
                    Answer(Sub() GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                     .Invoke(k.grdYakuin, New Object() {New KeyEventArgs(vKey)}))
                End Sub
            key(1, 1, Keys.Delete)                         ' the representative's row stays
            Assert.Equal("切取 一郎", k.grdYakuin.GetDataDisplay(1, 1))
            key(2, 1, Keys.Shift Or Keys.Delete)           ' cut
            Assert.Equal("切取 二郎", Clipboard.GetText())
            Assert.Equal("", k.grdYakuin.GetData(2, 1))
        End Sub

        <Fact>
        Public Sub LeavingAPageWithUnsavedChangesAsksAndSavesOnlyOnYes()
            Dim p As FormParams = TestData.NewManualAnalysis("離脱")
            ' The client name is stored before opening, so the page starts from it.
            TestData.RegisterClient(p, "離脱前")
            Dim main As frmAnalysisMain = Open(p)
            Press(Hosted(Of frmSimulationTop01)(main).cmdFunction11)
            Dim k As frmKomInfo = Hosted(Of frmKomInfo)(main)
            Press(k.btnNext)
            Dim sql As String = "SELECT KomonsakiNml FROM td_RenkeiKomonSaki" & Where(p) & " AND RenkeiEditKbnCd = '2'"
            k.txtKomonsakiNml.Text = "離脱しない"
            ' Leaving through menu item 1 with an unsaved edit asks first, and No leaves the
            ' stored name unchanged.
            Answer(Sub() main.M1Item1_Click(Nothing, EventArgs.Empty), DialogResult.No)
            Assert.Equal("離脱前", Scalar(sql))
            ' Moving away and back reloads the page from the database, so the text typed before is
            ' gone.
            main.M1Item2_Click(Nothing, EventArgs.Empty)
            k = Hosted(Of frmKomInfo)(main)
            Assert.Equal("離脱前", k.txtKomonsakiNml.Text)
            k.txtKomonsakiNml.Text = "離脱後"
            ' Yes saves the edit before leaving.
            Answer(Sub() main.M1Item1_Click(Nothing, EventArgs.Empty), DialogResult.Yes)
            Assert.Equal("離脱後", Scalar(sql))
        End Sub

        <Fact>
        Public Sub ChangingTheBaseDateRecomputesTheOfficersAgesAndAsksToRecalculateSimulations()
            Dim p As FormParams = TestData.NewManualAnalysis("基準日")
            Dim main As frmAnalysisMain = Open(p)
            Dim k As frmKomInfo = FillFirstFivePages(main)
            Answer(Sub() Press(k.btnNext), DialogResult.OK)
            ' ZaiBunseki is marked saved so the base-date change has a saved result to flag.
            SaveState(p, "ZaiBunseki")
            main.M1Item1_Click(Nothing, EventArgs.Empty)
            k = Hosted(Of frmKomInfo)(main)
            k.datCalcKijyunYmd.Value = #8/31/2025#
            ' Saving the new base date asks whether to recalculate, answered Yes, then shows one
            ' more message, answered OK.
            Answer(Sub() Press(k.btnSave), DialogResult.Yes, DialogResult.OK)
            ' The officer's age moves from 61 to 62, because the birthday falls between the old
            ' and new base dates. ReCalcKbnCd "1" on ZaiBunseki marks that simulation for
            ' recalculation.
            Assert.Equal(62L, CLng(Scalar("SELECT Nenrei FROM td_RenkeiYakuin" & Where(p) & " AND YakuinRenBan = 2")))
            Assert.Equal("1", Scalar("SELECT ReCalcKbnCd FROM td_BunsekiState" & Where(p) & " AND FunctionID = 'ZaiBunseki'"))
        End Sub

    End Class

End Namespace
