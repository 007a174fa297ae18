' Stands in for the Janus WinForms controls: Janus.Windows.UI.Tab (UITab, UITabPage), built on the
' WinForms TabControl. TabPages holds every page; a page with TabVisible = False is taken off the
' tab strip until it is made visible again.
Imports System.ComponentModel
Imports Janus.Windows.UI

Namespace Janus.Windows.UI.Tab

    Public Enum TabVisualStyle
        Standard
        Office2003
        Office2007
    End Enum

    Public Class TabEventArgs
        Inherits EventArgs

        Public Sub New(ByVal page As UITabPage)
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As UITabPage
    End Class

    Public Class UITabPage
        Inherits TabPage

        Friend Owner As UITab
        Private _tabVisible As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public ReadOnly Property StateStyles As New StateStyles
        Public ReadOnly Property PanelFormatStyle As New FormatStyle

        Public Property TabVisible As Boolean
            Get
                Return _tabVisible
            End Get
            Set(ByVal value As Boolean)
                _tabVisible = value
                If Owner IsNot Nothing Then Owner.ShowPages()
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedTab Is Me
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso _tabVisible AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
            End Set
        End Property
    End Class

    Public Class UITabPageCollection
        Implements IEnumerable

        Private ReadOnly _owner As UITab
        Friend ReadOnly List As New List(Of UITabPage)

        Friend Sub New(ByVal owner As UITab)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As UITabPage
            Get
                Return List(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Public Sub Add(ByVal page As UITabPage)
            page.Owner = _owner
            List.Add(page)
            _owner.ShowPages()
        End Sub

        Public Sub AddRange(ByVal pages As UITabPage())
            For Each p As UITabPage In pages
                Add(p)
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    Public Class UITab
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As TabEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            TabPages = New UITabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As UITabPageCollection
        Public Property VisualStyle As TabVisualStyle

        Public Shadows Property SelectedTab As UITabPage
            Get
                Return TryCast(MyBase.SelectedTab, UITabPage)
            End Get
            Set(ByVal value As UITabPage)
                MyBase.SelectedTab = value
            End Set
        End Property

        ' Puts the pages whose tab is visible on the strip, in the order of TabPages.
        Friend Sub ShowPages()
            Dim i As Integer = 0
            For Each p As UITabPage In TabPages.List
                If p.TabVisible Then
                    If Not MyBase.TabPages.Contains(p) Then MyBase.TabPages.Insert(i, p)
                    i += 1
                Else
                    MyBase.TabPages.Remove(p)
                End If
            Next
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedTabChanged(Me, New TabEventArgs(SelectedTab))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' Set-up done: the first tab is the selected one, and the form hears of it (SelectedTabChanged).
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If SelectedTab IsNot Nothing Then RaiseEvent SelectedTabChanged(Me, New TabEventArgs(SelectedTab))
        End Sub
    End Class

End Namespace
