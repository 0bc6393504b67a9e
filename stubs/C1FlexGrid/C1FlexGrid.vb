' Stand-in for ComponentOne C1FlexGrid: a grid control that paints its own cells (fixed rows
' and columns, cell styles, check boxes, merged ranges), keeps a current cell, scrolls, and
' edits a cell with the column's editor control (or a text box / drop-down list of its own)
' laid over the cell. Only the members the RiskAnalysis forms use are provided.
'
' Edit sequence: BeforeEdit -> the editor is loaded with the cell value -> StartEdit -> the user
' types -> the editor's value is written to the cell (CellChanged when it differs) -> AfterEdit.
'
' ColumnInfo (this stand-in's own plain format, one line per column after an optional
' "Fixed=n" line):  Name=...;Caption=...;Width=...;Visible=False;AllowEditing=False;
'                   TextAlign=RightCenter;Format=#,##0;DataType=Decimal
' (the forms' .resx files hold the grids' layouts in this form; the one layout a designer
' writes inline, "count,fixed,...,Columns:" + "index{Width:n;...}", is read too).
' StyleInfo (one line per style):  StyleName:BackColor=...;ForeColor=...;TextAlign=...

Imports System.ComponentModel

Namespace C1.Win.C1FlexGrid

    Public Class C1FlexGrid
        Inherits Control
        Implements ISupportInitialize

        Public Event BeforeEdit As EventHandler(Of RowColEventArgs)
        Public Event StartEdit As EventHandler(Of RowColEventArgs)
        Public Event AfterEdit As EventHandler(Of RowColEventArgs)
        Public Event CellChanged As EventHandler(Of RowColEventArgs)
        Public Event MouseEnterCell As EventHandler(Of RowColEventArgs)
        Public Event MouseLeaveCell As EventHandler(Of RowColEventArgs)
        Public Event BeforeDoubleClick As EventHandler(Of BeforeMouseDownEventArgs)
        Public Event OwnerDrawCell As EventHandler(Of OwnerDrawCellEventArgs)

        Public ReadOnly Rows As RowCollection
        Public ReadOnly Cols As ColumnCollection
        Public ReadOnly Styles As New CellStyleCollection()
        Public ReadOnly MergedRanges As MergedRangeCollection

        ''' <summary>
        ''' AllowDragging, AllowSorting, AllowResizing, ScrollOptions and ShowButtons are stored but
        ''' never read here. So headers cannot be dragged, clicked to sort or resized, and cells
        ''' show no buttons, all of which these settings control in C1FlexGrid.
        ''' </summary>
        Public AllowDragging As AllowDraggingEnum
        Public AllowSorting As AllowSortingEnum
        Public AllowResizing As AllowResizingEnum
        Public AllowMerging As AllowMergingEnum
        Public AllowEditing As Boolean = True
        Public HighLight As HighLightEnum = HighLightEnum.Always
        Public FocusRect As FocusRectEnum = FocusRectEnum.Light
        Public KeyActionEnter As KeyActionEnum = KeyActionEnum.MoveDown
        Public ScrollOptions As ScrollFlags
        Public ShowButtons As ShowButtonsEnum
        Public DrawMode As DrawModeEnum
        Private mSelectionMode As SelectionModeEnum
        Private mBorderStyle As Util.BaseControls.BorderStyleEnum
        Private mScrollBars As ScrollBars = ScrollBars.Both

        Private mRow As Integer = -1
        Private mCol As Integer = -1
        Private mMouseRow As Integer = -1
        Private mMouseCol As Integer = -1
        Private ReadOnly mVScroll As New VScrollBar()
        Private ReadOnly mHScroll As New HScrollBar()

        Private mEditor As Control
        Private mQuiet As Boolean               ' designer set-up: no CellChanged
        Private mEditRow, mEditCol As Integer
        Private mTextEditor As TextBox
        Private mListEditor As ComboBox
        Private ReadOnly mListKeys As New List(Of Object)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            Rows = New RowCollection(Me)
            Cols = New ColumnCollection(Me)
            MergedRanges = New MergedRangeCollection(Me)
            ' A new grid here has one row and one column. A new C1FlexGrid starts with 50 rows and
            ' 10 columns, with one fixed row and one fixed column.
            Rows.Count = 1
            Cols.Count = 1
            mVScroll.Visible = False
            mHScroll.Visible = False
            mVScroll.Dock = DockStyle.Right
            mHScroll.Dock = DockStyle.Bottom
            AddHandler mVScroll.ValueChanged, AddressOf Scrolled
            AddHandler mHScroll.ValueChanged, AddressOf Scrolled
            Controls.Add(mVScroll)
            Controls.Add(mHScroll)
        End Sub

#Region "Properties"

        Public Property SelectionMode As SelectionModeEnum
            Get
                Return mSelectionMode
            End Get
            Set(ByVal value As SelectionModeEnum)
                mSelectionMode = value
                Invalidate()
            End Set
        End Property

        Public Property BorderStyle As Util.BaseControls.BorderStyleEnum
            Get
                Return mBorderStyle
            End Get
            Set(ByVal value As Util.BaseControls.BorderStyleEnum)
                mBorderStyle = value
                Invalidate()
            End Set
        End Property

        Public Property ScrollBars As ScrollBars
            Get
                Return mScrollBars
            End Get
            Set(ByVal value As ScrollBars)
                mScrollBars = value
                LayoutChanged()
            End Set
        End Property

        ''' <summary>Current row; -1 when there is none.</summary>
        Public Property Row As Integer
            Get
                Return mRow
            End Get
            Set(ByVal value As Integer)
                [Select](value, mCol, True)
            End Set
        End Property

        Public Property Col As Integer
            Get
                Return mCol
            End Get
            Set(ByVal value As Integer)
                [Select](mRow, value, True)
            End Set
        End Property

        ''' <summary>
        ''' Always the current row, because no multi-row selection is kept here. In C1FlexGrid,
        ''' RowSel is the far end of the selected range and can differ from Row.
        ''' </summary>
        Public ReadOnly Property RowSel As Integer
            Get
                Return mRow
            End Get
        End Property

        ''' <summary>The selected cells: the current cell, or its whole row in Row mode.</summary>
        Public ReadOnly Property Selection As CellRange
            Get
                If mSelectionMode = SelectionModeEnum.Row OrElse mSelectionMode = SelectionModeEnum.ListBox Then
                    Return New CellRange(Me, mRow, Cols.Fixed, mRow, Cols.Count - 1)
                End If
                Return New CellRange(Me, mRow, mCol, mRow, mCol)
            End Get
        End Property

        Public ReadOnly Property MouseRow As Integer
            Get
                Return mMouseRow
            End Get
        End Property

        Public ReadOnly Property MouseCol As Integer
            Get
                Return mMouseCol
            End Get
        End Property

        ''' <summary>The editor control while a cell is being edited, else Nothing.</summary>
        Public ReadOnly Property Editor As Control
            Get
                Return mEditor
            End Get
        End Property

        Public Property ColumnInfo As String
            Get
                ' Always gives an empty string, so the layout cannot be read back. C1FlexGrid
                ' returns the column layout as a string.
                Return String.Empty
            End Get
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) Then Return
                If value.Contains("Columns:") Then
                    ' The form written inline in a designer: "count,fixed,...,Columns:" then
                    ' tab-separated "index{Width:n;AllowEditing:False;Style:"TextAlign:x;"...}".
                    Dim head() As String = value.Substring(0, value.IndexOf("Columns:")).Split(","c)
                    Cols.Count = CInt(head(0))
                    Cols.Fixed = CInt(head(1))
                    ' Of each column's entry only Width, AllowEditing:False and TextAlign are
                    ' applied. Any other attributes in this format, such as Name, Caption,
                    ' DataType or Format, are dropped here, while C1FlexGrid applies them.
                    For Each spec As String In value.Substring(value.IndexOf("Columns:") + 8).Split(ControlChars.Tab)
                        Dim brace As Integer = spec.IndexOf("{"c)
                        If brace < 0 Then Continue For
                        Dim c As Column = Cols(CInt(spec.Substring(0, brace)))
                        Dim m As Global.System.Text.RegularExpressions.Match = Global.System.Text.RegularExpressions.Regex.Match(spec, "Width:(\d+)")
                        If m.Success Then c.Width = CInt(m.Groups(1).Value)
                        If spec.Contains("AllowEditing:False") Then c.AllowEditing = False
                        m = Global.System.Text.RegularExpressions.Regex.Match(spec, "TextAlign:(\w+)")
                        If m.Success Then c.TextAlign = CType([Enum].Parse(GetType(TextAlignEnum), m.Groups(1).Value), TextAlignEnum)
                    Next
                    Return
                End If
                Dim lines As New List(Of String)
                For Each line As String In value.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                    If line.Trim().StartsWith("Fixed=", StringComparison.OrdinalIgnoreCase) Then
                        Cols.Fixed = CInt(line.Trim().Substring(6))
                    ElseIf line.Trim().Length > 0 Then
                        lines.Add(line.Trim())
                    End If
                Next
                Cols.Count = lines.Count
                Dim quiet As Boolean = mQuiet
                mQuiet = True
                For i As Integer = 0 To lines.Count - 1
                    Dim c As Column = Cols(i)
                    For Each part As String In lines(i).Split(";"c)
                        Dim eq As Integer = part.IndexOf("="c)
                        If eq < 0 Then Continue For
                        Dim v As String = part.Substring(eq + 1)
                        Select Case part.Substring(0, eq).Trim()
                            Case "Name" : c.Name = v
                            Case "Caption" : c.Caption = v
                            Case "Width" : c.Width = CInt(v)
                            Case "Visible" : c.Visible = CBool(v)
                            Case "AllowEditing" : c.AllowEditing = CBool(v)
                            Case "TextAlign" : c.TextAlign = CType([Enum].Parse(GetType(TextAlignEnum), v), TextAlignEnum)
                            Case "Format" : c.Format = v
                            Case "DataType" : c.DataType = Type.GetType("System." & v)
                        End Select
                    Next
                Next
                mQuiet = quiet
            End Set
        End Property

        Public Property StyleInfo As String
            Get
                ' Always gives an empty string. C1FlexGrid returns the definitions of its styles.
                Return String.Empty
            End Get
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) Then Return
                For Each line As String In value.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon < 0 Then Continue For
                    Dim name As String = line.Substring(0, colon).Trim()
                    Dim s As CellStyle = If(Styles(name), Styles.Add(name))
                    For Each part As String In line.Substring(colon + 1).Split(";"c)
                        Dim eq As Integer = part.IndexOf("="c)
                        If eq < 0 Then Continue For
                        Dim v As String = part.Substring(eq + 1).Trim()
                        ' Only BackColor, ForeColor and TextAlign are applied. Other style
                        ' attributes, such as Font, Border or Margins, are ignored, unlike
                        ' C1FlexGrid styles, which carry them.
                        Select Case part.Substring(0, eq).Trim()
                            Case "BackColor" : s.BackColor = Color.FromName(v)
                            Case "ForeColor" : s.ForeColor = Color.FromName(v)
                            Case "TextAlign" : s.TextAlign = CType([Enum].Parse(GetType(TextAlignEnum), v), TextAlignEnum)
                        End Select
                    Next
                Next
            End Set
        End Property

