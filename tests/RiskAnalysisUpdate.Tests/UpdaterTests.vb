''' <summary>
''' Runs FrmRiskAnalysisUpdate as the program does: showing the form runs its Load, which reads
''' target.ini beside the exe and runs the listed batch files. The message box it ends with is
''' closed by a timer, which keeps its caption.
''' </summary>
Public Class UpdaterTests
    Implements IDisposable

    Private ReadOnly mstrDir As String = Application.StartupPath
    Private ReadOnly mstrLog As String = Path.Combine(Application.StartupPath, "update-test.log")

    Private Sub WriteBat(ByVal vstrName As String, ByVal vintExitCode As Integer)
        Dim strPath As String = Path.Combine(mstrDir, vstrName)
        File.WriteAllText(strPath, "#!/bin/sh" & vbLf & "echo " & vstrName & " >> """ & mstrLog & """" & vbLf & "exit " & vintExitCode & vbLf)
        Process.Start("chmod", "+x """ & strPath & """").WaitForExit()
    End Sub

    ''' <summary>Runs the updater and returns the caption of the message box it showed.</summary>
    Private Function RunUpdater(Optional ByVal vstrFileSection As String = "BAT1=test1.bat" & vbCrLf & "BAT2=test2.bat" & vbCrLf) As String
        File.WriteAllText(Path.Combine(mstrDir, "target.ini"), "[FILE]" & vbCrLf & vstrFileSection)
        Dim strCaption As String = Nothing
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                     If frm.GetType.Name = "MessageBoxForm" Then
                                         strCaption = frm.Text
                                         frm.Close()
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Dim frmUpdate As New RiskAnalysisUpdate.FrmRiskAnalysisUpdate
        frmUpdate.Show()
        ' Takes the quit message that the updater's Application.Exit leaves for the next test.
        Application.DoEvents()
        tmr.Stop()
        frmUpdate.Dispose()
        Return strCaption
    End Function

    Private Function LogLines() As String()
        Return If(File.Exists(mstrLog), File.ReadAllLines(mstrLog), New String() {})
    End Function

    <Fact>
    Public Sub RunsEveryBatchInOrderAndReportsSuccess()
        WriteBat("test1.bat", 0)
        WriteBat("test2.bat", 0)

        Assert.Equal("正常終了", RunUpdater())
        Assert.Equal(New String() {"test1.bat", "test2.bat"}, LogLines())
        Assert.Equal(0, Environment.ExitCode)
    End Sub

    <Fact>
    Public Sub StopsAtFirstFailingBatchAndExitsWithItsCode()
        WriteBat("test1.bat", 3)
        WriteBat("test2.bat", 0)

        Assert.Equal("異常終了", RunUpdater())
        Assert.Equal(New String() {"test1.bat"}, LogLines())
        Assert.Equal(3, Environment.ExitCode)
    End Sub

    <Fact>
    Public Sub EmptyFileSectionRunsNothing()
        Assert.Equal("正常終了", RunUpdater(""))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.ExitCode = 0
        For Each strName As String In {"target.ini", "test1.bat", "test2.bat", "update-test.log"}
            File.Delete(Path.Combine(mstrDir, strName))
        Next
    End Sub
End Class
