''' <summary>
''' Exports data from an external accounting interface into CSV files in the user's temp folder,
''' then reads those files back into module-level structures for the risk analysis. Each Practice
''' function fills a TParamRec and calls one of four connectors, chosen by pbol64BitOS and
''' pstrConnextSystem. The Navi connectors first get the record copied into TParamRecNAVI through
''' ChgApiParm, and return codes 0 and 1 count as success. PracticeKomonSakiList reads the client
''' list, PracticeKomonSaki reads one client's details and may ask for a company password, and
''' PracticeKaikeiData reads account amounts per period index. The password captured by
''' PracticeKomonSaki is kept in mstrCorpPass and reused by PracticeKaikeiData, so that call order
''' matters, and error messages read pudtKomonSakiListNow, which the caller sets.
''' </summary>
Module ExternalDataLink
    ''' <summary>
    ''' Parameter record passed by reference to the NX connector calls; each Practice function sets
    ''' the fields it needs, and the rest keep their values from InitParamRec or from the caller. It
    ''' has every field of TParamRecNAVI plus JimusyoCode, which ChgApiParm does not copy, so a
    ''' field added here must also be added to TParamRecNAVI and to ChgApiParm if the Navi route
    ''' needs it.
    ''' </summary>
    Public Structure TParamRec
        '共通項目
        Public TantoCode As Integer           '担当者コード
        Public PassWord As String             '担当者パスワード
        Public SystemCode As Integer
        Public OptionCode As Integer
        Public CorpCode As Integer            '会社コード
        Public StartDate As Integer           '基準日
        '処理項目（実行）（リスク分析においてはほとんど使用しない）
        Public CorpPass As String         '会社パスワード
        Public TrgFileName As String      '処理対象ファイル名
        Public MasterKbn As Integer       'インポートする（マスタ区分）
        '処理項目(エクスポート）
        Public DataClass As Integer       'エクスポートデータ区分
        Public PatternNo As Integer       'エクスポートパターンＮｏ
        Public ServerPath As String       'サーバパス名
        Public TimeOut As Integer         'タイムアウト
        '項目(仕訳）
        Public TorihikiKbn As Integer   '取引先区分
        Public KyotuHojKbn As Integer   '共通補助利用区分
        Public StMonth As Integer       '開始月
        Public EdMonth As Integer       '終了月
        Public KamokuType As Integer    '科目コード検索基本設定
        Public StKamoku As Integer      '開始科目コード
        Public StKamokuHojo As Integer  '開始科目別補助
        Public BumonType As Integer     '部門コード検索基本設定
        Public StBumon As String        '開始部門コード
        Public KyotuType As Integer     '共通補助コード検索基本設定
        Public StKyotu As String        '開始共通補助コード
        Public StTekiyo As Integer      '開始摘要コード
        Public StDenpyo As Integer      '開始伝票番号
        Public StNMonth As Integer      '開始入力月
        Public StKensaku As Integer     '開始検索キー
        Public EdKamoku As Integer      '終了科目コード
        Public EdkamokuHojo As Integer  '終了科目別補助
        Public EdBumon As String        '終了部門コード
        Public EdKyotu As String        '終了共通補助コード
        Public EdTekiyo As Integer      '終了摘要コード
        Public EdDenpyo As Integer      '終了伝票番号
        Public EdNMonth As Integer      '終了入力月
        Public EdKensaku As Integer     '終了検索キー
        Public KanendoKbn As Integer    '過年度実績データ区分
        Public YosanNendo As Integer    '予算年度
        Public YosanKbn As Integer      '予算区分
        '項目（抽出後のデータ権更新）
        Public SyukeiKbn As Integer       '金額集計区分
        Public KasanKbn As Integer        '配賦金額加算区分
        Public TaniKbn As Integer         '金額単位
        Public HasuSyoriKbn As Integer    '端数処理区分
        '（日付処理）
        Public SwkDetail As Integer
        Public SwkKbn As Integer
        Public StdDate As Integer
        Public SwkWashKbn As Integer
        Public SwkDataKbn As Integer
        '処理項目（ログファイル）
        Public LogFile As String
        Public ShowDialog As Integer
        '処理項目（自動実行）
        Public OpeType As Integer         'オペレーション区分
        Public FileDelete As Integer      '抽出CSVファイル削除区分
        Public StartMail As Integer       '起動メール送信区分
        '（追加）
        Public OutputZeroKbn As Integer
        Public OutputZeroRec As Integer

        Public AddKinKbn As Integer
        Public AddMstKbn As Integer

        Public FileCheckKbn As Integer

        Public Work As String
        Public SyRes1 As Integer
        Public SyRes2 As Integer
        Public SyRes3 As Integer
        '（追加 2014/01/16）
        Public JimusyoCode As Integer
    End Structure


    ''' <summary>
    ''' Same fields in the same order as TParamRec but without JimusyoCode; in this module it is
    ''' only built by ChgApiParm from a TParamRec just before a Navi connector call.
    ''' </summary>
    Public Structure TParamRecNAVI
        '共通項目
        Public TantoCode As Integer           '担当者コード
        Public PassWord As String             '担当者パスワード
        Public SystemCode As Integer
        Public OptionCode As Integer
        Public CorpCode As Integer            '会社コード
        Public StartDate As Integer           '基準日
        '処理項目（実行）（リスク分析においてはほとんど使用しない）
        Public CorpPass As String         '会社パスワード
        Public TrgFileName As String      '処理対象ファイル名
        Public MasterKbn As Integer       'インポートする（マスタ区分）
        '処理項目(エクスポート）
        Public DataClass As Integer       'エクスポートデータ区分
        Public PatternNo As Integer       'エクスポートパターンＮｏ
        Public ServerPath As String       'サーバパス名
        Public TimeOut As Integer         'タイムアウト
        '項目(仕訳）
        Public TorihikiKbn As Integer   '取引先区分
        Public KyotuHojKbn As Integer   '共通補助利用区分
        Public StMonth As Integer       '開始月
        Public EdMonth As Integer       '終了月
        Public KamokuType As Integer    '科目コード検索基本設定
        Public StKamoku As Integer      '開始科目コード
        Public StKamokuHojo As Integer  '開始科目別補助
        Public BumonType As Integer     '部門コード検索基本設定
        Public StBumon As String        '開始部門コード
        Public KyotuType As Integer     '共通補助コード検索基本設定
        Public StKyotu As String        '開始共通補助コード
        Public StTekiyo As Integer      '開始摘要コード
        Public StDenpyo As Integer      '開始伝票番号
        Public StNMonth As Integer      '開始入力月
        Public StKensaku As Integer     '開始検索キー
        Public EdKamoku As Integer      '終了科目コード
        Public EdkamokuHojo As Integer  '終了科目別補助
        Public EdBumon As String        '終了部門コード
        Public EdKyotu As String        '終了共通補助コード
        Public EdTekiyo As Integer      '終了摘要コード
        Public EdDenpyo As Integer      '終了伝票番号
        Public EdNMonth As Integer      '終了入力月
        Public EdKensaku As Integer     '終了検索キー
        Public KanendoKbn As Integer    '過年度実績データ区分
        Public YosanNendo As Integer    '予算年度
        Public YosanKbn As Integer      '予算区分
        '項目（抽出後のデータ権更新）
        Public SyukeiKbn As Integer       '金額集計区分
        Public KasanKbn As Integer        '配賦金額加算区分
        Public TaniKbn As Integer         '金額単位
        Public HasuSyoriKbn As Integer    '端数処理区分
        '（日付処理）
        Public SwkDetail As Integer
        Public SwkKbn As Integer
        Public StdDate As Integer
        Public SwkWashKbn As Integer
        Public SwkDataKbn As Integer
        '処理項目（ログファイル）
        Public LogFile As String
        Public ShowDialog As Integer
        '処理項目（自動実行）
        Public OpeType As Integer         'オペレーション区分
        Public FileDelete As Integer      '抽出CSVファイル削除区分
        Public StartMail As Integer       '起動メール送信区分
        '（追加）
        Public OutputZeroKbn As Integer
        Public OutputZeroRec As Integer

        Public AddKinKbn As Integer
        Public AddMstKbn As Integer

        Public FileCheckKbn As Integer

        Public Work As String
        Public SyRes1 As Integer
        Public SyRes2 As Integer
        Public SyRes3 As Integer
    End Structure

    ''' <summary>
    ''' One account row of an exported period, filled by GetCsvApiKaikeiData from CSV columns 0 to
    ''' 19; MonthKinGaku is sized to 12 entries, so column 7 lands in index 0 and column 18 in index
    ''' 11.
    ''' </summary>
    Public Structure ptypKaikeiKamokuKinGakuData
        Public Kino As Integer
        Public KamokuCd As String
        Public KamokuNm As String
        Public SeiZanKbn As Integer
        Public BsPlKbn As Integer
        Public KamokuBunsekiCd As Integer
        Public KisyuZandaka As Decimal
        Public MonthKinGaku() As Decimal
        Public YosanKbn As Integer
    End Structure

    ''' <summary>
    ''' Pairs an array of account rows with a count, matching the rudtKaikeiData and
    ''' rintKaikeiDataCnt pair that PracticeKaikeiData returns; when an export is empty that count
    ''' is 0 while the array may be Nothing or left unchanged, so loops should go by the count
    ''' rather than the array bound.
    ''' </summary>
    Public Structure ptypKiKaikeiData
        Public udtKaikeiData() As ptypKaikeiKamokuKinGakuData
        Public intKaikeiDataCnt As Integer
        Public intKiNo As Integer
        Public intMonth As Integer
    End Structure

    ''' <summary>
    ''' File names appended to System.IO.Path.GetTempPath, which ends in a directory separator, so
    ''' plain concatenation gives a full path; the client list and client detail names are fixed, so
    ''' every call of the same export targets the same file.
    ''' </summary>
    Public Const pcstrRenkeiFileNmKomonSaki As String = "KomonSaki.csv"
    Public Const pcstrRenkeiFileNmKomonSakiList As String = "KomonSakiList.csv"
    Public Const pcstrRenkeiFileNmKaikeiData As String = "KaikeiData"

    ''' <summary>
    ''' Values compared against pstrConnextSystem; only an exact match with pcstrConnectSys_Navi
    ''' takes the Navi connectors, and any other value takes the NX connectors.
    ''' </summary>
    Public Const pcstrConnectSys_NxPro As String = "NxPro"
    Public Const pcstrConnectSys_Navi As String = "Navi"

    ''' <summary>
    ''' Seven slots, indexes 0 to 6, since a VB array bound is the last index rather than the
    ''' length.
    ''' </summary>
    Public pudtKiKaikeiData(6) As ptypKiKaikeiData

    ''' <summary>
    ''' Shared state read and written by callers outside this module; within it, the Practice
    ''' functions read pbol64BitOS, pstrConnextSystem and pudtKomonSakiListNow, and
    ''' PracticeKomonSaki writes pudtKomonSaki.
    ''' </summary>
    Public pintTantoCode As Integer
    Public pstrPassWord As String
    Public pintCorpCode As Integer
    Public pintStartDate As Integer
    Public pudtParamRec As TParamRec
    Public pudtKomonSaki As ptypKomonSaki
    Public pudtKomonSakiList() As ptypKomonSakiList
    Public pintKomonSakiListCnt As Integer
    ''' <summary>
    ''' Must hold the client being processed before PracticeKomonSaki or PracticeKaikeiData runs,
    ''' because their error messages append its DataNml and KessanStartDate, and PracticeKaikeiData
    ''' compares its KessanStartDate with the requested StartDate to decide whether a failure is
    ''' fatal.
    ''' </summary>
    Public pudtKomonSakiListNow As ptypKomonSakiList
    ''' <summary>
    ''' True selects the 64-bit connector classes and False the 32-bit ones; nothing here sets it,
    ''' so it must be set before the first export.
    ''' </summary>
    Public pbol64BitOS As Boolean
    Public pstrConnextSystem As String

    ''' <summary>
    ''' Company password typed into PracticeKomonSaki's prompt; it persists across calls and
    ''' PracticeKaikeiData copies it into every record it sends, so the value stays in place for
    ''' later clients until another prompt replaces it.
    ''' </summary>
    Private mstrCorpPass As String

    ''' <summary>
    ''' One row of the client list CSV, kept as text in column order 0 to 10; any conversion to
    ''' numbers is left to the code that uses it.
    ''' </summary>
    Public Structure ptypKomonSakiList
        Dim KaisyaCd As String
        Dim KessanStartDate As String
        Dim DataNml As String
        Dim DataNmm As String
        Dim RensouSymbolNm As String
        Dim DriveInfoNo As String
        Dim PassWordSetteiKbn As String
        Dim KessanYmdSt As String
        Dim KessanYmdEd As String
        Dim KoyomiKbn As String
        Dim OffLineInpUseKbn As String
    End Structure

    ''' <summary>
    ''' Details of one client from the single-client CSV, fields 0 to 20 in order; KaisyaCd is
    ''' normalised through Decimal when read, and PracticeKomonSaki overwrites KouekiHoujinKbn with
    ''' 99 unless HoujinKbn is 1.
    ''' </summary>
    Public Structure ptypKomonSaki
        Dim KaisyaCd As String
        Dim KaisyaNml As String
        Dim KaisyaNmm As String
        Dim PostNo As String
        Dim Adrs1 As String
        Dim Adrs2 As String
        Dim TelNo As String
        Dim StartDate As String
        Dim EndDate As String
        Dim KaisiDay As String
        Dim KoyomiKbn As String
        Dim TyukanKessanKbn As String
        Dim TyukanKessanSumKbn As String
        Dim SeturituYmd As String
        Dim KiNo As String
        Dim DataKbn As String
        Dim HoujinKbn As String
        Dim KouekiHoujinKbn As String
        Dim GappeiDataKbn As String
        Dim GetuziKakuteiKbn As String
        Dim KessanKakuteiKbn As String
    End Structure

    ''' <summary>
    ''' Exports the client list to a fixed CSV in the temp folder and parses it into
    ''' rudtKomonSakiList and rintKomonSakiListCnt. Its fixed settings go into the caller's ByRef
    ''' ParamRec, so afterwards the caller sees SystemCode 4110, DataClass 1, MasterKbn 999 and the
    ''' temp file name. It shows a message and returns False on any export error, while parse
    ''' failures surface as exceptions.
    ''' </summary>
    Public Function PracticeKomonSakiList(ByVal vstrServerPath As String, ByRef ParamRec As TParamRec _
                                           , ByRef rudtKomonSakiList() As ptypKomonSakiList, ByRef rintKomonSakiListCnt As Integer) As Boolean
        Dim lngAPIReturn As Integer
        Dim lngMsgCd As Long
        Dim strMsg As String
        Dim strTrgFileNmKomonSakiList As String
        strTrgFileNmKomonSakiList = System.IO.Path.GetTempPath & pcstrRenkeiFileNmKomonSakiList

        ' Only the assignments of literal values change the record; the self-assignments leave the
        ' caller's login, company, start date and range values as they were.
        ParamRec.TantoCode = ParamRec.TantoCode
        ParamRec.PassWord = ParamRec.PassWord
        ParamRec.SystemCode = 4110
        ParamRec.OptionCode = 0
        ParamRec.CorpCode = ParamRec.CorpCode
        ParamRec.StartDate = ParamRec.StartDate
        ParamRec.ServerPath = vstrServerPath
        ParamRec.TrgFileName = strTrgFileNmKomonSakiList
        ParamRec.MasterKbn = 999
        ParamRec.DataClass = 1
        ParamRec.PatternNo = ParamRec.PatternNo
        ParamRec.StDenpyo = ParamRec.StDenpyo
        ParamRec.StNMonth = ParamRec.StNMonth
        ParamRec.EdDenpyo = ParamRec.EdDenpyo
        ParamRec.EdNMonth = ParamRec.EdNMonth
        ParamRec.KamokuType = 1
        ParamRec.SyukeiKbn = 0
        ParamRec.TaniKbn = 0
        ParamRec.HasuSyoriKbn = 0
        ParamRec.OutputZeroKbn = 0
        ParamRec.OutputZeroRec = 1
        ' SyRes2 is set to 9 only for the list export; PracticeKomonSaki leaves it at the
        ' InitParamRec value of 0, and PracticeKaikeiData sends whatever the caller put there.
        ParamRec.SyRes2 = 9
        ' Four-way dispatch: bitness picks the 32- or 64-bit connector and the system name picks
        ' Navi or NX; only the Navi route needs the record copied into a TParamRecNAVI first,
        ' while the NX route passes the record itself.
        If Not pbol64BitOS Then
            If pstrConnextSystem = pcstrConnectSys_Navi Then
                Dim udtTParamRecNAVI As New ExternalDataLink.TParamRecNAVI
                ExternalDataLink.ChgApiParm(ParamRec, udtTParamRecNAVI)
                lngAPIReturn = ConnectNV32.CallExgExpDLL3(udtTParamRecNAVI)
            Else
                lngAPIReturn = ConnectNX32.CallExgExpDLL3(ParamRec)
            End If
        Else
            If pstrConnextSystem = pcstrConnectSys_Navi Then
                Dim udtTParamRecNAVI As New ExternalDataLink.TParamRecNAVI
                ExternalDataLink.ChgApiParm(ParamRec, udtTParamRecNAVI)
                lngAPIReturn = ConnectNV64.CallExgExpDLL3(udtTParamRecNAVI)
            Else
                lngAPIReturn = ConnectNX64.CallExgExpDLL3(ParamRec)
            End If
        End If

        lngMsgCd = lngAPIReturn
        ' 0 and 1 are the only success codes; any other code shows a message and returns False
        ' without reading the file, so a CSV left by an earlier run is not parsed after a failed
        ' export.
        If lngAPIReturn = 1 Or lngAPIReturn = 0 Then
            'OK
        Else
            ' -304 means nothing was extracted, so it gets an information message instead of the
            ' error text from strGetMsgCsvApi.
            If lngAPIReturn = -304 Then
                MessageBox.Show("該当データがありません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                strMsg = strGetMsgCsvApi(lngMsgCd)
                MessageBox.Show("エクスポートエラーが発生しました。" & vbNewLine & "エラー番号：" & lngAPIReturn.ToString & vbNewLine & strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Return False
        End If

        ' A missing or unreadable file raises an exception from the reader rather than returning
        ' False, so that case leaves this function through the exception.
        If GetCsvApiKomonSakiList(strTrgFileNmKomonSakiList, rudtKomonSakiList, rintKomonSakiListCnt) = False Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Exports one client's details to a fixed CSV and loads them into the module-level
    ''' pudtKomonSaki. Unlike the list export it builds its own record from InitParamRec and copies
    ''' only login, company, date and range fields from rudtParamRec, so the caller's record is not
    ''' changed. If the company has a password, it keeps prompting until the export accepts one or
    ''' the user cancels.
    ''' </summary>
    Public Function PracticeKomonSaki(ByVal vstrServerPath As String, ByRef rudtParamRec As TParamRec) As Boolean
        Dim lngAPIReturn As Integer
        Dim lngMsgCd As Long
        Dim strMsg As String
        Dim strTrgFileNm As String
        Dim ParamRec As TParamRec

        strTrgFileNm = System.IO.Path.GetTempPath & pcstrRenkeiFileNmKomonSaki

        ' Starting from InitParamRec gives every field not set below 0 or Nothing, except
        ' JimusyoCode, which becomes 1, so nothing left over in the caller's record reaches this
        ' export.
        ParamRec = New TParamRec
        Call InitParamRec(ParamRec)

        ParamRec.TantoCode = rudtParamRec.TantoCode
        ParamRec.PassWord = rudtParamRec.PassWord
        ParamRec.SystemCode = 4110
        ParamRec.OptionCode = 0
        ParamRec.CorpCode = rudtParamRec.CorpCode
        ParamRec.StartDate = rudtParamRec.StartDate
        ParamRec.ServerPath = vstrServerPath
        ParamRec.TrgFileName = strTrgFileNm
        ParamRec.MasterKbn = 0
        ' DataClass 91 with MasterKbn 0 is what separates this request from the list export, which
        ' sends DataClass 1 with MasterKbn 999.
        ParamRec.DataClass = 91
        ParamRec.PatternNo = rudtParamRec.PatternNo
        ParamRec.StDenpyo = rudtParamRec.StDenpyo
        ParamRec.StNMonth = rudtParamRec.StNMonth
        ParamRec.EdDenpyo = rudtParamRec.EdDenpyo
        ParamRec.EdNMonth = rudtParamRec.EdNMonth

        ' Same amount and zero-output settings as the list export, but KamokuType and SyRes2 stay
        ' at their reset value of 0.
        ParamRec.SyukeiKbn = 0
        ParamRec.TaniKbn = 0
        ParamRec.HasuSyoriKbn = 0
        ParamRec.OutputZeroKbn = 0
        ParamRec.OutputZeroRec = 1

        ' Same connector dispatch as the list export; on this first try the record carries no
        ' company password, because InitParamRec cleared CorpPass.
        If Not pbol64BitOS Then
            If pstrConnextSystem = pcstrConnectSys_Navi Then
                Dim udtTParamRecNAVI As New ExternalDataLink.TParamRecNAVI
                ExternalDataLink.ChgApiParm(ParamRec, udtTParamRecNAVI)
                lngAPIReturn = ConnectNV32.CallExgExpDLL3(udtTParamRecNAVI)
            Else
                lngAPIReturn = ConnectNX32.CallExgExpDLL3(ParamRec)
            End If
        Else
            If pstrConnextSystem = pcstrConnectSys_Navi Then
                Dim udtTParamRecNAVI As New ExternalDataLink.TParamRecNAVI
                ExternalDataLink.ChgApiParm(ParamRec, udtTParamRecNAVI)
                lngAPIReturn = ConnectNV64.CallExgExpDLL3(udtTParamRecNAVI)
            Else
                lngAPIReturn = ConnectNX64.CallExgExpDLL3(ParamRec)
            End If
        End If

        lngMsgCd = lngAPIReturn

        ' -503 is handled before the general check: the company needs a password, and the loop
        ' below retries the export with each password the user types until the code changes or the
        ' dialog reports a cancel.
        If lngAPIReturn = -503 Then
            MessageBox.Show("選択した顧問先には会社パスワードが設定されています。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Do
                ' The flag is cleared before each showing, so only the dialog can set it back to
                ' True; if it stays False the function returns False with no further export.
                Common.pblnInputCorpPassRes = False
                frmInputCorpPass.ShowDialog()
                ' The typed password is kept in mstrCorpPass as well as in the local record, so
                ' PracticeKaikeiData later sends the same password without asking again.
                mstrCorpPass = frmInputCorpPass.fpstrCorpPass
                ParamRec.CorpPass = mstrCorpPass
                frmInputCorpPass.Dispose()

                If Common.pblnInputCorpPassRes = False Then
                    Return False
                End If

                ' Retry with CorpPass now set; the TParamRecNAVI is rebuilt on each pass, so the
                ' Navi route also carries the new password.
                If Not pbol64BitOS Then
                    If pstrConnextSystem = pcstrConnectSys_Navi Then
                        Dim udtTParamRecNAVI As New ExternalDataLink.TParamRecNAVI
                        ExternalDataLink.ChgApiParm(ParamRec, udtTParamRecNAVI)
                        lngAPIReturn = ConnectNV32.CallExgExpDLL3(udtTParamRecNAVI)
                    Else
                        lngAPIReturn = ConnectNX32.CallExgExpDLL3(ParamRec)
                    End If
                Else
                    If pstrConnextSystem = pcstrConnectSys_Navi Then
                        Dim udtTParamRecNAVI As New ExternalDataLink.TParamRecNAVI
                        ExternalDataLink.ChgApiParm(ParamRec, udtTParamRecNAVI)
                        lngAPIReturn = ConnectNV64.CallExgExpDLL3(udtTParamRecNAVI)
                    Else
                        lngAPIReturn = ConnectNX64.CallExgExpDLL3(ParamRec)
                    End If
                End If

                lngMsgCd = lngAPIReturn

                ' Any code other than -503, success or failure, leaves the loop and goes to the
                ' general check below; -503 again shows a wrong-password message and prompts once
                ' more, with no limit on attempts.
                If lngAPIReturn <> -503 Then Exit Do
                MessageBox.Show("入力した会社パスワードが正しくありません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Loop
        End If

        ' Reached either directly or after the password loop, so a failure here may come from a
        ' retry that carried a password.
        If lngAPIReturn = 1 Or lngAPIReturn = 0 Then
            'OK
        Else
            strMsg = strGetMsgCsvApi(lngMsgCd)
            ' The current list entry's name and start date are appended so the user can tell which
            ' client failed; this reads pudtKomonSakiListNow, not the record just sent.
            strMsg = strMsg & vbNewLine & pudtKomonSakiListNow.DataNml & " " & pudtKomonSakiListNow.KessanStartDate & ""

            MessageBox.Show("エクスポートエラーが発生しました。" & vbNewLine & "エラー番号：" & lngAPIReturn.ToString & vbNewLine & strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' Parses straight into the shared pudtKomonSaki, so fields found in the CSV replace the
        ' previous client's values and any field the file lacks keeps its old value.
        If GetCsvApiKomonSaki(strTrgFileNm, pudtKomonSaki) = False Then
            Return False
        End If

        ' Any HoujinKbn other than the text 1 forces KouekiHoujinKbn to 99, so later code sees 99
        ' for every such client whatever the CSV held.
        If pudtKomonSaki.HoujinKbn <> "1" Then
            pudtKomonSaki.KouekiHoujinKbn = "99"
        End If

        Return True
    End Function

    ''' <summary>
    ''' Exports account amounts for one period index into its own CSV and parses them into
    ''' rudtKaikeiData and rintKaikeiDataCnt. The caller prepares rudtParamRec with the data class,
    ''' ranges and start date; this function adds only the server path, file name and stored company
    ''' password, writing them into the caller's record. Several no-data cases return True with a
    ''' count of 0, so callers should test the count as well as the result.
    ''' </summary>
    Public Function PracticeKaikeiData(ByVal vstrServerPath As String, ByVal vintYearLoopCnt As Integer _
                                      , ByRef rudtParamRec As TParamRec _
                                      , ByRef rudtKaikeiData() As ptypKaikeiKamokuKinGakuData, ByRef rintKaikeiDataCnt As Integer) As Boolean
        Dim lngAPIReturn As Integer
        Dim lngMsgCd As Long
        Dim strMsg As String
        Dim strTrgFileNm As String

        ' Each period index gets its own file; for example vintYearLoopCnt 2 gives
        ' KaikeiData_2.csv in the temp folder, so the files of different periods do not collide
        ' within a run.
        strTrgFileNm = System.IO.Path.GetTempPath & "KaikeiData_" & vintYearLoopCnt & ".csv"

        rudtParamRec.ServerPath = vstrServerPath
        rudtParamRec.TrgFileName = strTrgFileNm
        ' Uses the password captured by PracticeKomonSaki's prompt; if no prompt has run,
        ' mstrCorpPass is still Nothing and that is what gets sent.
        rudtParamRec.CorpPass = mstrCorpPass

        If Not pbol64BitOS Then
            If pstrConnextSystem = pcstrConnectSys_Navi Then
                Dim udtTParamRecNAVI As New ExternalDataLink.TParamRecNAVI
                ExternalDataLink.ChgApiParm(rudtParamRec, udtTParamRecNAVI)
                lngAPIReturn = ConnectNV32.CallExgExpDLL3(udtTParamRecNAVI)
            Else
                lngAPIReturn = ConnectNX32.CallExgExpDLL3(rudtParamRec)
            End If
        Else
            If pstrConnextSystem = pcstrConnectSys_Navi Then
                Dim udtTParamRecNAVI As New ExternalDataLink.TParamRecNAVI
                ExternalDataLink.ChgApiParm(rudtParamRec, udtTParamRecNAVI)
                lngAPIReturn = ConnectNV64.CallExgExpDLL3(udtTParamRecNAVI)
            Else
                lngAPIReturn = ConnectNX64.CallExgExpDLL3(rudtParamRec)
            End If
        End If

        lngMsgCd = lngAPIReturn

        ' Unlike the other exports, some failure codes become a successful empty result, depending
        ' on the period index and the client's start date.
        Select Case lngAPIReturn
            Case 0, 1
                'OK
                If System.IO.File.Exists(strTrgFileNm) = False Then
                    rintKaikeiDataCnt = 0
                    Return True
                End If
                ' On success the reader replaces rudtKaikeiData and sets the count from the rows
                ' it finds after the two header rows.
                If GetCsvApiKaikeiData(vintYearLoopCnt, strTrgFileNm, rudtKaikeiData, rintKaikeiDataCnt) = False Then
                    Return False
                End If
                Return True
            ' No data for period index 0 shows an error and returns False; for any other index,
            ' for example 1 or 2, it returns True with a count of 0, so the caller can move on to
            ' the next period.
            Case -304
                strMsg = strGetMsgCsvApi(lngMsgCd)
                If vintYearLoopCnt <> 0 Then
                    rintKaikeiDataCnt = 0
                    Return True
                Else
                    strMsg = strMsg & vbNewLine & pudtKomonSakiListNow.DataNml & " " & rudtParamRec.StartDate & ""
                    MsgBox("エクスポートエラーが発生しました。" & vbNewLine & "エラー番号：" & lngAPIReturn.ToString & vbNewLine & strMsg, vbOKOnly, "title")
                    Return False
                End If
            ' Other failure codes are fatal only when the requested StartDate matches the current
            ' list entry's KessanStartDate; for any other start date the failure is handled like
            ' an empty period, returning True with count 0.
            Case Else
                strMsg = strGetMsgCsvApi(lngMsgCd)
                ' The comparison is on text: StartDate.ToString has no leading zeros or
                ' separators, so a KessanStartDate written with either never matches, and the
                ' failure is then treated as an empty period.
                If pudtKomonSakiListNow.KessanStartDate = rudtParamRec.StartDate.ToString Then
                    strMsg = strMsg & vbNewLine & pudtKomonSakiListNow.DataNml & " " & rudtParamRec.StartDate & ""
                    MsgBox("エクスポートエラーが発生しました。" & vbNewLine & "エラー番号：" & lngAPIReturn.ToString & vbNewLine & strMsg, vbOKOnly, "title")
                    Return False
                Else
                    rintKaikeiDataCnt = 0
                    Return True
                End If

        End Select


    End Function

    ''' <summary>
    ''' Copies the NX record into the Navi record one field at a time, because the two structures
    ''' are distinct types and cannot be assigned to each other; JimusyoCode is not copied because
    ''' TParamRecNAVI has no such field. Both parameters are ByRef, but only rudtParamNAVI is
    ''' written.
    ''' </summary>
    Private Sub ChgApiParm(ByRef rudtParamNX As TParamRec, ByRef rudtParamNAVI As TParamRecNAVI)
        rudtParamNAVI.TantoCode = rudtParamNX.TantoCode
        rudtParamNAVI.PassWord = rudtParamNX.PassWord
        rudtParamNAVI.SystemCode = rudtParamNX.SystemCode
        rudtParamNAVI.OptionCode = rudtParamNX.OptionCode
        rudtParamNAVI.CorpCode = rudtParamNX.CorpCode
        rudtParamNAVI.StartDate = rudtParamNX.StartDate
        rudtParamNAVI.CorpPass = rudtParamNX.CorpPass
        rudtParamNAVI.TrgFileName = rudtParamNX.TrgFileName
        rudtParamNAVI.MasterKbn = rudtParamNX.MasterKbn
        rudtParamNAVI.DataClass = rudtParamNX.DataClass
        rudtParamNAVI.PatternNo = rudtParamNX.PatternNo
        rudtParamNAVI.ServerPath = rudtParamNX.ServerPath
        rudtParamNAVI.TimeOut = rudtParamNX.TimeOut
        rudtParamNAVI.TorihikiKbn = rudtParamNX.TorihikiKbn
        rudtParamNAVI.KyotuHojKbn = rudtParamNX.KyotuHojKbn
        rudtParamNAVI.StMonth = rudtParamNX.StMonth
        rudtParamNAVI.EdMonth = rudtParamNX.EdMonth
        rudtParamNAVI.KamokuType = rudtParamNX.KamokuType
        rudtParamNAVI.StKamoku = rudtParamNX.StKamoku
        rudtParamNAVI.StKamokuHojo = rudtParamNX.StKamokuHojo
        rudtParamNAVI.BumonType = rudtParamNX.BumonType
        rudtParamNAVI.StBumon = rudtParamNX.StBumon
        rudtParamNAVI.KyotuType = rudtParamNX.KyotuType
        rudtParamNAVI.StKyotu = rudtParamNX.StKyotu
        rudtParamNAVI.StTekiyo = rudtParamNX.StTekiyo
        rudtParamNAVI.StDenpyo = rudtParamNX.StDenpyo
        rudtParamNAVI.StNMonth = rudtParamNX.StNMonth
        rudtParamNAVI.StKensaku = rudtParamNX.StKensaku
        rudtParamNAVI.EdKamoku = rudtParamNX.EdKamoku
        rudtParamNAVI.EdkamokuHojo = rudtParamNX.EdkamokuHojo
        rudtParamNAVI.EdBumon = rudtParamNX.EdBumon
        rudtParamNAVI.EdKyotu = rudtParamNX.EdKyotu
        rudtParamNAVI.EdTekiyo = rudtParamNX.EdTekiyo
        rudtParamNAVI.EdDenpyo = rudtParamNX.EdDenpyo
        rudtParamNAVI.EdNMonth = rudtParamNX.EdNMonth
        rudtParamNAVI.EdKensaku = rudtParamNX.EdKensaku
        rudtParamNAVI.KanendoKbn = rudtParamNX.KanendoKbn
        rudtParamNAVI.YosanNendo = rudtParamNX.YosanNendo
        rudtParamNAVI.YosanKbn = rudtParamNX.YosanKbn
        rudtParamNAVI.SyukeiKbn = rudtParamNX.SyukeiKbn
        rudtParamNAVI.KasanKbn = rudtParamNX.KasanKbn
        rudtParamNAVI.TaniKbn = rudtParamNX.TaniKbn
        rudtParamNAVI.HasuSyoriKbn = rudtParamNX.HasuSyoriKbn
        rudtParamNAVI.SwkDetail = rudtParamNX.SwkDetail
        rudtParamNAVI.SwkKbn = rudtParamNX.SwkKbn
        rudtParamNAVI.StdDate = rudtParamNX.StdDate
        rudtParamNAVI.SwkWashKbn = rudtParamNX.SwkWashKbn
        rudtParamNAVI.SwkDataKbn = rudtParamNX.SwkDataKbn
        rudtParamNAVI.LogFile = rudtParamNX.LogFile
        rudtParamNAVI.ShowDialog = rudtParamNX.ShowDialog
        rudtParamNAVI.OpeType = rudtParamNX.OpeType
        rudtParamNAVI.FileDelete = rudtParamNX.FileDelete
        rudtParamNAVI.StartMail = rudtParamNX.StartMail
        rudtParamNAVI.OutputZeroKbn = rudtParamNX.OutputZeroKbn
        rudtParamNAVI.OutputZeroRec = rudtParamNX.OutputZeroRec
        rudtParamNAVI.AddKinKbn = rudtParamNX.AddKinKbn
        rudtParamNAVI.AddMstKbn = rudtParamNX.AddMstKbn
        rudtParamNAVI.FileCheckKbn = rudtParamNX.FileCheckKbn
        rudtParamNAVI.Work = rudtParamNX.Work
        rudtParamNAVI.SyRes1 = rudtParamNX.SyRes1
        rudtParamNAVI.SyRes2 = rudtParamNX.SyRes2
        rudtParamNAVI.SyRes3 = rudtParamNX.SyRes3
    End Sub

    ''' <summary>
    ''' Maps a connector return code to the Japanese text shown in the error dialogs; a code without
    ''' its own entry, such as -503, gets the generic other-error text. Every caller reaches it only
    ''' after ruling out 0 and 1.
    ''' </summary>
    Private Function strGetMsgCsvApi(ByVal vlngMsgCd As Long) As String
        Dim strMsg As String
        strMsg = String.Empty
        Select Case vlngMsgCd
            Case -321
                strMsg = "部門、共通補助書込み失敗"
            Case -320
                strMsg = "取引先書込み失敗"
            Case -319
                strMsg = "科目別補助書込み失敗"
            Case -318
                strMsg = "科目ｺｰﾄﾞ書込み失敗"
            Case -317
                strMsg = "開始月、終了月書込み失敗"
            Case -316
                strMsg = "詳細条件No書込み失敗"
            Case -315
                strMsg = "仕訳金額区分書込み失敗"
            Case -314
                strMsg = "仕訳抽出年月日書込み失敗"
            Case -313
                strMsg = "過年度実績区分、予算区分、予算年度区分書込み失敗"
            Case -312
                strMsg = "金額集計区分、配賦金額加算区分、金額単位、端数処理書込み失敗"
            Case -311
                strMsg = "標準日時書込み失敗"
            Case -310
                strMsg = "標準日時削除失敗"
            Case -309
                strMsg = "ﾌｧｲﾙ名書込み失敗"
            Case -308
                strMsg = "ﾌｧｲﾙ存在確認書込み失敗"
            Case -307
                strMsg = "MJSCOMMON.DBの接続に失敗しました。"
            Case -306
                strMsg = "抽出情報の取得に失敗しました。"
            Case -305
                strMsg = "エクスポートに失敗しました。"
            Case -304
                strMsg = "抽出データがありません。"
            Case -303
                strMsg = "同じファイルがあります。"
            Case -302
                strMsg = "MASDataExp.bplに不具合があります。"
            Case -301
                strMsg = "MASDataExp.bplが見つかりません。"
            Case -204
                strMsg = "キャンセルされました。"
            Case -203
                strMsg = "一部連結できないデータがありました。"
            Case -202
                strMsg = "エラーのため連結されませんでした。"
            Case -201
                strMsg = "ユーザーにより連結されませんでした。"
            Case -114
                strMsg = "仕訳の項目設定が正しくありません。"
            Case -113
                strMsg = "フッターの書込みに失敗しました。"
            Case -112
                strMsg = "処理結果の書込みに失敗しました。"
            Case -111
                strMsg = "ヘッダーの書込みに失敗しました。"
            Case -110
                strMsg = "DTMAINにレコードがありません。"
            Case -109
                strMsg = "インポートファイルの読み込みに失敗しました。"
            Case -108
                strMsg = "インポートファイルが見つかりません。"
            Case -107
                strMsg = "カラム情報がありません。"
            Case -106
                strMsg = "インポートファイル名が指定されていません。"
            Case -105
                strMsg = "パラーメータエラーです。"
            Case -104
                strMsg = "未対応なマスタ区分です。"
            Case -103
                strMsg = "インポート条件設定データがテーブルにありません。"
            Case -102
                strMsg = "MASDataImpの初期化に失敗しました。"
            Case -101
                strMsg = "エラーレコードがあります。"
            Case -29
                strMsg = "MASDataExchange.bplに不具合があります。"
            Case -28
                strMsg = "MASDataExchange.bplが見つかりません。"
            Case -27
                strMsg = "MasSystemMenu.lstが見つかりません。"
            Case -26
                strMsg = "MasSystemMenu.lstの読込みに失敗しました。"
            Case -25
                strMsg = "MasSystemMenu.lst内のBplのロードに失敗しました。"
            Case -24
                strMsg = "パスワードが違います。"
            Case -23
                strMsg = "入力された担当者コードが見つかりません。"
            Case -22
                strMsg = "会社単独が実行中です。"
            Case -21
                strMsg = "MASImport.bplに不具合があります。"
            Case -20
                strMsg = "MASImport.bplが見つかりません。"
            Case -19
                strMsg = "MASDataImp.bplに不具合があります。"
            Case -18
                strMsg = "MASDataImp.bplが見つかりません。"
            Case -17
                strMsg = "入力されたシステムコード、オプションコードに該当するプリフィックスが見つかりません。"
            Case -16
                strMsg = "システム情報の取得に失敗しました。"
            Case -15
                strMsg = "日付変換表の作成に失敗しました。"
            Case -14
                strMsg = "会社DBのOpenに失敗"
            Case -13
                strMsg = "入力された会社コードに該当する会社DBが見つかりません。"
            Case -12
                strMsg = "会社情報の取得に失敗しました。"
            Case -11
                strMsg = "排他制御エラー"
            Case -10
                strMsg = "排他情報の初期開放に失敗しました。"
            Case -9
                strMsg = "排他情報の初期化に失敗しました。"
            Case -8
                strMsg = "システム基本情報の取得に失敗しました。"
            Case -7
                strMsg = "担当者情報の取得に失敗しました。"
            Case -6
                strMsg = "デフォルトDBに接続できませんでした。"
            Case -5
                strMsg = "共通DBに接続できませんでした。"
            Case -4
                strMsg = "レジストリが正しく登録されていません｡端末セットアップを行ってください｡ """
            Case -3
                strMsg = "MJS情報ファイルの読み込みに失敗しました。"
            Case -2
                strMsg = "MJS情報ファイルが見つかりません。"
            Case -1
                strMsg = "パラメータ取得時にエラーが発生しました。"
            Case 0
                Return True
            Case 1
                Return True
            Case 2
                strMsg = "MASDataImport.exeが見つかりません。"
            Case 3
                strMsg = "インポートファイルが見つかりません。"
            Case 4
                strMsg = "例外が発生しました。"
            Case 5
                strMsg = "MASDataImport.exeの呼出しに失敗しました。"
            Case 6
                strMsg = "MASDataExport.exeが見つかりません。"
            Case 7
                strMsg = "MASDataExport.exeの呼出し時に例外が発生しました。"
            Case 8
                strMsg = "MASDataExport.exeの呼出しに失敗しました。"
            Case 9
                strMsg = "エクスポートファイルが見つかりません。"

            ' Catches every code not listed, including positive codes above 9 and negative codes
            ' between the listed ranges.
            Case Else
                strMsg = "その他のエラーです。"
        End Select
        Return strMsg
    End Function

    ''' <summary>
    ''' Resets every field of a TParamRec to 0 or Nothing, except JimusyoCode, which is set to 1;
    ''' PracticeKomonSaki relies on this so that fields it does not set reach the export with these
    ''' values.
    ''' </summary>
    Public Sub InitParamRec(ByRef rudtParamRec As TParamRec)
        rudtParamRec.TantoCode = 0        '担当者コード
        rudtParamRec.PassWord = Nothing        '担当者パスワード
        rudtParamRec.SystemCode = 0
        rudtParamRec.OptionCode = 0
        rudtParamRec.CorpCode = 0         '会社コード
        rudtParamRec.StartDate = 0        '基準日
        '処理項目（実行）（リスク分析においてはほとんど使用しない）
        rudtParamRec.CorpPass = Nothing    '会社パスワード
        rudtParamRec.TrgFileName = Nothing    '処理対象ファイル名
        rudtParamRec.MasterKbn = 0    'インポートする（マスタ区分）
        '処理項目(エクスポート）
        rudtParamRec.DataClass = 0    'エクスポートデータ区分
        rudtParamRec.PatternNo = 0    'エクスポートパターンＮｏ
        rudtParamRec.ServerPath = Nothing    'サーバパス名
        rudtParamRec.TimeOut = 0      'タイムアウト
        '項目(仕訳）
        rudtParamRec.TorihikiKbn = 0        '取引先区分
        rudtParamRec.KyotuHojKbn = 0        '共通補助利用区分
        rudtParamRec.StMonth = 0        '開始月
        rudtParamRec.EdMonth = 0        '終了月
        rudtParamRec.KamokuType = 0        '科目コード検索基本設定
        rudtParamRec.StKamoku = 0        '開始科目コード
        rudtParamRec.StKamokuHojo = 0        '開始科目別補助
        rudtParamRec.BumonType = 0        '部門コード検索基本設定
        rudtParamRec.StBumon = Nothing        '開始部門コード
        rudtParamRec.KyotuType = 0        '共通補助コード検索基本設定
        rudtParamRec.StKyotu = Nothing        '開始共通補助コード
        rudtParamRec.StTekiyo = 0        '開始摘要コード
        rudtParamRec.StDenpyo = 0        '開始伝票番号
        rudtParamRec.StNMonth = 0        '開始入力月
        rudtParamRec.StKensaku = 0        '開始検索キー
        rudtParamRec.EdKamoku = 0        '終了科目コード
        rudtParamRec.EdkamokuHojo = 0        '終了科目別補助
        rudtParamRec.EdBumon = Nothing        '終了部門コード
        rudtParamRec.EdKyotu = Nothing        '終了共通補助コード
        rudtParamRec.EdTekiyo = 0        '終了摘要コード
        rudtParamRec.EdDenpyo = 0        '終了伝票番号
        rudtParamRec.EdNMonth = 0        '終了入力月
        rudtParamRec.EdKensaku = 0        '終了検索キー
        rudtParamRec.KanendoKbn = 0      '過年度実績データ区分
        rudtParamRec.YosanNendo = 0      '予算年度
        rudtParamRec.YosanKbn = 0      '予算区分
        '項目（抽出後のデータ権更新）
        rudtParamRec.SyukeiKbn = 0    '金額集計区分
        rudtParamRec.KasanKbn = 0    '配賦金額加算区分
        rudtParamRec.TaniKbn = 0    '金額単位
        rudtParamRec.HasuSyoriKbn = 0    '端数処理区分
        '（日付処理）
        rudtParamRec.SwkDetail = 0
        rudtParamRec.SwkKbn = 0
        rudtParamRec.StdDate = 0
        rudtParamRec.SwkWashKbn = 0
        rudtParamRec.SwkDataKbn = 0
        '処理項目（ログファイル）
        rudtParamRec.LogFile = Nothing
        rudtParamRec.ShowDialog = 0
        '処理項目（自動実行）
        rudtParamRec.OpeType = 0    'オペレーション区分
        rudtParamRec.FileDelete = 0    '抽出CSVファイル削除区分
        rudtParamRec.StartMail = 0    '起動メール送信区分
        '（追加）
        rudtParamRec.OutputZeroKbn = 0
        rudtParamRec.OutputZeroRec = 0
        rudtParamRec.AddKinKbn = 0
        rudtParamRec.AddMstKbn = 0
        rudtParamRec.FileCheckKbn = 0
        rudtParamRec.Work = Nothing
        rudtParamRec.SyRes1 = 0
        rudtParamRec.SyRes2 = 0
        rudtParamRec.SyRes3 = 0
        '（追加 2014/01/16）
        rudtParamRec.JimusyoCode = 1
    End Sub

    ''' <summary>
    ''' Reads the client-list CSV written by the export. The first two rows are headers, and each
    ''' later row becomes one entry, with columns 0 to 10 mapped by position and extra columns
    ''' ignored. The count is reset to 0 but the array is not, so a file with no data rows leaves
    ''' the caller's array unchanged while the count reads 0.
    ''' </summary>
    Private Function GetCsvApiKomonSakiList(ByVal vstrTrgFileName As String, ByRef rudtKomonSakiList() As ptypKomonSakiList, ByRef rintKomonSakiListCnt As Integer) As Boolean
        Try
            ' The file is decoded as Shift-JIS, and TextFieldParser keeps a comma inside a quoted
            ' field as part of that field.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(vstrTrgFileName, System.Text.Encoding.GetEncoding("SHIFT-JIS"))
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim intRecCnt As Integer
                Dim intFldCnt As Integer
                intRecCnt = 0
                rintKomonSakiListCnt = 0
                While Not MyReader.EndOfData
                    Dim currentRow As String() = MyReader.ReadFields()
                    intRecCnt = intRecCnt + 1
                    ' Rows 1 and 2 are skipped whatever they contain, so a file with two or fewer
                    ' rows gives a count of 0.
                    If intRecCnt <= 2 Then
                        'ﾍｯﾀﾞｰ 処理なし

                    Else
                        rintKomonSakiListCnt = rintKomonSakiListCnt + 1
                        ' ReDim Preserve resizes to exactly the count, so after the first data row
                        ' the array holds one entry even if the caller passed a longer one; three
                        ' data rows end with indexes 0 to 2 and a count of 3.
                        ReDim Preserve rudtKomonSakiList(rintKomonSakiListCnt - 1)
                        intFldCnt = -1
                        Dim currentField As String
                        ' A row with fewer than 11 fields leaves the remaining string fields of
                        ' that entry as Nothing.
                        For Each currentField In currentRow
                            intFldCnt = intFldCnt + 1
                            Select Case intFldCnt
                                Case 0
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).KaisyaCd = currentField
                                Case 1
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).KessanStartDate = currentField
                                Case 2
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).DataNml = currentField
                                Case 3
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).DataNmm = currentField
                                Case 4
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).RensouSymbolNm = currentField
                                Case 5
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).DriveInfoNo = currentField
                                Case 6
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).PassWordSetteiKbn = currentField
                                Case 7
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).KessanYmdSt = currentField
                                Case 8
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).KessanYmdEd = currentField
                                Case 9
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).KoyomiKbn = currentField
                                Case 10
                                    rudtKomonSakiList(rintKomonSakiListCnt - 1).OffLineInpUseKbn = currentField
                            End Select
                        Next
                    End If

                End While
            End Using
            Return True
        Catch ex As Exception
            ' Rethrows any parser or I/O error, so the caller receives an exception instead of
            ' False; True is the only value this function returns.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the single-client CSV into rudtKomonSaki without skipping any header. Fields are
    ''' numbered across the whole file, so the first 21 fields, on whatever rows they sit, map to
    ''' the structure in order, and anything after field 20 is ignored.
    ''' </summary>
    Private Function GetCsvApiKomonSaki(ByVal vstrTrgFileName As String, ByRef rudtKomonSaki As ptypKomonSaki) As Boolean
        Try
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(vstrTrgFileName, System.Text.Encoding.GetEncoding("SHIFT-JIS"))
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim intFldCnt As Integer
                ' Set once before the loop, not per row, so if the file had a second line its
                ' first field would be number 21 and fall outside the cases.
                intFldCnt = -1
                While Not MyReader.EndOfData
                    Dim currentRow As String() = MyReader.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        intFldCnt = intFldCnt + 1

                        Select Case intFldCnt
                            Case 0
                                Dim dblTmp As Decimal
                                ' Passes the company code through Decimal and back to text, so
                                ' 00123 becomes 123; a value that is not a number throws, and the
                                ' Catch below passes that on to the caller.
                                dblTmp = CDec(currentField)
                                rudtKomonSaki.KaisyaCd = dblTmp.ToString
                            Case 1
                                rudtKomonSaki.KaisyaNml = currentField
                            Case 2
                                rudtKomonSaki.KaisyaNmm = currentField
                            Case 3
                                rudtKomonSaki.PostNo = currentField
                            Case 4
                                rudtKomonSaki.Adrs1 = currentField
                            Case 5
                                rudtKomonSaki.Adrs2 = currentField
                            Case 6
                                rudtKomonSaki.TelNo = currentField
                            Case 7
                                rudtKomonSaki.StartDate = currentField
                            Case 8
                                rudtKomonSaki.EndDate = currentField
                            Case 9
                                rudtKomonSaki.KaisiDay = currentField
                            Case 10
                                rudtKomonSaki.KoyomiKbn = currentField
                            Case 11
                                rudtKomonSaki.TyukanKessanKbn = currentField
                            Case 12
                                rudtKomonSaki.TyukanKessanSumKbn = currentField
                            Case 13
                                rudtKomonSaki.SeturituYmd = currentField
                            Case 14
                                rudtKomonSaki.KiNo = currentField
                            Case 15
                                rudtKomonSaki.DataKbn = currentField
                            Case 16
                                rudtKomonSaki.HoujinKbn = currentField
                            Case 17
                                rudtKomonSaki.KouekiHoujinKbn = currentField
                            Case 18
                                rudtKomonSaki.GappeiDataKbn = currentField
                            Case 19
                                rudtKomonSaki.GetuziKakuteiKbn = currentField
                            Case 20
                                rudtKomonSaki.KessanKakuteiKbn = currentField
                        End Select
                    Next

                End While
            End Using
            Return True
        Catch ex As Exception
            ' As in the list reader, errors reach the caller as exceptions.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads one period's accounts written by the interface for the period index vintYearLoopCnt.
    ''' The file is Shift-JIS and comma-separated; the first two rows are headers. Columns map by
    ''' position in the order of ptypKaikeiKamokuKinGakuData: period number, account code, name,
    ''' SeiZanKbn, BsPlKbn, KamokuBunsekiCd, opening balance, the 12 monthly amounts, YosanKbn.
    ''' The array holds exactly rintKaikeiDataCnt entries, each with 12 monthly amounts.
    ''' </summary>
    Private Function GetCsvApiKaikeiData(ByVal vintYearLoopCnt As Integer, ByVal vstrTrgFileName As String, ByRef rudtKaikeiData() As ptypKaikeiKamokuKinGakuData, ByRef rintKaikeiDataCnt As Integer) As Boolean
        Try
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(vstrTrgFileName, System.Text.Encoding.GetEncoding("SHIFT-JIS"))
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim intRecCnt As Integer
                Dim intFldCnt As Integer
                intRecCnt = 0
                rintKaikeiDataCnt = 0
                ' Clearing the array first means a file with only the two header rows returns
                ' Nothing with a count of 0, rather than rows left from an earlier period.
                rudtKaikeiData = Nothing
                While Not MyReader.EndOfData
                    Dim currentRow As String() = MyReader.ReadFields()
                    intRecCnt = intRecCnt + 1
                    If intRecCnt <= 2 Then
                        'ﾍｯﾀﾞｰ 処理なし

                    Else
                        rintKaikeiDataCnt = rintKaikeiDataCnt + 1
                        ReDim Preserve rudtKaikeiData(rintKaikeiDataCnt - 1)
                        With rudtKaikeiData(rintKaikeiDataCnt - 1)
                            ' Each entry gets its own 12-element month array before its fields are
                            ' read, so a row with fewer than 19 fields leaves the missing months
                            ' at 0 instead of raising an index error.
                            ReDim .MonthKinGaku(11)
                            intFldCnt = -1
                            Dim currentField As String
                            For Each currentField In currentRow
                                intFldCnt = intFldCnt + 1
                                Select Case intFldCnt
                                    Case 0
                                        ' CInt and CDec throw on text that is not a number, and
                                        ' the whole read then fails through the Catch below; there
                                        ' is no per-field fallback.
                                        .Kino = CInt(currentField)
                                    Case 1
                                        .KamokuCd = currentField
                                    Case 2
                                        .KamokuNm = currentField
                                    Case 3
                                        .SeiZanKbn = CInt(currentField)
                                    Case 4
                                        .BsPlKbn = CInt(currentField)
                                    Case 5
                                        .KamokuBunsekiCd = CInt(currentField)
                                    Case 6
                                        .KisyuZandaka = CDec(currentField)
                                    Case 7 To 18
                                        ' Columns 7 to 18 are the twelve months: column 7 goes to
                                        ' index 0 and column 18 to index 11, so intFldCnt 10
                                        ' writes MonthKinGaku(3).
                                        .MonthKinGaku(intFldCnt - 7) = CDec(currentField)
                                    Case 19
                                        .YosanKbn = CInt(currentField)
                                End Select
                            Next
                        End With
                    End If

                End While
            End Using
            Return True
        Catch ex As Exception
            ' Rethrows, so a parse error reaches PracticeKaikeiData as an exception and passes on
            ' to its caller rather than turning into a False result.
            Throw ex
        End Try
    End Function
End Module
