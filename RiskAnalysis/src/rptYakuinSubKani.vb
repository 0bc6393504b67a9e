' Counts each Detail section format in an instance field and, when the count reaches exactly ten,
' sets Line9's weight to 2; nothing shown resets the counter.
Partial Public Class rptYakuinSubKani
    ''' <summary>
    ''' 罫線の行数
    ''' </summary>
    ''' <remarks></remarks>
    Dim intUnderLine As Integer = 0

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        intUnderLine += 1
        If intUnderLine = 10 Then
            Line9.LineWeight = 2
        End If
    End Sub


End Class
