''' <summary>
''' Reads the amount-unit code list and the precondition settings (effective tax rate and
''' amount-unit code) into typed DataTables, and replaces the stored precondition settings. Each
''' function creates its own DBAccess with the short timeout, connects, runs its SQL and disposes
''' the connection in Finally, even on error. On failure the reads show the message and return
''' Nothing, while the update rolls back and returns False, so callers must check for those values
''' before using a result.
''' </summary>
Module basSettings02

    ''' <summary>
    ''' 金額単位区分テーブルから値を取得する
    ''' </summary>
    ''' <returns>DataTable</returns>
    Public Function funcSelectKingakuTani() As DataTable
        Dim commandText As New System.Text.StringBuilder
        Dim vtblData As New dstSettings02.TDTANIDataTable
        Dim cnDB02 As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        commandText.Append(" SELECT ")
        ' ISNULL turns null codes and names into empty strings, so the typed columns receive text
        ' rather than DBNull.
        commandText.Append("  ISNULL(ObjCd, '')   AS ObjCd ")
        commandText.Append(" ,ISNULL(ObjNmsl, '') AS ObjNmsl ")
        commandText.Append(" FROM tm_KinGakuTaniKbn ")

        Try
            cnDB02.DbConnect()

            ' The typed table is passed to DbSelect and the returned table is assigned back to
            ' vtblData.
            vtblData = cnDB02.DbSelect(commandText.ToString, vtblData)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Nothing, not an empty table, marks failure; the Finally block still disposes the
            ' connection before the function returns.
            Return Nothing
        Finally
            ' データベースを切断
            cnDB02.DbDispose()
        End Try

        Return vtblData
    End Function


    ''' <summary>
    ''' 前提条件マスタから値を取得する
    ''' </summary>
    ''' <returns>DataTable</returns>
    Public Function funcSelectZenteiJoken() As DataTable
        Dim commandText As New System.Text.StringBuilder
        Dim vtblData As New dstSettings02.TDZENTEIJOKENDataTable
        Dim cnDB02 As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        commandText.Append(" SELECT ")
        ' The rate is converted to VARCHAR before ISNULL, so a null rate becomes an empty string
        ' and the column comes back as text, not a number.
        commandText.Append("  ISNULL(CONVERT(VARCHAR, JikkouZeiRitu), '')          AS JikkouZeiRitu ")
        commandText.Append(" ,ISNULL(KinGakuTaniCd, '')                            AS KinGakuTaniCd ")
        commandText.Append(" FROM tm_ZenteiJoken ")

        Try
            cnDB02.DbConnect()

            vtblData = cnDB02.DbSelect(commandText.ToString, vtblData)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        Finally
            ' データベースを切断
            cnDB02.DbDispose()
        End Try

        Return vtblData
    End Function


    ''' <summary>
    ''' 前提条件情報を更新
    ''' </summary>
    ''' <param name="vtblData">ZENTEIJOKEN DataTable</param>
    ''' <returns>boolean</returns>
    Public Function funcUpdateZenteiJoken(ByVal vtblData As dstSettings02.TDZENTEIJOKENDataTable) As Boolean

        Dim commandText As New System.Text.StringBuilder
        Dim dbAccessor As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim executeResult As Integer

        Try
            ' データベースに接続
            dbAccessor.DbConnect()
            ' トランザクション開始
            dbAccessor.DbBeginTrans()

            ' 既存データ削除
            commandText.Append(" DELETE FROM tm_ZenteiJoken ")
            ' Every existing row is deleted first, so after the insert the table holds exactly one
            ' settings row.
            executeResult = dbAccessor.DbUpdate(commandText.ToString)

            ' 更新データを新規登録
            commandText.Clear()
            commandText.Append(" INSERT INTO tm_ZenteiJoken(")
            commandText.Append("             JikkouZeiRitu ")
            commandText.Append("            ,KinGakuTaniCd ")
            commandText.Append("     ) VALUES ( ")
            ' Only row 0 of vtblData is written and any later rows are ignored; an empty table
            ' makes Item(0) throw, which lands in the Catch and returns False.
            commandText.Append("            ").Append(DBConvert.SetSQLNum(vtblData.Item(0).JikkouZeiRitu))
            commandText.Append("           ,").Append(DBConvert.SetSQLStr(vtblData.Item(0).KinGakuTaniCd))
            commandText.Append("     )")

            executeResult = dbAccessor.DbUpdate(commandText.ToString)

            ' トランザクション終了
            dbAccessor.DbCommit()

        Catch ex As Exception
            ' 例外が発生した時の処理
            MessageBox.Show(ex.Message, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' トランザクション失敗
            dbAccessor.DbRollback()
            ' False is returned after the rollback, and the Finally block still disposes the
            ' connection.
            Return False

        Finally
            ' データベースを切断
            dbAccessor.DbDispose()
        End Try

        Return True

    End Function


End Module