#End Region

#Region "Data"

        Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                Return GetData(row, col)
            End Get
            Set(ByVal value As Object)
                SetData(row, col, value)
            End Set
        End Property

        Public Function GetData(ByVal row As Integer, ByVal col As Integer) As Object
            Return Rows(row).Cell(Rows(row).mData, col)
        End Function

        Public Function SetData(ByVal row As Integer, ByVal col As Integer, ByVal value As Object) As Boolean
            Return SetData(row, col, value, True)
        End Function

        ''' <summary>Writes a cell value; CellChanged is raised when the value differs from the
        ''' one the cell held.</summary>
        Public Function SetData(ByVal row As Integer, ByVal col As Integer, ByVal value As Object, ByVal coerce As Boolean) As Boolean
            Dim r As Global.C1.Win.C1FlexGrid.Row = Rows(row)
            Dim dataType As Type = Cols(col).DataType
            If coerce AndAlso dataType IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Not dataType.IsInstanceOfType(value) Then
                Try
                    value = CTypeDynamic(value, dataType)
                Catch ex As Exception
                    Return False
                End Try
            End If
            Dim old As Object = r.Cell(r.mData, col)
            r.SetCell(r.mData, col, value)
            Invalidate()
            If Not mQuiet AndAlso Not Object.Equals(old, value) Then RaiseEvent CellChanged(Me, New RowColEventArgs(row, col))
            Return True
        End Function

        Public Function SetData(ByVal range As CellRange, ByVal value As Object, Optional ByVal coerce As Boolean = True) As Boolean
            For r As Integer = range.r1 To range.r2
                For c As Integer = range.c1 To range.c2
                    SetData(r, c, value, coerce)
                Next
            Next
            Return True
        End Function

        ''' <summary>The text a cell shows: its data-map entry, or its value in the column
        ''' format.</summary>
        Public Function GetDataDisplay(ByVal row As Integer, ByVal col As Integer) As String
            Dim value As Object = GetData(row, col)
            If value Is Nothing OrElse IsDBNull(value) OrElse TypeOf value Is Boolean Then Return String.Empty
            Dim map As IDictionary = Cols(col).DataMap
            If map IsNot Nothing AndAlso row >= Rows.Fixed Then
                For Each d As DictionaryEntry In map
                    If d.Key.ToString() = value.ToString() Then Return CStr(d.Value)
                Next
                Return String.Empty
            End If
            Dim fmt As String = Cols(col).Format
            If Not String.IsNullOrEmpty(fmt) AndAlso TypeOf value Is IFormattable AndAlso row >= Rows.Fixed Then
                Return DirectCast(value, IFormattable).ToString(fmt, Nothing)
            End If
            Return value.ToString()
        End Function

        Public Sub AddItem(ByVal item As String)
            Dim r As Global.C1.Win.C1FlexGrid.Row = Rows.Add()
            Dim parts() As String = item.Split(ControlChars.Tab)
            For c As Integer = 0 To Math.Min(parts.Length, Cols.Count) - 1
                SetData(r.Index, c, parts(c))
            Next
        End Sub

        Public Function GetCellCheck(ByVal row As Integer, ByVal col As Integer) As CheckEnum
            Dim value As Object = GetData(row, col)
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckEnum.Checked, CheckEnum.Unchecked)
            Return CheckEnum.None
        End Function

        Public Sub SetCellCheck(ByVal row As Integer, ByVal col As Integer, ByVal check As CheckEnum)
            ' CheckEnum.None is written as False, so the cell still holds Boolean data and is
            ' drawn with an empty box. In C1FlexGrid, None takes the check box away.
            SetData(row, col, check = CheckEnum.Checked, False)
        End Sub

