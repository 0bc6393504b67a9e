' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports): no layout engine and no printing.
' Run walks the DataSource, raises ReportStart and the sections' Format events, binds each control's DataField to
' the current row and writes, page by page, the text of the visible labels and text boxes into Document.Pages.
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    Public Class ActiveReport
        Inherits Component
        Implements ISupportInitialize

        Public Event ReportStart As EventHandler

        Public ReadOnly Property Sections As New SectionCollection
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        ''' <summary>
        ''' PrintWidth and MasterReport are stored but never read by Run, so they have no effect on
        ''' the text this stub writes. In ActiveReports, PrintWidth sets the report's printable
        ''' width.
        ''' </summary>
        Public Property PrintWidth As Single
        Public Property MasterReport As Boolean
        Public Property DataSource As Object
        Public Property Document As New Document.Document("ARNet Document")

        Private mintPageNo As Integer
        Private mpgCurrent As Document.Page
        Private mdecPageUsed As Single
        Private mintColumn As Integer
        Private mblnSub As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Runs the report into Document.Pages (syncDocument is accepted and ignored).</summary>
        Public Sub Run(ByVal syncDocument As Boolean)
            mblnSub = False
            Document.Pages.Clear()
            mintPageNo = 0
            Walk()
            EndPage()
        End Sub

        ''' <summary>Runs the report as a subreport and returns its lines (no page header/footer, no paging).</summary>
        Friend Function RunAsSub() As List(Of String)
            mblnSub = True
            mpgCurrent = New Document.Page
            Walk()
            Return mpgCurrent.Lines
        End Function

        Private Sub Walk()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim rows As List(Of Object) = GetRows(DataSource)
            Dim detail As Section = Nothing
            Dim headers As New List(Of GroupHeader)
            Dim footers As New List(Of GroupFooter)
            For Each s As Section In Sections
                If TypeOf s Is Detail Then detail = s
                If TypeOf s Is GroupHeader Then headers.Add(DirectCast(s, GroupHeader))
                If TypeOf s Is GroupFooter Then footers.Insert(0, DirectCast(s, GroupFooter))
            Next
            ResetSummaries(Nothing)
            Dim first As Object = If(rows.Count > 0, rows(0), Nothing)
            If Not mblnSub Then NewPage(first)
            PrintSections(Of ReportHeader)(first)
            For i As Integer = 0 To rows.Count - 1
                Dim row As Object = rows(i)
                Dim level As Integer = BreakLevel(headers, If(i = 0, Nothing, rows(i - 1)), row, i = 0)
                For h As Integer = level To headers.Count - 1
                    ResetSummaries(headers(h).Name)
                    PrintSection(headers(h), row)
                Next
                AddSummaries(row)
                If detail IsNot Nothing Then PrintSection(detail, row)
                Dim nextRow As Object = If(i + 1 < rows.Count, rows(i + 1), Nothing)
                Dim endLevel As Integer = BreakLevel(headers, row, nextRow, i + 1 = rows.Count)
                For f As Integer = footers.Count - 1 To endLevel Step -1
                    PrintSection(footers(f), row)
                Next
            Next
            Dim last As Object = If(rows.Count > 0, rows(rows.Count - 1), Nothing)
            PrintSections(Of ReportFooter)(last)
        End Sub

        ' The outermost group level whose DataField value changes between prev and cur (headers.Count when none does).
        Private Function BreakLevel(ByVal headers As List(Of GroupHeader), ByVal prev As Object, ByVal cur As Object, ByVal edge As Boolean) As Integer
            If edge Then Return 0
            For h As Integer = 0 To headers.Count - 1
                If headers(h).DataField <> "" AndAlso Not Object.Equals(FieldValue(prev, headers(h).DataField), FieldValue(cur, headers(h).DataField)) Then Return h
            Next
            Return headers.Count
        End Function

        Private Sub PrintSections(Of T As Section)(ByVal row As Object)
            For Each s As Section In Sections
                If TypeOf s Is T Then PrintSection(s, row)
            Next
        End Sub

        Private Sub NewPage(ByVal row As Object)
            mintPageNo += 1
            mpgCurrent = New Document.Page
            PrintSections(Of PageHeader)(row)
            mdecPageUsed = 0
            mintColumn = 0
        End Sub

        Private Sub EndPage()
            If mpgCurrent Is Nothing Then Return
            PrintSections(Of PageFooter)(Nothing)
            Document.Pages.Add(mpgCurrent)
            mpgCurrent = Nothing
        End Sub

        Private Function BodyHeight() As Single
            ' Orientation is never consulted, so a landscape report is still paged by PaperHeight.
            ' ActiveReports turns the paper for landscape, so paging can differ from the real
            ' report.
            Dim h As Single = PageSettings.PaperHeight - PageSettings.Margins.Top - PageSettings.Margins.Bottom
            For Each s As Section In Sections
                If TypeOf s Is PageHeader OrElse TypeOf s Is PageFooter Then h -= s.Height
            Next
            Return h
        End Function

        Private Sub PrintSection(ByVal s As Section, ByVal row As Object)
            Dim isBody As Boolean = Not (TypeOf s Is PageHeader OrElse TypeOf s Is PageFooter)
            ' Details with ColumnCount > 1 share one band height per ColumnCount records.
            Dim columns As Integer = If(TypeOf s Is Detail, Math.Max(1, DirectCast(s, Detail).ColumnCount), 1)
            Dim newBand As Boolean = isBody AndAlso (columns = 1 OrElse mintColumn Mod columns = 0)
            If newBand AndAlso Not mblnSub AndAlso mdecPageUsed > 0 AndAlso mdecPageUsed + s.Height > BodyHeight() Then
                EndPage()
                NewPage(row)
            End If
            If row IsNot Nothing Then Bind(s, row)
            For Each c As ARControl In s.Controls
                Dim t As TextBox = TryCast(c, TextBox)
                If t Is Nothing Then Continue For
                If t.SummaryType = SummaryType.PageCount Then t.Text = mintPageNo.ToString()
                If t.SummaryType = SummaryType.SubTotal Then t.Value = t.mdecSum
            Next
            s.OnFormat()
            mpgCurrent.Lines.AddRange(s.Render())
            If newBand Then mdecPageUsed += s.Height
            mintColumn = If(TypeOf s Is Detail, mintColumn + 1, 0)
        End Sub

        Private Sub Bind(ByVal s As Section, ByVal row As Object)
            For Each c As ARControl In s.Controls
                Dim l As Label = TryCast(c, Label)
                If l Is Nothing OrElse l.DataField = "" OrElse Not HasField(row, l.DataField) Then Continue For
                If TypeOf l Is TextBox Then
                    If DirectCast(l, TextBox).SummaryType = SummaryType.None Then DirectCast(l, TextBox).Value = FieldValue(row, l.DataField)
                Else
                    l.Text = Convert.ToString(FieldValue(row, l.DataField))
                End If
            Next
        End Sub

        Private Iterator Function SummaryBoxes() As IEnumerable(Of TextBox)
            For Each s As Section In Sections
                For Each c As ARControl In s.Controls
                    Dim t As TextBox = TryCast(c, TextBox)
                    If t IsNot Nothing AndAlso t.SummaryType = SummaryType.SubTotal Then Yield t
                Next
            Next
        End Function

        ' Group is Nothing at the start of the report; else only the totals running over that group restart.
        Private Sub ResetSummaries(ByVal group As String)
            For Each t As TextBox In SummaryBoxes()
                If group Is Nothing OrElse (t.SummaryRunning = SummaryRunning.Group AndAlso String.Equals(t.SummaryGroup, group, StringComparison.OrdinalIgnoreCase)) Then t.mdecSum = 0D
            Next
        End Sub

        Private Sub AddSummaries(ByVal row As Object)
            For Each t As TextBox In SummaryBoxes()
                Dim v As Object = If(HasField(row, t.DataField), FieldValue(row, t.DataField), Nothing)
                If IsNumeric(v) Then t.mdecSum += CDec(v)
            Next
        End Sub

        Private Shared Function GetRows(ByVal source As Object) As List(Of Object)
            Dim rows As New List(Of Object)
            If source Is Nothing Then
                rows.Add(Nothing)
            ElseIf TypeOf source Is DataTable Then
                For Each r As DataRow In DirectCast(source, DataTable).Rows
                    If r.RowState <> DataRowState.Deleted Then rows.Add(r)
                Next
            ElseIf TypeOf source Is DataSet Then
                If DirectCast(source, DataSet).Tables.Count > 0 Then rows = GetRows(DirectCast(source, DataSet).Tables(0))
            ElseIf TypeOf source Is IEnumerable Then
                For Each r As Object In DirectCast(source, IEnumerable)
                    rows.Add(r)
                Next
            End If
            Return rows
        End Function

        Private Shared Function HasField(ByVal row As Object, ByVal field As String) As Boolean
            If TypeOf row Is DataRowView Then row = DirectCast(row, DataRowView).Row
            Return TypeOf row Is DataRow AndAlso DirectCast(row, DataRow).Table.Columns.Contains(field)
        End Function

        Private Shared Function FieldValue(ByVal row As Object, ByVal field As String) As Object
            If Not HasField(row, field) Then Return Nothing
            If TypeOf row Is DataRowView Then row = DirectCast(row, DataRowView).Row
            Return DirectCast(row, DataRow)(field)
        End Function

    End Class

    Public Class SectionCollection
        Inherits List(Of Section)
    End Class

    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins
        Public Property DefaultPaperSize As Boolean
        Public Property Duplex As System.Drawing.Printing.Duplex
        Public Property Orientation As Document.PageOrientation
        Public Property PaperHeight As Single = 11.69F
        Public Property PaperWidth As Single = 8.27F
        Public Property PaperKind As System.Drawing.Printing.PaperKind
    End Class

    Public Class Margins
        Public Property Top As Single
        Public Property Bottom As Single
        Public Property Left As Single
        Public Property Right As Single
    End Class

    Public Class Section
        Inherits Component

        Public Event Format As EventHandler

        Public ReadOnly Property Controls As New ControlCollection
        Public Property Height As Single
        Public Property Name As String
        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        ' The section's text: visible labels and text boxes row by row (by Top, then Left), subreports in place.
        Friend Function Render() As List(Of String)
            Dim lines As New List(Of String)
            Dim items = From c As ARControl In Controls Where c.Visible Order By Math.Round(c.Top, 1), c.Left Select c
            Dim rowTop As Double = Double.NaN
            Dim cur As String = Nothing
            For Each c As ARControl In items
                Dim sr As SubReport = TryCast(c, SubReport)
                If sr IsNot Nothing Then
                    If sr.Report IsNot Nothing Then
                        If cur IsNot Nothing Then lines.Add(cur) : cur = Nothing
                        lines.AddRange(sr.Report.RunAsSub())
                    End If
                    Continue For
                End If
                Dim text As String = c.DisplayText()
                If String.IsNullOrEmpty(text) Then Continue For
                If cur IsNot Nothing AndAlso Math.Round(c.Top, 1) = rowTop Then
                    cur &= "  " & text
                Else
                    If cur IsNot Nothing Then lines.Add(cur)
                    cur = text
                    rowTop = Math.Round(c.Top, 1)
                End If
            Next
            If cur IsNot Nothing Then lines.Add(cur)
            Return lines
        End Function
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class

    Public Class ReportFooter
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
        Public Property DataField As String = ""
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnCount As Integer = 1
        ''' <summary>
        ''' ColumnDirection, ColumnSpacing and KeepTogether are stored but never read here.
        ''' Multi-column details keep one order and no spacing, and a detail is never held on one
        ''' page. In ActiveReports these properties change column order, column gaps and page
        ''' breaks.
        ''' </summary>
        Public Property ColumnDirection As ColumnDirection
        Public Property ColumnSpacing As Single
        Public Property KeepTogether As Boolean
    End Class

    Public Enum ColumnDirection
        DownAcross
        AcrossDown
    End Enum

End Namespace

Namespace DDCssLib

    Public Class StyleSheetRule
        Public ReadOnly Property Text As String
        Public ReadOnly Property Name As String

        Public Sub New(ByVal text As String, ByVal name As String)
            Me.Text = text
            Me.Name = name
        End Sub

        Public Sub New(ByVal text As String, ByVal name As String, ByVal parentName As String)
            Me.New(text, name)
        End Sub
    End Class

End Namespace
