' Restore wizard form that shows one page control at a time in PanelWizard. Load builds all six
' pages once and shows the page for CurrentView. Next and Back move CurrentView by one step and
' pass it to ActiveWizardView, which swaps the panel content and sets the buttons at the two ends.
' On the last page Next reads "Finish", and one more click closes and disposes the form, which
' Cancel also does from any page.
Imports JaldaVia.UI.Base

Namespace UI.Wizard
Public Class RestoreWizard

    ''' <summary>
    ''' Member order is the page order: Next and Back step CurrentView by one and test it against
    ''' Welcome and Finish, so Welcome must stay first and Finish last.
    ''' </summary>
    Private Enum WizardViews
        Welcome
        SelectAccount
        SelectSource
        SelectDestination
        Summary
        Finish
    End Enum

#Region "Variables Privadas"
    ''' <summary>
    ''' Each page is Nothing until Load creates it, so ActiveWizardView may only run after Load.
    ''' </summary>
    Dim RestoreWelcome As Restore.Welcome = Nothing
    Dim RestoreSelectAccount As Restore.SelectAccount = Nothing
    Dim RestoreSelectSource As Restore.SelectSource = Nothing
    Dim RestoreSelectDestination As Restore.SelectDestination = Nothing
    Dim RestoreSummary As Restore.Summary = Nothing
    Dim RestoreFinish As Restore.Finish = Nothing
    Private CurrentView As WizardViews = WizardViews.Welcome
#End Region

#Region "Metodos Privados"
    ''' <summary>
    ''' Clears the panel and adds only the page for the given view. It disables Back only on Welcome
    ''' and sets the Finish caption only on Finish, so the click handlers must restore the other
    ''' button states.
    ''' </summary>
    Private Sub ActiveWizardView(ByVal wizardView As WizardViews)
        ' Clear detaches the page without disposing it, so the same instance can be shown again
        ' with its state intact.
        PanelWizard.Controls.Clear()
        If wizardView = WizardViews.Welcome Then
            PanelWizard.Controls.Add(RestoreWelcome)
            ButtonBack.Enabled = False
        ElseIf wizardView = WizardViews.SelectAccount Then
            PanelWizard.Controls.Add(RestoreSelectAccount)
        ElseIf wizardView = WizardViews.SelectSource Then
            PanelWizard.Controls.Add(RestoreSelectSource)
        ElseIf wizardView = WizardViews.SelectDestination Then
            PanelWizard.Controls.Add(RestoreSelectDestination)
        ElseIf wizardView = WizardViews.Summary Then
            PanelWizard.Controls.Add(RestoreSummary)
        ElseIf wizardView = WizardViews.Finish Then
            PanelWizard.Controls.Add(RestoreFinish)
            ButtonNext.Text = "Finish"
        End If
    End Sub
#End Region

#Region "Metodos Privados"

    Private Sub RestoreWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Base.Common.TitleRestoreWizardDialog
        Me.RibbonFormWizard.Text = Base.Common.TitleRestoreWizardDialog

        ' Every page is created once here and reused while navigating.
        RestoreWelcome = New Restore.Welcome()
        RestoreWelcome.Dock = DockStyle.Fill

        RestoreSelectAccount = New Restore.SelectAccount()
        RestoreSelectAccount.Dock = DockStyle.Fill

        RestoreSelectSource = New Restore.SelectSource()
        RestoreSelectSource.Dock = DockStyle.Fill

        RestoreSelectDestination = New Restore.SelectDestination()
        RestoreSelectDestination.Dock = DockStyle.Fill

        RestoreSummary = New Restore.Summary()
        RestoreSummary.Dock = DockStyle.Fill

        RestoreFinish = New Restore.Finish()
        RestoreFinish.Dock = DockStyle.Fill

        ActiveWizardView(CurrentView)
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        ' This check comes first: once ActiveWizardView has set the caption, the click ends the
        ' wizard instead of advancing.
        If ButtonNext.Text = "Finish" Then
            Me.Close()
            Me.Dispose()
        ElseIf CurrentView < WizardViews.Finish Then
            ' For example, from Summary (4) this gives Finish (5), and showing that page switches
            ' the caption to Finish.
            CurrentView += 1
            ActiveWizardView(CurrentView)
            ButtonBack.Enabled = True
        Else
            ButtonNext.Text = "Finish"
        End If
    End Sub

    Private Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        ' Stops at Welcome, the first page.
        If CurrentView > WizardViews.Welcome Then
            CurrentView -= 1
            ActiveWizardView(CurrentView)
            ' Undoes the Finish caption, so after leaving the last page Next advances again
            ' instead of closing.
            ButtonNext.Text = "Next"
        Else
            ButtonBack.Enabled = False
        End If
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
End Namespace
