' Stands in for the Janus GridEX library (Janus.Windows.GridEX): the enums, layout, table, column, filter, sort, group
' and value-list types and the event args of the GridEX control in GridEX.vb (only what the program uses).
Imports System.ComponentModel
Imports Janus.Windows.Common.Layouts

Namespace Janus.Windows.GridEX

    Public Enum ConditionOperator
        Equal
        NotEqual
        Contains
        [Like]
        [In]
        IsAnyOf
        ' frmARTerms passes CType(10, ConditionOperator) where its sister forms pass BeginsWith.
        BeginsWith = 10
    End Enum
    Public Enum LogicalOperator
        [And]
        [Or]
    End Enum
    Public Enum TextAlignment
        Near
        Center
        Far
    End Enum
    Public Enum NumericEditFormatMask
        Numeric
        [Decimal]
        Currency
    End Enum
    Public Enum NumericEditValueType
        [Decimal]
        FourByteSignedInteger
    End Enum
    Public Enum VisualStyle
        Office2003
        Office2007
        VS2005
        Office2010
    End Enum
    Public Enum HideSelection
        [Default]
        Highlight
        HighlightInactive
        HighlightActive
    End Enum
    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum
    Public Enum BoundMode
        Bound
        Unbound
    End Enum
    Public Enum TotalRowPosition
        BottomFixed
        TopFixed
    End Enum
    Public Enum AggregateFunction
        Sum
    End Enum
    Public Enum RowType
        Record
        GroupHeader
        NewRecord
        TotalRow
    End Enum
    Public Enum RowCheckState
        Unchecked
        Checked
    End Enum
    Public Enum EnterKeyBehavior
        None
        NextCell
        ControlEnter
        MoveToNextControl
    End Enum
    Public Enum TabKeyBehavior
        ControlNavigation
        NextControl
        MoveToNextControl
    End Enum
    Public Enum ComboStyle
        Combo
        DropDownList
    End Enum
    Public Enum CellSelectionMode
        EntireRow
        SingleCell
    End Enum
    Public Enum SortOrder
        Ascending
        Descending
    End Enum
    Public Enum NewRowPosition
        BottomRow
        AboveFilterRow
    End Enum
    Public Enum NewRowEnterKeyBehavior
        MoveToNewRecord
        AddRowAndStayInNewRow
        BeginEdit
    End Enum
    Public Enum ScrollBars
        Both
        Vertical
    End Enum
    Public Enum UpdateMode
        RowUpdate
        CellUpdate
    End Enum
    Public Enum ColumnType
        Text
        Image
    End Enum
    Public Enum EditMode
        EditOn
        EditOff
    End Enum
    Public Enum ColumnCompareTarget
        Value
        Text
    End Enum

    ''' <summary>A saved layout: the designer hands it a layout string; GridEX reads the columns it lists (see GridEX.vb).</summary>
    Public Class GridEXLayout
        Public Property LayoutString As String
        Public ReadOnly Property LayoutReferences As New JanusLayoutReferenceCollection
    End Class

    Public Class GridEXFormatStyle
        Friend Changed As Action
        Private m_back As Color = Color.Empty
        Public Property BackColor As Color
            Get
                Return m_back
            End Get
            Set(ByVal value As Color)
                m_back = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property
    End Class

    ''' <summary>A list whose changes tell its owner (sort keys, groups, selected items).</summary>
    Public Class GridEXList(Of T)
        Implements IEnumerable(Of T)
        Friend ReadOnly Items As New List(Of T)
        Friend Changed As Action

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return Items(index)
            End Get
        End Property
        Public Sub Add(ByVal value As T)
            Items.Add(value)
            If Changed IsNot Nothing Then Changed()
        End Sub
        Public Sub Clear()
            Items.Clear()
            If Changed IsNot Nothing Then Changed()
        End Sub
        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return New List(Of T)(Items).GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class GridEXSortKeyCollection
        Inherits GridEXList(Of GridEXSortKey)
    End Class
    Public Class GridEXGroupCollection
        Inherits GridEXList(Of GridEXGroup)
    End Class
    Public Class GridEXSelectedItemCollection
        Inherits GridEXList(Of GridEXRow)
    End Class

    ''' <summary>The grid's table: its columns, sort keys, groups and filter.</summary>
    Public Class GridEXTable
        Friend ReadOnly Grid As GridEX
        Private m_filter As GridEXFilterCondition
        Public ReadOnly Property Columns As GridEXColumnCollection
        Public ReadOnly Property SortKeys As New GridEXSortKeyCollection
        Public ReadOnly Property Groups As New GridEXGroupCollection

        Friend Sub New(ByVal grid As GridEX)
            Me.Grid = grid
            Columns = New GridEXColumnCollection(Me)
            SortKeys.Changed = AddressOf grid.Rebuild
            Groups.Changed = AddressOf grid.GroupsChanged
        End Sub

        Public Property FilterCondition As GridEXFilterCondition
            Get
                Return m_filter
            End Get
            Set(ByVal value As GridEXFilterCondition)
                m_filter = value
                Grid.Refilter()
            End Set
        End Property

        Public Sub RemoveFilter()
            FilterCondition = Nothing
        End Sub
    End Class

    ''' <summary>Columns by key. A key the grid does not know yet adds an unbound column, unless its columns are fixed
    ''' (a layout, or AddItem by position): then it is Nothing.</summary>
    Public Class GridEXColumnCollection
        Implements IEnumerable(Of GridEXColumn)
        Friend ReadOnly Table As GridEXTable
        Friend ReadOnly Items As New List(Of GridEXColumn)

        Friend Sub New(ByVal table As GridEXTable)
            Me.Table = table
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As GridEXColumn
            Get
                If String.IsNullOrEmpty(key) Then Return Nothing
                Dim c As GridEXColumn = Find(key)
                If c Is Nothing Then
                    If Table.Grid.KeysFixed Then Return Nothing
                    c = New GridEXColumn(Table, key)
                    Items.Add(c)
                    Table.Grid.SyncColumns()
                End If
                Return c
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As GridEXColumn
            Get
                Return Items(index)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Friend Function Find(ByVal key As String) As GridEXColumn
            Return Items.Find(Function(c) String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function GetEnumerator() As IEnumerator(Of GridEXColumn) Implements IEnumerable(Of GridEXColumn).GetEnumerator
            Return New List(Of GridEXColumn)(Items).GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class GridEXColumn
        Friend ReadOnly Table As GridEXTable
        Friend FromSource As Boolean
        Friend DataType As Type
        Friend DgvColumn As DataGridViewColumn
        Private m_caption As String
        Private m_visible As Boolean = True
        Private m_selectable As Boolean = True
        Private m_values As GridEXValueListItemCollection

        Friend Sub New(ByVal table As GridEXTable, ByVal key As String)
            Me.Table = table
            Me.Key = key
            DataMember = key
            m_caption = key
        End Sub

        Public ReadOnly Property Key As String
        Public Property DataMember As String
        Public Property FormatString As String
        Public Property HasValueList As Boolean
        Public Property EditValueList As GridEXValueListItemCollection
        Public Property ColumnType As ColumnType
        Public Property CompareTarget As ColumnCompareTarget
        Public Property DefaultValue As Object

        Public ReadOnly Property GridEX As GridEX
            Get
                Return Table.Grid
            End Get
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return Table.Columns.Items.IndexOf(Me)
            End Get
        End Property
        ''' <summary>
        ''' In this stub, Position is only the column's index in the collection and cannot be set;
        ''' in Janus, GridEXColumn.Position is the column's shown order, which can differ from Index
        ''' once columns are moved.
        ''' </summary>
        Public ReadOnly Property Position As Integer
            Get
                Return Index
            End Get
        End Property
        Public ReadOnly Property ValueList As GridEXValueListItemCollection
            Get
                If m_values Is Nothing Then m_values = New GridEXValueListItemCollection With {.Changed = AddressOf Table.Grid.Redraw}
                Return m_values
            End Get
        End Property
        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(ByVal value As String)
                m_caption = value
                Table.Grid.SyncColumns()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(ByVal value As Boolean)
                m_visible = value
                Table.Grid.SyncColumns()
            End Set
        End Property
        Public Property Selectable As Boolean
            Get
                Return m_selectable
            End Get
            Set(ByVal value As Boolean)
                m_selectable = value
                Table.Grid.SyncColumns()
            End Set
        End Property

        ''' <summary>The text a value shows: its value-list text, or the value in the column's format.</summary>
        Friend Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If HasValueList AndAlso m_values IsNot Nothing Then
                Dim it As GridEXValueListItem = m_values.Find(Function(i) GridEXFilterCondition.SameValue(i.Value, value))
                If it IsNot Nothing Then Return it.Text
            End If
            If Not String.IsNullOrEmpty(FormatString) AndAlso TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
            If TypeOf value Is Date AndAlso DirectCast(value, Date).TimeOfDay = TimeSpan.Zero Then Return DirectCast(value, Date).ToShortDateString()
            Return value.ToString()
        End Function
    End Class

    Public Class GridEXValueListItem
        Public Property Value As Object
        Public Property Text As String
    End Class

    Public Class GridEXValueListItemCollection
        Inherits List(Of GridEXValueListItem)
        Friend Changed As Action

        Public Overloads Sub Add(ByVal value As Object, ByVal text As String)
            Add(New GridEXValueListItem With {.Value = value, .Text = text})
            If Changed IsNot Nothing Then Changed()
        End Sub

        ''' <summary>Fills the list from a data source: one item per row, valueMember gives the value, displayMember the text.</summary>
        Public Sub PopulateValueList(ByVal dataSource As Object, ByVal valueMember As String, ByVal displayMember As String)
            Clear()
            Dim list As IList = TryCast(ListBindingHelper.GetList(dataSource), IList)
            If list IsNot Nothing Then
                Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(list)
                Dim pv As PropertyDescriptor = props.Find(valueMember, True), pt As PropertyDescriptor = props.Find(displayMember, True)
                For Each item As Object In list
                    Add(New GridEXValueListItem With {.Value = pv.GetValue(item), .Text = If(pt.GetValue(item), "").ToString()})
                Next
            End If
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Class GridEXSortKey
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property SortOrder As SortOrder

        Public Sub New(ByVal column As GridEXColumn, Optional ByVal sortOrder As SortOrder = SortOrder.Ascending)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridEXGroup
        Friend Collapsed As Boolean
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property SortOrder As SortOrder
        Public Property GroupPrefix As String

        Public Sub New(ByVal column As GridEXColumn, Optional ByVal sortOrder As SortOrder = SortOrder.Ascending)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        ''' <summary>Closes every group row of this group, so only the group rows show.</summary>
        Public Sub Collapse()
            Collapsed = True
            Column.Table.Grid.CollapseGroups()
        End Sub
    End Class

    ''' <summary>A filter test on one column, joined in order with the conditions added to it.</summary>
    Public Class GridEXFilterCondition
        Private ReadOnly m_parts As New List(Of KeyValuePair(Of LogicalOperator, GridEXFilterCondition))
        Public Property Column As GridEXColumn
        Public Property ConditionOperator As ConditionOperator
        Public Property Value1 As Object

        Public Sub New()
        End Sub
        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object)
            Me.Column = column
            Me.ConditionOperator = conditionOperator
            Me.Value1 = value1
        End Sub

        Public ReadOnly Property FilterCondition As GridEXFilterCondition
            Get
                Return Me
            End Get
        End Property

        Public Sub AddCondition(ByVal condition As GridEXFilterCondition)
            AddCondition(LogicalOperator.And, condition)
        End Sub
        Public Sub AddCondition(ByVal logicalOperator As LogicalOperator, ByVal condition As GridEXFilterCondition)
            m_parts.Add(New KeyValuePair(Of LogicalOperator, GridEXFilterCondition)(logicalOperator, condition))
        End Sub

        Public Function Clone() As GridEXFilterCondition
            Dim c As New GridEXFilterCondition(Column, ConditionOperator, Value1)
            For Each p In m_parts
                c.AddCondition(p.Key, p.Value.Clone())
            Next
            Return c
        End Function

        Friend Function Evaluate(ByVal row As GridEXRow) As Boolean
            Dim result As Boolean? = Nothing
            If Column IsNot Nothing Then result = Test(row)
            For Each p In m_parts
                Dim v As Boolean = p.Value.Evaluate(row)
                If Not result.HasValue Then
                    result = v
                ElseIf p.Key = LogicalOperator.And Then
                    result = result.Value AndAlso v
                Else
                    result = result.Value OrElse v
                End If
            Next
            Return If(result, True)
        End Function

        Private Function Test(ByVal row As GridEXRow) As Boolean
            Dim cell As GridEXCell = row.Cells(Column.Key)
            Dim v As Object = If(Column.CompareTarget = ColumnCompareTarget.Text, cell.Text, cell.Value)
            Dim s As String = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
            Dim t As String = If(Value1 Is Nothing OrElse IsDBNull(Value1), "", Value1.ToString())
            Select Case ConditionOperator
                Case ConditionOperator.Equal
                    Return SameValue(v, Value1)
                Case ConditionOperator.NotEqual
                    Return Not SameValue(v, Value1)
                Case ConditionOperator.BeginsWith
                    Return s.StartsWith(t, StringComparison.OrdinalIgnoreCase)
                Case ConditionOperator.Contains
                    Return s.IndexOf(t, StringComparison.OrdinalIgnoreCase) >= 0
                Case ConditionOperator.Like
                    Return LCase(s) Like LCase(t.Replace("%", "*").Replace("_", "?"))
                Case ConditionOperator.In, ConditionOperator.IsAnyOf
                    If TypeOf Value1 Is IEnumerable AndAlso Not TypeOf Value1 Is String Then
                        For Each x As Object In DirectCast(Value1, IEnumerable)
                            If SameValue(v, x) Then Return True
                        Next
                        Return False
                    End If
                    Return SameValue(v, Value1)
            End Select
            Return False
        End Function

        ''' <summary>Equal as numbers, dates or booleans where both sides read as such, else as text ignoring case.</summary>
        Friend Shared Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            Dim an As Boolean = a Is Nothing OrElse IsDBNull(a), bn As Boolean = b Is Nothing OrElse IsDBNull(b)
            If an OrElse bn Then Return an = bn
            If TypeOf a Is Boolean OrElse TypeOf b Is Boolean Then
                Dim x As Boolean, y As Boolean
                If Boolean.TryParse(a.ToString(), x) AndAlso Boolean.TryParse(b.ToString(), y) Then Return x = y
            End If
            If Not TypeOf a Is String OrElse Not TypeOf b Is String Then
                If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is Boolean AndAlso Not TypeOf b Is Boolean Then Return CDec(a) = CDec(b)
                If (TypeOf a Is Date OrElse TypeOf b Is Date) AndAlso IsDate(a) AndAlso IsDate(b) Then Return CDate(a) = CDate(b)
            End If
            Return String.Equals(a.ToString(), b.ToString(), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Public Class ColumnActionEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public Sub New(ByVal column As GridEXColumn)
            Me.Column = column
        End Sub
    End Class

    Public Class RowLoadEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow
        Public Sub New(ByVal row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Class UpdatingCellEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property InitialValue As Object
        Public Property Value As Object
        Public Sub New(ByVal column As GridEXColumn, ByVal value As Object, ByVal initialValue As Object)
            Me.Column = column
            Me.Value = value
            Me.InitialValue = initialValue
        End Sub
    End Class

    Public Class CurrentCellChangingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property Row As GridEXRow
        Public Sub New(ByVal row As GridEXRow, ByVal column As GridEXColumn)
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    Public Class EditingCellEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Column As GridEXColumn
        Public ReadOnly Property Value As Object
        Public Sub New(ByVal column As GridEXColumn, ByVal value As Object)
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

    Public Class ParseEditValueEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow
        Public ReadOnly Property Column As GridEXColumn
        Public Property Value As Object
        Public Sub New(ByVal row As GridEXRow, ByVal column As GridEXColumn, ByVal value As Object)
            Me.Row = row
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

    Public Class RowCheckStateChangeEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow
        Public ReadOnly Property CheckState As RowCheckState
        Public Sub New(ByVal row As GridEXRow, ByVal checkState As RowCheckState)
            Me.Row = row
            Me.CheckState = checkState
        End Sub
    End Class

End Namespace
