Namespace UI.Wizard.Backup
Public Class AdvanceFilter

    ''' <summary>
    ''' File-type include and skip boxes and their buttons are usable only while the backup radio
    ''' button is checked; this also fires on unchecking, disabling all four.
    ''' </summary>
    Private Sub RadioButtonBackup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonBackup.CheckedChanged
        Me.EditBoxIncludeType.Enabled = Me.RadioButtonBackup.Checked
        Me.ButtonIncludeType.Enabled = Me.RadioButtonBackup.Checked
        Me.EditBoxSkipType.Enabled = Me.RadioButtonBackup.Checked
        Me.ButtonSkipType.Enabled = Me.RadioButtonBackup.Checked
    End Sub

    ''' <summary>
    ''' Folder-skip box and button follow this checkbox, so folders can be edited only while
    ''' skipping is on.
    ''' </summary>
    Private Sub CheckBoxSkipFolder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSkipFolder.CheckedChanged
        Me.EditBoxSkipFolder.Enabled = Me.CheckBoxSkipFolder.Checked
        Me.ButtonSkipFolder.Enabled = Me.CheckBoxSkipFolder.Checked
    End Sub

    ''' <summary>
    ''' Date picker is enabled only while the checkbox is checked.
    ''' </summary>
    Private Sub CheckBoxModified_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxModified.CheckedChanged
        Me.DatePickerModified.Enabled = Me.CheckBoxModified.Checked
    End Sub

End Class
End Namespace
