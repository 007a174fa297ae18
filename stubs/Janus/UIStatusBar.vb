' Stands in for the Janus WinForms controls: Janus.Windows.UI.StatusBar, built on the WinForms
' StatusBar with its panels shown. A panel's Key is its Name, so Panels("Key") finds it.
Namespace Janus.Windows.UI.StatusBar

    Public Class UIStatusBar
        Inherits System.Windows.Forms.StatusBar

        Public Sub New()
            ShowPanels = True
        End Sub
    End Class

    Public Class UIStatusBarPanel
        Inherits System.Windows.Forms.StatusBarPanel

        Public Property Key As String
            Get
                Return Name
            End Get
            Set(ByVal value As String)
                Name = value
            End Set
        End Property

        Public Property BorderColor As Color
        Public Property ProgressBarValue As Integer
    End Class

End Namespace
