''' <summary>
''' Keeps analysis header and analysis state rows current for one license number and analysis
''' sequence number. Update_HenkoYmd stamps the header's change date, Select_tdBunsekiState reads
''' one state row, and Update_tdBunsekiState sets a state row's recalculation code to "2", inserting
''' the row if it does not exist. The two update routines use the caller's DBAccess and never
''' connect or dispose it, so the caller must open it first. Every value is passed through
''' DBConvert.SetSQLStr or SetSQLNum before it is concatenated into the SQL text.
''' </summary>
Module ComDataUpdate
    ''' <summary>
    ''' HenkoYmd gets the database server's clock from GETDATE(), not the client's. The affected-row
    ''' count is not checked, so a key with no header row raises no error.
    ''' </summary>
    Public Sub Update_HenkoYmd(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByRef rdbAcs As DBAccess)
        Dim strSQL As New System.Text.StringBuilder
        Dim intRet As Integer

        Try
            strSQL.Length = 0
            strSQL.Append(" UPDATE td_BunsekiH SET ")
            strSQL.Append("  HenkoYmd = GETDATE() ")
            strSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vdecBunsekiRenban))

            intRet = rdbAcs.DbUpdate(strSQL.ToString)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 分析状態データを取得する。
    ''' </summary>
    Public Function Select_tdBunsekiState(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrFunctionID As String) As dstComDataUpdate.TDBUNSEKISTATEDataTable
        ' Uses its own short-timeout connection, separate from any DBAccess a caller holds, and
        ' disposes it in Finally even when the query fails.
        Dim rdbAcs As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim tblBunsekiState As dstComDataUpdate.TDBUNSEKISTATEDataTable
        Dim strSQL As New System.Text.StringBuilder

        tblBunsekiState = New dstComDataUpdate.TDBUNSEKISTATEDataTable

        Try
            strSQL.Length = 0
            strSQL.Append(" SELECT ")
            strSQL.Append("  LicenseNo ")
            strSQL.Append(" ,BunsekiRenban ")
            strSQL.Append(" ,FunctionID ")
            strSQL.Append(" ,ReCalcKbnCd ")
            strSQL.Append(" FROM td_BunsekiState ")
            strSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("   AND FunctionID    = " & DBConvert.SetSQLStr(vstrFunctionID))

            rdbAcs.DbConnect()

            ' The typed table created above is handed to DbSelect to be filled, and the result is
            ' cast back to the same type.
            tblBunsekiState = CType(rdbAcs.DbSelect(strSQL.ToString(), tblBunsekiState), dstComDataUpdate.TDBUNSEKISTATEDataTable)

        Catch ex As Exception
            Throw ex
        Finally
            rdbAcs.DbDispose()
        End Try

        Return tblBunsekiState
    End Function

    ''' <summary>
    ''' 分析状態データの再計算区分を更新する。
    ''' </summary>
    Public Sub Update_tdBunsekiState(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByVal vstrFunctionID As String, ByRef rdbAcs As DBAccess)
        Dim intRet As Integer
        Dim strSQL2 As System.Text.StringBuilder
        Dim strSQL As New System.Text.StringBuilder

        ' A separate builder keeps the INSERT text apart from the UPDATE text that was already
        ' sent.
        strSQL2 = New System.Text.StringBuilder

        Try
            '再計算区分を2(未計算)に更新
            strSQL.Length = 0
            strSQL.Append(" UPDATE td_BunsekiState SET ")
            strSQL.Append("  ReCalcKbnCd = " & DBConvert.SetSQLStr("2")) '再計算区分
            strSQL.Append(" WHERE LicenseNo     = " & DBConvert.SetSQLStr(vstrLicenseNo))
            strSQL.Append("   AND BunsekiRenban = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("   AND FunctionID    = " & DBConvert.SetSQLStr(vstrFunctionID))

            ' A result of 0 means no state row exists yet for this license, sequence number and
            ' function ID, for example the first time that function is marked.
            intRet = rdbAcs.DbUpdate(strSQL.ToString)

            '再計算区分が更新されなかった場合はデータを追加
            If intRet = 0 Then
                '分析状態データの登録
                strSQL2.Append(" INSERT INTO td_BunsekiState ( ")
                strSQL2.Append("  LicenseNo ")
                strSQL2.Append(" ,BunsekiRenban ")
                strSQL2.Append(" ,FunctionID ")
                strSQL2.Append(" ,ReCalcKbnCd ")
                strSQL2.Append(" ) VALUES ( ")
                strSQL2.Append("  " & DBConvert.SetSQLStr(vstrLicenseNo))
                strSQL2.Append(" ," & DBConvert.SetSQLNum(vdecBunsekiRenban))
                strSQL2.Append(" ," & DBConvert.SetSQLStr(vstrFunctionID))
                strSQL2.Append(" ," & DBConvert.SetSQLStr("2")) '再計算区分
                strSQL2.Append(" ) ")

                intRet = rdbAcs.DbUpdate(strSQL2.ToString)

                ' If the INSERT affects no row, an exception is thrown, so the caller never gets a
                ' silent no-op.
                If intRet < 1 Then
                    Throw New Exception("分析状態データの追加に失敗しました。")
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Module
