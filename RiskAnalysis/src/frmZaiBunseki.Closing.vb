Imports RiskAnalysis.Common
Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid

Partial Public Class frmZaiBunseki
    Inherits Global.RiskAnalysis.frmBaseForm

    ''' <summary>
    ''' Runs on every close, whether by user or code. e.Cancel is set only when saving fails, so
    ''' the form still closes after a No answer.
    ''' </summary>
    Private Sub frmZaiBunseki_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The prompt appears only when the form loaded without error (mblnIsLoadError False)
            ' and fpParams.blnChangedValue is True. If the load failed, nothing is offered for
            ' saving.
            If mblnIsLoadError = False AndAlso fpParams.blnChangedValue = True Then
                '内容を保存するかどうか確認
                Dim msg As String = "内容を保存しますか？"
                Dim caption As String = "リスク分析シミュレーション"
                ' There are only Yes and No buttons, so the user cannot cancel the close from
                ' here. Button1 (Yes) is the default, so pressing Enter saves.
                Dim ret As DialogResult = MessageBox.Show(msg, caption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If ret = DialogResult.Yes Then
                    If Not Save_InputData() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
            ' Cleared whether the user chose Yes or No, so a No answer discards the edits without
            ' asking again. If Save_InputData throws, this line is skipped and the flag stays
            ' True.
            fpParams.blnChangedValue = False
        Catch ex As Exception
            ' The error is shown and the close is cancelled so the unsaved edits are kept.
            ShowExErrorMsg(ex)
            e.Cancel = True
        End Try
    End Sub

End Class
