' Stand-in for the COM Scripting.FileSystemObject (scrrun.dll), which Mono cannot create: only
' what Common.GetProfileString calls (OpenTextFile for reading, then ReadAll and Close).
' TristateFalse reads the file as ANSI text in code page 932, the ANSI code page of Japanese
' Windows.
Imports System.Runtime.InteropServices

Namespace Scripting

    Public Enum IOMode
        ForReading = 1
    End Enum

    Public Enum Tristate
        TristateFalse = 0
    End Enum

    <ComVisible(True), ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        Public Function OpenTextFile(ByVal FileName As String, Optional ByVal IOMode As IOMode = IOMode.ForReading, Optional ByVal Create As Boolean = False, Optional ByVal Format As Tristate = Tristate.TristateFalse) As TextStream
            Return New TextStream(New System.IO.StreamReader(FileName, System.Text.Encoding.GetEncoding(932)))
        End Function
    End Class

    Public Class TextStream
        Private mobjReader As System.IO.StreamReader

        Friend Sub New(ByVal vobjReader As System.IO.StreamReader)
            mobjReader = vobjReader
        End Sub

        Public Function ReadAll() As String
            Return mobjReader.ReadToEnd()
        End Function

        Public Sub Close()
            mobjReader.Close()
        End Sub
    End Class

End Namespace
