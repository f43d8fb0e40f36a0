Imports JaldaVia.UI.Wizard

''' <summary>
''' The backup wizard, the restore wizard and the options dialog.
''' </summary>
Public Class WizardTests

    Private Shared Function CurrentPage(ByVal wizard As Control) As Control
        ' PanelWizard is searched for at any depth. The current page must be its only child, so
        ' Single fails if a page is left behind or none is shown.
        Return DirectCast(wizard.Controls.Find("PanelWizard", True).Single(), Panel).Controls.Cast(Of Control)().Single()
    End Function

    <Fact>
    Public Sub BackupWizardPagesInOrderToFinish()
        Dim wizard As BackupWizard = Shown(New BackupWizard)
        Dim pages As New List(Of Type) From {CurrentPage(wizard).GetType()}
        ' The starting page plus ten Next clicks gives eleven entries, from Welcome through
        ' Finish.
        For i As Integer = 1 To 10
            wizard.ButtonNext.PerformClick()
            Pump()
            pages.Add(CurrentPage(wizard).GetType())
        Next
        Assert.Equal({GetType(Backup.Welcome), GetType(Backup.SelectAccount), GetType(Backup.SelectSource), GetType(Backup.AdvanceFilter), GetType(Backup.CompressionOption), GetType(Backup.PurgeOption), GetType(Backup.ScheduleOption), GetType(Backup.Notification), GetType(Backup.PlanName), GetType(Backup.Summary), GetType(Backup.Finish)}, pages.ToArray())
        ' On the Finish page the Next button is relabelled Finish.
        Assert.Equal("Finish", wizard.ButtonNext.Text)

        wizard.ButtonBack.PerformClick()
        Pump()
        ' Going back from Finish restores the Next label and shows Summary again.
        Assert.Equal("Next", wizard.ButtonNext.Text)
        Assert.IsType(Of Backup.Summary)(CurrentPage(wizard))

        ' The first click returns to Finish, and the second acts as Finish and ends the wizard.
        ' That is why no Using block is needed and IsDisposed is checked instead.
        wizard.ButtonNext.PerformClick()
        wizard.ButtonNext.PerformClick()
        Pump()
        Assert.True(wizard.IsDisposed)
    End Sub

    <Fact>
    Public Sub BackupWizardChecksEnableTheirFields()
        Using wizard As BackupWizard = Shown(New BackupWizard)
            ' Six Next clicks from Welcome pass SelectAccount, SelectSource, AdvanceFilter,
            ' CompressionOption and PurgeOption, and land on ScheduleOption. The assignment below
            ' fails if any other page is showing.
            For i As Integer = 1 To 6
                wizard.ButtonNext.PerformClick()
            Next
            Pump()
            Dim schedule As Backup.ScheduleOption = CurrentPage(wizard)
            ' The stop time is disabled until its check box is ticked. Each change takes effect at
            ' once on Checked, without a Pump.
            Assert.False(schedule.SpinEditBoxStopHour.Enabled)
            schedule.CheckBoxStop.Checked = True
            Assert.True(schedule.SpinEditBoxStopHour.Enabled)
            Assert.True(schedule.SpinEditBoxStopMinute.Enabled)
            schedule.RadioButtonRecurrent.Checked = True
            Assert.True(schedule.ComboBoxRecurrent.Enabled)
            ' Choosing a single run disables the recurrence list again and enables the date
            ' picker.
            schedule.RadioButtonScheduleOnce.Checked = True
            Assert.False(schedule.ComboBoxRecurrent.Enabled)
            Assert.True(schedule.DatePickerScheduleOnce.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BackupWizardButtonOpensTheWizardAndCancelCloses()
        Dim opened As Form = Nothing
        Using window As Launch = Shown(New Launch)
            Dim timer As New Timer()
            timer.Interval = 100
            ' The timer polls Application.OpenForms every 100 ms and cancels the wizard once
            ' found. That lets the test reach the wizard even though the button's click may not
            ' return while the wizard is open.
            AddHandler timer.Tick, Sub()
                                       opened = Application.OpenForms.OfType(Of BackupWizard)().FirstOrDefault()
                                       If opened Is Nothing Then Return
                                       timer.Stop()
                                       DirectCast(opened, BackupWizard).ButtonCancel.PerformClick()
                                   End Sub
            timer.Start()
            window.RibbonButtonBackupWizard.PerformClick()
            ' opened is captured by the Tick handler, so it can still be checked after the main
            ' window is disposed.
            timer.Dispose()
        End Using
        Assert.NotNull(opened)
        Assert.True(opened.IsDisposed)
    End Sub

    <Fact>
    Public Sub RestoreWizardPagesAndSpecifiedLocation()
        SaveStandInAccount("no-such-bucket", "")
        Dim wizard As RestoreWizard = Shown(New RestoreWizard)
        Dim pages As New List(Of Type) From {CurrentPage(wizard).GetType()}
        ' Five Next clicks give six pages, from Welcome through Finish.
        For i As Integer = 1 To 5
            wizard.ButtonNext.PerformClick()
            Pump()
            pages.Add(CurrentPage(wizard).GetType())
        Next
        Assert.Equal({GetType(Restore.Welcome), GetType(Restore.SelectAccount), GetType(Restore.SelectSource), GetType(Restore.SelectDestination), GetType(Restore.Summary), GetType(Restore.Finish)}, pages.ToArray())
        Assert.Equal("Finish", wizard.ButtonNext.Text)

        ' Two Back clicks from Finish pass Summary and stop on SelectDestination.
        For i As Integer = 1 To 2
            wizard.ButtonBack.PerformClick()
        Next
        Pump()
        Dim destination As Restore.SelectDestination = CurrentPage(wizard)
        ' With the default destination, the location box is disabled; choosing a specified
        ' location enables both the box and Browse.
        Assert.False(destination.EditBoxLocation.Enabled)
        destination.RadioButtonSpecifiedLocation.Checked = True
        Assert.True(destination.EditBoxLocation.Enabled)
        Assert.True(destination.ButtonBrowse.Enabled)

        wizard.ButtonCancel.PerformClick()
        ' Cancel disposes the wizard at once, without a Pump.
        Assert.True(wizard.IsDisposed)
    End Sub

    <Fact>
    Public Sub OptionDialogShowsEachPageAndKeepsIt()
        Using dialog As UI.Options.OptionDialog = Shown(New UI.Options.OptionDialog)
            Dim shown As New List(Of Control)
            For Each name As String In {"General", "Advanced", "Proxy", "Purging"}
                ' Selecting a page by its list text swaps it into PanelOptions. After the Pump the
                ' panel must hold only that page.
                dialog.ListBoxPages.SelectedItem = name
                Pump()
                shown.Add(dialog.PanelOptions.Controls.Cast(Of Control)().Single())
            Next
            Assert.Equal({GetType(UI.Options.General), GetType(UI.Options.Advanced), GetType(UI.Options.Proxy), GetType(UI.Options.Purging)}, shown.Select(Function(page) page.GetType()).ToArray())
            ' The Advanced page starts with Normal priority.
            Assert.Equal("Normal", DirectCast(shown(1), UI.Options.Advanced).ComboBoxPriority.Text)

            Dim proxy As UI.Options.Proxy = shown(2)
            Assert.False(proxy.EditBoxProxyAddress.Enabled)
            proxy.RadioButtonManualProxy.Checked = True
            Assert.True(proxy.EditBoxProxyAddress.Enabled)
            Assert.True(proxy.SpinEditBoxPort.Enabled)
            dialog.ListBoxPages.SelectedItem = "General"
            ' Going to General and back to Proxy must return the same Proxy instance, still set to
            ' a manual proxy, so the pages are kept rather than remade.
            dialog.ListBoxPages.SelectedItem = "Proxy"
            Pump()
            Assert.Same(proxy, dialog.PanelOptions.Controls(0))
            Assert.True(proxy.RadioButtonManualProxy.Checked)

            dialog.ButtonOK.PerformClick()
            Pump()
            ' OK hides the dialog, and the Using block then disposes it.
            Assert.False(dialog.Visible)
        End Using
    End Sub

End Class
