' Stand-in for the PureComponents EntrySet library (commercial entry controls that no registry
' serves): only the members that JaldaVia calls, written from those calls. Each control is its
' Windows Forms counterpart, so text, checks, clicks, focus and enabling behave as Windows Forms does.

Namespace EntrySet.Controls

    Public Class Button
        Inherits System.Windows.Forms.Button
        Implements ISupportInitialize

        Public Property Description As String
        Public Property Style As ButtonStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckBox
        Inherits System.Windows.Forms.CheckBox

        Public Property Description As String
        Public Property Style As CheckBoxStyle
    End Class

    Public Class RadioButton
        Inherits System.Windows.Forms.RadioButton
        Implements ISupportInitialize

        Public Property Description As String
        Public Property Style As CheckBoxStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Label
        Inherits System.Windows.Forms.Label
        Implements ISupportInitialize

        Public Property Style As LabelStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A title line with its Image and Text.</summary>
    Public Class Header
        Inherits System.Windows.Forms.Label

        Public Property Style As HeaderStyle
    End Class

    Public Class EditBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Property Description As String
        Public Property HintText As String
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property Style As EditBoxStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A combo box; DropDownMode chooses between an editable box and a fixed list.</summary>
    Public Class ComboBox
        Inherits System.Windows.Forms.ComboBox
        Implements ISupportInitialize

        Public Property Description As String
        Public Property [ReadOnly] As Boolean
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property Style As ComboBoxStyle

        Public Property DropDownMode As DropDownMode
            Get
                Return If(DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList, DropDownMode.DropDownList, DropDownMode.DropDown)
            End Get
            Set(ByVal value As DropDownMode)
                DropDownStyle = If(value = DropDownMode.DropDownList, System.Windows.Forms.ComboBoxStyle.DropDownList, System.Windows.Forms.ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SpinEditBox
        Inherits NumericUpDown

        Public Property Description As String
        Public Property Prefix As String
        Public Property Suffix As String
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property Style As SpinEditBoxStyle
    End Class

    Public Class DatePicker
        Inherits DateTimePicker
        Implements ISupportInitialize

        Public Property Description As String
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property Style As DatePickerStyle

        ''' <summary>Shows the date in this format.</summary>
        Public Shadows Property CustomFormat As String
            Get
                Return MyBase.CustomFormat
            End Get
            Set(ByVal value As String)
                MyBase.CustomFormat = value
                Format = DateTimePickerFormat.Custom
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
