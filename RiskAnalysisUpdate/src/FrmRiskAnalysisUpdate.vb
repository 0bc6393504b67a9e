' At load, the hidden form reads the key=value entries of the FILE section in target.ini, located
' next to the executable. If a process named RiskAnalysis is running, it warns the user and quits.
' Otherwise it runs each listed program in order while frmProgress is shown, stopping at the first
' nonzero exit code. It then reports the outcome and exits, passing any failing code on as the
' process exit code.
Imports System.Windows.Forms

Public Class FrmRiskAnalysisUpdate


    '停止チェック
    Private Const mcstrRiskAnalysisProcessName As String = "RiskAnalysis"

    Public Declare Function GetPrivateProfileSection _
     Lib "kernel32" Alias "GetPrivateProfileSectionA" _
     (ByVal lpAppName As String, _
     ByVal lpReturnedString As String, _
     ByVal nSize As Integer, _
     ByVal lpFileName As String) As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        Call Main()
    End Sub

    Private Sub Main()
        Dim lpString As New String(" ", 1024)
        Dim ini_path As String = Application.StartupPath + "\target.ini"

        Dim bat_count As Integer
        Dim pr_ary() As Process
        Dim result As Integer
        Dim file_record As Integer


        Dim temp As String
        Dim temp_execbat() As String
        Dim target_bat_str As String

        '工程1：ターゲットファイルリスト取得
        file_record = GetPrivateProfileSection("FILE", lpString, lpString.Length, ini_path)
        ' The section comes back as null-terminated entries ending in a double null, e.g.
        ' "a=x.bat\0b=y.bat\0\0" gives two entries; with no double null the list is empty.
        Dim list_end As Integer = lpString.IndexOf(ChrW(0) + ChrW(0))
        If list_end < 0 Then list_end = 0
        target_bat_str = lpString.Substring(0, list_end)
        temp_execbat = target_bat_str.Split(New Char() {ChrW(0)}, System.StringSplitOptions.RemoveEmptyEntries)

        bat_count = 0
        pr_ary = System.Diagnostics.Process.GetProcesses
        ' An exception while reading one process is only logged, so the scan goes on to the next
        ' process.
        For Each pr As Process In pr_ary
            Try
                If pr.ProcessName = mcstrRiskAnalysisProcessName Then
                    MsgBox("リスク分析シミュレーションが実行中です。" + vbCrLf + "アップデートを行う場合は、リスク分析シミュレーションを終了してから実行してください。", _
                            MsgBoxStyle.Exclamation, "異常終了")
                    Application.Exit()
                    Exit Sub
                End If
            Catch ex As Exception
                Console.WriteLine("エラー: {0}", ex.Message)
            End Try
        Next
        '工程2：ファイル更新
        Dim pgb As New frmProgress
        pgb.Show()
        For Each temp In temp_execbat
            ' The piece after the first "=" is the program to run, e.g. "up1=copy.bat" gives
            ' "copy.bat".
            Dim temparray() As String = temp.Split("=")
            result = ExecBat(temparray(1))
            ' Later entries are skipped once one fails; with an empty list result stays 0 and
            ' success is reported.
            If result <> 0 Then
                Exit For
            End If
            bat_count = bat_count + 1
        Next
        pgb.Close()

        If result = 0 Then
            MsgBox("更新が完了しました", MsgBoxStyle.Information, "正常終了")
        Else
            MsgBox("更新に失敗しました" & vbCrLf & "ログファイルを確認してください。" & vbCrLf & "RiskAnalysisUpdate.log", MsgBoxStyle.Exclamation, "異常終了")
            Environment.ExitCode = result
        End If


        Application.Exit()
    End Sub


    ''' <summary>
    ''' Runs the program from the startup folder with no shell or window, blocks until it ends, and
    ''' returns its exit code.
    ''' </summary>
    Private Function ExecBat(target As String)
        Dim pr As System.Diagnostics.Process = New System.Diagnostics.Process()
        pr.StartInfo.FileName = Application.StartupPath + "\" + target
        pr.StartInfo.UseShellExecute = False
        pr.StartInfo.CreateNoWindow = True
        pr.Start()        'バッチ実行
        pr.WaitForExit()
        ExecBat = pr.ExitCode
        pr.Dispose()
    End Function

End Class
