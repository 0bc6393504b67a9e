Option Explicit On

Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid

Public Class frmSettings03

#Region " 宣言セクション "
    ''' <summary>
    ''' Database name parsed from the connection string in Load and passed to the backup and restore
    ''' calls; Load closes the form if it stays empty.
    ''' </summary>
    Private mstrDBName As String = String.Empty

    ''' <summary>
    ''' Version of the current data, read from the first TMKIHON row; it is stamped onto each new
    ''' backup entry, and DispBackUp uses it to hide entries made under any other version.
    ''' </summary>
    Dim mstrVersionNmm As String = String.Empty

    ''' <summary>機能ID</summary>
    Private Const mcstrFunctionID As String = "Settings"

    ''' <summary>デフォルト値保存ファイル名(メニューより情報取得)</summary>
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

#End Region

#Region "フォームロード"

    ''' <summary> フォームロード時処理 </summary>
    Private Sub frmSettings03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Exceptions thrown here are logged and close the form, so a missing database name or
        ' version row never leaves a half-set-up form on screen.
        Try

            Dim sqlCon As New SqlConnection
            Dim intPosS As Integer = 0
            Dim intPosSemiColon As Integer = 0
            Dim arlSystemDate As New ArrayList


            ''バックアップ一覧設定------------------------------------------------------------------------------
            '列ヘッダーカラー
            grdIniBkup.Styles.Fixed.BackColor = SetLabelBackColor()
            grdIniBkup.Styles.Fixed.ForeColor = SetLabelForeColor()
            '行背景色
            grdIniBkup.Styles.Highlight.BackColor = SetSectionColor01()

            'セクションカラー
            lblOperationMark.BackColor = SetSectionColor01()

            'フォントカラー
            lblOperation.ForeColor = SetSectionColor01()

            ''ボタンイメージ
            SetButtonImage()

            Dim dtbKhn As dstInfoKihon.TMKIHONDataTable = New dstInfoKihon.TMKIHONDataTable()
            ' A False from Select_tmKihon leaves Load early without closing the form, and the
            ' database name stays empty.
            If Not InfoKihon.Select_tmKihon(dtbKhn) Then Exit Sub

            ' Indexing row 0 throws on an empty table, which the Catch below turns into a logged
            ' error and a closed form.
            mstrVersionNmm = dtbKhn(0).VersionNmm

            Dim appConnectionString As String = "Data Source = .\SQLANALYSIS;Initial Catalog = RiskAnalysis;User ID = RiskUser;Password = YOUR_PASSWORD"
            ' Splitting on ";" yields pieces such as "Initial Catalog = RiskAnalysis"; the first
            ' piece holding that key is cut after its "=" and trimmed, giving "RiskAnalysis".
            Dim temp() As String = appConnectionString.Split(New String() {";"}, StringSplitOptions.None)
            For i As Integer = 0 To temp.Length - 1
                intPosS = temp(i).IndexOf("Initial Catalog")
                If intPosS <> -1 Then
                    intPosSemiColon = temp(i).IndexOf("=")
                    If intPosSemiColon <> -1 Then
                        mstrDBName = temp(i).Substring(intPosSemiColon + 1).Trim
                        Exit For
                    End If
                End If
            Next

            If String.IsNullOrEmpty(mstrDBName) Then
                Throw New Exception("AppConfigよりデータベース名称を取得できません。")
            End If

            Me.Refresh()

        Catch ex As Exception

            ShowExErrorMsg(ex)               'キャッチした例外をロギングする
            Me.Close()

        End Try
    End Sub

    ''' <summary>
    ''' Shown runs after Load, so the list is filled only when the version filter in mstrVersionNmm
    ''' is already known.
    ''' </summary>
    Private Sub frmSettings03_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            ''--------------------------------------------------------------------------------------------
            ' バックアップ情報を表示
            DispBackUp()

            'ツールチップの設定
            setToolTip()

            cmdIniBkup1.Focus()

            ' Tab then Shift+Tab are queued to the focused button, moving focus forward and
            ' straight back onto cmdIniBkup1.
            SendKeys.Send("{TAB}")
            SendKeys.Send("+{TAB}")


            Me.Refresh()

        Catch ex As Exception
            ShowExErrorMsg(ex)
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The backup is written into the temporary folder first, then moved to the place the user
    ''' chose, recorded in the list file and shown by redrawing the grid.
    ''' </summary>
    Private Sub cmdIniBkup1_Click(sender As System.Object, e As System.EventArgs) Handles cmdIniBkup1.Click

        Dim strFileName As String = String.Empty
        Dim strDirPath As String = String.Empty
        Dim strBkupDirName As String = String.Empty
        Dim strBkupDir As String = String.Empty
        Dim strOutFilNm As String = String.Empty

        Dim dtbBackupFile As New dstSettings03.TDBACKUPLISTDataTable

        Try

            Dim appSetting As System.Collections.Specialized.NameValueCollection = System.Configuration.ConfigurationManager.AppSettings
            If appSetting.Count < 2 Then Throw New Exception("AppConfigより一時フォルダ名称を取得できません。")
            ' The list is rebuilt from the grid, hidden rows included, so entries of other
            ' versions survive when the file is rewritten below.
            If Not getGridData(dtbBackupFile) Then Exit Sub

            strBkupDirName = appSetting(1)
            ' Substring(0, 3) keeps the drive root of the startup path: with "C:\Tools\Risk" and a
            ' setting of "Bkup" the folder is "C:\Bkup". The second appSettings entry is taken by
            ' position, which the Count check above guards.
            strBkupDir = Application.StartupPath.Substring(0, 3) + strBkupDirName

            If Not System.IO.Directory.Exists(strBkupDir) Then
                System.IO.Directory.CreateDirectory(strBkupDir)
            End If

            ' Windows ACLs exist only on Windows (Mono elsewhere throws PlatformNotSupportedException).
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            ' ContainerInherit without ObjectInherit carries this rule to subfolders but not to
            ' the files inside them.
            Dim dirinfo As New System.IO.DirectoryInfo(strBkupDir)
            Dim ds As System.Security.AccessControl.DirectorySecurity = dirinfo.GetAccessControl()
            ' Only the service of the SQL Server instance in DBAccess's connection strings (.\SQLANALYSIS),
            ' which writes and reads the .bak files here, is given the folder.
            Dim fs As New System.Security.AccessControl.FileSystemAccessRule("NT SERVICE\MSSQL$SQLANALYSIS", _
                System.Security.AccessControl.FileSystemRights.FullControl, _
                System.Security.AccessControl.InheritanceFlags.ContainerInherit, _
                System.Security.AccessControl.PropagationFlags.None, _
                System.Security.AccessControl.AccessControlType.Allow)
            ds.AddAccessRule(fs)
            dirinfo.SetAccessControl(ds)
            End If

            Dim OpenFileDialog As New SaveFileDialog

            With OpenFileDialog
                ' The default name is a 14-digit timestamp plus "_Risk.bak"; only the chosen file
                ' name and folder are used from the dialog.
                .FileName = Now.ToString("yyyyMMddHHmmss") + "_Risk.bak"
                .InitialDirectory = strBkupDir
                .Filter = "bakファイル|*.bak|すべてのファイル|*.*"
                .FilterIndex = 1
                .Title = "保存先のフォルダを選択してください"
                .RestoreDirectory = True
                .OverwritePrompt = True
                .CheckPathExists = True
            End With

            Dim strSelectedFileName As String

            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

                strSelectedFileName = System.IO.Path.GetFileName(OpenFileDialog.FileName)
                strFileName = System.IO.Path.GetDirectoryName(OpenFileDialog.FileName)

                ' The database is told to write into the temporary folder, not into the folder
                ' chosen in the dialog.
                strOutFilNm = strBkupDir + "\" + strSelectedFileName

                If Not funcCreateBackup(strOutFilNm, mstrDBName) Then Exit Sub

                ' File.Move fails when the target exists, so a file the user agreed to overwrite
                ' is deleted first; the path check skips this when the chosen place is the
                ' temporary folder itself, where the new backup already sits.
                If Not strOutFilNm.Equals(strFileName + "\" + strSelectedFileName, StringComparison.OrdinalIgnoreCase) AndAlso _
                    System.IO.File.Exists(strFileName + "\" + strSelectedFileName) Then
                    System.IO.File.Delete(strFileName + "\" + strSelectedFileName)
                End If
                System.IO.File.Move(strOutFilNm, strFileName + "\" + strSelectedFileName)

                With dtbBackupFile
                    Dim intNewRow As dstSettings03.TDBACKUPLISTRow = .NewTDBACKUPLISTRow()
                    ' ObjCd is the current time to the second, so two backups made within one
                    ' second get the same code.
                    intNewRow.ObjCd = Now.ToString("yyyyMMddHHmmss")
                    intNewRow.BackUpFileName = strSelectedFileName
                    intNewRow.BackUpFileDir = strFileName
                    ' The round trip through a string drops the fractions of a second from the
                    ' stored date.
                    intNewRow.BackUpFileYmd = CDate(Now.ToString())
                    intNewRow.VersionNmm = mstrVersionNmm

                    .Rows.Add(intNewRow)

                End With

                ' If the list cannot be saved, the success message and the redraw are skipped,
                ' while the moved .bak file stays where it is.
                If Not writeBackupFile(dtbBackupFile) Then Exit Sub

                MessageBox.Show("データベースのバックアップは正常に終了しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

            End If


            DispBackUp()

            grdIniBkup.Focus()

            Exit Sub

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Each selected backup is copied into the temporary folder and the database is restored from
    ''' that copy.
    ''' </summary>
    Private Sub cmdIniBkup2_Click(sender As System.Object, e As System.EventArgs) Handles cmdIniBkup2.Click

        Dim strDBBakupFile As String = String.Empty
        Dim strFilNm As String = String.Empty
        Dim strSetDir As String = String.Empty
        Dim strFilePath As String = String.Empty
        Dim strTmpFilePath As String = String.Empty

        Try
            ' A grid holding only its fixed header rows has nothing to restore.
            If grdIniBkup.Rows.Count = grdIniBkup.Rows.Fixed() Then Exit Sub
            If MessageBox.Show("データ復元を開始します。よろしいですか。", "リスク分析シミュレーション", MessageBoxButtons.OKCancel, _
            MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Cancel Then Exit Sub

            ' Restore is refused with an error while ptypParam is set.
            If Not ptypParam Is Nothing Then Throw New Exception("ファイルが起動しているためデータ復元できません。")

            Dim appSetting As System.Collections.Specialized.NameValueCollection = System.Configuration.ConfigurationManager.AppSettings
            If appSetting.Count < 2 Then Throw New Exception("AppConfigより一時フォルダ名称を取得できません。")

            strSetDir = appSetting(1)

            ' The loop reads each row's Selected flag while the grid is in ListBox mode; Row mode
            ' is set back once the loop ends.
            grdIniBkup.SelectionMode = SelectionModeEnum.ListBox
            For i As Integer = grdIniBkup.Rows.Fixed To grdIniBkup.Rows.Count() - 1
                If Not grdIniBkup.Rows(i).Selected Then Continue For

                With grdIniBkup.Rows(i)
                    strFilePath = .Item("DirPath").ToString().Trim + "\" + .Item("FileName").ToString().Trim
                    strDBBakupFile = .Item("FileName").ToString().Trim

                    ' A missing file gives an error message and the loop moves on to the next
                    ' selected row.
                    If System.IO.File.Exists(strFilePath) Then

                        strFilNm = Application.StartupPath.Substring(0, 3) + strSetDir

                        If Not System.IO.Directory.Exists(strFilNm) Then
                            System.IO.Directory.CreateDirectory(strFilNm)
                        End If

                        ' When the backup already lives in the temporary folder no copy is made;
                        ' otherwise File.Copy, which does not overwrite, throws if a file of that
                        ' name is already there.
                        strTmpFilePath = strFilNm + "\" + strDBBakupFile

                        ''同一フォルダ内のファイルをバックアップフォルダにコピーする際に、ファイルを同一にならないようにする
                        If Not strFilePath.Equals(strTmpFilePath) Then
                            System.IO.File.Copy(strFilePath, strTmpFilePath)
                        End If

                        If funcRestoreBackup(strTmpFilePath, mstrDBName) Then
                            MessageBox.Show("データベースのリストアは正常に終了しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                        End If
                    Else

                        MessageBox.Show("対象のバックアップファイルは存在しません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End With

            Next
            grdIniBkup.SelectionMode = SelectionModeEnum.Row
            DispBackUp()
            grdIniBkup.Focus()
            Exit Sub

        Catch ex As Exception
            ShowExErrorMsg(ex)
        Finally
            ' Deletes the temporary copy made for the last row handled, and the path comparison
            ' keeps the source backup itself from being deleted.
            If Not strFilePath.Equals(strTmpFilePath) AndAlso System.IO.File.Exists(strTmpFilePath) Then
                System.IO.File.Delete(strTmpFilePath)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Only the first selected row is handled: its file is deleted, its grid row removed, and the
    ''' list file rewritten from the rows that remain.
    ''' </summary>
    Private Sub cmdIniBkup3_Click(sender As System.Object, e As System.EventArgs) Handles cmdIniBkup3.Click
        Dim strObjCd As String = String.Empty
        Dim strBkupFilePath As String = String.Empty
        Dim blnCheck As Boolean = False

        Dim dtbBackupFile As New dstSettings03.TDBACKUPLISTDataTable

        Try

            If grdIniBkup.Rows.Count() = grdIniBkup.Rows.Fixed() Then Exit Sub
            If MessageBox.Show("バックアップファイルを削除します。よろしいですか。", "リスク分析シミュレーション", MessageBoxButtons.OKCancel, _
            MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Cancel Then Exit Sub

            grdIniBkup.SelectionMode = SelectionModeEnum.ListBox
            For i As Integer = grdIniBkup.Rows.Fixed() To grdIniBkup.Rows.Count - 1
                If grdIniBkup.Rows(i).Selected Then
                    With grdIniBkup.Rows(i)
                        strObjCd = .Item("ObjCd").ToString().Trim
                        strBkupFilePath = .Item("DirPath").ToString().Trim + "\" + .Item("FileName").ToString().Trim
                    End With

                    If System.IO.File.Exists(strBkupFilePath) Then
                        System.IO.File.Delete(strBkupFilePath)
                    End If

                    ' The row is removed before getGridData runs, so the rewritten list no longer
                    ' contains it.
                    grdIniBkup.Rows.Remove(i)

                    If Not getGridData(dtbBackupFile) Then Exit Sub
                    If Not writeBackupFile(dtbBackupFile) Then Exit Sub

                    blnCheck = True
                    Exit For

                End If
            Next

            ' With no selected row nothing is deleted, and there is neither message nor redraw.
            If blnCheck Then
                DispBackUp()
                MessageBox.Show("対象のバックアップファイルを削除しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If

            grdIniBkup.SelectionMode = SelectionModeEnum.Row

            grdIniBkup.Focus()

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub


#End Region

#Region "ローカルファンクション"

    ''' <summary>
    ''' The grid is cut back to its fixed rows and refilled from readBackupFile; a Nothing result
    ''' leaves it with headers only.
    ''' </summary>
    Private Sub DispBackUp()

        Try
            grdIniBkup.Rows.Count = grdIniBkup.Rows.Fixed

            Dim dtbBakFile As dstSettings03.TDBACKUPLISTDataTable = readBackupFile()
            If dtbBakFile Is Nothing Then Exit Sub

            For i As Integer = 0 To dtbBakFile.Rows.Count() - 1
                Dim r As C1.Win.C1FlexGrid.Row = grdIniBkup.Rows.Add()
                r.Item("ObjCd") = dtbBakFile(i).ObjCd
                r.Item("FileName") = dtbBakFile(i).BackUpFileName
                r.Item("DirPath") = dtbBakFile(i).BackUpFileDir
                r.Item("Ymd") = dtbBakFile(i).BackUpFileYmd
                r.Item("VersionNmm") = dtbBakFile(i).VersionNmm

                ' Rows of another version are hidden, not dropped, so getGridData still copies
                ' them back into the saved list.
                If Not mstrVersionNmm.Equals(dtbBakFile(i).VersionNmm) Then
                    r.Visible = False
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Copies every grid row from index 1 down, visible or hidden, reading columns 0 to 4 as code,
    ''' file name, folder, date and version; starting at 1 means it expects exactly one fixed row.
    ''' It returns True whenever it finishes, and failures come out as exceptions.
    ''' </summary>
    Private Function getGridData(ByRef rdtBackupFile As dstSettings03.TDBACKUPLISTDataTable) As Boolean

        Try
            With rdtBackupFile
                For i As Integer = 1 To grdIniBkup.Rows.Count - 1

                    Dim intNewRow As dstSettings03.TDBACKUPLISTRow = rdtBackupFile.NewTDBACKUPLISTRow()
                    With intNewRow
                        .ObjCd = CStr(grdIniBkup.Cols(0)(i))
                        .BackUpFileName = CStr(grdIniBkup.Cols(1)(i))
                        .BackUpFileDir = CStr(grdIniBkup.Cols(2)(i))
                        ' CDate throws on a cell that holds no date, which the callers log through
                        ' ShowExErrorMsg.
                        .BackUpFileYmd = CDate(grdIniBkup.Cols(3)(i))
                        .VersionNmm = CStr(grdIniBkup.Cols(4)(i))
                    End With
                    .Rows.Add(intNewRow)
                Next

            End With

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function


    ''' <summary>
    ''' Button tips are set once here; the grid tip text is kept in column 0's UserData and applied
    ''' only while the mouse is over a cell.
    ''' </summary>
    Private Sub setToolTip()
        Try
            With ToolTip1
                .SetToolTip(cmdIniBkup1, GetToolTipText("Settings.Txt08", "1").Trim)
                .SetToolTip(cmdIniBkup2, GetToolTipText("Settings.Txt09", "1").Trim)
                .SetToolTip(cmdIniBkup3, GetToolTipText("Settings.Txt10", "1").Trim)
            End With
            grdIniBkup.Cols(0).UserData = GetToolTipText("Settings.Txt07", "1").Trim
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub cmdIniBkup1_MouseEnter(sender As Object, e As EventArgs) Handles cmdIniBkup1.MouseEnter
        Try

            ' The setting text is converted through Decimal to the Integer delay in milliseconds;
            ' text that is not numeric throws and is only logged.
            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText("Settings.Sec08", "1")))

        Catch ex As Exception
            ShowExErrorMsg(ex)    'キャッチした例外をロギングする
        End Try
    End Sub

    Private Sub cmdIniBkup2_MouseEnter(sender As Object, e As EventArgs) Handles cmdIniBkup2.MouseEnter
        Try

            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText("Settings.Sec09", "1")))

        Catch ex As Exception
            ShowExErrorMsg(ex)    'キャッチした例外をロギングする
        End Try
    End Sub
    Private Sub cmdIniBkup3_MouseEnter(sender As Object, e As EventArgs) Handles cmdIniBkup3.MouseEnter
        Try

            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText("Settings.Sec10", "1")))

        Catch ex As Exception
            ShowExErrorMsg(ex)    'キャッチした例外をロギングする
        End Try
    End Sub
    ''' <summary>
    ''' Two MouseLeave handlers are wired to the same buttons and both run. This one restores the
    ''' default delay, and switching Active off and on dismisses a tip that is already showing.
    ''' </summary>
    Private Sub control_MouseLeave(sender As Object, e As EventArgs) Handles cmdIniBkup1.MouseLeave, cmdIniBkup2.MouseLeave, cmdIniBkup3.MouseLeave
        Try

            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText(mcstrDefaultValue, "1")))

            ToolTip1.Active = False
            ToolTip1.Active = True

        Catch ex As Exception
            ShowExErrorMsg(ex)    'キャッチした例外をロギングする
        End Try
    End Sub

    ''' <summary>
    ''' Every cell shows the same text, taken from column 0's UserData.
    ''' </summary>
    Private Sub grdTeianPrint_MouseEnterCell(sender As Object, e As RowColEventArgs) Handles grdIniBkup.MouseEnterCell
        Try

            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText("Settings.Sec07", "1")))

            Dim str As String = CStr(grdIniBkup.Cols(0).UserData)
            ToolTip1.SetToolTip(grdIniBkup, str)

        Catch ex As Exception
            ShowExErrorMsg(ex)    'キャッチした例外をロギングする
        End Try
    End Sub

    Private Sub grdTeianPrint_MouseLeaveCell(sender As Object, e As RowColEventArgs) Handles grdIniBkup.MouseLeaveCell
        Try

            ToolTip1.AutoPopDelay = CInt(CDec(GetToolTipText(mcstrDefaultValue, "1")))

            ' Clearing the text stops the grid tip from appearing while the pointer is outside the
            ' cells.
            ToolTip1.SetToolTip(grdIniBkup, "")

            ToolTip1.Active = False
            ToolTip1.Active = True

        Catch ex As Exception
            ShowExErrorMsg(ex)    'キャッチした例外をロギングする
        End Try
    End Sub

    ''' <summary>
    ''' All three buttons start with the "off" image; the mouse handlers below swap it.
    ''' </summary>
    Private Sub SetButtonImage()

        ''バックアップ一覧設定------------------------------------------------------------------------------
        'ボタンイメージをセット                   
        cmdIniBkup1.BackgroundImage = My.Resources.button_1_off
        cmdIniBkup2.BackgroundImage = My.Resources.button_1_off
        cmdIniBkup3.BackgroundImage = My.Resources.button_1_off

    End Sub

    Private Sub Button_MouseLeave(sender As Object, e As EventArgs) _
                                    Handles cmdIniBkup1.MouseLeave, cmdIniBkup2.MouseLeave, cmdIniBkup3.MouseLeave
        ' sender is used late-bound as Object; these handlers are wired only to the three buttons,
        ' each of which has a BackgroundImage.
        Try
            '元に戻してください
            sender.BackgroundImage = My.Resources.button_1_off
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    Private Sub Button_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
                                    Handles cmdIniBkup1.MouseMove, cmdIniBkup2.MouseMove, cmdIniBkup3.MouseMove

        ' Set on every mouse move over a button, so the "on" image stays while the pointer is
        ' there until MouseLeave puts back the "off" image.
        Try
            'BackgroundImage
            sender.BackgroundImage = My.Resources.button_1_on

            'MouseMoveの間は、上記が動く。

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

#End Region
    
End Class
