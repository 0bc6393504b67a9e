''' <summary>
''' Looks up the simulation start code for one license number and analysis serial in td_BunsekiH and
''' returns it through the ByRef argument. Any exception shows an error message and yields False.
''' </summary>
Module basAnalysisMain
    Public Function Select_SimulationStartKbn(ByVal vstrLicenseNo As String, ByVal vdecBunsekiRenban As Decimal, ByRef rstrSimulationStartKbnCd As String) As Boolean
        Dim db As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim sql As New System.Text.StringBuilder
        Dim dt As New dstAnalysisMain.SIMULATIONSTARTDataTable

        Try
            db.DbConnect()

            sql.Clear()
            sql.Append(" SELECT BH.SimulationStartKbnCd ")
            sql.Append("   FROM td_BunsekiH BH")
            sql.Append("  WHERE BH.LicenseNo     = ").Append(DBConvert.SetSQLStr(vstrLicenseNo))
            sql.Append("    AND BH.BunsekiRenban = ").Append(DBConvert.SetSQLNum(vdecBunsekiRenban))
            dt = db.DbSelect(sql.ToString, dt)
            ' Only the first row is read. If no row matches, this throws, so the function returns
            ' False and leaves the ByRef value unchanged.
            rstrSimulationStartKbnCd = dt.Item(0).SimulationStartKbnCd
        Catch ex As Exception
            '例外が発生した時の処理
            Call ShowExErrorMsg(ex)
            '戻り値を設定
            Select_SimulationStartKbn = False
            '終了
            Exit Function
        Finally
            ' This runs on both the success and error paths, including after Exit Function.
            db.DbDispose()
        End Try
        Return True
    End Function

End Module
