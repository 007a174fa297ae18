' Stands in for the Janus WinForms controls: Janus.Windows.EditControls.UIComboBox, built around a
' WinForms ComboBox. Each entry is a UIComboBoxItem (Text shown, Value returned); a bound DataSource
' is read into such items when it (or DisplayMember/ValueMember) is set.
Imports System.ComponentModel

Namespace Janus.Windows.EditControls

    Public Enum ComboStyle
        Combo = ComboBoxStyle.DropDown
        DropDownList = ComboBoxStyle.DropDownList
    End Enum

    Public Class UIComboBoxItem
        Friend Owner As UIComboBox

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String, ByVal value As Object)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As Object
        ''' <summary>
        ''' Kept as set only; the inner ComboBox draws the item as its text, where the Janus combo
        ''' draws a separator line for such an item.
        ''' </summary>
        Public Property IsSeparator As Boolean
        ''' <summary>
        ''' A new style for each item that nothing here reads, so it changes neither font nor colour
        ''' of the item, unlike the Janus combo, which draws each item with its FormatStyle.
        ''' </summary>
        Public ReadOnly Property FormatStyle As New Janus.Windows.UI.FormatStyle

        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.BaseItems.IndexOf(Me))
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class UIComboBoxItemCollection
        Implements IEnumerable

        Private ReadOnly _owner As UIComboBox

        Friend Sub New(ByVal owner As UIComboBox)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As UIComboBoxItem
            Get
                Return CType(_owner.BaseItems(index), UIComboBoxItem)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _owner.BaseItems.Count
            End Get
        End Property

        Public Function Add(ByVal item As UIComboBoxItem) As Integer
            item.Owner = _owner
            Return _owner.BaseItems.Add(item)
        End Function

        ' A plain value is shown as its text.
        Public Function Add(ByVal value As Object) As Integer
            If TypeOf value Is UIComboBoxItem Then Return Add(CType(value, UIComboBoxItem))
            Return Add(New UIComboBoxItem(Convert.ToString(value), value))
        End Function

        Public Function Add(ByVal text As String, ByVal value As Object) As Integer
            Return Add(New UIComboBoxItem(text, value))
        End Function

        Public Sub AddRange(ByVal items As UIComboBoxItem())
            For Each it As UIComboBoxItem In items
                Add(it)
            Next
        End Sub

        Public Sub Clear()
            _owner.BaseItems.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _owner.BaseItems.GetEnumerator()
        End Function
    End Class

    Public Class UIComboBox
        Inherits Janus.Windows.Common.HostControl(Of ComboBox)

        Private _source As Object
        Private _display As String = ""
        Private _valueMember As String = ""
        Private _readOnly As Boolean

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Public Event SelectedItemChanged As EventHandler
        Public Event DroppingDown As CancelEventHandler

        Public Sub New()
            Items = New UIComboBoxItemCollection(Me)
            AddHandler Inner.SelectedIndexChanged, AddressOf InnerSelectedIndexChanged
            AddHandler Inner.DropDown, AddressOf InnerDropDown
        End Sub

        Public ReadOnly Property Items As UIComboBoxItemCollection

        ' Text no item has (set by code, e.g. a default before the list is filled) stays the combo's text until an item is chosen.
        Private _freeText As String
        Public Overrides Property Text As String
            Get
                Return If(SelectedIndex < 0 AndAlso _freeText IsNot Nothing, _freeText, MyBase.Text)
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                _freeText = If(SelectedIndex < 0, value, Nothing)
            End Set
        End Property

        Friend ReadOnly Property BaseItems As ComboBox.ObjectCollection
            Get
                Return Inner.Items
            End Get
        End Property

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        ''' <summary>
        ''' Kept as set and never given to the inner ComboBox, so the list uses the combo's own
        ''' font, unlike the Janus combo, which shows its drop-down list in this font.
        ''' </summary>
        Public Property DropListFont As Font

        Public Property ComboStyle As ComboStyle
            Get
                Return CType(Inner.DropDownStyle, ComboStyle)
            End Get
            Set(ByVal value As ComboStyle)
                Inner.DropDownStyle = CType(value, ComboBoxStyle)
            End Set
        End Property

        ' A read-only combo shows its value but takes no choice from the user.
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                _readOnly = value
                Enabled = Not value
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Inner.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                Inner.SelectedIndex = value
            End Set
        End Property

        Public Property SelectedItem As UIComboBoxItem
            Get
                Return TryCast(Inner.SelectedItem, UIComboBoxItem)
            End Get
            Set(ByVal value As UIComboBoxItem)
                SelectedIndex = If(value Is Nothing, -1, BaseItems.IndexOf(value))
            End Set
        End Property

        Public Property SelectedValue As Object
            Get
                Dim it As UIComboBoxItem = SelectedItem
                Return If(it Is Nothing, Nothing, it.Value)
            End Get
            Set(ByVal value As Object)
                SelectedIndex = FindValue(value)
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                Bind()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(ByVal value As String)
                _display = If(value, "")
                Bind()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(ByVal value As String)
                _valueMember = If(value, "")
                Bind()
            End Set
        End Property

        ' Index of the first item whose value equals the given one (numbers by value, else by text).
        Private Function FindValue(ByVal value As Object) As Integer
            For i As Integer = 0 To BaseItems.Count - 1
                Dim v As Object = CType(BaseItems(i), UIComboBoxItem).Value
                If Convert.ToString(v) = Convert.ToString(value) OrElse
                   (IsNumeric(v) AndAlso IsNumeric(value) AndAlso CDbl(v) = CDbl(value)) Then Return i
            Next
            Return -1
        End Function

        ' Reads the rows of the bound table into items; the chosen value stays chosen if it is still there.
        Private Sub Bind()
            Dim keep As Object = SelectedValue
            BaseItems.Clear()
            Dim view As DataView = If(TypeOf _source Is DataTable, CType(_source, DataTable).DefaultView, TryCast(_source, DataView))
            If view Is Nothing Then Return
            Dim cols As DataColumnCollection = view.Table.Columns
            If cols.Count = 0 Then Return
            Dim dc As DataColumn = If(cols.Contains(_display), cols(_display), cols(0))
            Dim vc As DataColumn = If(cols.Contains(_valueMember), cols(_valueMember), dc)
            For Each r As DataRowView In view
                Items.Add(Convert.ToString(r(dc.ColumnName)), r(vc.ColumnName))
            Next
            If keep IsNot Nothing Then SelectedIndex = FindValue(keep)
        End Sub

        Private Sub InnerSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent SelectedIndexChanged(Me, e)
            RaiseEvent SelectedValueChanged(Me, e)
            RaiseEvent SelectedItemChanged(Me, e)
        End Sub

        Private Sub InnerDropDown(ByVal sender As Object, ByVal e As EventArgs)
            Dim c As New CancelEventArgs()
            RaiseEvent DroppingDown(Me, c)
            ' Cancel closes the list after the inner ComboBox has already opened it, posted
            ' through BeginInvoke, where the Janus DroppingDown event keeps the list from opening
            ' at all.
            If c.Cancel Then BeginInvoke(New MethodInvoker(Sub() Inner.DroppedDown = False))
        End Sub

    End Class

End Namespace
