Imports JaldaVia.UI.TabViews

''' <summary>
''' The main window: start, views, backup service, backup schedule, leaving.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsRibbonDashboardAndRunningService()
        Using window As Launch = Shown(New Launch)
            ' Tab headers in the order the ribbon holds them.
            Assert.Equal({"Dashboard", "Storage Account", "Backup Schedule", "History"}, window.RibbonForm.Tabs.Select(Function(ribbonTab) ribbonTab.Text).ToArray())
            ' At start the main panel holds exactly one control, the Dashboard.
            Assert.IsType(Of Dashboard)(window.RibbonPanelMain.Controls.Cast(Of Control)().Single())
            Assert.Equal("Backup service running", window.RibbonStatusBarButtonService.ScreenTip.Description)
            Assert.StartsWith("Network is", window.RibbonStatusBarButtonNetwork.ScreenTip.Description)
            Assert.Equal({"Sample Account 1", "Sample Account 2", "Sample Account 3"}, window.RibbonDropDownButtonS3Account.MenuItems.Select(Function(item) item.Text).ToArray())
            ' The backup-job drop-down lists Backup Job 1 to Backup Job 5, in order.
            Assert.Equal(Enumerable.Range(1, 5).Select(Function(i) "Backup Job " & i).ToArray(), window.RibbonDropDownButton2.MenuItems.Select(Function(item) item.Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub EachTabShowsItsViewMadeOnce()
        Using window As Launch = Shown(New Launch)
            Dim firstVisit As New List(Of Control)
            ' The tabs are visited in an order unlike the ribbon's, ending on Dashboard, so each
            ' view is first made on this loop's visit.
            For Each ribbonTab In {window.RibbonTabStorageAccount, window.RibbonTabBackup, window.RibbonTabHistory, window.RibbonTabDashboard}
                window.RibbonForm.ActiveTab = ribbonTab
                Pump()
                firstVisit.Add(window.RibbonPanelMain.Controls.Cast(Of Control)().Single())
            Next
            Assert.IsType(Of StorageAccount)(firstVisit(0))
            Assert.IsType(Of BackupSchedule)(firstVisit(1))
            Assert.IsType(Of History)(firstVisit(2))
            Assert.IsType(Of Dashboard)(firstVisit(3))

            window.RibbonForm.ActiveTab = window.RibbonTabBackup
            Pump()
            ' Returning to Backup Schedule must show the very instance made on its first visit.
            ' Controls(0) is that view because the panel holds one view at a time.
            Assert.Same(firstVisit(1), window.RibbonPanelMain.Controls(0))
        End Using
    End Sub

    <Fact>
    Public Sub ServiceDropDownStopsAndStartsTheService()
        Using window As Launch = Shown(New Launch)
            Dim dashboard As Dashboard = window.RibbonPanelMain.Controls.OfType(Of Dashboard)().Single()

            ' CreateMenu builds a fresh menu from MenuItems whose clicks raise MenuItemClick,
            ' which is why the test asks for a new one before the second click.
            ClickMenuItem(window.RibbonDropDownButtonService.CreateMenu(), "Stop Service")
            Assert.Equal("Backup service is stopped", dashboard.LabelServiceState.Text)
            ' Stopping the service must update both the dashboard label and the status-bar screen
            ' tip.
            Assert.Equal("Backup service stopped", window.RibbonStatusBarButtonService.ScreenTip.Description)

            ClickMenuItem(window.RibbonDropDownButtonService.CreateMenu(), "Start Service")
            Assert.Equal("Backup service is running", dashboard.LabelServiceState.Text)
            Assert.Equal("Backup service running", window.RibbonStatusBarButtonService.ScreenTip.Description)
        End Using
    End Sub

    <Fact>
    Public Sub ScheduleEntryHistoryLinkShowsHistory()
        Using window As Launch = Shown(New Launch)
            window.RibbonForm.ActiveTab = window.RibbonTabBackup
            Pump()
            Dim schedule As BackupSchedule = window.RibbonPanelMain.Controls.OfType(Of BackupSchedule)().Single()
            Dim entries = schedule.ScrollablePanelBackup.ControlItems.Cast(Of UI.Controls.BackupSchedule)().ToArray()
            Assert.Equal(Enumerable.Range(1, 5).Select(Function(i) "Backup Job " & i).ToArray(), entries.Select(Function(entry) entry.LabelTitle.Text).ToArray())
            ' Each entry is paired with the one after it: with five entries that makes four pairs,
            ' (1,2) to (4,5). Every lower entry's Top must be at or below the Bottom of the entry
            ' above it, so no two entries overlap.
            Assert.True(entries.Zip(entries.Skip(1), Function(upper, lower) lower.Top >= upper.Bottom).All(Function(under) under))

            Dim link As LinkLabel = entries(2).LinkLabelHistory
            ' LinkLabel offers no public way to raise LinkClicked, so its protected OnLinkClicked
            ' is invoked by reflection with the first link, as a click would do.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            Pump()

            ' The history link switches the ribbon itself to the History tab, not just the view in
            ' the panel.
            Assert.Same(window.RibbonTabHistory, window.RibbonForm.ActiveTab)
            Assert.IsType(Of History)(window.RibbonPanelMain.Controls.Cast(Of Control)().Single())
        End Using
    End Sub

    <Fact>
    Public Sub CloseItemEndsTheMainWindow()
        ' No Using block here, because the Close item is what ends the window.
        Dim window As Launch = Shown(New Launch)
        ClickMenuItem(window.RibbonForm.ApplicationButton.CreateMenu(), "Close")
        ' Either a disposed window or a hidden one counts as ended.
        Assert.True(window.IsDisposed OrElse Not window.Visible)
    End Sub

    <Fact>
    Public Sub ExitButtonEndsTheMainWindow()
        Dim window As Launch = Shown(New Launch)
        ClickMenuItem(window.RibbonForm.ApplicationButton.CreateMenu(), "Exit")
        Assert.True(window.IsDisposed OrElse Not window.Visible)
    End Sub

End Class
