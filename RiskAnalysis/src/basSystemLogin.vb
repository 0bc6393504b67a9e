' Sets up and reads the program's base records in SQL Server, and checks online for a newer
' version. Select_tmKihon and Select_tmKihonVersion each open and dispose their own DBAccess. The
' insert and check helpers take a DBAccess the caller has already connected, and leave commit,
' rollback and disposal to that caller. InsertSystemInfo drives first-time setup: in one
' transaction it writes the tm_Kihon row from the install ini file, then adds a tm_Jimusho row
' only when that table is empty. OnlineUpdateCheck compares a version string downloaded from a URL
' in the app settings with the stored VersionNmm, and records the outcome in pstrVersionInfo.
Imports System.Text
Imports System.Net
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Collections.Specialized

Module basSystemLogin


    ''' <summary>
    ''' ログイン情報取得(DB検索結果設定)
    ''' </summary>
    ''' <param name="rdtData">検索結果</param>
    ''' <returns>True:成功 False:失敗</returns>
    ''' <remarks></remarks>
    Public Function Select_tmKihon(ByRef rdtData As dstSystemLogin.TMKIHONDataTable) As Boolean
        ' Opens and disposes its own connection, so it needs no prior database setup. On success
        ' rdtData receives LicenseNo and LoginPassword from every tm_Kihon row, with no filter
        ' applied.
        Dim rdbAcs As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Dim strSQL As New StringBuilder
        Dim dtResult As New dstSystemLogin.TMKIHONDataTable

        strSQL.Clear()
        strSQL.Append(" SELECT LicenseNo ")
        strSQL.Append("      , LoginPassword ")
        strSQL.Append("   FROM tm_Kihon ")

        Try
            rdbAcs.DbConnect()
            dtResult = rdbAcs.DbSelect(strSQL.ToString, dtResult)
            rdtData = dtResult
            Return True
        Catch myEx As SqlException
            ' These error numbers are treated as the database being unreachable and raised as an
            ' exception carrying the number; the caller must handle it. Mono's SqlClient reports a
            ' server it cannot reach with number 0.
            If myEx.Number = -1 _
               Or myEx.Number = 0 _
               Or myEx.Number = 2 _
               Or myEx.Number = 4060 _
               Or myEx.Number = 10061 _
               Or myEx.Number = 17142 Then
                Throw New Exception("リスク分析シミュレーションのデータベースに接続できません。" & vbCrLf & _
                                    "SQLServer が正しくインストールされていないか、" & vbCrLf & _
                                    "SQLServer サービスが起動していない可能性があります。" & vbCrLf & _
                                    "エラー番号:" & myEx.Number.ToString)
            Else
                ' Any other SQL error reports failure without assigning rdtData, so the caller's
                ' table keeps whatever it held before.
                Return False
            End If
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on every path, including the rethrow and the raised connection error, so the
            ' connection is always released.
            rdbAcs.DbDispose()
        End Try
    End Function

    ''' <summary>
    ''' 事務所TBに情報を追加する処理
    ''' </summary>
    ''' <returns>True:成功、False:失敗</returns>
    ''' <remarks></remarks>
    Public Function InsertSystemInfo() As Boolean
        ' Both inserts share this one connection and transaction, so tm_Kihon and tm_Jimusho are
        ' written together or not at all.
        Dim rdbAcs As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            rdbAcs.DbConnect()
            rdbAcs.DbBeginTrans()

            'インストールレジストリファイルに基づき基本の登録を行う
            If Not funcInsert_tmKihon(rdbAcs) Then
                ' A zero row count from the tm_Kihon insert undoes the transaction and reports
                ' failure; the Finally block still disposes the connection.
                rdbAcs.DbRollback()
                Return False
            End If

            '初期データのチェック
            If Not Select_tmJimusho(rdbAcs) Then
                ' tm_Jimusho gets its row only when the check finds the table empty, so an
                ' existing office record is kept unchanged.
                If Not funcInsert_Jimusho(rdbAcs) Then
                    rdbAcs.DbRollback()
                    Return False
                End If
            End If
            rdbAcs.DbCommit()

        Catch ex As Exception
            ' Exceptions from any helper are rolled back here before being rethrown to the caller.
            rdbAcs.DbRollback()
            Throw ex

        Finally
            rdbAcs.DbDispose()
        End Try
        ' Reached only after the commit; every failure path returns False or throws before this
        ' line.
        Return True
    End Function

    ''' <summary>
    ''' 基本テーブルへの登録
    ''' </summary>
    ''' <param name="rdbAcs">an instance of DBAccess</param>
    ''' <returns>True or False</returns>
    ''' <remarks></remarks>
    Public Function funcInsert_tmKihon(ByRef rdbAcs As DBAccess) As Boolean
        ' iniファイルからシステム情報登録に必要な情報を取得
        Dim strSQL As New StringBuilder

        Try
            ' Each value comes from the Kihon section of the install ini file at a fixed path. The
            ' statement runs on the caller's connection and transaction, and this method neither
            ' commits nor disposes it.
            strSQL.Append(" INSERT INTO tm_Kihon(")
            strSQL.Append("        VersionNmm ")
            strSQL.Append("      , SetUpYmdTime ")
            strSQL.Append("      , LicenseNo ")
            strSQL.Append("      , LoginPassword ")
            strSQL.Append(" ) VALUES ( ")
            strSQL.Append("  " & DBConvert.SetSQLStr(Common.GetProfileString("Kihon", "Version", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")))
            strSQL.Append(" ," & DBConvert.SetSQLYmd(Common.GetProfileString("Kihon", "SetupYmd", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")))
            strSQL.Append(" ," & DBConvert.SetSQLStr(Common.GetProfileString("Kihon", "LicenceNo", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")))
            strSQL.Append(" ," & DBConvert.SetSQLStr(Common.GetProfileString("Kihon", "LoginPwd", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")))
            strSQL.Append(" )")

            Dim intResult As Integer
            intResult = rdbAcs.DbUpdate(strSQL.ToString)
            ' DbUpdate's result is taken as the number of rows affected; fewer than one means
            ' nothing was stored, and the caller is expected to roll back.
            If intResult < 1 Then
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' FenraNor環境を登録を行う
    ''' </summary>
    ''' <param name="rdbAcs">an instance of DBAccess</param>
    ''' <returns>True or False</returns>
    ''' <remarks></remarks>
    Public Function funcInsert_FenraNor(ByRef rdbAcs As DBAccess) As Boolean
        Dim strSQL As New StringBuilder

        Try

            strSQL.Clear()
            ' Stores the two directory values from the FenraNor section of the install ini file as
            ' one new row, using the caller's connection and transaction.
            strSQL.Append(" INSERT INTO tm_FenraNorKankyo ( ")
            strSQL.Append("   NxRenkeiDir")
            strSQL.Append(" , NaviRenkeiDir")
            strSQL.Append(" ) VALUES ( ")
            strSQL.Append("  " & DBConvert.SetSQLStr(Common.GetProfileString("FenraNor", "NX", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")))
            strSQL.Append(" ," & DBConvert.SetSQLStr(Common.GetProfileString("FenraNor", "NV", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")))
            strSQL.Append(" )")
            Dim intResult As Integer
            intResult = rdbAcs.DbUpdate(strSQL.ToString)
            If intResult < 1 Then
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' FENRANOR環境のパス情報をチェック
    ''' </summary>
    ''' <param name="rdbAcs">an instance of DBAccess</param>
    ''' <returns>True or False</returns>
    ''' <remarks></remarks>
    Public Function Select_tmFenraNorPath(ByRef rdbAcs As DBAccess) As Boolean
        Dim strSQL As New StringBuilder
        Dim rdtSelect As New dstSystemLogin.TMFENRANORKANKYODataTable
        Try
            strSQL.Clear()
            strSQL.Append(" SELECT AK.NxRenkeiDir ")
            strSQL.Append("      , AK.NaviRenkeiDir ")
            strSQL.Append("   FROM tm_FenraNorKankyo AK")

            rdtSelect = rdbAcs.DbSelect(strSQL.ToString, rdtSelect)

            ' The double negative reads as Count = 0: an empty tm_FenraNorKankyo gives False, and
            ' one or more rows give True.
            If Not rdtSelect.Count <> 0 Then
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 事務所Tに取り込む処理
    ''' </summary>
    ''' <param name="rdbAcs">an instance of DBAccess</param>
    ''' <returns>True or False</returns>
    ''' <remarks></remarks>
    Public Function funcInsert_Jimusho(ByRef rdbAcs As DBAccess) As Boolean
        Dim strSQL As New StringBuilder
        Dim strTelNo As String
        Dim strDairitenNo As String

        Try
            ' The phone and agency numbers are read into variables first because they are
            ' normalised and checked before being inserted.
            strTelNo = GetProfileString("Jimusho", "TelNo", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")
            strDairitenNo = GetProfileString("Jimusho", "DairitenNo", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")
            ' Locale 1041 is Japanese. Narrow turns full-width characters into half-width, so
            ' "０３－１２３４" becomes "03-1234" and passes the check below.
            strTelNo = StrConv(strTelNo, VbStrConv.Narrow, 1041)
            strDairitenNo = StrConv(strDairitenNo, VbStrConv.Narrow, 1041)


            ' Any character that still takes two Shift_JIS bytes after narrowing, such as kanji,
            ' blanks the whole value instead of storing it.
            If IsZenkaku(strTelNo) Then
                strTelNo = String.Empty
            End If
            If IsZenkaku(strDairitenNo) Then
                strDairitenNo = String.Empty
            End If

            strSQL.Clear()
            strSQL.Append(" INSERT INTO tm_Jimusho ( ")
            strSQL.Append("   TaniKaiCd")
            strSQL.Append(" , ObjNmsl")
            strSQL.Append(" , Addr1Memo")
            strSQL.Append(" , Addr2Memo")
            strSQL.Append(" , TelNoNmm")
            strSQL.Append(" , DairitenNo")
            strSQL.Append(" , DairitenNmsl")
            strSQL.Append(" ) VALUES ( ")
            ' Each value is wrapped in quotes with every single quote doubled, so an ini value
            ' ab'c is sent as 'ab''c'.
            strSQL.Append("  '" & Replace(CStr(GetProfileString("Jimusho", "Tanikai", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")), "'", "''") & "'")
            strSQL.Append(" ,'" & Replace(CStr(GetProfileString("Jimusho", "JimushoName", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")), "'", "''") & "'")
            strSQL.Append(" ,'" & Replace(CStr(GetProfileString("Jimusho", "Addr1", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")), "'", "''") & "'")
            strSQL.Append(" ,'" & Replace(CStr(GetProfileString("Jimusho", "Addr2", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")), "'", "''") & "'")
            strSQL.Append(" ,'" & Replace(strTelNo, "'", "''") & "'")
            strSQL.Append(" ,'" & Replace(strDairitenNo, "'", "''") & "'")
            strSQL.Append(" ,'" & Replace(CStr(GetProfileString("Jimusho", "DairitenName", "C:\RiskAnalysisInstTemp\RiskAnalysis.ini")), "'", "''") & "'")
            strSQL.Append(" )")

            Dim intResult As Integer
            intResult = rdbAcs.DbUpdate(strSQL.ToString)
            If intResult < 1 Then
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 事務所Tのチェック
    ''' </summary>
    ''' <param name="rdbAcs">an instance of DBAccess</param>
    ''' <returns>True or False</returns>
    ''' <remarks></remarks>
    Public Function Select_tmJimusho(ByRef rdbAcs As DBAccess) As Boolean
        Dim strSQL As New StringBuilder
        Dim rdtSelect As New dstSystemLogin.TDJIMUSHODataTable
        Try
            strSQL.Clear()
            strSQL.Append(" SELECT TaniKaiCd ")
            strSQL.Append("      , ObjNmsl ")
            strSQL.Append("      , Addr1Memo ")
            strSQL.Append("      , Addr2Memo ")
            strSQL.Append("      , TelNoNmm ")
            strSQL.Append("      , DairitenNo ")
            strSQL.Append("      , DairitenNmsl ")
            strSQL.Append("   FROM tm_Jimusho ")

            rdtSelect = rdbAcs.DbSelect(strSQL.ToString, rdtSelect)

            ' Reports only whether tm_Jimusho has any row; the selected columns are not passed
            ' back to the caller.
            If Not rdtSelect.Count <> 0 Then
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 与えられた文字列に全角文字が含まれるかチェックする
    ''' </summary>
    ''' <param name="Value">チェック対象文字列</param>
    ''' <returns>True=全角文字を含む/False=半角のみ</returns>
    ''' <remarks></remarks>
    Private Function IsZenkaku(ByVal Value As String) As Boolean
        Dim intByteCount As Integer
        ' Compares the character count with the Shift_JIS byte count. "03-1234" has 7 characters
        ' and 7 bytes, so the result is False; "０３" has 2 characters but 4 bytes, so it is True.
        ' Half-width katakana take one byte each and do not count as full-width.
        intByteCount = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Value)
        Return Len(Value) <> intByteCount
    End Function


    ''' <summary>
    ''' ネットにつながっているならば、最新バージョンを調べる
    ''' </summary>
    ''' <returns>
    ''' Return True:つながっている
    '''        False:つながっていない
    ''' </returns>
    ''' <remarks></remarks>
    Public Function OnlineUpdateCheck() As Boolean
        Try
            Dim LocalVersion As DstWeb.tm_KihonDataTable = New DstWeb.tm_KihonDataTable
            Dim byDstWeb As Byte()

            ' インストール状況を知らせるプログラムでwebclientを用いばインターネット
            ' に接続られているか調べられる。これにより、インストール状況を知らせる
            ' プログラムが起動できない場合のURLを抽出できる。
            Dim client As New System.Net.WebClient()
            ' AppConfigを読み込む
            Dim settings As NameValueCollection = _
              ConfigurationManager.AppSettings

            ' 設定ファイルが読み込まれていない場合
            If settings.Count < 8 Then
                ' Entries 6 and 7 are read by position, so fewer than eight settings stops the
                ' check here. The generic Catch below turns this exception into a False return.
                Throw New Exception("AppConfigより一時フォルダ名称を取得できません。")
            End If

            ' バージョン名の取得用URLを抽出する
            Dim DSTVER As String = String.Empty
            ' Both values are taken by index rather than by key, so the order of entries in the
            ' config file decides which URL and message are used.
            Dim DSTMSG As String = String.Empty
            ' DstWeb.Xmlファイルの格納場所
            DSTVER = settings(6)
            ' バージョン違い時表示するメッセージ
            DSTMSG = settings(7)

            ' DstWeb.Xmlのバージョンを取得する
            byDstWeb = client.DownloadData(DSTVER)

            ' DstWeb.Xmlのバージョンをstring型に変換
            Dim strDstWeb As String
            ' The bytes are decoded with the system default code page and compared unchanged, so
            ' extra whitespace or a trailing line break in the downloaded file counts as a
            ' different version.
            strDstWeb = System.Text.Encoding.Default.GetString(byDstWeb)

            ' 最新バージョンがありかを調査する
            Call Select_tmKihonVersion(LocalVersion)

            ' Compares against the first column of the first tm_Kihon row; an empty table makes
            ' this index fail, and the generic Catch turns that into False.
            ' Select_tmKihonVersion's return value can be ignored because it only returns True or
            ' throws.
            If strDstWeb <> LocalVersion(0)(0) Then

                ' チェック結果のバージョンが異なるならば
                ' ウイルスバスターメッセージ表示

                LinkMessage.lnklblRow3.Text = DSTMSG
                ' The dialog is modal, so the check does not return until the user closes the
                ' message.
                LinkMessage.ShowDialog()

                ' バージョン情報=2(異なる）とする       
                pstrVersionInfo = "2"

            Else

                ' チェック結果のバージョンが同じならば     
                ' バージョン情報=1(同じ）とする       
                pstrVersionInfo = "1"

            End If

            Return True    ' インターネットに接続できる。

        Catch ex As WebException
            ' ウイルスバスタメッセージ格納ファイルのバージョンが確認できない場合
            ' なので、このファイルがないとしてプログラムの実行を行う。
            If ex.Status = WebExceptionStatus.ProtocolError Then
                ' Only an HTTP 404 for the version file still counts as online; any other protocol
                ' error, timeout or name-resolution failure falls through to False.
                Dim response As HttpWebResponse = DirectCast(ex.Response, HttpWebResponse)
                If response.StatusCode = HttpStatusCode.NotFound Then
                    ' バージョン情報=存在しないとする       
                    pstrVersionInfo = "HttpStatus404"
                    ' インターネットに接続できる。
                    Return True
                End If
            End If
            Return False

        Catch ex As Exception
            'インターネット非接続なのか、DstWeb.xmlのバージョン取得に失敗した
            Return False
        End Try

    End Function

    ''' <summary>
    ''' ログインバージョン情報を取得
    ''' </summary>
    ''' <returns>
    ''' True：成功
    ''' False：失敗
    ''' </returns>
    ''' <remarks></remarks>
    Public Function Select_tmKihonVersion(ByRef rdtData As DstWeb.tm_KihonDataTable) As Boolean
        ' Opens and disposes its own connection and returns True whenever the query runs. Any
        ' failure propagates as an exception and leaves rdtData unassigned.
        Dim rdbAcs As DBAccess = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Dim strSQL As StringBuilder = New StringBuilder
        Dim dttmKihon As DstWeb.tm_KihonDataTable = New DstWeb.tm_KihonDataTable

        strSQL.Clear()
        strSQL.Append(" SELECT VersionNmm ")
        strSQL.Append("   FROM tm_Kihon ")

        Try
            rdbAcs.DbConnect()
            dttmKihon = rdbAcs.DbSelect(strSQL.ToString(), dttmKihon)
            rdtData = dttmKihon

        Catch ex As Exception
            Throw ex
        Finally
            rdbAcs.DbDispose()
        End Try

        Return True

    End Function

End Module
