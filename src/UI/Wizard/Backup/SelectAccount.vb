' When the form loads, it preselects the first entry of ComboBoxAccount, so an account is chosen
' by default.
Namespace UI.Wizard.Backup
Public Class SelectAccount
  Private Sub SelectAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ComboBoxAccount.SelectedIndex = 0
  End Sub
End Class
End Namespace
