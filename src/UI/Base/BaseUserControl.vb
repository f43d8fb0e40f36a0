Namespace UI.Base
    ''' <summary>
    ''' The base control of the wizard and option pages.
    ''' </summary>
    Public Class BaseUserControl
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
