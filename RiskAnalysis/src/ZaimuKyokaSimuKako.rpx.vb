' Styles each detail row of this subreport as it renders: the subject name is always grayed, and
' the top rule is hidden only on row two.
Partial Public Class rptZaimuKyokaSimuKakoSubNoHed

#Region "ActiveReportイベント"
    ''' <summary>
    ''' ActiveReports raises Format for each detail record before drawing it, so these settings take
    ''' effect row by row.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '科目名の背景色をグレーにする
        Me.txtKmkNm.BackColor = Color.LightGray

        '行番号が2の場合、上罫線非表示
        If (txtKmk.Text) = 2 Then
            Me.TopLine.Visible = False
        End If

    End Sub
#End Region


End Class
