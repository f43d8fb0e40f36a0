' Main ribbon window that shows one cached tab view at a time in the main panel, opens modal
' dialogs from ribbon buttons and menus, and reflects the backup service state in the status bar.
' Tab views are created the first time their tab is shown and kept in fields, so switching back
' reuses the same control with its state. On load the form shows the dashboard, fills two
' drop-downs with sample entries, starts the service through the dashboard and sets the network
' tip. Events from the dashboard and the schedule view update the status bar and the selected
' ribbon tab.
Imports PureComponents.ActionSet.RibbonUI
Imports JaldaVia.UI.Base
Public Class Launch
    Inherits UI.Base.BaseForm

#Region " Interface Elements"
#Region " Buttons "
    Private DashboardWelcome As JaldaVia.UI.TabViews.Welcome = Nothing
    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive events from whatever instance is assigned
    ''' here. ActiveTabInterface assigns it, so OnServiceStart/OnServiceStop are only heard once the
    ''' Dashboard tab has been shown at least once.
    ''' </summary>
    Private WithEvents Dashboard As JaldaVia.UI.TabViews.Dashboard = Nothing
    Private StorageAccount As JaldaVia.UI.TabViews.StorageAccount = Nothing
    Private WithEvents BackupSchedule As JaldaVia.UI.TabViews.BackupSchedule = Nothing
    Private History As JaldaVia.UI.TabViews.History = Nothing
#End Region

#Region " Methods "

    ''' <summary>
    ''' Maps the exact caption of the active ribbon tab to a view. A caption that matches no Case
    ''' leaves the panel empty, because the panel is cleared before the match. Renaming a tab in the
    ''' designer breaks this mapping.
    ''' </summary>
    Private Sub ActiveTabInterface(ByVal ActiveTabText As String)

        ' Removing controls does not discard them. The fields still hold each view, so the next
        ' Add shows the same instance again.
        Me.RibbonPanelMain.Controls.Clear()

        Select Case ActiveTabText
            Case "Welcome"

                ' Lazy creation means a view costs nothing until its tab is first opened. Dock
                ' Fill makes the view fill the panel whatever its size.
                If Me.DashboardWelcome Is Nothing Then
                    Me.DashboardWelcome = New JaldaVia.UI.TabViews.Welcome
                    Me.DashboardWelcome.Location = New Point(0, 0)
                    Me.DashboardWelcome.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                Me.RibbonPanelMain.Controls.Add(Me.DashboardWelcome)

            Case "Dashboard"

                If Me.Dashboard Is Nothing Then
                    Me.Dashboard = New JaldaVia.UI.TabViews.Dashboard
                    Me.Dashboard.Location = New Point(0, 0)
                    Me.Dashboard.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                Me.RibbonPanelMain.Controls.Add(Me.Dashboard)

            Case "Storage Account"

                If Me.StorageAccount Is Nothing Then
                    Me.StorageAccount = New JaldaVia.UI.TabViews.StorageAccount
                    Me.StorageAccount.Location = New Point(0, 0)
                    Me.StorageAccount.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                Me.RibbonPanelMain.Controls.Add(Me.StorageAccount)

            Case "Backup Schedule"

                If Me.BackupSchedule Is Nothing Then
                    Me.BackupSchedule = New JaldaVia.UI.TabViews.BackupSchedule
                    Me.BackupSchedule.Location = New Point(0, 0)
                    Me.BackupSchedule.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                Me.RibbonPanelMain.Controls.Add(Me.BackupSchedule)

            Case "History"

                If Me.History Is Nothing Then
                    Me.History = New JaldaVia.UI.TabViews.History
                    Me.History.Location = New Point(0, 0)
                    Me.History.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                Me.RibbonPanelMain.Controls.Add(Me.History)

        End Select
    End Sub

    Private Sub LaunchOptionDialog()
        ' My.Forms returns the project's default instance, so each call reopens the same form
        ' object. ShowDialog blocks until the dialog closes.
        My.Forms.OptionDialog.ShowDialog()
    End Sub

    Private Sub LaunchBackupWizard()
        My.Forms.BackupWizard.ShowDialog()
    End Sub

    Private Sub LaunchRestoreWizard()
        My.Forms.RestoreWizard.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the same dialog as LaunchCreateS3Account, so the storage buttons and the Amazon S3
    ''' buttons lead to one form.
    ''' </summary>
    Private Sub LaunchCreateStorageAccount()
        My.Forms.CreateAmazonS3.ShowDialog()
    End Sub

    Private Sub LaunchCreateS3Account()
        My.Forms.CreateAmazonS3.ShowDialog()
    End Sub

