' Stands in for the Janus WinForms controls: the common part of the Janus edit controls (number, text, date, combo,
' check and radio boxes). Like the real ones, each is its own control and none of WinForms' edit controls: it shows a
' WinForms control inside itself (filling it) that code walking a form's Controls does not see, and raises that
' control's keys, focus changes, clicks and text changes as its own events.
Namespace Janus.Windows.Common

    Public Class HostControl(Of T As {Control, New})
        Inherits Control

        Protected ReadOnly Inner As New T

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Inner.Dock = DockStyle.Fill
            Controls.Add(Inner)
            AddHandler Inner.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler Inner.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler Inner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler Inner.Click, Sub(s, e) OnClick(e)
            AddHandler Inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Inner.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler Inner.GotFocus, AddressOf InnerGotFocus
            AddHandler Inner.LostFocus, AddressOf InnerLostFocus
        End Sub

        ''' <summary>The control inside is left out of the enumeration of Controls.</summary>
        Protected Overrides Function CreateControlsInstance() As ControlCollection
            Return New HiddenControls(Me)
        End Function
        Private Class HiddenControls
            Inherits ControlCollection
            Public Sub New(ByVal owner As Control)
                MyBase.New(owner)
            End Sub
            Public Overrides Function GetEnumerator() As IEnumerator
                Return New Control() {}.GetEnumerator()
            End Function
        End Class

        ' The focus is the inner control's: given to this control it passes on, and the inner control's come and go are this one's.
        Private Sub InnerGotFocus(ByVal sender As Object, ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
        End Sub
        Private Sub InnerLostFocus(ByVal sender As Object, ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
        End Sub
        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            Inner.Focus()
        End Sub
        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
        End Sub
        Public Shadows Function Focus() As Boolean
            Return Inner.Focus()
        End Function
        Public Shadows Sub [Select]()
            Inner.Select()
        End Sub
        Public Overrides ReadOnly Property Focused As Boolean
            Get
                Return Inner.Focused
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return Inner.Text
            End Get
            Set(ByVal value As String)
                Inner.Text = value
            End Set
        End Property
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(ByVal value As Color)
                MyBase.BackColor = value
                Inner.BackColor = value
            End Set
        End Property
        Public Overrides Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(ByVal value As Color)
                MyBase.ForeColor = value
                Inner.ForeColor = value
            End Set
        End Property
        Public Shadows Property TabStop As Boolean
            Get
                Return Inner.TabStop
            End Get
            Set(ByVal value As Boolean)
                Inner.TabStop = value
            End Set
        End Property
    End Class

End Namespace