#End Region

#Region "Styles and ranges"

        Public Function GetCellRange(ByVal row As Integer, ByVal col As Integer) As CellRange
            Return New CellRange(Me, row, col, row, col)
        End Function

        Public Function GetCellRange(ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer) As CellRange
            Return New CellRange(Me, row1, col1, row2, col2)
        End Function

        ''' <summary>The style set on the cell itself, or Nothing.</summary>
        Public Function GetCellStyle(ByVal row As Integer, ByVal col As Integer) As CellStyle
            Return Rows(row).Cell(Rows(row).mStyles, col)
        End Function

        Public Sub SetCellStyle(ByVal row As Integer, ByVal col As Integer, ByVal style As CellStyle)
            Rows(row).SetCell(Rows(row).mStyles, col, style)
            Invalidate()
        End Sub

        ''' <summary>The style the cell is drawn with, every attribute resolved.</summary>
        Public Function GetCellStyleDisplay(ByVal row As Integer, ByVal col As Integer) As CellStyle
            Return DisplayStyle(row, col, False)
        End Function

        Private Function DisplayStyle(ByVal row As Integer, ByVal col As Integer, ByVal highlighted As Boolean) As CellStyle
            Dim s As New CellStyle(String.Empty)
            If highlighted Then
                s.mBack = Styles.Highlight.mBack
                s.mFore = Styles.Highlight.mFore
            End If
            s.Inherit(GetCellStyle(row, col))
            If Not s.mAlign.HasValue Then s.mAlign = Cols(col).mAlign
            If row < Rows.Fixed OrElse col < Cols.Fixed Then s.Inherit(Styles.Fixed)
            s.Inherit(Styles.Normal)
            If s.Font Is Nothing Then s.Font = Font
            Return s
        End Function

        Private Function MergedRangeAt(ByVal row As Integer, ByVal col As Integer) As CellRange
            ' Every mode other than None honours the MergedRanges list, and no mode merges
            ' neighbouring cells with equal contents. In C1FlexGrid the listed ranges apply in
            ' Custom mode, and the other modes merge cells by content.
            If AllowMerging = AllowMergingEnum.None Then Return Nothing
            Return MergedRanges.mList.LastOrDefault(Function(m) m.Contains(row, col))
        End Function

