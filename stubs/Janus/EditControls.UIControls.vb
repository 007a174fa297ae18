' Stands in for the Janus WinForms controls: the simple Janus.Windows.EditControls controls, each
' its WinForms twin (check and radio boxes around it) with the Janus appearance settings kept as set.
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
        Inherits Janus.Windows.Common.HostControl(Of CheckBox)
        ''' <summary>
        ''' Kept as set and not used in drawing; the Janus control changes its look with this
        ''' setting.
        ''' </summary>
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Public Property TextVerticalAlignment As TextAlignment
        Public Property ImageAlignment As ImageHorizontalAlignment
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub New()
            AddHandler Inner.CheckedChanged, Sub(s, e) RaiseEvent CheckedChanged(Me, e)
            AddHandler Inner.CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(Me, e)
        End Sub

        Public Property Checked As Boolean
            Get
                Return Inner.Checked
            End Get
            Set(ByVal value As Boolean)
                ' Through CheckState, so CheckStateChanged is raised too (Mono's Checked raises only CheckedChanged).
                Inner.CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property
        Public Property CheckState As CheckState
            Get
                Return Inner.CheckState
            End Get
            Set(ByVal value As CheckState)
                Inner.CheckState = value
            End Set
        End Property
        Public Property CheckAlign As ContentAlignment
            Get
                Return Inner.CheckAlign
            End Get
            Set(ByVal value As ContentAlignment)
                Inner.CheckAlign = value
            End Set
        End Property
    End Class

    ''' <summary>A radio button; checking it clears the other UIRadioButtons of its container.</summary>
    Public Class UIRadioButton
        Inherits Janus.Windows.Common.HostControl(Of RadioButton)
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Public Event CheckedChanged As EventHandler

        Public Sub New()
            AddHandler Inner.CheckedChanged, AddressOf InnerCheckedChanged
        End Sub

        Public Property Checked As Boolean
            Get
                Return Inner.Checked
            End Get
            Set(ByVal value As Boolean)
                Inner.Checked = value
            End Set
        End Property

        Private Sub InnerCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Checked AndAlso Parent IsNot Nothing Then
                For Each c As Control In Parent.Controls
                    If c IsNot Me AndAlso TypeOf c Is UIRadioButton Then DirectCast(c, UIRadioButton).Checked = False
                Next
            End If
            RaiseEvent CheckedChanged(Me, e)
        End Sub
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
        ''' <summary>
        ''' Kept as set only; the WinForms bar draws no percentage text, unlike the Janus bar, which
        ''' prints the percentage when this is True.
        ''' </summary>
        Public Property ShowPercentage As Boolean
    End Class

End Namespace
