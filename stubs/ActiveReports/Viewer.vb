' Stand-in for the ActiveReports preview control (DataDynamics.ActiveReports.Viewer): shows the text of one page
' of its Document at a time; the toolbar pages through it, and Print and Export write every page to a text file.
Namespace DataDynamics.ActiveReports.Viewer

    Public Class Viewer
        Inherits UserControl

        Public ReadOnly Property Toolbar As New ToolStrip
        Public ReadOnly Property ReportViewer As New ReportViewerSettings
        Public ReadOnly Property TableOfContents As New TableOfContentsSettings
        Public Property TabTitleLength As Integer

        Private ReadOnly mtxtPage As New System.Windows.Forms.TextBox
        Private ReadOnly mlblPage As New ToolStripLabel
        Private mdocDocument As Global.DataDynamics.ActiveReports.Document.Document
        Private mintPage As Integer

        Public Sub New()
            mtxtPage.Multiline = True
            mtxtPage.ReadOnly = True
            mtxtPage.ScrollBars = ScrollBars.Both
            mtxtPage.WordWrap = False
            mtxtPage.BackColor = Color.White
            mtxtPage.Dock = DockStyle.Fill
            Toolbar.Items.Add("印刷", Nothing, Sub() SaveText("印刷"))
            Toolbar.Items.Add("エクスポート", Nothing, Sub() SaveText("エクスポート"))
            Toolbar.Items.Add("前ページ", Nothing, Sub() ShowPage(mintPage - 1))
            Toolbar.Items.Add(mlblPage)
            Toolbar.Items.Add("次ページ", Nothing, Sub() ShowPage(mintPage + 1))
            Controls.Add(mtxtPage)
            Controls.Add(Toolbar)
        End Sub

        Public Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return mdocDocument
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                mdocDocument = value
                ShowPage(0)
            End Set
        End Property

        Private Sub ShowPage(ByVal index As Integer)
            Dim count As Integer = If(mdocDocument Is Nothing, 0, mdocDocument.Pages.Count)
            mintPage = Math.Max(0, Math.Min(index, count - 1))
            mtxtPage.Text = If(count = 0, "", mdocDocument.Pages(mintPage).Text)
            mtxtPage.Select(0, 0)
            mlblPage.Text = If(count = 0, "0 / 0", (mintPage + 1).ToString() & " / " & count.ToString())
        End Sub

        ' No printer here: both Print and Export write the pages' text to a file that the user picks.
        Private Sub SaveText(ByVal title As String)
            If mdocDocument Is Nothing Then Return
            Using dlg As New SaveFileDialog
                dlg.Title = title
                dlg.Filter = "テキスト (*.txt)|*.txt"
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                Dim sb As New System.Text.StringBuilder
                For i As Integer = 0 To mdocDocument.Pages.Count - 1
                    sb.AppendLine("---- " & (i + 1).ToString() & " / " & mdocDocument.Pages.Count.ToString() & " ----")
                    sb.AppendLine(mdocDocument.Pages(i).Text)
                Next
                System.IO.File.WriteAllText(dlg.FileName, sb.ToString(), System.Text.Encoding.UTF8)
            End Using
        End Sub
    End Class

    Public Class ReportViewerSettings
        ''' <summary>
        ''' Setting CurrentPage, MultiplePageCols or MultiplePageRows here only stores the number.
        ''' The shown page follows ShowPage's own index, and one page is shown at a time. The
        ''' ActiveReports viewer instead turns to the page set in CurrentPage and lays out that many
        ''' pages in columns and rows.
        ''' </summary>
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    Public Class TableOfContentsSettings
        Public Property Text As String
        Public Property Width As Integer
    End Class

    Public Enum ViewType
        Normal
    End Enum

End Namespace