#End Region

#Region "Layout"

        Private ReadOnly Property FixedHeight As Integer
            Get
                Return RowTop(Rows.Fixed)
            End Get
        End Property

        Private ReadOnly Property FixedWidth As Integer
            Get
                Return ColLeft(Cols.Fixed)
            End Get
        End Property

        Private Function RowTop(ByVal row As Integer) As Integer
            Dim y As Integer = 0
            For r As Integer = 0 To Math.Min(row, Rows.Count) - 1
                If Rows(r).Visible Then y += Rows.SizeOf(r)
            Next
            Return y
        End Function

        Private Function ColLeft(ByVal col As Integer) As Integer
            Dim x As Integer = 0
            For c As Integer = 0 To Math.Min(col, Cols.Count) - 1
                If Cols(c).Visible Then x += Cols.SizeOf(c)
            Next
            Return x
        End Function

        Private ReadOnly Property ScrollY As Integer
            Get
                Return If(mVScroll.Visible, mVScroll.Value, 0)
            End Get
        End Property

        Private ReadOnly Property ScrollX As Integer
            Get
                Return If(mHScroll.Visible, mHScroll.Value, 0)
            End Get
        End Property

        ''' <summary>The area cells are drawn in (the client area less the scroll bars).</summary>
        Private ReadOnly Property CellArea As Rectangle
            Get
                Return New Rectangle(0, 0, ClientSize.Width - If(mVScroll.Visible, mVScroll.Width, 0), ClientSize.Height - If(mHScroll.Visible, mHScroll.Height, 0))
            End Get
        End Property

        ''' <summary>Cell bounds in client coordinates; a merged cell gives its whole range.</summary>
        Public Function GetCellRect(ByVal row As Integer, ByVal col As Integer, ByVal show As Boolean) As Rectangle
            If show Then ShowCell(row, col)
            Dim m As CellRange = MergedRangeAt(row, col)
            If m IsNot Nothing Then Return RangeRect(m.r1, m.c1, m.r2, m.c2)
            Return RangeRect(row, col, row, col)
        End Function

        Private Function RangeRect(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer) As Rectangle
            Dim x As Integer = ColLeft(c1) - If(c1 >= Cols.Fixed, ScrollX, 0)
            Dim y As Integer = RowTop(r1) - If(r1 >= Rows.Fixed, ScrollY, 0)
            Return New Rectangle(x, y, ColLeft(c2 + 1) - ColLeft(c1), RowTop(r2 + 1) - RowTop(r1))
        End Function

        Private Sub HitTest(ByVal pt As Point, ByRef row As Integer, ByRef col As Integer)
            row = -1 : col = -1
            If Not CellArea.Contains(pt) Then Return
            Dim y As Integer = If(pt.Y < FixedHeight, pt.Y, pt.Y + ScrollY)
            Dim x As Integer = If(pt.X < FixedWidth, pt.X, pt.X + ScrollX)
            For r As Integer = 0 To Rows.Count - 1
                If Rows(r).Visible AndAlso y < RowTop(r + 1) Then row = r : Exit For
            Next
            For c As Integer = 0 To Cols.Count - 1
                If Cols(c).Visible AndAlso x < ColLeft(c + 1) Then col = c : Exit For
            Next
            If row < 0 OrElse col < 0 Then row = -1 : col = -1
        End Sub

        ''' <summary>Re-evaluates the scroll bars after rows, columns or sizes change.</summary>
        Friend Sub LayoutChanged()
            If Rows Is Nothing OrElse Cols Is Nothing Then Return
            Dim totalH As Integer = RowTop(Rows.Count)
            Dim totalW As Integer = ColLeft(Cols.Count)
            Dim wantV As Boolean = (mScrollBars And ScrollBars.Vertical) <> 0 AndAlso totalH > ClientSize.Height
            Dim wantH As Boolean = (mScrollBars And ScrollBars.Horizontal) <> 0 AndAlso totalW > ClientSize.Width - If(wantV, mVScroll.Width, 0)
            If wantH AndAlso Not wantV Then wantV = (mScrollBars And ScrollBars.Vertical) <> 0 AndAlso totalH > ClientSize.Height - mHScroll.Height
            mVScroll.Visible = wantV
            mHScroll.Visible = wantH
            Dim area As Rectangle = CellArea
            If wantV Then SetScroll(mVScroll, totalH - FixedHeight, area.Height - FixedHeight)
            If wantH Then SetScroll(mHScroll, totalW - FixedWidth, area.Width - FixedWidth)
            If mRow >= Rows.Count Then mRow = Rows.Count - 1
            If mCol >= Cols.Count Then mCol = Cols.Count - 1
            If mRow < Rows.Fixed OrElse Not Rows(mRow).Visible Then mRow = NextVisibleRow(Rows.Fixed - 1, 1)
            If mCol < Cols.Fixed OrElse Not Cols(mCol).Visible Then mCol = NextVisibleCol(Cols.Fixed - 1, 1)
            Invalidate()
        End Sub

        Private Sub Scrolled(ByVal sender As Object, ByVal e As EventArgs)
            FinishEditing()
            Invalidate()
        End Sub

        Private Shared Sub SetScroll(ByVal bar As ScrollBar, ByVal content As Integer, ByVal view As Integer)
            view = Math.Max(1, view)
            bar.Minimum = 0
            bar.Maximum = Math.Max(0, content - 1)
            bar.LargeChange = view
            bar.SmallChange = 20
            bar.Value = Math.Max(0, Math.Min(bar.Value, content - view))
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            LayoutChanged()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            Invalidate()
        End Sub

        ''' <summary>Scrolls so that a scrollable cell is in view.</summary>
        Private Sub ShowCell(ByVal row As Integer, ByVal col As Integer)
            Dim area As Rectangle = CellArea
            If mVScroll.Visible AndAlso row >= Rows.Fixed AndAlso row < Rows.Count Then
                Dim top As Integer = RowTop(row) - FixedHeight
                Dim bottom As Integer = RowTop(row + 1) - FixedHeight
                Dim view As Integer = area.Height - FixedHeight
                If top < mVScroll.Value Then
                    mVScroll.Value = top
                ElseIf bottom > mVScroll.Value + view Then
                    mVScroll.Value = Math.Min(mVScroll.Maximum, Math.Max(0, bottom - view))
                End If
            End If
            If mHScroll.Visible AndAlso col >= Cols.Fixed AndAlso col < Cols.Count Then
                Dim left As Integer = ColLeft(col) - FixedWidth
                Dim right As Integer = ColLeft(col + 1) - FixedWidth
                Dim view As Integer = area.Width - FixedWidth
                If left < mHScroll.Value Then
                    mHScroll.Value = left
                ElseIf right > mHScroll.Value + view Then
                    mHScroll.Value = Math.Min(mHScroll.Maximum, Math.Max(0, right - view))
                End If
            End If
        End Sub

