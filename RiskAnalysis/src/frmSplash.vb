''' <summary>
''' Sealed splash form class whose body declares no members of its own.
''' </summary>
Public NotInheritable Class frmSplash

End Class
