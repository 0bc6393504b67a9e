' Reads the office-settings tables and rewrites the office record, each call through its own
' DBAccess with a short timeout. Every function connects, runs its SQL and disposes the connection
' in Finally, so nothing stays open between calls. The two readers return a typed table, or
' Nothing after an error message has been shown. The saver replaces the whole tm_Jimusho table
' with the first row of the table it is given, inside one transaction.
Imports System.Text
Imports RiskAnalysis.DBAccess


Module basSettings01

    ''' <summary>
    ''' 協会の情報を取得する
    ''' </summary>
    Public Function Select_Tanikai() As DataTable

        ' SQL文
        Dim strSQL As New System.Text.StringBuilder
        Dim tblData As New dstSettings01.TDTANIKAIDataTable

        Dim accMain As DBAccess

        accMain = New DBAccess(SQLTimeOutParameter.ShortTime)

        strSQL.Append(" SELECT ")
        ' ISNULL turns NULL columns into empty strings, so the typed row's string properties can
        ' be read without a DBNull check.
        strSQL.Append("  ISNULL(ObjCd, '')   AS ObjCd ")
        strSQL.Append(" ,ISNULL(ObjNmm, '')  AS ObjNmm ")
        strSQL.Append(" FROM tm_TaniKai ")

        Try
            accMain.DbConnect()
            ' The aliased column names match the columns of the typed table passed in, which is
            ' what the result is mapped onto.
            tblData = accMain.DbSelect(strSQL.ToString, tblData)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            ' Finally runs even after the early Return Nothing, so the connection is released on
            ' both paths.
            accMain.DbDispose()
        End Try

        Return tblData

    End Function


    ''' <summary>
    ''' 事務所情報を取得する
    ''' </summary>
    Public Function Select_Jimusho() As DataTable

        ' SQL文
        Dim strSQL As New System.Text.StringBuilder
        Dim tblData As New dstSettings01.TDJIMUSHODataTable

        Dim accMain As DBAccess

        accMain = New DBAccess(SQLTimeOutParameter.ShortTime)

        strSQL.Append(" SELECT ")
        ' Every column is wrapped in ISNULL for the same reason as in Select_Tanikai; the alias
        ' names match the TDJIMUSHO typed table.
        strSQL.Append("  ISNULL(TanikaiCd, '')      AS TanikaiCd ")
        strSQL.Append(" ,ISNULL(ObjNmsl, '')        AS ObjNmsl ")
        strSQL.Append(" ,ISNULL(PostCdNms, '')      AS PostCdNms ")
        strSQL.Append(" ,ISNULL(Addr1Memo, '')      AS Addr1Memo ")
        strSQL.Append(" ,ISNULL(Addr2Memo, '')      AS Addr2Memo ")
        strSQL.Append(" ,ISNULL(TelNoNmm, '')       AS TelNoNmm ")
        strSQL.Append(" ,ISNULL(FaxNoNmm, '')       AS FaxNoNmm ")
        strSQL.Append(" ,ISNULL(DairitenNo, '')     AS DairitenNo ")
        strSQL.Append(" ,ISNULL(DairitenNmsl, '')   AS DairitenNmsl ")
        strSQL.Append(" FROM tm_Jimusho ")

        Try
            accMain.DbConnect()
            tblData = accMain.DbSelect(strSQL.ToString, tblData)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
            Return Nothing
        Finally
            accMain.DbDispose()
        End Try

        Return tblData

    End Function


    ''' <summary>
    ''' 事務所情報を保存する
    ''' </summary>
    Public Function Save_Tanikai(ByVal vtblData As dstSettings01.TDJIMUSHODataTable) As Boolean

        ' SQL文
        Dim strSQL As New System.Text.StringBuilder
        Dim accMain As DBAccess
        Dim intCnt As Integer

        accMain = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            accMain.DbConnect()
            accMain.DbBeginTrans()

            '-----------------------------------------------------------------------------------------
            '事務所情報 DELETE
            '-----------------------------------------------------------------------------------------
            strSQL.Append(" DELETE FROM tm_Jimusho ")
            ' Every existing row is deleted without a WHERE clause, so after commit the table
            ' holds only the row inserted below; the affected count is not checked.
            intCnt = accMain.DbUpdate(strSQL.ToString)
            strSQL.Clear()


            '-----------------------------------------------------------------------------------------
            '事務所情報 INSERT
            '-----------------------------------------------------------------------------------------
            strSQL.Append(" INSERT INTO tm_Jimusho ( ")
            strSQL.Append("  TaniKaiCd ")
            strSQL.Append(" ,ObjNmsl ")
            strSQL.Append(" ,PostCdNms ")
            strSQL.Append(" ,Addr1Memo ")
            strSQL.Append(" ,Addr2Memo ")
            strSQL.Append(" ,TelNoNmm ")
            strSQL.Append(" ,FaxNoNmm ")
            strSQL.Append(" ,DairitenNo ")
            strSQL.Append(" ,DairitenNmsl ")
            strSQL.Append(" ) VALUES ( ")
            ' Only row 0 is written. An empty table throws here, which goes to the Catch, rolls
            ' back the delete and returns False.
            strSQL.Append("  ").Append(DBConvert.SetSQLStr(vtblData(0).TaniKaiCd))
            ' Control characters are replaced before SetSQLStr builds the literal, for every text
            ' field but TaniKaiCd.
            strSQL.Append(" ,").Append(DBConvert.SetSQLStr(Common.ReplaceCtlChar(vtblData(0).ObjNmsl)))
            strSQL.Append(" ,").Append(DBConvert.SetSQLStr(Common.ReplaceCtlChar(vtblData(0).PostCdNms)))
            strSQL.Append(" ,").Append(DBConvert.SetSQLStr(Common.ReplaceCtlChar(vtblData(0).Addr1Memo)))
            strSQL.Append(" ,").Append(DBConvert.SetSQLStr(Common.ReplaceCtlChar(vtblData(0).Addr2Memo)))
            strSQL.Append(" ,").Append(DBConvert.SetSQLStr(Common.ReplaceCtlChar(vtblData(0).TelNoNmm)))
            strSQL.Append(" ,").Append(DBConvert.SetSQLStr(Common.ReplaceCtlChar(vtblData(0).FaxNoNmm)))
            strSQL.Append(" ,").Append(DBConvert.SetSQLStr(Common.ReplaceCtlChar(vtblData(0).DairitenNo)))
            strSQL.Append(" ,").Append(DBConvert.SetSQLStr(Common.ReplaceCtlChar(vtblData(0).DairitenNmsl)))
            strSQL.Append(" ) ")

            intCnt = accMain.DbUpdate(strSQL.ToString)


            ' The commit comes only after both the delete and the insert succeed, so a failed
            ' insert never leaves the table empty.
            accMain.DbCommit()

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
            ' The rollback follows the error message and undoes the delete; False tells the caller
            ' that nothing was saved.
            Call accMain.DbRollback()
            Return False

        Finally
            accMain.DbDispose()
        End Try

        Return True

    End Function

End Module
