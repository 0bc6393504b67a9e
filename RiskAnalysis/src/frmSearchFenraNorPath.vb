''' <summary>
''' FENRANOR(NX-Pro/NAVI)のインストールフォルダ選択画面
''' </summary>
Public Class frmSearchFenraNorPath

    Public fpstrNXorNAVI As String                          '1:NX-Pro 2:NAVI(入力)
    ''' <summary>
    ''' This is set only by OK, so Cancel or closing the window leaves it empty.
    ''' </summary>
    Public fpstrFenraNorPath As String = String.Empty       '選択したフォルダ(出力、キャンセル時は空)

    Private Sub frmSearchFenraNorPath_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any value other than "2" gets the first label.
        lblPath.Text = If(fpstrNXorNAVI = "2", "NAVIのフォルダ", "NX-Proのフォルダ")
    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        Using dlg As New FolderBrowserDialog
            ' The dialog opens at the typed path; cancelling it keeps the text.
            dlg.SelectedPath = txtPath.Text
            If dlg.ShowDialog(Me) = DialogResult.OK Then txtPath.Text = dlg.SelectedPath
        End Using
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' The trimmed text is returned without checking that the folder exists.
        fpstrFenraNorPath = txtPath.Text.Trim
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
