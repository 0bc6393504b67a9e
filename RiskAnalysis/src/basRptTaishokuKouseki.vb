''' <summary>
''' Copies the saved retirement-allowance data for one analysis into the report dataset. Position
''' settings are copied first and indexed by code, so the officer loop that follows can show
''' position names instead of codes. Only officers marked for printing are copied, with tenure and
''' the allowance-plus-merit total worked out here. A Nothing from either query aborts with Nothing.
''' </summary>
Friend Module basRptTaishokuKouseki

#Region "役員退職金対策（功績倍率法）帳票データ抽出"

    ''' <summary>
    ''' 役員退職金対策（功績倍率法）帳票データ抽出
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>印刷対象（PrintKbn = 1）の役員と役職設定。抽出でエラーが発生した場合は Nothing</returns>
    ''' <remarks>保存済み（連携編集区分 "2"）の役員退職金データを千円単位で読み、役職コードを役職名に置き換える</remarks>
    Public Function funcSelectRptTaishokuKousekiData(ByVal vstrLicenseNo As String _
                                                   , ByVal vdecBunsekiRenban As Decimal) As dstRptTaishokuKouseki

        Dim dstRtn As New dstRptTaishokuKouseki
        Dim dtTaishoku As dstTaishoku01.TDTAISHOKUKOUSEKIDataTable
        Dim dtYakushoku As dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
        Dim rowMain As dstRptTaishokuKouseki.TDTAISHOKUKOUSEKIRow
        Dim rowSub As dstRptTaishokuKouseki.TDYAKUSHOKUSETTEITAIKOUSEKIRow
        ' Maps position code to position name. It is filled from the settings rows and read
        ' through GetYakushokuNm.
        Dim dicYakushokuNm As New Dictionary(Of String, String)

        '役員退職金データ抽出（金額単位：千円）
        dtTaishoku = basTaishoku01.Select_tdTaishokuKouseki(vstrLicenseNo, vdecBunsekiRenban, "2", "2", "2")
        If dtTaishoku Is Nothing Then  'プログラムエラーにより中断
            Return Nothing
        End If

        '役職設定データ抽出
        dtYakushoku = basTaishoku01.Select_tdYakushokuSetteiTaiKouseki(vstrLicenseNo, vdecBunsekiRenban, "2")
        If dtYakushoku Is Nothing Then  'プログラムエラーにより中断
            Return Nothing
        End If

        ' Every settings row is copied, whether or not any printed officer uses it.
        For Each drYakushoku As dstTaishoku01.TDYAKUSHOKUSETTEITAIKOUSEKIRow In dtYakushoku
            rowSub = dstRtn.TDYAKUSHOKUSETTEITAIKOUSEKI.NewTDYAKUSHOKUSETTEITAIKOUSEKIRow
            rowSub.YakushokuCd = drYakushoku.YakushokuCd
            rowSub.YakuSyokuNml = drYakushoku.YakuSyokuNml
            rowSub.KousekiRate = drYakushoku.KousekiRate          '功績倍率
            rowSub.KoroKasanRate = drYakushoku.KoroKasanRate      '功労金加算率
            dstRtn.TDYAKUSHOKUSETTEITAIKOUSEKI.Rows.Add(rowSub)
            ' Assignment rather than Add means a repeated code overwrites the earlier name instead
            ' of throwing, so the last row wins.
            dicYakushokuNm(drYakushoku.YakushokuCd) = drYakushoku.YakuSyokuNml
        Next

        '印刷対象の役員のみ
        For Each drTaishoku As dstTaishoku01.TDTAISHOKUKOUSEKIRow In dtTaishoku
            ' Officers with any other PrintKbn are left out of the report table entirely.
            If drTaishoku.PrintKbn <> 1 Then Continue For

            rowMain = dstRtn.TDTAISHOKUKOUSEKI.NewTDTAISHOKUKOUSEKIRow
            rowMain.YakuinRenBan = drTaishoku.YakuinRenBan
            rowMain.YakuinNml = drTaishoku.YakuinNml                                          '役員名
            rowMain.Nenrei = drTaishoku.Nenrei                                                '年齢
            rowMain.YakushokuNm = GetYakushokuNm(dicYakushokuNm, drTaishoku.YakushokuCd)     '役職名
            ' For example, a planned retirement age of 70 and an appointment age of 45 give 25
            ' years.
            rowMain.ZaininKikan = drTaishoku.TaishokuYoteiAge - drTaishoku.YakuinShuninAge    '在任期間（就任から退職予定まで）
            rowMain.LastHoshuTsukigaku = drTaishoku.LastHoshuTsukigaku                        '最終報酬月額
            rowMain.LastYakushokuNm = GetYakushokuNm(dicYakushokuNm, drTaishoku.LastYakushokuCd) '最終役職名
            rowMain.TaishokuKin = drTaishoku.TaishokuKin                                      '退職金
            rowMain.KoroKasanKin = drTaishoku.KoroKasanKin                                    '功労加算金
            ' The sum uses the unit the rows were read in. For example, 30000 plus 9000 gives
            ' 39000.
            rowMain.TaishokuKoroKin = drTaishoku.TaishokuKin + drTaishoku.KoroKasanKin
            rowMain.ChoiKinGyomuChu = drTaishoku.ChoiKinGyomuChu                              '弔慰金（業務上）
            dstRtn.TDTAISHOKUKOUSEKI.Rows.Add(rowMain)
        Next

        Return dstRtn

    End Function

    Private Function GetYakushokuNm(ByVal vdicYakushokuNm As Dictionary(Of String, String), ByVal vstrYakushokuCd As String) As String
        If vdicYakushokuNm.ContainsKey(vstrYakushokuCd) Then
            Return vdicYakushokuNm(vstrYakushokuCd)
        End If
        ' An unknown code gives an empty name rather than an exception, so a position missing from
        ' the settings prints blank.
        Return String.Empty
    End Function

#End Region

End Module
