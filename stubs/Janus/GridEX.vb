' Stands in for the Janus GridEX control (Janus.Windows.GridEX.GridEX): a grid on WinForms' DataGridView (virtual mode)
' that lists a bound source's rows (DataTable, DataView, BindingSource, DataSet + DataMember) or rows added unbound,
' filters, sorts and groups them itself, edits them into the source and raises the events the forms handle.
' Columns: when the designer's layout string (DesignTimeLayout.LayoutString) lists columns, the grid has those, in
' that order, bound or unbound: AddItem(values) fills them by position and Cells(key) finds them by key. The layout
' string read is this plain form (Caption, DataMember and Visible may be left out; Visible="False" hides a column;
' DefaultValue, if given, is what a new row's cell starts with):
'   <GridEXLayoutData><RootTable><Columns>
'     <Column Key="CheckNo" Caption="Check No" DataMember="CheckNo" Visible="True" /> ...
'   </Columns></RootTable></GridEXLayoutData>
' An empty or unreadable layout leaves the columns to the data source, and a key the code names that no column has
' then becomes an unbound column; once a layout (or AddItem by position) has fixed the columns, such a key is an error.
Imports System.ComponentModel

Namespace Janus.Windows.GridEX

    Public Class GridEX
        Inherits Control
        Implements ISupportInitialize

        Private WithEvents m_dgv As New GridView With {.Owner = Me}
        Private ReadOnly m_selCol As New DataGridViewCheckBoxColumn With {.Width = 24, .AutoSizeMode = DataGridViewAutoSizeColumnMode.None, .ReadOnly = True, .Visible = False, .Frozen = True, .Resizable = DataGridViewTriState.False}
        Private m_source As Object
        Private m_member As String = ""
        Private m_list As IList
        Private m_props As PropertyDescriptorCollection
        Private m_mode As BoundMode = BoundMode.Bound
        Private ReadOnly m_unbound As New List(Of GridEXRow)
        Private m_cache As New Dictionary(Of Object, GridEXRow)
        Private m_groupRows As New Dictionary(Of String, GridEXRow)
        Private m_heads As New List(Of GridEXRow)
        Private m_records As New List(Of GridEXRow)
        Private m_view As New List(Of GridEXRow)
        Private m_newRow As GridEXRow
        ''' <summary>Rows the user added through the new-row line: shown until the filter is set again or a refetch.</summary>
        Private ReadOnly m_added As New HashSet(Of GridEXRow)
        Private m_pos As Integer = -1
        Private m_col As Integer
        Private m_init, m_busy, m_editRaw, m_dirty, m_queued, m_ownView, m_pushing As Boolean
        ''' <summary>The text the cell's editor began with.</summary>
        Private m_editText As String
        Private m_allowEdit As InheritableBoolean = InheritableBoolean.True
        Private m_allowAddNew As InheritableBoolean = InheritableBoolean.False
        Friend Formatting As Boolean

        Public Event FormattingRow As EventHandler(Of RowLoadEventArgs)
        Public Event CellUpdated As EventHandler(Of ColumnActionEventArgs)
        Public Event CellValueChanged As EventHandler(Of ColumnActionEventArgs)
        Public Event ColumnButtonClick As EventHandler(Of ColumnActionEventArgs)
        Public Event UpdatingCell As EventHandler(Of UpdatingCellEventArgs)
        Public Event CurrentCellChanging As EventHandler(Of CurrentCellChangingEventArgs)
        Public Event CurrentCellChanged As EventHandler
        Public Event EditingCell As EventHandler(Of EditingCellEventArgs)
        Public Event ParseEditValue As EventHandler(Of ParseEditValueEventArgs)
        Public Event RowCheckStateChanged As EventHandler(Of RowCheckStateChangeEventArgs)
        Public Event AddingRecord As CancelEventHandler
        Public Event RecordAdded As EventHandler
        Public Event RecordUpdated As EventHandler
        Public Event SelectionChanged As EventHandler
        Public Event SortKeysChanged As EventHandler
        Friend Event Rebuilt As Action

        Public Sub New()
            RootTable = New GridEXTable(Me)
            AlternatingRowFormatStyle.Changed = AddressOf ApplyStyle
            m_dgv.Dock = DockStyle.Fill
            m_dgv.VirtualMode = True
            m_dgv.AllowUserToAddRows = False
            m_dgv.AllowUserToDeleteRows = False
            m_dgv.AllowUserToResizeRows = False
            m_dgv.RowHeadersVisible = False
            m_dgv.MultiSelect = False
            m_dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            m_dgv.BackgroundColor = SystemColors.Window
            m_dgv.Columns.Add(m_selCol)
            Controls.Add(m_dgv)
        End Sub

