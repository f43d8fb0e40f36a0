Namespace UI.Options
Public Class Advanced

    Private Sub Advanced_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Indexes follow the item order added in the designer.
        ComboBoxLogging.SelectedIndex = 0
        ' Index 0 here selects "High", not "Normal".
        ComboBoxPriority.SelectedIndex = 0
    End Sub

End Class
End Namespace
