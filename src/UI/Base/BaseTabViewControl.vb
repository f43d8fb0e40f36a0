Namespace UI.Base
    ''' <summary>
    ''' The base control of the views that fill the main window's panel, one for each ribbon tab.
    ''' </summary>
    Public Class BaseTabViewControl
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
