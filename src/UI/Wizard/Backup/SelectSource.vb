' Declares the SelectSource class in the backup wizard namespace, with no members.
Namespace UI.Wizard.Backup
Public Class SelectSource

End Class
End Namespace
