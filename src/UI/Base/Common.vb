Namespace UI.Base
    ''' <summary>
    ''' Window titles and actions shared by the forms.
    ''' </summary>
    Public Module Common

        Public Const TitleApplication As String = "JaldaVia"
        Public Const TitleBackupWizardDialog As String = "JaldaVia - Backup Wizard"
        Public Const TitleRestoreWizardDialog As String = "JaldaVia - Restore Wizard"
        Public Const TitleCreateAmazonS3Dialog As String = "JaldaVia - Amazon S3 Account"

        Public Const AmazonS3Website As String = "https://aws.amazon.com/s3/"

        ''' <summary>
        ''' Opens Amazon's S3 page, where an account is created, in the desktop's browser.
        ''' </summary>
        Public Sub LaunchAmazonS3Website()
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                ' Mono's shell execute does not reach the desktop's opener, so it is called by name.
                Process.Start("xdg-open", AmazonS3Website)
            Else
                Process.Start(AmazonS3Website)
            End If
        End Sub

    End Module
End Namespace
