''' <summary>
''' Reads the saved own-company-share rough valuation for one license and analysis number into the
''' report table and rescales its money columns. It also reports whether any valuation row exists
''' for a given link edit code. Each function relies on another module's query and treats a Nothing
''' result from it as an error.
''' </summary>
Friend Module basJisyaKabuGaisanHyouka

#Region "自社株概算評価額帳票データ抽出"

    ''' <summary>
    ''' 自社株概算評価額帳票データ抽出
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>保存済み（連携編集区分 "2"）の自社株概算評価額。抽出でエラーが発生した場合は Nothing</returns>
    Public Function funcSelectJisyakabuGaisan(ByVal vstrLicenseNo As String _
                                            , ByVal vdecBunsekiRenban As Decimal) As dstJisyaKabuGaisanHyouka.JISYAKABUGAISANHYOUKADataTable

        Dim dtRtn As New dstJisyaKabuGaisanHyouka.JISYAKABUGAISANHYOUKADataTable
        Dim dtJisyaKabu As dstJigHoshou04.JISYAKABUGAISANHYOUKADataTable

        dtJisyaKabu = basJigHoshou04.funcSelectJisyakabuGaisan(vstrLicenseNo, vdecBunsekiRenban)
        If dtJisyaKabu Is Nothing Then  'プログラムエラーにより中断
            Return Nothing
        End If

        '列名で帳票用テーブルへ移す
        dtRtn.Load(dtJisyaKabu.CreateDataReader())

        '金額は円で保存されているため、他の帳票と同じく千円単位（単位項目コード "2" 固定）に換算する
        For Each dr As DataRow In dtRtn.Rows
            ' Every listed name must be a column of the report table. A missing one makes the
            ' indexer throw, and nothing here catches it.
            For Each strCol As String In {"Sisan", "Husai", "Sihon", "TotiBoka", "TotiJika", "EtcBoka", "EtcJika", "Hukumieki1", "Hukumieki2", "Houjinzei2", _
                                          "ResultHukumieki", "ResultHoujinzeiHukumieki", "ResultJikaGaisan1", "ResultJikaGaisan2", "ResultKabuHyouka1", "ResultKabuHyouka2"}
                ' DBNull cells stay DBNull, so empty amounts remain empty on the report instead of
                ' becoming 0.
                If Not IsDBNull(dr(strCol)) Then dr(strCol) = Common.ChgTaniKingaku(CDec(dr(strCol)), "2")
            Next
        Next

        Return dtRtn

    End Function

    ''' <summary>
    ''' 自社株概算評価額データの存在確認
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード</param>
    ''' <returns>該当データあり True / なし・エラー時 False</returns>
    Public Function funcSelectCntJisyakabuGaisan(ByVal vstrLicenseNo As String _
                                               , ByVal vintBunsekiRenban As Integer _
                                               , ByVal vstrRenkeiEditKbnCd As String) As Boolean

        Dim dtJisyaKabu As dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable

        dtJisyaKabu = basKabuGaisan.funcSelectJisyakabuGaisan(vstrLicenseNo, vintBunsekiRenban, vstrRenkeiEditKbnCd)

        ' A query error (Nothing) and an empty result both give False, so callers cannot tell them
        ' apart.
        Return dtJisyaKabu IsNot Nothing AndAlso dtJisyaKabu.Rows.Count > 0

    End Function

#End Region

End Module
