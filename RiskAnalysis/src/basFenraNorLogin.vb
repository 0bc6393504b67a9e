''' <summary>
''' Reads the NxRenkeiDir and NaviRenkeiDir columns of tm_FenraNorKankyo into a typed table, using
''' one short-timeout DBAccess object that is connected, queried and disposed inside a single call.
''' </summary>
Module basFenraNorLogin

        ''' <summary>
        ''' ACE-Link環境データ(tm_FenraNorKankyo)を取得
        ''' </summary>
        ''' <param name="rdtData">[OUT]取得したACE-Link環境データ</param>
        ''' <returns>True:データあり  False:データなし</returns>
        Public Function Select_tmFenraNorKankyo(ByRef rdtData As dstFenraNorLogin.TMFENRANORKANKYODataTable) As Boolean

            Dim clsDbAccess As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
            Dim strSQL As New System.Text.StringBuilder
            Dim rdt As New dstFenraNorLogin.TMFENRANORKANKYODataTable

            Try

                'ＤＢ接続
                clsDbAccess.DbConnect()

                'ACE-Link環境データ取得SQL作成
                strSQL.Clear()
                ' No WHERE clause, so every row of tm_FenraNorKankyo is read.
                strSQL.Append(" SELECT AK.NxRenkeiDir ")
                strSQL.Append("      , AK.NaviRenkeiDir ")
                strSQL.Append("   FROM tm_FenraNorKankyo AK")

                'ACE-Link環境データ取得
                rdt = clsDbAccess.DbSelect(strSQL.ToString(), rdt)

                ' The output table is set only after DbSelect returns, and True follows whatever
                ' the row count, so an empty table still yields True.
                rdtData = rdt
                Return True

            Catch ex As Exception
                Throw (ex)

            Finally
                ' This runs after both a normal return and a rethrow, so DbDispose is called even
                ' when the connect or the select fails.
                clsDbAccess.DbDispose()
            End Try

        End Function
End Module
