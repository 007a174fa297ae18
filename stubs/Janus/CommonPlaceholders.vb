' Stands in for the Janus WinForms controls: Janus.Windows.Common, and one placeholder type in each
' Janus namespace that the code imports but whose types it never uses.
Namespace Janus.Windows.Common

    ' Shared visual style of the Janus controls on a form; the replacement draws with WinForms' style.
    Public Class VisualStyleManager
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace Janus.Windows.UI.CommandBars
    Public NotInheritable Class NamespacePlaceholder
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.UI.TabbedMDI
    Public NotInheritable Class NamespacePlaceholder
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace Janus.Windows.UI.Dialogs
    Public NotInheritable Class NamespacePlaceholder
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace Janus.Data
    Public NotInheritable Class NamespacePlaceholder
        Private Sub New()
        End Sub
    End Class
End Namespace
