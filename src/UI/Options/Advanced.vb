' On form load, preselects the first logging entry and the third priority entry as defaults.
Namespace UI.Options
Public Class Advanced

    Private Sub Advanced_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting index 0 throws if the logging list is empty at load time.
        ComboBoxLogging.SelectedIndex = 0
        ' Index 2 selects "Normal", the default priority.
        ComboBoxPriority.SelectedIndex = 2
    End Sub

End Class
End Namespace