#End Region

#Region " Events "


    ''' <summary>
    ''' Each tab change rebuilds the panel from the new tab's caption.
    ''' </summary>
    Private Sub RibbonForm_ActiveTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonForm.ActiveTabChanged
        ActiveTabInterface(RibbonForm.ActiveTab.Text)
    End Sub

    Private Sub RibbonForm_RibbonApplicationMenuExitButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonForm.RibbonApplicationMenuExitButtonClick
        ' Application.Exit closes all of the application's forms. The Close menu item at the
        ' handler below closes only this form.
        System.Windows.Forms.Application.Exit()
    End Sub

#End Region

#End Region

    Private Sub Launch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set window title
        Me.Text = Common.TitleApplication
        Me.RibbonForm.Text = Common.TitleApplication
        Me.RibbonForm.DropShadow = True
        'Set main Interface
        ActiveTabInterface("Dashboard")

        ' One variable is reused across both loops. Each pass assigns a fresh RibbonMenuItem, so
        ' every entry is a separate object.
        Dim DropDownItem As PureComponents.ActionSet.Items.RibbonMenuItem = Nothing

        ' Adds three sample entries that reuse the button's own image. No click handler is
        ' attached to them here. The items are appended, not replaced, so running Load again would
        ' add duplicates.
        For DropDownCount As Integer = 1 To 3
            DropDownItem = New PureComponents.ActionSet.Items.RibbonMenuItem
            DropDownItem.Text = "Sample Account " & DropDownCount.ToString
            DropDownItem.Description = "Select account to view data"
            DropDownItem.Image = Me.RibbonDropDownButtonS3Account.Image
            Me.RibbonDropDownButtonS3Account.MenuItems.Add(DropDownItem)
        Next

        For DropDownCount As Integer = 1 To 5
            DropDownItem = New PureComponents.ActionSet.Items.RibbonMenuItem
            DropDownItem.Text = "Backup Job " & DropDownCount.ToString
            DropDownItem.Description = "Select backup job to view data"
            DropDownItem.Image = Me.RibbonDropDownButton2.Image
            Me.RibbonDropDownButton2.MenuItems.Add(DropDownItem)
        Next

        ' This depends on the ActiveTabInterface("Dashboard") call above having created the
        ' dashboard. Moving this line before it would call StartService on Nothing. Because
        ' Dashboard is WithEvents and already assigned, the OnServiceStart handler can update the
        ' status bar from this call.
        Dashboard.StartService()

        ' The network state is read once at load and is not refreshed afterwards.
        If My.Computer.Network.IsAvailable Then
            Me.RibbonStatusBarButtonNetwork.ScreenTip.Description = "Network is available"
        Else
            Me.RibbonStatusBarButtonNetwork.ScreenTip.Description = "Network is not available"
        End If

    End Sub


    Private Sub RibbonForm_RibbonApplicationMenuOptionsButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonForm.RibbonApplicationMenuOptionsButtonClick
        LaunchOptionDialog()
    End Sub

    Private Sub RibbonDropDownButtonService_MenuItemClick(ByVal sender As Object, ByVal e As PureComponents.ActionSet.RibbonUI.RibbonMenuItemEventArgs) Handles RibbonDropDownButtonService.MenuItemClick
        ' Matches by object identity against the designer's menu items. Any other item in the
        ' drop-down does nothing.
        If e.MenuItem Is Me.RibbonMenuTopLevelItemStartService Then
            Dashboard.StartService()
        ElseIf e.MenuItem Is Me.RibbonMenuTopLevelItemStopService Then
            Dashboard.StopService()
        End If
    End Sub

    ''' <summary>
    ''' Two different menu items, the backup wizard item and the backup plan item, both open the
    ''' backup wizard.
    ''' </summary>
    Private Sub RibbonForm_RibbonApplicationMenuItemClick(ByVal sender As Object, ByVal e As PureComponents.ActionSet.RibbonUI.RibbonMenuItemEventArgs) Handles RibbonForm.RibbonApplicationMenuItemClick
        If e.MenuItem Is Me.RibbonMenuTopLevelItemClose Then
            Me.Close()
        ElseIf e.MenuItem Is Me.RibbonMenuItemLaunchBackupWizard Then
            LaunchBackupWizard()
        ElseIf e.MenuItem Is Me.RibbonMenuItemLaunchRestoreWizard Then
            LaunchRestoreWizard()
        ElseIf e.MenuItem Is Me.RibbonMenuItemCreateStorage Then
            LaunchCreateStorageAccount()
        ElseIf e.MenuItem Is Me.RibbonMenuItemBackupPlan Then
            LaunchBackupWizard()
        End If
    End Sub

#Region " Wizard Buttons "

    Private Sub RibbonButtonRestoreWizard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButtonRestoreWizard.Click
        LaunchRestoreWizard()
    End Sub

    Private Sub RibbonButtonBackupWizard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButtonBackupWizard.Click
        LaunchBackupWizard()
    End Sub

    Private Sub RibbonButtonRestoreWizard2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButtonRestoreWizard2.Click
        LaunchRestoreWizard()
    End Sub

    Private Sub RibbonButtonBackupWizard2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButtonBackupWizard2.Click
        LaunchBackupWizard()
    End Sub

#End Region

#Region " Storage Buttons "

    Private Sub RibbonButtonStorageAccount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButtonStorageAccount.Click
        LaunchCreateStorageAccount()
    End Sub

    Private Sub RibbonButtonStorageAccount2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButtonStorageAccount2.Click
        LaunchCreateStorageAccount()
    End Sub

    Private Sub RibbonButtonAmazonS3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButtonAmazonS3.Click
        LaunchCreateS3Account()
    End Sub

#End Region

#Region " Storage Groups"

    ' This storage event will start the ribbon menu action for Storage Account
    Private Sub RibbonGroupPanelStorage_DialogLauncherClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonGroupPanelStorage.DialogLauncherClick
        LaunchCreateStorageAccount()
    End Sub

    ' This amazons3 event will start the ribbon menu action for Amazon S3
    Private Sub RibbonGroupPanelAmazonS3_DialogLauncherClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonGroupPanelAmazonS3.DialogLauncherClick
        LaunchCreateS3Account()
    End Sub

#End Region


    ''' <summary>
    ''' Fires when the dashboard raises it, for example after the StartService calls in Load and in
    ''' the service menu. The icon and tip are changed together so they stay consistent.
    ''' </summary>
    Private Sub Dashboard_OnServiceStart() Handles Dashboard.OnServiceStart
        Me.RibbonStatusBarButtonService.Image = My.Resources.ServiceUp16
        Me.RibbonStatusBarButtonService.ScreenTip.Description = "Backup service running"
    End Sub

    Private Sub Dashboard_OnServiceStop() Handles Dashboard.OnServiceStop
        Me.RibbonStatusBarButtonService.Image = My.Resources.ServiceDown16
        Me.RibbonStatusBarButtonService.ScreenTip.Description = "Backup service stopped"
    End Sub


    ''' <summary>
    ''' Only the ribbon selection is set here. The History view is put in the panel by
    ''' ActiveTabInterface, which maps by the tab caption "History".
    ''' </summary>
    Private Sub BackupSchedule_OnShowBackupHistory() Handles BackupSchedule.OnShowBackupHistory
        Me.RibbonForm.ActiveTab = Me.RibbonTabHistory
    End Sub
End Class
