' Stand-in for the ActiveReports document model (DataDynamics.ActiveReports.Document): a document is a list of
' pages, and a page holds the lines of text that the report laid out on it.
Namespace DataDynamics.ActiveReports.Document

    Public Class Document
        Public ReadOnly Property Pages As New PagesCollection

        Public Sub New(ByVal name As String)
        End Sub
    End Class

    Public Class Page
        Public ReadOnly Property Lines As New List(Of String)

        Public ReadOnly Property Text As String
            Get
                Return String.Join(Environment.NewLine, Lines)
            End Get
        End Property
    End Class

    Public Class PagesCollection
        Inherits List(Of Page)
    End Class

    Public Enum PageOrientation
        [Default]
        Portrait
        Landscape
    End Enum

End Namespace
