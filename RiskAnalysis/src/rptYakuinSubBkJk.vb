' Counts detail-section Format events and sets Line9's weight to 2 on the tenth one.
Partial Public Class rptYakuinSubBkJk

    Dim intUnderLine As Integer = 0

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        intUnderLine = intUnderLine + 1

        ' Equality means only the tenth Format event changes the weight.
        If intUnderLine = 10 Then
            Line9.LineWeight = 2
        End If

    End Sub
End Class
