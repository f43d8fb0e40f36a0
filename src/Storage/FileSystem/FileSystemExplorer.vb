Imports JaldaVia.Storage.Base

Namespace Storage.FileSystem
    ''' <summary>
    ''' Explores this computer's file system: its roots, their folders and files. A folder that
    ''' can't be read shows as empty.
    ''' </summary>
    Public Class FileSystemExplorer
        Implements IExplorer

        Public Sub FillNodesInTreeView(ByRef treeView As TreeView) Implements IExplorer.FillNodesInTreeView
            treeView.Nodes.Clear()
            ' GetPathRoot reduces each drive to its root, and Distinct drops repeats. Where drives
            ' are mount points under "/", all of them reduce to the single root "/". Each root is
            ' both the node's label and its Tag.
            For Each root As String In Directory.GetLogicalDrives().Select(Function(drive) Path.GetPathRoot(drive)).Distinct()
                treeView.Nodes.Add(NewDirectoryNode(root, root))
            Next
        End Sub

        Public Sub FillDirectoryInTreeView(ByVal directoryPath As String, ByRef treeView As TreeView) Implements IExplorer.FillDirectoryInTreeView
            ' Unlike the roots from FillNodesInTreeView, this node carries its full path as its
            ' label and has no placeholder. Its folders are filled before it is added to the tree.
            Dim node As New TreeNode(directoryPath)
            node.Tag = directoryPath
            FillDirectoryInTreeNode(directoryPath, node)
            treeView.Nodes.Clear()
            treeView.Nodes.Add(node)
        End Sub

        Public Sub FillDirectoryInTreeNode(ByVal directoryPath As String, ByRef treeNode As TreeNode) Implements IExplorer.FillDirectoryInTreeNode
            ' An unreadable folder yields no entries. A node whose placeholder was already cleared
            ' before this call then shows no children instead of an error.
            For Each folder As DirectoryInfo In Readable(Function() New DirectoryInfo(directoryPath).GetDirectories())
                treeNode.Nodes.Add(NewDirectoryNode(folder.Name, folder.FullName))
            Next
        End Sub

        Public Sub FillFilesInListView(ByVal directoryPath As String, ByRef listView As ListView) Implements IExplorer.FillFilesInListView
            ' Clearing first means an unreadable folder leaves the list empty rather than still
            ' showing the previous folder's files.
            listView.Items.Clear()
            For Each file As FileInfo In Readable(Function() New DirectoryInfo(directoryPath).GetFiles())
                listView.Items.Add(NewFileItem(file.Name, file.FullName, file.Length, file.LastWriteTime))
            Next
        End Sub

        Public Sub FillFilesInTreeNode(ByVal directoryPath As String, ByRef treeNode As TreeNode) Implements IExplorer.FillFilesInTreeNode
            For Each file As FileInfo In Readable(Function() New DirectoryInfo(directoryPath).GetFiles())
                Dim node As New TreeNode(file.Name)
                node.Tag = file.FullName
                treeNode.Nodes.Add(node)
            Next
        End Sub

        ''' <summary>
        ''' The entries of a folder by name, or none where the folder can't be read.
        ''' </summary>
        Private Shared Function Readable(Of T As FileSystemInfo)(ByVal entries As Func(Of T())) As IEnumerable(Of T)
            Try
                ' entries() runs inside the Try, so read errors are caught here, and only the
                ' sorting is deferred. The comparison ignores case, so "apple" sorts before
                ' "Banana".
                Return entries().OrderBy(Function(entry) entry.Name, StringComparer.OrdinalIgnoreCase)
            Catch ex As UnauthorizedAccessException
                Return New T() {}
            Catch ex As IOException
                ' This catch also covers a missing folder, since DirectoryNotFoundException is an
                ' IOException. Other exception types still reach the caller.
                Return New T() {}
            End Try
        End Function

    End Class
End Namespace
