' Stands in for the Janus GridEX edit controls (Janus.Windows.GridEX.EditControls): NumericEditBox and EditBox around a
' WinForms TextBox, MaskedEditBox on MaskedTextBox, MultiColumnCombo around a ComboBox with its list kept in a GridEX.
Imports System.ComponentModel
Imports System.Globalization
Imports Janus.Windows.GridEX

Namespace Janus.Windows.GridEX.EditControls

    Friend Module EditBoxAlign
        Friend Function ToAlign(ByVal a As TextAlignment) As HorizontalAlignment
            Return If(a = TextAlignment.Far, HorizontalAlignment.Right, If(a = TextAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
        End Function
    End Module

    ''' <summary>The text box of NumericEditBox and EditBox, with the Janus text alignment setting.</summary>
    Public Class EditBase
        Inherits Janus.Windows.Common.HostControl(Of TextBox)

        Public Property TextAlignment As TextAlignment
            Get
                Return If(Inner.TextAlign = HorizontalAlignment.Right, TextAlignment.Far, If(Inner.TextAlign = HorizontalAlignment.Center, TextAlignment.Center, TextAlignment.Near))
            End Get
            Set(ByVal value As TextAlignment)
                Inner.TextAlign = ToAlign(value)
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return Inner.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Inner.ReadOnly = value
            End Set
        End Property
        Public Property MaxLength As Integer
            Get
                Return Inner.MaxLength
            End Get
            Set(ByVal value As Integer)
                Inner.MaxLength = value
            End Set
        End Property
        Public Sub SelectAll()
            Inner.SelectAll()
        End Sub
    End Class

    ''' <summary>A number box: Value is a Decimal (an Integer for FourByteSignedInteger); the text shows it in the format
    ''' the designer set (FormatString, else Currency / Decimal / Numeric with DecimalDigits) whenever the box is not being
    ''' typed in (text set by code is read as the number), and typing sets it.</summary>
    Public Class NumericEditBox
        Inherits EditBase
        Private m_value As Decimal
        Private m_formatting As Boolean
        Private m_digits As Integer = 2
        Private m_mask As NumericEditFormatMask
        Private m_format As String

        Public Event ValueChanged As EventHandler

        Public Sub New()
            ShowValue()
        End Sub

        ''' <summary>
        ''' Kept as set and not used in drawing, unlike the Janus box, whose look changes with this
        ''' setting.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        Public Property ValueType As NumericEditValueType

        Public Property DecimalDigits As Integer
            Get
                Return m_digits
            End Get
            Set(ByVal value As Integer)
                m_digits = value
                ShowValue()
            End Set
        End Property
        Public Property FormatMask As NumericEditFormatMask
            Get
                Return m_mask
            End Get
            Set(ByVal value As NumericEditFormatMask)
                m_mask = value
                ShowValue()
            End Set
        End Property
        Public Property FormatString As String
            Get
                Return m_format
            End Get
            Set(ByVal value As String)
                m_format = value
                ShowValue()
            End Set
        End Property

        ''' <summary>Nothing, DBNull and empty text read as 0; text is read as a number.</summary>
        Public Property Value As Object
            Get
                If ValueType = NumericEditValueType.FourByteSignedInteger Then Return CInt(m_value)
                Return m_value
            End Get
            Set(ByVal value As Object)
                Dim d As Decimal = 0
                If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Not (TypeOf value Is String AndAlso CStr(value).Trim() = "") Then d = CDec(value)
                SetNumber(d)
                ShowValue()
            End Set
        End Property

        Private Sub SetNumber(ByVal d As Decimal)
            If d = m_value Then Return
            m_value = d
            OnValueChanged(EventArgs.Empty)
        End Sub
        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Private Function FormatNumber(ByVal d As Decimal) As String
            If Not String.IsNullOrEmpty(m_format) Then Return d.ToString(m_format)
            Select Case m_mask
                Case NumericEditFormatMask.Currency
                    Return d.ToString("C" & m_digits)
                Case NumericEditFormatMask.Decimal
                    Return d.ToString("N" & m_digits)
            End Select
            Return d.ToString("F" & m_digits)
        End Function

        Private Sub ShowValue()
            m_formatting = True
            Try
                MyBase.Text = FormatNumber(m_value)
            Finally
                m_formatting = False
            End Try
        End Sub

        ''' <summary>Text set by code while the box is not being typed in is read as the number and shown in the format.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Dim d As Decimal
                If Not Inner.Focused AndAlso (Trim(value) = "" OrElse Decimal.TryParse(value, NumberStyles.Any, CultureInfo.CurrentCulture, d)) Then
                    Me.Value = d
                Else
                    MyBase.Text = value
                End If
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not m_formatting Then
                Dim s As String = MyBase.Text.Trim()
                Dim d As Decimal
                If s = "" Then
                    SetNumber(0)
                ElseIf Decimal.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then
                    SetNumber(d)
                End If
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            ShowValue()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "-"c Then Return
            Dim nf As NumberFormatInfo = CultureInfo.CurrentCulture.NumberFormat
            If e.KeyChar.ToString() = nf.NumberDecimalSeparator OrElse e.KeyChar.ToString() = nf.NumberGroupSeparator OrElse e.KeyChar.ToString() = nf.CurrencySymbol Then Return
            e.Handled = True
        End Sub
    End Class

    ''' <summary>A text box.</summary>
    Public Class EditBox
        Inherits EditBase
    End Class

    ''' <summary>A masked box: Text holds the typed characters with the mask's literals, or "" when nothing was typed.</summary>
    Public Class MaskedEditBox
        Inherits MaskedTextBox

        Public Property TextAlignment As TextAlignment
            Get
                Return If(TextAlign = HorizontalAlignment.Right, TextAlignment.Far, If(TextAlign = HorizontalAlignment.Center, TextAlignment.Center, TextAlignment.Near))
            End Get
            Set(ByVal value As TextAlignment)
                TextAlign = ToAlign(value)
            End Set
        End Property

        ''' <summary>The mask; a leading "!" is a flag of the designer's mask and no character of the text.</summary>
        Public Shadows Property Mask As String
            Get
                Return MyBase.Mask
            End Get
            Set(ByVal value As String)
                MyBase.Mask = If(value, "").TrimStart("!"c)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If MyBase.Mask <> "" AndAlso MaskedTextProvider IsNot Nothing AndAlso MaskedTextProvider.AssignedEditPositionCount = 0 Then Return ""
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                ' Text longer than the mask (a formatted 000-000-00000 account in an 11-digit box) is kept whole, as set.
                If MyBase.Mask <> "" AndAlso value IsNot Nothing AndAlso value.Length > MaskedTextProvider.Length Then MyBase.Mask = ""
                MyBase.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A combo whose items are the rows of its data source: the text is the DisplayMember field, Value the
    ''' ValueMember field of the chosen row (Nothing when the text names no row).</summary>
    Public Class MultiColumnCombo
        Inherits Janus.Windows.Common.HostControl(Of ComboBox)
        Implements ISupportInitialize
        Private ReadOnly m_grid As New GridEX
        Private m_display As String = ""
        Private m_valueMember As String = ""
        Private m_last As Object
        Private m_filling As Boolean
        ' A value set before the rows it names are listed (e.g. before the form binds the combo): chosen once they are.
        Private m_pending As Object

        Public Event ValueChanged As EventHandler

        Public Sub New()
            DropDownList = New MultiColumnComboDropDownList(Me, m_grid)
            AddHandler m_grid.Rebuilt, AddressOf Fill
            m_grid.Invoker = Me
            AddHandler Inner.SelectedIndexChanged, Sub(s, e) CheckValue()
            ' A read-only combo's list is closed only after the inner ComboBox has already opened
            ' it, posted through BeginInvoke, where a read-only Janus combo does not drop its list
            ' down at all.
            AddHandler Inner.DropDown, Sub(s, e) If [ReadOnly] Then BeginInvoke(New MethodInvoker(Sub() Inner.DroppedDown = False))
        End Sub
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            m_grid.Fresh()
        End Sub

        Public ReadOnly Property DropDownList As MultiColumnComboDropDownList
        ''' <summary>
        ''' Kept as set and never applied to the list's grid, whereas in Janus this layout sets up
        ''' the columns of the drop-down grid.
        ''' </summary>
        Public Property DesignTimeLayout As GridEXLayout
        Public Property SelectedIndex As Integer
            Get
                Return Inner.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                Inner.SelectedIndex = value
            End Set
        End Property
        Public Property SelectedItem As Object
            Get
                Return Inner.SelectedItem
            End Get
            Set(ByVal value As Object)
                Inner.SelectedItem = value
            End Set
        End Property
        ''' <summary>
        ''' Kept as set and not used in drawing, unlike the Janus combo, whose look changes with
        ''' this setting.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        Public Property [ReadOnly] As Boolean

        Public Property ComboStyle As ComboStyle
            Get
                Return If(Inner.DropDownStyle = ComboBoxStyle.DropDownList, ComboStyle.DropDownList, ComboStyle.Combo)
            End Get
            Set(ByVal value As ComboStyle)
                Inner.DropDownStyle = If(value = ComboStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return m_grid.DataSource
            End Get
            Set(ByVal value As Object)
                m_grid.DataSource = value
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return m_grid.DataMember
            End Get
            Set(ByVal value As String)
                m_grid.DataMember = value
            End Set
        End Property
        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            m_grid.SetDataBinding(dataSource, dataMember)
        End Sub
        Public Property DisplayMember As String
            Get
                Return m_display
            End Get
            Set(ByVal value As String)
                m_display = If(value, "")
                Fill()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return m_valueMember
            End Get
            Set(ByVal value As String)
                m_valueMember = If(value, "")
                Fill()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_grid.BeginInit()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_grid.EndInit()
        End Sub

        Private Class Entry
            Public Text As String
            Public Value As Object
            Public Row As GridEXRow
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        ''' <summary>Lists the data source's rows (those the drop-down list's filter passes), keeping the chosen value.</summary>
        Private Sub Fill()
            If m_display = "" AndAlso m_valueMember = "" Then Return
            Dim keep As Object = If(Value, m_pending)
            Dim text As String = Me.Text
            m_filling = True
            Try
                Inner.BeginUpdate()
                Inner.Items.Clear()
                For Each r As GridEXRow In m_grid.GetRows()
                    Inner.Items.Add(New Entry With {.Row = r, .Text = r.Cells(If(m_display = "", m_valueMember, m_display)).Text, .Value = r.Cells(If(m_valueMember = "", m_display, m_valueMember)).Value})
                Next
                Inner.EndUpdate()
                If keep IsNot Nothing Then
                    Value = keep
                ElseIf Inner.DropDownStyle <> ComboBoxStyle.DropDownList Then
                    Me.Text = text
                End If
            Finally
                m_filling = False
            End Try
            CheckValue()
        End Sub

        ''' <summary>The row the text names: the chosen one, else the first whose text matches.</summary>
        Friend Function SelectedRow() As GridEXRow
            m_grid.Fresh()
            Dim i As Integer = SelectedIndex
            If i < 0 OrElse Not String.Equals(Inner.Items(i).ToString(), Text, StringComparison.OrdinalIgnoreCase) Then i = Inner.FindStringExact(Text)
            Return If(i >= 0, DirectCast(Inner.Items(i), Entry).Row, Nothing)
        End Function

        Public Property Value As Object
            Get
                Dim r As GridEXRow = SelectedRow()
                Return If(r Is Nothing, Nothing, r.Cells(If(m_valueMember = "", m_display, m_valueMember)).Value)
            End Get
            Set(ByVal value As Object)
                m_grid.Fresh()
                Dim found As Integer = -1
                If value IsNot Nothing AndAlso Not IsDBNull(value) Then
                    For i As Integer = 0 To Inner.Items.Count - 1
                        If GridEXFilterCondition.SameValue(DirectCast(Inner.Items(i), Entry).Value, value) Then
                            found = i
                            Exit For
                        End If
                    Next
                End If
                SelectedIndex = found
                If found < 0 AndAlso Inner.DropDownStyle <> ComboBoxStyle.DropDownList Then Text = ""
                m_pending = If(found < 0, value, Nothing)
                CheckValue()
            End Set
        End Property

        Private Sub CheckValue()
            If m_filling Then Return
            Dim v As Object = Value
            If Object.Equals(v, m_last) Then Return
            m_last = v
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            CheckValue()
        End Sub
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If [ReadOnly] Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If [ReadOnly] AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Delete) Then e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    ''' <summary>The combo's list: its columns and a filter on its rows.</summary>
    Public Class MultiColumnComboDropDownList
        Private ReadOnly m_grid As GridEX
        Private ReadOnly m_combo As MultiColumnCombo

        Friend Sub New(ByVal combo As MultiColumnCombo, ByVal grid As GridEX)
            m_combo = combo
            m_grid = grid
        End Sub

        ''' <summary>The column's value in the combo's chosen row.</summary>
        Public Function GetValue(ByVal key As String) As Object
            Dim r As GridEXRow = m_combo.SelectedRow()
            Return If(r Is Nothing, Nothing, r.Cells(key).Value)
        End Function

        Public ReadOnly Property Columns As GridEXColumnCollection
            Get
                Return m_grid.RootTable.Columns
            End Get
        End Property

        Public Sub ApplyFilter(ByVal condition As GridEXFilterCondition)
            m_grid.RootTable.FilterCondition = condition
        End Sub
    End Class

End Namespace
