Namespace RiskAnalysis.Tests

    ' DBAccess carries every job's SQL to the database (.\SQLANALYSIS); .ci/run starts the SQL Server
    ' stand-in (stubs/SqlServer) on a fresh database before these run.
    Public Class DBAccessTests

        ''' <summary>
        ''' Each test opens its own DBAccess with the short timeout and connects it before use. The
        ''' caller must release it with DbDispose, which every test here does in its Finally block.
        ''' </summary>
        Private Function Connect() As Global.RiskAnalysis.DBAccess
            Dim db As New Global.RiskAnalysis.DBAccess(Global.RiskAnalysis.DBAccess.SQLTimeOutParameter.ShortTime)
            db.DbConnect()
            Return db
        End Function

        <Fact>
        Public Sub SelectReadsMasterRowsWithTheirTypes()
            Dim db As Global.RiskAnalysis.DBAccess = Connect()
            Try
                ' ISNULL makes ObjNml a String even for rows without a name, so the type check
                ' below never meets DBNull. Ordering by the numeric cast puts the codes in number
                ' order rather than text order.
                Dim dt As DataTable = db.DbSelect("SELECT ObjCd, ISNULL(ObjNml, '') AS ObjNml FROM tm_Gyoushu ORDER BY CAST(ObjCd AS NUMERIC)")
                Assert.True(dt.Rows.Count > 0)
                Assert.IsType(Of String)(dt.Rows(0)("ObjNml"))
                ' Exactly one row must match the first row's code. This shows ObjCd is unique and
                ' that the literal SetSQLStr builds from a value read back from the table matches
                ' it again.
                Assert.Equal(1, CInt(db.DbSelectCount("SELECT COUNT(*) FROM tm_Gyoushu WHERE ObjCd = " & _
                                                     Global.RiskAnalysis.DBConvert.SetSQLStr(dt.Rows(0)("ObjCd"))).Rows(0)(0)))
            Finally
                db.DbDispose()
            End Try
        End Sub

        <Fact>
        Public Sub UpdateInATransactionIsSeenThenUndoneByRollback()
            Dim db As Global.RiskAnalysis.DBAccess = Connect()
            Try
                ' Only the first row is changed. Its DataRow keeps the original name, so the value
                ' seen after rollback can be compared with it.
                Dim first As DataRow = db.DbSelect("SELECT ObjCd, ObjNml FROM tm_Gyoushu ORDER BY ObjCd").Rows(0)
                Dim whereCd As String = " WHERE ObjCd = " & Global.RiskAnalysis.DBConvert.SetSQLStr(first("ObjCd"))
                db.DbBeginTrans()
                ' DbUpdate returns the number of affected rows. One row means the WHERE clause
                ' built from the quoted code hit that single row.
                Assert.Equal(1, db.DbUpdate("UPDATE tm_Gyoushu SET ObjNml = '変更テスト'" & whereCd))
                ' Reading on the same connection inside the open transaction sees the uncommitted
                ' name.
                Assert.Equal("変更テスト", db.DbSelect("SELECT ObjNml FROM tm_Gyoushu" & whereCd).Rows(0)(0))
                db.DbRollback()
                ' After DbRollback the same select must give the original name, which shows the
                ' update ran inside the transaction.
                Assert.Equal(first("ObjNml"), db.DbSelect("SELECT ObjNml FROM tm_Gyoushu" & whereCd).Rows(0)(0))
            Finally
                db.DbDispose()
            End Try
        End Sub

        <Fact>
        Public Sub StoredProcedureCallGivesItsReturnValue()
            Dim db As Global.RiskAnalysis.DBAccess = Connect()
            Dim p As New Global.RiskAnalysis.BindParameter
            ' bound as basKomInfo binds them for p_ReCalcHireianbunKinGaku
            p.SetBindParameter("ReturnValue", 0, ParameterDirection.ReturnValue, DbType.Double, 1)
            p.SetBindParameter("@vstrLicenseNo", "TESTLICENSE")
            p.SetBindParameter("@vnumBunsekiRenban", "1")
            p.SetBindParameter("@vdatKaikeiKikanSt", "2023/04/01")
            p.SetBindParameter("@vdatKaikeiKikanEd", "2024/03/31")
            p.SetBindParameter("@vdatCalcYmd", "2023/09/30")
            Try
                ' The procedure runs in a transaction that is rolled back afterwards, so nothing
                ' it writes stays in the database for later tests.
                db.DbBeginTrans()
                ' DbCallProcedure reports success with the ProcParaRetValTrue constant. The return
                ' value is then read back by the parameter's name and expected as the string "0".
                Assert.Equal(Global.RiskAnalysis.DBAccess.ProcParaRetValTrue, db.DbCallProcedure("p_ReCalcHireianbunKinGaku", p))
                Assert.Equal("0", p("ReturnValue"))
                db.DbRollback()
            Finally
                db.DbDispose()
            End Try
        End Sub

    End Class

End Namespace
