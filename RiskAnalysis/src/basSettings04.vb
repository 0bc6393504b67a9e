''' <summary>
''' Reads and replaces the settings held in tm_FenraNorKankyo, which are two link directory paths,
''' NxRenkeiDir and NaviRenkeiDir. Select_tmFenraNorKankyo loads every row into the typed table
''' passed by reference. Save_Data overwrites the table with the first row of the given table,
''' inside one transaction. Each function opens its own DBAccess connection and closes it in
''' Finally, so the two share no state. Errors reach the caller as rethrown exceptions, and every
''' normal return yields True.
''' </summary>
Friend Module basSettings04

    ''' <summary>
    ''' Aceリンク環境取得
    ''' </summary>
    ''' <param name="rdtData">Aceリンク環境</param>
    ''' <returns>True:正常 False:失敗</returns>
    Public Function Select_tmFenraNorKankyo(ByRef rdtData As dstSettings04.TMFENRANORKANKYODataTable) As Boolean

        Dim DB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New System.Text.StringBuilder()
        Dim dtData As New dstSettings04.TMFENRANORKANKYODataTable

        Try
            ' DBオープン
            DB.DbConnect()

            With strSql
                .Clear()
                .Append(" SELECT AK.NxRenkeiDir ")
                .Append("      , AK.NaviRenkeiDir ")
                .Append("   FROM tm_FenraNorKankyo AK")
            End With

            ' DbSelect's return value replaces dtData. If the query throws, the assignment to
            ' rdtData below is skipped and the caller's table is left unchanged.
            dtData = DB.DbSelect(strSql.ToString(), dtData)

            rdtData = dtData

            Select_tmFenraNorKankyo = True

        Catch ex As Exception
            ' Exceptionが発生した時の処理
            Throw ex
        Finally
            ' Connectionを閉じる
            DB.DbDispose()
        End Try

    End Function


    ''' <summary>
    ''' システム設定を更新する.
    ''' </summary>
    ''' <param name="vdtData">システム設定</param>
    ''' <returns>True:正常 False:失敗</returns>
    Public Function Save_Data(ByVal vdtData As dstSettings04.TMFENRANORKANKYODataTable) As Boolean

        Dim DB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim nRec As Integer
        Dim strSql As New System.Text.StringBuilder()

        Try
            DB.DbConnect()

            DB.DbBeginTrans()

            With strSql
                .Clear()
                ' The table's rows are all deleted before the insert, so after commit it holds
                ' exactly the one inserted row.
                .Append(" DELETE FROM tm_FenraNorKankyo ")
            End With

            nRec = DB.DbUpdate(strSql.ToString())

            With strSql
                .Clear()
                .Append(" INSERT INTO tm_FenraNorKankyo ( ")
                .Append("   NxRenkeiDir")
                .Append(" , NaviRenkeiDir")
                .Append(") VALUES (")
                ' Only row 0 is read. An empty vdtData throws here, and the catch block then rolls
                ' back the delete.
                With vdtData(0)
                    strSql.Append("   ").Append(DBConvert.SetSQLStr(.NxRenkeiDir))
                    strSql.Append(" , ").Append(DBConvert.SetSQLStr(.NaviRenkeiDir))
                End With
                .Append(" ) ")
            End With

            nRec = DB.DbUpdate(strSql.ToString())

            DB.DbCommit()

            Save_Data = True

        Catch ex As Exception
            ' The rollback undoes the DELETE when the INSERT fails, so the previous settings
            ' survive.
            DB.DbRollback()
            ' Exceptionが発生した時の処理
            Throw ex
        Finally
            ' Connectionを閉じる
            DB.DbDispose()
        End Try

    End Function


End Module
