Namespace UI.Wizard.Restore
''' <summary>
''' First page of the restore wizard: says what the wizard does.
''' </summary>
Public Class Welcome

End Class
End Namespace
