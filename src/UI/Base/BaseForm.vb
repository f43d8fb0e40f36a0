Namespace UI.Base
    ''' <summary>
    ''' The main window's base form.
    ''' </summary>
    Public Class BaseForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
