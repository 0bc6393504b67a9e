' Wraps SQL Server access through System.Data.SqlClient for an application database and the master
' database. The connections, the current transaction and a command timeout are held as instance
' state that every method shares. Callers construct it with a timeout, call DbConnect, optionally
' call DbBeginTrans, run DbSelect, DbUpdate or DbCallProcedure, then call DbCommit or DbRollback
' and finally DbDispose. Each command is created on an open connection and given the stored
' transaction, so once DbBeginTrans has run, all later commands join it. DbConnectMaster closes
' and discards the application connection, so afterwards only DbUpdateMaster can still run SQL.
Imports System.Data.SqlClient

''' <summary>
''' DBアクセス操作を行うクラス。
''' </summary>
''' <remarks>
''' このクラスを実行する場合、DbConnectをコールし、DBに接続してから操作し
''' DbCommit,DbRollbackを行った後、DbDisposeしてから終了するように
''' しなければなりません。
''' </remarks>
Public Class DBAccess
    ''' <summary>
    ''' Both strings use SQL Server authentication against the same named local instance and differ
    ''' only in Initial Catalog.
    ''' </summary>
    Public Const RiskDbConnectionString As String = _
      "Data Source = .\SQLANALYSIS;Initial Catalog = RiskAnalysis;User ID = RiskUser;Password = YOUR_PASSWORD"
    Public Const MasterDbConnectionString As String = _
      "Data Source = .\SQLANALYSIS;Initial Catalog = Master;User ID = RiskUser;Password = YOUR_PASSWORD"
    ''' <summary>
    ''' DbCallProcedure checks the parameter with this name for the procedure's status: 0 means
    ''' success, and any other value is passed back to the caller.
    ''' </summary>
    Public Const ProcParaRetValName As String = "ReturnValue"
    Public Const ProcParaRetValTrue As Integer = 0
    Public Const ProcParaRetValFalse As Integer = -6
    Private Const NOTFOUND_MESSAGE As String = "データがありません。"

#Region "メンバ定数定義列挙子"

    ''' <summary>
    ''' Values are seconds and are assigned directly to SqlCommand.CommandTimeout: 60 for short
    ''' work, 1800 (30 minutes) for long work.
    ''' </summary>
    Public Enum SQLTimeOutParameter As Integer
        ''' <summary>
        ''' 短時間用
        ''' </summary>
        ShortTime = 60
        ''' <summary>
        ''' 長時間用
        ''' </summary>
        LongTime = 1800
    End Enum

#End Region

#Region "メンバ変数定義"

    ''' <summary>
    ''' リスク分析用SqlConnectionオブジェクト
    ''' </summary>
    ''' <remarks>DbBeginTrans,DbCommit,DbRollback のみ</remarks>
    Private clsConnect As New SqlConnection
    ''' <summary>
    ''' マスター用SqlConnectionオブジェクト
    ''' </summary>
    ''' <remarks>DbBeginTrans,DbCommit,DbRollback のみ</remarks>
    Private clsConnectMaster As New SqlConnection
    ''' <summary>
    ''' SqlTransactionオブジェクト
    ''' </summary>        
    Private clsTran As SqlTransaction
    ''' <summary>
    ''' SQL実行時のタイムアウト時間（秒）
    ''' </summary>
    Private enmTimeOut As SQLTimeOutParameter

#End Region