#End Region

#Region "Painting"

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(SystemColors.AppWorkspace)
            Dim area As Rectangle = CellArea
            Dim fw As Integer = Math.Min(FixedWidth, area.Width)
            Dim fh As Integer = Math.Min(FixedHeight, area.Height)
            ' Scrollable cells first, then the fixed bands over them.
            PaintRegion(g, Rectangle.FromLTRB(fw, fh, area.Right, area.Bottom), Rows.Fixed, Rows.Count - 1, Cols.Fixed, Cols.Count - 1)
            PaintRegion(g, Rectangle.FromLTRB(fw, 0, area.Right, fh), 0, Rows.Fixed - 1, Cols.Fixed, Cols.Count - 1)
            PaintRegion(g, Rectangle.FromLTRB(0, fh, fw, area.Bottom), Rows.Fixed, Rows.Count - 1, 0, Cols.Fixed - 1)
            PaintRegion(g, Rectangle.FromLTRB(0, 0, fw, fh), 0, Rows.Fixed - 1, 0, Cols.Fixed - 1)
            If mBorderStyle = Util.BaseControls.BorderStyleEnum.FixedSingle Then
                ControlPaint.DrawBorder(g, ClientRectangle, Color.DimGray, ButtonBorderStyle.Solid)
            End If
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintRegion(ByVal g As Graphics, ByVal clip As Rectangle, ByVal r1 As Integer, ByVal r2 As Integer, ByVal c1 As Integer, ByVal c2 As Integer)
            If clip.Width <= 0 OrElse clip.Height <= 0 Then Return
            Dim saved As Region = g.Clip
            g.SetClip(clip)
            Dim done As New HashSet(Of CellRange)
            Dim focused As Boolean = ContainsFocus
            For r As Integer = r1 To r2
                If Not Rows(r).Visible Then Continue For
                Dim top As Integer = RowTop(r) - If(r >= Rows.Fixed, ScrollY, 0)
                If top > clip.Bottom Then Exit For
                If top + Rows.SizeOf(r) < clip.Top Then Continue For
                For c As Integer = c1 To c2
                    If Not Cols(c).Visible Then Continue For
                    Dim cellRow As Integer = r, cellCol As Integer = c
                    Dim m As CellRange = MergedRangeAt(r, c)
                    If m IsNot Nothing Then
                        If done.Contains(m) Then Continue For
                        done.Add(m)
                        cellRow = m.r1 : cellCol = m.c1
                    End If
                    Dim rect As Rectangle = GetCellRect(r, c, False)
                    If rect.Left > clip.Right Then Exit For
                    If rect.Right < clip.Left Then Continue For
                    Dim style As CellStyle = DisplayStyle(cellRow, cellCol, IsHighlighted(cellRow, cellCol, focused))
                    If DrawMode = DrawModeEnum.OwnerDraw Then
                        Dim oe As New OwnerDrawCellEventArgs(Me, g, cellRow, cellCol, rect, style)
                        RaiseEvent OwnerDrawCell(Me, oe)
                        If Not oe.Handled Then PaintCell(g, cellRow, cellCol, rect, style)
                    Else
                        PaintCell(g, cellRow, cellCol, rect, style)
                    End If
                    If cellRow = mRow AndAlso cellCol = mCol AndAlso FocusRect <> FocusRectEnum.None AndAlso mSelectionMode <> SelectionModeEnum.Row AndAlso mSelectionMode <> SelectionModeEnum.ListBox Then
                        Using p As New Pen(If(focused, SystemColors.Highlight, Color.Gray), 2)
                            g.DrawRectangle(p, rect.X + 1, rect.Y + 1, rect.Width - 3, rect.Height - 3)
                        End Using
                    End If
                Next
            Next
            g.Clip = saved
        End Sub

        Private Function IsHighlighted(ByVal row As Integer, ByVal col As Integer, ByVal focused As Boolean) As Boolean
            If row < Rows.Fixed OrElse col < Cols.Fixed Then Return False
            If HighLight = HighLightEnum.Never OrElse (HighLight = HighLightEnum.WithFocus AndAlso Not focused) Then Return False
            Select Case mSelectionMode
                Case SelectionModeEnum.Row, SelectionModeEnum.ListBox
                    Return Rows(row).Selected
                Case Else
                    Return FocusRect = FocusRectEnum.None AndAlso row = mRow AndAlso col = mCol
            End Select
        End Function

        ''' <summary>Draws one cell: background, grid lines, then its check box or text.</summary>
        Friend Sub PaintCell(ByVal g As Graphics, ByVal row As Integer, ByVal col As Integer, ByVal rect As Rectangle, ByVal style As CellStyle)
            Using b As New SolidBrush(style.BackColor)
                g.FillRectangle(b, rect)
            End Using
            Using p As New Pen(style.Border.Color)
                g.DrawLine(p, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
                g.DrawLine(p, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
            End Using
            If mEditor IsNot Nothing AndAlso row = mEditRow AndAlso col = mEditCol Then Return
            Dim value As Object = GetData(row, col)
            If TypeOf value Is Boolean OrElse (style.DataType Is GetType(Boolean) AndAlso row >= Rows.Fixed AndAlso col >= Cols.Fixed) Then
                Dim size As Integer = Math.Min(13, rect.Height - 2)
                Dim box As New Rectangle(rect.X + (rect.Width - size) \ 2, rect.Y + (rect.Height - size) \ 2, size, size)
                ControlPaint.DrawCheckBox(g, box, If(TypeOf value Is Boolean AndAlso CBool(value), ButtonState.Checked Or ButtonState.Flat, ButtonState.Flat))
                Return
            End If
            Dim text As String = GetDataDisplay(row, col)
            If text.Length = 0 Then Return
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis
            Select Case style.TextAlign
                Case TextAlignEnum.LeftCenter : flags = flags Or TextFormatFlags.Left
                Case TextAlignEnum.CenterCenter : flags = flags Or TextFormatFlags.HorizontalCenter
                Case TextAlignEnum.RightCenter : flags = flags Or TextFormatFlags.Right
                Case Else
                    ' General: numbers to the right, header and other text to the left.
                    flags = flags Or If(row >= Rows.Fixed AndAlso IsNumber(value), TextFormatFlags.Right, TextFormatFlags.Left)
            End Select
            Dim inner As Rectangle = Rectangle.FromLTRB(rect.Left + style.Margins.Left, rect.Top, rect.Right - style.Margins.Right - 1, rect.Bottom - 1)
            TextRenderer.DrawText(g, text, style.Font, inner, style.ForeColor, flags)
        End Sub

        Private Shared Function IsNumber(ByVal value As Object) As Boolean
            Return TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Short
        End Function

#End Region

#Region "Selection and keyboard"

        ''' <summary>Moves the current cell, finishing any edit first; show scrolls it into
        ''' view.</summary>
        Public Overloads Sub [Select](ByVal row As Integer, ByVal col As Integer, Optional ByVal show As Boolean = True)
            If mEditor IsNot Nothing AndAlso (row <> mEditRow OrElse col <> mEditCol) Then FinishEditing()
            mRow = Math.Max(-1, Math.Min(row, Rows.Count - 1))
            mCol = Math.Max(-1, Math.Min(col, Cols.Count - 1))
            If show AndAlso mRow >= 0 AndAlso mCol >= 0 Then ShowCell(mRow, mCol)
            Invalidate()
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Enter, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Private Function NextVisibleRow(ByVal row As Integer, ByVal dir As Integer) As Integer
            Dim r As Integer = row + dir
            While r >= Rows.Fixed AndAlso r < Rows.Count
                If Rows(r).Visible Then Return r
                r += dir
            End While
            Return row
        End Function

        Private Function NextVisibleCol(ByVal col As Integer, ByVal dir As Integer) As Integer
            Dim c As Integer = col + dir
            While c >= Cols.Fixed AndAlso c < Cols.Count
                If Cols(c).Visible Then Return c
                c += dir
            End While
            Return col
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse e.Alt Then Return
            ' PageUp and PageDown, though IsInputKey accepts them, fall to Case Else and do
            ' nothing here. C1FlexGrid moves the current cell a page at a time for these keys.
            Select Case e.KeyCode
                Case Keys.Up : Row = NextVisibleRow(mRow, -1)
                Case Keys.Down : Row = NextVisibleRow(mRow, 1)
                Case Keys.Left : Col = NextVisibleCol(mCol, -1)
                Case Keys.Right : Col = NextVisibleCol(mCol, 1)
                Case Keys.Home : Col = NextVisibleCol(Cols.Fixed - 1, 1)
                Case Keys.End : Col = NextVisibleCol(Cols.Count, -1)
                Case Keys.F2 : StartEditing()
                Case Keys.Space
                    If IsCheckCell(mRow, mCol) Then ToggleCheck(mRow, mCol)
                Case Else : Return
            End Select
            e.Handled = True
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled Then Return
            If e.KeyChar = ControlChars.Cr Then
                Select Case KeyActionEnter
                    Case KeyActionEnum.MoveDown
                        Row = NextVisibleRow(mRow, 1)
                    Case KeyActionEnum.MoveAcross
                        Dim c As Integer = NextVisibleCol(mCol, 1)
                        If c = mCol AndAlso NextVisibleRow(mRow, 1) <> mRow Then
                            [Select](NextVisibleRow(mRow, 1), NextVisibleCol(Cols.Fixed - 1, 1), True)
                        Else
                            Col = c
                        End If
                End Select
                e.Handled = True
            ElseIf mEditor IsNot Nothing Then
                ' A key that reached the grid while its editor was being opened goes on to the
                ' editor (a BackSpace that started the edit clears the selected text).
                Dim tb As TextBoxBase = TryCast(mEditor, TextBoxBase)
                If tb IsNot Nothing AndAlso e.KeyChar = ControlChars.Back Then
                    tb.SelectedText = String.Empty
                ElseIf tb IsNot Nothing AndAlso e.KeyChar >= " "c Then
                    tb.SelectedText = e.KeyChar
                End If
                e.Handled = True
            ElseIf e.KeyChar >= " "c AndAlso Not IsCheckCell(mRow, mCol) Then
                If StartEditing(mRow, mCol, e.KeyChar) Then e.Handled = True
            End If
        End Sub

        ''' <summary>A cell shown as a check box: Boolean data, or a Boolean style.</summary>
        Private Function IsCheckCell(ByVal row As Integer, ByVal col As Integer) As Boolean
            If row < Rows.Fixed OrElse col < Cols.Fixed OrElse row >= Rows.Count OrElse col >= Cols.Count Then Return False
            Return TypeOf GetData(row, col) Is Boolean OrElse GetCellStyleDisplay(row, col).DataType Is GetType(Boolean)
        End Function

