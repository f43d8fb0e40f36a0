Imports JaldaVia.Storage.Base

Namespace UI.Controls
''' <summary>
''' Folders as an expandable tree and the selected folder's files, both with check boxes, filled
''' through an IExplorer over this computer's file system. A folder's subfolders are read when it is
''' first expanded. Where the source can't be read, its error message shows in place of the contents.
''' </summary>
Public Class DirectoryExplorer

    Private explorer As IExplorer

    ''' <summary>
    ''' The source that this explorer shows.
    ''' </summary>
    Protected Overridable Function CreateExplorer() As IExplorer
        Return New Storage.FileSystem.FileSystemExplorer()
    End Function

    Private Sub DirectoryExplorer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fill(Sub()
                 explorer = CreateExplorer()
                 explorer.FillNodesInTreeView(TreeViewDirectories)
                 If TreeViewDirectories.Nodes.Count > 0 Then TreeViewDirectories.SelectedNode = TreeViewDirectories.Nodes(0)
             End Sub)
    End Sub

    Private Sub TreeViewDirectories_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeViewDirectories.BeforeExpand
        Dim node As TreeNode = e.Node
        If node.Nodes.Count = 1 AndAlso IsPlaceholder(node.Nodes(0)) Then
            node.Nodes.Clear()
            Fill(Sub() explorer.FillDirectoryInTreeNode(CStr(node.Tag), node))
        End If
    End Sub

    Private Sub TreeViewDirectories_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewDirectories.AfterSelect
        Dim node As TreeNode = e.Node
        Fill(Sub() explorer.FillFilesInListView(CStr(node.Tag), ListViewFiles))
    End Sub

    Private Sub Fill(ByVal action As Action)
        Try
            action()
        Catch ex As Exception
            LabelError.Text = ex.Message
            LabelError.Visible = True
            SplitContainerExplorer.Visible = False
        End Try
    End Sub

End Class
End Namespace
