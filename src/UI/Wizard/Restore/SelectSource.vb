' Declares the SelectSource class; this part of it adds no fields, methods or event handlers.
Namespace UI.Wizard.Restore
Public Class SelectSource

End Class
End Namespace
