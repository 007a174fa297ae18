' Stands in for the Janus GridEX rows and cells (Janus.Windows.GridEX.GridEXRow, GridEXCell): a row reads and writes its
' bound data row (DataRowView) or, unbound, keeps its own values.
Imports System.ComponentModel

Namespace Janus.Windows.GridEX

    Public Class GridEXRow
        Friend ReadOnly Grid As GridEX
        Friend Data As Object
        Friend ReadOnly Values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly Texts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Friend Children As New List(Of GridEXRow)
        Friend ParentRow As GridEXRow
        Friend Expanded As Boolean = True
        Friend Pos As Integer = -1
        Friend Index As Integer = -1
        Friend Dirty As Boolean
        Friend GroupText As String
        Private m_checked As Boolean

        Friend Sub New(ByVal grid As GridEX, ByVal type As RowType)
            Me.Grid = grid
            RowType = type
            Cells = New GridEXCellCollection(Me)
        End Sub

        Public Property RowType As RowType
        Public Property GroupCaption As String
        Public ReadOnly Property Cells As GridEXCellCollection

        ''' <summary>The bound list item (a DataRowView for a DataTable or DataView source); Nothing when unbound and on the
        ''' new-row line until its record is added.</summary>
        Public ReadOnly Property DataRow As Object
            Get
                If RowType = RowType.NewRecord Then Return Nothing
                Return Data
            End Get
        End Property
        Public ReadOnly Property Parent As GridEXRow
            Get
                Return ParentRow
            End Get
        End Property
        Public ReadOnly Property Position As Integer
            Get
                Return Pos
            End Get
        End Property
        Public ReadOnly Property RowIndex As Integer
            Get
                Return Index
            End Get
        End Property

        ''' <summary>Checked state; set by code it raises no event (a click in the grid does).</summary>
        Public Property IsChecked As Boolean
            Get
                Return m_checked
            End Get
            Set(ByVal value As Boolean)
                m_checked = value
                If value Then Grid.ShowSelector()
                Grid.Redraw()
            End Set
        End Property
        Public Property CheckState As RowCheckState
            Get
                Return If(m_checked, RowCheckState.Checked, RowCheckState.Unchecked)
            End Get
            Set(ByVal value As RowCheckState)
                IsChecked = (value = RowCheckState.Checked)
            End Set
        End Property

        Public Function GetChildRows() As GridEXRow()
            Return Children.ToArray()
        End Function

        ''' <summary>
        ''' BeginEdit does nothing in this stub, so no edit is opened and EndEdit finishes no
        ''' pending change; the Janus GridEXRow.BeginEdit begins an edit operation on the row.
        ''' </summary>
        Public Sub BeginEdit()
        End Sub
        Public Sub EndEdit()
            Grid.RowEdited(Me)
        End Sub
        Public Sub Delete()
            Grid.DeleteRow(Me)
        End Sub

        Friend Function GetValue(ByVal col As GridEXColumn) As Object
            If RowType = RowType.GroupHeader Then
                ' A group row reads its first row's value, or for numbers the sum of its rows.
                Dim first As Object = If(Children.Count > 0, Children(0).GetValue(col), Nothing)
                If first Is Nothing OrElse TypeOf first Is Boolean OrElse TypeOf first Is String OrElse Not IsNumeric(first) Then Return first
                Dim sum As Decimal = 0
                For Each c As GridEXRow In Children
                    Dim x As Object = c.GetValue(col)
                    If x IsNot Nothing AndAlso Not IsDBNull(x) AndAlso IsNumeric(x) Then sum += CDec(x)
                Next
                Return sum
            End If
            Dim p As PropertyDescriptor = Grid.Prop(col, Me)
            If p IsNot Nothing Then Return p.GetValue(Data)
            Dim v As Object = Nothing
            Values.TryGetValue(col.Key, v)
            Return v
        End Function

        Friend Sub SetValue(ByVal col As GridEXColumn, ByVal value As Object)
            If RowType = RowType.NewRecord Then Grid.BeginNewData(Me)
            Dim p As PropertyDescriptor = Grid.Prop(col, Me)
            If p IsNot Nothing Then
                If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso p.PropertyType IsNot GetType(String)) Then value = DBNull.Value
                ' Number text in a number column is read as typed text is, currency and group marks and all.
                Dim d As Decimal
                If TypeOf value Is String AndAlso Array.IndexOf(New Type() {GetType(Single), GetType(Double), GetType(Decimal)}, p.PropertyType) >= 0 AndAlso Decimal.TryParse(CStr(value), Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then value = d
                p.SetValue(Data, value)
            Else
                Values(col.Key) = value
                If col.DataType Is Nothing AndAlso TypeOf value Is Boolean Then
                    col.DataType = GetType(Boolean)
                    Grid.SyncColumns()
                End If
            End If
            Dirty = True
            Grid.ValueSetByCode(Me, col)
            Grid.Redraw()
        End Sub
    End Class

    Public Class GridEXCellCollection
        Private ReadOnly m_row As GridEXRow

        Friend Sub New(ByVal row As GridEXRow)
            m_row = row
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As GridEXCell
            Get
                Dim c As GridEXColumn = m_row.Grid.RootTable.Columns(key)
                If c Is Nothing Then Throw New ArgumentException("The grid has no column '" & key & "'.", "key")
                Return Item(c)
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal column As GridEXColumn) As GridEXCell
            Get
                Return New GridEXCell(m_row, column)
            End Get
        End Property
    End Class

    Public Class GridEXCell
        Private ReadOnly m_row As GridEXRow

        Friend Sub New(ByVal row As GridEXRow, ByVal column As GridEXColumn)
            m_row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridEXColumn

        Public Property Value As Object
            Get
                Return m_row.GetValue(Column)
            End Get
            Set(ByVal value As Object)
                m_row.SetValue(Column, value)
            End Set
        End Property

        ''' <summary>The shown text. Set while the grid formats its rows it changes only what shows; else it sets the value.</summary>
        Public Property Text As String
            Get
                Dim t As String = Nothing
                If m_row.Texts.TryGetValue(Column.Key, t) Then Return t
                Return Column.FormatValue(Value)
            End Get
            Set(ByVal value As String)
                If m_row.Grid.Formatting Then
                    m_row.Texts(Column.Key) = value
                Else
                    Me.Value = value
                End If
            End Set
        End Property
    End Class

End Namespace
