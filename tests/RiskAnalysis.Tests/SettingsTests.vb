Imports System.IO
Imports System.Windows.Forms
Imports RiskAnalysis

Namespace RiskAnalysis.Tests

    ' The settings jobs (frmSettingsMain with frmSettings01-04) driven through their buttons under
    ' Xvfb; each modal window that comes up is answered in turn by Answer.
    Public Class SettingsTests
        Implements IDisposable

        ''' <summary>
        ''' Setting DialogResult on a window shown with ShowDialog closes it and makes ShowDialog
        ''' return OK, so this step answers a message box that closes a job.
        ''' </summary>
        Private Shared ReadOnly OK As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK

        ' The top menu as the program starts it, with its registration panel opened.
        Private Shared Function ShowTopMenu() As frmSystemMain
            ' Resets the shared ptypParam so an analysis left by an earlier test does not carry
            ' into the menu; Dispose clears it again after each test.
            Common.ptypParam = Nothing
            Dim f As New frmSystemMain
            f.Show()
            ' DoEvents lets the form handle its pending load and paint messages before any of its
            ' buttons are clicked.
            Application.DoEvents()
            ' The registration panel holds the cmdSetting buttons that the menu tests click next.
            f.cbtnArrow.PerformClick()
            Return f
        End Function

        ' A step for frmSettingsMain: vEdit works on the page it hosts, then the window is closed.
        Private Shared Function OnPage(Of T As Form)(ByVal vEdit As Action(Of T)) As Action(Of Form)
            Return Sub(f)
                       ' The page is taken as the first control of pnlMain, so frmSettingsMain
                       ' must host exactly one page, at index 0. If the page is not a T, the cast
                       ' throws, and Answer records the exception as a failure.
                       vEdit(DirectCast(DirectCast(f, frmSettingsMain).pnlMain.Controls(0), T))
                       ' The page's save message comes up while this step is still running. Its
                       ' modal loop lets Answer's idle handler give it to the next step, so that
                       ' message is answered before this close ends the modal frmSettingsMain and
                       ' lets Answer's vRun return.
                       DirectCast(f, frmSettingsMain).cmdClose.PerformClick()
                   End Sub
        End Function

        ''' <summary>
        ''' Shows a settings page on its own, as a non-modal top-level form, so a test can drive it
        ''' without frmSettingsMain. The New constraint is what allows the generic creation.
        ''' </summary>
        Private Shared Function ShowPage(Of T As {Form, New})() As T
            Dim f As New T
            f.Show()
            Application.DoEvents()
            Return f
        End Function

        ' Lists a new backup file (made by BACKUP DATABASE when vblnBackup, else empty); returns its path.
        Private Shared Function ListBackup(ByVal vblnBackup As Boolean) As String
            ' The Ticks value in the name keeps each call's file distinct in the shared temp
            ' folder.
            Dim file As String = Path.Combine(Path.GetTempPath(), "settings" & Now.Ticks & ".bak")
            ' the backup folder, where the list file is kept (the drive of the program's folder + appSettings(1))
            Directory.CreateDirectory(Application.StartupPath.Substring(0, 3) & Configuration.ConfigurationManager.AppSettings(1))
            ' With vblnBackup the RiskAnalysis database is backed up into file, and the call must
            ' report success. Otherwise an empty file is written, which is enough for the delete
            ' test because it only needs a file and a list line.
            If vblnBackup Then Assert.True(basSettings03.funcCreateBackup(file, "RiskAnalysis")) Else IO.File.WriteAllText(file, "")
            ' readBackupFile can give Nothing when there is no list yet, and then a new empty
            ' table is started.
            Dim dt As dstSettings03.TDBACKUPLISTDataTable = If(basSettings03.readBackupFile(), New dstSettings03.TDBACKUPLISTDataTable)
            ' The first field is the last 14 digits of Now.Ticks, so each call gets its own key.
            ' The version written is tm_Kihon's current VersionNmm, the same value
            ' BackupWritesTheFileAndItsListLine expects on a real backup line.
            dt.AddTDBACKUPLISTRow(Right(CStr(Now.Ticks), 14), Path.GetFileName(file), Path.GetDirectoryName(file), Now, CStr(Scalar("SELECT VersionNmm FROM tm_Kihon")))
            ' The whole table is written back, so the earlier lines stay and the new line is last.
            Assert.True(basSettings03.writeBackupFile(dt))
            Return file
        End Function

        ' frmSettings03 with the list row of vstrFile selected.
        Private Shared Function ShowBackupsSelecting(ByVal vstrFile As String) As frmSettings03
            Dim f As frmSettings03 = ShowPage(Of frmSettings03)()
            ' The loop starts after the fixed header rows. Setting Row selects a matching line; if
            ' several lines match, the last one wins, and if none matches the grid keeps its own
            ' selection.
            For i As Integer = f.grdIniBkup.Rows.Fixed To f.grdIniBkup.Rows.Count - 1
                If CStr(f.grdIniBkup.Rows(i).Item("FileName")) = Path.GetFileName(vstrFile) Then f.grdIniBkup.Row = i
            Next
            Return f
        End Function

        ' A fresh database is installed first from the install file sample, as the first start does.
        Private ReadOnly mstrTaxRate As String = Nothing

        ''' <summary>
        ''' xUnit makes a new instance for each test, so the rate is read and the installed database
        ''' checked before every test.
        ''' </summary>
        Public Sub New()
            ' The premises every later analysis copies are put back after each test.
            mstrTaxRate = CStr(Scalar("SELECT JikkouZeiRitu FROM tm_ZenteiJoken"))
            ' Any row in tm_Kihon means the database is already installed, and the install below
            ' runs only on a first start.
            If CInt(Scalar("SELECT COUNT(*) FROM tm_Kihon")) > 0 Then Return
            Directory.CreateDirectory("C:/RiskAnalysisInstTemp")
            ' The relative path climbs from the test output folder to RiskAnalysis/setup. True
            ' overwrites a copy left in C:/RiskAnalysisInstTemp, and that folder is deleted once
            ' InsertSystemInfo has run.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../RiskAnalysis/setup/RiskAnalysis.ini"), _
                      "C:/RiskAnalysisInstTemp/RiskAnalysis.ini", True)
            Assert.True(basSystemLogin.InsertSystemInfo())
            Directory.Delete("C:/RiskAnalysisInstTemp", True)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
            ' The UPDATE has no WHERE, so every tm_ZenteiJoken row gets back the rate read in New.
            db.DbConnect() : db.DbUpdate("UPDATE tm_ZenteiJoken SET JikkouZeiRitu = " & DBConvert.SetSQLNum(mstrTaxRate)) : db.DbDispose()
            Common.ptypParam = Nothing
            ' ToList copies the open-form list first, because disposing a form removes it from
            ' Application.OpenForms while the loop is still walking it.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
        End Sub

        <Fact>
        Public Sub OfficeInfoIsSavedAndShownInTheStatusPanel()
            ' The Ticks suffix makes the name unique, so the WHERE below finds only the row this
            ' test saved.
            Dim name As String = "事務所" & Now.Ticks
            Dim main As frmSystemMain = ShowTopMenu()
            ' Two windows are expected: the modal frmSettingsMain, whose page is edited and saved
            ' in the first step, and the save message, which OK answers inside that step.
            Answer(Sub() main.cmdSettingRiyosha.PerformClick(), _
                   OnPage(Of frmSettings01)(Sub(p)
                                                p.cboTaniKai.SelectedValue = "5"
                                                p.txtName.Text = name
                                                p.cmdSave.PerformClick()
                                            End Sub), OK)
            Assert.Equal("5", Scalar("SELECT TaniKaiCd FROM tm_Jimusho WHERE ObjNmsl = '" & name & "'"))
            ' The status panel must show the new name once the settings window closes.
            Assert.Equal(name, main.lblJimusho.Text)
        End Sub

        <Fact>
        Public Sub PremisesSaveTheTaxRateAndTheUnit()
            Dim main As frmSystemMain = ShowTopMenu()
            Answer(Sub() main.cmdSettingZentei.PerformClick(), _
                   OnPage(Of frmSettings02)(Sub(p)
                                                ' The rate is typed as text into numZeiritu, and the
                                                ' saved row must read back as 33.
                                                p.numZeiritu.Text = "33"
                                                p.cmdSave.PerformClick()
                                            End Sub), OK)
            ' The WHERE also checks that the saved row carries unit code '2', so one query covers
            ' both the rate and the unit.
            Assert.Equal(33D, CDec(Scalar("SELECT JikkouZeiRitu FROM tm_ZenteiJoken WHERE KinGakuTaniCd = '2'")))
            Assert.Equal("33%", main.lblJikkouZeiRitu.Text)
        End Sub

        <Fact>
        Public Sub FenraNorFoldersPickedInTheSearchDialogAreSaved()
            ' TrimEnd drops the trailing '/' from the temp path, so the value typed into the
            ' dialog is compared as it is.
            Dim dir As String = Path.GetTempPath().TrimEnd("/"c)
            Dim main As frmSystemMain = ShowTopMenu()
            ' Three windows come up in order. First is the settings window, where cmdPathNAVI
            ' opens frmSearchFenraNorPath and the page then saves. The search dialog is the second
            ' step and is answered while the first step is still running. The save message is
            ' answered by the final OK.
            Answer(Sub() main.cmdSettingFenraNor.PerformClick(), _
                   OnPage(Of frmSettings04)(Sub(p)
                                                p.cmdPathNAVI.PerformClick()
                                                p.cmdSave.PerformClick()
                                            End Sub), _
                   Sub(f)
                       DirectCast(f, frmSearchFenraNorPath).txtPath.Text = dir
                       DirectCast(f, frmSearchFenraNorPath).cmdOk.PerformClick()
                   End Sub, OK)
            Assert.Equal(dir, Scalar("SELECT NaviRenkeiDir FROM tm_FenraNorKankyo"))
            Assert.Equal("設定済み", main.lblFenraNor.Text)
            Dim dt As New dstSettings04.TMFENRANORKANKYODataTable          ' back to manual mode for the other tests
            Dim r As dstSettings04.TMFENRANORKANKYORow = dt.NewTMFENRANORKANKYORow()
            r.NxRenkeiDir = "" : r.NaviRenkeiDir = ""
            dt.Rows.Add(r)
            ' Save_Data writes one row with both folders empty. Its result is asserted so that a
            ' failed reset shows up in this test, not in a later one.
            Assert.True(basSettings04.Save_Data(dt))
        End Sub

        <Fact>
        Public Sub BackupWritesTheFileAndItsListLine()
            Dim f As frmSettings03 = ShowPage(Of frmSettings03)()
            ' The grid row count is taken before the backup to check that exactly one line is
            ' added.
            Dim rows As Integer = f.grdIniBkup.Rows.Count
            ' The backup dialog's AcceptButton takes the proposed file name, and the completion
            ' message gets OK.
            Answer(Sub() f.cmdIniBkup1.PerformClick(), Sub(d) DirectCast(d.AcceptButton, Button).PerformClick(), OK)
            ' readBackupFile gives the lines in stored order, so Last is the line this backup
            ' appended.
            Dim last As dstSettings03.TDBACKUPLISTRow = basSettings03.readBackupFile().Last()
            Assert.True(File.Exists(last.BackUpFileDir & "/" & last.BackUpFileName))
            Assert.Equal(Scalar("SELECT VersionNmm FROM tm_Kihon"), last.VersionNmm)
            ' The page's grid must show the new line without being reopened.
            Assert.Equal(rows + 1, f.grdIniBkup.Rows.Count)
            ' a file that exists in another folder, replaced when the user confirms
            Dim old As String = Path.Combine(Path.GetTempPath(), "settings" & Now.Ticks & ".bak")
            ' The file exists before the backup, so saving to it brings up the replace
            ' confirmation.
            File.WriteAllText(old, "")
            Threading.Thread.Sleep(1000)                                    ' list lines are keyed by the second
            Answer(Sub() f.cmdIniBkup1.PerformClick(), _
                   Sub(d)
                       ' Walks the dialog's tab order, starting from the form, until the name box
                       ' is reached. If no control ends with "_Risk.bak", GetNextControl
                       ' eventually gives Nothing, box.Text throws, and Answer reports that as a
                       ' failure.
                       Dim box As Control = d
                       Do Until box.Text.EndsWith("_Risk.bak")           ' the file name box holds the proposed name
                           box = d.GetNextControl(box, True)
                       Loop
                       box.Text = old
                       DirectCast(d.AcceptButton, Button).PerformClick()
                   End Sub, Sub(m) m.DialogResult = DialogResult.Yes, OK)
            Assert.Equal(Path.GetFileName(old), basSettings03.readBackupFile().Last().BackUpFileName)
            ' The empty file now has content, so the backup overwrote it rather than writing
            ' elsewhere.
            Assert.True(New FileInfo(old).Length > 0)
        End Sub

        <Fact>
        Public Sub RestoreBringsBackTheBackupAndDropsLaterChanges()
            Dim file As String = ListBackup(True)
            ' before is read after the backup, so it holds the value that the backup contains.
            Dim before As Object = Scalar("SELECT ObjNmsl FROM tm_Jimusho")
            Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
            ' This change is made after the backup, and the restore must undo it.
            db.DbConnect() : db.DbUpdate("UPDATE tm_Jimusho SET ObjNmsl = 'バックアップ後'") : db.DbDispose()
            Dim f As frmSettings03 = ShowBackupsSelecting(file)
            ' Exactly two windows must come up, both answered OK, because Answer fails when the
            ' count of windows differs from the count of steps.
            Answer(Sub() f.cmdIniBkup2.PerformClick(), OK, OK)
            Assert.Equal(before, Scalar("SELECT ObjNmsl FROM tm_Jimusho"))
        End Sub

        <Fact>
        Public Sub DeleteRemovesTheFileAndItsListLine()
            ' An empty file is enough here, since delete only has to remove the file and its list
            ' line.
            Dim file As String = ListBackup(False)
            Dim f As frmSettings03 = ShowBackupsSelecting(file)
            Answer(Sub() f.cmdIniBkup3.PerformClick(), OK, OK)
            Assert.False(IO.File.Exists(file))
            Assert.DoesNotContain(basSettings03.readBackupFile(), Function(r) r.BackUpFileName = Path.GetFileName(file))
        End Sub

        <Fact>
        Public Sub RestoreIsRefusedWhileAnAnalysisIsOpen()
            Dim file As String = ListBackup(True)
            Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
            db.DbConnect() : db.DbUpdate("UPDATE tm_Jimusho SET ObjNmsl = '開いたまま'") : db.DbDispose()
            Dim f As frmSettings03 = ShowBackupsSelecting(file)
            ' An array holding one FormParams stands for an open analysis. The restore must then
            ' leave the change made after the backup in place, while still showing two windows.
            Common.ptypParam = {New FormParams}
            Answer(Sub() f.cmdIniBkup2.PerformClick(), OK, OK)
            Assert.Equal("開いたまま", Scalar("SELECT ObjNmsl FROM tm_Jimusho"))
        End Sub

        <Fact>
        Public Sub OfficeNameAddressAndPhoneAreRequired()
            Dim f As frmSettings01 = ShowPage(Of frmSettings01)()
            ' The three columns are joined with SQL || into one value, so one comparison covers
            ' all of them.
            Dim saved As String = CStr(Scalar("SELECT ObjNmsl || Addr1Memo || TelNoNmm FROM tm_Jimusho"))
            For Each tb As Control In New Control() {f.txtName, f.txtAddr1, f.txtTelNo}
                Dim old As String = tb.Text
                ' Each required box is blanked in turn to a single space, which tests that
                ' whitespace counts as empty. The other boxes keep their values, and the box is
                ' put back before the next pass, so each save has exactly one blank field and
                ' shows one message.
                tb.Text = " "
                Answer(Sub() f.cmdSave.PerformClick(), OK)
                tb.Text = old
            Next
            Assert.Equal(saved, Scalar("SELECT ObjNmsl || Addr1Memo || TelNoNmm FROM tm_Jimusho"))
        End Sub

        <Fact>
        Public Sub EmptyOrOutOfRangeTaxRateIsNotSaved()
            Dim f As frmSettings02 = ShowPage(Of frmSettings02)()
            Dim saved As Decimal = CDec(Scalar("SELECT JikkouZeiRitu FROM tm_ZenteiJoken"))
            f.numZeiritu.Text = ""
            Answer(Sub() f.cmdSave.PerformClick(), OK)
            Assert.Equal(saved, CDec(Scalar("SELECT JikkouZeiRitu FROM tm_ZenteiJoken")))
            ' 150 is out of range. The assertion only checks that the stored rate stays at most
            ' 100, so a refused save and a capped value both pass.
            f.numZeiritu.Text = "150"
            Answer(Sub() f.cmdSave.PerformClick(), OK)
            Assert.True(CDec(Scalar("SELECT JikkouZeiRitu FROM tm_ZenteiJoken")) <= 100D)
        End Sub

        <Fact>
        Public Sub FenraNorFolderThatDoesNotExistIsRefused()
            Dim f As frmSettings04 = ShowPage(Of frmSettings04)()
            f.txtPathNX.Text = "/no/such/folder"
            Answer(Sub() f.cmdSave.PerformClick(), OK)
            ' One message is answered, and no row may hold the folder that does not exist.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tm_FenraNorKankyo WHERE NxRenkeiDir = '/no/such/folder'")))
        End Sub

    End Class

End Namespace
