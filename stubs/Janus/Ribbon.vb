' Stands in for the Janus WinForms controls: Janus.Windows.Ribbon, built on WinForms controls. The
' Ribbon docks at the top of its form: a strip with the ControlBoxMenu's LeftCommands, then one tab
' per RibbonTab holding a box per RibbonGroup with its commands as buttons. A command with Commands
' of its own opens them as a drop-down. Clicking a shown command raises its Click and the Ribbon's
' CommandClick; Text, Enabled and Visible of a command show on its buttons.
Imports System.ComponentModel
Imports Janus.Windows.UI

Namespace Janus.Windows.Ribbon

    Public Enum CommandStyle
        [Default]
        Image
        Text
        ImageAndText
    End Enum

    Public Class SuperTipSettings
        Public Property ImageListProvider As Object
    End Class

    Public Class SuperTipComponent
        Public Property AutoPopDelay As Integer
        Public Property Font As Font
        Public Property ImageList As ImageList
    End Class

    Public Class CommandEventArgs
        Inherits EventArgs

        Public Sub New(ByVal command As CommandBase)
            Me.Command = command
        End Sub

        Public ReadOnly Property Command As CommandBase
    End Class

    Public Class CommandBase
        Private _text As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Private _owner As Ribbon
        Private ReadOnly _items As New List(Of ToolStripItem)

        Public Event Click(ByVal sender As Object, ByVal e As CommandEventArgs)

        Public Property Key As String = ""
        Public Property Name As String = ""
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property Icon As Icon
        ''' <summary>
        ''' Style is kept but never read. Outside a drop-down, a button always puts its image above
        ''' its text. The Janus ribbon instead lays a command out as image, text or both according
        ''' to this setting.
        ''' </summary>
        Public Property Style As CommandStyle
        ''' <summary>
        ''' SuperTipSettings, like the SuperTipComponent's settings, is only stored here, and no tip
        ''' ever pops up when the pointer rests on a command. The Janus ribbon shows a super tip for
        ''' the command.
        ''' </summary>
        Public ReadOnly Property SuperTipSettings As New SuperTipSettings
        Public ReadOnly Property Commands As New List(Of CommandBase)

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                ShowState()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                ShowState()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                ShowState()
            End Set
        End Property

        ' The button (or menu entry, inside a drop-down) that shows this command on the ribbon.
        Friend Function MakeItem(ByVal owner As Ribbon, ByVal inMenu As Boolean) As ToolStripItem
            _owner = owner
            Dim it As ToolStripItem
            If inMenu OrElse Commands.Count > 0 Then
                Dim d As ToolStripDropDownItem = If(inMenu, CType(New ToolStripMenuItem(), ToolStripDropDownItem), New ToolStripDropDownButton())
                For Each c As CommandBase In Commands
                    d.DropDownItems.Add(c.MakeItem(owner, True))
                Next
                it = d
            Else
                it = New ToolStripButton()
            End If
            it.Image = If(Image, If(LargeImage, Icon?.ToBitmap()))
            If Not inMenu Then it.TextImageRelation = TextImageRelation.ImageAboveText
            AddHandler it.Click, Sub() PerformClick()
            _items.Add(it)
            ShowState()
            Return it
        End Function

        Private Sub ShowState()
            For Each it As ToolStripItem In _items
                it.Text = _text
                it.Enabled = _enabled
                it.Available = _visible
            Next
        End Sub

        ' What a click on the command's button does.
        Friend Sub PerformClick()
            If Not _enabled Then Return
            Dim e As New CommandEventArgs(Me)
            RaiseEvent Click(Me, e)
            If _owner IsNot Nothing Then _owner.OnCommandClick(e)
        End Sub
    End Class

    Public Class ButtonCommand
        Inherits CommandBase
    End Class

    Public Class DropDownCommand
        Inherits CommandBase
    End Class

    Public Class RibbonGroup
        Public Property Key As String = ""
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Commands As New List(Of CommandBase)
        Public ReadOnly Property SuperTipSettings As New SuperTipSettings
        Public ReadOnly Property DialogButtonSuperTipSettings As New SuperTipSettings
        Public ReadOnly Property ForegroundStyle As New FormatStyle
    End Class

    Public Class RibbonTab
        Public Property Key As String = ""
        ''' <summary>
        ''' KeyTip is stored but never shown. The Janus ribbon shows key tips as keyboard hints on
        ''' its tabs.
        ''' </summary>
        Public Property KeyTip As String = ""
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Groups As New List(Of RibbonGroup)
    End Class

    Public Class ControlBoxMenu
        Public ReadOnly Property LeftCommands As New List(Of CommandBase)
        Public ReadOnly Property SuperTipSettings As New SuperTipSettings
    End Class

    Public Class Ribbon
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _menu As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly _pages As New TabControl With {.Dock = DockStyle.Fill}
        Private _built As Boolean

        Public Event SelectedTabChanged As EventHandler
        Public Event CommandClick(ByVal sender As Object, ByVal e As CommandEventArgs)

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(_pages)
            Controls.Add(_menu)
            AddHandler _pages.SelectedIndexChanged, Sub() RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Tabs As New List(Of RibbonTab)
        Public ReadOnly Property ControlBoxMenu As New ControlBoxMenu
        Public ReadOnly Property SuperTipComponent As New SuperTipComponent

        Public Property SelectedTab As RibbonTab
            Get
                Build()
                Return If(_pages.SelectedIndex < 0, Nothing, Tabs(_pages.SelectedIndex))
            End Get
            Set(ByVal value As RibbonTab)
                Build()
                _pages.SelectedIndex = Tabs.IndexOf(value)
            End Set
        End Property

        Friend Sub OnCommandClick(ByVal e As CommandEventArgs)
            RaiseEvent CommandClick(Me, e)
        End Sub

        ' Makes the strip, tabs, group boxes and buttons from Tabs and ControlBoxMenu (once, after set-up).
        Private Sub Build()
            If _built Then Return
            _built = True
            For Each c As CommandBase In ControlBoxMenu.LeftCommands
                _menu.Items.Add(c.MakeItem(Me, False))
            Next
            For Each t As RibbonTab In Tabs
                Dim page As New TabPage(t.Text)
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                For Each g As RibbonGroup In t.Groups
                    Dim box As New GroupBox With {.Text = g.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                    Dim strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .Location = New Point(3, 16)}
                    For Each c As CommandBase In g.Commands
                        strip.Items.Add(c.MakeItem(Me, False))
                    Next
                    box.Controls.Add(strip)
                    flow.Controls.Add(box)
                Next
                page.Controls.Add(flow)
                _pages.TabPages.Add(page)
            Next
        End Sub

        Protected Overrides Sub OnCreateControl()
            Build()
            MyBase.OnCreateControl()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Build()
        End Sub
    End Class

End Namespace
