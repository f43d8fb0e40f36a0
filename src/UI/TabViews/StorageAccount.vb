Namespace UI.TabViews
''' <summary>
''' The Storage Account view: the saved Amazon S3 account's bucket, through the same explorer as the restore wizard.
''' </summary>
Public Class StorageAccount

End Class
End Namespace
