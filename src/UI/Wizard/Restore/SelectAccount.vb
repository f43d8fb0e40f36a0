' Preselects the first account entry when the account-selection wizard page loads.
Namespace UI.Wizard.Restore
Public Class SelectAccount

    Private Sub SelectAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxAccount.SelectedIndex = 0
    End Sub
End Class
End Namespace
