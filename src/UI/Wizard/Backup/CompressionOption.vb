' Declares a public class with no members, state or behavior of its own.
Namespace UI.Wizard.Backup
Public Class CompressionOption

End Class
End Namespace
