''' <summary>
''' データが存在しない場合に起こる例外
''' </summary>
Public Class NotFoundException
    Inherits Exception

    ''' <summary>
    ''' Takes just a message and hands it to Exception unchanged.
    ''' </summary>
    Public Sub New(ByVal vstrMessage As String)
        MyBase.New(vstrMessage)
    End Sub

End Class
