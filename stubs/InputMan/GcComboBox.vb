' Stand-in for GrapeCity InputMan GcComboBox: a Windows Forms combo box whose entries are
' ListItems with sub-items, filled from the designer's Items or from a DataTable DataSource
' (one sub-item per column). The entry shows its TextSubItemIndex sub-item; SelectedValue is
' its ValueSubItemIndex sub-item. The list shows one column, so the ListColumns' and the
' drop-down's options are kept as plain properties.

Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Class GcComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Private mTextSubItemIndex As Integer
        Private mDataSource As Object
        Private mRefilling As Boolean

        Public Shadows Event SelectedValueChanged As EventHandler

        Public Sub New()
            Items = New ListItemCollection(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Shadows ReadOnly Property Items As ListItemCollection
        Public ReadOnly Property ListColumns As New List(Of ListColumn)
        Public Property ValueSubItemIndex As Integer
        ' Designer options with no effect here.
        Public Shadows ReadOnly Property DropDown As New DropDown
        Public ReadOnly Property ListHeaderPane As New ListHeaderPane
        Public ReadOnly Property SideButtons As New List(Of SideButtonBase)
        Public Property ContentAlignment As ContentAlignment
        Public Property UseCompatibleDrawing As Boolean
        Public Property ShowRecommendedValue As Boolean

        Public Property TextSubItemIndex As Integer
            Get
                Return mTextSubItemIndex
            End Get
            Set(ByVal value As Integer)
                mTextSubItemIndex = value
                Refill()
            End Set
        End Property

        ''' <summary>A DataTable: one entry per row, one sub-item and one list column per column.</summary>
        Public Shadows Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                mDataSource = value
                Items.Clear()
                ListColumns.Clear()
                Dim table As DataTable = TryCast(value, DataTable)
                If table Is Nothing Then Return
                For Each column As DataColumn In table.Columns
                    ListColumns.Add(New ListColumn())
                Next
                For Each row As DataRow In table.Rows
                    Dim item As New ListItem()
                    item.SubItems.AddRange(row.ItemArray.Select(Function(v) New SubItem With {.Value = v}).ToArray())
                    Items.Add(item)
                Next
                ' A bound list selects its first row, as a bound ComboBox does.
                If Items.Count > 0 Then SelectedIndex = 0
            End Set
        End Property

        Public Shadows ReadOnly Property SelectedItem As ListItem
            Get
                Return If(SelectedIndex < 0, Nothing, Items(SelectedIndex))
            End Get
        End Property

        ''' <summary>The selected entry's value sub-item; setting selects the entry whose value reads the same.</summary>
        Public Shadows Property SelectedValue As Object
            Get
                Return If(SelectedItem Is Nothing, Nothing, SelectedItem.SubItemValue(ValueSubItemIndex))
            End Get
            Set(ByVal value As Object)
                Dim key As String = Convert.ToString(value)
                SelectedIndex = Items.ToList().FindIndex(Function(i) Convert.ToString(i.SubItemValue(ValueSubItemIndex)) = key)
            End Set
        End Property

        Public Sub Clear()
            SelectedIndex = -1
        End Sub

        Friend ReadOnly Property ItemText(ByVal item As ListItem) As String
            Get
                Return Convert.ToString(item.SubItemValue(mTextSubItemIndex))
            End Get
        End Property

        ''' <summary>Puts the entries into the list again, keeping the selection, so their texts are current.</summary>
        Friend Sub Refill()
            Dim index As Integer = SelectedIndex
            mRefilling = True
            BeginUpdate()
            MyBase.Items.Clear()
            MyBase.Items.AddRange(Items.ToArray())
            EndUpdate()
            If index < Items.Count Then SelectedIndex = index
            mRefilling = False
            If SelectedIndex <> index Then OnSelectedIndexChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If mRefilling Then Return
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedValueChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class ListItemCollection
        Inherits Collection(Of ListItem)

        Private ReadOnly mOwner As GcComboBox

        Friend Sub New(ByVal owner As GcComboBox)
            mOwner = owner
        End Sub

        Public Sub AddRange(ByVal entries As ListItem())
            For Each item As ListItem In entries
                Items.Add(item)
                item.Owner = mOwner
            Next
            mOwner.Refill()
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ListItem)
            MyBase.InsertItem(index, item)
            item.Owner = mOwner
            mOwner.Refill()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            mOwner.Refill()
        End Sub

    End Class

    Public Class ListItem
        Friend Owner As GcComboBox
        Public ReadOnly Property SubItems As New SubItemCollection
        Public Property Tag As Object

        Public ReadOnly Property Text As String
            Get
                Return If(Owner Is Nothing, Convert.ToString(SubItemValue(0)), Owner.ItemText(Me))
            End Get
        End Property

        Friend Function SubItemValue(ByVal index As Integer) As Object
            Return If(index < SubItems.Count, SubItems(index).Value, Nothing)
        End Function

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class SubItemCollection
        Inherits Collection(Of SubItem)

        Public Sub AddRange(ByVal entries As SubItem())
            For Each item As SubItem In entries
                Add(item)
            Next
        End Sub
    End Class

    Public Class SubItem
        Public Property Value As Object
    End Class

    Public Class ListColumn
        Public Property Visible As Boolean = True
        Public Property Width As Integer
    End Class

    Public Class DropDown
        Public Property AllowResize As Boolean
    End Class

    Public Class ListHeaderPane
        Public Property Height As Integer
        Public Property Visible As Boolean
    End Class

    ''' <summary>A button at the side of an editor; the combo box's own arrow stands for it.</summary>
    Public Class SideButtonBase
        Public Property Name As String
    End Class

    Public Class DropDownButton
        Inherits SideButtonBase
    End Class

End Namespace
