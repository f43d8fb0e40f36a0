' Stand-in for the PureComponents EntrySet library (commercial entry controls that no registry
' serves): only the members that JaldaVia calls, written from those calls. The style, mark, sticky
' label and screen tip objects hold their values.

Namespace EntrySet

    Public Class Mark
        Public Property Style As MarkStyle
    End Class

    Public Class MarkStyle
    End Class

End Namespace

Namespace EntrySet.Controls

    Public Enum CheckBoxTheme
        MicrosoftAltWindowsUIVista
        Win7
    End Enum

    Public Enum DropDownMode
        DropDown
        DropDownList
    End Enum

    Public Class StickyLabel
    End Class

    Public Class ScreenTip
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FadeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
    End Class

    Public Class ControlProgressStyle
        Public Property BackColor As Color
        Public Property FadeColor As Color
    End Class

    Public Class ButtonStyle
        Public Property Font As Font
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property ForeColor As Color
    End Class

    Public Class CheckSignStyle
        Public Property BorderColor As Color
        Public Property ForeColor As Color
    End Class

    Public Class CheckBoxLabelStyle
        Public Property Font As Font
    End Class

    Public Class CheckBoxStyle
        Public Property CheckStyle As CheckSignStyle
        Public Property LabelStyle As CheckBoxLabelStyle
        Public Property Theme As CheckBoxTheme
    End Class

    Public Class ComboBoxStyleListItem
    End Class

    Public Class ComboBoxStyleList
        Public Property ItemStyle As ComboBoxStyleListItem
    End Class

    Public Class ComboBoxStyle
        Public Property Font As Font
        Public Property ListStyle As ComboBoxStyleList
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class DatePickerCalendarStyle
        Public Property BackColor As Color
        Public Property Font As Font
    End Class

    Public Class DatePickerStyle
        Public Property CalendarStyle As DatePickerCalendarStyle
        Public Property Font As Font
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class EditBoxStyle
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class SpinEditBoxStyle
        Public Property Font As Font
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class HeaderBorderStyle
        Public Property FadeColor As Color
        Public Property LineColor As Color
        Public Property Width As Integer
    End Class

    Public Class HeaderStyle
        Public Property BackColor As Color
        Public Property BorderBottom As HeaderBorderStyle
        Public Property BorderLeft As HeaderBorderStyle
        Public Property BorderRight As HeaderBorderStyle
        Public Property BorderTop As HeaderBorderStyle
        Public Property FadeColor As Color
        Public Property Font As Font
        Public Property FontSubstring As Font
        Public Property ForeColor As Color
    End Class

End Namespace
