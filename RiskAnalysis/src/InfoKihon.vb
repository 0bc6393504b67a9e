''' <summary>
''' Reads the VersionNmm and SetUpYmdTime columns of tm_Kihon into a typed table, using one
''' short-timeout DBAccess object that is connected, queried and disposed within a single call.
''' </summary>
Module InfoKihon

    '''************************************************************************************************
    ''' <summary>
    '''     基本情報データ(TMKIHON)を取得
    ''' </summary>
    ''' <param name="rdtData">[OUT]取得した基本情報データ</param>
    ''' <returns>True:データあり  False:データなし</returns>
    '''************************************************************************************************
    Public Function Select_tmKihon(ByRef rdtData As dstInfoKihon.TMKIHONDataTable) As Boolean
        Dim clsDbAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSQL As New System.Text.StringBuilder
        Dim rdt As New dstInfoKihon.TMKIHONDataTable

        Try
            'ＤＢ接続
            clsDbAccess.DbConnect()

            '基本情報データ取得SQL作成
            strSQL.Clear()
            ' Without a WHERE clause, every row of tm_Kihon is returned, and only these two
            ' columns are filled.
            strSQL.Append(" SELECT KH.VersionNmm ")
            strSQL.Append("      , KH.SetUpYmdTime ")
            strSQL.Append("   FROM tm_Kihon KH")

            '基本情報データ取得
            rdt = clsDbAccess.DbSelect(strSQL.ToString(), rdt)

            ' rdtData is assigned only after the select succeeds, so on an exception the caller's
            ' table is left as it was.
            rdtData = rdt
            Return True

        Catch ex As Exception
            Throw (ex)
        Finally
            clsDbAccess.DbDispose()
        End Try

    End Function
End Module
