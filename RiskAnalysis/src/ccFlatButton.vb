''' <summary>
''' Sets flat style in the constructor and returns False for ShowFocusCues, so focus cues are never
''' drawn.
''' </summary>
Public Class ccFlatButton : Inherits Button

    Public Sub New()
        FlatStyle = Windows.Forms.FlatStyle.Flat
    End Sub
    Protected Overrides ReadOnly Property ShowFocusCues() As Boolean ' This prevents blue border
        Get
            Return False
        End Get
    End Property
End Class