#Region "Appearance settings (kept; some shape the DataGridView)"
        Private m_layout As GridEXLayout
        Private m_fromLayout As Boolean
        ''' <summary>True when the columns are fixed (by the layout, or by AddItem filling them by position): a key no column has is not made.</summary>
        Friend KeysFixed As Boolean

        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return m_layout
            End Get
            Set(ByVal value As GridEXLayout)
                m_layout = value
                ' Only each column's key, caption, data member, visibility and default value are
                ' read from the layout. Its other settings, such as widths and formats, are
                ' dropped, unlike GridEX, which applies the whole layout.
                If value Is Nothing OrElse String.IsNullOrEmpty(value.LayoutString) Then Return
                Dim cols As New List(Of GridEXColumn)
                Try
                    Dim doc As New Xml.XmlDocument
                    doc.LoadXml(value.LayoutString)
                    For Each n As Xml.XmlElement In doc.SelectNodes("/GridEXLayoutData/RootTable/Columns/Column[@Key!='']")
                        Dim c As New GridEXColumn(RootTable, n.GetAttribute("Key"))
                        If n.HasAttribute("DataMember") Then c.DataMember = n.GetAttribute("DataMember")
                        If n.HasAttribute("Caption") Then c.Caption = n.GetAttribute("Caption")
                        c.Visible = Not String.Equals(n.GetAttribute("Visible"), "False", StringComparison.OrdinalIgnoreCase)
                        If n.HasAttribute("DefaultValue") Then c.DefaultValue = n.GetAttribute("DefaultValue")
                        cols.Add(c)
                    Next
                Catch ex As Xml.XmlException
                End Try
                If cols.Count = 0 Then Return
                KeysFixed = True
                m_fromLayout = True
                RootTable.Columns.Items.Clear()
                RootTable.Columns.Items.AddRange(cols)
                For i As Integer = m_dgv.Columns.Count - 1 To 1 Step -1
                    m_dgv.Columns.RemoveAt(i)
                Next
                If m_props IsNot Nothing Then TakeSourceColumns() Else SyncColumns()
            End Set
        End Property
        Public ReadOnly Property AlternatingRowFormatStyle As New GridEXFormatStyle
        ''' <summary>
        ''' VisualStyle through UpdateMode are only stored here; EnterKeyBehavior alone is read, by
        ''' GridView. The group-by box, total row, scroll bars and the other settings change nothing
        ''' on screen, unlike GridEX, which draws and behaves by them.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        Public Property GroupByBoxVisible As Boolean
        Public Property AllowColumnDrag As Boolean
        Public Property UseGroupRowSelector As Boolean
        Public Property HideSelection As HideSelection
        Public Property TotalRowPosition As TotalRowPosition
        Public Property TotalRow As InheritableBoolean
        Public Property EnterKeyBehavior As EnterKeyBehavior
        Public Property TabKeyBehavior As TabKeyBehavior
        Public Property NewRowPosition As NewRowPosition
        Public Property NewRowEnterKeyBehavior As NewRowEnterKeyBehavior
        Public Property ScrollBars As ScrollBars
        Public Property UpdateMode As UpdateMode

        Private m_altColors As Boolean
        Public Property AlternatingColors As Boolean
            Get
                Return m_altColors
            End Get
            Set(ByVal value As Boolean)
                m_altColors = value
                ApplyStyle()
            End Set
        End Property
        Private Sub ApplyStyle()
            m_dgv.AlternatingRowsDefaultCellStyle.BackColor = If(m_altColors, AlternatingRowFormatStyle.BackColor, Color.Empty)
        End Sub

        Public Property ColumnAutoResize As Boolean
            Get
                Return m_dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End Get
            Set(ByVal value As Boolean)
                m_dgv.AutoSizeColumnsMode = If(value, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            End Set
        End Property
        Public Property CellSelectionMode As CellSelectionMode
            Get
                Return If(m_dgv.SelectionMode = DataGridViewSelectionMode.CellSelect, CellSelectionMode.SingleCell, CellSelectionMode.EntireRow)
            End Get
            Set(ByVal value As CellSelectionMode)
                m_dgv.SelectionMode = If(value = CellSelectionMode.SingleCell, DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
            End Set
        End Property
        Public Property AllowEdit As InheritableBoolean
            Get
                Return m_allowEdit
            End Get
            Set(ByVal value As InheritableBoolean)
                m_allowEdit = value
                SyncColumns()
            End Set
        End Property
        Public Property AllowAddNew As InheritableBoolean
            Get
                Return m_allowAddNew
            End Get
            Set(ByVal value As InheritableBoolean)
                m_allowAddNew = value
                Rebuild()
            End Set
        End Property
        Public Property EditMode As EditMode
            Get
                Return If(m_dgv.IsCurrentCellInEditMode, EditMode.EditOn, EditMode.EditOff)
            End Get
            Set(ByVal value As EditMode)
                If value = EditMode.EditOff Then m_dgv.EndEdit()
            End Set
        End Property
#End Region

        Public ReadOnly Property RootTable As GridEXTable
        Public ReadOnly Property SelectedItems As New GridEXSelectedItemCollection With {.Changed = AddressOf m_dgv.ClearSelection}

        Public ReadOnly Property Tables(ByVal index As Integer) As GridEXTable
            Get
                Return RootTable
            End Get
        End Property

#Region "Binding"
        Public Property DataSource As Object
            Get
                Return m_source
            End Get
            Set(ByVal value As Object)
                m_source = value
                m_mode = BoundMode.Bound
                Bind()
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return m_member
            End Get
            Set(ByVal value As String)
                m_member = If(value, "")
                Bind()
            End Set
        End Property
        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            m_source = dataSource
            m_member = If(dataMember, "")
            m_mode = BoundMode.Bound
            Bind()
        End Sub

        ''' <summary>Unbound, the grid shows only the rows added with AddItem; Bound, its data source's rows.</summary>
        Public Property BoundMode As BoundMode
            Get
                Return m_mode
            End Get
            Set(ByVal value As BoundMode)
                If value = m_mode Then Return
                m_mode = value
                Bind()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_init = False
            Bind()
        End Sub

        Private Function ResolveList() As IList
            If m_mode <> BoundMode.Bound OrElse m_source Is Nothing OrElse TypeOf m_source Is String Then Return Nothing
            If TypeOf m_source Is DataSet Then
                Dim ds As DataSet = DirectCast(m_source, DataSet)
                If m_member = "" OrElse Not ds.Tables.Contains(m_member) Then Return Nothing
                Return New DataView(ds.Tables(m_member))
            End If
            If TypeOf m_source Is DataTable Then Return New DataView(DirectCast(m_source, DataTable))
            Try
                Return TryCast(ListBindingHelper.GetList(m_source, m_member), IList)
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function

        Private Sub Bind()
            If m_init Then Return
            If TypeOf m_list Is IBindingList Then RemoveHandler DirectCast(m_list, IBindingList).ListChanged, AddressOf OnListChanged
            ' A view the grid made for a table is its own: let go of it.
            If m_ownView Then DirectCast(m_list, DataView).Dispose()
            m_list = ResolveList()
            m_ownView = m_list IsNot Nothing AndAlso (TypeOf m_source Is DataSet OrElse TypeOf m_source Is DataTable)
            m_props = Nothing
            m_cache.Clear()
            m_added.Clear()
            m_newRow = Nothing
            If m_list IsNot Nothing Then
                m_props = ListBindingHelper.GetListItemProperties(m_list)
                If TypeOf m_list Is IBindingList Then AddHandler DirectCast(m_list, IBindingList).ListChanged, AddressOf OnListChanged
                TakeSourceColumns()
            End If
            Rebuild()
        End Sub

        ''' <summary>Makes a column for each field of the source, in its order; drops the fields of an earlier source.
        ''' The layout's columns stay as they are; those naming a field take its type.</summary>
        Private Sub TakeSourceColumns()
            Dim cols As List(Of GridEXColumn) = RootTable.Columns.Items
            If m_fromLayout Then
                For Each c As GridEXColumn In cols
                    Dim p As PropertyDescriptor = If(String.IsNullOrEmpty(c.DataMember), Nothing, m_props.Find(c.DataMember, True))
                    If p IsNot Nothing Then c.DataType = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                Next
                SyncColumns()
                Return
            End If
            Dim taken As New List(Of GridEXColumn)
            For Each p As PropertyDescriptor In m_props
                If GetType(IList).IsAssignableFrom(p.PropertyType) Then Continue For
                Dim c As GridEXColumn = RootTable.Columns.Find(p.Name)
                If c Is Nothing Then c = New GridEXColumn(RootTable, p.Name)
                c.FromSource = True
                c.DataType = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                taken.Add(c)
            Next
            For Each c As GridEXColumn In cols
                If Not taken.Contains(c) AndAlso Not c.FromSource Then taken.Add(c)
            Next
            cols.Clear()
            cols.AddRange(taken)
            For i As Integer = m_dgv.Columns.Count - 1 To 1 Step -1
                m_dgv.Columns.RemoveAt(i)
            Next
            For Each c As GridEXColumn In cols
                c.DgvColumn = Nothing
            Next
            SyncColumns()
        End Sub

        Friend Function Prop(ByVal col As GridEXColumn, ByVal row As GridEXRow) As PropertyDescriptor
            If row.Data Is Nothing OrElse m_props Is Nothing OrElse String.IsNullOrEmpty(col.DataMember) Then Return Nothing
            Return m_props.Find(col.DataMember, True)
        End Function

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If m_busy Then Return
            If e.ListChangedType = ListChangedType.ItemChanged AndAlso e.NewIndex >= 0 AndAlso e.NewIndex < m_list.Count Then
                Dim r As GridEXRow = Nothing
                Dim item As Object = m_list(e.NewIndex)
                If m_cache.TryGetValue(If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, item), r) Then FormatRow(r)
                Redraw()
            ElseIf e.ListChangedType <> ListChangedType.ItemAdded AndAlso e.ListChangedType <> ListChangedType.ItemMoved Then
                Rebuild()
            Else
                Later()
            End If
        End Sub

        ''' <summary>Many adds in a row (a fill, a loop) rebuild once: at the next read or when the UI is idle.</summary>
        Private Sub Later()
            m_dirty = True
            Dim c As Control = If(IsHandleCreated, Me, Invoker)
            If c IsNot Nothing AndAlso c.IsHandleCreated AndAlso Not m_queued Then
                m_queued = True
                c.BeginInvoke(New MethodInvoker(Sub()
                                                    m_queued = False
                                                    Fresh()
                                                End Sub))
            End If
        End Sub
        ''' <summary>The control that runs a late rebuild when this grid is not on a form (a combo's list).</summary>
        Friend Invoker As Control

        Friend Sub Fresh()
            If m_dirty Then Rebuild()
        End Sub
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            Fresh()
        End Sub
#End Region

#Region "Rows"
        ''' <summary>Reads the rows again (source or unbound), then filters, sorts and groups them as the table says.</summary>
        Friend Sub Rebuild()
            If m_init OrElse m_busy Then Return
            m_busy = True
            m_dirty = False
            Dim bNoRow As Boolean = m_pos < 0
            If RowCheckStateChangedEvent IsNot Nothing Then ShowSelector()
            Try
                ' A refill of the source drops the record being added with it: the new-row line starts empty again.
                If m_newRow IsNot Nothing AndAlso TypeOf m_newRow.Data Is DataRowView AndAlso Not DirectCast(m_newRow.Data, DataRowView).IsNew Then m_newRow = Nothing
                Dim recs As New List(Of GridEXRow)
                If m_list IsNot Nothing Then
                    Dim seen As New Dictionary(Of Object, GridEXRow)
                    For i As Integer = 0 To m_list.Count - 1
                        Dim item As Object = m_list(i)
                        If m_newRow IsNot Nothing AndAlso item Is m_newRow.Data Then Continue For
                        Dim key As Object = If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, item)
                        Dim r As GridEXRow = Nothing
                        If Not m_cache.TryGetValue(key, r) Then r = New GridEXRow(Me, RowType.Record)
                        r.Data = item
                        r.Index = i
                        seen(key) = r
                        recs.Add(r)
                    Next
                    m_cache = seen
                Else
                    For i As Integer = 0 To m_unbound.Count - 1
                        m_unbound(i).Index = i
                    Next
                    recs.AddRange(m_unbound)
                End If
                Dim f As GridEXFilterCondition = RootTable.FilterCondition
                If f IsNot Nothing Then recs = recs.FindAll(Function(r) m_added.Contains(r) OrElse f.Evaluate(r))
                Dim keys As New List(Of GridEXSortKey)
                For Each g As GridEXGroup In RootTable.Groups
                    keys.Add(New GridEXSortKey(g.Column, g.SortOrder))
                Next
                keys.AddRange(RootTable.SortKeys)
                If keys.Count > 0 Then recs.Sort(Function(a, b) CompareRows(a, b, keys))
                m_records = recs
                Dim view As New List(Of GridEXRow)
                If RootTable.Groups.Count > 0 Then
                    ' Only the first group makes header rows. Later groups only add sort keys,
                    ' unlike GridEX, which nests a level of group headers for each group.
                    Dim g As GridEXGroup = RootTable.Groups(0)
                    Dim heads As New Dictionary(Of String, GridEXRow)
                    For Each r As GridEXRow In recs
                        Dim txt As String = r.Cells(g.Column).Text
                        Dim h As GridEXRow = Nothing
                        If Not heads.TryGetValue(txt, h) Then
                            If Not m_groupRows.TryGetValue(txt, h) Then h = New GridEXRow(Me, RowType.GroupHeader) With {.Expanded = Not g.Collapsed}
                            h.Children.Clear()
                            heads(txt) = h
                            view.Add(h)
                        End If
                        h.Children.Add(r)
                        r.ParentRow = h
                    Next
                    m_groupRows = heads
                    m_heads = view
                    Dim flat As New List(Of GridEXRow)
                    For Each kv As KeyValuePair(Of String, GridEXRow) In heads
                        kv.Value.GroupText = kv.Key
                    Next
                    For Each h As GridEXRow In view
                        h.GroupCaption = If(g.GroupPrefix, g.Column.Caption & ": ")
                        flat.Add(h)
                        If h.Expanded Then flat.AddRange(h.Children)
                    Next
                    view = flat
                Else
                    For Each r As GridEXRow In recs
                        r.ParentRow = Nothing
                    Next
                    view = recs
                End If
                For Each r As GridEXRow In m_view
                    r.Pos = -1
                Next
                m_view = view
                For i As Integer = 0 To view.Count - 1
                    view(i).Pos = i
                Next
                For Each r As GridEXRow In view
                    FormatRow(r)
                Next
                If m_newRow IsNot Nothing Then m_newRow.Pos = view.Count
                If m_pos >= RowCountWithNew() Then m_pos = RowCountWithNew() - 1
                If m_pos < 0 AndAlso RowCountWithNew() > 0 Then m_pos = 0
                If m_dgv.RowCount <> RowCountWithNew() Then m_dgv.RowCount = RowCountWithNew()
                ShowCurrent()
            Finally
                m_busy = False
            End Try
            Redraw()
            RaiseEvent Rebuilt()
            ' The first row the grid gets becomes the selected one.
            If bNoRow AndAlso m_pos >= 0 AndAlso m_pos < m_view.Count Then RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Private Function ShowNewRow() As Boolean
            Return m_allowAddNew = InheritableBoolean.True AndAlso m_allowEdit <> InheritableBoolean.False AndAlso (m_list IsNot Nothing OrElse m_mode = BoundMode.Unbound)
        End Function
        Private Function RowCountWithNew() As Integer
            Return m_view.Count + If(ShowNewRow(), 1, 0)
        End Function

        Private Shared Function CompareRows(ByVal a As GridEXRow, ByVal b As GridEXRow, ByVal keys As List(Of GridEXSortKey)) As Integer
            For Each k As GridEXSortKey In keys
                Dim c As Integer
                If k.Column.CompareTarget = ColumnCompareTarget.Text Then
                    c = String.Compare(a.Cells(k.Column).Text, b.Cells(k.Column).Text, StringComparison.CurrentCultureIgnoreCase)
                Else
                    c = CompareValues(a.GetValue(k.Column), b.GetValue(k.Column))
                End If
                If c <> 0 Then Return If(k.SortOrder = SortOrder.Descending, -c, c)
            Next
            Return a.Index.CompareTo(b.Index)
        End Function

        Private Shared Function CompareValues(ByVal x As Object, ByVal y As Object) As Integer
            Dim xn As Boolean = x Is Nothing OrElse IsDBNull(x), yn As Boolean = y Is Nothing OrElse IsDBNull(y)
            If xn OrElse yn Then Return If(xn, 0, 1) - If(yn, 0, 1)
            If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then
                If TypeOf x Is String Then Return String.Compare(CStr(x), CStr(y), StringComparison.CurrentCultureIgnoreCase)
                Return DirectCast(x, IComparable).CompareTo(y)
            End If
            If IsNumeric(x) AndAlso IsNumeric(y) Then Return CDec(x).CompareTo(CDec(y))
            Return String.Compare(x.ToString(), y.ToString(), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Private Sub FormatRow(ByVal r As GridEXRow)
            r.Texts.Clear()
            Formatting = True
            Try
                RaiseEvent FormattingRow(Me, New RowLoadEventArgs(r))
            Finally
                Formatting = False
            End Try
        End Sub

        Friend Sub RowEdited(ByVal r As GridEXRow)
            If r.Pos >= 0 AndAlso Not Formatting Then FormatRow(r)
            Redraw()
        End Sub

        ''' <summary>A value the code puts into the cell being edited shows in its editor (leaving the cell then keeps it, not the old text).</summary>
        Friend Sub ValueSetByCode(ByVal r As GridEXRow, ByVal c As GridEXColumn)
            If Not m_pushing AndAlso m_dgv.IsCurrentCellInEditMode AndAlso m_dgv.CurrentCell.RowIndex = r.Pos AndAlso m_dgv.CurrentCell.OwningColumn Is c.DgvColumn Then m_dgv.RefreshEdit()
        End Sub

        Friend Sub GroupsChanged()
            m_groupRows.Clear()
            Rebuild()
        End Sub
        Friend Sub CollapseGroups()
            For Each h As GridEXRow In m_groupRows.Values
                h.Expanded = False
            Next
            Rebuild()
        End Sub

        Friend Sub DeleteRow(ByVal r As GridEXRow)
            If r Is m_newRow Then
                CancelNewRow()
            ElseIf TypeOf r.Data Is DataRowView Then
                DirectCast(r.Data, DataRowView).Delete()
            ElseIf r.Data IsNot Nothing AndAlso m_list IsNot Nothing Then
                m_list.Remove(r.Data)
            Else
                m_unbound.Remove(r)
                Rebuild()
            End If
        End Sub

        ''' <summary>Adds an unbound row, its cells filled in column order from values; returns it.</summary>
        Public Function AddItem(ByVal ParamArray values() As Object) As GridEXRow
            Dim r As New GridEXRow(Me, RowType.Record)
            For i As Integer = 0 To values.Length - 1
                Dim c As GridEXColumn = If(i < RootTable.Columns.Count, RootTable.Columns(i), RootTable.Columns("Column" & i))
                If c Is Nothing Then Throw New ArgumentException("More values than the grid's layout has columns.", "values")
                r.Values(c.Key) = values(i)
            Next
            If values.Length > 0 Then KeysFixed = True
            m_unbound.Add(r)
            Later()
            Return r
        End Function

        ''' <summary>Empties the grid: its unbound rows go and a data source it had is let go (rows come back only by binding again).</summary>
        Public Sub ClearItems()
            m_unbound.Clear()
            m_groupRows.Clear()
            m_source = Nothing
            Bind()
        End Sub

        ''' <summary>Rebuilds the columns from the data source's fields.</summary>
        Public Sub RetrieveStructure()
            Dim saved As BoundMode = m_mode
            m_mode = BoundMode.Bound
            Dim l As IList = ResolveList()
            m_mode = saved
            If l Is Nothing Then Return
            RootTable.Columns.Items.Clear()
            KeysFixed = False
            m_fromLayout = False
            m_props = ListBindingHelper.GetListItemProperties(l)
            If TypeOf m_source Is DataSet OrElse TypeOf m_source Is DataTable Then DirectCast(l, DataView).Dispose()
            TakeSourceColumns()
            If m_list Is Nothing Then m_props = Nothing
        End Sub

        Public Sub Refetch()
            Refilter()
        End Sub
        Friend Sub Refilter()
            m_added.Clear()
            Rebuild()
        End Sub
        Public Overrides Sub Refresh()
            Redraw()
            MyBase.Refresh()
        End Sub
        Friend Sub Redraw()
            m_dgv.Invalidate()
        End Sub

        ''' <summary>Ends the cell edit and adds a pending new row to the source.</summary>
        Public Sub UpdateData()
            If m_dgv.IsCurrentCellInEditMode Then m_dgv.EndEdit()
            CommitNewRow()
        End Sub
        ''' <summary>The edit and a new row being typed are kept when the focus leaves the grid.</summary>
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            Dim bAdding As Boolean = m_newRow IsNot Nothing AndAlso m_newRow.Dirty
            UpdateData()
            ' The current row is then the added record.
            If bAdding AndAlso m_newRow Is Nothing Then RaiseEvent CurrentCellChanged(Me, EventArgs.Empty)
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>The rows shown, the new-row line included (its position is the last, RowCount - 1).</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                Fresh()
                Return RowCountWithNew()
            End Get
        End Property
        Public ReadOnly Property RecordCount As Integer
            Get
                Fresh()
                Return m_records.Count
            End Get
        End Property
        Public Function GetRows() As GridEXRow()
            Fresh()
            If RootTable.Groups.Count > 0 Then Return m_heads.ToArray()
            Return m_records.ToArray()
        End Function
        Public Function GetCheckedRows() As GridEXRow()
            Fresh()
            ShowSelector()
            Return m_records.FindAll(Function(r) r.IsChecked).ToArray()
        End Function
        Public Function GetRow() As GridEXRow
            Return CurrentRow
        End Function
        Public Function GetRow(ByVal position As Integer) As GridEXRow
            Fresh()
            Return If(position >= 0 AndAlso position < m_view.Count, m_view(position), Nothing)
        End Function
        Public ReadOnly Property CurrentRow As GridEXRow
            Get
                Fresh()
                If m_pos >= 0 AndAlso m_pos < m_view.Count Then Return m_view(m_pos)
                If m_pos = m_view.Count AndAlso ShowNewRow() Then Return NewRow()
                Return Nothing
            End Get
        End Property

        ''' <summary>The row of the new-row line (its data is made on its first edit).</summary>
        Private Function NewRow() As GridEXRow
            If m_newRow Is Nothing Then m_newRow = New GridEXRow(Me, RowType.NewRecord) With {.Pos = m_view.Count}
            Return m_newRow
        End Function
        Friend Sub BeginNewData(ByVal r As GridEXRow)
            If r.Data IsNot Nothing OrElse Not TypeOf m_list Is IBindingList Then Return
            m_busy = True
            Try
                r.Data = DirectCast(m_list, IBindingList).AddNew()
                For Each c As GridEXColumn In RootTable.Columns
                    Dim p As PropertyDescriptor = If(c.DefaultValue Is Nothing, Nothing, Prop(c, r))
                    If p IsNot Nothing Then p.SetValue(r.Data, c.DefaultValue)
                Next
            Finally
                m_busy = False
            End Try
        End Sub
        Private Sub CommitNewRow()
            Dim r As GridEXRow = m_newRow
            If r Is Nothing OrElse Not r.Dirty Then Return
            ' While AddingRecord and RecordAdded run, the row being added is the current row.
            Dim iPos As Integer = m_pos
            m_pos = r.Pos
            Dim ce As New CancelEventArgs
            RaiseEvent AddingRecord(Me, ce)
            m_pos = iPos
            If ce.Cancel Then
                CancelNewRow()
                Return
            End If
            m_newRow = Nothing
            r.RowType = RowType.Record
            m_added.Add(r)
            If r.Data IsNot Nothing Then
                If TypeOf r.Data Is DataRowView Then m_cache(DirectCast(r.Data, DataRowView).Row) = r
                If TypeOf r.Data Is IEditableObject Then DirectCast(r.Data, IEditableObject).EndEdit()
            Else
                m_unbound.Add(r)
            End If
            Rebuild()
            m_pos = r.Pos
            RaiseEvent RecordAdded(Me, EventArgs.Empty)
            m_pos = iPos
        End Sub
        Private Sub CancelNewRow()
            Dim r As GridEXRow = m_newRow
            m_newRow = Nothing
            If r IsNot Nothing AndAlso TypeOf r.Data Is IEditableObject Then
                m_busy = True
                DirectCast(r.Data, IEditableObject).CancelEdit()
                m_busy = False
            End If
            Rebuild()
        End Sub
        Public Sub MoveToNewRecord()
            If ShowNewRow() Then Row = m_view.Count
        End Sub
#End Region

#Region "Current row and cell"
        Public Property Row As Integer
            Get
                Fresh()
                Return m_pos
            End Get
            Set(ByVal value As Integer)
                Fresh()
                If value < 0 OrElse value >= RowCountWithNew() Then Return
                ' The cell being edited is written while its row is still the current one.
                If m_pos <> value AndAlso m_dgv.IsCurrentCellInEditMode Then m_dgv.EndEdit()
                If m_pos <> value AndAlso m_pos = m_view.Count Then CommitNewRow()
                m_pos = value
                ShowCurrent()
            End Set
        End Property
        Public Sub MoveTo(ByVal position As Integer)
            Row = position
        End Sub
        Public Sub MoveTo(ByVal row As GridEXRow)
            Fresh()
            If row IsNot Nothing Then Me.Row = row.Pos
        End Sub

        Public Property Col As Integer
            Get
                Return m_col
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= RootTable.Columns.Count Then Return
                m_col = value
                ShowCurrent()
            End Set
        End Property
        Public Property CurrentColumn As GridEXColumn
            Get
                Return If(m_col < RootTable.Columns.Count, RootTable.Columns(m_col), Nothing)
            End Get
            Set(ByVal value As GridEXColumn)
                If value IsNot Nothing Then Col = value.Index
            End Set
        End Property

        ''' <summary>Moves the DataGridView's current cell to the grid's current row and column.</summary>
        Private Sub ShowCurrent()
            If m_pos < 0 OrElse m_pos >= m_dgv.RowCount Then Return
            Dim c As DataGridViewColumn = Nothing
            If m_col >= 0 AndAlso m_col < RootTable.Columns.Count Then c = RootTable.Columns(m_col).DgvColumn
            If c Is Nothing OrElse Not c.Visible Then c = m_dgv.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
            If c Is Nothing Then Return
            Try
                If m_dgv.CurrentCell Is Nothing OrElse m_dgv.CurrentCell.RowIndex <> m_pos OrElse m_dgv.CurrentCell.ColumnIndex <> c.Index Then m_dgv.CurrentCell = m_dgv(c.Index, m_pos)
            Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is ArgumentException
                ' Mono's DataGridView cannot move its current cell before it is shown; OnVisibleChanged does it then.
            End Try
        End Sub
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible AndAlso Not m_busy Then
                m_busy = True
                ShowCurrent()
                m_busy = False
            End If
        End Sub

        Private Sub m_dgv_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_dgv.CurrentCellChanged
            If m_busy OrElse m_dgv.CurrentCell Is Nothing Then Return
            Dim oldPos As Integer = m_pos
            Dim gc As GridEXColumn = TryCast(m_dgv.Columns(m_dgv.CurrentCell.ColumnIndex).Tag, GridEXColumn)
            m_pos = m_dgv.CurrentCell.RowIndex
            If oldPos = m_view.Count AndAlso m_pos <> oldPos Then CommitNewRow()
            If gc IsNot Nothing Then m_col = gc.Index
            RaiseEvent CurrentCellChanging(Me, New CurrentCellChangingEventArgs(CurrentRow, gc))
            RaiseEvent CurrentCellChanged(Me, EventArgs.Empty)
            If oldPos <> m_pos Then RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Public Function GetValue(ByVal key As String) As Object
            Dim r As GridEXRow = CurrentRow
            Return If(r Is Nothing, Nothing, r.Cells(key).Value)
        End Function
        Public Sub SetValue(ByVal key As String, ByVal value As Object)
            Dim r As GridEXRow = CurrentRow
            If r IsNot Nothing Then r.Cells(key).Value = value
        End Sub

        ''' <summary>Finds the next row (after startRow, in direction 1 or -1) whose column meets the test and makes it current.</summary>
        Public Function Find(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value As Object, Optional ByVal startRow As Integer = -1, Optional ByVal direction As Integer = 1) As Boolean
            Return Find(New GridEXFilterCondition(column, conditionOperator, value), startRow, direction)
        End Function
        Public Function Find(ByVal condition As GridEXFilterCondition, ByVal startRow As Integer, ByVal direction As Integer) As Boolean
            Fresh()
            Dim stepBy As Integer = If(direction < 0, -1, 1)
            Dim i As Integer = startRow + stepBy
            If startRow < 0 AndAlso stepBy < 0 Then i = m_view.Count - 1
            While i >= 0 AndAlso i < m_view.Count
                If m_view(i).RowType = RowType.Record AndAlso condition.Evaluate(m_view(i)) Then
                    Row = i
                    Return True
                End If
                i += stepBy
            End While
            Return False
        End Function

        Public Function GetTotal(ByVal column As GridEXColumn, ByVal aggregateFunction As AggregateFunction) As Object
            Fresh()
            ' aggregateFunction is ignored: every call returns the Decimal sum of the numeric
            ' values. GridEX, by contrast, counts, averages or takes the minimum or maximum as
            ' asked.
            Dim sum As Decimal = 0
            For Each r As GridEXRow In m_records
                Dim v As Object = r.GetValue(column)
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v) Then sum += CDec(v)
            Next
            Return sum
        End Function
        ''' <summary>A row holding the column sums of the listed records.</summary>
        Public Function GetTotalRow() As GridEXRow
            Fresh()
            Dim t As New GridEXRow(Me, RowType.TotalRow)
            For Each c As GridEXColumn In RootTable.Columns
                If m_records.Exists(Function(r) IsNumeric(r.GetValue(c)) AndAlso Not TypeOf r.GetValue(c) Is Boolean) Then t.Values(c.Key) = GetTotal(c, AggregateFunction.Sum)
            Next
            Return t
        End Function

        Public Function GetCellBounds(ByVal row As Integer, ByVal col As Integer) As Rectangle
            If col < 0 OrElse col >= RootTable.Columns.Count OrElse row < 0 OrElse row >= m_dgv.RowCount Then Return Rectangle.Empty
            Dim c As DataGridViewColumn = RootTable.Columns(col).DgvColumn
            If c Is Nothing OrElse Not c.Visible Then Return Rectangle.Empty
            Return m_dgv.GetCellDisplayRectangle(c.Index, row, False)
        End Function

        Public Sub SelectCurrentCellText()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub()
                                                                     If m_dgv.CurrentCell IsNot Nothing AndAlso Not m_dgv.CurrentCell.ReadOnly Then m_dgv.BeginEdit(True)
                                                                 End Sub))
        End Sub

        Public Sub RemoveFilters()
            RootTable.RemoveFilter()
        End Sub
#End Region

#Region "DataGridView columns and display"
        Friend Sub ShowSelector()
            If Not m_selCol.Visible Then m_selCol.Visible = True
        End Sub

        ''' <summary>Keeps one DataGridView column per grid column (check box for Boolean ones) with its caption, visibility and edit state.</summary>
        Friend Sub SyncColumns()
            If RootTable Is Nothing Then Return
            Dim readOnlyGrid As Boolean = m_allowEdit = InheritableBoolean.False
            For Each c As GridEXColumn In RootTable.Columns.Items
                Dim check As Boolean = c.DataType Is GetType(Boolean)
                Dim d As DataGridViewColumn = c.DgvColumn
                If d Is Nothing OrElse (TypeOf d Is DataGridViewCheckBoxColumn) <> check Then
                    Dim n As DataGridViewColumn = If(check, CType(New DataGridViewCheckBoxColumn, DataGridViewColumn), New DataGridViewTextBoxColumn)
                    n.Tag = c
                    n.SortMode = DataGridViewColumnSortMode.Programmatic
                    If d IsNot Nothing Then
                        Dim at As Integer = d.Index
                        m_dgv.Columns.RemoveAt(at)
                        m_dgv.Columns.Insert(at, n)
                    Else
                        m_dgv.Columns.Add(n)
                    End If
                    c.DgvColumn = n
                    d = n
                End If
                d.HeaderText = c.Caption
                d.Visible = c.Visible
                d.ReadOnly = readOnlyGrid OrElse Not c.Selectable OrElse check
                d.DefaultCellStyle.Alignment = If(c.DataType IsNot Nothing AndAlso c.DataType IsNot GetType(String) AndAlso c.DataType IsNot GetType(Boolean) AndAlso Not check, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft)
            Next
        End Sub

        Private Function RowAt(ByVal index As Integer) As GridEXRow
            If index >= 0 AndAlso index < m_view.Count Then Return m_view(index)
            If index = m_view.Count AndAlso ShowNewRow() Then Return NewRow()
            Return Nothing
        End Function

        Private Sub m_dgv_CellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs) Handles m_dgv.CellValueNeeded
            Dim r As GridEXRow = If(e.RowIndex < m_view.Count, RowAt(e.RowIndex), m_newRow)
            If r Is Nothing Then Return
            If e.ColumnIndex = 0 Then
                e.Value = r.IsChecked
                Return
            End If
            Dim c As GridEXColumn = TryCast(m_dgv.Columns(e.ColumnIndex).Tag, GridEXColumn)
            If c Is Nothing Then Return
            If r.RowType = RowType.GroupHeader Then Return
            Try
                CellValue(r, c, e)
            Catch ex As Exception When TypeOf ex Is DataException OrElse TypeOf ex Is IndexOutOfRangeException
            End Try
        End Sub
        Private Sub CellValue(ByVal r As GridEXRow, ByVal c As GridEXColumn, ByVal e As DataGridViewCellValueEventArgs)
            If TypeOf m_dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                Dim v As Object = r.GetValue(c)
                e.Value = TypeOf v Is Boolean AndAlso CBool(v)
            ElseIf m_editRaw AndAlso m_dgv.CurrentCell IsNot Nothing AndAlso m_dgv.CurrentCell.RowIndex = e.RowIndex AndAlso m_dgv.CurrentCell.ColumnIndex = e.ColumnIndex Then
                e.Value = EditText(r, c)
            Else
                e.Value = r.Cells(c).Text
            End If
        End Sub

        ''' <summary>The text an editor shows for a cell: its raw value (a date in the column's format).</summary>
        Private Shared Function EditText(ByVal r As GridEXRow, ByVal c As GridEXColumn) As String
            Dim v As Object = r.GetValue(c)
            Return If(v Is Nothing OrElse IsDBNull(v), "", If(TypeOf v Is Date, c.FormatValue(v), v.ToString()))
        End Function

        Private Sub m_dgv_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles m_dgv.CellBeginEdit
            Dim r As GridEXRow = RowAt(e.RowIndex)
            Dim c As GridEXColumn = TryCast(m_dgv.Columns(e.ColumnIndex).Tag, GridEXColumn)
            If r Is Nothing OrElse c Is Nothing OrElse r.RowType = RowType.GroupHeader Then
                e.Cancel = True
                Return
            End If
            Dim ee As New EditingCellEventArgs(c, r.GetValue(c))
            RaiseEvent EditingCell(Me, ee)
            e.Cancel = ee.Cancel
            m_editRaw = Not ee.Cancel
            m_editText = EditText(r, c)
        End Sub
        Private Sub m_dgv_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles m_dgv.CellEndEdit
            m_editRaw = False
        End Sub

        Private Sub m_dgv_CellValuePushed(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs) Handles m_dgv.CellValuePushed
            ' An editor left with the text it began with is no edit: the user typed nothing into the cell.
            If m_dgv.IsCurrentCellInEditMode AndAlso m_dgv.CurrentCell.RowIndex = e.RowIndex AndAlso m_dgv.CurrentCell.ColumnIndex = e.ColumnIndex AndAlso Convert.ToString(e.Value) = m_editText Then Return
            Dim c As GridEXColumn = TryCast(m_dgv.Columns(e.ColumnIndex).Tag, GridEXColumn)
            Dim r As GridEXRow = RowAt(e.RowIndex)
            m_pushing = True
            Try
                If c IsNot Nothing AndAlso r IsNot Nothing Then EditCell(r, c, e.Value)
            Finally
                m_pushing = False
            End Try
        End Sub

        ''' <summary>A user's edit: ParseEditValue, UpdatingCell (may change or cancel it), the write, then CellValueChanged, CellUpdated.</summary>
        Private Sub EditCell(ByVal r As GridEXRow, ByVal c As GridEXColumn, ByVal value As Object)
            Dim before As Object = r.GetValue(c)
            Dim pe As New ParseEditValueEventArgs(r, c, value)
            RaiseEvent ParseEditValue(Me, pe)
            Dim now As Object = r.GetValue(c)
            If Not Object.Equals(before, now) Then value = now Else value = pe.Value
            Dim ue As New UpdatingCellEventArgs(c, value, before)
            RaiseEvent UpdatingCell(Me, ue)
            If ue.Cancel Then
                If Not Object.Equals(before, now) Then r.SetValue(c, before)
                Redraw()
                Return
            End If
            Try
                r.SetValue(c, ue.Value)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                MessageBox.Show(ex.Message, "Invalid value", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End Try
            RaiseEvent CellValueChanged(Me, New ColumnActionEventArgs(c))
            RaiseEvent CellUpdated(Me, New ColumnActionEventArgs(c))
            If r.RowType = RowType.Record AndAlso r.Data IsNot Nothing Then RaiseEvent RecordUpdated(Me, EventArgs.Empty)
        End Sub

        Private Sub m_dgv_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles m_dgv.CellClick
            Dim r As GridEXRow = RowAt(e.RowIndex)
            If r Is Nothing OrElse e.ColumnIndex < 0 Then Return
            If e.ColumnIndex = 0 Then
                r.IsChecked = Not r.IsChecked
                RaiseEvent RowCheckStateChanged(Me, New RowCheckStateChangeEventArgs(r, r.CheckState))
            ElseIf r.RowType = RowType.GroupHeader Then
                r.Expanded = Not r.Expanded
                Rebuild()
            ElseIf TypeOf m_dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn AndAlso m_allowEdit <> InheritableBoolean.False Then
                Dim c As GridEXColumn = DirectCast(m_dgv.Columns(e.ColumnIndex).Tag, GridEXColumn)
                If c.Selectable Then EditCell(r, c, Not (TypeOf r.GetValue(c) Is Boolean AndAlso CBool(r.GetValue(c))))
            End If
        End Sub

        Private Sub m_dgv_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles m_dgv.CellDoubleClick
            ' A double click on an editable cell stands for its column button.
            Dim c As GridEXColumn = If(e.ColumnIndex > 0 AndAlso e.RowIndex >= 0, TryCast(m_dgv.Columns(e.ColumnIndex).Tag, GridEXColumn), Nothing)
            If c IsNot Nothing AndAlso Not m_dgv.Columns(e.ColumnIndex).ReadOnly Then RaiseEvent ColumnButtonClick(Me, New ColumnActionEventArgs(c))
        End Sub

        Private Sub m_dgv_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles m_dgv.ColumnHeaderMouseClick
            Dim c As GridEXColumn = TryCast(m_dgv.Columns(e.ColumnIndex).Tag, GridEXColumn)
            If c Is Nothing Then Return
            Dim order As SortOrder = SortOrder.Ascending
            If RootTable.SortKeys.Count > 0 AndAlso RootTable.SortKeys(0).Column Is c AndAlso RootTable.SortKeys(0).SortOrder = SortOrder.Ascending Then order = SortOrder.Descending
            RootTable.SortKeys.Items.Clear()
            For Each d As DataGridViewColumn In m_dgv.Columns
                d.HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.None
            Next
            m_dgv.Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = If(order = SortOrder.Ascending, System.Windows.Forms.SortOrder.Ascending, System.Windows.Forms.SortOrder.Descending)
            RootTable.SortKeys.Add(New GridEXSortKey(c, order))
            RaiseEvent SortKeysChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Draws a group row as one band holding its caption.</summary>
        Private Sub m_dgv_RowPostPaint(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs) Handles m_dgv.RowPostPaint
            Dim r As GridEXRow = RowAt(e.RowIndex)
            If r Is Nothing OrElse r.RowType <> RowType.GroupHeader Then Return
            Dim x As Integer = e.RowBounds.Left + If(m_selCol.Visible, m_selCol.Width, 0) - m_dgv.HorizontalScrollingOffset
            Dim band As New Rectangle(x, e.RowBounds.Top, e.RowBounds.Right - x, e.RowBounds.Height - 1)
            Dim selected As Boolean = (e.State And DataGridViewElementStates.Selected) <> 0
            Using b As New SolidBrush(If(selected, m_dgv.DefaultCellStyle.SelectionBackColor, SystemColors.Control))
                e.Graphics.FillRectangle(b, band)
            End Using
            Using f As New Font(m_dgv.Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, If(r.Expanded, "- ", "+ ") & r.GroupCaption & r.GroupText & " (" & r.Children.Count & ")", f, band, If(selected, m_dgv.DefaultCellStyle.SelectionForeColor, SystemColors.ControlText), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End Using
        End Sub

        Private Sub m_dgv_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles m_dgv.DataError
            e.ThrowException = False
        End Sub

        Private Sub m_dgv_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles m_dgv.EditingControlShowing
            RemoveHandler e.Control.KeyDown, AddressOf Inner_KeyDown
            RemoveHandler e.Control.KeyPress, AddressOf Inner_KeyPress
            AddHandler e.Control.KeyDown, AddressOf Inner_KeyDown
            AddHandler e.Control.KeyPress, AddressOf Inner_KeyPress
        End Sub
        Private Sub Inner_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles m_dgv.KeyDown
            OnKeyDown(e)
        End Sub
        Private Sub Inner_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles m_dgv.KeyPress
            OnKeyPress(e)
        End Sub
        Private Sub m_dgv_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles m_dgv.DoubleClick
            OnDoubleClick(e)
        End Sub
        Private Sub m_dgv_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_dgv.Click
            OnClick(e)
        End Sub
        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            m_dgv.Focus()
        End Sub
#End Region

        ''' <summary>The DataGridView inside; Enter moves to the next cell when EnterKeyBehavior says NextCell.</summary>
        Private Class GridView
            Inherits DataGridView
            Public Owner As GridEX

            Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
                If keyData = Keys.Enter AndAlso Owner.EnterKeyBehavior = EnterKeyBehavior.NextCell Then Return ProcessTabKey(Keys.Tab)
                Return MyBase.ProcessDialogKey(keyData)
            End Function
            Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
                If e.KeyData = Keys.Enter AndAlso Owner.EnterKeyBehavior = EnterKeyBehavior.NextCell Then Return ProcessTabKey(Keys.Tab)
                Return MyBase.ProcessDataGridViewKey(e)
            End Function
        End Class
    End Class

End Namespace
