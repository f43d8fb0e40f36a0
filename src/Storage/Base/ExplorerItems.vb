Namespace Storage.Base
    ''' <summary>
    ''' The tree nodes and list items that the explorers fill in.
    ''' </summary>
    Public Module ExplorerItems

        ''' <summary>
        ''' A folder's node. Tag holds the folder's path; an untagged placeholder child makes the
        ''' node expandable until its folders are read.
        ''' </summary>
        Public Function NewDirectoryNode(ByVal name As String, ByVal directoryPath As String) As TreeNode
            Dim node As New TreeNode(name)
            node.Tag = directoryPath
            node.Nodes.Add(New TreeNode())
            Return node
        End Function

        Public Function IsPlaceholder(ByVal node As TreeNode) As Boolean
            Return node.Tag Is Nothing
        End Function

        ''' <summary>
        ''' A file's row: name, size and last change. Tag holds the file's path.
        ''' </summary>
        Public Function NewFileItem(ByVal name As String, ByVal filePath As String, ByVal length As Long, ByVal modified As Date) As ListViewItem
            Dim item As New ListViewItem(name)
            item.Tag = filePath
            item.SubItems.Add(length.ToString("N0"))
            item.SubItems.Add(modified.ToString("g"))
            Return item
        End Function

    End Module
End Namespace
