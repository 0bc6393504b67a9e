''' <summary>
''' Dialog form whose link label opens its own displayed text through the system shell and marks
''' itself visited; when shown, it focuses the close button and activates itself.
''' </summary>
Public Class LinkMessage
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub lnklblRow3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblRow3.LinkClicked
        Dim targetURL As String
        ' The whole label text becomes the launch target, so it must hold a complete URL or path.
        targetURL = lnklblRow3.Text
        lnklblRow3.LinkVisited = True
        System.Diagnostics.Process.Start(targetURL)
    End Sub

    Private Sub LinkMessage_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Button1.Focus()
        Me.Activate()
    End Sub

End Class
