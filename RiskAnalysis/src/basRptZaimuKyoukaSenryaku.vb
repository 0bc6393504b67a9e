' Reads financial-strengthening strategy rows from table td_ZaiKyoukaSenryaku for one license
' number and analysis serial. One function returns the amount columns converted through
' dbo.f_ChgTaniKingaku in a typed DataTable. The other only reports whether any matching row
' exists for a given edit category. Each function opens its own DBAccess connection and releases
' it in Finally. Errors go to ShowExErrorMsg and are returned as Nothing or False instead of being
' rethrown.
Option Explicit On

Imports System.Text

''' <summary>
''' 財務強化戦略
''' </summary>
Module basRptZaimuKyoukaSenryaku

    ''' <summary>
    ''' 財務強化戦略
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№</param>
    ''' <param name="vdecBunsekiRenban">分析連番</param>
    ''' <returns>DataTable</returns>
    Public Function funcSelectZaimuKyoukaSenryakuKingaku(ByVal vstrLicenseNo As String _
                                               , ByVal vdecBunsekiRenban As Decimal _
                                               ) As dstZaimuKyoukaSenryaku.TDZAIKYOUKASENRYAKUDataTable

        ' Created before the Try so that Finally can dispose it on both the success path and the
        ' error path.
        Dim cDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Dim cmdTmp2 As StringBuilder = New StringBuilder()
        Dim dt As New dstZaimuKyoukaSenryaku.TDZAIKYOUKASENRYAKUDataTable
        ' The same value is passed as the second argument of dbo.f_ChgTaniKingaku for every amount
        ' column. Key columns and GenkinYokinZokaBiko are read unconverted. Each alias keeps the
        ' original column name so the result lines up with the typed table's columns.
        Dim strJoshu As String = "2"

        cmdTmp2.Append(" SELECT ")
        cmdTmp2.Append("  LicenseNo ")
        cmdTmp2.Append(" ,BunsekiRenban ")
        cmdTmp2.Append(" ,RenkeiEditKbnCd ")

        '税引前利益
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(ZeibikiMaeRieki, " & DBConvert.SetSQLStr(strJoshu) & ") as ZeibikiMaeRieki")
        '売上原価節約額
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(GenkaSyokyaku, " & DBConvert.SetSQLStr(strJoshu) & ") as GenkaSyokyaku")
        '銀行返済額
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(GinkoHensai, " & DBConvert.SetSQLStr(strJoshu) & ") as GinkoHensai")
        'Total1
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(Total1, " & DBConvert.SetSQLStr(strJoshu) & ") as Total1")
        '税引後利益
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(ZeibikiGoRieki, " & DBConvert.SetSQLStr(strJoshu) & ") as ZeibikiGoRieki")
        'Total2
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(Total2, " & DBConvert.SetSQLStr(strJoshu) & ") as Total2")
        '営業CashFlow
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(EigyoCashFlow, " & DBConvert.SetSQLStr(strJoshu) & ") as EigyoCashFlow")
        '投資CashFlow
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(TosiCashFlow, " & DBConvert.SetSQLStr(strJoshu) & ") as TosiCashFlow")
        'Total3
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(Total3, " & DBConvert.SetSQLStr(strJoshu) & ") as Total3")
        '現金・預金増加
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(GenkinYokinZoka, " & DBConvert.SetSQLStr(strJoshu) & ") as GenkinYokinZoka")
        '現金・預金増加備考
        cmdTmp2.Append(" ,GenkinYokinZokaBiko ")
        'Total4
        cmdTmp2.Append(" ,dbo.f_ChgTaniKingaku(Total4, " & DBConvert.SetSQLStr(strJoshu) & ") as Total4")


        cmdTmp2.Append("   FROM td_ZaiKyoukaSenryaku ")
        ' Filter values are concatenated into the SQL text after passing through
        ' DBConvert.SetSQLStr or SetSQLNum.
        cmdTmp2.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
        cmdTmp2.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vdecBunsekiRenban))
        cmdTmp2.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr("2"))     '連携分析用

        Try

            cDB.DbConnect()
            ' DbSelect receives the typed table and its result is cast back to that type; a failed
            ' cast lands in the Catch below.
            dt = DirectCast(cDB.DbSelect(cmdTmp2.ToString(), dt), dstZaimuKyoukaSenryaku.TDZAIKYOUKASENRYAKUDataTable)

            Return dt

        Catch ex As Exception
            ' Callers must test for Nothing, because a query with no matching rows still returns
            ' an empty table rather than Nothing.
            ShowExErrorMsg(ex)
            Return Nothing
        Finally
            cDB.DbDispose()
        End Try

    End Function

    ''' <summary>
    ''' 財務強化戦略表金額データ存在チェック
    ''' </summary>
    ''' <param name="vstrLicenseNo">ライセンス№ </param>
    ''' <param name="vintBunsekiRenban">分析連番 </param>
    ''' <param name="vstrRenkeiEditKbnCd">連携編集区分コード [1:編集用,2:連携分析用]</param>
    ''' <returns> True or False </returns>
    Public Function funcSelectCntZaimuKyoukaSenryakuKingaku( _
        ByVal vstrLicenseNo As String, _
        ByVal vintBunsekiRenban As Integer, _
        ByVal vstrRenkeiEditKbnCd As String) As Boolean

        Dim cmdTmp As New StringBuilder
        Dim cDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim dt As DataTable

        Try

            cDB.DbConnect()
            cDB.DbBeginTrans()


            cmdTmp.Append(" SELECT ")
            cmdTmp.Append("        LicenseNo ")
            cmdTmp.Append("   FROM td_ZaiKyoukaSenryaku ")
            cmdTmp.Append("  WHERE LicenseNo       = " & DBConvert.SetSQLStr(vstrLicenseNo))
            ' The serial is an Integer here, while the amount query takes a Decimal.
            cmdTmp.Append("    AND BunsekiRenban   = " & DBConvert.SetSQLNum(vintBunsekiRenban))
            cmdTmp.Append("    AND RenkeiEditKbnCd = " & DBConvert.SetSQLStr(vstrRenkeiEditKbnCd))

            ' Only the row count of the result is used; the selected LicenseNo values are never
            ' read.
            dt = cDB.DbSelectCount(cmdTmp.ToString())

            ' Zero rows gives False. For example, edit code "1" with no matching row returns False
            ' even when a row with code "2" exists for the same license and serial.
            If dt.Rows.Count <= 0 Then
                Return False
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' An exception also yields False, so a caller cannot tell a failed query from missing
            ' data.
            Return False
        Finally
            cDB.DbDispose()
        End Try

        ' Reached only when at least one matching row was found.
        Return True

    End Function

End Module
