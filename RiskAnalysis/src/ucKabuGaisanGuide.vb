''' <summary>
''' Clicking any guide label or sample picture moves focus to this control.
''' </summary>
Public Class ucKabuGaisanGuide

    Private Sub guide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGuide1.Click,
        lblGuide2.Click, lblGuide3.Click, picSample1.Click, picSample2.Click
        Me.Focus()
    End Sub

End Class
