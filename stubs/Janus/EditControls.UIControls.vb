' Stands in for the Janus WinForms controls: the simple Janus.Windows.EditControls controls, each
' its WinForms twin with the Janus appearance settings kept as set.
Imports System.ComponentModel

Namespace Janus.Windows.EditControls

    Public Enum TextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum ImageHorizontalAlignment
        Near
        Center
        Far
    End Enum

    Public Class UICheckBox
        Inherits CheckBox
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Public Property TextVerticalAlignment As TextAlignment
        Public Property ImageAlignment As ImageHorizontalAlignment
    End Class

    Public Class UIRadioButton
        Inherits RadioButton
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    Public Class UIButton
        Inherits Button
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Public Property TextHorizontalAlignment As TextAlignment
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UIProgressBar
        Inherits ProgressBar
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Public Property ShowPercentage As Boolean
    End Class

End Namespace
