' Builds a SELECT over tm_Jimusho, fills a dstRptHyoshi.TDJIMUSHODataTable through DBAccess, and
' returns it. A connection and transaction are opened first, and the access object is disposed on
' every path.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Text

Module basHyosi
    ''' <summary>
    ''' 見出し情報を作成する関数
    ''' </summary>
    ''' <returns>dstRptHyoshi</returns>
    Function funcSelectHyoshi() As dstRptHyoshi.TDJIMUSHODataTable
        Dim objDBSearch As DBAccess
        Dim sbSqlQuery As New StringBuilder
        Dim resData As New dstRptHyoshi.TDJIMUSHODataTable

        objDBSearch = New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)

        Try
            objDBSearch.DbConnect()
            objDBSearch.DbBeginTrans()
            sbSqlQuery.Append(" SELECT ")
            sbSqlQuery.Append("  ISNULL(TanikaiCd, '')  AS TanikaiCd ")
            sbSqlQuery.Append(" ,ISNULL(ObjNmsl, '')    AS ObjNmsl ")
            sbSqlQuery.Append(" ,ISNULL(PostCdNms, '')  AS PostCdNms ")
            sbSqlQuery.Append(" ,ISNULL(Addr1Memo, '')  AS Addr1Memo ")
            sbSqlQuery.Append(" ,ISNULL(Addr2Memo, '')  AS Addr2Memo ")
            sbSqlQuery.Append(" ,ISNULL(TelNoNmm, '')   AS TelNoNmm ")
            sbSqlQuery.Append(" ,ISNULL(FaxNoNmm, '')   AS FaxNoNmm ")
            sbSqlQuery.Append(" ,ISNULL(DairitenNo, '') AS DairitenNo ")
            sbSqlQuery.Append(" ,DairitenNmsl ")
            sbSqlQuery.Append("   FROM tm_Jimusho ")
            ' There is no WHERE clause, so every row of tm_Jimusho is returned; DbSelect's result
            ' replaces resData.
            resData = objDBSearch.DbSelect(sbSqlQuery.ToString(), resData)

            Return resData
        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' After the error message is shown, callers receive Nothing instead of a table and
            ' must check for it.
            Return Nothing
        Finally
            ' Finally runs even after Return, so disposal happens on both success and failure.
            objDBSearch.DbDispose()
        End Try
    End Function
End Module
