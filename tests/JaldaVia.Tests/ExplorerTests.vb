Imports JaldaVia.UI.Controls

''' <summary>
''' The backup sources on this computer, the restore sources in S3, the S3 account dialog and the
''' Storage Account view. The S3 tests need the stand-in that .ci/run starts.
''' </summary>
Public Class ExplorerTests

    ''' <summary>Expands the tree along a folder's path from its root, as a user does, and selects it.</summary>
    Private Shared Function Open(ByVal explorer As DirectoryExplorer, ByVal folder As String) As TreeNode
        ' Picks the single root node whose text the folder path starts with; Single fails the test
        ' if no root, or more than one, is such a prefix.
        Dim node As TreeNode = explorer.TreeViewDirectories.Nodes.Cast(Of TreeNode)().Single(Function(root) folder.StartsWith(root.Text))
        ' Removes the root's text from the path and splits the rest on the directory separator;
        ' RemoveEmptyEntries drops the empty piece a leading or doubled separator would leave. If
        ' the root were "/" and the folder "/tmp/jaldavia-x", the names walked would be "tmp" and
        ' then "jaldavia-x".
        For Each name As String In folder.Substring(node.Text.Length).Split({Path.DirectorySeparatorChar}, StringSplitOptions.RemoveEmptyEntries)
            ' Each node is expanded, as a user would, before its children are searched on the next
            ' line.
            node.Expand()
            node = node.Nodes.Cast(Of TreeNode)().Single(Function(child) child.Text = name)
        Next
        ' The target is expanded too, so that the caller can assert on its subfolders.
        node.Expand()
        explorer.TreeViewDirectories.SelectedNode = node
        ' Selecting a node only queues the explorer's work; pumping lets it fill ListViewFiles
        ' before the caller reads the list.
        Pump()
        Return node
    End Function

    <Fact>
    Public Sub BackupSourceShowsThisComputersFoldersAndFiles()
        ' A unique temporary folder, so the expected contents are exactly the one subfolder and
        ' one file made here and no other run can collide with it.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "jaldavia-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "Documents"))
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "notes")
        Try
            Dim page As UI.Wizard.Backup.SelectSource = Hosted(New UI.Wizard.Backup.SelectSource)
            Dim explorer As DirectoryExplorer = page.DirectoryExplorerSource
            ' Picking a backup source needs check boxes on both the folder tree and the file list.
            Assert.True(explorer.TreeViewDirectories.CheckBoxes AndAlso explorer.ListViewFiles.CheckBoxes)

            Dim node As TreeNode = Open(explorer, folder)
            Assert.Equal({"Documents"}, NodeTexts(node.Nodes))
            Assert.Equal({"notes.txt"}, ItemTexts(explorer.ListViewFiles))
            ' The host form is disposed only when every assertion passes; the Finally block
            ' deletes the folder either way.
            page.FindForm().Dispose()
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub RestoreSourceShowsTheBucketUnderThePrefix()
        Dim bucket As String = "restore-" & Guid.NewGuid().ToString("N")
        ' The keys under HOST give one folder, docs, and one file, photo.jpg, at the root;
        ' docs/2011/report.txt sits two levels down, and OTHER/elsewhere.txt lies outside the
        ' saved prefix and must never appear.
        MakeBucket(bucket, "HOST/photo.jpg", "HOST/docs/readme.txt", "HOST/docs/2011/report.txt", "OTHER/elsewhere.txt")
        SaveStandInAccount(bucket, "HOST")

        Dim page As UI.Wizard.Restore.SelectSource = Hosted(New UI.Wizard.Restore.SelectSource)
        Dim explorer As AmazonS3DirectoryExplorer = page.AmazonS3DirectoryExplorerSource
        ' Nodes(0) is the root for the saved prefix, already listed by the Load that Hosted ran.
        Dim root As TreeNode = explorer.TreeViewDirectories.Nodes(0)
        Assert.Equal({"docs"}, NodeTexts(root.Nodes))
        Assert.Equal({"photo.jpg"}, ItemTexts(explorer.ListViewFiles))

        ' Expanding and selecting docs should show its subfolder 2011 in the tree and only
        ' readme.txt in the list, because report.txt lies inside 2011.
        root.Nodes(0).Expand()
        explorer.TreeViewDirectories.SelectedNode = root.Nodes(0)
        Pump()
        Assert.Equal({"2011"}, NodeTexts(root.Nodes(0).Nodes))
        Assert.Equal({"readme.txt"}, ItemTexts(explorer.ListViewFiles))
        page.FindForm().Dispose()
    End Sub

    <Fact>
    Public Sub RestoreSourceShowsWhyTheBucketCantBeListed()
        SaveStandInAccount("missing-" & Guid.NewGuid().ToString("N"), "HOST")
        Dim explorer As AmazonS3DirectoryExplorer = Hosted(New AmazonS3DirectoryExplorer)
        Assert.True(explorer.LabelError.Visible)
        Assert.Contains("bucket", explorer.LabelError.Text, StringComparison.OrdinalIgnoreCase)
        ' On failure the tree and list are hidden, and only the error label is shown.
        Assert.False(explorer.SplitContainerExplorer.Visible)
        explorer.FindForm().Dispose()
    End Sub

    <Fact>
    Public Sub AccountDialogSavesWhatWasTypedForTheExplorers()
        Dim bucket As String = "account-" & Guid.NewGuid().ToString("N")
        ' The key is placed under the computer's name because that is the prefix the dialog offers
        ' by default, as asserted below. That lets the explorer find saved.txt at its root once
        ' the account is saved.
        MakeBucket(bucket, My.Computer.Name & "/saved.txt")
        ' With bucket and prefix cleared, the dialog starts from its defaults: the computer name
        ' as prefix and the placeholder text as bucket.
        SaveStandInAccount("", "")

        Dim dialog As UI.StorageAccount.CreateAmazonS3 = Shown(New UI.StorageAccount.CreateAmazonS3)
        Assert.Equal(UI.Base.Common.TitleCreateAmazonS3Dialog, dialog.Text)
        Assert.Equal(My.Computer.Name, dialog.ComboBoxPrefix.Text)
        Assert.Equal("<Specify Bucket>", dialog.ComboBoxBucket.Text)
        ' Focusing the bucket box clears its placeholder; Pump lets the focus event run first.
        dialog.ComboBoxBucket.Focus()
        Pump()
        Assert.Equal("", dialog.ComboBoxBucket.Text)

        ' The desktop's browser opener, replaced by one that notes the address it is given.
        Dim opener As String = Path.Combine(Path.GetTempPath(), "jaldavia-opener-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(opener)
        Dim opened As String = Path.Combine(opener, "opened.txt")
        ' The script writes its first argument into opened.txt. chmod gives it the execute bit,
        ' and putting its folder first on PATH makes it the xdg-open that is found before any
        ' other.
        File.WriteAllText(Path.Combine(opener, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & opened & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(opener, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", opener & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        dialog.ButtonCreate.PerformClick()
        Dim waited As Stopwatch = Stopwatch.StartNew()
        ' The opener runs as a process of its own, so the test polls for its file for up to ten
        ' seconds. If the file never appears, ReadAllText throws and the test fails.
        Do Until File.Exists(opened) OrElse waited.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal(UI.Base.Common.AmazonS3Website, File.ReadAllText(opened).Trim())

        dialog.EditBoxDisplayName.Text = "Office"
        dialog.EditBoxAccessKey.Text = "test"
        dialog.EditBoxSecretKey.Text = "test"
        dialog.ComboBoxBucket.Text = bucket
        dialog.CheckBoxSSL.Checked = False
        dialog.ButtonOK.PerformClick()
        Pump()

        ' OK hides the dialog and saves what was typed. The prefix was never edited, so it is
        ' saved as the computer name.
        Assert.False(dialog.Visible)
        Assert.Equal("Office", Settings().S3DisplayName)
        Assert.Equal(bucket, Settings().S3Bucket)
        Assert.Equal(My.Computer.Name, Settings().S3Prefix)
        Assert.False(Settings().S3UseSsl)
        ' A fresh explorer reads only the saved settings, so listing saved.txt shows that the
        ' dialog's save is what explorers use.
        Dim explorer As AmazonS3DirectoryExplorer = Hosted(New AmazonS3DirectoryExplorer)
        Assert.Equal({"saved.txt"}, ItemTexts(explorer.ListViewFiles))
        explorer.FindForm().Dispose()
        ' The dialog was only hidden, not disposed, so it is disposed here.
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub StorageAccountViewListsTheSavedBucket()
        Dim bucket As String = "view-" & Guid.NewGuid().ToString("N")
        MakeBucket(bucket, "HOST/archive/old.txt", "HOST/latest.txt")
        SaveStandInAccount(bucket, "HOST")
        Using window As Launch = Shown(New Launch)
            ' Changing the ribbon's active tab and pumping puts the Storage Account view into
            ' RibbonPanelMain. Single requires that view to be the only one there.
            window.RibbonForm.ActiveTab = window.RibbonTabStorageAccount
            Pump()
            Dim explorer As AmazonS3DirectoryExplorer = window.RibbonPanelMain.Controls.OfType(Of UI.TabViews.StorageAccount)().Single().AmazonS3DirectoryExplorerAccount
            Assert.Equal({"archive"}, NodeTexts(explorer.TreeViewDirectories.Nodes(0).Nodes))
            Assert.Equal({"latest.txt"}, ItemTexts(explorer.ListViewFiles))
        End Using
    End Sub

End Class
