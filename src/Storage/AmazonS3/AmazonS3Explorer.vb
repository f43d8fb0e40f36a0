Imports Amazon.Runtime
Imports Amazon.S3
Imports Amazon.S3.Model
Imports JaldaVia.Storage.Base

Namespace Storage.AmazonS3
    ''' <summary>
    ''' Explores an Amazon S3 bucket under a prefix: key prefixes that end in "/" are folders and
    ''' objects are files.
    ''' </summary>
    Public Class AmazonS3Explorer
        Implements IExplorer

        ''' <summary>
        ''' Delimiter does two jobs. In a listing request it makes S3 group deeper keys into
        ''' CommonPrefixes. In prefix handling it is the one character, Delimiter(0), that is
        ''' trimmed and appended.
        ''' </summary>
        Private Const Delimiter As String = "/"
        Private ReadOnly client As IAmazonS3
        Private ReadOnly bucketName As String
        ''' <summary>
        ''' Either "" or a prefix ending in exactly one "/". For example, "backups//" becomes
        ''' "backups/", and "/" alone stays "/". Listings, node tags and name cutting all start from
        ''' this value.
        ''' </summary>
        Private ReadOnly rootPrefix As String

        Public Sub New(ByVal serviceUrl As String, ByVal accessKey As String, ByVal secretKey As String, ByVal bucketName As String, ByVal prefix As String)
            Dim config As New AmazonS3Config()
            config.ServiceURL = serviceUrl
            ' Path style puts the bucket in the request path under ServiceURL rather than in the
            ' host name.
            config.ForcePathStyle = True
            client = New AmazonS3Client(New BasicAWSCredentials(accessKey, secretKey), config)
            Me.bucketName = bucketName
            rootPrefix = If(String.IsNullOrEmpty(prefix), "", prefix.TrimEnd(Delimiter(0)) & Delimiter)
        End Sub

        ''' <summary>
        ''' The explorer of the account saved in My.Settings, at the S3 service address saved there.
        ''' </summary>
        Public Shared Function FromSettings() As AmazonS3Explorer
            Dim settings As My.MySettings = My.Settings
            ' The scheme comes only from S3UseSsl, so S3ServiceAddress is joined after "://" as it
            ' stands and must not carry a scheme of its own.
            Dim scheme As String = If(settings.S3UseSsl, "https", "http")
            Return New AmazonS3Explorer(scheme & "://" & settings.S3ServiceAddress, settings.S3AccessKey, settings.S3SecretKey, settings.S3Bucket, settings.S3Prefix)
        End Function

        Public Sub FillNodesInTreeView(ByRef treeView As TreeView) Implements IExplorer.FillNodesInTreeView
            ' The tree starts at the configured prefix, not the bucket root, so no keys above that
            ' prefix are shown.
            FillDirectoryInTreeView(rootPrefix, treeView)
        End Sub

        Public Sub FillDirectoryInTreeView(ByVal directoryPath As String, ByRef treeView As TreeView) Implements IExplorer.FillDirectoryInTreeView
            ' The label joins the bucket and the path. A prefix "a/" gives "bucket/a/", and the
            ' root prefix "" gives "bucket/". Tag keeps the raw key prefix for later listings.
            Dim node As New TreeNode(bucketName & Delimiter & directoryPath)
            node.Tag = directoryPath
            FillDirectoryInTreeNode(directoryPath, node)
            treeView.Nodes.Clear()
            treeView.Nodes.Add(node)
            ' The root node gets its folders directly rather than a placeholder, so it can be
            ' expanded at once.
            node.Expand()
        End Sub

        Public Sub FillDirectoryInTreeNode(ByVal directoryPath As String, ByRef treeNode As TreeNode) Implements IExplorer.FillDirectoryInTreeNode
            ' Each folder is a full common prefix such as "a/b/". Cutting the parent's "a/" and
            ' the trailing "/" gives the label "b". The full prefix becomes the tag, so expanding
            ' that node lists under "a/b/". This relies on every returned prefix starting with
            ' directoryPath.
            For Each folder As String In List(directoryPath).Folders
                treeNode.Nodes.Add(NewDirectoryNode(folder.Substring(directoryPath.Length).TrimEnd(Delimiter(0)), folder))
            Next
        End Sub

        Public Sub FillFilesInListView(ByVal directoryPath As String, ByRef listView As ListView) Implements IExplorer.FillFilesInListView
            listView.Items.Clear()
            For Each file As S3Object In List(directoryPath).Files
                ' The file name is the key without the folder prefix. A missing size or date shows
                ' as 0 or as Date's default value.
                listView.Items.Add(NewFileItem(file.Key.Substring(directoryPath.Length), file.Key, file.Size.GetValueOrDefault(), file.LastModified.GetValueOrDefault()))
            Next
        End Sub

        Public Sub FillFilesInTreeNode(ByVal directoryPath As String, ByRef treeNode As TreeNode) Implements IExplorer.FillFilesInTreeNode
            For Each file As S3Object In List(directoryPath).Files
                ' File nodes get no placeholder child, so they never expand.
                Dim node As New TreeNode(file.Key.Substring(directoryPath.Length))
                node.Tag = file.Key
                treeNode.Nodes.Add(node)
            Next
        End Sub

        ''' <summary>
        ''' The folders and files directly under a key prefix, over every page of the listing. The
        ''' prefix's own folder marker object is left out.
        ''' </summary>
        Private Function List(ByVal keyPrefix As String) As (Folders As List(Of String), Files As List(Of S3Object))
            ' With Delimiter set, each page holds only the level directly under keyPrefix. For
            ' keyPrefix "a/", the keys "a/x.txt" and "a/b/y.txt" give the file "a/x.txt" and the
            ' folder "a/b/".
            Dim folders As New List(Of String)
            Dim files As New List(Of S3Object)
            Dim request As New ListObjectsV2Request()
            request.BucketName = bucketName
            request.Prefix = keyPrefix
            request.Delimiter = Delimiter
            Dim response As ListObjectsV2Response
            Do
                response = client.ListObjectsV2(request)
                ' The guards let a page with no folders or no objects add nothing.
                If response.CommonPrefixes IsNot Nothing Then folders.AddRange(response.CommonPrefixes)
                ' An object whose key equals the prefix is that folder's own marker. Without this
                ' filter it would appear as a file with an empty name.
                If response.S3Objects IsNot Nothing Then files.AddRange(response.S3Objects.Where(Function(file) file.Key <> keyPrefix))
                ' The same request is sent again with this token, so the next call returns the
                ' following page. The loop stops when IsTruncated is false or missing.
                request.ContinuationToken = response.NextContinuationToken
            Loop While response.IsTruncated.GetValueOrDefault()
            Return (folders, files)
        End Function

    End Class
End Namespace
