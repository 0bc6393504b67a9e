''' <summary>
''' 会社パスワード入力画面(FENRANOR連携で会社パスワードが設定された顧問先を選んだ時)
''' </summary>
Public Class frmInputCorpPass

    Public fpstrCorpPass As String              '会社パスワード(出力)

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        fpstrCorpPass = txtCorpPass.Text
        ' Only OK sets the shared flag to True. Cancel empties the password but leaves
        ' Common.pblnInputCorpPassRes as it was.
        Common.pblnInputCorpPassRes = True
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fpstrCorpPass = String.Empty
        Me.Close()
    End Sub

End Class