#Region "ロジック処理"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal venmTimeOut As SQLTimeOutParameter)
        Me.enmTimeOut = venmTimeOut
    End Sub

    ''' <summary>
    ''' DBに接続する
    ''' </summary>
    ''' <remarks>
    ''' 接続文字列ConnectionStringに値を設定してConnectionのOpenメソッドを行う
    ''' </remarks> 
    Public Sub DbConnect()
        Try
            ' The connection string is set only here, so every method that uses clsConnect needs
            ' this call first; failures from Open reach the caller through the Catch.
            clsConnect.ConnectionString = RiskDbConnectionString
            clsConnect.Open()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub DbConnectMaster()
        Try
            ' ConnectionStringを変更する前にプールされている接続を解除する
            SqlConnection.ClearPool(clsConnect)
            SqlConnection.ClearAllPools()
            clsConnect.Close()
            clsConnect.Dispose()
            ' Once clsConnect is Nothing, DbDispose skips it, and methods that create commands on
            ' it must no longer be called.
            clsConnect = Nothing
            clsConnectMaster.ConnectionString = MasterDbConnectionString
            clsConnectMaster.Open()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' DBへの接続を閉じる
    ''' </summary>
    Public Sub DbDispose()
        Try
            ' clsConnect is Nothing only after DbConnectMaster. The master connection is closed in
            ' every case, and Close on a connection that was never opened does nothing.
            If Not IsNothing(clsConnect) Then
                clsConnect.Close()
                clsConnect.Dispose()
            End If
            clsConnectMaster.Close()
            clsConnectMaster.Dispose()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 指定したSQLでSELECT処理を行う
    ''' </summary>
    ''' <param name="vstrSQL">SQL文</param>
    ''' <returns>取得したデータ</returns>
    Public Function DbSelect(ByVal vstrSQL As String) As DataTable
        Dim clsCommand As New SqlCommand
        Dim clsAdapter As New SqlDataAdapter
        Dim dtbResult As New DataTable

        Try
            clsCommand = clsConnect.CreateCommand
            clsCommand.CommandTimeout = enmTimeOut
            clsCommand.Transaction = clsTran
            clsCommand.CommandText = vstrSQL
            clsAdapter.SelectCommand = clsCommand

            ' Returns a new table; a query with no rows still gives a table with its columns but
            ' no rows.
            clsAdapter.Fill(dtbResult)

        Catch ex As Exception
            Throw ex
        End Try
        Return dtbResult
    End Function

    ''' <summary>
    ''' 指定したSQLでSELECT処理を行う
    ''' </summary>
    ''' <param name="vstrSQL">SQL文</param>
    ''' <returns>取得したデータ</returns>
    Public Function DbSelect(ByVal vstrSQL As String, ByRef rdtDt As DataTable) As DataTable
        Dim clsCommand As New SqlCommand
        Dim clsAdapter As New SqlDataAdapter

        Try
            clsCommand = clsConnect.CreateCommand
            clsCommand.CommandTimeout = enmTimeOut
            clsCommand.Transaction = clsTran
            clsCommand.CommandText = vstrSQL
            clsAdapter.SelectCommand = clsCommand

            ' Fill adds rows to the caller's table rather than replacing it, so existing rows stay
            ' and the same table is returned.
            clsAdapter.Fill(rdtDt)

        Catch ex As Exception
            Throw ex
        End Try
        Return rdtDt
    End Function

    ''' <summary>
    ''' 指定したSQLでバインド変数を使ってSELECT処理を行う
    ''' </summary>
    Public Function DbSelect(ByVal vstrSQL As String, ByRef rdtDt As DataTable, ByVal vclsBindParam As BindParameter) As DataTable
        Dim clsCommand As SqlCommand = clsConnect.CreateCommand
        Dim clsBindData As BindData

        clsCommand.CommandTimeout = enmTimeOut
        clsCommand.Transaction = clsTran
        clsCommand.CommandText = vstrSQL
        vclsBindParam.MoveFirst()
        While vclsBindParam.IsNext
            clsBindData = vclsBindParam.NextData
            ' AddWithValue sends each value as a string under its Key, so the SQL text must use
            ' the same parameter names; Direction, DbType and Length are ignored here.
            clsCommand.Parameters.AddWithValue(clsBindData.Key, clsBindData.Data)
        End While
        Call New SqlDataAdapter(clsCommand).Fill(rdtDt)
        Return rdtDt
    End Function

    ''' <summary>
    ''' 指定したSQLでSELECT処理を行う
    ''' </summary>
    ''' <param name="vstrSQL">SQL文</param>
    ''' <returns>取得したデータ</returns>
    Public Function DbSelectCount(ByVal vstrSQL As String) As DataTable
        Dim clsCommand As New SqlCommand
        Dim clsAdapter As New SqlDataAdapter
        Dim dtbResult As New DataTable

        Try
            clsCommand = clsConnect.CreateCommand
            clsCommand.CommandTimeout = enmTimeOut
            clsCommand.Transaction = clsTran
            clsCommand.CommandText = vstrSQL
            clsAdapter.SelectCommand = clsCommand

            ' Same steps as the single-argument DbSelect; the table holds whatever the query
            ' returns, such as a single count row.
            clsAdapter.Fill(dtbResult)

        Catch ex As Exception
            Throw ex
        End Try
        Return dtbResult
    End Function

    ''' <summary>
    ''' 指定したSQLでUPDATE/INSERT/DELETE処理を行う
    ''' </summary>
    ''' <param name="vstrSQL">SQL文</param>
    ''' <returns>処理件数</returns>
    Public Function DbUpdate(ByVal vstrSQL As String) As Integer
        Dim clsCommand As New SqlCommand    'コマンド

        Try
            clsCommand = clsConnect.CreateCommand
            clsCommand.CommandTimeout = enmTimeOut
            clsCommand.Transaction = clsTran
            clsCommand.CommandText = vstrSQL

            ' Returns the number of rows affected; a batch run under SET NOCOUNT ON returns -1.
            Return clsCommand.ExecuteNonQuery

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' 指定したSQLでUPDATE/INSERT/DELETE処理を行う
    ''' </summary>
    ''' <param name="vstrSQL">SQL文</param>
    ''' <returns>処理件数</returns>
    Public Function DbUpdateMaster(ByVal vstrSQL As String) As Integer
        Dim clsCommand As New SqlCommand    'コマンド

        Try
            clsCommand = clsConnectMaster.CreateCommand
            clsCommand.CommandTimeout = enmTimeOut
            ' Without DbBeginTrans, clsTran is Nothing, and each statement commits on its own.
            clsCommand.Transaction = clsTran
            clsCommand.CommandText = vstrSQL

            Return clsCommand.ExecuteNonQuery

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' トランザクション処理を開始する
    ''' </summary>
    Public Sub DbBeginTrans()
        Try
            ' Only the application connection gets a transaction, and DbCommit and DbRollback need
            ' this call first.
            clsTran = clsConnect.BeginTransaction()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' トランザクションをコミットする
    ''' </summary>
    Public Sub DbCommit()
        Try
            clsTran.Commit()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' トランザクションをロールバックする
    ''' </summary>
    Public Sub DbRollback()
        Try
            clsTran.Rollback()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 改良した、ストアドプロシージャを実行する
    ''' </summary>
    ''' <param name="vstrProcedureName">ストアドプロシージャ名</param>
    ''' <param name="vclsBindParam">バインド変数</param>
    ''' <returns>0:正常　0以外：異常</returns>
    Public Function DbCallProcedure(ByVal vstrProcedureName As String, _
                                ByVal vclsBindParam As BindParameter) As Integer
        Dim clsProcedure As SqlCommand
        Dim clsBindData As BindData
        Dim clsParameters As New Collection
        Dim clsParameter As SqlParameter
        Try
            ' Every SqlParameter goes onto the command and also into a local collection keyed by
            ' name, so its value can be found again after execution.
            clsProcedure = New SqlCommand(vstrProcedureName, clsConnect)
            clsProcedure.CommandTimeout = enmTimeOut
            clsProcedure.Transaction = clsTran
            clsProcedure.CommandType = CommandType.StoredProcedure
            '入力のためのパラメータ
            vclsBindParam.MoveFirst()
            While vclsBindParam.IsNext = True

                clsBindData = vclsBindParam.NextData

                ' The value is passed as a string and DbType then sets the server type. Size comes
                ' from Length, which bounds string output values.
                clsParameter = New SqlParameter(clsBindData.Key, clsBindData.Data)
                clsParameter.Direction = clsBindData.Direction
                clsParameter.DbType = clsBindData.DbType
                clsParameter.Size = clsBindData.Length

                clsParameters.Add(clsParameter, clsBindData.Key)
                clsProcedure.Parameters.Add(clsParameter)
                clsParameter = Nothing
            End While

            clsProcedure.ExecuteNonQuery()
            '出力された値の取得
            vclsBindParam.MoveFirst()
            ' The second walk copies results back. Input parameters are skipped. A ReturnValue
            ' other than 0, for example -6, is returned at once, and parameters later in the walk
            ' stay unchanged. Every other value is written into BindData.Data, with DBNull
            ' becoming Nothing.
            While vclsBindParam.IsNext
                clsBindData = vclsBindParam.NextData
                If clsBindData.Direction = ParameterDirection.Input Then
                    Continue While
                End If
                clsParameter = clsParameters.Item(clsBindData.Key)
                If clsParameter.ParameterName = ProcParaRetValName AndAlso clsParameter.Value <> ProcParaRetValTrue Then
                    Return CInt(clsParameter.Value)
                End If
                If IsDBNull(clsParameter.Value) Then
                    clsBindData.Data = Nothing
                Else
                    clsBindData.Data = CStr(clsParameter.Value)
                End If
            End While

            ' Reached only when no ReturnValue parameter held a non-zero value.
            Return ProcParaRetValTrue
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
