' Declares a public class that defines no members, fields or methods of its own.
Namespace UI.Wizard.Backup
Public Class Finish

End Class
End Namespace
