''' <summary>
''' Progress window that inverts its control-box setting each time it loads.
''' </summary>
Public Class frmProgress

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ControlBox = Not ControlBox
    End Sub
End Class
