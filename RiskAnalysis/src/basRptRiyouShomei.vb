''' <summary>
''' Builds the usage certificate report row from the saved client record (link edit code "2") and
''' the office header data. A Nothing from either query aborts with Nothing before any row is built.
''' </summary>
Friend Module basRptRiyouShomei

#Region "利用証明書帳票データ抽出"

    ''' <summary>
    ''' 利用証明書帳票データ抽出
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンスNo</param>
    ''' <param name="vintBunsekiRenban">分析連番</param>
    ''' <returns>顧問先名と事務所・代理店名の1行（顧問先がなければ0行）。抽出でエラーが発生した場合は Nothing</returns>
    Public Function funcSelectRptRiyouShomei(ByVal vstrLicenseNo As String _
                                           , ByVal vintBunsekiRenban As Integer) As dstRptRiyouShomei.TDRIYOUSHOMEIDataTable

        Dim dtRtn As New dstRptRiyouShomei.TDRIYOUSHOMEIDataTable
        Dim dtKomonSaki As dstSimulationTop01.TDRENKEIKOMONSAKIDataTable
        Dim dtJimusho As dstRptHyoshi.TDJIMUSHODataTable
        Dim rowRtn As dstRptRiyouShomei.TDRIYOUSHOMEIRow

        '顧問先データ抽出
        dtKomonSaki = basSimulationTop01.Select_tdRenkeiKomonSaki(vstrLicenseNo, vintBunsekiRenban, "2")
        If dtKomonSaki Is Nothing Then  'プログラムエラーにより中断
            Return Nothing
        End If

        '事務所データ抽出
        dtJimusho = basHyosi.funcSelectHyoshi()
        If dtJimusho Is Nothing Then  'プログラムエラーにより中断
            Return Nothing
        End If

        ' With no client row the table is returned empty. Only the first client row and the first
        ' office row are used.
        If dtKomonSaki.Rows.Count > 0 Then
            rowRtn = dtRtn.NewTDRIYOUSHOMEIRow
            rowRtn.KomonsakiNml = dtKomonSaki(0).KomonsakiNml          '顧問先名
            ' Names start empty so the row is complete even when the office table has no rows.
            rowRtn.ObjNmsl = String.Empty                               '事務所名
            rowRtn.DairitenNmsl = String.Empty                          '代理店名
            If dtJimusho.Rows.Count > 0 Then
                rowRtn.ObjNmsl = dtJimusho(0).ObjNmsl
                ' Convert.ToString turns DBNull into an empty string where the typed property
                ' would throw.
                rowRtn.DairitenNmsl = Convert.ToString(dtJimusho(0)("DairitenNmsl"))   'DairitenNmsl は NULL のことがある
            End If
            dtRtn.Rows.Add(rowRtn)
        End If

        Return dtRtn

    End Function

#End Region

End Module
