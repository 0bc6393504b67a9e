''' <summary>
''' Computes one amount per summary item for a license, analysis number and BS/PL class, derived
''' from up to five yearly linked amounts. CalcKmkKmk first gets the header's base-data code from
''' funcSelectKityuDataKbn. funcSelectRenkeiKingaku uses that code to choose which yearly columns
''' its query returns. CalcKmkKmk then reduces each row over its first N amount columns to a
''' maximum, floored average, minimum or last value and appends the result to the caller's table.
''' Each query opens its own DBAccess and disposes it in Finally.
''' </summary>
Module CalcKmkKingaku

#Region " 変数定義 "
#End Region

#Region " 計算項目金額を計算する "
    ''' <summary>
    ''' [機  能] 計算項目金額を計算する
    ''' [備  考] 
    ''' [引  数] 
    '''          [IN]vstrBsPlKbnCd     - BS/PL区分コード
    '''          [IN]vstrSiyouNensu    - 使用年数
    '''          [IN]vstrSiyouti       - 使用値区分
    '''          [IN]vstrLisenceNo     - ライセンス番号
    '''          [IN]vdecBunsekiRenban - 分析連番
    '''          [IN]vstrKinGakuTaniCd - 金額単位コード
    '''          [IN/OUT]rdtGetData    - 計算項目金額
    '''          [IN]ovblnSimu         - シミュレーションフラグ
    ''' [戻り値] 処理結果
    ''' </summary>
    ''' <remarks></remarks>
    Public Function CalcKmkKmk(ByVal vstrBsPlKbnCd As String, _
                                ByVal vstrSiyouNensu As String, _
                               ByVal vstrSiyouti As String, _
                               ByVal vstrLisenceNo As String, _
                                ByVal vdecBunsekiRenban As Decimal, _
                                ByVal vstrKinGakuTaniCd As String, _
                                ByRef rdtGetData As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable, _
                                Optional ByVal ovblnSimu As Boolean = False _
                                ) As Boolean

        ' Returns True on success; a missing header, missing linked rows or bad input reaches the
        ' caller as an exception. Output rows are appended to rdtGetData, one per linked row in
        ' query order, so rows already in it are kept.
        Dim tblRenkeiKingaku As New dstCalcKmkKingaku.TDRENKEIKINGAKUDataTable

        Dim p_decMaxvalue As Decimal = Decimal.Zero
        Dim p_decAvevalue As Decimal = Decimal.Zero
        Dim p_decminMaxvalue As Decimal = Decimal.MaxValue
        Dim p_decLastvalue As Decimal = Decimal.Zero
        Dim decKingaku As Decimal = Decimal.Zero
        Dim decOutValue As Decimal = Decimal.Zero
        Dim intSiyouNensu As Integer = 0
        Dim strKityuData As String = String.Empty
        Try
            '①基準データ区分コードの取得:共通処理
            strKityuData = funcSelectKityuDataKbn(vstrLisenceNo, vdecBunsekiRenban)
            ' funcSelectKityuDataKbn returns an empty string when it has caught and shown an error
            ' and when the stored code is null, so both cases stop here.
            If strKityuData.Equals(String.Empty) Then
                Throw New Exception("分析ヘッダーデータが存在しません。")
            End If

            '分析連携金額をTDから取得する。
            tblRenkeiKingaku = funcSelectRenkeiKingaku(strKityuData, vstrBsPlKbnCd, vstrLisenceNo, vdecBunsekiRenban)

            'データ行数 = 0 の時は「分析連携金額データが存在しません。」
            If tblRenkeiKingaku Is Nothing Then
                Throw New Exception("分析連携金額データが存在しません。")
            End If
            If tblRenkeiKingaku.Rows.Count = 0 Then
                Throw New Exception("分析連携金額データが存在しません。")
            End If

            ' A non-numeric year count throws here. A count of zero skips the year loop, and the
            ' average division below then throws DivideByZeroException. A count beyond the row's
            ' columns fails on the column index.
            intSiyouNensu = Integer.Parse(vstrSiyouNensu)

            Dim drOutData As dstCalcKmkKingaku.TDCALCKMKKINGAKURow

            For Row As Integer = 0 To tblRenkeiKingaku.Rows.Count - 1
                ' Maximum restarts at Decimal.MinValue for each item and minimum
                ' restarts at Decimal.MaxValue so the first amount always replaces both.
                p_decMaxvalue = Decimal.MinValue
                p_decAvevalue = Decimal.Zero
                p_decminMaxvalue = Decimal.MaxValue
                p_decLastvalue = Decimal.Zero
                decKingaku = Decimal.Zero


                ' Column 0 holds the item code, so columns 1 through intSiyouNensu are the
                ' amounts; the SELECT lists them after the code as Kingaku5 down to Kingaku1.
                For Col As Integer = 1 To intSiyouNensu
                    ' In simulation the stored amounts are used as they are; otherwise each one is
                    ' converted with the unit code before it enters the maximum, sum and minimum.
                    If ovblnSimu = True Then
                        decKingaku = CDec(tblRenkeiKingaku.Rows(Row)(Col))
                    Else
                        '単位を変換い伴う金額を取得 
                        decKingaku = ChgTaniKingaku(CDec(tblRenkeiKingaku.Rows(Row)(Col)), vstrKinGakuTaniCd)
                    End If

                    If p_decMaxvalue < decKingaku Then
                        p_decMaxvalue = decKingaku
                    End If
                    p_decAvevalue += decKingaku
                    If p_decminMaxvalue > decKingaku Then
                        p_decminMaxvalue = decKingaku
                    End If
                    ' Only the final column read sets the last value.
                    If intSiyouNensu = Col Then
                        p_decLastvalue = decKingaku
                    End If
                Next

                '実際の計算項目を求める。
                p_decAvevalue = MathFloor(p_decAvevalue / intSiyouNensu, 0)
                ' Example with year count 3 and amounts 100, 200, 400: maximum 400, sum 700 giving
                ' 233.33… before MathFloor, minimum 100, last 400. Codes 1 to 4 pick these in that
                ' order. Any other code leaves decOutValue unchanged, so it holds the previous
                ' item's result, or zero for the first item.
                Select Case vstrSiyouti
                    Case "1"
                        decOutValue = p_decMaxvalue
                    Case "2"
                        decOutValue = p_decAvevalue
                    Case "3"
                        decOutValue = p_decminMaxvalue
                    Case "4"
                        decOutValue = p_decLastvalue
                End Select

                With rdtGetData
                    drOutData = .NewTDCALCKMKKINGAKURow
                    drOutData.KmkCd = CStr(tblRenkeiKingaku.Rows(Row)(0))
                    If ovblnSimu = True Then
                        drOutData.Kingaku = decOutValue
                    Else
                        ' The aggregate was taken over converted amounts, so outside simulation it
                        ' goes back through ChgYenTaniKingaku with the same unit code before it is
                        ' stored.
                        drOutData.Kingaku = ChgYenTaniKingaku(decOutValue, vstrKinGakuTaniCd)
                    End If
                    .Rows.Add(drOutData)
                End With

            Next

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' The result holds the item code followed by five amounts; the base-data code decides which
    ''' stored columns fill them.
    ''' </summary>
    Private Function funcSelectRenkeiKingaku(ByVal vstrKityuDataCd As String, _
                                         ByVal vstrBsPlKbnCd As String, _
                                         ByVal vstrLisenceNo As String, _
                                         ByVal vdecBunsekiRenban As Decimal) As dstCalcKmkKingaku.TDRENKEIKINGAKUDataTable


        Dim strSQL As New Text.StringBuilder()
        Dim strField As New Text.StringBuilder()
        Dim tblResult As New dstCalcKmkKingaku.TDRENKEIKINGAKUDataTable
        Dim DB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try

            '標準原価の時は５年前から直近
            If vstrKityuDataCd = "1" Then
                ' Code 1 moves the window one year forward: the budget amount becomes Kingaku1 and
                ' Bf5 is not read. Nulls become 0 so that CDec in the caller never meets DBNull.
                strField.Append(" ,ISNULL(RenKeiKinBf4, 0)   AS Kingaku5 ")
                strField.Append(" ,ISNULL(RenKeiKinBf3, 0)   AS Kingaku4 ")
                strField.Append(" ,ISNULL(RenKeiKinBf2, 0)   AS Kingaku3 ")
                strField.Append(" ,ISNULL(RenKeiKinBf1, 0)   AS Kingaku2 ")
                strField.Append(" ,ISNULL(RenKeiKinYosan, 0) AS Kingaku1 ")
            Else
                strField.Append(" ,ISNULL(RenKeiKinBf5, 0)   AS Kingaku5 ")
                strField.Append(" ,ISNULL(RenKeiKinBf4, 0)   AS Kingaku4 ")
                strField.Append(" ,ISNULL(RenKeiKinBf3, 0)   AS Kingaku3 ")
                strField.Append(" ,ISNULL(RenKeiKinBf2, 0)   AS Kingaku2 ")
                strField.Append(" ,ISNULL(RenKeiKinBf1, 0)   AS Kingaku1 ")

            End If

            strSQL.Append(" SELECT ")
            strSQL.Append("  ISNULL(YouyakuKmkCd, '')  AS YouyakuKmkCd ")
            strSQL.Append(strField.ToString)
            strSQL.Append(" FROM td_RenkeiKingaku ")
            strSQL.Append("  WHERE LicenseNo       = ").Append(SetSQLStr(vstrLisenceNo))
            strSQL.Append("    AND BunsekiRenban   = ").Append(SetSQLNum(vdecBunsekiRenban))
            strSQL.Append("    AND RenkeiEditKbnCd = ").Append(SetSQLStr("2"))
            strSQL.Append("    AND BsPlKbnCd       = ").Append(SetSQLStr(vstrBsPlKbnCd))
            ' Items are ordered numerically by code, with a null code treated as 0, and the output
            ' table keeps this order.
            strSQL.Append(" ORDER BY CONVERT(INTEGER, ISNULL(YouyakuKmkCd, '0')) ")

            '共通DBアクセス

            DB.DbConnect()

            tblResult = DB.DbSelect(strSQL.ToString, tblResult)

            Return tblResult

        Catch ex As Exception
            Throw ex
        Finally
            ' Runs in Finally so the connection is released whether or not the query throws.
            DB.DbDispose()
        End Try
    End Function

    Public Function funcSelectKityuDataKbn(ByVal vstrLisenceNo As String, _
                                           ByVal vdecBunsekiRenban As Decimal _
                                           ) As String

        Dim strSQL As New Text.StringBuilder()
        Dim tblKityuDataKbn As New dstCalcKmkKingaku.TDBUNSEKIHDataTable
        Dim DB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            'SQL
            strSQL.Append(" SELECT ")
            strSQL.Append("  ISNULL(KityuDataSaiyouKbnCd, '')  AS KityuDataSaiyouKbnCd ")
            strSQL.Append(" FROM td_BunsekiH ")
            strSQL.Append("  WHERE LicenseNo       = ").Append(SetSQLStr(vstrLisenceNo))
            strSQL.Append("    AND BunsekiRenban   = ").Append(SetSQLNum(vdecBunsekiRenban))

            DB.DbConnect()

            'SQL実行 
            tblKityuDataKbn = DB.DbSelect(strSQL.ToString, tblKityuDataKbn)

            ' With no header row, index 0 throws and control goes to the Catch; with several rows
            ' only the first is used.
            Return tblKityuDataKbn(0).KityuDataSaiyouKbnCd.ToString
        Catch ex As Exception
            ' The error is shown here and not rethrown; the empty result makes CalcKmkKmk raise
            ' its missing-header exception.
            ShowExErrorMsg(ex)
            Return String.Empty
        Finally
            DB.DbDispose()
        End Try

    End Function


#End Region


End Module
