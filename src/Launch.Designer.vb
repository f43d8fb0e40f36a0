<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Launch
    Inherits JaldaVia.UI.Base.BaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Launch))
        Dim RibbonGroupPanelStorage_DialogLauncherScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonGroupPanelDashboard_DialogLauncherScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim ActionScreenTip2 As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonButtonDashboardRefresh_ScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonGroupPanelWizard_DialogLauncherScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonGroupPanelAmazonS3_DialogLauncherScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonGroupPanelManageAccount_DialogLauncherScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonGroupPanelBackup_DialogLauncherScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonGroupPanel1_DialogLauncherScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonGroupPanelHistory_DialogLauncherScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonStatusBarButtonNetwork_ScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Dim RibbonStatusBarButtonService_ScreenTip As PureComponents.ActionSet.Controls.ActionScreenTip = New PureComponents.ActionSet.Controls.ActionScreenTip
        Me.RibbonForm = New PureComponents.ActionSet.RibbonUI.Ribbon
        Me.RibbonMenuTopLevelItemSetup = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuItemCreateStorage = New PureComponents.ActionSet.Items.RibbonMenuItem
        Me.RibbonMenuItemBackupPlan = New PureComponents.ActionSet.Items.RibbonMenuItem
        Me.RibbonMenuTopLevelItemStorage = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuItem3 = New PureComponents.ActionSet.Items.RibbonMenuItem
        Me.RibbonMenuItem4 = New PureComponents.ActionSet.Items.RibbonMenuItem
        Me.RibbonMenuTopLevelItemWizard = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuItemLaunchBackupWizard = New PureComponents.ActionSet.Items.RibbonMenuItem
        Me.RibbonMenuItemLaunchRestoreWizard = New PureComponents.ActionSet.Items.RibbonMenuItem
        Me.RibbonMenuSeparator1 = New PureComponents.ActionSet.Items.RibbonMenuSeparator
        Me.RibbonMenuTopLevelItemClose = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonScrollablePanelMain = New PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
        Me.RibbonPanelMain = New PureComponents.ActionSet.RibbonUI.RibbonPanel
        Me.RibbonTabDashboard = New PureComponents.ActionSet.RibbonUI.RibbonTab
        Me.RibbonGroupPanelStorage = New PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
        Me.RibbonButtonStorageAccount = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonAmazonS3 = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonGroupPanelDashboard = New PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
        Me.RibbonDropDownButtonService = New PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
        Me.RibbonMenuTopLevelItemStartService = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuTopLevelItemStopService = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonButtonDashboardRefresh = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonGroupPanelWizard = New PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
        Me.RibbonButtonRestoreWizard = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonBackupWizard = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonTabStorageAccount = New PureComponents.ActionSet.RibbonUI.RibbonTab
        Me.RibbonGroupPanelAmazonS3 = New PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
        Me.RibbonButtonStorageAccount2 = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonDefaultAccount = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonDropDownButtonS3Account = New PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
        Me.RibbonGroupPanelManageAccount = New PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
        Me.RibbonButtonRestore = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonDownload = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonSync = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonAccountRefresh = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonDelete = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonTabBackup = New PureComponents.ActionSet.RibbonUI.RibbonTab
        Me.RibbonGroupPanelBackup = New PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
        Me.RibbonButton1 = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonRestoreWizard2 = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonBackupWizard2 = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonTabHistory = New PureComponents.ActionSet.RibbonUI.RibbonTab
        Me.RibbonGroupPanel1 = New PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
        Me.RibbonDropDownButton1 = New PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
        Me.RibbonMenuTopLevelItem5 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuTopLevelItem6 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuTopLevelItem7 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuTopLevelItem8 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuTopLevelItem9 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonDropDownButton3 = New PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
        Me.RibbonMenuTopLevelItem4 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuTopLevelItem1 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuTopLevelItem2 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonMenuTopLevelItem3 = New PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
        Me.RibbonDropDownButton2 = New PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
        Me.RibbonGroupPanelHistory = New PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
        Me.RibbonButtonRefreshHistory = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonButtonDeleteHistory = New PureComponents.ActionSet.RibbonUI.RibbonButton
        Me.RibbonStatusBarButtonNetwork = New PureComponents.ActionSet.RibbonUI.RibbonStatusBarButton
        Me.RibbonStatusBarButtonService = New PureComponents.ActionSet.RibbonUI.RibbonStatusBarButton
        CType(Me.RibbonForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonForm.SuspendLayout()
        CType(Me.RibbonScrollablePanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonTabDashboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonTabDashboard.SuspendLayout()
        CType(Me.RibbonGroupPanelStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonGroupPanelStorage.SuspendLayout()
        CType(Me.RibbonGroupPanelDashboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonGroupPanelDashboard.SuspendLayout()
        CType(Me.RibbonGroupPanelWizard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonGroupPanelWizard.SuspendLayout()
        CType(Me.RibbonTabStorageAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonTabStorageAccount.SuspendLayout()
        CType(Me.RibbonGroupPanelAmazonS3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonGroupPanelAmazonS3.SuspendLayout()
        CType(Me.RibbonGroupPanelManageAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonGroupPanelManageAccount.SuspendLayout()
        CType(Me.RibbonTabBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonTabBackup.SuspendLayout()
        CType(Me.RibbonGroupPanelBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonGroupPanelBackup.SuspendLayout()
        CType(Me.RibbonTabHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonTabHistory.SuspendLayout()
        CType(Me.RibbonGroupPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonGroupPanel1.SuspendLayout()
        CType(Me.RibbonGroupPanelHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonGroupPanelHistory.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonForm
        '
        Me.RibbonForm.ApplicationButton.Icon = CType(resources.GetObject("RibbonForm.ApplicationButton.Icon"), System.Drawing.Image)
        Me.RibbonForm.ApplicationButton.MenuItems.Add(Me.RibbonMenuTopLevelItemSetup)
        Me.RibbonForm.ApplicationButton.MenuItems.Add(Me.RibbonMenuTopLevelItemStorage)
        Me.RibbonForm.ApplicationButton.MenuItems.Add(Me.RibbonMenuTopLevelItemWizard)
        Me.RibbonForm.ApplicationButton.MenuItems.Add(Me.RibbonMenuSeparator1)
        Me.RibbonForm.ApplicationButton.MenuItems.Add(Me.RibbonMenuTopLevelItemClose)
        Me.RibbonForm.ApplicationButton.OptionsButtonVisible = True
        Me.RibbonForm.ApplicationButton.RecentFilesText = ""
        Me.RibbonForm.ClientContainer = Me.RibbonScrollablePanelMain
        Me.RibbonForm.Controls.Add(Me.RibbonScrollablePanelMain)
        Me.RibbonForm.Controls.Add(Me.RibbonTabDashboard)
        Me.RibbonForm.Controls.Add(Me.RibbonTabStorageAccount)
        Me.RibbonForm.Controls.Add(Me.RibbonTabBackup)
        Me.RibbonForm.Controls.Add(Me.RibbonTabHistory)
        Me.RibbonForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonForm.DropShadow = False
        Me.RibbonForm.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.FormBackgroundColorful
        Me.RibbonForm.Location = New System.Drawing.Point(0, 0)
        Me.RibbonForm.MinimumSize = New System.Drawing.Size(480, 480)
        Me.RibbonForm.Name = "RibbonForm"
        Me.RibbonForm.QuickAccessToolbar.Text = ""
        Me.RibbonForm.RibbonTabsHeight = 106
        Me.RibbonForm.Size = New System.Drawing.Size(800, 600)
        Me.RibbonForm.StatusBar.Items.Add(Me.RibbonStatusBarButtonNetwork)
        Me.RibbonForm.StatusBar.Items.Add(Me.RibbonStatusBarButtonService)
        Me.RibbonForm.StatusBar.Text = "Ready"
        Me.RibbonForm.TabIndex = 0
        Me.RibbonForm.Tabs.Add(Me.RibbonTabDashboard)
        Me.RibbonForm.Tabs.Add(Me.RibbonTabStorageAccount)
        Me.RibbonForm.Tabs.Add(Me.RibbonTabBackup)
        Me.RibbonForm.Tabs.Add(Me.RibbonTabHistory)
        Me.RibbonForm.Text = ""
        '
        'RibbonMenuTopLevelItemSetup
        '
        Me.RibbonMenuTopLevelItemSetup.Description = "Setup online backup"
        Me.RibbonMenuTopLevelItemSetup.Image = CType(resources.GetObject("RibbonMenuTopLevelItemSetup.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItemSetup.Subitems.Add(Me.RibbonMenuItemCreateStorage)
        Me.RibbonMenuTopLevelItemSetup.Subitems.Add(Me.RibbonMenuItemBackupPlan)
        Me.RibbonMenuTopLevelItemSetup.Text = "Setup"
        '
        'RibbonMenuItemCreateStorage
        '
        Me.RibbonMenuItemCreateStorage.Description = "Create backup storage account, use your Amazon S3 account"
        Me.RibbonMenuItemCreateStorage.Image = CType(resources.GetObject("RibbonMenuItemCreateStorage.Image"), System.Drawing.Image)
        Me.RibbonMenuItemCreateStorage.Text = "Create Storage account"
        '
        'RibbonMenuItemBackupPlan
        '
        Me.RibbonMenuItemBackupPlan.Description = "Create backup plan to start your online backup today"
        Me.RibbonMenuItemBackupPlan.Image = CType(resources.GetObject("RibbonMenuItemBackupPlan.Image"), System.Drawing.Image)
        Me.RibbonMenuItemBackupPlan.Text = "Setup Backup plan"
        '
        'RibbonMenuTopLevelItemStorage
        '
        Me.RibbonMenuTopLevelItemStorage.Description = "Create online storage accont"
        Me.RibbonMenuTopLevelItemStorage.Image = CType(resources.GetObject("RibbonMenuTopLevelItemStorage.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItemStorage.Subitems.Add(Me.RibbonMenuItem3)
        Me.RibbonMenuTopLevelItemStorage.Subitems.Add(Me.RibbonMenuItem4)
        Me.RibbonMenuTopLevelItemStorage.Text = "Storage"
        '
        'RibbonMenuItem3
        '
        Me.RibbonMenuItem3.Description = "Create Amazon S3 Account"
        Me.RibbonMenuItem3.Image = CType(resources.GetObject("RibbonMenuItem3.Image"), System.Drawing.Image)
        Me.RibbonMenuItem3.Text = "Amazon S3 Account"
        '
        'RibbonMenuItem4
        '
        Me.RibbonMenuItem4.Description = "View Default storage account"
        Me.RibbonMenuItem4.Image = CType(resources.GetObject("RibbonMenuItem4.Image"), System.Drawing.Image)
        Me.RibbonMenuItem4.Text = "Default Account"
        '
        'RibbonMenuTopLevelItemWizard
        '
        Me.RibbonMenuTopLevelItemWizard.Description = "Simple wizard to backup or restore data"
        Me.RibbonMenuTopLevelItemWizard.Image = CType(resources.GetObject("RibbonMenuTopLevelItemWizard.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItemWizard.Subitems.Add(Me.RibbonMenuItemLaunchBackupWizard)
        Me.RibbonMenuTopLevelItemWizard.Subitems.Add(Me.RibbonMenuItemLaunchRestoreWizard)
        Me.RibbonMenuTopLevelItemWizard.Text = "Wizard"
        '
        'RibbonMenuItemLaunchBackupWizard
        '
        Me.RibbonMenuItemLaunchBackupWizard.Description = "Backup your data"
        Me.RibbonMenuItemLaunchBackupWizard.Image = CType(resources.GetObject("RibbonMenuItemLaunchBackupWizard.Image"), System.Drawing.Image)
        Me.RibbonMenuItemLaunchBackupWizard.Text = "Backup Wizard"
        '
        'RibbonMenuItemLaunchRestoreWizard
        '
        Me.RibbonMenuItemLaunchRestoreWizard.Description = "Restore your data"
        Me.RibbonMenuItemLaunchRestoreWizard.Image = CType(resources.GetObject("RibbonMenuItemLaunchRestoreWizard.Image"), System.Drawing.Image)
        Me.RibbonMenuItemLaunchRestoreWizard.Text = "Restore Wizard"
        '
        'RibbonMenuTopLevelItemClose
        '
        Me.RibbonMenuTopLevelItemClose.Description = "Close application"
        Me.RibbonMenuTopLevelItemClose.Image = CType(resources.GetObject("RibbonMenuTopLevelItemClose.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItemClose.Text = "Close"
        '
        'RibbonScrollablePanelMain
        '
        Me.RibbonScrollablePanelMain.BackColor = System.Drawing.Color.Transparent
        Me.RibbonScrollablePanelMain.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.FormBackgroundColorful
        Me.RibbonScrollablePanelMain.InnerControl = Me.RibbonPanelMain
        Me.RibbonScrollablePanelMain.Location = New System.Drawing.Point(1, 163)
        Me.RibbonScrollablePanelMain.Name = "RibbonScrollablePanelMain"
        Me.RibbonScrollablePanelMain.Size = New System.Drawing.Size(797, 415)
        Me.RibbonScrollablePanelMain.TabIndex = 7
        '
        'RibbonPanelMain
        '
        Me.RibbonPanelMain.BackColor = System.Drawing.Color.Transparent
        Me.RibbonPanelMain.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.FormBackgroundColorful
        Me.RibbonPanelMain.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanelMain.Name = "RibbonPanelMain"
        Me.RibbonPanelMain.Size = New System.Drawing.Size(797, 415)
        Me.RibbonPanelMain.TabIndex = 0
        '
        'RibbonTabDashboard
        '
        Me.RibbonTabDashboard.Controls.Add(Me.RibbonGroupPanelStorage)
        Me.RibbonTabDashboard.Controls.Add(Me.RibbonGroupPanelDashboard)
        Me.RibbonTabDashboard.Controls.Add(Me.RibbonGroupPanelWizard)
        Me.RibbonTabDashboard.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonTabDashboard.Name = "RibbonTabDashboard"
        Me.RibbonTabDashboard.TabIndex = 5
        Me.RibbonTabDashboard.Text = "Dashboard"
        '
        'RibbonGroupPanelStorage
        '
        Me.RibbonGroupPanelStorage.Controls.Add(Me.RibbonButtonStorageAccount)
        Me.RibbonGroupPanelStorage.Controls.Add(Me.RibbonButtonAmazonS3)
        Me.RibbonGroupPanelStorage.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonGroupPanelStorage.DialogLauncherScreenTip = RibbonGroupPanelStorage_DialogLauncherScreenTip
        Me.RibbonGroupPanelStorage.Location = New System.Drawing.Point(3, 3)
        Me.RibbonGroupPanelStorage.Name = "RibbonGroupPanelStorage"
        Me.RibbonGroupPanelStorage.Size = New System.Drawing.Size(136, 99)
        Me.RibbonGroupPanelStorage.TabIndex = 2
        Me.RibbonGroupPanelStorage.Text = "Storage"
        '
        'RibbonButtonStorageAccount
        '
        Me.RibbonButtonStorageAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonStorageAccount.Image = CType(resources.GetObject("RibbonButtonStorageAccount.Image"), System.Drawing.Image)
        Me.RibbonButtonStorageAccount.Location = New System.Drawing.Point(3, 3)
        Me.RibbonButtonStorageAccount.Name = "RibbonButtonStorageAccount"
        Me.RibbonButtonStorageAccount.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonStorageAccount.TabIndex = 2
        Me.RibbonButtonStorageAccount.Text = "Storage Account"
        '
        'RibbonButtonAmazonS3
        '
        Me.RibbonButtonAmazonS3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonAmazonS3.Image = CType(resources.GetObject("RibbonButtonAmazonS3.Image"), System.Drawing.Image)
        Me.RibbonButtonAmazonS3.Location = New System.Drawing.Point(67, 3)
        Me.RibbonButtonAmazonS3.Name = "RibbonButtonAmazonS3"
        Me.RibbonButtonAmazonS3.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonAmazonS3.TabIndex = 3
        Me.RibbonButtonAmazonS3.Text = "Amazon S3"
        '
        'RibbonGroupPanelDashboard
        '
        Me.RibbonGroupPanelDashboard.Controls.Add(Me.RibbonDropDownButtonService)
        Me.RibbonGroupPanelDashboard.Controls.Add(Me.RibbonButtonDashboardRefresh)
        Me.RibbonGroupPanelDashboard.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonGroupPanelDashboard.DialogLauncherScreenTip = RibbonGroupPanelDashboard_DialogLauncherScreenTip
        Me.RibbonGroupPanelDashboard.Location = New System.Drawing.Point(142, 3)
        Me.RibbonGroupPanelDashboard.Name = "RibbonGroupPanelDashboard"
        Me.RibbonGroupPanelDashboard.ShowDialogLauncher = False
        Me.RibbonGroupPanelDashboard.Size = New System.Drawing.Size(136, 99)
        Me.RibbonGroupPanelDashboard.TabIndex = 6
        Me.RibbonGroupPanelDashboard.Tag = ""
        Me.RibbonGroupPanelDashboard.Text = "Dashboard"
        '
        'RibbonDropDownButtonService
        '
        Me.RibbonDropDownButtonService.AssociatedMenu = Nothing
        Me.RibbonDropDownButtonService.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonDropDownButtonService.Image = CType(resources.GetObject("RibbonDropDownButtonService.Image"), System.Drawing.Image)
        Me.RibbonDropDownButtonService.Location = New System.Drawing.Point(3, 3)
        Me.RibbonDropDownButtonService.MenuItems.Add(Me.RibbonMenuTopLevelItemStartService)
        Me.RibbonDropDownButtonService.MenuItems.Add(Me.RibbonMenuTopLevelItemStopService)
        Me.RibbonDropDownButtonService.Name = "RibbonDropDownButtonService"
        ActionScreenTip2.Active = True
        ActionScreenTip2.Description = "Backup Job service is required to run scheduled backup jobs, this service can be" & _
            " stopped or started."
        ActionScreenTip2.Image = CType(resources.GetObject("ActionScreenTip2.Image"), System.Drawing.Image)
        ActionScreenTip2.Text = "Start or Stop Backup Job service"
        Me.RibbonDropDownButtonService.ScreenTip = ActionScreenTip2
        Me.RibbonDropDownButtonService.Size = New System.Drawing.Size(64, 78)
        Me.RibbonDropDownButtonService.TabIndex = 7
        Me.RibbonDropDownButtonService.Text = "Backup Service"
        '
        'RibbonMenuTopLevelItemStartService
        '
        Me.RibbonMenuTopLevelItemStartService.Description = "Start backup service, this service is required to run backup jobs."
        Me.RibbonMenuTopLevelItemStartService.Image = CType(resources.GetObject("RibbonMenuTopLevelItemStartService.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItemStartService.Text = "Start Service"
        '
        'RibbonMenuTopLevelItemStopService
        '
        Me.RibbonMenuTopLevelItemStopService.Description = "Stop backup service, backup scheduled jobs will not run."
        Me.RibbonMenuTopLevelItemStopService.Image = CType(resources.GetObject("RibbonMenuTopLevelItemStopService.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItemStopService.Text = "Stop Service"
        '
        'RibbonButtonDashboardRefresh
        '
        Me.RibbonButtonDashboardRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonDashboardRefresh.Image = CType(resources.GetObject("RibbonButtonDashboardRefresh.Image"), System.Drawing.Image)
        Me.RibbonButtonDashboardRefresh.Location = New System.Drawing.Point(67, 3)
        Me.RibbonButtonDashboardRefresh.Name = "RibbonButtonDashboardRefresh"
        RibbonButtonDashboardRefresh_ScreenTip.Active = True
        RibbonButtonDashboardRefresh_ScreenTip.Description = "Some ScreenTip description, further informing about the action."
        RibbonButtonDashboardRefresh_ScreenTip.Image = Nothing
        RibbonButtonDashboardRefresh_ScreenTip.Text = "ScreenTip"
        Me.RibbonButtonDashboardRefresh.ScreenTip = RibbonButtonDashboardRefresh_ScreenTip
        Me.RibbonButtonDashboardRefresh.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonDashboardRefresh.TabIndex = 6
        Me.RibbonButtonDashboardRefresh.Text = "Refresh Dashboard"
        '
        'RibbonGroupPanelWizard
        '
        Me.RibbonGroupPanelWizard.Controls.Add(Me.RibbonButtonRestoreWizard)
        Me.RibbonGroupPanelWizard.Controls.Add(Me.RibbonButtonBackupWizard)
        Me.RibbonGroupPanelWizard.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonGroupPanelWizard.DialogLauncherScreenTip = RibbonGroupPanelWizard_DialogLauncherScreenTip
        Me.RibbonGroupPanelWizard.Location = New System.Drawing.Point(281, 3)
        Me.RibbonGroupPanelWizard.Name = "RibbonGroupPanelWizard"
        Me.RibbonGroupPanelWizard.ShowDialogLauncher = False
        Me.RibbonGroupPanelWizard.Size = New System.Drawing.Size(136, 99)
        Me.RibbonGroupPanelWizard.TabIndex = 3
        Me.RibbonGroupPanelWizard.Text = "Wizard"
        '
        'RibbonButtonRestoreWizard
        '
        Me.RibbonButtonRestoreWizard.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonRestoreWizard.Image = CType(resources.GetObject("RibbonButtonRestoreWizard.Image"), System.Drawing.Image)
        Me.RibbonButtonRestoreWizard.Location = New System.Drawing.Point(3, 3)
        Me.RibbonButtonRestoreWizard.Name = "RibbonButtonRestoreWizard"
        Me.RibbonButtonRestoreWizard.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonRestoreWizard.TabIndex = 4
        Me.RibbonButtonRestoreWizard.Text = "Restore Wizard"
        '
        'RibbonButtonBackupWizard
        '
        Me.RibbonButtonBackupWizard.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonBackupWizard.Image = CType(resources.GetObject("RibbonButtonBackupWizard.Image"), System.Drawing.Image)
        Me.RibbonButtonBackupWizard.Location = New System.Drawing.Point(67, 3)
        Me.RibbonButtonBackupWizard.Name = "RibbonButtonBackupWizard"
        Me.RibbonButtonBackupWizard.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonBackupWizard.TabIndex = 3
        Me.RibbonButtonBackupWizard.Text = "Backup Wizard"
        '
        'RibbonTabStorageAccount
        '
        Me.RibbonTabStorageAccount.Controls.Add(Me.RibbonGroupPanelAmazonS3)
        Me.RibbonTabStorageAccount.Controls.Add(Me.RibbonGroupPanelManageAccount)
        Me.RibbonTabStorageAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonTabStorageAccount.Name = "RibbonTabStorageAccount"
        Me.RibbonTabStorageAccount.TabIndex = 11
        Me.RibbonTabStorageAccount.Text = "Storage Account"
        '
        'RibbonGroupPanelAmazonS3
        '
        Me.RibbonGroupPanelAmazonS3.Controls.Add(Me.RibbonButtonStorageAccount2)
        Me.RibbonGroupPanelAmazonS3.Controls.Add(Me.RibbonButtonDefaultAccount)
        Me.RibbonGroupPanelAmazonS3.Controls.Add(Me.RibbonDropDownButtonS3Account)
        Me.RibbonGroupPanelAmazonS3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonGroupPanelAmazonS3.DialogLauncherScreenTip = RibbonGroupPanelAmazonS3_DialogLauncherScreenTip
        Me.RibbonGroupPanelAmazonS3.Location = New System.Drawing.Point(11, 3)
        Me.RibbonGroupPanelAmazonS3.Name = "RibbonGroupPanelAmazonS3"
        Me.RibbonGroupPanelAmazonS3.Size = New System.Drawing.Size(200, 99)
        Me.RibbonGroupPanelAmazonS3.TabIndex = 3
        Me.RibbonGroupPanelAmazonS3.Text = "Storage Account"
        '
        'RibbonButtonStorageAccount2
        '
        Me.RibbonButtonStorageAccount2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonStorageAccount2.Image = CType(resources.GetObject("RibbonButtonStorageAccount2.Image"), System.Drawing.Image)
        Me.RibbonButtonStorageAccount2.Location = New System.Drawing.Point(3, 3)
        Me.RibbonButtonStorageAccount2.Name = "RibbonButtonStorageAccount2"
        Me.RibbonButtonStorageAccount2.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonStorageAccount2.TabIndex = 4
        Me.RibbonButtonStorageAccount2.Text = "Storage Account"
        '
        'RibbonButtonDefaultAccount
        '
        Me.RibbonButtonDefaultAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonDefaultAccount.Image = CType(resources.GetObject("RibbonButtonDefaultAccount.Image"), System.Drawing.Image)
        Me.RibbonButtonDefaultAccount.Location = New System.Drawing.Point(67, 3)
        Me.RibbonButtonDefaultAccount.Name = "RibbonButtonDefaultAccount"
        Me.RibbonButtonDefaultAccount.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonDefaultAccount.TabIndex = 2
        Me.RibbonButtonDefaultAccount.Text = "Default Account"
        '
        'RibbonDropDownButtonS3Account
        '
        Me.RibbonDropDownButtonS3Account.AssociatedMenu = Nothing
        Me.RibbonDropDownButtonS3Account.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonDropDownButtonS3Account.Image = CType(resources.GetObject("RibbonDropDownButtonS3Account.Image"), System.Drawing.Image)
        Me.RibbonDropDownButtonS3Account.Location = New System.Drawing.Point(131, 3)
        Me.RibbonDropDownButtonS3Account.Name = "RibbonDropDownButtonS3Account"
        Me.RibbonDropDownButtonS3Account.Size = New System.Drawing.Size(64, 78)
        Me.RibbonDropDownButtonS3Account.TabIndex = 3
        Me.RibbonDropDownButtonS3Account.Text = "Amazon S3"
        '
        'RibbonGroupPanelManageAccount
        '
        Me.RibbonGroupPanelManageAccount.Controls.Add(Me.RibbonButtonRestore)
        Me.RibbonGroupPanelManageAccount.Controls.Add(Me.RibbonButtonDownload)
        Me.RibbonGroupPanelManageAccount.Controls.Add(Me.RibbonButtonSync)
        Me.RibbonGroupPanelManageAccount.Controls.Add(Me.RibbonButtonAccountRefresh)
        Me.RibbonGroupPanelManageAccount.Controls.Add(Me.RibbonButtonDelete)
        Me.RibbonGroupPanelManageAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonGroupPanelManageAccount.DialogLauncherScreenTip = RibbonGroupPanelManageAccount_DialogLauncherScreenTip
        Me.RibbonGroupPanelManageAccount.FillLayout = True
        Me.RibbonGroupPanelManageAccount.Location = New System.Drawing.Point(0, 0)
        Me.RibbonGroupPanelManageAccount.Name = "RibbonGroupPanelManageAccount"
        Me.RibbonGroupPanelManageAccount.ShowDialogLauncher = False
        Me.RibbonGroupPanelManageAccount.Size = New System.Drawing.Size(331, 99)
        Me.RibbonGroupPanelManageAccount.TabIndex = 15
        Me.RibbonGroupPanelManageAccount.Text = "Manage Account"
        '
        'RibbonButtonRestore
        '
        Me.RibbonButtonRestore.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonRestore.Image = CType(resources.GetObject("RibbonButtonRestore.Image"), System.Drawing.Image)
        Me.RibbonButtonRestore.Location = New System.Drawing.Point(3, 3)
        Me.RibbonButtonRestore.Name = "RibbonButtonRestore"
        Me.RibbonButtonRestore.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonRestore.TabIndex = 8
        Me.RibbonButtonRestore.Text = "Restore"
        '
        'RibbonButtonDownload
        '
        Me.RibbonButtonDownload.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonDownload.Image = CType(resources.GetObject("RibbonButtonDownload.Image"), System.Drawing.Image)
        Me.RibbonButtonDownload.Location = New System.Drawing.Point(67, 3)
        Me.RibbonButtonDownload.Name = "RibbonButtonDownload"
        Me.RibbonButtonDownload.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonDownload.TabIndex = 7
        Me.RibbonButtonDownload.Text = "Download"
        '
        'RibbonButtonSync
        '
        Me.RibbonButtonSync.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonSync.Image = CType(resources.GetObject("RibbonButtonSync.Image"), System.Drawing.Image)
        Me.RibbonButtonSync.Location = New System.Drawing.Point(131, 3)
        Me.RibbonButtonSync.Name = "RibbonButtonSync"
        Me.RibbonButtonSync.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonSync.TabIndex = 6
        Me.RibbonButtonSync.Text = "Sync"
        '
        'RibbonButtonAccountRefresh
        '
        Me.RibbonButtonAccountRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonAccountRefresh.Image = CType(resources.GetObject("RibbonButtonAccountRefresh.Image"), System.Drawing.Image)
        Me.RibbonButtonAccountRefresh.Location = New System.Drawing.Point(195, 3)
        Me.RibbonButtonAccountRefresh.Name = "RibbonButtonAccountRefresh"
        Me.RibbonButtonAccountRefresh.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonAccountRefresh.TabIndex = 4
        Me.RibbonButtonAccountRefresh.Text = "Refresh"
        '
        'RibbonButtonDelete
        '
        Me.RibbonButtonDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonDelete.Image = CType(resources.GetObject("RibbonButtonDelete.Image"), System.Drawing.Image)
        Me.RibbonButtonDelete.Location = New System.Drawing.Point(259, 3)
        Me.RibbonButtonDelete.Name = "RibbonButtonDelete"
        Me.RibbonButtonDelete.Size = New System.Drawing.Size(68, 78)
        Me.RibbonButtonDelete.TabIndex = 5
        Me.RibbonButtonDelete.Text = "Delete"
        '
        'RibbonTabBackup
        '
        Me.RibbonTabBackup.Controls.Add(Me.RibbonGroupPanelBackup)
        Me.RibbonTabBackup.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonTabBackup.Name = "RibbonTabBackup"
        Me.RibbonTabBackup.TabIndex = 9
        Me.RibbonTabBackup.Text = "Backup Schedule"
        '
        'RibbonGroupPanelBackup
        '
        Me.RibbonGroupPanelBackup.Controls.Add(Me.RibbonButton1)
        Me.RibbonGroupPanelBackup.Controls.Add(Me.RibbonButtonRestoreWizard2)
        Me.RibbonGroupPanelBackup.Controls.Add(Me.RibbonButtonBackupWizard2)
        Me.RibbonGroupPanelBackup.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonGroupPanelBackup.DialogLauncherScreenTip = RibbonGroupPanelBackup_DialogLauncherScreenTip
        Me.RibbonGroupPanelBackup.Location = New System.Drawing.Point(11, 3)
        Me.RibbonGroupPanelBackup.Name = "RibbonGroupPanelBackup"
        Me.RibbonGroupPanelBackup.ShowDialogLauncher = False
        Me.RibbonGroupPanelBackup.Size = New System.Drawing.Size(200, 99)
        Me.RibbonGroupPanelBackup.TabIndex = 4
        Me.RibbonGroupPanelBackup.Text = "Backup"
        '
        'RibbonButton1
        '
        Me.RibbonButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButton1.Image = CType(resources.GetObject("RibbonButton1.Image"), System.Drawing.Image)
        Me.RibbonButton1.Location = New System.Drawing.Point(3, 3)
        Me.RibbonButton1.Name = "RibbonButton1"
        Me.RibbonButton1.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButton1.TabIndex = 5
        Me.RibbonButton1.Text = "Refresh"
        '
        'RibbonButtonRestoreWizard2
        '
        Me.RibbonButtonRestoreWizard2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonRestoreWizard2.Image = CType(resources.GetObject("RibbonButtonRestoreWizard2.Image"), System.Drawing.Image)
        Me.RibbonButtonRestoreWizard2.Location = New System.Drawing.Point(67, 3)
        Me.RibbonButtonRestoreWizard2.Name = "RibbonButtonRestoreWizard2"
        Me.RibbonButtonRestoreWizard2.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonRestoreWizard2.TabIndex = 4
        Me.RibbonButtonRestoreWizard2.Text = "Restore Wizard"
        '
        'RibbonButtonBackupWizard2
        '
        Me.RibbonButtonBackupWizard2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonBackupWizard2.Image = CType(resources.GetObject("RibbonButtonBackupWizard2.Image"), System.Drawing.Image)
        Me.RibbonButtonBackupWizard2.Location = New System.Drawing.Point(131, 3)
        Me.RibbonButtonBackupWizard2.Name = "RibbonButtonBackupWizard2"
        Me.RibbonButtonBackupWizard2.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonBackupWizard2.TabIndex = 3
        Me.RibbonButtonBackupWizard2.Text = "Backup Wizard"
        '
        'RibbonTabHistory
        '
        Me.RibbonTabHistory.Controls.Add(Me.RibbonGroupPanel1)
        Me.RibbonTabHistory.Controls.Add(Me.RibbonGroupPanelHistory)
        Me.RibbonTabHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonTabHistory.Name = "RibbonTabHistory"
        Me.RibbonTabHistory.TabIndex = 16
        Me.RibbonTabHistory.Text = "History"
        '
        'RibbonGroupPanel1
        '
        Me.RibbonGroupPanel1.Controls.Add(Me.RibbonDropDownButton1)
        Me.RibbonGroupPanel1.Controls.Add(Me.RibbonDropDownButton3)
        Me.RibbonGroupPanel1.Controls.Add(Me.RibbonDropDownButton2)
        Me.RibbonGroupPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonGroupPanel1.DialogLauncherScreenTip = RibbonGroupPanel1_DialogLauncherScreenTip
        Me.RibbonGroupPanel1.FillLayout = True
        Me.RibbonGroupPanel1.Location = New System.Drawing.Point(3, 3)
        Me.RibbonGroupPanel1.Name = "RibbonGroupPanel1"
        Me.RibbonGroupPanel1.ShowDialogLauncher = False
        Me.RibbonGroupPanel1.Size = New System.Drawing.Size(207, 99)
        Me.RibbonGroupPanel1.TabIndex = 17
        Me.RibbonGroupPanel1.Text = "Filter"
        '
        'RibbonDropDownButton1
        '
        Me.RibbonDropDownButton1.AssociatedMenu = Nothing
        Me.RibbonDropDownButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonDropDownButton1.Image = CType(resources.GetObject("RibbonDropDownButton1.Image"), System.Drawing.Image)
        Me.RibbonDropDownButton1.Location = New System.Drawing.Point(3, 3)
        Me.RibbonDropDownButton1.MenuItems.Add(Me.RibbonMenuTopLevelItem5)
        Me.RibbonDropDownButton1.MenuItems.Add(Me.RibbonMenuTopLevelItem6)
        Me.RibbonDropDownButton1.MenuItems.Add(Me.RibbonMenuTopLevelItem7)
        Me.RibbonDropDownButton1.MenuItems.Add(Me.RibbonMenuTopLevelItem8)
        Me.RibbonDropDownButton1.MenuItems.Add(Me.RibbonMenuTopLevelItem9)
        Me.RibbonDropDownButton1.Name = "RibbonDropDownButton1"
        Me.RibbonDropDownButton1.Size = New System.Drawing.Size(66, 78)
        Me.RibbonDropDownButton1.TabIndex = 10
        Me.RibbonDropDownButton1.Text = "History Age"
        '
        'RibbonMenuTopLevelItem5
        '
        Me.RibbonMenuTopLevelItem5.Description = "Show all history"
        Me.RibbonMenuTopLevelItem5.Image = CType(resources.GetObject("RibbonMenuTopLevelItem5.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem5.Text = "All"
        '
        'RibbonMenuTopLevelItem6
        '
        Me.RibbonMenuTopLevelItem6.Description = "Show history of last operation"
        Me.RibbonMenuTopLevelItem6.Image = CType(resources.GetObject("RibbonMenuTopLevelItem6.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem6.Text = "Last Run"
        '
        'RibbonMenuTopLevelItem7
        '
        Me.RibbonMenuTopLevelItem7.Description = "Show history of last day"
        Me.RibbonMenuTopLevelItem7.Image = CType(resources.GetObject("RibbonMenuTopLevelItem7.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem7.Text = "Last Day"
        '
        'RibbonMenuTopLevelItem8
        '
        Me.RibbonMenuTopLevelItem8.Description = "Show history of last week"
        Me.RibbonMenuTopLevelItem8.Image = CType(resources.GetObject("RibbonMenuTopLevelItem8.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem8.Text = "Last Week"
        '
        'RibbonMenuTopLevelItem9
        '
        Me.RibbonMenuTopLevelItem9.Description = "Show history of last month"
        Me.RibbonMenuTopLevelItem9.Image = CType(resources.GetObject("RibbonMenuTopLevelItem9.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem9.Text = "Last Month"
        '
        'RibbonDropDownButton3
        '
        Me.RibbonDropDownButton3.AssociatedMenu = Nothing
        Me.RibbonDropDownButton3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonDropDownButton3.Image = CType(resources.GetObject("RibbonDropDownButton3.Image"), System.Drawing.Image)
        Me.RibbonDropDownButton3.Location = New System.Drawing.Point(69, 3)
        Me.RibbonDropDownButton3.MenuItems.Add(Me.RibbonMenuTopLevelItem4)
        Me.RibbonDropDownButton3.MenuItems.Add(Me.RibbonMenuTopLevelItem1)
        Me.RibbonDropDownButton3.MenuItems.Add(Me.RibbonMenuTopLevelItem2)
        Me.RibbonDropDownButton3.MenuItems.Add(Me.RibbonMenuTopLevelItem3)
        Me.RibbonDropDownButton3.Name = "RibbonDropDownButton3"
        Me.RibbonDropDownButton3.Size = New System.Drawing.Size(66, 78)
        Me.RibbonDropDownButton3.TabIndex = 9
        Me.RibbonDropDownButton3.Text = "Filter"
        '
        'RibbonMenuTopLevelItem4
        '
        Me.RibbonMenuTopLevelItem4.Description = "Show complete histroy"
        Me.RibbonMenuTopLevelItem4.Image = CType(resources.GetObject("RibbonMenuTopLevelItem4.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem4.Text = "Show All"
        '
        'RibbonMenuTopLevelItem1
        '
        Me.RibbonMenuTopLevelItem1.Description = "Show Backup history only"
        Me.RibbonMenuTopLevelItem1.Image = CType(resources.GetObject("RibbonMenuTopLevelItem1.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem1.Text = "Backup History"
        '
        'RibbonMenuTopLevelItem2
        '
        Me.RibbonMenuTopLevelItem2.Description = "Show Restore history only"
        Me.RibbonMenuTopLevelItem2.Image = CType(resources.GetObject("RibbonMenuTopLevelItem2.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem2.Text = "Restore History"
        '
        'RibbonMenuTopLevelItem3
        '
        Me.RibbonMenuTopLevelItem3.Description = "Show Purge history only"
        Me.RibbonMenuTopLevelItem3.Image = CType(resources.GetObject("RibbonMenuTopLevelItem3.Image"), System.Drawing.Image)
        Me.RibbonMenuTopLevelItem3.Text = "Purge History"
        '
        'RibbonDropDownButton2
        '
        Me.RibbonDropDownButton2.AssociatedMenu = Nothing
        Me.RibbonDropDownButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonDropDownButton2.Image = CType(resources.GetObject("RibbonDropDownButton2.Image"), System.Drawing.Image)
        Me.RibbonDropDownButton2.Location = New System.Drawing.Point(135, 3)
        Me.RibbonDropDownButton2.Name = "RibbonDropDownButton2"
        Me.RibbonDropDownButton2.Size = New System.Drawing.Size(68, 78)
        Me.RibbonDropDownButton2.TabIndex = 8
        Me.RibbonDropDownButton2.Text = "Backup Schedule"
        '
        'RibbonGroupPanelHistory
        '
        Me.RibbonGroupPanelHistory.Controls.Add(Me.RibbonButtonRefreshHistory)
        Me.RibbonGroupPanelHistory.Controls.Add(Me.RibbonButtonDeleteHistory)
        Me.RibbonGroupPanelHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonGroupPanelHistory.DialogLauncherScreenTip = RibbonGroupPanelHistory_DialogLauncherScreenTip
        Me.RibbonGroupPanelHistory.FillLayout = True
        Me.RibbonGroupPanelHistory.Location = New System.Drawing.Point(213, 3)
        Me.RibbonGroupPanelHistory.Name = "RibbonGroupPanelHistory"
        Me.RibbonGroupPanelHistory.ShowDialogLauncher = False
        Me.RibbonGroupPanelHistory.Size = New System.Drawing.Size(136, 99)
        Me.RibbonGroupPanelHistory.TabIndex = 16
        Me.RibbonGroupPanelHistory.Text = "History/Log"
        '
        'RibbonButtonRefreshHistory
        '
        Me.RibbonButtonRefreshHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonRefreshHistory.Image = CType(resources.GetObject("RibbonButtonRefreshHistory.Image"), System.Drawing.Image)
        Me.RibbonButtonRefreshHistory.Location = New System.Drawing.Point(3, 3)
        Me.RibbonButtonRefreshHistory.Name = "RibbonButtonRefreshHistory"
        Me.RibbonButtonRefreshHistory.Size = New System.Drawing.Size(64, 78)
        Me.RibbonButtonRefreshHistory.TabIndex = 4
        Me.RibbonButtonRefreshHistory.Text = "Refresh"
        '
        'RibbonButtonDeleteHistory
        '
        Me.RibbonButtonDeleteHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonButtonDeleteHistory.Image = CType(resources.GetObject("RibbonButtonDeleteHistory.Image"), System.Drawing.Image)
        Me.RibbonButtonDeleteHistory.Location = New System.Drawing.Point(67, 3)
        Me.RibbonButtonDeleteHistory.Name = "RibbonButtonDeleteHistory"
        Me.RibbonButtonDeleteHistory.Size = New System.Drawing.Size(65, 78)
        Me.RibbonButtonDeleteHistory.TabIndex = 5
        Me.RibbonButtonDeleteHistory.Text = "Delete"
        '
        'RibbonStatusBarButtonNetwork
        '
        Me.RibbonStatusBarButtonNetwork.Image = CType(resources.GetObject("RibbonStatusBarButtonNetwork.Image"), System.Drawing.Image)
        RibbonStatusBarButtonNetwork_ScreenTip.Active = True
        RibbonStatusBarButtonNetwork_ScreenTip.Description = "Network is available"
        RibbonStatusBarButtonNetwork_ScreenTip.Image = Nothing
        RibbonStatusBarButtonNetwork_ScreenTip.Text = "Network Status"
        Me.RibbonStatusBarButtonNetwork.ScreenTip = RibbonStatusBarButtonNetwork_ScreenTip
        Me.RibbonStatusBarButtonNetwork.Toggle = False
        '
        'RibbonStatusBarButtonService
        '
        Me.RibbonStatusBarButtonService.Image = CType(resources.GetObject("RibbonStatusBarButtonService.Image"), System.Drawing.Image)
        RibbonStatusBarButtonService_ScreenTip.Active = True
        RibbonStatusBarButtonService_ScreenTip.Description = "Backup service is running"
        RibbonStatusBarButtonService_ScreenTip.Image = Nothing
        RibbonStatusBarButtonService_ScreenTip.Text = "Backup Service"
        Me.RibbonStatusBarButtonService.ScreenTip = RibbonStatusBarButtonService_ScreenTip
        Me.RibbonStatusBarButtonService.Toggle = False
        '
        'Launch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.RibbonForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MinimumSize = New System.Drawing.Size(480, 480)
        Me.Name = "Launch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Launch"
        CType(Me.RibbonForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonForm.ResumeLayout(False)
        CType(Me.RibbonScrollablePanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonTabDashboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonTabDashboard.ResumeLayout(False)
        CType(Me.RibbonGroupPanelStorage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonGroupPanelStorage.ResumeLayout(False)
        CType(Me.RibbonGroupPanelDashboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonGroupPanelDashboard.ResumeLayout(False)
        CType(Me.RibbonGroupPanelWizard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonGroupPanelWizard.ResumeLayout(False)
        CType(Me.RibbonTabStorageAccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonTabStorageAccount.ResumeLayout(False)
        CType(Me.RibbonGroupPanelAmazonS3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonGroupPanelAmazonS3.ResumeLayout(False)
        CType(Me.RibbonGroupPanelManageAccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonGroupPanelManageAccount.ResumeLayout(False)
        CType(Me.RibbonTabBackup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonTabBackup.ResumeLayout(False)
        CType(Me.RibbonGroupPanelBackup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonGroupPanelBackup.ResumeLayout(False)
        CType(Me.RibbonTabHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonTabHistory.ResumeLayout(False)
        CType(Me.RibbonGroupPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonGroupPanel1.ResumeLayout(False)
        CType(Me.RibbonGroupPanelHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonGroupPanelHistory.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonForm As PureComponents.ActionSet.RibbonUI.Ribbon
    Friend WithEvents RibbonScrollablePanelMain As PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
    Friend WithEvents RibbonPanelMain As PureComponents.ActionSet.RibbonUI.RibbonPanel
    Friend WithEvents RibbonTabDashboard As PureComponents.ActionSet.RibbonUI.RibbonTab
    Friend WithEvents RibbonGroupPanelStorage As PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
    Friend WithEvents RibbonStatusBarButtonNetwork As PureComponents.ActionSet.RibbonUI.RibbonStatusBarButton
    Friend WithEvents RibbonTabStorageAccount As PureComponents.ActionSet.RibbonUI.RibbonTab
    Friend WithEvents RibbonTabBackup As PureComponents.ActionSet.RibbonUI.RibbonTab
    Friend WithEvents RibbonTabHistory As PureComponents.ActionSet.RibbonUI.RibbonTab
    Friend WithEvents RibbonButtonStorageAccount As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonGroupPanelWizard As PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
    Friend WithEvents RibbonButtonRestoreWizard As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButtonBackupWizard As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButtonAmazonS3 As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonMenuTopLevelItemSetup As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuItemCreateStorage As PureComponents.ActionSet.Items.RibbonMenuItem
    Friend WithEvents RibbonMenuItemBackupPlan As PureComponents.ActionSet.Items.RibbonMenuItem
    Friend WithEvents RibbonGroupPanelAmazonS3 As PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
    Friend WithEvents RibbonButtonDefaultAccount As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonDropDownButtonS3Account As PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
    Friend WithEvents RibbonGroupPanelManageAccount As PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
    Friend WithEvents RibbonButtonRestore As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButtonDownload As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButtonSync As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButtonAccountRefresh As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButtonDelete As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonGroupPanelDashboard As PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
    Friend WithEvents RibbonButtonDashboardRefresh As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonDropDownButtonService As PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
    Friend WithEvents RibbonMenuTopLevelItemStartService As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuTopLevelItemStopService As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonStatusBarButtonService As PureComponents.ActionSet.RibbonUI.RibbonStatusBarButton
    Friend WithEvents RibbonMenuTopLevelItemStorage As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuItem3 As PureComponents.ActionSet.Items.RibbonMenuItem
    Friend WithEvents RibbonMenuItem4 As PureComponents.ActionSet.Items.RibbonMenuItem
    Friend WithEvents RibbonMenuTopLevelItemWizard As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuItemLaunchBackupWizard As PureComponents.ActionSet.Items.RibbonMenuItem
    Friend WithEvents RibbonMenuItemLaunchRestoreWizard As PureComponents.ActionSet.Items.RibbonMenuItem
    Friend WithEvents RibbonGroupPanelBackup As PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
    Friend WithEvents RibbonButtonRestoreWizard2 As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButtonBackupWizard2 As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButton1 As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonMenuSeparator1 As PureComponents.ActionSet.Items.RibbonMenuSeparator
    Friend WithEvents RibbonMenuTopLevelItemClose As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonGroupPanelHistory As PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
    Friend WithEvents RibbonButtonRefreshHistory As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonButtonDeleteHistory As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonGroupPanel1 As PureComponents.ActionSet.RibbonUI.RibbonGroupPanel
    Friend WithEvents RibbonDropDownButton3 As PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
    Friend WithEvents RibbonDropDownButton2 As PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
    Friend WithEvents RibbonButtonStorageAccount2 As PureComponents.ActionSet.RibbonUI.RibbonButton
    Friend WithEvents RibbonMenuTopLevelItem1 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuTopLevelItem2 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuTopLevelItem4 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuTopLevelItem3 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonDropDownButton1 As PureComponents.ActionSet.RibbonUI.RibbonDropDownButton
    Friend WithEvents RibbonMenuTopLevelItem5 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuTopLevelItem6 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuTopLevelItem7 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuTopLevelItem8 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
    Friend WithEvents RibbonMenuTopLevelItem9 As PureComponents.ActionSet.Items.RibbonMenuTopLevelItem
End Class
