' Formats each detail row of a financial-indicator subreport by wrapping five period labels as 第n期
' and passing ten indicator text boxes through Chg_ZaimuShihyoNumber, which shows blanks as a
' hyphen and negatives with a ▲ mark.
Partial Public Class rptZaimuShihyoSub
    Private Const cstrDai As String = "第"
    Private Const cstrKi As String = "期"

    ''' <summary>
    ''' Runs on the detail section's Format event, so each label must hold the bare period number;
    ''' "3" becomes "第3期".
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, _
                              ByVal e As System.EventArgs) _
                              Handles Detail.Format

        '期
        lbl1Ki.Text = cstrDai + lbl1Ki.Text + cstrKi
        lbl2Ki.Text = cstrDai + lbl2Ki.Text + cstrKi
        lbl3Ki.Text = cstrDai + lbl3Ki.Text + cstrKi
        lbl4Ki.Text = cstrDai + lbl4Ki.Text + cstrKi
        lbl5Ki.Text = cstrDai + lbl5Ki.Text + cstrKi

        '財務指標数値▲対応
        Chg_ZaimuShihyoNumber(Me.txtYoko1_1)
        Chg_ZaimuShihyoNumber(Me.txtYoko1_2)
        Chg_ZaimuShihyoNumber(Me.txtYoko2_1)
        Chg_ZaimuShihyoNumber(Me.txtYoko2_2)
        Chg_ZaimuShihyoNumber(Me.txtYoko3_1)
        Chg_ZaimuShihyoNumber(Me.txtYoko3_2)
        Chg_ZaimuShihyoNumber(Me.txtYoko4_1)
        Chg_ZaimuShihyoNumber(Me.txtYoko4_2)
        Chg_ZaimuShihyoNumber(Me.txtYoko5_1)
        Chg_ZaimuShihyoNumber(Me.txtYoko5_2)
    End Sub

    ''' <summary>
    ''' 財務指標数値▲対応
    ''' </summary>
    ''' <param name="ctlTextBox">対象のテキストボックス</param>
    ''' <remarks></remarks>
    Private Sub Chg_ZaimuShihyoNumber(ByRef ctlTextBox As DataDynamics.ActiveReports.TextBox)
        Dim dTemp As Double

        If (ctlTextBox Is Nothing) Then
            Return
        End If

        ' Whitespace-only text counts as blank and shows a single hyphen.
        If (ctlTextBox.Text.Trim = "") Then
            ctlTextBox.Text = "-"
        Else
            ' Unparsable text, zero and positives stay unchanged; "-12.5" becomes "▲12.5", and
            ' every leading minus is dropped.
            If (Double.TryParse(ctlTextBox.Text, dTemp) = True) Then
                '数値の場合
                If (dTemp < 0) Then
                    'マイナス値の場合、 ▲ 対応
                    ctlTextBox.Text = "▲" & ctlTextBox.Text.Trim.TrimStart("-"c)
                End If
            End If
        End If

    End Sub

End Class
