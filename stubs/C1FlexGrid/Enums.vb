' Stand-in for ComponentOne C1FlexGrid: the enumerations and event arguments the forms use.
' Only the values that the designers and the code name are defined.

Namespace C1.Win.C1FlexGrid

    Public Enum AllowDraggingEnum
        None = 0
    End Enum

    Public Enum AllowSortingEnum
        None = 0
    End Enum

    Public Enum AllowResizingEnum
        None = 0
    End Enum

    Public Enum AllowMergingEnum
        None = 0
        Custom = 1
    End Enum

    Public Enum HighLightEnum
        Never = 0
        Always = 1
        WithFocus = 2
    End Enum

    Public Enum SelectionModeEnum
        [Default] = 0
        Cell = 1
        Row = 2
        ListBox = 3
    End Enum

    <Flags()>
    Public Enum ScrollFlags
        None = 0
        DelayedScroll = 1
    End Enum

    Public Enum KeyActionEnum
        None = 0
        MoveDown = 1
        MoveAcross = 2
    End Enum

    Public Enum FocusRectEnum
        None = 0
        Light = 1
    End Enum

    Public Enum ShowButtonsEnum
        Never = 0
    End Enum

    Public Enum DrawModeEnum
        Normal = 0
        OwnerDraw = 1
    End Enum

    Public Enum CheckEnum
        None = 0
        Checked = 1
        Unchecked = 2
    End Enum

    <Flags()>
    Public Enum ClearFlags
        Content = 1
    End Enum

    Public Enum TextAlignEnum
        GeneralCenter = 0
        LeftCenter = 1
        CenterCenter = 2
        RightCenter = 3
    End Enum

    Public Enum ImageAlignEnum
        CenterCenter = 0
    End Enum

    ''' <summary>Row and column of the cell an event is about.</summary>
    Public Class RowColEventArgs
        Inherits EventArgs
        Public Row As Integer
        Public Col As Integer
        Public Cancel As Boolean
        Public Sub New(ByVal row As Integer, ByVal col As Integer)
            Me.Row = row
            Me.Col = col
        End Sub
    End Class

    ''' <summary>Mouse action the grid is about to carry out; Cancel stops its own handling.</summary>
    Public Class BeforeMouseDownEventArgs
        Inherits EventArgs
        Public Button As MouseButtons
        Public X As Integer
        Public Y As Integer
        Public Cancel As Boolean
        Public Sub New(ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
            Me.Button = button
            Me.X = x
            Me.Y = y
        End Sub
    End Class

    ''' <summary>A cell about to be drawn in OwnerDraw mode. DrawCell paints it the usual way;
    ''' Handled stops the grid from painting it again.</summary>
    Public Class OwnerDrawCellEventArgs
        Inherits EventArgs
        Private ReadOnly mGrid As C1FlexGrid
        Public ReadOnly Row As Integer
        Public ReadOnly Col As Integer
        Public ReadOnly Graphics As Graphics
        Public ReadOnly Bounds As Rectangle
        Public Style As CellStyle
        Public Handled As Boolean
        Friend Sub New(ByVal grid As C1FlexGrid, ByVal g As Graphics, ByVal row As Integer, ByVal col As Integer, ByVal bounds As Rectangle, ByVal style As CellStyle)
            mGrid = grid
            Me.Graphics = g
            Me.Row = row
            Me.Col = col
            Me.Bounds = bounds
            Me.Style = style
        End Sub
        Public Sub DrawCell()
            mGrid.PaintCell(Graphics, Row, Col, Bounds, Style)
        End Sub
    End Class

End Namespace

Namespace C1.Win.C1FlexGrid.Util.BaseControls

    Public Enum BorderStyleEnum
        None = 0
        FixedSingle = 1
    End Enum

End Namespace
