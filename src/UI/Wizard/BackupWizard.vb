' Runs a backup wizard as a series of page controls shown one at a time in PanelWizard. Load
' builds every page once and then shows the page held in CurrentView. Next and Back move
' CurrentView by one enum value and redisplay. On the last page the Next button's text becomes
' "Finish", and that text is what makes the following click close and dispose the form. The page
' fields stay Nothing until Load runs, so ActiveWizardView must not be called before it.
Namespace UI.Wizard
Public Class BackupWizard
#Region "Global Variable"
    ''' <summary>
    ''' Each page is created once in Load and kept in its field, so a page's control state remains
    ''' when the user moves away and comes back.
    ''' </summary>
    Dim BackupWelcome As Backup.Welcome = Nothing
    Dim BackupSelectAccount As Backup.SelectAccount = Nothing
    Dim BackupSelectSource As Backup.SelectSource = Nothing
    Dim BackupAdvanceFilter As Backup.AdvanceFilter = Nothing
    Dim BackupCompressionOption As Backup.CompressionOption = Nothing
    Dim BackupPurgeOption As Backup.PurgeOption = Nothing
    Dim BackupScheduleOption As Backup.ScheduleOption = Nothing
    Dim BackupNotification As Backup.Notification = Nothing
    Dim BackupPlanName As Backup.PlanName = Nothing
    Dim BackupSummary As Backup.Summary = Nothing
    Dim BackupFinish As Backup.Finish = Nothing
    ''' <summary>
    ''' Navigation adds or subtracts 1 from these values, so the declaration order is the page
    ''' order; for example, Next on SelectSource (2) shows AdvanceFilter (3).
    ''' </summary>
    Private Enum WizardViews
        Welcome
        SelectAccount
        SelectSource
        AdvanceFilter
        CompressionOption
        PurgeOption
        ScheduleOption
        Notification
        PlanName
        Summary
        Finish
    End Enum

    Private CurrentView As WizardViews = WizardViews.Welcome
#End Region

#Region "Private Methods"
    Private Sub ActiveWizardView(ByVal wizardView As WizardViews)
        ' Clearing first keeps exactly one page in the panel, while the page instances themselves
        ' stay in their fields.
        PanelWizard.Controls.Clear()
        If wizardView = WizardViews.Welcome Then
            PanelWizard.Controls.Add(BackupWelcome)
            ' Only the Welcome case disables Back; enabling it again is left to ButtonNext_Click.
            ButtonBack.Enabled = False
        ElseIf wizardView = WizardViews.SelectAccount Then
            PanelWizard.Controls.Add(BackupSelectAccount)
        ElseIf wizardView = WizardViews.SelectSource Then
            PanelWizard.Controls.Add(BackupSelectSource)
        ElseIf wizardView = WizardViews.AdvanceFilter Then
            PanelWizard.Controls.Add(BackupAdvanceFilter)
        ElseIf wizardView = WizardViews.CompressionOption Then
            PanelWizard.Controls.Add(BackupCompressionOption)
        ElseIf wizardView = WizardViews.PurgeOption Then
            PanelWizard.Controls.Add(BackupPurgeOption)
        ElseIf wizardView = WizardViews.ScheduleOption Then
            PanelWizard.Controls.Add(BackupScheduleOption)
        ElseIf wizardView = WizardViews.Notification Then
            PanelWizard.Controls.Add(BackupNotification)
        ElseIf wizardView = WizardViews.PlanName Then
            PanelWizard.Controls.Add(BackupPlanName)
        ElseIf wizardView = WizardViews.Summary Then
            PanelWizard.Controls.Add(BackupSummary)
        ElseIf wizardView = WizardViews.Finish Then
            PanelWizard.Controls.Add(BackupFinish)
            ' ButtonNext_Click tests this label to decide whether to close the form instead of
            ' advancing.
            ButtonNext.Text = "Finish"
        End If
    End Sub
#End Region

#Region "Form Events"
    Private Sub BackupWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = Base.Common.TitleBackupWizardDialog
        RibbonFormWizard.Text = Base.Common.TitleBackupWizardDialog

        BackupWelcome = New Backup.Welcome
        BackupWelcome.Dock = DockStyle.Fill
        BackupSelectAccount = New Backup.SelectAccount
        BackupSelectAccount.Dock = DockStyle.Fill
        BackupSelectSource = New Backup.SelectSource
        BackupSelectSource.Dock = DockStyle.Fill
        BackupAdvanceFilter = New Backup.AdvanceFilter
        BackupAdvanceFilter.Dock = DockStyle.Fill
        BackupCompressionOption = New Backup.CompressionOption
        BackupCompressionOption.Dock = DockStyle.Fill
        BackupPurgeOption = New Backup.PurgeOption
        BackupPurgeOption.Dock = DockStyle.Fill
        BackupScheduleOption = New Backup.ScheduleOption
        BackupScheduleOption.Dock = DockStyle.Fill
        BackupNotification = New Backup.Notification
        BackupNotification.Dock = DockStyle.Fill
        BackupPlanName = New Backup.PlanName
        BackupPlanName.Dock = DockStyle.Fill
        BackupSummary = New Backup.Summary
        BackupSummary.Dock = DockStyle.Fill
        BackupFinish = New Backup.Finish
        BackupFinish.Dock = DockStyle.Fill
        ' CurrentView starts at Welcome, so the first page shown is Welcome with Back disabled.
        ActiveWizardView(CurrentView)
    End Sub
#End Region

#Region "Control Events"
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        ' This is checked before the position, so a click while the label reads "Finish" closes
        ' the form whichever page is current.
        If ButtonNext.Text = "Finish" Then
            Me.Close()
            Me.Dispose()
        ElseIf CurrentView < WizardViews.Finish Then
            ' The check above bounds this step, so the highest value reached is Finish (10).
            CurrentView = CurrentView + 1
            ActiveWizardView(CurrentView)
            ButtonBack.Enabled = True
        Else
            ButtonNext.Text = "Finish"
        End If
    End Sub

    Private Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        If CurrentView > WizardViews.Welcome Then
            CurrentView = CurrentView - 1
            ActiveWizardView(CurrentView)
            ' Going back from Finish must restore the label, or the next Next click would close
            ' the form.
            ButtonNext.Text = "Next"
        Else
            ' This runs only when Back is clicked while Welcome is shown, and it just keeps the
            ' button disabled.
            ButtonBack.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Leaves the wizard from any page without stepping through the remaining pages.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

End Class
End Namespace
