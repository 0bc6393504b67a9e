Imports System.IO
Imports RiskAnalysis.ExternalDataLink

Namespace RiskAnalysis.Tests

    ' The FENRANOR link (ExternalDataLink) asks the accounting system's interface for export files
    ' and reads them; here that system is played by the MASDataExchange stand-in on the sample
    ' books in stubs/Win32/books. Common.GetProfileString reads the install and login ini files.
    Public Class ExternalDataLinkTests

        ''' <summary>
        ''' Climbs from the test binary's directory one parent at a time until a directory holding
        ''' stubs, Win32 and books is found.
        ''' </summary>
        Private Shared Function BooksDir() As String
            Dim strDir As String = AppDomain.CurrentDomain.BaseDirectory
            Do Until Directory.Exists(Path.Combine(strDir, "stubs", "Win32", "books"))
                strDir = Path.GetDirectoryName(strDir.TrimEnd(Path.DirectorySeparatorChar))
            Loop
            Return Path.Combine(strDir, "stubs", "Win32", "books")
        End Function

        ''' <summary>
        ''' Sets the two shared settings the link reads, whether the OS is 64-bit and which
        ''' accounting system is connected. It then returns a fresh, initialised record carrying a
        ''' fixed login. Every later call in the same test goes to the system chosen here.
        ''' </summary>
        Private Shared Function Login(ByVal vstrSystem As String) As TParamRec
            pbol64BitOS = Environment.Is64BitOperatingSystem
            pstrConnextSystem = vstrSystem
            Dim udtParamRec As New TParamRec
            InitParamRec(udtParamRec)
            udtParamRec.TantoCode = 1001
            udtParamRec.PassWord = "pass1001"
            udtParamRec.PatternNo = 1
            Return udtParamRec
        End Function

        ' The request GetKaikeiData (frmSystemMain) sends for one period index.
        Private Shared Function KaikeiRequest(ByVal vintYearLoopCnt As Integer, ByVal vintStartDate As Integer) As TParamRec
            ' Reuses the system set by the last Login, so Login must run before KaikeiRequest.
            Dim udtParamRec As TParamRec = Login(pstrConnextSystem)
            udtParamRec.SystemCode = 4110
            udtParamRec.CorpCode = 101
            udtParamRec.StartDate = vintStartDate
            udtParamRec.MasterKbn = 1
            ' Index 0 asks with data class 21 and any other index with class 22. KanendoKbn takes
            ' the index but never less than 1, so indexes 0 and 1 both give 1 and index 2 gives 2.
            udtParamRec.DataClass = If(vintYearLoopCnt = 0, 21, 22)
            udtParamRec.KanendoKbn = Math.Max(vintYearLoopCnt, 1)
            udtParamRec.YosanKbn = 1
            Return udtParamRec
        End Function

        <Fact>
        Public Sub ImportsClientListClientAndAccountsOfAPeriod()
            Dim udtParamRec As TParamRec = Login(pcstrConnectSys_NxPro)
            Dim udtList() As ptypKomonSakiList = Nothing
            Dim intCnt As Integer
            ' The listing reads the sample books and must find eight clients. The sixth one, index
            ' 5, is company 101.
            Assert.True(PracticeKomonSakiList(BooksDir(), udtParamRec, udtList, intCnt))
            Assert.Equal(8, intCnt)
            Assert.Equal("101", udtList(5).KaisyaCd)
            Assert.Equal("20240401", udtList(5).KessanStartDate)
            Assert.Equal("株式会社サンプル商事", udtList(5).DataNml)

            ' PracticeKomonSaki works on the shared current-client entry, so that entry is set
            ' first. The request then carries the same company code and start date as the listed
            ' client.
            pudtKomonSakiListNow = udtList(5)
            udtParamRec.CorpCode = 101
            udtParamRec.StartDate = 20240401
            Assert.True(PracticeKomonSaki(BooksDir(), udtParamRec))
            ' The period number and start date come back as strings, with the date written with
            ' slashes.
            Assert.Equal("13", pudtKomonSaki.KiNo)
            Assert.Equal("2024/04/01", pudtKomonSaki.StartDate)

            Dim udtKaikei() As ptypKaikeiKamokuKinGakuData = Nothing
            ' Index 2 gives class 22 and KanendoKbn 2. The first row's period 11 is two below the
            ' client's 13. The returned count and the array length must agree.
            Assert.True(PracticeKaikeiData(BooksDir(), 2, KaikeiRequest(2, 20240401), udtKaikei, intCnt))
            Assert.Equal(22, intCnt)
            Assert.Equal(intCnt, udtKaikei.Length)
            With udtKaikei(0)
                Assert.Equal(11, .Kino)
                Assert.Equal("111", .KamokuCd)
                Assert.Equal("現金預金", .KamokuNm)
                Assert.Equal(1, .BsPlKbn)
                Assert.Equal(1, .YosanKbn)
                Assert.Equal(4750000D, .KisyuZandaka)
                ' MonthKinGaku holds twelve monthly amounts, and index 11 is the last month.
                Assert.Equal(12, .MonthKinGaku.Length)
                Assert.Equal(114000D, .MonthKinGaku(11))
            End With
        End Sub

        <Fact>
        Public Sub NaviRecordReachesTheInterfaceThroughChgApiParm()
            Dim udtParamRec As TParamRec = Login(pcstrConnectSys_Navi)
            Dim udtList() As ptypKomonSakiList = Nothing
            Dim intCnt As Integer
            ' Only the connected system differs from the first test, yet the same eight clients
            ' must come back.
            Assert.True(PracticeKomonSakiList(BooksDir(), udtParamRec, udtList, intCnt))
            Assert.Equal(8, intCnt)
        End Sub

        <Fact>
        Public Sub EarlierPeriodWithoutDataIsEmptyNotAnError()
            ' Only the shared settings set by Login are needed here, because KaikeiRequest builds
            ' the request itself.
            Login(pcstrConnectSys_NxPro)
            Dim udtKaikei() As ptypKaikeiKamokuKinGakuData = Nothing
            ' The count starts at -1, so the zero expected below proves the call wrote it.
            Dim intCnt As Integer = -1
            ' The books of company 101 begin with the year from 2019/04/01; six years earlier has none.
            Assert.True(PracticeKaikeiData(BooksDir(), 4, KaikeiRequest(4, 20170401), udtKaikei, intCnt))
            ' A period without books still returns True, with a zero count and the array left
            ' Nothing rather than empty.
            Assert.Equal(0, intCnt)
            Assert.Null(udtKaikei)
        End Sub

        <Fact>
        Public Sub GetProfileStringReadsTheKeyOfItsSectionOnly()
            Dim strFile As String = Path.GetTempFileName()
            Try
                ' The file is written in code page 932, so the reader is tested on Japanese text.
                ' It is also tested with spaces around the equals sign on the first key and none
                ' on the second.
                File.WriteAllText(strFile, "[Kihon]" & vbCrLf & "LicenceNo = L-001" & vbCrLf & "Pass=AQIDBA==" & vbCrLf & "[Jimusho]" & vbCrLf & "JimushoName=山田事務所" & vbCrLf,
                                  System.Text.Encoding.GetEncoding(932))
                Assert.Equal("L-001", CStr(Global.RiskAnalysis.Common.GetProfileString("Kihon", "LicenceNo", strFile)))
                Assert.Equal("AQIDBA==", CStr(Global.RiskAnalysis.Common.GetProfileString("Kihon", "Pass", strFile)))
                Assert.Equal("山田事務所", CStr(Global.RiskAnalysis.Common.GetProfileString("Jimusho", "JimushoName", strFile)))
                ' A key asked for under the wrong section gives an empty string, not the value
                ' from another section.
                Assert.Equal("", CStr(Global.RiskAnalysis.Common.GetProfileString("Kihon", "JimushoName", strFile)))
            Finally
                File.Delete(strFile)
            End Try
        End Sub

        <Fact>
        Public Sub GetProfileStringOfAMissingFileFails()
            ' Assert.Throws(Of Exception) needs that exact type, so a missing file must raise a
            ' plain Exception carrying the fixed message rather than return empty.
            Dim ex As Exception = Assert.Throws(Of Exception)(Function() Global.RiskAnalysis.Common.GetProfileString("Kihon", "LicenceNo", Path.Combine(Path.GetTempPath(), "no-such-file.ini")))
            Assert.Equal("設定ファイルが存在しません。", ex.Message)
        End Sub

    End Class

End Namespace
