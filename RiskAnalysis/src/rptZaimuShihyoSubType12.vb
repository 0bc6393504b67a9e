' Formats a report's detail section before it is printed: five period labels get 第 before and 期
' after their text, so 3 reads 第3期, and ten financial-indicator text boxes are normalized.
' Detail_Format drives this by passing each box in turn to Chg_ZaimuShihyoNumber, which rewrites
' the box's Text in place.
Partial Public Class rptZaimuShihyoSubType12

#Region "定数定義"

    Private Const cstrDai As String = "第"
    Private Const cstrKi As String = "期"

#End Region

    ''' <summary>
    ''' フォーマット時の処理。
    ''' </summary>
    ''' <param name="sender">発生源オブジェクト</param>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        '期数に「第」「期」を付加する
        Me.lbl1Ki.Text = cstrDai + Me.lbl1Ki.Text + cstrKi
        Me.lbl2Ki.Text = cstrDai + Me.lbl2Ki.Text + cstrKi
        Me.lbl3Ki.Text = cstrDai + Me.lbl3Ki.Text + cstrKi
        Me.lbl4Ki.Text = cstrDai + Me.lbl4Ki.Text + cstrKi
        Me.lbl5Ki.Text = cstrDai + Me.lbl5Ki.Text + cstrKi

        ' Boxes are handled independently; a blank one shows "-" and a negative one shows ▲
        ' instead of a minus sign.
        Call Chg_ZaimuShihyoNumber(Me.txtYoko1_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko1_2)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko2_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko2_2)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko3_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko3_2)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko4_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko4_2)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko5_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko5_2)
    End Sub

    ''' <summary>
    ''' 財務指標の値を加工する
    ''' </summary>
    ''' <param name="ctlTextBox">変更したいTextBoxコントロール</param>
    ''' <remarks>
    ''' 値が空ならば"-"を設定する
    ''' 値を数値にParseできてマイナスならば▲を設定する
    ''' </remarks>
    Private Sub Chg_ZaimuShihyoNumber(ByRef ctlTextBox As DataDynamics.ActiveReports.TextBox)

        If ctlTextBox Is Nothing Then Exit Sub

        ' Text made only of whitespace counts as blank.
        If ctlTextBox.Text.Trim = "" Then
            ctlTextBox.Text = "-"
        Else
            Dim db As Double

            ' Text that is not a number is left as it is, and zero or positive values also stay
            ' unchanged.
            If Double.TryParse(ctlTextBox.Text, db) Then
                If db < 0 Then
                    ' The leading minus sign is replaced by the mark, so a value such as -1.5 shows as ▲1.5.
                    ctlTextBox.Text = "▲" + ctlTextBox.Text.Trim.Substring(1)
                End If
            End If
        End If

    End Sub

End Class
