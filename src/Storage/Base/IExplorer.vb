' Contract for filling Windows Forms tree and list controls from storage, either top-level nodes
' or the directories and files under a path.
Namespace Storage.Base
    Public Interface IExplorer
        ''' <summary>
        ''' ByRef lets an implementation replace the caller's control reference.
        ''' </summary>
        Sub FillNodesInTreeView(ByRef treeView As TreeView)
        Sub FillDirectoryInTreeView(ByVal directoryPath As String, ByRef treeView As TreeView)
        Sub FillDirectoryInTreeNode(ByVal directoryPath As String, ByRef treeNode As TreeNode)
        Sub FillFilesInListView(ByVal directoryPath As String, ByRef listView As ListView)
        Sub FillFilesInTreeNode(ByVal directoryPath As String, ByRef treeNode As TreeNode)
    End Interface
End Namespace
