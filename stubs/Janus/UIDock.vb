' Stands in for the Janus WinForms controls: Janus.Windows.UI.Dock (UIPanelManager, UIPanelGroup,
' UIPanel, UIPanelInnerContainer), built on WinForms panels. A root group is docked on its form's
' side with the size its dock info gives; a group shows its member panels one above the other, or
' as tabs (TabGroupControl); a panel shows its inner container. Panels are not floated or auto-hidden.
Imports System.ComponentModel
Imports Janus.Windows.UI

Namespace Janus.Windows.UI.Dock

    Public Enum PanelGroupStyle
        [Default]
        TabGroupControl
    End Enum

    ' Same numbers as DockStyle.
    Public Enum PanelDockStyle
        Top = DockStyle.Top
        Bottom = DockStyle.Bottom
        Left = DockStyle.Left
        Right = DockStyle.Right
        Fill = DockStyle.Fill
    End Enum

    Public Enum PanelCaptionStyle
        Panel
        FormatStyle
    End Enum

    Public Enum ActiveCaptionMode
        [Default]
        Text
    End Enum

    Public Enum PanelCaptionDisplayMode
        [Default]
        Text
    End Enum

    Public Enum PanelVisualStyle
        Standard
        Office2003
        Office2007
    End Enum

    Public Enum CaptionDoubleClickAction
        [Default]
        Maximize
    End Enum

    Public Class PanelSettings
        Public ReadOnly Property CaptionFormatStyle As New FormatStyle
        Public Property ImageSize As Size
    End Class

    ' What groups and panels share: the id the dock info names, and a caption bar showing Text.
    Public MustInherit Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize

        Private _captionVisible As InheritableBoolean
        Protected Initializing As Boolean
        Friend Group As UIPanelGroup
        Friend Shown As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            ShowCaption()
        End Sub

        Public Property Id As Guid
        Public Property CaptionStyle As PanelCaptionStyle
        Public Property CaptionDisplayMode As PanelCaptionDisplayMode
        Public Property ActiveCaptionMode As ActiveCaptionMode
        ''' <summary>
        ''' AllowResize is stored but unused: no splitter is added, so a docked panel keeps the size
        ''' its dock info gave and cannot be dragged wider or taller. Janus docked panels can be
        ''' resized with the mouse.
        ''' </summary>
        Public Property AllowResize As InheritableBoolean
        ''' <summary>
        ''' The caption bar painted here holds only the text, so the close and auto-hide buttons
        ''' never appear and Icon and Image are not drawn. A Janus panel caption shows its image and
        ''' these buttons.
        ''' </summary>
        Public Property CloseButtonVisible As InheritableBoolean
        Public Property AutoHideButtonVisible As InheritableBoolean
        Public Property Icon As Icon
        Public Property Image As Image
        Public ReadOnly Property CaptionFormatStyle As New FormatStyle

        Public Property CaptionVisible As InheritableBoolean
            Get
                Return _captionVisible
            End Get
            Set(ByVal value As InheritableBoolean)
                _captionVisible = value
                ShowCaption()
            End Set
        End Property

        ' A hidden member panel also leaves its group's tabs or rows.
        Public Shadows Property Visible As Boolean
            Get
                Return MyBase.Visible
            End Get
            Set(ByVal value As Boolean)
                Shown = value
                MyBase.Visible = value
                If Group IsNot Nothing Then Group.Arrange()
            End Set
        End Property

        Private ReadOnly Property CaptionFont As Font
            Get
                Return If(CaptionFormatStyle?.Font, Font)
            End Get
        End Property

        Private Sub ShowCaption()
            Padding = New Padding(0, If(_captionVisible = InheritableBoolean.False, 0, CaptionFont.Height + 6), 0, 0)
            Invalidate()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            ShowCaption()
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Padding.Top = 0 Then Return
            Dim r As New Rectangle(0, 0, Width, Padding.Top)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, r)
            TextRenderer.DrawText(e.Graphics, Text, CaptionFont, r, SystemColors.ActiveCaptionText,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
            ShowCaption()
        End Sub
    End Class

    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

    Public Class UIPanel
        Inherits UIPanelBase

        Private _inner As UIPanelInnerContainer

        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return _inner
            End Get
            Set(ByVal value As UIPanelInnerContainer)
                If _inner IsNot Nothing Then Controls.Remove(_inner)
                _inner = value
                If value IsNot Nothing Then
                    value.Dock = DockStyle.Fill
                    Controls.Add(value)
                End If
            End Set
        End Property
    End Class

    Public Class UIPanelCollection
        Inherits ObjectModel.Collection(Of UIPanelBase)

        Private ReadOnly _owner As UIPanelGroup

        Friend Sub New(ByVal owner As UIPanelGroup)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UIPanelBase)
            MyBase.InsertItem(index, item)
            item.Group = _owner
            _owner.Arrange()
        End Sub
    End Class

    Public Class UIPanelGroup
        Inherits UIPanelBase

        Private _style As PanelGroupStyle
        Private _selected As UIPanelBase
        Private _tabs As TabControl

        Public Sub New()
            Panels = New UIPanelCollection(Me)
        End Sub

        Public ReadOnly Property Panels As UIPanelCollection
        Public ReadOnly Property TabStateStyles As New StateStyles
        Public Property StaticGroup As Boolean
        Public Property CaptionDoubleClickAction As CaptionDoubleClickAction

        Public Property GroupStyle As PanelGroupStyle
            Get
                Return _style
            End Get
            Set(ByVal value As PanelGroupStyle)
                _style = value
                Arrange()
            End Set
        End Property

        Public Property SelectedPanel As UIPanelBase
            Get
                If _tabs IsNot Nothing AndAlso _tabs.SelectedTab IsNot Nothing Then Return CType(_tabs.SelectedTab.Controls(0), UIPanelBase)
                Return _selected
            End Get
            Set(ByVal value As UIPanelBase)
                _selected = value
                If _tabs IsNot Nothing AndAlso value IsNot Nothing AndAlso TypeOf value.Parent Is TabPage Then _tabs.SelectedTab = CType(value.Parent, TabPage)
            End Set
        End Property

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            Arrange()
        End Sub

        ' Places the member panels: each on its own tab (TabGroupControl), else straight in the group.
        Friend Sub Arrange()
            If Initializing Then Return
            Dim i As Integer = 0
            For Each p As UIPanelBase In Panels
                If _style = PanelGroupStyle.TabGroupControl Then
                    If _tabs Is Nothing Then
                        _tabs = New TabControl With {.Dock = DockStyle.Fill, .Alignment = TabAlignment.Bottom}
                        Controls.Add(_tabs)
                    End If
                    Dim page As TabPage = TryCast(p.Parent, TabPage)
                    If page Is Nothing Then
                        page = New TabPage(p.Text)
                        AddHandler p.TextChanged, Sub() page.Text = p.Text
                        p.Dock = DockStyle.Fill
                        page.Controls.Add(p)
                    End If
                    If Not p.Shown Then
                        _tabs.TabPages.Remove(page)
                    Else
                        If Not _tabs.TabPages.Contains(page) Then _tabs.TabPages.Insert(i, page)
                        i += 1
                    End If
                ElseIf p.Parent IsNot Me Then
                    Controls.Add(p)
                End If
            Next
            SelectedPanel = _selected
            PerformLayout()
        End Sub

        ' Shown member panels placed straight in the group share its height evenly.
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Panels Is Nothing Then Return
            Dim shown As New List(Of UIPanelBase)
            For Each p As UIPanelBase In Panels
                If p.Parent Is Me AndAlso p.Shown Then shown.Add(p)
            Next
            If shown.Count = 0 Then Return
            Dim r As Rectangle = DisplayRectangle
            Dim h As Integer = r.Height \ shown.Count
            For i As Integer = 0 To shown.Count - 1
                shown(i).Dock = DockStyle.None
                shown(i).SetBounds(r.X, r.Y + i * h, r.Width, If(i = shown.Count - 1, r.Height - i * h, h))
            Next
        End Sub
    End Class

    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _docks As New Dictionary(Of Guid, KeyValuePair(Of PanelDockStyle, Size))

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ContainerControl As ContainerControl
        ''' <summary>
        ''' VisualStyle is stored but unused: every caption is painted in the system caption
        ''' colours. Janus draws panels in the chosen visual style.
        ''' </summary>
        Public Property VisualStyle As PanelVisualStyle
        Public ReadOnly Property DefaultPanelSettings As New PanelSettings
        Public ReadOnly Property Panels As New List(Of UIPanelBase)

        Public Sub BeginPanelInfo()
            _docks.Clear()
        End Sub

        ' Docks each root panel on the container's side named in its dock info.
        Public Sub EndPanelInfo()
            For Each p As UIPanelBase In Panels
                If Not _docks.ContainsKey(p.Id) Then Continue For
                Dim d As KeyValuePair(Of PanelDockStyle, Size) = _docks(p.Id)
                p.Dock = CType(d.Key, DockStyle)
                If d.Key = PanelDockStyle.Left OrElse d.Key = PanelDockStyle.Right Then p.Width = d.Value.Width Else p.Height = d.Value.Height
                If ContainerControl IsNot Nothing AndAlso p.Parent Is Nothing Then ContainerControl.Controls.Add(p)
            Next
        End Sub

        ' A root panel: its side and size.
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal groupStyle As PanelGroupStyle, ByVal dockStyle As PanelDockStyle,
                                    ByVal flag As Boolean, ByVal size As Size, ByVal flag2 As Boolean)
            _docks(id) = New KeyValuePair(Of PanelDockStyle, Size)(dockStyle, size)
        End Sub

        ' A member of a group: its place is the group's (Panels), so nothing is kept.
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal parentId As Guid, ByVal groupStyle As PanelGroupStyle,
                                    ByVal flag As Boolean, ByVal size As Integer, ByVal flag2 As Boolean)
        End Sub

        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal parentId As Guid, ByVal size As Integer, ByVal flag As Boolean)
        End Sub

        ' Where a panel goes when floated; panels are never floated here.
        Public Sub AddFloatingPanelInfo(ByVal id As Guid, ByVal location As Point, ByVal size As Size, ByVal flag As Boolean)
        End Sub

        Public Sub AddFloatingPanelInfo(ByVal id As Guid, ByVal groupStyle As PanelGroupStyle, ByVal flag As Boolean,
                                        ByVal location As Point, ByVal size As Size, ByVal flag2 As Boolean)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
