' Stands in for the Janus WinForms controls: Janus.Windows.CalendarCombo.CalendarCombo, a date box
' with a drop-down calendar, built around a WinForms DateTimePicker. It can also hold no date (Text
' "" or a date outside the picker's range): it then shows blank, Text is "" and Value is Nothing.
Namespace Janus.Windows.CalendarCombo

    Public Enum VisualStyle
        Standard
        Office2003
        VS2005
        Office2007
        Office2010
    End Enum

    ' Same numbers as DateTimePickerFormat.
    Public Enum DateFormat
        [Long] = DateTimePickerFormat.Long
        [Short] = DateTimePickerFormat.Short
        Time = DateTimePickerFormat.Time
        Custom = DateTimePickerFormat.Custom
    End Enum

    Public Class DropDownCalendar
        Public Property VisualStyle As VisualStyle
    End Class

    Public Class CalendarCombo
        Inherits Janus.Windows.Common.HostControl(Of DateTimePicker)

        Private _null As Boolean
        Private _format As DateFormat = DateFormat.Short
        Private _custom As String = ""

        Public Event ValueChanged As EventHandler

        Public Sub New()
            Inner.Value = Date.Today
            ShowValue()
            AddHandler Inner.ValueChanged, Sub(s, e) OnValueChanged(e)
            AddHandler Inner.CloseUp, Sub(s, e) If _null Then OnValueChanged(e)
        End Sub

        Public ReadOnly Property DropDownCalendar As New DropDownCalendar
        ''' <summary>
        ''' In this stub VisualStyle (and DropDownCalendar.VisualStyle) is only stored and changes
        ''' nothing on screen, unlike Janus, which draws the control in the chosen style.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        ''' <summary>
        ''' In this stub no null button is drawn; this flag and Nullable only let the Delete key
        ''' clear the date in OnKeyDown.
        ''' </summary>
        Public Property ShowNullButton As Boolean
        Public Property Nullable As Boolean
        Public Property ShowDropDown As Boolean = True
        Public Property ShowUpDown As Boolean
            Get
                Return Inner.ShowUpDown
            End Get
            Set(ByVal value As Boolean)
                Inner.ShowUpDown = value
            End Set
        End Property

        Public Property DateFormat As DateFormat
            Get
                Return _format
            End Get
            Set(ByVal value As DateFormat)
                _format = value
                ShowValue()
            End Set
        End Property

        Public Property CustomFormat As String
            Get
                Return _custom
            End Get
            Set(ByVal value As String)
                _custom = value
                ShowValue()
            End Set
        End Property

        Public Property Value As Date
            Get
                Return If(_null, Nothing, Inner.Value)
            End Get
            Set(ByVal value As Date)
                If value < Inner.MinDate OrElse value > Inner.MaxDate Then
                    _null = True
                    ShowValue()
                ElseIf _null AndAlso Inner.Value = value Then
                    OnValueChanged(EventArgs.Empty)
                Else
                    Inner.Value = value
                End If
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(_null, "", Inner.Text)
            End Get
            Set(ByVal value As String)
                If IsDate(value) Then
                    Me.Value = CDate(value)
                Else
                    _null = True
                    ShowValue()
                End If
            End Set
        End Property

        ' Blank while there is no date, else the chosen format.
        Private Sub ShowValue()
            Inner.CustomFormat = If(_null, " ", _custom)
            Inner.Format = If(_null, DateTimePickerFormat.Custom, CType(_format, DateTimePickerFormat))
        End Sub

        ' A date the user picks or types (or an arrow or digit key) ends the blank state.
        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            If _null Then
                _null = False
                ShowValue()
            End If
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Delete AndAlso (Nullable OrElse ShowNullButton) Then
                Text = ""
                RaiseEvent ValueChanged(Me, e)
            ElseIf _null AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down OrElse Char.IsDigit(ChrW(e.KeyValue))) Then
                OnValueChanged(e)
            End If
            MyBase.OnKeyDown(e)
        End Sub

    End Class

End Namespace
