Namespace UI.Base
    ''' <summary>
    ''' The base form of the modal dialogs: the wizards, the storage account and the options.
    ''' </summary>
    Public Class BaseDialogForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
