''' <summary>
''' ロック例外定義クラス
''' </summary>
Public Class LockException
    Inherits System.Exception
    ''' <summary>
    ''' Only the message is passed to the base; no inner exception is kept.
    ''' </summary>
    Public Sub New(ByVal vstrMessage As String)
        MyBase.New(vstrMessage)
    End Sub
End Class
