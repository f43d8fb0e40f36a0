' Declares a user control that adds no members beyond those inherited from BaseUserControl.
Imports JaldaVia.UI.Base
Namespace UI.Options
Public Class General
    Inherits BaseUserControl

End Class
End Namespace
