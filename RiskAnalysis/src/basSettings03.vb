Imports RiskAnalysis.basDefine01
Imports System
Imports System.Linq
Imports System.Drawing
Imports System.Threading
Imports System.Configuration
Imports System.Windows.Forms
Imports System.Collections.Specialized
Imports System.Text
Imports C1.Win.C1FlexGrid
Imports System.IO
Imports System.IO.Compression
Imports System.Data.SqlClient
Imports System.Security.AccessControl

''' <summary>
''' データベース構成設定 
''' 共通処理クラス
''' </summary>
Module basSettings03

#Region "定数"
    ' ************************************************************************************************
    ' 定数定義
    ' ************************************************************************************************
    'バックアップファイルリスト
    Private Const cstrBackupFile As String = "RiskAnalysisBackUpList.txt"

#End Region

#Region "内部変数"
    ' ************************************************************************************************
    ' 内部変数宣言
    ' ************************************************************************************************
    '文字列エンコードを定義
    Private sjisEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

#End Region

#Region "列挙体"
    ' ************************************************************************************************
    ' 列挙体定義
    ' ************************************************************************************************
    'データベース構成一覧のインデックス
    Public Enum GridClmn As Integer
        ''' <summary>
        ''' The members take the values 0 to 4 in declaration order, so Cd is 0 and Ver is 4. This
        ''' is the same order as the five tab-separated fields of each line in the backup list file
        ''' handled below.
        ''' </summary>
        Cd                  'コード列
        Nm                  '名称列
        Dir                 'ディレクトリ
        Ymd                 'バックアップ日
        Ver                 'バージョン
    End Enum

#End Region

#Region "公開関数"

    ''' <summary>
    ''' Opens a connection with DbConnect, builds a BACKUP DATABASE statement and runs it through
    ''' DbUpdate. On any exception the error is shown and False is returned. The connection is
    ''' disposed in Finally on both paths, and the returned count is not examined.
    ''' </summary>
    Public Function funcCreateBackup(ByVal vstrFilePath As String, ByVal vstrDBName As String) As Boolean
        Dim objDBAccess As DBAccess
        Dim SQL As New System.Text.StringBuilder
        Dim lngRecordCount As Integer


        objDBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try

            objDBAccess.DbConnect()

            ' 実行SQL作成
            SQL.Append(" BACKUP DATABASE ")
            ' The database name is bracket-quoted with every closing bracket doubled, so a name
            ' such as a]b becomes [a]]b] and cannot end the identifier early.
            SQL.Append("[" & vstrDBName.Replace("]", "]]") & "]")
            SQL.Append(" TO DISK = ")
            ' SQL Server resolves a TO DISK path on the server side, so the path must be reachable
            ' from the SQL Server instance, not just from this process.
            SQL.Append(DBConvert.SetSQLStr(vstrFilePath))
            ' WITH INIT overwrites any backup sets already in the target file instead of appending
            ' to them.
            SQL.Append(" WITH INIT ")

            ' バックアップを行う
            lngRecordCount = objDBAccess.DbUpdate(SQL.ToString)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            Return False
        Finally
            objDBAccess.DbDispose()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Uses the Master variants of connect and update rather than the ordinary ones, because
    ''' RESTORE cannot replace a database while the session is using it. Errors are shown and False
    ''' is returned, the same as in funcCreateBackup.
    ''' </summary>
    Public Function funcRestoreBackup(ByVal vstrFilePath As String, ByVal vstrDBName As String) As Boolean
        Dim objDBAccess As DBAccess
        Dim SQL As New System.Text.StringBuilder
        Dim lngRecordCount As Integer

        objDBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try

            objDBAccess.DbConnectMaster()

            'リストアを行う
            SQL.Append(" RESTORE DATABASE ")
            SQL.Append("[" & vstrDBName.Replace("]", "]]") & "]")
            SQL.Append(" FROM DISK = ")
            SQL.Append(DBConvert.SetSQLStr(vstrFilePath))
            ' The MOVE clauses relocate the logical files RiskAnalysis and RiskAnalysis_log to
            ' fixed physical paths. These logical names must exist in the backup set, or the
            ' restore fails.
            SQL.Append(" WITH MOVE 'RiskAnalysis' TO 'C:\Program Files (x86)\Microsoft SQL Server\MSSQL11.SQLANALYSIS\MSSQL\DATA\RiskAnalysis.mdf', ")
            SQL.Append(" MOVE 'RiskAnalysis_log' TO 'C:\Program Files (x86)\Microsoft SQL Server\MSSQL11.SQLANALYSIS\MSSQL\DATA\RiskAnalysis_log.ldf', ")
            ' REPLACE lets the restore overwrite an existing database of the same name.
            SQL.Append(" REPLACE ")

            lngRecordCount = objDBAccess.DbUpdateMaster(SQL.ToString)

        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
            Return False
        Finally
            objDBAccess.DbDispose()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' バックアップファイルリストを読み込む
    ''' </summary>
    Public Function readBackupFile() As dstSettings03.TDBACKUPLISTDataTable

        ' Returns Nothing when the list file does not exist, so callers must check for Nothing
        ' before using the table. Otherwise it returns one row for each line that has at least
        ' four tab-separated fields.
        Dim strReadLine As String = String.Empty
        Dim alData As New ArrayList
        Dim dtBackupFile As New dstSettings03.TDBACKUPLISTDataTable

        Dim strTmpDir As String = String.Empty
        Dim strTmpDirFullPath As String = String.Empty

        Try

            '一時フォルダ名称を取得する
            Dim tmpSetArea As NameValueCollection = ConfigurationManager.AppSettings
            ' The folder setting is read by position (the second appSettings entry), not by key,
            ' so reordering the config entries changes which folder is used.
            If tmpSetArea.Count < 2 Then
                Throw New Exception("AppConfigより一時フォルダ名称を取得できません。")
            End If

            strTmpDir = tmpSetArea(1)

            '一時フォルダのフルパスを取得する(アプリケーションのドライブを含めた形)を作成(以降常時この形で使用する)
            strTmpDirFullPath = Application.StartupPath.Substring(0, 3) & strTmpDir

            ' Substring(0, 3) keeps only the drive root of the startup path, and the configured
            ' folder is appended to it. For example, D:\App\Bin with a setting of Tmp gives
            ' D:\Tmp.
            If Not File.Exists(strTmpDirFullPath & "\" & cstrBackupFile) Then

                '読込データがない場合は終了
                Return Nothing
            End If

            '開いているファイルをListのオブジェクトへロードする
            Using ts As System.IO.StreamReader = New System.IO.StreamReader(strTmpDirFullPath & "\" & cstrBackupFile, sjisEnc)
                ' The whole file is read into alData before any parsing, using the same Shift_JIS
                ' encoding that writeBackupFile writes with.
                strReadLine = ts.ReadLine
                'ReadLineは最終行に到達した場合、NULL値を返す
                Do While Not strReadLine Is Nothing
                    '読み込んだ1行をコレクションに追加
                    alData.Add(strReadLine)
                    'ファイルを1行ずつ読み込む
                    strReadLine = ts.ReadLine

                Loop

            End Using

            For i = 0 To alData.Count - 1

                Dim drReadRow As dstSettings03.TDBACKUPLISTRow = dtBackupFile.NewTDBACKUPLISTRow()

                ' StringSplitOptions.None keeps empty fields, so X<tab>Y<tab><tab>Z still yields
                ' four items with an empty third field, and field positions stay aligned.
                Dim strSplitData() As String = alData.Item(i).ToString.Split(New String() {vbTab}, StringSplitOptions.None)


                ' Lines with fewer than four fields are skipped silently, and any fields after the
                ' fifth are ignored.
                If strSplitData.Length >= 4 Then   'タブ区切り4つ以上

                    With drReadRow
                        .ObjCd = strSplitData(0)
                        .BackUpFileName = strSplitData(1)
                        .BackUpFileDir = strSplitData(2)
                        ' CDate parses using the current culture. An unparsable date throws, and
                        ' the exception is rethrown by the Catch below, so no table is returned.
                        .BackUpFileYmd = CDate(strSplitData(3))

                        '5列目がない場合（バージョン）
                        If strSplitData.Length < 5 Then
                            ' A line without a version field gets an empty string, so the next
                            ' write produces an empty fifth field.
                            .VersionNmm = String.Empty
                        Else
                            .VersionNmm = strSplitData(4)
                        End If
                    End With

                    dtBackupFile.Rows.Add(drReadRow)

                End If

            Next i

            Return dtBackupFile

        Catch ex As Exception

            '例外が発生した時の処理
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' バックアップファイルリストへ書き込む
    ''' </summary>
    Public Function writeBackupFile(ByVal vdtBackupFile As dstSettings03.TDBACKUPLISTDataTable) As Boolean

        Try

            Dim alData As New ArrayList
            ' The array bound is Count - 1, so a table with zero rows gives an empty array and the
            ' file is rewritten empty.
            Dim strArray(vdtBackupFile.Rows.Count - 1) As String
            Dim strTmpDir As String = String.Empty
            Dim strTmpDirFullPath As String = String.Empty

            '一時フォルダ名称を取得する
            Dim tmpSetArea As NameValueCollection = ConfigurationManager.AppSettings
            If tmpSetArea.Count < 2 Then
                Throw New Exception("AppConfigより一時フォルダ名称を取得できません。")
            End If

            strTmpDir = tmpSetArea(1)

            '一時フォルダのフルパスを取得する(アプリケーションのドライブを含めた形)を作成(以降常時この形で使用する)
            strTmpDirFullPath = Application.StartupPath.Substring(0, 3) & strTmpDir

            'ファイルへ書き込む
            '意味ありげだが、リストで書き込まるための用意
            For i = 0 To vdtBackupFile.Rows.Count - 1
                ' Each row is joined with tabs in the same field order that readBackupFile
                ' expects, and every line gets five fields. The date is turned into text by
                ' implicit conversion, so the CDate call in readBackupFile needs the same culture
                ' to read it back.
                alData.Add(vdtBackupFile.Item(i).ObjCd & vbTab & _
                           vdtBackupFile.Item(i).BackUpFileName & vbTab & _
                           vdtBackupFile.Item(i).BackUpFileDir & vbTab & _
                           vdtBackupFile.Item(i).BackUpFileYmd & vbTab & _
                           vdtBackupFile.Item(i).VersionNmm _
                           )
                strArray(i) = alData.Item(i).ToString
            Next i

            '書き込み後に権限を付与するための処理
            Dim blnExistFlg As Boolean = False
            ' Existence is checked before writing because WriteAllLines creates the file. The flag
            ' is True when the file did not exist yet, so only a newly created file gets the extra
            ' access rule.
            If Not File.Exists(strTmpDirFullPath & "\" & cstrBackupFile) Then
                blnExistFlg = True
                'ファイルが存在しない場合は権限をつけてあげる

            End If

            ' WriteAllLines replaces the entire contents of the file with the lines in strArray.
            File.WriteAllLines(strTmpDirFullPath & "\" & cstrBackupFile, strArray, sjisEnc)

            ' Windows ACLs exist only on Windows, as in frmSettings03.
            If blnExistFlg = True AndAlso Environment.OSVersion.Platform = PlatformID.Win32NT Then
                Dim fileinfo As New System.IO.FileInfo(strTmpDirFullPath & "\" & cstrBackupFile)
                Dim fsec As System.Security.AccessControl.FileSecurity = fileinfo.GetAccessControl()
                ' Adds an Allow rule granting Everyone full control, so accounts other than the
                ' one that created the file can rewrite the list later.
                Dim FSAccessRule As System.Security.AccessControl.FileSystemAccessRule = New FileSystemAccessRule("Everyone", FileSystemRights.FullControl, AccessControlType.Allow)
                fsec.AddAccessRule(FSAccessRule)
                fileinfo.SetAccessControl(fsec)
            End If

            ' The function only ever returns True; every failure leaves it through the rethrown
            ' exception.
            writeBackupFile = True

        Catch ex As Exception

            '例外が発生した時の処理
            Throw ex

        End Try

    End Function

#End Region

End Module
