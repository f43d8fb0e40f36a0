Imports Amazon.Runtime
Imports Amazon.S3
Imports Amazon.S3.Model

' The windows share one message loop thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user does, and fills the S3 stand-in.
''' </summary>
Friend Module WindowDriver

    ''' <summary>The S3 stand-in (moto_server) that .ci/run starts on this machine.</summary>
    Friend Const S3StandIn As String = "127.0.0.1:5055"

    ''' <summary>The program's My.Settings.</summary>
    Friend Function Settings() As Global.JaldaVia.My.MySettings
        Return Global.JaldaVia.My.MySettings.Default
    End Function

    ''' <summary>Lets the windows handle what is queued: loads, layouts, clicks.</summary>
    Friend Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Friend Function Shown(Of T As Form)(ByVal form As T) As T
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>Shows a page or view in a window of its own, so that its Load runs.</summary>
    Friend Function Hosted(Of T As Control)(ByVal control As T) As T
        Dim host As New Form
        host.Size = New Drawing.Size(700, 600)
        control.Dock = DockStyle.Fill
        host.Controls.Add(control)
        Shown(host)
        Return control
    End Function

    ''' <summary>Clicks the entry of a ribbon menu that has this text, in its submenus too.</summary>
    Friend Sub ClickMenuItem(ByVal menu As ContextMenuStrip, ByVal text As String)
        Dim all As New List(Of ToolStripMenuItem)
        Dim add As Action(Of ToolStripItemCollection) = Sub(items)
                                                           For Each item As ToolStripMenuItem In items.OfType(Of ToolStripMenuItem)()
                                                               all.Add(item)
                                                               add(item.DropDownItems)
                                                           Next
                                                       End Sub
        add(menu.Items)
        all.Single(Function(item) item.Text = text).PerformClick()
        Pump()
    End Sub

    ''' <summary>Saves an account for the S3 stand-in, as CreateAmazonS3's OK does.</summary>
    Friend Sub SaveStandInAccount(ByVal bucket As String, ByVal prefix As String)
        Settings()("S3ServiceAddress") = S3StandIn
        Settings.S3UseSsl = False
        Settings.S3AccessKey = "test"
        Settings.S3SecretKey = "test"
        Settings.S3Bucket = bucket
        Settings.S3Prefix = prefix
    End Sub

    ''' <summary>Makes a bucket on the S3 stand-in holding these keys.</summary>
    Friend Sub MakeBucket(ByVal bucket As String, ParamArray keys As String())
        Dim config As New AmazonS3Config()
        config.ServiceURL = "http://" & S3StandIn
        config.ForcePathStyle = True
        Using client As New AmazonS3Client(New BasicAWSCredentials("test", "test"), config)
            client.PutBucket(bucket)
            For Each key As String In keys
                Dim request As New PutObjectRequest()
                request.BucketName = bucket
                request.Key = key
                request.ContentBody = "content of " & key
                client.PutObject(request)
            Next
        End Using
    End Sub

    Friend Function NodeTexts(ByVal nodes As TreeNodeCollection) As String()
        Return nodes.Cast(Of TreeNode)().Select(Function(node) node.Text).ToArray()
    End Function

    Friend Function ItemTexts(ByVal list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text).ToArray()
    End Function

End Module
