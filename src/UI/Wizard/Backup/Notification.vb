' Backup wizard page where ticking the send checkbox enables the name, email and failure controls,
' and unticking disables them.
Namespace UI.Wizard.Backup
Public Class Notification
	Inherits Base.BaseUserControl

	Private Sub CheckBoxSend_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSend.CheckedChanged
		EditBoxName.Enabled = CheckBoxSend.Checked
		EditBoxEmail.Enabled = CheckBoxSend.Checked
		CheckBoxFailure.Enabled = CheckBoxSend.Checked
	End Sub

End Class
End Namespace
