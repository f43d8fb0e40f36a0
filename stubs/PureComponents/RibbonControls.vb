' Stand-in for the PureComponents ActionSet library (a commercial ribbon control set that no
' registry serves): only the members that JaldaVia calls, written from those calls.
Imports PureComponents.ActionSet.Controls
Imports PureComponents.ActionSet.Items

Namespace ActionSet.RibbonUI

    ''' <summary>One ribbon tab: its Text is the header, its controls are its group panels, in a row.</summary>
    Public Class RibbonTab
        Inherits Panel
        Implements ISupportInitialize

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            Dim left As Integer = 3
            For Each group As Control In Controls
                group.Location = New Point(left, 3)
                left += group.Width + 3
            Next
            MyBase.OnLayout(levent)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A group of ribbon buttons with its Text under them and a dialog launcher beside it.</summary>
    Public Class RibbonGroupPanel
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly footer As New Panel
        Private ReadOnly caption As New Label
        Private ReadOnly launcher As New System.Windows.Forms.Button

        Public Sub New()
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            caption.Dock = DockStyle.Fill
            caption.TextAlign = ContentAlignment.MiddleCenter
            launcher.Dock = DockStyle.Right
            launcher.Width = 18
            launcher.FlatStyle = FlatStyle.Flat
            launcher.Text = "..."
            AddHandler launcher.Click, Sub() RaiseEvent DialogLauncherClick(Me, EventArgs.Empty)
            footer.Dock = DockStyle.Bottom
            footer.Height = 18
            footer.Controls.Add(caption)
            footer.Controls.Add(launcher)
            Controls.Add(footer)
        End Sub

        Public Property FillLayout As Boolean
        Public Property DialogLauncherScreenTip As ActionScreenTip

        Public Property ShowDialogLauncher As Boolean
            Get
                Return launcher.Visible
            End Get
            Set(ByVal value As Boolean)
                launcher.Visible = value
            End Set
        End Property

        Public Event DialogLauncherClick As EventHandler

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            caption.Text = Text
            MyBase.OnTextChanged(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A large ribbon button: image above text.</summary>
    Public Class RibbonButton
        Inherits System.Windows.Forms.Button

        Public Sub New()
            TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
            FlatStyle = System.Windows.Forms.FlatStyle.Flat
            FlatAppearance.BorderSize = 0
        End Sub

        Public Property ScreenTip As ActionScreenTip
    End Class

    ''' <summary>A ribbon button that opens its MenuItems and reports the clicked one.</summary>
    Public Class RibbonDropDownButton
        Inherits RibbonButton

        Public Property AssociatedMenu As ContextMenuStrip
        Public ReadOnly Property MenuItems As New List(Of RibbonMenuItem)
        Public Event MenuItemClick As EventHandler(Of RibbonMenuItemEventArgs)

        Friend Function CreateMenu() As ContextMenuStrip
            Return RibbonMenuBuilder.CreateMenu(MenuItems, Sub(item) RaiseEvent MenuItemClick(Me, New RibbonMenuItemEventArgs(item)))
        End Function

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            CreateMenu().Show(Me, New Point(0, Height))
        End Sub
    End Class

    Public Class RibbonPanel
        Inherits Panel

        Public Property FormBackground As RibbonBackground
    End Class

    ''' <summary>Shows its InnerControl filling it, and scrolls when it is smaller than the inner control's designed size.</summary>
    Public Class RibbonScrollablePanel
        Inherits Panel
        Implements ISupportInitialize

        Private _innerControl As Control

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Property FormBackground As RibbonBackground

        Public Property InnerControl As Control
            Get
                Return _innerControl
            End Get
            Set(ByVal value As Control)
                If _innerControl IsNot Nothing Then Controls.Remove(_innerControl)
                _innerControl = value
                If value IsNot Nothing Then Controls.Add(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _innerControl Is Nothing Then Return
            AutoScrollMinSize = _innerControl.Size
            _innerControl.Dock = DockStyle.Fill
        End Sub
    End Class

End Namespace
