Namespace UI.Controls
''' <summary>
''' The directory explorer over the bucket of the Amazon S3 account saved in My.Settings, under its
''' prefix.
''' </summary>
Public Class AmazonS3DirectoryExplorer

    Protected Overrides Function CreateExplorer() As Storage.Base.IExplorer
        Return Storage.AmazonS3.AmazonS3Explorer.FromSettings()
    End Function

End Class
End Namespace
