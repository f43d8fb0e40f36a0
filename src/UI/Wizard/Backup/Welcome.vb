Namespace UI.Wizard.Backup
''' <summary>
''' First page of the backup wizard: says what the wizard does.
''' </summary>
Public Class Welcome

End Class
End Namespace
