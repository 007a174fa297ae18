' Stands in for the Janus WinForms controls: the shared Janus.Windows.UI enums and the style holders
' that the designer files fill in. Appearance settings are kept as set; drawing is WinForms' own.
Namespace Janus.Windows.UI

    Public Enum VisualStyle
        Standard
        OfficeXP
        Office2003
        VS2005
        Office2007
        Office2010
    End Enum

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Class FormatStyle
        Public Property BackColor As Color
        Public Property BackColorGradient As Color
        Public Property Font As Font
        Public Property FontBold As Boolean?
        Public Property Alpha As Integer
    End Class

    Public Class StateStyles
        Public ReadOnly Property FormatStyle As New FormatStyle
        Public ReadOnly Property SelectedFormatStyle As New FormatStyle
    End Class

End Namespace
