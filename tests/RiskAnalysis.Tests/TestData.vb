Imports System.Windows.Forms
Imports RiskAnalysis

Namespace RiskAnalysis.Tests

    ' Shared test data: a fresh manual (demo) analysis, made by the program's own basSystemMain
    ' functions in the order frmSystemMain.NewFileDemoMode calls them, and its client registered
    ' (rows '2') through basKomInfo as frmKomInfo saves them; a value read from the database; and
    ' the answering of the modal windows a job shows.
    Public Module TestData

        ' the licence number of the install file sample (RiskAnalysis/setup/RiskAnalysis.ini)
        Public Const LicenseNo As String = "0000000001"

        ''' <summary>Creates an empty manual analysis named vstrName; returns its FormParams.</summary>
        Public Function NewManualAnalysis(ByVal vstrName As String) As FormParams
            Dim dtH As New dstSystemMain.TDBUNSEKIHDataTable
            Dim h As dstSystemMain.TDBUNSEKIHRow = dtH.NewTDBUNSEKIHRow()
            ' A demo header row is built here, with the analysis name in TeianSyoMei.
            h.LicenseNo = LicenseNo : h.KomonsakiCd = "0" : h.FenraNorRenkeiTantoCd = "0" : h.FenraNorKbnCd = "DEMO"
            h.HoujinKbnCd = "0" : h.KouekiHoujinKbnCd = "0" : h.HoujinBsSelKbnCd = "0" : h.HoujinPlSelKbnCd = "0"
            h.KityuDataSaiyouKbnCd = "1" : h.YosanHireiHaibunKbnCd = "1" : h.SimulationStartKbnCd = "1" : h.TeianSyoMei = vstrName
            dtH.Rows.Add(h)
            Dim renban As Decimal
            ' Save_tdBunsekiH gives back the new analysis serial number through renban.
            Assert.True(basSystemMain.Save_tdBunsekiH(LicenseNo, dtH, renban))

            Dim k As New ExternalDataLink.ptypKomonSaki
            ' Client code "0" and a single-space name, the same values that FormParams gets below.
            k.KaisyaCd = "0" : k.KaisyaNml = " " : k.PostNo = "" : k.Adrs1 = "" : k.Adrs2 = "" : k.TelNo = ""
            k.StartDate = "" : k.EndDate = "" : k.KiNo = "" : k.SeturituYmd = ""
            Dim dtZ As New dstSystemMain.TDRENKEIZENTEIJOKENDataTable
            Dim dtM As New dstSystemMain.TDRENKEIKIMONTHDataTable
            Dim m As dstSystemMain.TDRENKEIKIMONTHRow = dtM.NewTDRENKEIKIMONTHRow()
            m.LicenseNo = LicenseNo : m.BunsekiRenban = renban
            ' No term numbers are set, and every period, this one and the five before it, has 12
            ' months.
            m.RenKeiKiNoTouKi = 0 : m.RenKeiKiNoBf1 = 0 : m.RenKeiKiNoBf2 = 0 : m.RenKeiKiNoBf3 = 0 : m.RenKeiKiNoBf4 = 0 : m.RenKeiKiNoBf5 = 0
            m.RenKeiMonthTouKi = 12 : m.RenKeiMonthBf1 = 12 : m.RenKeiMonthBf2 = 12 : m.RenKeiMonthBf3 = 12 : m.RenKeiMonthBf4 = 12 : m.RenKeiMonthBf5 = 12
            dtM.Rows.Add(m)
            Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
            Try
                db.DbConnect()
                ' The three writes share one transaction. If an assertion fails before DbCommit,
                ' the Finally block disposes the connection without committing.
                db.DbBeginTrans()
                Assert.True(basSystemMain.Save_tdRenkeiData_Demo(db, LicenseNo, renban, k))
                ' Fills dtZ with the premises rows "1" of the new analysis; its first row supplies
                ' the rate, unit and base date for FormParams.
                Assert.True(basSystemMain.Select_tdRenkeiZenteiJoken(db, LicenseNo, renban, "1", dtZ))
                Assert.True(basSystemMain.Save_tdRenkeiKiMonth(db, LicenseNo, renban, dtM))
                db.DbCommit()
            Finally
                db.DbDispose()
            End Try

            Dim p As New FormParams
            ' The mode values match a manual analysis opened from the menu.
            p.intDairitenMode = 1 : p.intTeianshoMode = 0 : p.strTeianshoNm = vstrName
            p.strKomonsakiCd = "0" : p.strKomonsakiNm = " " : p.strLicenseNo = LicenseNo : p.decBunsekiRenban = renban
            p.decJikkouZeiRitu = dtZ(0).JikkouZeiRitu : p.strKinGakuTaniCd = dtZ(0).KinGakuTaniCd : p.datCalcKijyunYmd = dtZ(0).CalcKijyunYmd
            Return p
        End Function

        ''' <summary>Saves the client rows '2' (named vstrName) and the premises rows '2' of analysis p.</summary>
        Public Sub RegisterClient(ByVal p As FormParams, ByVal vstrName As String)
            ' The client rows "1" are read, relabelled "2" and saved, so the analysis then has
            ' both kinds of rows.
            Dim k As dstKomInfo.TDRENKEIKOMONSAKIDataTable = basKomInfo.Select_tdRenkeiKomonSaki(p.strLicenseNo, p.decBunsekiRenban, "1")
            k(0).RenkeiEditKbnCd = "2" : k(0).KomonsakiNml = vstrName
            Assert.True(basKomInfo.Save_tdRenkeiKomonSaki(k))
            Dim z As dstKomInfo.TDRENKEIZENTEIJOKENDataTable = basKomInfo.Select_tdRenkeiZenteiJoken(p.strLicenseNo, p.decBunsekiRenban, "1")
            ' Two separate reads of the same rows: z keeps the values as read, while z2 is
            ' relabelled "2", and both are handed to the save.
            Dim z2 As dstKomInfo.TDRENKEIZENTEIJOKENDataTable = basKomInfo.Select_tdRenkeiZenteiJoken(p.strLicenseNo, p.decBunsekiRenban, "1")
            z2(0).RenkeiEditKbnCd = "2"
            Assert.True(basKomInfo.Save_tdRenkeiZenteiJoken(z2, z, "", ""))
            ' p is updated so that callers see the registered name.
            p.strKomonsakiNm = vstrName
        End Sub

        ''' <summary>
        ''' Gives the first column of the first row, or Nothing when the query returns no rows; the
        ''' connection is disposed either way.
        ''' </summary>
        Public Function Scalar(ByVal vstrSql As String) As Object
            Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
            Try
                db.DbConnect()
                Dim dt As DataTable = db.DbSelect(vstrSql)
                Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
            Finally
                db.DbDispose()
            End Try
        End Function

        ' Runs vRun; each modal window that comes up meanwhile is handed, in turn, to the next step.
        ' A window beyond the steps, or a step that throws, is cancelled and fails the test.
        Public Sub Answer(ByVal vRun As Action, ByVal ParamArray vSteps() As Action(Of Form))
            ' seen holds the windows already handled, in order, and its count is the index of the
            ' next step.
            Dim seen As New List(Of Form)
            Dim failure As String = Nothing
            Dim idle As EventHandler = Sub(s, e)
                                           For Each f As Form In Application.OpenForms
                                               ' Only visible modal windows count. seen stops a
                                               ' window that is still open from being handled again
                                               ' on a later idle event.
                                               If f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f) Then
                                                   Dim fm As Form = f
                                                   ' The step is chosen before Add, so its index is the
                                                   ' number of earlier windows; a window past the last
                                                   ' step gets Nothing.
                                                   Dim stp As Action(Of Form) = If(seen.Count < vSteps.Length, vSteps(seen.Count), Nothing)
                                                   seen.Add(f)
                                                   ' BeginInvoke runs the step after the idle handler
                                                   ' returns. A step that opens more modal windows
                                                   ' therefore runs in its own message loop, where
                                                   ' later idle events can reach those windows.
                                                   f.BeginInvoke(Sub()
                                                                     Try
                                                                         If stp Is Nothing Then Throw New Exception("unexpected window")
                                                                         stp(fm)
                                                                     Catch ex As Exception
                                                                         ' If(failure, …) keeps only the first failure. The
                                                                         ' private field msgbox_text is read by reflection
                                                                         ' when the window type has one, and ?. gives Nothing
                                                                         ' when it does not.
                                                                         failure = If(failure, fm.GetType().Name & " " & fm.Text & " " & _
                                                                             CStr(fm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(fm)) & ": " & ex.Message)
                                                                         ' Cancelling closes the window, so the job can end
                                                                         ' and the failure is reported afterwards.
                                                                         fm.DialogResult = DialogResult.Cancel
                                                                     End Try
                                                                 End Sub)
                                                   ' One window is handled per idle event, and any
                                                   ' others are picked up on later idle events.
                                                   Return
                                               End If
                                           Next
                                       End Sub
            AddHandler Application.Idle, idle
            Try
                vRun()
            Finally
                ' The handler is removed even when vRun throws, so it cannot answer windows for a
                ' later Answer.
                RemoveHandler Application.Idle, idle
            End Try
            Assert.Null(failure)
            ' A window that never came up leaves seen short of the steps and fails this count.
            Assert.Equal(vSteps.Length, seen.Count)
        End Sub

    End Module

End Namespace
