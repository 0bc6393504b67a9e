Partial Public Class dstZaikyouka03
    Partial Class TDZAIKYOUKASENRYAKUDataTable

        ''' <summary>
        ''' Runs through the Handles clause whenever a row of this table is about to change; the
        ''' empty body lets every change through unaltered.
        ''' </summary>
        Private Sub TDZAIKYOUKASENRYAKUDataTable_TDZAIKYOUKASENRYAKURowChanging(ByVal sender As System.Object, ByVal e As TDZAIKYOUKASENRYAKURowChangeEvent) Handles Me.TDZAIKYOUKASENRYAKURowChanging

        End Sub

    End Class
End Class
