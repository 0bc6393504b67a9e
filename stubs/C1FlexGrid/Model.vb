' Stand-in for ComponentOne C1FlexGrid: rows, columns, cell styles and cell ranges of the grid.
' Each Row holds its own cell values and cell styles, so moving, inserting and removing rows
' carries their contents along.

Namespace C1.Win.C1FlexGrid

    ''' <summary>Border of a cell style.</summary>
    Public Class CellBorder
        ''' <summary>
        ''' Rows and columns find their own Index by searching their collection's list on every
        ''' access, so a cell is addressed by position and reached through the grid's GetData,
        ''' SetData, GetCellStyle and SetCellStyle. Setters that change layout call the grid's
        ''' LayoutChanged, while display-only ones call Invalidate. Style attributes left unset stay
        ''' Nothing in nullable fields, so Inherit can fill exactly those from another style.
        ''' </summary>
        Friend mColor As Color?
        Public Property Color As Color
            Get
                Return If(mColor, System.Drawing.Color.LightGray)
            End Get
            Set(ByVal value As Color)
                mColor = value
            End Set
        End Property
        ''' <summary>
        ''' Width is fixed at 1 and cannot be set in this stub, whereas C1FlexGrid lets a style's
        ''' border width be set.
        ''' </summary>
        Public ReadOnly Property Width As Integer
            Get
                Return 1
            End Get
        End Property
    End Class

    ''' <summary>A set of display attributes. Unset attributes fall back to the grid's base
    ''' styles when a cell is drawn (see C1FlexGrid.GetCellStyleDisplay).</summary>
    Public Class CellStyle
        Private ReadOnly mName As String
        Friend mBack As Color?
        Friend mFore As Color?
        Friend mFont As Font
        Friend mAlign As TextAlignEnum?
        Public DataType As Type
        Public ImageAlign As ImageAlignEnum
        Public ReadOnly Border As New CellBorder()

        Friend Sub New(ByVal name As String)
            mName = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return mName
            End Get
        End Property
        Public Property BackColor As Color
            Get
                Return If(mBack, Color.Empty)
            End Get
            Set(ByVal value As Color)
                mBack = value
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return If(mFore, Color.Empty)
            End Get
            Set(ByVal value As Color)
                mFore = value
            End Set
        End Property
        Public Property Font As Font
            Get
                Return mFont
            End Get
            Set(ByVal value As Font)
                mFont = value
            End Set
        End Property
        Public Property TextAlign As TextAlignEnum
            Get
                Return If(mAlign, TextAlignEnum.GeneralCenter)
            End Get
            Set(ByVal value As TextAlignEnum)
                mAlign = value
            End Set
        End Property
        Public ReadOnly Property Margins As Padding
            Get
                Return New Padding(2, 1, 2, 1)
            End Get
        End Property

        ''' <summary>Fills the attributes this style leaves unset from another style.</summary>
        Friend Sub Inherit(ByVal other As CellStyle)
            If other Is Nothing Then Return
            If Not mBack.HasValue Then mBack = other.mBack
            If Not mFore.HasValue Then mFore = other.mFore
            If mFont Is Nothing Then mFont = other.mFont
            If Not mAlign.HasValue Then mAlign = other.mAlign
            If DataType Is Nothing Then DataType = other.DataType
            If Not Border.mColor.HasValue Then Border.mColor = other.Border.mColor
        End Sub
    End Class

    ''' <summary>The grid's named styles: the built-in Normal, Fixed and Highlight, and those the
    ''' code adds. Item returns Nothing for a name that was never added.</summary>
    Public Class CellStyleCollection
        Private ReadOnly mStyles As New Dictionary(Of String, CellStyle)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly Normal As CellStyle
        Public ReadOnly Fixed As CellStyle
        Public ReadOnly Highlight As CellStyle

        Friend Sub New()
            Normal = Add("Normal")
            Normal.BackColor = SystemColors.Window
            Normal.ForeColor = SystemColors.WindowText
            Fixed = Add("Fixed")
            Fixed.BackColor = SystemColors.Control
            Fixed.ForeColor = SystemColors.ControlText
            Fixed.Border.Color = Color.DarkGray
            Highlight = Add("Highlight")
            Highlight.BackColor = SystemColors.Highlight
            Highlight.ForeColor = SystemColors.HighlightText
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As CellStyle
            Get
                Dim s As CellStyle = Nothing
                mStyles.TryGetValue(name, s)
                Return s
            End Get
        End Property

        Public Function Add(ByVal name As String) As CellStyle
            Dim s As New CellStyle(name)
            mStyles(name) = s
            Return s
        End Function
    End Class

    ''' <summary>A block of cells from (r1, c1) to (r2, c2).</summary>
    Public Class CellRange
        Private ReadOnly mGrid As C1FlexGrid
        Public r1, c1, r2, c2 As Integer

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            mGrid = grid
            r1 = Math.Min(row1, row2) : r2 = Math.Max(row1, row2)
            c1 = Math.Min(col1, col2) : c2 = Math.Max(col1, col2)
        End Sub

        Friend Function Contains(ByVal row As Integer, ByVal col As Integer) As Boolean
            Return row >= r1 AndAlso row <= r2 AndAlso col >= c1 AndAlso col <= c2
        End Function

        ''' <summary>The style of the top-left cell; setting it styles every cell of the range.</summary>
        Public Property Style As CellStyle
            Get
                Return mGrid.GetCellStyle(r1, c1)
            End Get
            Set(ByVal value As CellStyle)
                For r As Integer = r1 To r2
                    For c As Integer = c1 To c2
                        mGrid.SetCellStyle(r, c, value)
                    Next
                Next
            End Set
        End Property

        ''' <summary>A new style of the range's own, copied from the top-left cell's style.</summary>
        Public ReadOnly Property StyleNew As CellStyle
            Get
                Dim s As New CellStyle(String.Empty)
                s.Inherit(Style)
                Style = s
                Return s
            End Get
        End Property
    End Class

    ''' <summary>What rows and columns share.</summary>
    Public MustInherit Class RowCol
        Friend mGrid As C1FlexGrid
        Public UserData As Object
        Private mAllowEditing As Boolean = True
        Private mVisible As Boolean = True

        Public Property AllowEditing As Boolean
            Get
                Return mAllowEditing
            End Get
            Set(ByVal value As Boolean)
                mAllowEditing = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If mGrid IsNot Nothing Then mGrid.LayoutChanged()
            End Set
        End Property
    End Class

    ''' <summary>A grid row with its cell values and cell styles.</summary>
    Public Class Row
        Inherits RowCol
        Friend ReadOnly mData As New List(Of Object)
        Friend ReadOnly mStyles As New List(Of CellStyle)

        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid
        End Sub

        Friend ReadOnly Property Index As Integer
            Get
                Return mGrid.Rows.IndexOf(Me)
            End Get
        End Property

        Default Public Property Item(ByVal col As Integer) As Object
            Get
                Return mGrid.GetData(Index, col)
            End Get
            Set(ByVal value As Object)
                mGrid.SetData(Index, col, value)
            End Set
        End Property
        Default Public Property Item(ByVal colName As String) As Object
            Get
                Return mGrid.GetData(Index, mGrid.Cols(colName).Index)
            End Get
            Set(ByVal value As Object)
                mGrid.SetData(Index, mGrid.Cols(colName).Index, value)
            End Set
        End Property

        ''' <summary>In Row and ListBox mode, the current row is the selected one.</summary>
        Public ReadOnly Property Selected As Boolean
            Get
                ' Only the current row counts as selected here, and Selected cannot be set,
                ' whereas in C1FlexGrid's ListBox mode several rows can be selected at once and
                ' Selected can be assigned.
                Return Index = mGrid.Row AndAlso mGrid.SelectionMode <> SelectionModeEnum.Cell
            End Get
        End Property

        Public Sub Move(ByVal newIndex As Integer)
            mGrid.Rows.MoveRow(Me, newIndex)
        End Sub

        Friend Function Cell(Of T)(ByVal list As List(Of T), ByVal col As Integer) As T
            If col < list.Count Then Return list(col)
            Return Nothing
        End Function
        Friend Sub SetCell(Of T)(ByVal list As List(Of T), ByVal col As Integer, ByVal value As T)
            While list.Count <= col
                list.Add(Nothing)
            End While
            list(col) = value
        End Sub
    End Class

    ''' <summary>A grid column: layout, caption, editor and data map.</summary>
    Public Class Column
        Inherits RowCol
        Friend Name As String = String.Empty
        Friend DataType As Type
        Friend Format As String
        Public DataMap As IDictionary
        Private mWidth As Integer = -1
        Private mEditor As Control
        Friend mAlign As TextAlignEnum?

        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid
        End Sub

        Friend ReadOnly Property Index As Integer
            Get
                Return mGrid.Cols.IndexOf(Me)
            End Get
        End Property

        Default Public Property Item(ByVal row As Integer) As Object
            Get
                Return mGrid.GetData(row, Index)
            End Get
            Set(ByVal value As Object)
                mGrid.SetData(row, Index, value)
            End Set
        End Property

        ''' <summary>The header text: the column's cell in the first fixed row.</summary>
        Friend Property Caption As String
            Get
                If mGrid.Rows.Fixed = 0 Then Return String.Empty
                Return CStr(mGrid.GetData(0, Index))
            End Get
            Set(ByVal value As String)
                If mGrid.Rows.Fixed > 0 Then mGrid.SetData(0, Index, value)
            End Set
        End Property

        Friend Property Width As Integer
            Get
                Return mWidth
            End Get
            Set(ByVal value As Integer)
                mWidth = value
                mGrid.LayoutChanged()
            End Set
        End Property

        Public Property TextAlign As TextAlignEnum
            Get
                Return If(mAlign, TextAlignEnum.GeneralCenter)
            End Get
            Set(ByVal value As TextAlignEnum)
                mAlign = value
                mGrid.Invalidate()
            End Set
        End Property

        ''' <summary>The control that edits this column's cells. It stays hidden until the grid
        ''' opens it over a cell.</summary>
        Public Property Editor As Control
            Get
                Return mEditor
            End Get
            Set(ByVal value As Control)
                mEditor = value
                If value IsNot Nothing Then value.Visible = False
            End Set
        End Property

        ''' <summary>Clears the values of every cell of the column; styles stay.</summary>
        Public Sub Clear(ByVal flags As ClearFlags)
            For r As Integer = 0 To mGrid.Rows.Count - 1
                mGrid.SetData(r, Index, Nothing)
            Next
        End Sub
    End Class

    Public Class RowCollection
        Private ReadOnly mGrid As C1FlexGrid
        Private ReadOnly mList As New List(Of Row)
        Private mFixed As Integer = 1
        Private mDefaultSize As Integer = 20
        Public MinSize As Integer
        Public MaxSize As Integer

        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid
        End Sub

        Public Property Count As Integer
            Get
                Return mList.Count
            End Get
            Set(ByVal value As Integer)
                While mList.Count < value
                    mList.Add(New Row(mGrid))
                End While
                If mList.Count > value Then mList.RemoveRange(value, mList.Count - value)
                mGrid.LayoutChanged()
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return mFixed
            End Get
            Set(ByVal value As Integer)
                mFixed = value
                If Count < value Then Count = value
                mGrid.LayoutChanged()
            End Set
        End Property

        Public Property DefaultSize As Integer
            Get
                Return mDefaultSize
            End Get
            Set(ByVal value As Integer)
                mDefaultSize = value
                mGrid.LayoutChanged()
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                Return mList(index)
            End Get
        End Property

        Public Function Add() As Row
            Return Insert(mList.Count)
        End Function

        Public Function Insert(ByVal index As Integer) As Row
            Dim r As New Row(mGrid)
            mList.Insert(index, r)
            mGrid.LayoutChanged()
            Return r
        End Function

        Public Sub Remove(ByVal index As Integer)
            mList.RemoveAt(index)
            mGrid.LayoutChanged()
        End Sub

        Friend Sub MoveRow(ByVal r As Row, ByVal newIndex As Integer)
            mList.Remove(r)
            mList.Insert(newIndex, r)
            mGrid.LayoutChanged()
        End Sub

        Friend Function IndexOf(ByVal r As Row) As Integer
            Return mList.IndexOf(r)
        End Function

        ''' <summary>
        ''' The index is ignored, so every row gets the same height: DefaultSize raised to MinSize
        ''' and then capped at MaxSize, with either limit skipped when it is 0. For example,
        ''' DefaultSize 20, MinSize 24 and MaxSize 22 give 24, then 22. C1FlexGrid instead lets each
        ''' row have its own height.
        ''' </summary>
        Friend Function SizeOf(ByVal index As Integer) As Integer
            Dim h As Integer = mDefaultSize
            If MinSize > 0 Then h = Math.Max(h, MinSize)
            If MaxSize > 0 Then h = Math.Min(h, MaxSize)
            Return h
        End Function
    End Class

    Public Class ColumnCollection
        Private ReadOnly mGrid As C1FlexGrid
        Private ReadOnly mList As New List(Of Column)
        Private mFixed As Integer = 1
        Friend DefaultSize As Integer = 75

        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid
        End Sub

        Public Property Count As Integer
            Get
                Return mList.Count
            End Get
            Set(ByVal value As Integer)
                While mList.Count < value
                    mList.Add(New Column(mGrid))
                End While
                If mList.Count > value Then mList.RemoveRange(value, mList.Count - value)
                mGrid.LayoutChanged()
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return mFixed
            End Get
            Set(ByVal value As Integer)
                mFixed = value
                If Count < value Then Count = value
                mGrid.LayoutChanged()
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return mList(index)
            End Get
        End Property

        Default Friend ReadOnly Property Item(ByVal name As String) As Column
            Get
                Return mList.First(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Friend Function IndexOf(ByVal c As Column) As Integer
            Return mList.IndexOf(c)
        End Function

        Friend Function SizeOf(ByVal index As Integer) As Integer
            Dim w As Integer = mList(index).Width
            Return If(w < 0, DefaultSize, w)
        End Function
    End Class

    ''' <summary>The ranges drawn as one cell when AllowMerging is Custom.</summary>
    Public Class MergedRangeCollection
        Private ReadOnly mGrid As C1FlexGrid
        Friend ReadOnly mList As New List(Of CellRange)

        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid
        End Sub

        Public Sub Add(ByVal range As CellRange)
            mList.Add(range)
            mGrid.Invalidate()
        End Sub
    End Class

End Namespace
