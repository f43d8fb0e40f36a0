' Enables the days spin box only while the delete checkbox is ticked, re-checking on each toggle.
Namespace UI.Wizard.Backup
Public Class PurgeOption

    Private Sub CheckBoxDelete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDelete.CheckedChanged
        Me.SpinEditBoxDays.Enabled = Me.CheckBoxDelete.Checked
    End Sub
End Class
End Namespace
