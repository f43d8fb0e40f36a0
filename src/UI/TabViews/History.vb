Namespace UI.TabViews
''' <summary>
''' The History view: the record of the backup jobs that have run.
''' </summary>
Public Class History

End Class
End Namespace