#End Region

#Region "Mouse"

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If mEditor IsNot Nothing Then FinishEditing()
            If Not Focused Then Focus()
            Dim r, c As Integer
            HitTest(e.Location, r, c)
            ' A click only moves the current cell. Shift+click and dragging do not extend a
            ' selection here as they do in C1FlexGrid, and no click on a fixed cell sorts or
            ' selects a column.
            If r >= Rows.Fixed AndAlso c >= Cols.Fixed Then
                [Select](r, c, True)
                If e.Button = MouseButtons.Left AndAlso IsCheckCell(r, c) Then ToggleCheck(r, c)
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            Dim pt As Point = PointToClient(MousePosition)
            Dim be As New BeforeMouseDownEventArgs(MouseButtons.Left, pt.X, pt.Y)
            RaiseEvent BeforeDoubleClick(Me, be)
            If Not be.Cancel AndAlso mEditor Is Nothing AndAlso Not IsCheckCell(mRow, mCol) Then
                Dim r, c As Integer
                HitTest(pt, r, c)
                If r = mRow AndAlso c = mCol Then StartEditing()
            End If
            MyBase.OnDoubleClick(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            Dim r, c As Integer
            HitTest(e.Location, r, c)
            SetMouseCell(r, c)
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            If Not ClientRectangle.Contains(PointToClient(MousePosition)) Then SetMouseCell(-1, -1)
            MyBase.OnMouseLeave(e)
        End Sub

        Private Sub SetMouseCell(ByVal r As Integer, ByVal c As Integer)
            If r = mMouseRow AndAlso c = mMouseCol Then Return
            If mMouseRow >= 0 Then RaiseEvent MouseLeaveCell(Me, New RowColEventArgs(mMouseRow, mMouseCol))
            mMouseRow = r : mMouseCol = c
            If r >= 0 Then RaiseEvent MouseEnterCell(Me, New RowColEventArgs(r, c))
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If mVScroll.Visible Then
                Dim maxValue As Integer = mVScroll.Maximum - mVScroll.LargeChange + 1
                mVScroll.Value = Math.Max(0, Math.Min(maxValue, mVScroll.Value - Math.Sign(e.Delta) * 3 * Rows.DefaultSize))
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

#End Region

#Region "Editing"

        Private Function CanEdit(ByVal row As Integer, ByVal col As Integer) As Boolean
            Return AllowEditing AndAlso row >= Rows.Fixed AndAlso col >= Cols.Fixed AndAlso row < Rows.Count AndAlso col < Cols.Count _
                AndAlso Rows(row).AllowEditing AndAlso Cols(col).AllowEditing
        End Function

        Private Sub ToggleCheck(ByVal row As Integer, ByVal col As Integer)
            If Not CanEdit(row, col) Then Return
            Dim e As New RowColEventArgs(row, col)
            RaiseEvent BeforeEdit(Me, e)
            If e.Cancel Then Return
            SetData(row, col, Not Object.Equals(GetData(row, col), True))
            RaiseEvent AfterEdit(Me, New RowColEventArgs(row, col))
        End Sub

        Public Function StartEditing() As Boolean
            Return StartEditing(mRow, mCol, Nothing)
        End Function

        ''' <summary>Opens the cell's editor over it, loaded with the cell value. A typed
        ''' character replaces the editor's text.</summary>
        Private Function StartEditing(ByVal row As Integer, ByVal col As Integer, ByVal typed As Char?) As Boolean
            If mEditor IsNot Nothing Then
                If row = mEditRow AndAlso col = mEditCol Then Return True
                FinishEditing()
            End If
            If Not CanEdit(row, col) Then Return False
            [Select](row, col, True)
            Dim e As New RowColEventArgs(row, col)
            RaiseEvent BeforeEdit(Me, e)
            If e.Cancel Then Return False
            Dim ed As Control = Cols(col).Editor
            If ed Is Nothing Then ed = If(Cols(col).DataMap IsNot Nothing, ListEditor(Cols(col).DataMap), TextEditor())
            LoadEditor(ed, row, col)
            mEditor = ed
            mEditRow = row : mEditCol = col
            e = New RowColEventArgs(row, col)
            RaiseEvent StartEdit(Me, e)
            If e.Cancel Then
                mEditor = Nothing
                Return False
            End If
            If ed.Parent IsNot Me Then ed.Parent = Me
            ed.Bounds = GetCellRect(row, col, False)
            ed.Visible = True
            ed.BringToFront()
            ed.Focus()
            HookKeys(ed, True)
            AddHandler ed.Leave, AddressOf Editor_Leave
            ' A typed character replaces the editor's text as if typed into it, so editors that
            ' parse their text as it changes see it arrive the same way.
            Dim tb As TextBoxBase = TryCast(ed, TextBoxBase)
            If tb IsNot Nothing Then tb.SelectAll()
            If typed.HasValue AndAlso tb IsNot Nothing Then
                tb.SelectedText = typed.Value
            ElseIf typed.HasValue Then
                ed.Text = typed.Value
            End If
            Return True
        End Function

        ''' <summary>Writes the editor's value to the cell, hides the editor and raises
        ''' AfterEdit.</summary>
        Public Sub FinishEditing()
            Dim ed As Control = mEditor
            If ed Is Nothing Then Return
            mEditor = Nothing
            HookKeys(ed, False)
            RemoveHandler ed.Leave, AddressOf Editor_Leave
            Dim value As Object = ReadEditor(ed, mEditCol)
            Dim refocus As Boolean = ed.ContainsFocus
            If refocus Then Focus()
            ed.Visible = False
            SetData(mEditRow, mEditCol, value)
            RaiseEvent AfterEdit(Me, New RowColEventArgs(mEditRow, mEditCol))
        End Sub

        Private Sub CancelEditing()
            Dim ed As Control = mEditor
            If ed Is Nothing Then Return
            mEditor = Nothing
            HookKeys(ed, False)
            RemoveHandler ed.Leave, AddressOf Editor_Leave
            Focus()
            ed.Visible = False
        End Sub

        ''' <summary>Watches Enter and Escape in the editor and in any control it is made of.</summary>
        Private Sub HookKeys(ByVal c As Control, ByVal add As Boolean)
            If add Then AddHandler c.KeyDown, AddressOf Editor_KeyDown Else RemoveHandler c.KeyDown, AddressOf Editor_KeyDown
            For Each child As Control In c.Controls
                HookKeys(child, add)
            Next
        End Sub

        Private Sub Editor_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If mEditor Is Nothing Then Return
            Select Case e.KeyCode
                Case Keys.Enter
                    e.Handled = True
                    e.SuppressKeyPress = True
                    FinishEditing()
                    OnKeyPress(New KeyPressEventArgs(ControlChars.Cr))
                Case Keys.Escape
                    e.Handled = True
                    e.SuppressKeyPress = True
                    CancelEditing()
            End Select
        End Sub

        Private Sub Editor_Leave(ByVal sender As Object, ByVal e As EventArgs)
            FinishEditing()
        End Sub

        Private Function TextEditor() As TextBox
            If mTextEditor Is Nothing Then
                mTextEditor = New TextBox() With {.BorderStyle = Windows.Forms.BorderStyle.None, .Visible = False}
            End If
            mTextEditor.Font = Font
            Return mTextEditor
        End Function

        ''' <summary>A drop-down list of the data map's names; mListKeys holds their keys.</summary>
        Private Function ListEditor(ByVal map As IDictionary) As ComboBox
            If mListEditor Is Nothing Then
                mListEditor = New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Visible = False}
            End If
            mListEditor.Font = Font
            mListEditor.Items.Clear()
            mListKeys.Clear()
            For Each d As DictionaryEntry In map.Cast(Of DictionaryEntry)().OrderBy(Function(x) x.Key.ToString())
                mListKeys.Add(d.Key)
                mListEditor.Items.Add(CStr(d.Value))
            Next
            Return mListEditor
        End Function

        ''' <summary>A Value property of the editor (number and date editors), or Nothing.</summary>
        Private Shared Function ValueProperty(ByVal ed As Control) As Reflection.PropertyInfo
            If TypeOf ed Is ComboBox Then Return Nothing
            Return ed.GetType().GetProperties().FirstOrDefault(Function(p) p.Name = "Value" AndAlso p.CanRead AndAlso p.CanWrite AndAlso p.GetIndexParameters().Length = 0)
        End Function

        Private Sub LoadEditor(ByVal ed As Control, ByVal row As Integer, ByVal col As Integer)
            Dim value As Object = GetData(row, col)
            Dim empty As Boolean = value Is Nothing OrElse IsDBNull(value) OrElse value.ToString().Length = 0
            If ed Is mListEditor Then
                mListEditor.SelectedIndex = If(empty, -1, mListKeys.FindIndex(Function(k) k.ToString() = value.ToString()))
                Return
            End If
            Dim p As Reflection.PropertyInfo = ValueProperty(ed)
            If p IsNot Nothing Then
                Dim t As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                Dim v As Object = Nothing
                If Not empty Then
                    Try
                        v = CTypeDynamic(value, t)
                    Catch ex As Exception
                        v = Nothing
                    End Try
                End If
                If v IsNot Nothing OrElse Not t.IsValueType OrElse Nullable.GetUnderlyingType(p.PropertyType) IsNot Nothing Then p.SetValue(ed, v, Nothing)
            Else
                ed.Text = If(empty, String.Empty, value.ToString())
            End If
        End Sub

        Private Function ReadEditor(ByVal ed As Control, ByVal col As Integer) As Object
            If ed Is mListEditor Then Return If(mListEditor.SelectedIndex < 0, Nothing, mListKeys(mListEditor.SelectedIndex))
            Dim p As Reflection.PropertyInfo = ValueProperty(ed)
            If p IsNot Nothing Then Return p.GetValue(ed, Nothing)
            Dim text As String = ed.Text
            If Cols(col).DataType IsNot Nothing AndAlso text.Length = 0 Then Return Nothing
            Return text
        End Function

#End Region

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mQuiet = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mQuiet = False
            LayoutChanged()
        End Sub

    End Class

End Namespace
