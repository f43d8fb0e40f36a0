' Stand-in for the PureComponents ActionSet library (a commercial ribbon control set that no
' registry serves): only the members that JaldaVia calls, written from those calls.
Imports PureComponents.ActionSet.Items

Namespace ActionSet.RibbonUI

    ''' <summary>
    ''' A main window's frame: caption with the application button, one header per tab, the active
    ''' tab's group panels, the ClientContainer, and the status bar at the bottom.
    ''' </summary>
    Public Class Ribbon
        Inherits RibbonForm

        Private Const HeaderHeight As Integer = 24
        Private ReadOnly headers As New FlowLayoutPanel
        Private ReadOnly applicationMenuButton As New System.Windows.Forms.Button
        Private _activeTab As RibbonTab

        Public Sub New()
            SuspendLayout()
            applicationMenuButton.Text = "Menu"
            applicationMenuButton.FlatStyle = FlatStyle.Flat
            AddHandler applicationMenuButton.Click, Sub() ApplicationButton.Show(applicationMenuButton)
            Controls.Add(applicationMenuButton)
            applicationMenuButton.BringToFront()
            Controls.Add(headers)
            Tabs = New RibbonCollection(Of RibbonTab)(AddressOf AddHeader)
            ApplicationButton = New RibbonApplicationButton(Me)
            Controls.Add(StatusBar.Strip)
            ResumeLayout(False)
        End Sub

        Public ReadOnly Property ApplicationButton As RibbonApplicationButton
        Public ReadOnly Property QuickAccessToolbar As New RibbonQuickAccessToolbar
        Public ReadOnly Property StatusBar As New RibbonStatusBar
        Public ReadOnly Property Tabs As RibbonCollection(Of RibbonTab)
        Public Property DropShadow As Boolean
        Public Property RibbonTabsHeight As Integer = 106

        Public Event ActiveTabChanged As EventHandler
        Public Event RibbonApplicationMenuItemClick As EventHandler(Of RibbonMenuItemEventArgs)
        Public Event RibbonApplicationMenuOptionsButtonClick As EventHandler
        Public Event RibbonApplicationMenuExitButtonClick As EventHandler

        Public Property ActiveTab As RibbonTab
            Get
                Return _activeTab
            End Get
            Set(ByVal value As RibbonTab)
                If value Is _activeTab Then Return
                _activeTab = value
                PerformLayout()
                RaiseEvent ActiveTabChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub AddHeader(ByVal tab As RibbonTab)
            Dim header As New System.Windows.Forms.Button
            header.Text = tab.Text
            header.AutoSize = True
            header.FlatStyle = FlatStyle.Flat
            AddHandler tab.TextChanged, Sub() header.Text = tab.Text
            AddHandler header.Click, Sub() ActiveTab = tab
            headers.Controls.Add(header)
            ' The first tab is shown from the start, as the designer leaves it.
            If _activeTab Is Nothing Then _activeTab = tab
            PerformLayout()
        End Sub

        Friend Sub OnApplicationMenuItemClick(ByVal item As RibbonMenuItem)
            RaiseEvent RibbonApplicationMenuItemClick(Me, New RibbonMenuItemEventArgs(item))
        End Sub

        Friend Sub OnApplicationMenuOptionsClick()
            RaiseEvent RibbonApplicationMenuOptionsButtonClick(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnApplicationMenuExitClick()
            RaiseEvent RibbonApplicationMenuExitButtonClick(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Function LayoutTop(ByVal top As Integer) As Integer
            applicationMenuButton.SetBounds(0, 0, 60, CaptionHeight)
            headers.SetBounds(0, top, Width, HeaderHeight)
            For Each tab As RibbonTab In Tabs
                tab.Visible = tab Is _activeTab
                tab.SetBounds(0, top + HeaderHeight, Width, RibbonTabsHeight)
            Next
            Return HeaderHeight + RibbonTabsHeight
        End Function

        Protected Overrides Function LayoutBottom() As Integer
            Dim strip As StatusStrip = StatusBar.Strip
            strip.SetBounds(0, Height - strip.Height, Width, strip.Height)
            Return strip.Height
        End Function
    End Class

    ''' <summary>The application menu: its entries, then Options (when visible) and Exit.</summary>
    Public Class RibbonApplicationButton
        Private ReadOnly owner As Ribbon
        Private openMenu As ContextMenuStrip

        Friend Sub New(ByVal owner As Ribbon)
            Me.owner = owner
        End Sub

        Public Property Icon As Image
        Public Property OptionsButtonVisible As Boolean
        Public Property RecentFilesText As String
        Public ReadOnly Property MenuItems As New List(Of RibbonMenuItem)

        Friend Function CreateMenu() As ContextMenuStrip
            Dim menu As ContextMenuStrip = RibbonMenuBuilder.CreateMenu(MenuItems, AddressOf owner.OnApplicationMenuItemClick)
            menu.Items.Add(New ToolStripSeparator)
            If OptionsButtonVisible Then menu.Items.Add("Options", Nothing, Sub() owner.OnApplicationMenuOptionsClick())
            menu.Items.Add("Exit", Nothing, Sub() owner.OnApplicationMenuExitClick())
            Return menu
        End Function

        Friend Sub Show(ByVal anchor As Control)
            openMenu = CreateMenu()
            openMenu.Show(anchor, New Point(0, anchor.Height))
        End Sub

        ''' <summary>Closes the application menu if it is open.</summary>
        Public Sub Hide()
            If openMenu IsNot Nothing Then openMenu.Close()
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property Text As String
    End Class

    ''' <summary>The status bar: its Text, then its items.</summary>
    Public Class RibbonStatusBar
        Friend ReadOnly Strip As New StatusStrip
        Private ReadOnly textLabel As New ToolStripStatusLabel

        Public Sub New()
            textLabel.Spring = True
            textLabel.TextAlign = ContentAlignment.MiddleLeft
            Strip.Items.Add(textLabel)
            Strip.ShowItemToolTips = True
            Items = New RibbonCollection(Of RibbonStatusBarButton)(Sub(item) Strip.Items.Add(item.Label))
        End Sub

        Public ReadOnly Property Items As RibbonCollection(Of RibbonStatusBarButton)

        Public Property Text As String
            Get
                Return textLabel.Text
            End Get
            Set(ByVal value As String)
                textLabel.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A status bar image whose tooltip is its ScreenTip's Description, following later changes.</summary>
    Public Class RibbonStatusBarButton
        Friend ReadOnly Label As New ToolStripStatusLabel
        Private _screenTip As Controls.ActionScreenTip

        Public Property Toggle As Boolean

        Public Property Image As Image
            Get
                Return Label.Image
            End Get
            Set(ByVal value As Image)
                Label.Image = value
            End Set
        End Property

        Public Property ScreenTip As Controls.ActionScreenTip
            Get
                Return _screenTip
            End Get
            Set(ByVal value As Controls.ActionScreenTip)
                If _screenTip IsNot Nothing Then RemoveHandler _screenTip.Changed, AddressOf ShowTip
                _screenTip = value
                If _screenTip IsNot Nothing Then AddHandler _screenTip.Changed, AddressOf ShowTip
                ShowTip(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowTip(ByVal sender As Object, ByVal e As EventArgs)
            Label.ToolTipText = If(_screenTip Is Nothing, Nothing, _screenTip.Description)
        End Sub
    End Class

End Namespace
